' Deletes one stored file and then refreshes Form15's lists to match the disk. Label1 picks the
' mode. When it is not "2", the IVF_names file selected in Form15.ListBox1 is removed and ListBox1
' is reloaded from that folder. When it is "2", the file named by Form15.cn's text in the cycle
' folder selected in ListBox2 is removed, and ListBox2 is rebuilt from the cycle folders that
' still hold that name. Button1 closes the form afterward, while Button2 only hides it.
Imports System.IO

Public Class Form16
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Compared as text, so any other value, including an empty one, takes the name-file
        ' branch.
        If Label1.Text <> "2" Then
            ' If the delete below fails, for example with nothing selected or the file already
            ' gone, control jumps to L0 and skips clearing ListBox2. The Else branch never sets
            ' this handler, so its delete errors raise to the caller.
            On Error GoTo L0
            ' Root is joined with no separator, so it must end in a backslash for the path to fall
            ' inside it. The file name is the selected ListBox1 entry itself.
            My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_names\" & Form15.ListBox1.SelectedItem)
            Form15.ListBox2.Items.Clear()
' Reached both after a successful delete and after an error, so ListBox1 is reloaded either way.
L0:
            Form15.ListBox1.Items.Clear()
            ' Rebuilds ListBox1 from the bare name of every file directly in IVF_names, without
            ' searching sub-folders, so the deleted entry drops out.
            Dim info As New IO.DirectoryInfo(DataFolder.Root & "IVF_names\")
            For Each file In info.GetFiles("*.*")
                Form15.ListBox1.Items.Add(file.Name)
            Next
            ' Cleared again here, so ListBox2 ends up empty whether or not the delete succeeded.
            Form15.ListBox2.Items.Clear()
        Else
            ' ListBox2.Text is the selected item's text, so at most one of these tests matches,
            ' and none does when nothing is selected. Each one maps the label CycleN to the
            ' lower-case folder cycleN. For example, Cycle7 with cn text X deletes Root &
            ' "IVF_protocols\cycle7\X". Deleting a file that does not exist raises an error.
            If Form15.ListBox2.Text = "Cycle1" Then
                My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_protocols\cycle1\" & Form15.cn.Text)
            End If
            If Form15.ListBox2.Text = "Cycle2" Then
                My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_protocols\cycle2\" & Form15.cn.Text)
            End If
            If Form15.ListBox2.Text = "Cycle3" Then
                My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_protocols\cycle3\" & Form15.cn.Text)
            End If
            If Form15.ListBox2.Text = "Cycle4" Then
                My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_protocols\cycle4\" & Form15.cn.Text)
            End If
            If Form15.ListBox2.Text = "Cycle5" Then
                My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_protocols\cycle5\" & Form15.cn.Text)
            End If
            If Form15.ListBox2.Text = "Cycle6" Then
                My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_protocols\cycle6\" & Form15.cn.Text)
            End If
            If Form15.ListBox2.Text = "Cycle7" Then
                My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_protocols\cycle7\" & Form15.cn.Text)
            End If
            If Form15.ListBox2.Text = "Cycle8" Then
                My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_protocols\cycle8\" & Form15.cn.Text)
            End If
            If Form15.ListBox2.Text = "Cycle9" Then
                My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_protocols\cycle9\" & Form15.cn.Text)
            End If
            If Form15.ListBox2.Text = "Cycle10" Then
                My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_protocols\cycle10\" & Form15.cn.Text)
            End If
            If Form15.ListBox2.Text = "Cycle11" Then
                My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_protocols\cycle11\" & Form15.cn.Text)
            End If
            If Form15.ListBox2.Text = "Cycle12" Then
                My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_protocols\cycle12\" & Form15.cn.Text)
            End If
            If Form15.ListBox2.Text = "Cycle13" Then
                My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_protocols\cycle13\" & Form15.cn.Text)
            End If
            If Form15.ListBox2.Text = "Cycle14" Then
                My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_protocols\cycle14\" & Form15.cn.Text)
            End If
            If Form15.ListBox2.Text = "Cycle15" Then
                My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_protocols\cycle15\" & Form15.cn.Text)
            End If
            If Form15.ListBox2.Text = "Cycle16" Then
                My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_protocols\cycle16\" & Form15.cn.Text)
            End If
            If Form15.ListBox2.Text = "Cycle17" Then
                My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_protocols\cycle17\" & Form15.cn.Text)
            End If
            If Form15.ListBox2.Text = "Cycle18" Then
                My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_protocols\cycle18\" & Form15.cn.Text)
            End If
            If Form15.ListBox2.Text = "Cycle19" Then
                My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_protocols\cycle19\" & Form15.cn.Text)
            End If
            If Form15.ListBox2.Text = "Cycle20" Then
                My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_protocols\cycle20\" & Form15.cn.Text)
            End If
            If Form15.ListBox2.Text = "Cycle21" Then
                My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_protocols\cycle21\" & Form15.cn.Text)
            End If
            ' Cycle22 is the last folder handled, so a selection naming any other cycle deletes
            ' nothing.
            If Form15.ListBox2.Text = "Cycle22" Then
                My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_protocols\cycle22\" & Form15.cn.Text)
            End If
            ' Rebuilt from the disk rather than by removing one entry, so the list shows, in order
            ' from Cycle1 to Cycle22, just the folders that still hold a file named by cn's text.
            Form15.ListBox2.Items.Clear()
            If File.Exists(DataFolder.Root & "IVF_protocols\cycle1\" & Form15.cn.Text) Then
                Form15.ListBox2.Items.Add("Cycle1")
            End If
            If File.Exists(DataFolder.Root & "IVF_protocols\cycle2\" & Form15.cn.Text) Then
                Form15.ListBox2.Items.Add("Cycle2")
            End If
            If File.Exists(DataFolder.Root & "IVF_protocols\cycle3\" & Form15.cn.Text) Then
                Form15.ListBox2.Items.Add("Cycle3")
            End If
            If File.Exists(DataFolder.Root & "IVF_protocols\cycle4\" & Form15.cn.Text) Then
                Form15.ListBox2.Items.Add("Cycle4")
            End If
            ' Same existence check as the neighbouring tests, with the path held in a variable
            ' first.
            Dim fullPath5 As String = DataFolder.Root & "IVF_protocols\cycle5\" & Form15.cn.Text
            If File.Exists(fullPath5) Then
                Form15.ListBox2.Items.Add("Cycle5")
            End If
            If File.Exists(DataFolder.Root & "IVF_protocols\cycle6\" & Form15.cn.Text) Then
                Form15.ListBox2.Items.Add("Cycle6")
            End If
            If File.Exists(DataFolder.Root & "IVF_protocols\cycle7\" & Form15.cn.Text) Then
                Form15.ListBox2.Items.Add("Cycle7")
            End If
            If File.Exists(DataFolder.Root & "IVF_protocols\cycle8\" & Form15.cn.Text) Then
                Form15.ListBox2.Items.Add("Cycle8")
            End If
            If File.Exists(DataFolder.Root & "IVF_protocols\cycle9\" & Form15.cn.Text) Then
                Form15.ListBox2.Items.Add("Cycle9")
            End If
            If File.Exists(DataFolder.Root & "IVF_protocols\cycle10\" & Form15.cn.Text) Then
                Form15.ListBox2.Items.Add("Cycle10")
            End If
            Dim fullPath11 As String = DataFolder.Root & "IVF_protocols\cycle11\" & Form15.cn.Text
            If File.Exists(fullPath11) Then
                Form15.ListBox2.Items.Add("Cycle11")
            End If
            If File.Exists(DataFolder.Root & "IVF_protocols\cycle12\" & Form15.cn.Text) Then
                Form15.ListBox2.Items.Add("Cycle12")
            End If
            If File.Exists(DataFolder.Root & "IVF_protocols\cycle13\" & Form15.cn.Text) Then
                Form15.ListBox2.Items.Add("Cycle13")
            End If
            If File.Exists(DataFolder.Root & "IVF_protocols\cycle14\" & Form15.cn.Text) Then
                Form15.ListBox2.Items.Add("Cycle14")
            End If
            Dim fullPath15 As String = DataFolder.Root & "IVF_protocols\cycle15\" & Form15.cn.Text
            If File.Exists(fullPath15) Then
                Form15.ListBox2.Items.Add("Cycle15")
            End If
            If File.Exists(DataFolder.Root & "IVF_protocols\cycle16\" & Form15.cn.Text) Then
                Form15.ListBox2.Items.Add("Cycle16")
            End If
            If File.Exists(DataFolder.Root & "IVF_protocols\cycle17\" & Form15.cn.Text) Then
                Form15.ListBox2.Items.Add("Cycle17")
            End If
            If File.Exists(DataFolder.Root & "IVF_protocols\cycle18\" & Form15.cn.Text) Then
                Form15.ListBox2.Items.Add("Cycle18")
            End If
            If File.Exists(DataFolder.Root & "IVF_protocols\cycle19\" & Form15.cn.Text) Then
                Form15.ListBox2.Items.Add("Cycle19")
            End If
            If File.Exists(DataFolder.Root & "IVF_protocols\cycle20\" & Form15.cn.Text) Then
                Form15.ListBox2.Items.Add("Cycle20")
            End If
            Dim fullPath21 As String = DataFolder.Root & "IVF_protocols\cycle21\" & Form15.cn.Text
            If File.Exists(fullPath21) Then
                Form15.ListBox2.Items.Add("Cycle21")
            End If
            ' Checked last, so Cycle22 sits at the end of the list whenever it is present.
            If File.Exists(DataFolder.Root & "IVF_protocols\cycle22\" & Form15.cn.Text) Then
                Form15.ListBox2.Items.Add("Cycle22")
            End If
        End If
        ' Runs after both branches and dismisses the form once the delete and refresh are done. An
        ' error raised in the Else branch skips it.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancels without deleting anything. The form is hidden, not closed, so it keeps its state,
    ''' including Label1, until it is shown again.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub
End Class
