' Drives a treatment lookup on the form. Selecting an entry in General_list echoes it into Label3,
' and double-clicking it refills the Local and International lists with medication lines and sets
' the Warning label. Selecting or clicking a line in either medication list copies its text into
' Label2 (and into Label1 on click) and enables PictureBox26; the selection-changed handlers also
' enable PictureBox31. Clicking one medication list clears the selection in the other list and in
' fav, so the clicked list is left as the only one of the three with a selection. The handlers
' share no fields and communicate only through the current contents of these controls.
Option Explicit On
Imports System.Threading.Thread
Imports System.Data.SqlClient
Imports System.Windows
Imports System.Windows.Forms.MessageBox 'for msgbox
Imports System.Net.Mail
Imports System.Media
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Label3 mirrors the text of whatever General_list currently has selected and follows every
    ''' change of selection.
    ''' </summary>
    Private Sub General_list_SelectedIndexChanged(sender As Object, e As EventArgs) Handles General_list.SelectedIndexChanged 'show drug content whenever an item is selected
        Label3.Text = General_list.Text
    End Sub

    ''' <summary>
    ''' Chooses the content by comparing General_list.Text exactly against fixed entry names. The If
    ''' blocks are independent rather than ElseIf, but the names all differ, so at most one block
    ''' runs. If none matches, both medication lists keep what they showed before and only Warning
    ''' is emptied.
    ''' </summary>
    Private Sub General_list_DoubleClick(sender As Object, e As EventArgs) Handles General_list.DoubleClick
        ' Reset first so that entries whose block sets no warning, such as the progestin challenge
        ' test or the herpes entries, show an empty Warning instead of the previous entry's
        ' advice.
        Warning.Text = ""
        If General_list.Text = "Estrogen/progestin challenge test" Then
            ' Each matching block clears both lists before adding. Items therefore never pile up,
            ' whether the user double-clicks a different entry or the same entry twice.
            Local.Items.Clear()
            International.Items.Clear()
            ' This entry fills only International, so Local stays empty after the clear above.
            International.Items.Add("Premarin (Conjugated equine estrogen) tab 1.25mg PO once daily 21 days")
            International.Items.Add("Ovestin (Estradiol) 2mg tab (or 1mg X 2) PO once daily for 21 days")
            ' Warning is overwritten, not appended to, so only the last assignment made in the
            ' handler is shown.
            Warning.Text = "Please add progestin (under: progestin challenge test) for additonal 7 days. Alternatively, you can prescribe combined contraceptive pills for 28 days"
        End If
        If General_list.Text = "Progestin challenge test" Then
            Local.Items.Clear()
            International.Items.Clear()
            International.Items.Add("Provera (MPA) 10 mg PO once daily 7 days")
            ' Lines go to Local or to International depending on which list they belong in. Within
            ' each list, the order of the Add calls is the display order.
            Local.Items.Add("Steronate (Norethindrone acetate) 5 mg tab PO once daily for 7 days")
            Local.Items.Add("Cidolut Nor (Norethindrone acetate) 5 mg tab PO once daily for 7 days")
            Local.Items.Add("Utrogestan (Micronized Progesterone) 200 mg cap X 2 oral daily for 7 days")
        End If

        If General_list.Text = "Treatment of hyperprolactinemia" Then
            Local.Items.Clear()
            International.Items.Clear()
            ' Adds to the two lists are interleaved here. Each list still shows only its own items
            ' in the order they are added, so moving a line relative to the other list's lines
            ' changes neither list.
            International.Items.Add("Dostinex (Cabergoline) tab 0.5 mg PO once weekly")
            Local.Items.Add("Cabergamoun (Cabergoline) tab 0.5 mg PO once weekly")
            Local.Items.Add("Elonda (Cabergoline) 0.5 mg tab PO once weekly")
            International.Items.Add("Parlodel (Bromocriptine) 2.5 mg tab PO once daily")
            International.Items.Add("Lactodel (Bromocriptine) 2.5 mg tab PO once daily")
            Local.Items.Add("Dopagon (Bromocriptine) 2.5 mg tab PO once daily")
            International.Items.Add("Norprolac (Quinagolide) 75 mcg tab PO once daily")
            Warning.Text = "Cabergoline can be used twice weekly, maximum dose is 2 mg/week"
        End If

        If General_list.Text = "Acute uterine bleeding" Then
            Local.Items.Clear()
            International.Items.Clear()
            Local.Items.Add("Microcept (EE 0.03mg, levonorgestrel 0.15mg) tab 3 times/day for 7 days")
            International.Items.Add("Cilest (EE 0.035mg, norgestimate 0.25mg) tab 3 times/day for 7 days")
            International.Items.Add("Gynera (EE 0.03mg, gestodene 0.075mg) tab 3 times/day for 7 days")
            International.Items.Add("Yasmin (EE 0.03mg, drospirenone 3mg) tab 3 times/day for 7 days")
            Local.Items.Add("Primperan (Metoclopramide) 10mg tab up to 3 times/day as needed for nausea")
            International.Items.Add("Motilium (domperidone) 10mg tab up to 3 times/day as needed for nausea")
            Local.Items.Add("Steronate (Norethindrone acetate) 5 mg tab PO 1-2/daily for 7 days")
            Local.Items.Add("Cidolut Nor (Norethindrone acetate) 5 mg tab PO 1-2/daily for 7 days")
            Local.Items.Add("Kapron (Tranexamic acid) 500 mg tab PO 3 times daily till bleeding stops")
            International.Items.Add("Cyklokapron (Tranexamic acid) 500 mg tab PO 3 times daily till bleeding stops")
            International.Items.Add("Zoladex (Goserelin) 3.6 mg SC amp once")
            Warning.Text = "High dose estrogen should be used along with antiemetics due to significant nausea"
        End If

        ' This block assigns no warning, so Warning keeps the empty value set at the start of the
        ' handler.
        If General_list.Text = "Chronic uterine bleeding" Then
            Local.Items.Clear()
            International.Items.Clear()
            Local.Items.Add("Microcept (EE 0.03mg, levonorgestrel 0.15mg) tab 3 times/day for 7 days")
            International.Items.Add("Cilest (EE 0.035mg, norgestimate 0.25mg) tab 3 times/day for 7 days")
            International.Items.Add("Gynera (EE 0.03mg, gestodene 0.075mg) tab 3 times/day for 7 days")
            International.Items.Add("Yasmin (EE 0.03mg, drospirenone 3mg) tab 3 times/day for 7 days")
            Local.Items.Add("Steronate (Norethindrone acetate) 5 mg tab PO 1-2/daily from day 16 to 25 of the cycle")
            Local.Items.Add("Cidolut Nor (Norethindrone acetate) 5 mg tab PO 1-2/daily from day 16 to 25 of the cycle")
            Local.Items.Add("Kapron (Tranexamic acid) 500 mg tab PO 3 times daily during menses (maximum 5 days)")
            International.Items.Add("Cyklokapron (Tranexamic acid) 500 mg tab PO 3 times daily during menses (maximum 5 days)")
            International.Items.Add("Zoladex (Goserelin) 3.6 mg SC amp once")
            International.Items.Add("Zoladex (Goserelin) 10.8 mg SC amp every 3 months")
            Local.Items.Add("Danazant (Danazol) 200 mg cap PO once daily for 3 months")
            International.Items.Add("Danol (Danazol) 200 mg cap PO once daily for 3 months")
            Local.Items.Add("Profen (Ibuprofen) 600 mg tab PO once daily during menses")
            International.Items.Add("Advil (Ibuprofen) 600 mg tab PO once daily during menses")
            Local.Items.Add("Haemostop (Etamsylate) 500 mg tab PO 3 times daily during menses")
            International.Items.Add("Dicynone (Etamsylate) 500 mg tab PO 3 times daily during menses")
        End If

        If General_list.Text = "Non-recurrent BV" Then
            ' Repeats the reset done at the top of the handler. The label ends up showing the
            ' assignment at the end of this block.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            International.Items.Add("Flagyl (Metronidazole) 500 mg tab PO twice daily for 7 days")
            International.Items.Add("Dalacin (Clindamycin) 2% vaginal cream 5 gms daily for 5 days")
            Local.Items.Add("Vagiclind (Clindamycin) 2% vaginal cream 5 gms daily for 5 days")
            Local.Items.Add("Metron (Metronidazole) 0.75% vaginal gel 5g once daily for 5 days")
            Warning.Text = "because of the risk of disulfiram-like effect, patient should be counseled to avoid alcohol during treatment and for 24 hours after completion of metronidazole course"
        End If

        If General_list.Text = "Recurrent BV" Then
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            Local.Items.Add("Metron (Metronidazole) 0.75% vaginal gel twice weekly for 6 months")
            International.Items.Add("Diflucan (Fluconazole) 150mg cap once monthly for 6 months")
            Local.Items.Add("Amriflucan (Fluconazole) 150mg cap once monthly for 6 months")
            Local.Items.Add("Flugenil (Boric acid) 600mg vaginal ovule once daily for 3 weeks")
            Warning.Text = "because of the risk of disulfiram-like effect, patient should be counseled to avoid alcohol during treatment and for 24 hours after completion of metronidazole course"
        End If

        ' Only International is filled for this entry, the resistant case and the three herpes
        ' entries, so Local shows nothing after a double-click on them.
        If General_list.Text = "Trichomoniasis (primary case)" Then
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            International.Items.Add("Flagyl (Metronidazole) 500mg 4 tabs once")
            International.Items.Add("Flagyl (Metronidazole) 500mg 2 tabs daily for 7 days")
            International.Items.Add("Fasigyn (Tinidazole) 500mg 4 tabs once")
            Warning.Text = "Male partner should be treated at the same time. No intercourse (or condom use) during treatment. Avoid alcohol during treatment and for 24 hours and 72 hours after completion of metronidazole and tinidazole, respectively"
        End If

        If General_list.Text = "Trichomoniasis (resistant case)" Then
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            International.Items.Add("Fasigyn (Tinidazole) 500mg tab 4 times/day for 2 weeks")
            Warning.Text = "Male partner should be treated at the same time. No intercourse (or condom use) during treatment. Avoid alcohol during treatment and for 24 hours and 72 hours after completion of metronidazole and tinidazole, respectively"
        End If

        ' Each name must match the General_list item text exactly, spelling included. If only one
        ' side is changed, a double-click just clears Warning and leaves the old lists in place.
        If General_list.Text = "Uncomplicated candidasis" Then
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            Local.Items.Add("Candistan (Clotrimazole) 200mg vaginal tablet for 3 days")
            International.Items.Add("Canesten (Clotrimazole) 100mg vaginal tablet 2 tab daily for 3 days")
            Local.Items.Add("Gynozol (Miconazole) 2% vaginal cream daily for 7 days")
            International.Items.Add("Gyno daktarin (Miconazole) 2% vaginal cream daily for 7 days")
            Local.Items.Add("Monicure (Miconazole) 200mg vaginal suppository daily for 3 days")
            Local.Items.Add("Fungican (Fluconazole) 150mg cap once")
            International.Items.Add("Diflucan (Fluconazole) 150mg cap once")
        End If

        If General_list.Text = "Complicated candidasis" Then
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            Local.Items.Add("Gynozol (Miconazole) 2% vaginal cream daily for 14 days")
            International.Items.Add("Gyno daktarin (Miconazole) 2% vaginal cream daily for 14 days")
            Local.Items.Add("Monicure (Miconazole) 200mg vaginal suppository daily for 3 days")
            Local.Items.Add("Fungican (Fluconazole) 150mg cap once weekly for 6 months")
            International.Items.Add("Diflucan (Fluconazole) 150mg cap once weekly for 6 months")
            Local.Items.Add("Fungican (Fluconazole) 150mg cap 2 capsules 3 days apart")
            International.Items.Add("Diflucan (Fluconazole) 150mg cap 2 capsules 3 days apart")
            Local.Items.Add("Flugenil (Boric acid) 600mg vaginal ovule once daily for 2 weeks")
            ' Advice set for this entry only; the block for the uncomplicated case leaves Warning
            ' empty.
            Warning.Text = "Prescribe topical azoles for 14 days followed by oral fluconazole For 6 months"
        End If

        If General_list.Text = "Primary herpes" Then
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            International.Items.Add("Zovirax (Acyclovir) tab 400mg 3 times daily for 7-10 days")
            International.Items.Add("Valysernex (Valacylcovir) 1g caplet twice daily for 7-10 days")
        End If

        If General_list.Text = "Recurrent herpes" Then
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            International.Items.Add("Zovirax (Acyclovir) tab 400mg 3 times daily for 5 days")
            International.Items.Add("Valysernex (Valacylcovir) 1g caplet once daily for 5 days")
        End If

        If General_list.Text = "Herpes suppression treatment" Then
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            International.Items.Add("Zovirax (Acyclovir) tab 400mg twice daily")
        End If

    End Sub

    ''' <summary>
    ''' Runs on every selection change in Local, including one raised when International_Click calls
    ''' ClearSelected. It enables both picture boxes and copies Local.Text into Label2.
    ''' </summary>
    Private Sub Local_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Local.SelectedIndexChanged
        PictureBox26.Enabled = True
        PictureBox31.Enabled = True
        Label2.Text = Local.Text
    End Sub
    ''' <summary>
    ''' Counterpart of the Local handler. It also runs when Local_Click clears International's
    ''' selection, so Label2 may briefly take International's text before the click handler
    ''' overwrites it.
    ''' </summary>
    Private Sub International_SelectedIndexChanged(sender As Object, e As EventArgs) Handles International.SelectedIndexChanged
        PictureBox26.Enabled = True
        PictureBox31.Enabled = True
        Label2.Text = International.Text

    End Sub
    ''' <summary>
    ''' Left empty. Selection on General_list is handled by SelectedIndexChanged, and loading
    ''' content is handled by DoubleClick.
    ''' </summary>
    Private Sub General_list_Click(sender As Object, e As EventArgs) Handles General_list.Click
    End Sub
    Private Sub International_Click(sender As Object, e As EventArgs) Handles International.Click
        ' Clearing Local and fav can raise their own selection-changed handlers, which may rewrite
        ' Label2. Setting the labels after these calls makes International's text the one that
        ' remains.
        Local.ClearSelected()
        fav.ClearSelected()
        ' Label1 is set only on click, never by the selection-changed handlers, so keyboard
        ' selection updates Label2 but leaves Label1 unchanged.
        Label1.Text = International.Text
        Label2.Text = International.Text
        ' Only PictureBox26 is enabled here; PictureBox31 is enabled by the selection-changed
        ' handlers.
        PictureBox26.Enabled = True
    End Sub
    Private Sub Local_Click(sender As Object, e As EventArgs) Handles Local.Click
        ' Mirror of International_Click with the roles swapped. The other list and fav are cleared
        ' first, so the later label assignments carry Local's text.
        International.ClearSelected()
        fav.ClearSelected()
        Label1.Text = Local.Text
        Label2.Text = Local.Text
        PictureBox26.Enabled = True

    End Sub

End Class
