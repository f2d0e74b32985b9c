''' <summary>
''' Takes a set of text values and, on Button3, copies each non-empty one into the matching control
''' on Form52, then closes. Button1 closes without copying anything. Most fields replace Form52's
''' value, but the second SA, HSG, lap and hyst boxes are appended after " - ". Button5 fills cn
''' with a random whole number.
''' </summary>
Public Class Form2
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Empty boxes are skipped, so Form52 keeps whatever it already showed for that field. The
        ' names value goes to both names and Label127.
        If names.Text <> "" Then
            Form52.names.Text = names.Text
            Form52.Label127.Text = names.Text
        End If
        If names2.Text <> "" Then
            Form52.names2.Text = names2.Text
        End If
        If cn.Text <> "" Then
            Form52.CN.Text = cn.Text
        End If
        If age.Text <> "" Then
            Form52.age.Text = age.Text
        End If
        If age2.Text <> "" Then
            Form52.age2.Text = age2.Text
        End If
        If DOB.Text <> "" Then
            Form52.DOB.Text = DOB.Text
        End If
        If DOB2.Text <> "" Then
            Form52.DOB2.Text = DOB2.Text
        End If
        If address.Text <> "" Then
            Form52.address.Text = address.Text
        End If
        If phone.Text <> "" Then
            Form52.phone.Text = phone.Text
        End If
        If phone2.Text <> "" Then
            Form52.Phone2.Text = phone2.Text
        End If
        If email.Text <> "" Then
            Form52.email.Text = email.Text
        End If
        If email2.Text <> "" Then
            Form52.email2.Text = email2.Text
        End If
        If diagnosis.Text <> "" Then
            Form52.diagnosis.Text = diagnosis.Text
        End If
        If diagnosis2.Text <> "" Then
            Form52.diagnosis2.Text = diagnosis2.Text
        End If
        If Sa.Text <> "" Then
            Form52.SA.Text = Sa.Text
        End If
        If sa2.Text <> "" Then
            ' This appends to Form52.SA as it stands after the step above. For example, Sa "A" and
            ' sa2 "B" give "A - B". If Sa is empty, sa2 is added after Form52's existing SA text
            ' instead.
            Form52.SA.Text = Form52.SA.Text + " - " + sa2.Text
        End If
        If hsg.Text <> "" Then
            Form52.HSG.Text = hsg.Text
        End If
        If hsg2.Text <> "" Then
            Form52.HSG.Text = Form52.HSG.Text + " - " + hsg2.Text
        End If
        If MLP.Text <> "" Then
            Form52.MLP.Text = MLP.Text
        End If
        If reserve.Text <> "" Then
            Form52.Reserve.Text = reserve.Text
        End If
        If lap.Text <> "" Then
            Form52.lap.Text = lap.Text
        End If
        If lap2.Text <> "" Then
            Form52.lap.Text = Form52.lap.Text + " - " + lap2.Text
        End If
        If hyst.Text <> "" Then
            Form52.hyst.Text = hyst.Text
        End If
        If hyst2.Text <> "" Then
            Form52.hyst.Text = Form52.hyst.Text + " - " + hyst2.Text
        End If
        ' The form closes only after every copy step has run.
        Me.Close()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim x As Integer
        x = CInt(Int(1000000 * Rnd() + 1))
        cn.Clear()
        ' Randomize seeds the generator from the system timer, so the next draw differs from run
        ' to run.
        Randomize()
        ' Rnd returns a value from 0 up to but not including 1, so x falls between 1 and 1000000
        ' inclusive.
        x = CInt(Int(1000000 * Rnd() + 1))
        cn.Text = CStr(x)
        Dim check As Integer = CInt(cn.Text)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub
End Class
