' Reads a source string, a start and a length from text boxes, then writes into txtAftString the
' result of the StringBin call (LeftBin, MidBin or RightBin) picked by the checked radio button.
' The radio clicks only switch whether the start box can be edited. The shared objStrBin does the
' work when btnExe is clicked.
Imports StringB
Public Class frmMain

    ''' <summary>
    ''' One instance is created with the form and reused by every click of btnExe.
    ''' </summary>
    Private objStrBin As New StringBin
    '--------------------------------------
    '   関数名      ： EnableStart
    '---------------------------------------
    Private Sub EnableStart()

        ' Only the middle extraction takes a start position, so the start box is disabled for left
        ' and right; with no button checked it stays enabled.
        If rdoLeft.Checked Or rdoRight.Checked Then
            txtStart.Enabled = False
        Else
            txtStart.Enabled = True
        End If

    End Sub

    '--------------------------------------
    '   関数名      ： rdoLeft_Click
    '---------------------------------------
    Private Sub rdoLeft_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoLeft.Click
        ' Checked is set before EnableStart reads it, so the start box follows this button.
        rdoLeft.Checked = True
        EnableStart()
    End Sub

    '--------------------------------------
    '   関数名      ： rdoMid_Click
    '---------------------------------------
    Private Sub rdoMid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoMid.Click
        rdoMid.Checked = True
        EnableStart()
    End Sub

    '--------------------------------------
    '   関数名      ： rdoRight_Click
    '---------------------------------------
    Private Sub rdoRight_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoRight.Click
        rdoRight.Checked = True
        EnableStart()
    End Sub
    '--------------------------------------
    '   関数名      ：btnExe_Click
    '---------------------------------------
    Private Sub btnExe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExe.Click
        Try

            If rdoLeft.Checked Then
                txtAftString.Text = objStrBin.LeftBin(txtString.Text, txtLen.Text)

            End If
            If rdoMid.Checked Then
                ' An empty length calls the two-argument MidBin, extracting from the start onward;
                ' a blank or non-numeric start fails its conversion to Integer.
                If txtLen.Text = "" Then

                    txtAftString.Text = objStrBin.MidBin(txtString.Text, txtStart.Text)

                Else
                    txtAftString.Text = objStrBin.MidBin(txtString.Text, txtStart.Text, txtLen.Text)
                End If
            End If
            If rdoRight.Checked Then
                txtAftString.Text = objStrBin.RightBin(txtString.Text, txtLen.Text)
            End If

        Catch ex As Exception
            ' Any exception from a call is shown by its message, and txtAftString keeps its
            ' earlier text.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
