' Gives two picture boxes a pressed look by changing their size by two pixels on mouse down and
' undoing it on mouse up, and lets buttons and picture boxes show other forms or hide this one.
' PictureBox35 grows while pressed and PictureBox37 shrinks, and each MouseUp handler undoes its
' MouseDown partner's change. Buttons 4 and 5 hide the form instead of closing it, and the Closed
' handler also calls Hide. Most of the other handlers have empty bodies.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub PictureBox35_MouseMove(sender As Object, e As MouseEventArgs) Handles PictureBox35.MouseMove

    End Sub

    ''' <summary>
    ''' Undoes the two-pixel growth from MouseDown. The size stays stable only if every MouseDown is
    ''' followed by a MouseUp on this control.
    ''' </summary>
    Private Sub PictureBox35_MouseUp(sender As Object, e As MouseEventArgs) Handles PictureBox35.MouseUp
        PictureBox35.Width = PictureBox35.Width - 2
        PictureBox35.Height = PictureBox35.Height - 2
    End Sub

    ''' <summary>
    ''' Only Width and Height change while Location stays the same, so the box grows toward the
    ''' right and bottom and its top-left corner stays fixed.
    ''' </summary>
    Private Sub PictureBox35_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox35.MouseDown
        PictureBox35.Width = PictureBox35.Width + 2
        PictureBox35.Height = PictureBox35.Height + 2
    End Sub

    ''' <summary>
    ''' Show opens Form13 without blocking, so this form stays usable while Form13 is open.
    ''' </summary>
    Private Sub PictureBox37_Click(sender As Object, e As EventArgs) Handles PictureBox37.Click
        Form13.Show()
    End Sub

    ''' <summary>
    ''' Works in the opposite direction from PictureBox35. For example, a 100x50 box becomes 98x48
    ''' while pressed and goes back to 100x50 when MouseUp adds the two pixels back.
    ''' </summary>
    Private Sub PictureBox37_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox37.MouseDown
        PictureBox37.Width = PictureBox37.Width - 2
        PictureBox37.Height = PictureBox37.Height - 2
    End Sub

    Private Sub PictureBox37_MouseUp(sender As Object, e As MouseEventArgs) Handles PictureBox37.MouseUp
        PictureBox37.Width = PictureBox37.Width + 2
        PictureBox37.Height = PictureBox37.Height + 2
    End Sub

    Private Sub GroupBox5_Enter(sender As Object, e As EventArgs) Handles GroupBox5.Enter

    End Sub

    ''' <summary>
    ''' Closed has already fired at this point, so Hide only affects how the form is shown after it
    ''' has closed.
    ''' </summary>
    Private Sub Form1_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        Me.Hide()
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only if it is attached with AddHandler.
    ''' </summary>
    Private Sub PictureBox38_Click(sender As Object, e As EventArgs)
        Close()
    End Sub

    Private Sub PictureBox38_MouseDown(sender As Object, e As MouseEventArgs)

    End Sub

    Private Sub PictureBox38_MouseUp(sender As Object, e As MouseEventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button4_Click_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub GroupBox4_Enter(sender As Object, e As EventArgs) Handles GroupBox4.Enter

    End Sub

    Private Sub Button4_Click_2(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Hide keeps this form instance and its control state, so a later Show brings it back as it
    ''' was.
    ''' </summary>
    Private Sub Button5_Click_1(sender As Object, e As EventArgs) Handles Button5.Click

        Me.Hide()
    End Sub

    Private Sub Button4_Click_3(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Opens Form7 without blocking, so this form stays open behind it.
    ''' </summary>
    Private Sub Button6_Click_1(sender As Object, e As EventArgs) Handles Button6.Click
        Form7.Show()
    End Sub

    Private Sub Button8_Click_1(sender As Object, e As EventArgs) Handles Button8.Click

    End Sub

    Private Sub Button10_Click_1(sender As Object, e As EventArgs) Handles Button10.Click

    End Sub

    Private Sub Button11_Click_1(sender As Object, e As EventArgs) Handles Button11.Click

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
    End Sub
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
    End Sub
    Private Sub Warning_Click(sender As Object, e As EventArgs) Handles Warning.Click
    End Sub
    Private Sub Form1_MouseHover(sender As Object, e As EventArgs) Handles Me.MouseHover
    End Sub
    Private Sub Form1_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
    End Sub
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
    End Sub
    Private Sub PictureBox4_MouseMove(sender As Object, e As MouseEventArgs) Handles PictureBox4.MouseMove
    End Sub
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
    End Sub
    Private Sub PictureBox5_MouseMove(sender As Object, e As MouseEventArgs) Handles PictureBox5.MouseMove
    End Sub
    Private Sub PictureBox12_Click(sender As Object, e As EventArgs) Handles PictureBox12.Click
    End Sub
    Private Sub PictureBox12_MouseMove(sender As Object, e As MouseEventArgs) Handles PictureBox12.MouseMove
    End Sub
    Private Sub PictureBox13_Click(sender As Object, e As EventArgs) Handles PictureBox13.Click
    End Sub
    Private Sub PictureBox13_MouseMove(sender As Object, e As MouseEventArgs) Handles PictureBox13.MouseMove
    End Sub
End Class
