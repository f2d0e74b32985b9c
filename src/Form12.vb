' Saves the form's two rich-text calendars as RTF files. On close, PaCal is stored under
' IVF_Pcalendar, named by Form52's CN text. Each print button instead writes one calendar to a
' fixed file under IVF_Print and prints it through WordPad after a short delay. Every save creates
' its folder first if it is missing.
Imports System.IO

Public Class Form12
    Private Sub Form12_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed

        ' The folder is created first so the save below does not fail when the folder is missing.
        Dim source As String = DataFolder.Root & "IVF_Pcalendar\"
        If Not System.IO.Directory.Exists(source) Then
            System.IO.Directory.CreateDirectory(source)
        End If

        ' Skipped when CN reads "N/A"; otherwise that text becomes the file name, with no
        ' extension added.
        If Form52.CN.Text <> "N/A" Then PaCal.SaveFile(DataFolder.Root & "IVF_Pcalendar\" & Form52.CN.Text, RichTextBoxStreamType.RichText)

    End Sub


    Private Sub Form12_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim source As String = DataFolder.Root & "IVF_Print\"
        If Not System.IO.Directory.Exists(source) Then
            System.IO.Directory.CreateDirectory(source)
        End If

        PaCal.SaveFile(DataFolder.Root & "IVF_Print\print2.rtf", RichTextBoxStreamType.RichText)

        ' choice waits three seconds, defaulting to Y, before write.exe /p prints the file;
        ' Process.Start does not wait, so the message box shows immediately.
        Process.Start("cmd.exe", "/C choice /C Y /N /D Y /T 3 & write.exe /p C:\IVF_Print\print2.rtf")
        MessageBox.Show("Calendar printed. The Rx is also saved as: [C:\IVF_Print\print2.rtf], and can be opened and printed again if needed", "Print", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        Dim source As String = DataFolder.Root & "IVF_Print\"
        If Not System.IO.Directory.Exists(source) Then
            System.IO.Directory.CreateDirectory(source)
        End If

        ' Same flow as Button1 but for Tcal, saved as print1.rtf so it never overwrites
        ' print2.rtf.
        Tcal.SaveFile(DataFolder.Root & "IVF_Print\print1.rtf", RichTextBoxStreamType.RichText)

        Process.Start("cmd.exe", "/C choice /C Y /N /D Y /T 3 & write.exe /p C:\IVF_Print\print1.rtf")
        MessageBox.Show("Calendar printed. The Rx is also saved as: [C:\IVF_Print\print1.rtf], and can be opened and printed again if needed", "Print", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

End Class
