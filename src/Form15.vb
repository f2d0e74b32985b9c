' Browses patient records and the protocol cycles stored for each one. When the form loads,
' ListBox1 is filled with the file names found in the IVF_names folder under DataFolder.Root.
' Picking a name loads that file into the cn rich text box, and its trimmed text becomes the key
' for the patient's cycles. Each IVF_protocols\cycleN folder is checked for a file with that key
' as its name, and each cycle found is listed in ListBox2; cycles 1 to 7 are also copied into
' ListBox1 of the default Form52 instance. Button21 stays disabled until a cycle is picked, and
' Button2 selects a name by substring search, which reruns the same lookup through
' SelectedIndexChanged.
Imports System.IO
Partial Public Class Form15
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds bare file names from IVF_names; every lookup below appends the selected name to that
    ''' folder path.
    ''' </summary>
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents TextBox2 As TextBox
    ''' <summary>
    ''' Disabled whenever a patient is picked and enabled only by a ListBox2 selection, so it is
    ''' usable only once a cycle of the current patient has been chosen.
    ''' </summary>
    Friend WithEvents Button21 As Button
    ''' <summary>
    ''' Receives the contents of the selected names file; once the trailing line feeds are removed,
    ''' its Text is the file name searched for in every cycle folder.
    ''' </summary>
    Friend WithEvents cn As RichTextBox
    Friend WithEvents ListBox2 As ListBox
    Friend WithEvents Label1 As Label

    ''' <summary>
    ''' Lists the patient files of the names folder when the form opens, as Form16 rebuilds the
    ''' list after a delete.
    ''' </summary>
    Private Sub Form15_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The folder is created when missing so that GetFiles on a fresh data root returns an
        ' empty list instead of throwing DirectoryNotFoundException.
        Dim path As String = DataFolder.Root & "IVF_names\"
        If Not Directory.Exists(path) Then
            Directory.CreateDirectory(path)
        End If
        ' Cleared first so that reopening the form shows the current folder contents without
        ' duplicates.
        ListBox1.Items.Clear()
        Dim info As New IO.DirectoryInfo(path)
        For Each file In info.GetFiles("*.*")
            ListBox1.Items.Add(file.Name)
        Next
    End Sub




    ''' <summary>
    ''' Reloads the selected record but checks only cycle1 and cycle2, and leaves Label1, Button21
    ''' and Form52's list unchanged, unlike the ListBox1 selection and double-click handlers.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ListBox1.Enabled = True
        Dim path As String
        path = DataFolder.Root & "IVF_names\"
        If Not Directory.Exists(path) Then
            Directory.CreateDirectory(path)
        End If
        ' With no item selected, SelectedItem is Nothing, and the concatenation yields just the
        ' folder path.
        cn.LoadFile(DataFolder.Root & "IVF_names\" & ListBox1.SelectedItem)
        ' Mono reads the record's closing paragraph mark as a line break after the number.
        cn.Text = cn.Text.TrimEnd(ControlChars.Lf)
        ListBox2.Items.Clear()
        Dim path1 As String
        path1 = DataFolder.Root & "IVF_protocols\"
        If Not Directory.Exists(path1) Then
            Directory.CreateDirectory(path1)
        End If
        ' File.Exists returns False when a cycleN folder does not exist, so only the IVF_protocols
        ' parent folder is ever created.
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle1\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle1")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle2\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle2")

        End If

    End Sub

    Private Sub ListBox1_Enter(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button1_MouseClick(sender As Object, e As MouseEventArgs)


    End Sub

    Private Sub ListBox1_MouseClick(sender As Object, e As MouseEventArgs)



    End Sub

    Private Sub ListBox1_MouseEnter(sender As Object, e As EventArgs)


    End Sub

    Private Sub ListBox1_MouseDown(sender As Object, e As MouseEventArgs)


    End Sub

    Private Sub cn_TextChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Does the same refresh as ListBox1_SelectedIndexChanged. The record is loaded twice, first
    ''' through ListBox1.Text and then through SelectedItem; the second load, after trimming, is the
    ''' text used as the key.
    ''' </summary>
    Private Sub ListBox1_DoubleClick(sender As Object, e As EventArgs) Handles ListBox1.DoubleClick

        cn.LoadFile(DataFolder.Root & "IVF_names\" & ListBox1.Text)
        Button21.Enabled = False
        Dim path As String
        path = DataFolder.Root & "IVF_names\"
        If Not Directory.Exists(path) Then
            Directory.CreateDirectory(path)
        End If
        cn.LoadFile(DataFolder.Root & "IVF_names\" & ListBox1.SelectedItem)
        ' Mono reads the record's closing paragraph mark as a line break after the number.
        cn.Text = cn.Text.TrimEnd(ControlChars.Lf)
        ' Shows the key that the cycle lookups below use, e.g. "1042" when the selected names file
        ' contains that number followed by a line break.
        Label1.Text = cn.Text

        ListBox2.Items.Clear()
        ' Form52's list is emptied before the checks so that it never keeps cycles of a previously
        ' selected patient; only cycles 1 to 7 are added to it.
        Form52.ListBox1.Items.Clear()
        Dim path1 As String
        path1 = DataFolder.Root & "IVF_protocols\"
        If Not Directory.Exists(path1) Then
            Directory.CreateDirectory(path1)
        End If
        ' With key "1042" this tests DataFolder.Root & "IVF_protocols\cycle1\1042". The checks run
        ' from 1 to 22, so ListBox2 lists the found cycles in ascending cycle order.
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle1\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle1")
            Form52.ListBox1.Items.Add("Cycle1")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle2\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle2")
            Form52.ListBox1.Items.Add("Cycle2")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle3\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle3")
            Form52.ListBox1.Items.Add("Cycle3")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle4\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle4")
            Form52.ListBox1.Items.Add("Cycle4")

        End If
        Dim nm5 As String
        ' Holds the same path that the other checks build inline; it has no use beyond this test.
        nm5 = DataFolder.Root & "IVF_protocols\cycle5\" & cn.Text

        If System.IO.File.Exists(nm5) = True Then
            ListBox2.Items.Add("Cycle5")
            Form52.ListBox1.Items.Add("Cycle5")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle6\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle6")
            Form52.ListBox1.Items.Add("Cycle6")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle7\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle7")
            Form52.ListBox1.Items.Add("Cycle7")


        End If
        ' From cycle 8 on, found cycles go to ListBox2 only, so Form52's list never shows them.
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle8\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle8")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle9\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle9")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle10\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle10")

        End If
        Dim nm11 As String
        nm11 = DataFolder.Root & "IVF_protocols\cycle11\" & cn.Text

        If System.IO.File.Exists(nm11) = True Then
            ListBox2.Items.Add("Cycle11")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle12\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle12")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle13\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle13")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle14\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle14")

        End If
        Dim nm15 As String
        nm15 = DataFolder.Root & "IVF_protocols\cycle15\" & cn.Text

        If System.IO.File.Exists(nm15) = True Then
            ListBox2.Items.Add("Cycle15")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle16\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle16")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle17\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle17")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle18\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle18")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle19\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle19")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle20\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle20")

        End If
        Dim nm21 As String
        nm21 = DataFolder.Root & "IVF_protocols\cycle21\" & cn.Text

        If System.IO.File.Exists(nm21) = True Then
            ListBox2.Items.Add("Cycle21")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle22\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle22")
        End If


    End Sub

    ''' <summary>
    ''' Fires on any ListBox2 index change, including when the list is cleared during a patient
    ''' switch; the patient handlers then set Button21 back to disabled.
    ''' </summary>
    Private Sub ListBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox2.SelectedIndexChanged
        Button21.Enabled = True

    End Sub

    ''' <summary>
    ''' Lowercases both sides, so the match ignores case. Every matching item is selected in turn,
    ''' so the last match wins. With items "ab", "abc", "xyz" and search "AB", "ab" is selected,
    ''' then "abc", and "abc" stays selected.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click


        Dim strItemText As String
        Dim i As Integer
        For i = 0 To ListBox1.Items.Count - 1
            strItemText = ListBox1.Items(i)


            ' InStr returns the 1-based position of the match or 0, and any nonzero value counts
            ' as True. An empty search box matches at position 1 in every item, so the last item
            ' ends up selected.
            If InStr(strItemText.ToLower, TextBox2.Text.ToLower) Then
                ' Setting SelectedItem raises ListBox1_SelectedIndexChanged, so each match loads
                ' its record and cycles as if the user had clicked it.
                ListBox1.SelectedItem = strItemText
            End If
        Next i
    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Form16 reads its mode from this label text, so the value must be set before Show;
        ' Button4 passes "2" the same way.
        Form16.Label1.Text = "1"
        Form16.Show()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Form16.Label1.Text = "2"
        Form16.Show()

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Also runs when Button2 selects a match. It disables Button21 first, so a cycle chosen for
    ''' the previous patient cannot be acted on.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        Button21.Enabled = False
        Dim path As String
        path = DataFolder.Root & "IVF_names\"
        If Not Directory.Exists(path) Then
            Directory.CreateDirectory(path)
        End If
        ' The record is loaded once here, unlike the double-click handler, and trimmed in the same
        ' way, so both handlers build identical keys.
        cn.LoadFile(DataFolder.Root & "IVF_names\" & ListBox1.SelectedItem)
        ' Mono reads the record's closing paragraph mark as a line break after the number.
        cn.Text = cn.Text.TrimEnd(ControlChars.Lf)
        ' Label1 is updated before the lookups, so it shows the new key even when no cycle files
        ' exist.
        Label1.Text = cn.Text
        ListBox2.Items.Clear()
        ' Cleared together with ListBox2, so both lists stay in step for cycles 1 to 7.
        Form52.ListBox1.Items.Clear()
        Dim path1 As String
        path1 = DataFolder.Root & "IVF_protocols\"
        If Not Directory.Exists(path1) Then
            Directory.CreateDirectory(path1)
        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle1\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle1")
            Form52.ListBox1.Items.Add("Cycle1")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle2\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle2")
            Form52.ListBox1.Items.Add("Cycle2")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle3\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle3")
            Form52.ListBox1.Items.Add("Cycle3")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle4\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle4")
            Form52.ListBox1.Items.Add("Cycle4")

        End If
        Dim nm5 As String
        nm5 = DataFolder.Root & "IVF_protocols\cycle5\" & cn.Text

        If System.IO.File.Exists(nm5) = True Then
            ListBox2.Items.Add("Cycle5")
            Form52.ListBox1.Items.Add("Cycle5")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle6\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle6")
            Form52.ListBox1.Items.Add("Cycle6")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle7\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle7")
            Form52.ListBox1.Items.Add("Cycle7")


        End If
        ' Cycles 8 to 22 are added to ListBox2 only, the same split as in the double-click
        ' handler.
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle8\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle8")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle9\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle9")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle10\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle10")

        End If
        Dim nm11 As String
        nm11 = DataFolder.Root & "IVF_protocols\cycle11\" & cn.Text

        If System.IO.File.Exists(nm11) = True Then
            ListBox2.Items.Add("Cycle11")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle12\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle12")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle13\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle13")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle14\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle14")

        End If
        Dim nm15 As String
        nm15 = DataFolder.Root & "IVF_protocols\cycle15\" & cn.Text

        If System.IO.File.Exists(nm15) = True Then
            ListBox2.Items.Add("Cycle15")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle16\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle16")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle17\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle17")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle18\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle18")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle19\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle19")

        End If
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle20\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle20")

        End If
        Dim nm21 As String
        nm21 = DataFolder.Root & "IVF_protocols\cycle21\" & cn.Text

        If System.IO.File.Exists(nm21) = True Then
            ListBox2.Items.Add("Cycle21")

        End If
        ' The last check stops at cycle22; a cycle23 folder, if present, is never looked at.
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle22\" & cn.Text) = True Then
            ListBox2.Items.Add("Cycle22")
        End If

    End Sub

End Class
