' Byte-wise string extraction. Positions and lengths count bytes in Shift_JIS (code page 932):
' a half-width character is 1 byte, a full-width one 2. A double-byte character that a cut
' would split in half is left out, so the result holds whole characters only.
Public Class StringBin

    Private ReadOnly objEncoding As Encoding = Encoding.GetEncoding(932)

    '--------------------------------------
    '   関数名      ： LeftBin
    '---------------------------------------
    Public Function LeftBin(ByVal strText As String, ByVal intLen As Integer) As String
        Return CutBin(strText, 0, intLen)
    End Function

    '--------------------------------------
    '   関数名      ： MidBin
    '---------------------------------------
    Public Function MidBin(ByVal strText As String, ByVal intStart As Integer, ByVal intLen As Integer) As String
        ' The start is 1-based, as in Visual Basic's Mid.
        Return CutBin(strText, CLng(intStart) - 1, intLen)
    End Function

    '--------------------------------------
    '   関数名      ： MidBin (from the start to the end)
    '---------------------------------------
    Public Function MidBin(ByVal strText As String, ByVal intStart As Integer) As String
        Return CutBin(strText, CLng(intStart) - 1, objEncoding.GetByteCount(strText))
    End Function

    '--------------------------------------
    '   関数名      ： RightBin
    '---------------------------------------
    Public Function RightBin(ByVal strText As String, ByVal intLen As Integer) As String
        Return CutBin(strText, CLng(objEncoding.GetByteCount(strText)) - intLen, intLen)
    End Function

    '--------------------------------------
    '   関数名      ： CutBin
    '---------------------------------------
    Private Function CutBin(ByVal strText As String, ByVal lngFrom As Long, ByVal lngLen As Long) As String

        ' Keep each character whose bytes all lie within [lngFrom, lngFrom + lngLen);
        ' a range that runs past either end gives what there is.
        Dim sbResult As New StringBuilder
        Dim lngPos As Long = 0
        For Each chrOne As Char In strText
            Dim intBytes As Integer = objEncoding.GetByteCount(New Char() {chrOne})
            If lngPos >= lngFrom AndAlso lngPos + intBytes <= lngFrom + lngLen Then
                sbResult.Append(chrOne)
            End If
            lngPos += intBytes
        Next
        Return sbResult.ToString()

    End Function
End Class
