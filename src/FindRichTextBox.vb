''' <summary>
''' A RichTextBox whose Find selects the match, as on Windows. Under Mono, Find returns the match's
''' index but leaves the selection where it was, and the summary letter (Form52.RichTextBox27) and
''' the clinic note (Form55.RichTextBox2) replace the selection that Find leaves.
''' </summary>
Public Class FindRichTextBox
    Inherits RichTextBox

    Public Shadows Function Find(str As String, start As Integer, [end] As Integer, options As RichTextBoxFinds) As Integer
        Dim index As Integer = MyBase.Find(str, start, [end], options)
        If index >= 0 Then Me.Select(index, str.Length)
        Return index
    End Function

End Class
