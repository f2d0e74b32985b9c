' Gives a group of picture boxes a pressed look and enables one of them once a choice is made in
' either of two lists. Each box's MouseDown handler shrinks it by 2 pixels in width and height,
' and its MouseUp handler adds the same 2 pixels back, so the pair must run together. Both
' SelectedValueChanged handlers set PictureBox26.Enabled, the only state here shared across
' controls.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' PictureBox18, 20, 23 and 25 take PictureBox26's press effect: 2 pixels smaller while
    ''' pressed, 2 back on release. Their clicks have nothing to run yet.
    ''' </summary>
    Private Sub PictureBox25_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox25.MouseDown
        ' Changing Width and Height keeps Left and Top fixed, so the box shrinks toward its
        ' top-left corner rather than its centre.
        PictureBox25.Width -= 2
        PictureBox25.Height -= 2
    End Sub
    ''' <summary>
    ''' The release adds back exactly what the press removed, so a 50x40 box reads 48x38 while held
    ''' and 50x40 again afterwards; this holds only when each press is matched by one release.
    ''' </summary>
    Private Sub PictureBox25_MouseUp(sender As Object, e As MouseEventArgs) Handles PictureBox25.MouseUp
        PictureBox25.Width += 2
        PictureBox25.Height += 2
    End Sub
    Private Sub PictureBox25_Click(sender As Object, e As EventArgs) Handles PictureBox25.Click
    End Sub
    Private Sub PictureBox23_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox23.MouseDown
        PictureBox23.Width -= 2
        PictureBox23.Height -= 2
    End Sub
    Private Sub PictureBox23_MouseUp(sender As Object, e As MouseEventArgs) Handles PictureBox23.MouseUp
        PictureBox23.Width += 2
        PictureBox23.Height += 2
    End Sub
    Private Sub PictureBox23_Click(sender As Object, e As EventArgs) Handles PictureBox23.Click
    End Sub
    Private Sub PictureBox20_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox20.MouseDown
        PictureBox20.Width -= 2
        PictureBox20.Height -= 2
    End Sub
    Private Sub PictureBox20_MouseUp(sender As Object, e As MouseEventArgs) Handles PictureBox20.MouseUp
        PictureBox20.Width += 2
        PictureBox20.Height += 2
    End Sub
    Private Sub PictureBox20_Click(sender As Object, e As EventArgs) Handles PictureBox20.Click
    End Sub
    Private Sub PictureBox18_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox18.MouseDown
        PictureBox18.Width -= 2
        PictureBox18.Height -= 2
    End Sub
    Private Sub PictureBox18_MouseUp(sender As Object, e As MouseEventArgs) Handles PictureBox18.MouseUp
        PictureBox18.Width += 2
        PictureBox18.Height += 2
    End Sub
    Private Sub PictureBox18_Click(sender As Object, e As EventArgs) Handles PictureBox18.Click
    End Sub
    Private Sub PictureBox26_Click(sender As Object, e As EventArgs)
    End Sub
    ''' <summary>
    ''' PictureBox26, 28 and 30 use the same 2-pixel shrink and restore as the boxes above, in
    ''' separately named handler pairs.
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
    ''' A changed selection in either list turns PictureBox26 on, and neither handler turns it off,
    ''' so it stays enabled after the first change.
    ''' </summary>
    Private Sub Local_SelectedValueChanged(sender As Object, e As EventArgs) Handles Local.SelectedValueChanged
        PictureBox26.Enabled = True
    End Sub

    Private Sub International_SelectedValueChanged(sender As Object, e As EventArgs) Handles International.SelectedValueChanged
        PictureBox26.Enabled = True
    End Sub
End Class
