''' <summary>
''' Hormone profile entry (Form52 Button1). Form52 reads these boxes back for its range colours.
''' </summary>
Public Class Form6

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form52.Label84.Text = NumericUpDown1.Value
        Form52.Label89.Text = NumericUpDown2.Value
        Form52.Label82.Text = NumericUpDown3.Value
        Form52.Label91.Text = NumericUpDown4.Value
        Form52.Label97.Text = NumericUpDown5.Value
        Me.Close()
    End Sub

End Class
