''' <summary>
''' The scheduler that the chart's appointment buttons fill. Schedule writes the appointment as a
''' line into the patient's calendar on Form12, and into the centre's calendar when it is today.
''' </summary>
Public Class Form11

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim what As String = test.Text
        If test.Enabled = False Then what = test2.Text
        Dim line As String = DateTimePicker1.Value.ToShortDateString() & " " & Format(NumericUpDown102.Value, "00") & ":" & Format(NumericUpDown103.Value, "00") & " " & what
        ' The patient's saved calendar is loaded first, so that closing Form12 keeps the earlier
        ' appointments.
        Dim saved As String = DataFolder.Root & "IVF_Pcalendar\" & Form52.CN.Text
        If Form12.PaCal.TextLength = 0 AndAlso System.IO.File.Exists(saved) Then
            Form12.PaCal.LoadFile(saved)
            KeepOneClosingLineBreak(Form12.PaCal)
        End If
        Form12.PaCal.AppendText(line & vbCrLf)
        If DateTimePicker1.Value.Date = Today Then Form12.Tcal.AppendText(Form52.names.Text & ": " & line & vbCrLf)
        Form12.Show()
        Me.Close()
    End Sub

End Class
