Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub PictureBox25_MouseUp(sender As Object, e As MouseEventArgs) Handles PictureBox25.MouseUp
        PictureBox25.Width += 2
        PictureBox25.Height += 2
    End Sub
    Private Sub PictureBox26_Click(sender As Object, e As EventArgs)
    End Sub
    ''' <summary>
    ''' Shrinks by 2 pixels while pressed, so 100x50 becomes 98x48, and the matching MouseUp adds
    ''' the same 2 back. Both amounts must change together, or the picture drifts in size with each
    ''' click.
    ''' </summary>
    Private Sub PictureBox26_MouseDown_1(sender As Object, e As MouseEventArgs)
        PictureBox26.Width -= 2
        PictureBox26.Height -= 2
    End Sub
    Private Sub PictureBox26_MouseUp_1(sender As Object, e As MouseEventArgs)
        PictureBox26.Width += 2
        PictureBox26.Height += 2
    End Sub
    Private Sub PictureBox28_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub PictureBox28_MouseDown_1(sender As Object, e As MouseEventArgs)
        PictureBox28.Width -= 2
        PictureBox28.Height -= 2
    End Sub
    Private Sub PictureBox28_MouseUp_1(sender As Object, e As MouseEventArgs)
        PictureBox28.Width += 2
        PictureBox28.Height += 2
    End Sub
    Private Sub PictureBox30_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub PictureBox30_MouseHover(sender As Object, e As EventArgs)
    End Sub
    Private Sub PictureBox30_MouseDown_1(sender As Object, e As MouseEventArgs)
        PictureBox30.Width -= 2
        PictureBox30.Height -= 2
    End Sub

    Private Sub PictureBox30_MouseUp_1(sender As Object, e As MouseEventArgs)
        PictureBox30.Width += 2
        PictureBox30.Height += 2
    End Sub

    ''' <summary>
    ''' Either choice enables PictureBox26. Nothing here disables it again, so it stays enabled once
    ''' any selection has changed.
    ''' </summary>
    Private Sub Local_SelectedValueChanged(sender As Object, e As EventArgs) Handles Local.SelectedValueChanged
        PictureBox26.Enabled = True
    End Sub

    Private Sub International_SelectedValueChanged(sender As Object, e As EventArgs) Handles International.SelectedValueChanged
        PictureBox26.Enabled = True
    End Sub
End Class
