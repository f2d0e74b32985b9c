' Converts a percentage picked in any of five combo boxes into a pair of numeric values, and sends
' a rich-text letter to the printer. Each combo handler writes two NumericUpDown controls, the
' first with three times the percentage and the second with five times, so the pair keeps a 3:5
' ratio at every step from 20% to 200%. The print handler first writes RichTextBox27 to print.rtf
' under the data folder, then hands printing to a separate shell process, so the file has to be
' written before that process reaches write.exe.
Imports System.IO

Partial Public Class Form52
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Matches on the displayed Text, not the selected index, so the items must read exactly "20%"
    ''' to "200%"; any other text, including an empty one, leaves both values as they were.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox5.SelectedIndexChanged
        ' The Ifs are independent rather than ElseIf, but their strings all differ, so at most one
        ' block runs; NumericUpDown109 gets percent × 3 and NumericUpDown108 gets percent × 5.
        If ComboBox5.Text = "20%" Then
            NumericUpDown109.Value = 60
            NumericUpDown108.Value = 100
        End If
        If ComboBox5.Text = "40%" Then
            NumericUpDown109.Value = 120
            NumericUpDown108.Value = 200
        End If
        If ComboBox5.Text = "60%" Then
            NumericUpDown109.Value = 180
            NumericUpDown108.Value = 300
        End If
        If ComboBox5.Text = "80%" Then
            NumericUpDown109.Value = 240
            NumericUpDown108.Value = 400
        End If
        ' Worked case: "100%" gives 300 and 500. Assigning a Value outside a control's Minimum or
        ' Maximum throws ArgumentOutOfRangeException, so NumericUpDown109 must allow 60 to 600 and
        ' NumericUpDown108 must allow 100 to 1000.
        If ComboBox5.Text = "100%" Then
            NumericUpDown109.Value = 300
            NumericUpDown108.Value = 500
        End If
        If ComboBox5.Text = "120%" Then
            NumericUpDown109.Value = 360
            NumericUpDown108.Value = 600
        End If
        If ComboBox5.Text = "140%" Then
            NumericUpDown109.Value = 420
            NumericUpDown108.Value = 700
        End If
        If ComboBox5.Text = "160%" Then
            NumericUpDown109.Value = 480
            NumericUpDown108.Value = 800
        End If
        If ComboBox5.Text = "180%" Then
            NumericUpDown109.Value = 540
            NumericUpDown108.Value = 900
        End If
        ' The top step, 200%, yields 600 and 1000, the largest values any of these handlers
        ' writes.
        If ComboBox5.Text = "200%" Then
            NumericUpDown109.Value = 600
            NumericUpDown108.Value = 1000
        End If

    End Sub

    ''' <summary>
    ''' This uses the same mapping as ComboBox5, so a changed value must be changed in all five
    ''' tables.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox6.SelectedIndexChanged
        ' Writes NumericUpDown111 first and NumericUpDown110 second; each assignment that changes
        ' a value raises that control's ValueChanged event, in this order.
        If ComboBox6.Text = "20%" Then
            NumericUpDown111.Value = 60
            NumericUpDown110.Value = 100
        End If
        If ComboBox6.Text = "40%" Then
            NumericUpDown111.Value = 120
            NumericUpDown110.Value = 200
        End If
        If ComboBox6.Text = "60%" Then
            NumericUpDown111.Value = 180
            NumericUpDown110.Value = 300
        End If
        If ComboBox6.Text = "80%" Then
            NumericUpDown111.Value = 240
            NumericUpDown110.Value = 400
        End If
        If ComboBox6.Text = "100%" Then
            NumericUpDown111.Value = 300
            NumericUpDown110.Value = 500
        End If
        If ComboBox6.Text = "120%" Then
            NumericUpDown111.Value = 360
            NumericUpDown110.Value = 600
        End If
        If ComboBox6.Text = "140%" Then
            NumericUpDown111.Value = 420
            NumericUpDown110.Value = 700
        End If
        If ComboBox6.Text = "160%" Then
            NumericUpDown111.Value = 480
            NumericUpDown110.Value = 800
        End If
        If ComboBox6.Text = "180%" Then
            NumericUpDown111.Value = 540
            NumericUpDown110.Value = 900
        End If
        If ComboBox6.Text = "200%" Then
            NumericUpDown111.Value = 600
            NumericUpDown110.Value = 1000
        End If
    End Sub

    ''' <summary>
    ''' Drives NumericUpDown113 with percent × 3 and NumericUpDown112 with percent × 5; for example
    ''' "60%" gives 180 and 300.
    ''' </summary>
    Private Sub ComboBox7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox7.SelectedIndexChanged
        If ComboBox7.Text = "20%" Then
            NumericUpDown113.Value = 60
            NumericUpDown112.Value = 100
        End If
        If ComboBox7.Text = "40%" Then
            NumericUpDown113.Value = 120
            NumericUpDown112.Value = 200
        End If
        If ComboBox7.Text = "60%" Then
            NumericUpDown113.Value = 180
            NumericUpDown112.Value = 300
        End If
        If ComboBox7.Text = "80%" Then
            NumericUpDown113.Value = 240
            NumericUpDown112.Value = 400
        End If
        If ComboBox7.Text = "100%" Then
            NumericUpDown113.Value = 300
            NumericUpDown112.Value = 500
        End If
        If ComboBox7.Text = "120%" Then
            NumericUpDown113.Value = 360
            NumericUpDown112.Value = 600
        End If
        If ComboBox7.Text = "140%" Then
            NumericUpDown113.Value = 420
            NumericUpDown112.Value = 700
        End If
        If ComboBox7.Text = "160%" Then
            NumericUpDown113.Value = 480
            NumericUpDown112.Value = 800
        End If
        If ComboBox7.Text = "180%" Then
            NumericUpDown113.Value = 540
            NumericUpDown112.Value = 900
        End If
        If ComboBox7.Text = "200%" Then
            NumericUpDown113.Value = 600
            NumericUpDown112.Value = 1000
        End If
    End Sub

    ''' <summary>
    ''' The same mapping for the ultrasound image: ComboBox4 sets NumericUpDown104 (height) and 105
    ''' (width).
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox4.SelectedIndexChanged
        ' NumericUpDown104 takes percent × 3 and NumericUpDown105 takes percent × 5, so "140%"
        ' gives 420 and 700.
        If ComboBox4.Text = "20%" Then
            NumericUpDown104.Value = 60
            NumericUpDown105.Value = 100
        End If
        If ComboBox4.Text = "40%" Then
            NumericUpDown104.Value = 120
            NumericUpDown105.Value = 200
        End If
        If ComboBox4.Text = "60%" Then
            NumericUpDown104.Value = 180
            NumericUpDown105.Value = 300
        End If
        If ComboBox4.Text = "80%" Then
            NumericUpDown104.Value = 240
            NumericUpDown105.Value = 400
        End If
        If ComboBox4.Text = "100%" Then
            NumericUpDown104.Value = 300
            NumericUpDown105.Value = 500
        End If
        If ComboBox4.Text = "120%" Then
            NumericUpDown104.Value = 360
            NumericUpDown105.Value = 600
        End If
        If ComboBox4.Text = "140%" Then
            NumericUpDown104.Value = 420
            NumericUpDown105.Value = 700
        End If
        If ComboBox4.Text = "160%" Then
            NumericUpDown104.Value = 480
            NumericUpDown105.Value = 800
        End If
        If ComboBox4.Text = "180%" Then
            NumericUpDown104.Value = 540
            NumericUpDown105.Value = 900
        End If
        If ComboBox4.Text = "200%" Then
            NumericUpDown104.Value = 600
            NumericUpDown105.Value = 1000
        End If
    End Sub

    ''' <summary>
    ''' The same mapping for the SIS image: ComboBox3 sets NumericUpDown107 (height) and 106 (width).
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' Here the higher-numbered control takes the smaller value: "180%" gives NumericUpDown107
        ' 540 and NumericUpDown106 900.
        If ComboBox3.Text = "20%" Then
            NumericUpDown107.Value = 60
            NumericUpDown106.Value = 100
        End If
        If ComboBox3.Text = "40%" Then
            NumericUpDown107.Value = 120
            NumericUpDown106.Value = 200
        End If
        If ComboBox3.Text = "60%" Then
            NumericUpDown107.Value = 180
            NumericUpDown106.Value = 300
        End If
        If ComboBox3.Text = "80%" Then
            NumericUpDown107.Value = 240
            NumericUpDown106.Value = 400
        End If
        If ComboBox3.Text = "100%" Then
            NumericUpDown107.Value = 300
            NumericUpDown106.Value = 500
        End If
        If ComboBox3.Text = "120%" Then
            NumericUpDown107.Value = 360
            NumericUpDown106.Value = 600
        End If
        If ComboBox3.Text = "140%" Then
            NumericUpDown107.Value = 420
            NumericUpDown106.Value = 700
        End If
        If ComboBox3.Text = "160%" Then
            NumericUpDown107.Value = 480
            NumericUpDown106.Value = 800
        End If
        If ComboBox3.Text = "180%" Then
            NumericUpDown107.Value = 540
            NumericUpDown106.Value = 900
        End If
        If ComboBox3.Text = "200%" Then
            NumericUpDown107.Value = 600
            NumericUpDown106.Value = 1000
        End If
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        ' Form14 is the Visual Basic default instance, so each click shows that same form rather
        ' than creating a new one.
        Form14.Show()
    End Sub

    Private Sub Button8_Click_4(sender As Object, e As EventArgs) Handles Button8.Click
        ' The folder is created when absent because RichTextBox.SaveFile does not create missing
        ' directories and would throw.
        Dim tdirectory As String = DataFolder.Root & "IVF_general\"
        If Not System.IO.Directory.Exists(tdirectory) Then
            System.IO.Directory.CreateDirectory(tdirectory)
        End If
        ' SaveFile overwrites any earlier print.rtf, so only the current letter is printed.
        RichTextBox27.SaveFile(DataFolder.Root & "IVF_general\print.rtf", RichTextBoxStreamType.RichText)
        ' Process.Start returns at once; inside cmd, choice waits three seconds and then defaults
        ' to Y, after which the & runs write.exe with /p, which sends the file to the default
        ' printer.
        Process.Start("cmd.exe", "/C choice /C Y /N /D Y /T 3 & write.exe /p C:\IVF_general\print.rtf")
        ' Because the shell runs on its own, this message appears while the delay and printing are
        ' still pending, not after printing finishes.
        MessageBox.Show("Printing...", "Print", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub PictureBox13_Click(sender As Object, e As EventArgs) Handles PictureBox13.Click

    End Sub
End Class
