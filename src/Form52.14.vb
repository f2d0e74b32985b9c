' Partial form class that saves this page's choices, numbers and notes as one fixed-order record,
' and keeps up to five images per clinic number. The save button writes each value on its own line
' into the customs box, stores that box as RTF under IVF_general, and opens Form15. Each of the
' five image slots has its own set of controls. A button opens the slot's file dialog, and the
' dialog's FileOk handler shows the picture and copies the file into IVF_images. A check box with
' two spinners switches the picture box between stretched and auto size. A remove button resets
' the box and sends the stored copy to the recycle bin. CN.Text is the shared key: an image is
' stored only while it is not "N/A", and every stored file name is built from it when the handler
' runs.
Partial Public Class Form52
    Inherits System.Windows.Forms.Form

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        ' The box is emptied first so the record starts at line one. Without this, a second save
        ' would append to the previous record and double its length.
        customs.Text = ""
        ' Each of the six options is written as 1 when checked and 0 otherwise. An unchecked
        ' option still takes its line, so the positions stay fixed.
        If RadioButton7.Checked = True Then
            customs.AppendText("1" & vbCrLf)
        Else : customs.AppendText("0" & vbCrLf)
        End If
        If RadioButton21.Checked = True Then
            customs.AppendText("1" & vbCrLf)
        Else : customs.AppendText("0" & vbCrLf)
        End If
        If RadioButton23.Checked = True Then
            customs.AppendText("1" & vbCrLf)
        Else : customs.AppendText("0" & vbCrLf)
        End If

        If RadioButton22.Checked = True Then
            customs.AppendText("1" & vbCrLf)
        Else : customs.AppendText("0" & vbCrLf)
        End If
        If RadioButton25.Checked = True Then
            customs.AppendText("1" & vbCrLf)
        Else : customs.AppendText("0" & vbCrLf)
        End If
        If RadioButton24.Checked = True Then
            customs.AppendText("1" & vbCrLf)
        Else : customs.AppendText("0" & vbCrLf)
        End If

        ' Value is a Decimal, and & turns it into text using the current culture. For example, 2.5
        ' may be written as "2,5" under a culture that uses a comma separator.
        customs.AppendText(NumericUpDown1.Value & vbCrLf)
        customs.AppendText(NumericUpDown67.Value & vbCrLf)
        customs.AppendText(NumericUpDown83.Value & vbCrLf)
        customs.AppendText(NumericUpDown75.Value & vbCrLf)
        customs.AppendText(NumericUpDown99.Value & vbCrLf)
        customs.AppendText(NumericUpDown91.Value & vbCrLf)

        customs.AppendText(NumericUpDown2.Value & vbCrLf)
        customs.AppendText(NumericUpDown66.Value & vbCrLf)
        customs.AppendText(NumericUpDown82.Value & vbCrLf)
        customs.AppendText(NumericUpDown74.Value & vbCrLf)
        customs.AppendText(NumericUpDown98.Value & vbCrLf)
        customs.AppendText(NumericUpDown90.Value & vbCrLf)

        ' Each note is written on one line, its line breaks turned into spaces, so every later
        ' value keeps its position.
        customs.AppendText(RichTextBox1.Text.Replace(vbLf, " ") & vbCrLf)
        customs.AppendText(RichTextBox8.Text.Replace(vbLf, " ") & vbCrLf)
        customs.AppendText(RichTextBox16.Text.Replace(vbLf, " ") & vbCrLf)
        customs.AppendText(RichTextBox12.Text.Replace(vbLf, " ") & vbCrLf)
        customs.AppendText(RichTextBox24.Text.Replace(vbLf, " ") & vbCrLf)

        customs.AppendText(RichTextBox20.Text.Replace(vbLf, " ") & vbCrLf)


        customs.AppendText(NumericUpDown46.Value & vbCrLf)
        customs.AppendText(NumericUpDown64.Value & vbCrLf)
        customs.AppendText(NumericUpDown81.Value & vbCrLf)
        customs.AppendText(NumericUpDown73.Value & vbCrLf)
        customs.AppendText(NumericUpDown97.Value & vbCrLf)
        customs.AppendText(NumericUpDown89.Value & vbCrLf)

        customs.AppendText(NumericUpDown45.Value & vbCrLf)
        customs.AppendText(NumericUpDown63.Value & vbCrLf)
        customs.AppendText(NumericUpDown80.Value & vbCrLf)
        customs.AppendText(NumericUpDown72.Value & vbCrLf)
        customs.AppendText(NumericUpDown96.Value & vbCrLf)
        customs.AppendText(NumericUpDown88.Value & vbCrLf)

        customs.AppendText(RichTextBox2.Text.Replace(vbLf, " ") & vbCrLf)
        customs.AppendText(RichTextBox7.Text.Replace(vbLf, " ") & vbCrLf)
        customs.AppendText(RichTextBox15.Text.Replace(vbLf, " ") & vbCrLf)
        customs.AppendText(RichTextBox11.Text.Replace(vbLf, " ") & vbCrLf)
        customs.AppendText(RichTextBox23.Text.Replace(vbLf, " ") & vbCrLf)
        customs.AppendText(RichTextBox19.Text.Replace(vbLf, " ") & vbCrLf)

        customs.AppendText(NumericUpDown52.Value & vbCrLf)
        customs.AppendText(NumericUpDown60.Value & vbCrLf)
        customs.AppendText(NumericUpDown79.Value & vbCrLf)
        customs.AppendText(NumericUpDown71.Value & vbCrLf)
        customs.AppendText(NumericUpDown95.Value & vbCrLf)
        customs.AppendText(NumericUpDown87.Value & vbCrLf)

        customs.AppendText(NumericUpDown51.Value & vbCrLf)
        customs.AppendText(NumericUpDown59.Value & vbCrLf)
        customs.AppendText(NumericUpDown78.Value & vbCrLf)
        customs.AppendText(NumericUpDown70.Value & vbCrLf)
        customs.AppendText(NumericUpDown94.Value & vbCrLf)
        customs.AppendText(NumericUpDown86.Value & vbCrLf)

        customs.AppendText(RichTextBox4.Text.Replace(vbLf, " ") & vbCrLf)
        customs.AppendText(RichTextBox6.Text.Replace(vbLf, " ") & vbCrLf)
        customs.AppendText(RichTextBox14.Text.Replace(vbLf, " ") & vbCrLf)
        customs.AppendText(RichTextBox10.Text.Replace(vbLf, " ") & vbCrLf)
        customs.AppendText(RichTextBox22.Text.Replace(vbLf, " ") & vbCrLf)

        customs.AppendText(RichTextBox18.Text.Replace(vbLf, " ") & vbCrLf)


        customs.AppendText(NumericUpDown48.Value & vbCrLf)
        customs.AppendText(NumericUpDown56.Value & vbCrLf)
        customs.AppendText(NumericUpDown77.Value & vbCrLf)
        customs.AppendText(NumericUpDown69.Value & vbCrLf)
        customs.AppendText(NumericUpDown93.Value & vbCrLf)
        customs.AppendText(NumericUpDown85.Value & vbCrLf)

        customs.AppendText(NumericUpDown47.Value & vbCrLf)
        customs.AppendText(NumericUpDown55.Value & vbCrLf)
        customs.AppendText(NumericUpDown76.Value & vbCrLf)
        customs.AppendText(NumericUpDown68.Value & vbCrLf)
        customs.AppendText(NumericUpDown92.Value & vbCrLf)
        customs.AppendText(NumericUpDown84.Value & vbCrLf)


        ' This last note block has eight entries, not six. That is why the counts in the record
        ' differ between note blocks.
        customs.AppendText(RichTextBox3.Text.Replace(vbLf, " ") & vbCrLf)
        customs.AppendText(RichTextBox5.Text.Replace(vbLf, " ") & vbCrLf)
        customs.AppendText(RichTextBox13.Text.Replace(vbLf, " ") & vbCrLf)
        customs.AppendText(RichTextBox9.Text.Replace(vbLf, " ") & vbCrLf)
        customs.AppendText(RichTextBox21.Text.Replace(vbLf, " ") & vbCrLf)
        customs.AppendText(RichTextBox17.Text.Replace(vbLf, " ") & vbCrLf)
        customs.AppendText(RichTextBox25.Text.Replace(vbLf, " ") & vbCrLf)
        customs.AppendText(RichTextBox26.Text.Replace(vbLf, " ") & vbCrLf)

        customs.AppendText(RadioButton7.Text & vbCrLf)
        customs.AppendText(RadioButton21.Text & vbCrLf)
        customs.AppendText(RadioButton23.Text & vbCrLf)
        customs.AppendText(RadioButton22.Text & vbCrLf)
        customs.AppendText(RadioButton25.Text & vbCrLf)
        customs.AppendText(RadioButton24.Text & vbCrLf)


        ' The name is appended to DataFolder.Root without a separator, so Root must already end
        ' with one. The folder is created before SaveFile because writing to a missing directory
        ' fails.
        Dim fpath As String
        fpath = DataFolder.Root & "IVF_general\"
        If Not System.IO.Directory.Exists(fpath) Then
            System.IO.Directory.CreateDirectory(fpath)
        End If

        ' RichText mode writes RTF markup rather than plain lines. The file has no extension, so
        ' code that reads customP must load it as RTF to get the lines back.
        customs.SaveFile(DataFolder.Root & "IVF_general\customP", RichTextBoxStreamType.RichText)
        ' The two Form15 text boxes are cleared before the form is shown, so they start empty each
        ' time a record is saved.
        Form15.TextBox1.Text = ""
        Form15.TextBox3.Text = ""
        Form15.Show()
    End Sub


    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        ' The dialog's result is ignored here. The loading and storing happen in
        ' OpenFileDialog1_FileOk, which runs only when the user confirms a file.
        OpenFileDialog1.ShowDialog()

    End Sub

    ''' <summary>
    ''' Shows the chosen ultrasound image and copies it to IVF_images as US followed by the clinic
    ''' number, with no extension. For example, clinic number 1234 gives IVF_images\US1234. The
    ''' image folder is created before anything else so the copy has somewhere to go. An empty
    ''' clinic number passes the "N/A" test and produces the bare name US.
    ''' </summary>
    Private Sub OpenFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        On Error GoTo err_
        Dim a As String

        a = OpenFileDialog1.FileName
        Dim cc As String
        Dim pat As String


        pat = DataFolder.Root & "IVF_images\"
        If Not System.IO.Directory.Exists(pat) Then
            System.IO.Directory.CreateDirectory(pat)
        End If

        If Not CN.Text = "N/A" Then
            ' Load runs before Copy, so a file that cannot be read as an image jumps to err_
            ' before anything is copied into the store.
            PictureBox15.Load(OpenFileDialog1.FileName)

            cc = DataFolder.Root & "IVF_images\US" & CN.Text
            ' A second ultrasound for the same number replaces the stored copy.
            System.IO.File.Copy(a, cc, True)

        Else : MsgBox("Clinic number should be provided first", , "Warning")
        End If
        ' Exit Sub keeps a successful run from falling through into the error message below.
        Exit Sub
