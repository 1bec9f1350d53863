''' <summary>
''' Turns hex text into the text whose character codes it spells, two digits a character:
''' "4D6A" gives "Mj".
''' </summary>
Public Class HexBinConvert

    Public Shared Function HexToString(ByVal Hex As String) As String
        Dim sb As New System.Text.StringBuilder()
        For i As Integer = 0 To Hex.Length - 2 Step 2
            sb.Append(ChrW(Convert.ToInt32(Hex.Substring(i, 2), 16)))
        Next
        Return sb.ToString()
    End Function

End Class
