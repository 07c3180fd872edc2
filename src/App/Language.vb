''' <summary>
''' The terminal's texts in the language in use, looked up by number. The table of texts is not among
''' this program's files, so it starts empty; a number it does not hold gives an empty string.
''' </summary>
Public Class Language
    Public Shared ReadOnly Property CurrentLanguage As New Language
    Private ReadOnly texts As New Dictionary(Of Integer, String)

    Default Public ReadOnly Property Item(ByVal number As Integer) As String
        Get
            Dim text As String = Nothing
            Return If(texts.TryGetValue(number, text), text, String.Empty)
        End Get
    End Property
End Class
