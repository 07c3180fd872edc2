''' <summary>
''' The program's own strings, looked up by number. Their table is not among this program's files,
''' so it starts empty; a number it does not hold gives an empty string.
''' </summary>
Friend Module ResourceStrings
    Private ReadOnly strings As New Dictionary(Of Integer, String)

    Public Function spNPwp1vSo(ByVal number As Integer) As String
        Dim text As String = Nothing
        Return If(strings.TryGetValue(number, text), text, String.Empty)
    End Function
End Module
