' Keeps two list boxes on the form: mylist, whose entries can be removed one at a time or all at
' once, and fav, a favourites list stored in fav.lst under DataFolder.Root. Every change to fav
' rebuilds RichTextBox1 as one entry per line and saves it as rich text. Form1_Load reads the file
' back through the same box. That makes RichTextBox1 a shared scratch buffer whose visible text is
' replaced on each save or load. Picture boxes serve as buttons: they shrink on press and are
' enabled by list selection and disabled when a list empties.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles both PictureBox28 and Button2, so either removes the selected mylist entry. When the
    ''' last entry goes, PictureBox26 and PictureBox28 are disabled, and only
    ''' mylist_SelectedIndexChanged turns PictureBox28 back on.
    ''' </summary>
    Private Sub PictureBox28_Click_1(sender As Object, e As EventArgs) Handles PictureBox28.Click, Button2.Click
        Me.mylist.Items.Remove(Me.mylist.SelectedItem)
        If mylist.Items.Count = 0 Then
            PictureBox26.Enabled = False
            PictureBox28.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Shared by PictureBox30 and Button3, so both empty mylist and switch off its two remove
    ''' controls.
    ''' </summary>
    Private Sub PictureBox30_Click_1(sender As Object, e As EventArgs) Handles PictureBox30.Click, Button3.Click
        Me.mylist.Items.Clear()
        PictureBox28.Enabled = False
        PictureBox30.Enabled = False
    End Sub

    ''' <summary>
    ''' The box shrinks by 2 pixels on press to look pushed, and the MouseUp handler adds the same 2
    ''' back. The pair must stay matched, or the box drifts in size with every click.
    ''' </summary>
    Private Sub PictureBox26_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox26.MouseDown
        Me.PictureBox26.Width = Me.PictureBox26.Width - 2
        Me.PictureBox26.Height = Me.PictureBox26.Height - 2
    End Sub

    Private Sub GroupBox6_Enter(sender As Object, e As EventArgs) Handles GroupBox6.Enter

    End Sub

    Private Sub PictureBox26_MouseUp(sender As Object, e As MouseEventArgs) Handles PictureBox26.MouseUp
        Me.PictureBox26.Width = Me.PictureBox26.Width + 2
        Me.PictureBox26.Height = Me.PictureBox26.Height + 2
    End Sub

    ''' <summary>
    ''' Same 2-pixel press effect as PictureBox26, undone in the matching MouseUp handler.
    ''' </summary>
    Private Sub PictureBox30_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox30.MouseDown
        Me.PictureBox30.Width = Me.PictureBox30.Width - 2
        Me.PictureBox30.Height = Me.PictureBox30.Height - 2
    End Sub

    Private Sub PictureBox30_MouseUp(sender As Object, e As MouseEventArgs) Handles PictureBox30.MouseUp
        Me.PictureBox30.Width = Me.PictureBox30.Width + 2
        Me.PictureBox30.Height = Me.PictureBox30.Height + 2
    End Sub

    ''' <summary>
    ''' Same 2-pixel press effect, undone in PictureBox28_MouseUp.
    ''' </summary>
    Private Sub PictureBox28_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox28.MouseDown
        Me.PictureBox28.Width = Me.PictureBox28.Width - 2
        Me.PictureBox28.Height = Me.PictureBox28.Height - 2
    End Sub

    Private Sub PictureBox28_MouseUp(sender As Object, e As MouseEventArgs) Handles PictureBox28.MouseUp
        Me.PictureBox28.Width = Me.PictureBox28.Width + 2
        Me.PictureBox28.Height = Me.PictureBox28.Height + 2
    End Sub


#Region "Favorit"
    Private Sub PictureBox31_Click(sender As Object, e As EventArgs) Handles PictureBox31.Click
        Dim inx As Integer
        ' Only non-empty texts are added, so none, one or both of International and Local may add
        ' an entry, and duplicates already in fav are not checked.
        If Not Me.International.Text = "" Then
            Me.fav.Items.Add(International.Text)
        End If
        If Not Me.Local.Text = "" Then
            Me.fav.Items.Add(Local.Text)
        End If
        inx = 0
        Me.RichTextBox1.Text = ""
        ' The loop joins items 0 to Count-2 with vbNewLine, and the check below adds the last one.
        ' For A, B, C the loop gives "A" then "A" newline "B" and leaves inx at 2, which equals
        ' Count-1, so C is appended. With one item the loop never runs and inx stays 0, which
        ' equals Count-1, so that item is written alone. With no items, 0 is not -1 and the text
        ' stays empty.
        For inx = 0 To Me.fav.Items.Count - 2
            If Me.RichTextBox1.Text = "" Then
                Me.RichTextBox1.Text = Me.fav.Items(inx)
            ElseIf Not Me.RichTextBox1.Text = "" Then

                Me.RichTextBox1.Text = Me.RichTextBox1.Text & vbNewLine & Me.fav.Items(inx)

            End If

        Next

        If inx = fav.Items.Count - 1 Then
            If Me.RichTextBox1.Text = "" Then
                Me.RichTextBox1.Text = Me.fav.Items(inx)
            ElseIf Not Me.RichTextBox1.Text = "" Then
                Me.RichTextBox1.Text = Me.RichTextBox1.Text & vbNewLine & Me.fav.Items(inx)

            End If
        End If
        ' The path is built by plain concatenation, so Root has to supply its own trailing
        ' separator. The folder is created first because SaveFile cannot write into a missing
        ' directory.
        Dim Path As String
        Path = DataFolder.Root & "Amb_gy"
        If Not Directory.Exists(Path) Then
            Directory.CreateDirectory(Path)
        End If
        ' Written as rich text, and Form1_Load reads it with the same stream type, so changing the
        ' format means changing both.
        Me.RichTextBox1.SaveFile(DataFolder.Root & "Amb_gy\fav.lst", RichTextBoxStreamType.RichText)
        Me.PictureBox31.Enabled = False

    End Sub

    ''' <summary>
    ''' Same 2-pixel press effect as the other picture boxes.
    ''' </summary>
    Private Sub PictureBox31_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox31.MouseDown
        Me.PictureBox31.Width = Me.PictureBox31.Width - 2
        Me.PictureBox31.Height = Me.PictureBox31.Height - 2
    End Sub

    Private Sub PictureBox31_MouseUp(sender As Object, e As MouseEventArgs) Handles PictureBox31.MouseUp
        Me.PictureBox31.Width = Me.PictureBox31.Width + 2
        Me.PictureBox31.Height = Me.PictureBox31.Height + 2
    End Sub
    Private Sub Button13_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub fav_SelectedIndexChanged(sender As Object, e As EventArgs) Handles fav.SelectedIndexChanged

            ' Selecting a favourite enables the picture boxes that act on it, and Label2 shows the
            ' selected text.
            Me.PictureBox26.Enabled = True
            Me.PictureBox32.Enabled = True
            Me.PictureBox33.Enabled = True
            Me.PictureBox35.Enabled = True
            Me.Label2.Text = fav.Text
    End Sub

    ''' <summary>
    ''' Selecting a drug in the prescription list turns on the remove controls, which start off.
    ''' </summary>
    Private Sub mylist_SelectedIndexChanged(sender As Object, e As EventArgs) Handles mylist.SelectedIndexChanged
        Me.PictureBox28.Enabled = True
        Me.Button2.Enabled = True
    End Sub

    ''' <summary>
    ''' Reads back into fav the favourites that the actions above save to fav.lst, one a line.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        If File.Exists(DataFolder.Root & "Amb_gy\fav.lst") Then
            Me.RichTextBox1.LoadFile(DataFolder.Root & "Amb_gy\fav.lst", RichTextBoxStreamType.RichText)
            ' Lines splits the loaded text at line breaks, and blank lines, such as the one an
            ' emptied file yields, are skipped so no empty favourite is added.
            For Each line As String In Me.RichTextBox1.Lines
                If Not line = "" Then Me.fav.Items.Add(line)
            Next
        End If
    End Sub


    Private Sub fav_Click(sender As Object, e As EventArgs) Handles fav.Click
        ' Clearing the selections in International and Local leaves fav as the only list with a
        ' chosen entry, matching what Label2 now shows.
        Me.International.ClearSelected()
        Me.Local.ClearSelected()
        Me.Label2.Text = fav.Text
    End Sub

    Private Sub PictureBox32_Click(sender As Object, e As EventArgs) Handles PictureBox32.Click

        ' Removes the selected favourite, then rewrites fav.lst with the same join and save as
        ' PictureBox31_Click, so the file matches fav when this handler ends.
        Me.fav.Items.Remove(Me.fav.SelectedItem)
        ' Emptying fav disables PictureBox31 and PictureBox32.
        If fav.Items.Count = 0 Then
            Me.PictureBox31.Enabled = False
            Me.PictureBox32.Enabled = False
        End If
        Dim inx As Integer
        inx = 0
        Me.RichTextBox1.Text = ""
        For inx = 0 To Me.fav.Items.Count - 2
            If Me.RichTextBox1.Text = "" Then
                Me.RichTextBox1.Text = Me.fav.Items(inx)
            ElseIf Not Me.RichTextBox1.Text = "" Then

                Me.RichTextBox1.Text = Me.RichTextBox1.Text & vbNewLine & Me.fav.Items(inx)

            End If

        Next

        If inx = fav.Items.Count - 1 Then
            If Me.RichTextBox1.Text = "" Then
                Me.RichTextBox1.Text = Me.fav.Items(inx)
            ElseIf Not Me.RichTextBox1.Text = "" Then
                Me.RichTextBox1.Text = Me.RichTextBox1.Text & vbNewLine & Me.fav.Items(inx)

            End If
        End If
        Dim Path As String
        Path = DataFolder.Root & "Amb_gy"
        If Not Directory.Exists(Path) Then
            Directory.CreateDirectory(Path)
        End If
        Me.RichTextBox1.SaveFile(DataFolder.Root & "Amb_gy\fav.lst", RichTextBoxStreamType.RichText)
    End Sub

    ''' <summary>
    ''' Same 2-pixel press effect, restored on MouseUp.
    ''' </summary>
    Private Sub PictureBox32_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox32.MouseDown
        Me.PictureBox32.Width = Me.PictureBox32.Width - 2
        Me.PictureBox32.Height = Me.PictureBox32.Height - 2
    End Sub

    Private Sub PictureBox32_MouseUp(sender As Object, e As MouseEventArgs) Handles PictureBox32.MouseUp
        Me.PictureBox32.Width = Me.PictureBox32.Width + 2
        Me.PictureBox32.Height = Me.PictureBox32.Height + 2
    End Sub


    Private Sub PictureBox33_Click(sender As Object, e As EventArgs) Handles PictureBox33.Click
        ' Clearing fav and then saving an empty box leaves fav.lst with no text lines, so the next
        ' Form1_Load adds nothing.
        Me.fav.Items.Clear()

        Me.PictureBox32.Enabled = False
        Me.PictureBox33.Enabled = False
        Me.RichTextBox1.Text = ""
        Dim Path As String
        Path = DataFolder.Root & "Amb_gy"
        If Not Directory.Exists(Path) Then
            Directory.CreateDirectory(Path)
        End If
        Me.RichTextBox1.SaveFile(DataFolder.Root & "Amb_gy\fav.lst", RichTextBoxStreamType.RichText)

    End Sub

    Private Sub PictureBox33_DockChanged(sender As Object, e As EventArgs) Handles PictureBox33.DockChanged

    End Sub

    ''' <summary>
    ''' Same 2-pixel press effect, restored on MouseUp.
    ''' </summary>
    Private Sub PictureBox33_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox33.MouseDown
        Me.PictureBox33.Width = Me.PictureBox33.Width - 2
        Me.PictureBox33.Height = Me.PictureBox33.Height - 2
    End Sub

    Private Sub PictureBox33_MouseUp(sender As Object, e As MouseEventArgs) Handles PictureBox33.MouseUp
        Me.PictureBox33.Width = Me.PictureBox33.Width + 2
        Me.PictureBox33.Height = Me.PictureBox33.Height + 2

    End Sub

    Private Sub PictureBox34_Click(sender As Object, e As EventArgs) Handles PictureBox34.Click
        ' Only fav.Text, the selected entry, is written. Afterwards fav.lst holds that single
        ' entry, and the next Form1_Load restores just it, though fav itself keeps all its items
        ' until then.
        Me.RichTextBox1.Text = Me.fav.Text
        Dim Path As String
        Path = DataFolder.Root & "Amb_gy"
        If Not Directory.Exists(Path) Then
            Directory.CreateDirectory(Path)
        End If
        Me.RichTextBox1.SaveFile(DataFolder.Root & "Amb_gy\fav.lst", RichTextBoxStreamType.RichText)
    End Sub

#End Region

    Private Sub GroupBox9_Enter(sender As Object, e As EventArgs) Handles GroupBox9.Enter

    End Sub
End Class
