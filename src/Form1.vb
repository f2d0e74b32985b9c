Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "mens"
    ''' <summary>
    ''' Highlights the menstrual topic, resets the other topic buttons, and copies every
    ''' Menstrual_item entry into General_item.
    ''' </summary>
    Private Sub Mens_Click(sender As Object, e As EventArgs) Handles Mens.Click
        ' Only a Gainsboro button is switched on; a second click on the green button skips the
        ' resets but still reloads the items below.
        If Mens.BackColor = Color.Gainsboro Then
            Mens.BackColor = Color.LightGreen
            infect.BackColor = Color.Gainsboro
            contra.BackColor = Color.Gainsboro
            fibroid.BackColor = Color.Gainsboro
            pain.BackColor = Color.Gainsboro
            urinary.BackColor = Color.Gainsboro
            menopause.BackColor = Color.Gainsboro
            infertility.BackColor = Color.Gainsboro
            General_item.Items.Clear()
            General_item.Text = ""
            General_list.Items.Clear()
            Local.Items.Clear()
            International.Items.Clear()
        End If
        ' Cleared again outside the If so that repeated clicks never duplicate entries.
        General_item.Items.Clear()
        Dim item_mens As Integer = Menstrual_item.Items.Count()
        Dim i As Integer = 0
        ' Reads as i <= count - 1, so all items are copied: a count of 5 copies indices 0 to 4,
        ' and a count of 0 copies nothing.
        While i < item_mens - 1 Or i = item_mens - 1
            General_item.Items.Add(Menstrual_item.Items(i))
            i = i + 1
        End While
    End Sub
#End Region

End Class
