Partial Public Class Form52
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a click on ListBox1; the body is empty, so clicks change nothing.
    ''' </summary>
    Private Sub ListBox1_Click(sender As Object, e As EventArgs) Handles ListBox1.Click

    End Sub

    ''' <summary>
    ''' Unlike Click, this also fires when code or the keyboard changes the selection.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub
End Class
