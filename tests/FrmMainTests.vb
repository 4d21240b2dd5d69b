' Drives frmMain as a user would: pick an extraction, fill the boxes, click 切り出し, read the result.
Public Class FrmMainTests

    ''' <summary>
    ''' Drives frmMain as a user would: each Cut clicks a radio button, fills the text boxes, clicks
    ''' btnExe and reads txtAftString. The three-argument Cut does this on a fresh shown form.
    ''' strMixed is 9 bytes in Shift_JIS: あ 0-1, い 2-3, う 4-5, a 6, b 7, c 8.
    ''' </summary>
    Private Const strMixed As String = "あいうabc"

    Private Shared Function Find(ByVal frm As Form, ByVal strName As String) As Control
        ' Searches nested controls too and takes the first match, so a name with no match throws.
        Return frm.Controls.Find(strName, True)(0)
    End Function

    Private Shared Function Cut(ByVal frm As Form, ByVal strRadio As String, ByVal strStart As String, ByVal strLen As String) As String
        CType(Find(frm, strRadio), RadioButton).PerformClick()
        Find(frm, "txtString").Text = strMixed
        Find(frm, "txtStart").Text = strStart
        Find(frm, "txtLen").Text = strLen
        CType(Find(frm, "btnExe"), Button).PerformClick()
        Return Find(frm, "txtAftString").Text
    End Function

    Private Shared Function Cut(ByVal strRadio As String, ByVal strStart As String, ByVal strLen As String) As String
        Using frm As New frmMain
            frm.Show()
            Return Cut(frm, strRadio, strStart, strLen)
        End Using
    End Function

    <Fact>
    Public Sub LeftBinLeavesOutTheCharacterItWouldSplit()
        ' Three bytes cover 0-2; い spans 2-3, so it is split and left out.
        Assert.Equal("あ", Cut("rdoLeft", "", "3"))
    End Sub

    <Fact>
    Public Sub MidBinTakesLengthBytesFromAOneBasedStart()
        ' Start 4 is byte 3, so the range is 3-6: い starts at 2 and is dropped, う and a fit.
        Assert.Equal("うa", Cut("rdoMid", "4", "4"))
    End Sub

    <Fact>
    Public Sub MidBinWithAnEmptyLengthRunsToTheEnd()
        Assert.Equal("うabc", Cut("rdoMid", "4", ""))
    End Sub

    <Fact>
    Public Sub RightBinLeavesOutTheCharacterItWouldSplit()
        ' 9 - 4 gives bytes 5-8; う spans 4-5 and is dropped.
        Assert.Equal("abc", Cut("rdoRight", "", "4"))
    End Sub

    <Fact>
    Public Sub OnlyMidBinEnablesTheStartBox()
        Using frm As New frmMain
            frm.Show()
            Dim txtStart As Control = Find(frm, "txtStart")
            CType(Find(frm, "rdoRight"), RadioButton).PerformClick()
            Assert.False(txtStart.Enabled)
            CType(Find(frm, "rdoMid"), RadioButton).PerformClick()
            Assert.True(txtStart.Enabled)
            CType(Find(frm, "rdoLeft"), RadioButton).PerformClick()
            Assert.False(txtStart.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ABlankStartShowsTheMessageAndKeepsThePreviousResult()
        Using frm As New frmMain, tmrClose As New Timer With {.Interval = 200}
            frm.Show()
            Cut(frm, "rdoMid", "4", "")
            ' The message box is a form of its own under Mono: close it once it is up.
            Dim blnShown As Boolean = False
            ' Closes the first open form other than frm and records that one appeared.
            AddHandler tmrClose.Tick,
                Sub()
                    For Each frmOpen As Form In Application.OpenForms
                        If frmOpen IsNot frm Then
                            blnShown = True
                            frmOpen.Close()
                            Exit For
                        End If
                    Next
                End Sub
            ' Started before the click, because the modal message box blocks PerformClick until it
            ' is closed.
            tmrClose.Start()
            Assert.Equal("うabc", Cut(frm, "rdoMid", "", ""))
            Assert.True(blnShown)
        End Using
    End Sub
End Class
