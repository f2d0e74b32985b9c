''' <summary>
''' Creating a prescription (Form1) and the Rx pad (Form13): topics, conditions, the prescription
''' list, favourites and the written Rx.
''' </summary>
Public Class PrescriptionTests

    ''' <summary>
    ''' The tests select these two regimens by their exact text, so each must equal a list item
    ''' character for character, and Assert.Contains compares them the same way.
    ''' </summary>
    Private Const Haemostop As String = "Haemostop (Etamsylate) 500 mg tab PO 3 times daily during menses"
    Private Const Dicynone As String = "Dicynone (Etamsylate) 500 mg tab PO 3 times daily during menses"

    ''' <summary>Shows Form1 with Mens' condition picked and, if given, its sub-condition double-clicked.</summary>
    Private Shared Function PickCondition(condition As String, Optional subCondition As String = Nothing) As Form1
        ' The form comes from App.Forms and can carry entries from earlier tests, so mylist is
        ' emptied and the favourite selection dropped before the topic is picked.
        Dim form = App.Forms.Form1
        form.Show()
        form.mylist.Items.Clear()
        form.fav.ClearSelected()
        ' Clicking Mens first fills General_item with that topic's conditions, so the condition
        ' text assigned next can be found and selected.
        form.Mens.PerformClick()
        form.General_item.SelectedItem = condition
        If subCondition IsNot Nothing Then
            form.General_list.SelectedItem = subCondition
            ' Setting SelectedItem does not raise DoubleClick, so Raise calls OnDoubleClick to run
            ' the handler that fills Local and International.
            Raise(form.General_list, "DoubleClick")
        End If
        Return form
    End Function

    <Fact>
    Public Sub TopicButtonFillsItsConditions()
        Dim form = App.Forms.Form1
        form.Show()
        ' Picking infertility before infect checks that a second topic turns the first button back
        ' to Gainsboro, and that General_item then holds infection_item's items in the same order.
        form.infertility.PerformClick()
        form.infect.PerformClick()
        Assert.Equal(Color.LightGreen, form.infect.BackColor)
        Assert.Equal(Color.Gainsboro, form.infertility.BackColor)
        Assert.Equal(form.infection_item.Items.Cast(Of String), form.General_item.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub SubConditionDoubleClickShowsItsRegimens()
        Dim form = PickCondition("Abnormal uterine bleeding", "Chronic uterine bleeding")
        Assert.Contains(Haemostop, form.Local.Items.Cast(Of String))
        Assert.Contains(Dicynone, form.International.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub ConditionWithoutWarningClearsTheLastOne()
        Dim form = PickCondition("Premenstrual syndrome")
        ' After a first condition is picked, switching to another must leave Warning empty rather
        ' than keep text from the earlier pick.
        form.General_item.SelectedItem = "Abnormal uterine bleeding"
        Assert.Equal("", form.Warning.Text)
    End Sub

    <Fact>
    Public Sub AddButtonAddsTheMigraineRegimen()
        Dim form = PickCondition("Menstrual migraines")
        form.International.SelectedItem = "Advil (Ibuprofen) 600 mg tab PO once daily"
        form.Button1.PerformClick()
        ' The list entry is a short form of the regimen: brand and dose with no space, not the
        ' whole regimen text.
        Assert.Equal({"Advil 600mg"}, form.mylist.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub AddButtonAddsOneEntryForEachChosenRegimen()
        Dim form = PickCondition("Abnormal uterine bleeding", "Chronic uterine bleeding")
        form.Local.SelectedItem = Haemostop
        form.International.SelectedItem = Dicynone
        ' With one regimen selected in each list, one click adds two entries, Local's before
        ' International's.
        form.Button1.PerformClick()
        Assert.Equal({"Haemostop 500mg", "Dicynone 500mg"}, form.mylist.Items.Cast(Of String))

        ' mylist is emptied so the next assertion sees only the suppository entry, whose short
        ' form ends with the dosage form instead of a dose.
        form.mylist.Items.Clear()
        form.infect.PerformClick()
        form.General_item.SelectedItem = "Candidasis"
        form.General_list.SelectedItem = "Uncomplicated candidasis"
        Raise(form.General_list, "DoubleClick")
        form.Local.SelectedItem = "Monicure (Miconazole) 200mg vaginal suppository daily for 3 days"
        form.Button1.PerformClick()
        Assert.Equal({"Monicure v. supp"}, form.mylist.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub FavouriteAddsItsOwnDrug()
        Dim form = App.Forms.Form1
        form.Show()
        form.mylist.Items.Clear()
        ' fav is emptied and given one known text, so index 0 is that item whatever favourites
        ' were loaded before.
        form.fav.Items.Clear()
        form.fav.Items.Add("Prometrium (Micronized Progesterone) 200 mg cap X 2 oral daily for 7 days")
        form.fav.SelectedIndex = 0
        Raise(form.PictureBox35, "Click")
        ' An entry added from a favourite carries a bracketed number after the dose, unlike the
        ' entries Button1 adds.
        Assert.Equal({"Prometrium 200mg(5)"}, form.mylist.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub RxPadWritesTheLinesOfTwoDrugs()
        Dim form = PickCondition("Abnormal uterine bleeding", "Chronic uterine bleeding")
        form.Local.SelectedItem = Haemostop
        Raise(form.PictureBox26, "Click")
        ' Local's selection is cleared so only the International choice is selected when
        ' PictureBox26 is clicked the second time.
        form.Local.ClearSelected()
        form.International.SelectedItem = Dicynone
        Raise(form.PictureBox26, "Click")
        ' Form13 is set to Nothing so the pad read afterwards is the one PictureBox37 opens, not
        ' one left by another test.
        App.Forms.Form13 = Nothing
        Raise(form.PictureBox37, "Click")
        Dim arabic = "قرص واحد 3 مرات يوميا أثناء الدورة"
        ' Blank lines are filtered out, so only order is checked: each regimen line is followed by
        ' the same instruction line, since both drugs have the same dosing.
        Assert.Equal({Haemostop, arabic, Dicynone, arabic}, App.Forms.Form13.RichTextBox1.Lines.Where(Function(l) l <> ""))
    End Sub

    <Fact>
    Public Sub FavouriteSavedAndReadBackOnLoad()
        Dim form = PickCondition("Postponing menstruation")
        ' The first Local item is read rather than written out, so the test follows whatever the
        ' list holds first.
        Dim steronate = form.Local.Items(0).ToString()
        form.fav.Items.Clear()
        form.Local.SelectedIndex = 0
        Raise(form.PictureBox31, "Click")
        ' Closing and showing again makes fav load from storage, so the match proves PictureBox31
        ' saved the favourite and did not only list it.
        form.Close()
        App.Forms.Form1.Show()
        Assert.Equal({steronate}, App.Forms.Form1.fav.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub LastItemTablePrintsYasmin213()
        App.Forms.Form1.mylist.Items.Clear()
        ' The bracketed number is put in mylist directly, and a new Form13 turns it into its
        ' written line when shown.
        App.Forms.Form1.mylist.Items.Add("Yasmin tab(213)")
        App.Forms.Form13 = Nothing
        App.Forms.Form13.Show()
        Assert.Contains("Yasmin tab once daily", App.Forms.Form13.RichTextBox1.Lines)
    End Sub

    <Fact>
    Public Sub RemoveTakesOnlyTheSelectedDrug()
        Dim form = App.Forms.Form1
        form.Show()
        form.mylist.Items.Clear()
        form.mylist.Items.AddRange({"Provera 10 mg(1)", "Steronate 5mg(2)"})
        form.mylist.SelectedIndex = 0
        ' The first click removes the selected entry; the second, with nothing selected, must
        ' leave the remaining entry in place.
        form.Button2.PerformClick()
        form.mylist.ClearSelected()
        form.Button2.PerformClick()
        Assert.Equal({"Steronate 5mg(2)"}, form.mylist.Items.Cast(Of String))
    End Sub

End Class
