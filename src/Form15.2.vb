' Button8 reseeds the generator from the system timer and shows a whole number from 1 to 1,000,000
' in TextBox3; Button6 closes the application.
Partial Public Class Form15
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox3 As TextBox

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim x As Integer
        Dim y As Integer
        Dim z As Integer = 0
        x = (Int((1000000 * Rnd()) + 1))
        TextBox3.Clear()
        Randomize()
        ' Rnd is below 1, so Rnd 0.25 gives Int(250000 + 1) = 250001.
        y = (Int((1000000 * Rnd()) + 1))
        TextBox3.Text = y
        z = CInt(TextBox3.Text)

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Application.Exit()
    End Sub

End Class