err_:

        ' Any failure in Load or Copy ends up here, including a locked or missing file, and the
        ' same extension message is shown for all of them.
        MsgBox("File cannot be opened. Please check file extension before adding to patient profile")

    End Sub

    ''' <summary>
    ''' When checked, PictureBox15 stretches its image to the size set in NumericUpDown104 (height)
    ''' and NumericUpDown105 (width), and both spinners are enabled. When unchecked, the box returns
    ''' to auto size and the spinners are disabled. ComboBox4 is cleared on every toggle. Assigning
    ''' a Decimal to Height or Width converts it to Integer with banker's rounding, so 10.5 becomes
    ''' 10 and 11.5 becomes 12.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged


        ComboBox4.Text = ""
        If CheckBox3.Checked = True Then
            PictureBox15.SizeMode = PictureBoxSizeMode.StretchImage
            PictureBox15.Height = NumericUpDown104.Value
            PictureBox15.Width = NumericUpDown105.Value
            NumericUpDown104.Enabled = True

            NumericUpDown105.Enabled = True
        Else : PictureBox15.SizeMode = PictureBoxSizeMode.AutoSize
            NumericUpDown104.Enabled = False
            NumericUpDown105.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' In AutoSize mode the box sizes itself to its image, so this height has a visible effect only
    ''' while stretching is on.
    ''' </summary>
    Private Sub NumericUpDown104_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown104.ValueChanged
        PictureBox15.Height = NumericUpDown104.Value
    End Sub

    Private Sub NumericUpDown105_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown105.ValueChanged
        PictureBox15.Width = NumericUpDown105.Value
    End Sub

    ''' <summary>
    ''' Buttons 35 to 38 open dialogs 2 to 5. Those dialogs feed picture boxes 16 to 19 and the SIS,
    ''' Lap, Hyst and Other prefixes, in that order.
    ''' </summary>
    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        OpenFileDialog2.ShowDialog()
    End Sub

    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        OpenFileDialog3.ShowDialog()
    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        OpenFileDialog4.ShowDialog()
    End Sub

    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        OpenFileDialog5.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same pattern as CheckBox3, here for PictureBox16 and clearing ComboBox3. The spinner order
    ''' is reversed in this group: NumericUpDown107 sets the height and NumericUpDown106 sets the
    ''' width.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged

        ComboBox3.Text = ""
        If CheckBox7.Checked = True Then

            PictureBox16.SizeMode = PictureBoxSizeMode.StretchImage
            PictureBox16.Height = NumericUpDown107.Value
            PictureBox16.Width = NumericUpDown106.Value
            NumericUpDown107.Enabled = True
            NumericUpDown106.Enabled = True
        Else : PictureBox16.SizeMode = PictureBoxSizeMode.AutoSize
            NumericUpDown107.Enabled = False
            NumericUpDown106.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' PictureBox17 uses NumericUpDown109 for height and NumericUpDown108 for width, and clears
    ''' ComboBox5 on every toggle.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged
        ComboBox5.Text = ""
        If CheckBox10.Checked = True Then
            PictureBox17.SizeMode = PictureBoxSizeMode.StretchImage
            PictureBox17.Height = NumericUpDown109.Value
            PictureBox17.Width = NumericUpDown108.Value
            NumericUpDown109.Enabled = True
            NumericUpDown108.Enabled = True
        Else : PictureBox17.SizeMode = PictureBoxSizeMode.AutoSize
            NumericUpDown109.Enabled = False
            NumericUpDown108.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' PictureBox18 uses NumericUpDown111 for height and NumericUpDown110 for width, and clears
    ''' ComboBox6 on every toggle.
    ''' </summary>
    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        ComboBox6.Text = ""
        If CheckBox11.Checked = True Then
            PictureBox18.SizeMode = PictureBoxSizeMode.StretchImage
            PictureBox18.Height = NumericUpDown111.Value
            PictureBox18.Width = NumericUpDown110.Value
            NumericUpDown111.Enabled = True
            NumericUpDown110.Enabled = True
        Else : PictureBox18.SizeMode = PictureBoxSizeMode.AutoSize
            NumericUpDown111.Enabled = False
            NumericUpDown110.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' PictureBox19 uses NumericUpDown113 for height and NumericUpDown112 for width. Unlike the
    ''' other three groups, no combo box is cleared here.
    ''' </summary>
    Private Sub CheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox12.CheckedChanged
        If CheckBox12.Checked = True Then
            PictureBox19.SizeMode = PictureBoxSizeMode.StretchImage
            PictureBox19.Height = NumericUpDown113.Value
            PictureBox19.Width = NumericUpDown112.Value
            NumericUpDown113.Enabled = True
            NumericUpDown112.Enabled = True
        Else : PictureBox19.SizeMode = PictureBoxSizeMode.AutoSize
            NumericUpDown113.Enabled = False
            NumericUpDown112.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the first image slot, stored under the SIS prefix. All five kinds share one
    ''' folder, and the prefix keeps one file per kind per clinic number. A new file replaces the
    ''' old one because overwrite is true.
    ''' </summary>
    Private Sub OpenFileDialog2_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog2.FileOk
        On Error GoTo err_
        Dim a As String


        a = OpenFileDialog2.FileName

        Dim cc As String
        Dim pat As String


        pat = DataFolder.Root & "IVF_images\"
        If Not System.IO.Directory.Exists(pat) Then
            System.IO.Directory.CreateDirectory(pat)
        End If

        If Not CN.Text = "N/A" Then
            PictureBox16.Load(OpenFileDialog2.FileName)
            cc = DataFolder.Root & "IVF_images\SIS" & CN.Text
            System.IO.File.Copy(a, cc, True)

        Else : MsgBox("Clinic number should be provided first", , "Warning")
        End If
        Exit Sub
