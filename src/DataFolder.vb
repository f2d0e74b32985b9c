''' <summary>
''' The root of the program's data folders (IVF_names, IVF_protocols, Amb_gy, ...). It is read once
''' from the environment variable IVF_DATA and is C:\ when that is not set, as on Windows.
''' </summary>
Public Module DataFolder

    Public ReadOnly Root As String = If(Environment.GetEnvironmentVariable("IVF_DATA"), "C:\")

    ''' <summary>
    ''' After a box has loaded its saved RTF: Mono reads the closing paragraph mark as one more line
    ''' break, so the text is left ending with one line break (none when it is empty), and what is
    ''' appended next starts its own line.
    ''' </summary>
    Public Sub KeepOneClosingLineBreak(box As RichTextBox)
        Dim text As String = box.Text.TrimEnd(ControlChars.Lf)
        box.Text = If(text = "", "", text & vbLf)
    End Sub

End Module
