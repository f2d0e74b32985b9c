' Handles the form's topic buttons. Each click makes one topic button LightGreen, sets the other
' topic buttons to Gainsboro, and refills the General_item combo with that topic's items. When the
' clicked topic was not already active, General_item's text and the General_list, Local and
' International lists are also cleared; clicking the active topic only refills General_item. The
' items come from a hidden combo's Items collection or from a fixed string array.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "mens"
    Private Sub Mens_Click(sender As Object, e As EventArgs) Handles Mens.Click
        ' Gainsboro marks an inactive topic, so the dependent lists are cleared only when
        ' switching topics; a repeat click keeps what General_list, Local and International hold.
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
        ' This runs on every click, so a repeat click rebuilds General_item from scratch instead
        ' of adding duplicates.
        General_item.Items.Clear()
        Dim item_mens As Integer = Menstrual_item.Items.Count()
        Dim i As Integer = 0
        ' This condition works as i <= count - 1. With 3 items it adds indices 0, 1 and 2; with 0
        ' items, count - 1 is -1 and nothing is added.
        While i < item_mens - 1 Or i = item_mens - 1
            General_item.Items.Add(Menstrual_item.Items(i))
            i = i + 1
        End While
    End Sub

    ''' <summary>
    ''' Does for the other topic buttons what Mens_Click does for Mens: switches the clicked button
    ''' on, resets the rest, and fills General_item with the topic's items.
    ''' </summary>
    Private Sub ShowTopic(topic As Button, items As IEnumerable)
        If topic.BackColor = Color.Gainsboro Then
            For Each button As Button In {Mens, infect, contra, fibroid, pain, urinary, menopause, infertility}
                button.BackColor = Color.Gainsboro
            Next
            topic.BackColor = Color.LightGreen
            General_item.Items.Clear()
            General_item.Text = ""
            General_list.Items.Clear()
            Local.Items.Clear()
            International.Items.Clear()
        End If
        General_item.Items.Clear()
        ' A ComboBox Items collection and a String array are both IEnumerable, so one loop serves
        ' both kinds of source.
        For Each item In items
            General_item.Items.Add(item)
        Next
    End Sub

    Private Sub infect_Click(sender As Object, e As EventArgs) Handles infect.Click
        ShowTopic(infect, infection_item.Items)
    End Sub

    Private Sub contra_Click(sender As Object, e As EventArgs) Handles contra.Click
        ShowTopic(contra, contra_item.Items)
    End Sub

    Private Sub pain_Click(sender As Object, e As EventArgs) Handles pain.Click
        ShowTopic(pain, pain_item.Items)
    End Sub

    Private Sub menopause_Click(sender As Object, e As EventArgs) Handles menopause.Click
        ShowTopic(menopause, menopause_item.Items)
    End Sub

    ' Urinary and infertility have no hidden combo; their items are the conditions that
    ' General_item_SelectedIndexChanged (Form1.2.vb) fills regimens for.
    Private Sub urinary_Click(sender As Object, e As EventArgs) Handles urinary.Click
        ShowTopic(urinary, {"Urge incontinence", "Urinary tract infection"})
    End Sub

    Private Sub infertility_Click(sender As Object, e As EventArgs) Handles infertility.Click
        ShowTopic(infertility, {"Oral ovulation induction", "Ovulation induction", "HMG", "FSH", "LH", "GnRH agonists", "GnRH antagonists", "HCG", "Luteal phase support", "Estrogen", "Polycystic ovary syndrome"})
    End Sub

    ' The code holds no fibroid conditions, so General_item is left empty under this topic.
    Private Sub fibroid_Click(sender As Object, e As EventArgs) Handles fibroid.Click
        ShowTopic(fibroid, New String() {})
    End Sub
#End Region

End Class