err_:
        MsgBox("File cannot be opened. Please check file extension before adding to patient profile")
    End Sub

    ''' <summary>
    ''' Same flow as the first image slot, shown in PictureBox17 and stored under the Lap prefix.
    ''' </summary>
    Private Sub OpenFileDialog3_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog3.FileOk
        On Error GoTo err_
        Dim a As String


        a = OpenFileDialog3.FileName

        Dim cc As String
        Dim pat As String


        pat = DataFolder.Root & "IVF_images\"
        If Not System.IO.Directory.Exists(pat) Then
            System.IO.Directory.CreateDirectory(pat)
        End If

        If Not CN.Text = "N/A" Then
            PictureBox17.Load(OpenFileDialog3.FileName)
            cc = DataFolder.Root & "IVF_images\Lap" & CN.Text
            System.IO.File.Copy(a, cc, True)

        Else : MsgBox("Clinic number should be provided first", , "Warning")
        End If
        Exit Sub
err_:
        MsgBox("File cannot be opened. Please check file extension before adding to patient profile")
    End Sub

    ''' <summary>
    ''' Same flow as the first image slot, shown in PictureBox18 and stored under the Hyst prefix.
    ''' </summary>
    Private Sub OpenFileDialog4_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog4.FileOk
        On Error GoTo err_
        Dim a As String


        a = OpenFileDialog4.FileName

        Dim cc As String
        Dim pat As String


        pat = DataFolder.Root & "IVF_images\"
        If Not System.IO.Directory.Exists(pat) Then
            System.IO.Directory.CreateDirectory(pat)
        End If

        If Not CN.Text = "N/A" Then
            PictureBox18.Load(OpenFileDialog4.FileName)
            cc = DataFolder.Root & "IVF_images\Hyst" & CN.Text
            System.IO.File.Copy(a, cc, True)

        Else : MsgBox("Clinic number should be provided first", , "Warning")
        End If
        Exit Sub
