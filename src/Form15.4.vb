' Passes two entered values from this form to Form52. Button9 needs both TextBox1 and TextBox3
' filled, copies them into Form52's controls, sets its Ctag to 2 and hides this form, and Label3
' is left as "Yes" or "No" to show whether this ran. Button10 and Button11 only open Form52.
Partial Public Class Form15
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label3 As Label

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Label3.Text = "No"
        If TextBox1.Text <> "" And TextBox3.Text <> "" Then

            ' Show comes first, so any values Form52 sets on these controls while loading are
            ' overwritten by the copied text.
            Form52.Show()
            Form52.names.Text = TextBox1.Text
            Form52.Label127.Text = TextBox1.Text
            Form52.CN.Text = TextBox3.Text
            Me.Hide()
            Form52.Ctag.Value = 2
            Label3.Text = "Yes"
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ListBox1_DockChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ListBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Form15_Closed(sender As Object, e As EventArgs)
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Form52.Show()
        Me.Hide()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Form52.Show()
    End Sub
End Class
