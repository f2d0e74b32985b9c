''' <summary>
''' Laboratory panel entry (Form52 Button4), filled from the chart and written back to it.
''' </summary>
Public Class Form8

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form52.Label109.Text = NumericUpDown1.Value
        Form52.Label111.Text = NumericUpDown3.Value
        Form52.Label105.Text = NumericUpDown4.Value
        Form52.Label99.Text = NumericUpDown5.Value
        Form52.Label104.Text = RichTextBox1.Text
        Me.Close()
    End Sub

End Class