err_:
        MsgBox("File cannot be opened. Please check file extension before adding to patient profile")
    End Sub

    ''' <summary>
    ''' Same flow as the first image slot, shown in PictureBox19 and stored under the Other prefix.
    ''' </summary>
    Private Sub OpenFileDialog5_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog5.FileOk
        On Error GoTo err_
        Dim a As String


        a = OpenFileDialog5.FileName

        Dim cc As String
        Dim pat As String


        pat = DataFolder.Root & "IVF_images\"
        If Not System.IO.Directory.Exists(pat) Then
            System.IO.Directory.CreateDirectory(pat)
        End If

        If Not CN.Text = "N/A" Then
            PictureBox19.Load(OpenFileDialog5.FileName)
            cc = DataFolder.Root & "IVF_images\Other" & CN.Text
            System.IO.File.Copy(a, cc, True)

        Else : MsgBox("Clinic number should be provided first", , "Warning")
        End If
        Exit Sub
err_:
        MsgBox("File cannot be opened. Please check file extension before adding to patient profile")
    End Sub

    ''' <summary>
    ''' Height for PictureBox16. It matters only while CheckBox7 keeps the box in stretch mode.
    ''' </summary>
    Private Sub NumericUpDown107_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown107.ValueChanged
        PictureBox16.Height = NumericUpDown107.Value
    End Sub

    Private Sub NumericUpDown106_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown106.ValueChanged
        PictureBox16.Width = NumericUpDown106.Value
    End Sub

    Private Sub NumericUpDown109_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown109.ValueChanged
        PictureBox17.Height = NumericUpDown109.Value
    End Sub

    Private Sub NumericUpDown108_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown108.ValueChanged
        PictureBox17.Width = NumericUpDown108.Value
    End Sub

    Private Sub NumericUpDown111_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown111.ValueChanged
        PictureBox18.Height = NumericUpDown111.Value
    End Sub

    Private Sub NumericUpDown110_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown110.ValueChanged
        PictureBox18.Width = NumericUpDown110.Value
    End Sub

    Private Sub NumericUpDown113_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown113.ValueChanged
        PictureBox19.Height = NumericUpDown113.Value
    End Sub

    Private Sub NumericUpDown112_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown112.ValueChanged
        PictureBox19.Width = NumericUpDown112.Value
    End Sub

    ''' <summary>
    ''' Shows Form1's default instance without closing this form, so both stay open.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Form1.Show()
    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click

    End Sub

    ''' <summary>
    ''' Clears the ultrasound slot on screen and resets it to 492 by 298 before the error trap is
    ''' set, so the display is reset even if the delete fails. The stored US file is then sent to
    ''' the recycle bin.
    ''' </summary>
    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        PictureBox15.Image = none.Image
        PictureBox15.Width = 492
        PictureBox15.Height = 298
        On Error GoTo err_
        ' AllDialogs lets the shell ask for confirmation. A cancel or a missing file raises an
        ' error that jumps to err_, which ends the handler silently. In that case the picture
        ' stays cleared and the stored file stays on disk.
        My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_images\US" & CN.Text, Global.Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Global.Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
err_:
    End Sub

    ''' <summary>
    ''' Same reset and recycle steps for the SIS slot in PictureBox16, using the same 492 by 298
    ''' size.
    ''' </summary>
    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        PictureBox16.Image = none.Image
        PictureBox16.Width = 492
        PictureBox16.Height = 298
        On Error GoTo err_
        My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_images\SIS" & CN.Text, Global.Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Global.Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
err_:
    End Sub

    ''' <summary>
    ''' Same reset and recycle steps for the Lap slot in PictureBox17.
    ''' </summary>
    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        PictureBox17.Image = none.Image
        PictureBox17.Width = 492
        PictureBox17.Height = 298
        On Error GoTo err_
        My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_images\Lap" & CN.Text, Global.Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Global.Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
err_:
    End Sub

    ''' <summary>
    ''' Same reset and recycle steps for the Hyst slot in PictureBox18.
    ''' </summary>
    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        PictureBox18.Image = none.Image
        PictureBox18.Width = 492
        PictureBox18.Height = 298
        On Error GoTo err_
        My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_images\Hyst" & CN.Text, Global.Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Global.Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
err_:
    End Sub

    ''' <summary>
    ''' Same reset and recycle steps for the Other slot in PictureBox19.
    ''' </summary>
    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        PictureBox19.Image = none.Image
        PictureBox19.Width = 492
        PictureBox19.Height = 298
        On Error GoTo err_
        My.Computer.FileSystem.DeleteFile(DataFolder.Root & "IVF_images\Other" & CN.Text, Global.Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Global.Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
err_:
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button8_Click_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub GroupBox13_Enter(sender As Object, e As EventArgs) Handles GroupBox13.Enter

    End Sub

    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        ' The relative name is resolved against the process's current working directory, not
        ' DataFolder.Root. The single-argument LoadFile expects RTF content and raises an
        ' exception for a missing file or one that is not RTF.
        RichTextBox27.LoadFile("summary.rtf")

    End Sub
End Class
