''' <summary>
''' Shows the six custom-protocol captions of the chart (Form52 Button11) and writes them back.
''' </summary>
Public Class Form4

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The reverse of Form52.Button11_Click: each box goes back to the radio button it came from.
        Form52.RadioButton7.Text = RichTextBox4.Text
        Form52.RadioButton21.Text = RichTextBox1.Text
        Form52.RadioButton23.Text = RichTextBox3.Text
        Form52.RadioButton22.Text = RichTextBox2.Text
        Form52.RadioButton25.Text = RichTextBox6.Text
        Form52.RadioButton24.Text = RichTextBox5.Text
        Me.Close()
    End Sub

End Class
