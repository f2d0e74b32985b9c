Partial Public Class Form52
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads one patient's cycle from separate stores in a fixed order: protocols, medications,
    ''' ultrasound, hormones and labs, then nurse, sums and summary. Every field is found only by
    ''' its line index in its file. No exception is caught, so the first missing file, short file or
    ''' unconvertible line stops the handler. Sections loaded before it show the new record, and
    ''' sections after it still show the previous one.
    ''' </summary>
    Private Sub Button46_Click(sender As Object, e As EventArgs) Handles Button46.Click
        ' Clearing first means a failed load leaves this box empty instead of still holding the
        ' previous record's protocol text.
        protocols.Text = ""
        ' LoadFile with only a path reads the file as RTF, so a missing or non-RTF file throws.
        ' The path is the root folder, then the selected cycle, then CN.Text. Every store below is
        ' keyed by the same pair, so code that saves these files has to build the paths the same
        ' way. The items read "Cycle2" and the folders "cycle2"; LCase finds them where file names
        ' are case-sensitive, as under Mono on Linux.
        protocols.LoadFile(DataFolder.Root & "IVF_protocols\" & LCase(ListBox1.SelectedItem) & "\" & CN.Text)

        ' The protocol file needs at least 24 lines (0–23). Each line is compared as text with
        ' "1". Anything else, including blank, " 1" or "true", leaves the control unchecked, so
        ' this section throws only on a short file, never on content.
        If protocols.Lines(0) = "1" Then
            ' Each control is set both ways, so a line that is not "1" unchecks the button instead
            ' of leaving the previous record's choice in place. Changing Checked raises
            ' CheckedChanged, so any handler on these buttons runs during the load, once for each
            ' assignment that actually changes the state. With no "1" among a group's lines, every
            ' button in that group ends unchecked.
            RadioButton12.Checked = True
        Else
            RadioButton12.Checked = False
        End If
        ' Lines(0) to Lines(3) walk RadioButton12 down to RadioButton9. Lines(4) and Lines(5) then
        ' jump up to RadioButton13 and RadioButton14, so the control numbers give no guide to
        ' which line feeds which button.
        If protocols.Lines(1) = "1" Then
            RadioButton11.Checked = True
        Else
            RadioButton11.Checked = False
        End If
        If protocols.Lines(2) = "1" Then
            RadioButton10.Checked = True
        Else
            RadioButton10.Checked = False
        End If
        If protocols.Lines(3) = "1" Then
            RadioButton9.Checked = True
        Else
            RadioButton9.Checked = False
        End If
        If protocols.Lines(4) = "1" Then
            RadioButton13.Checked = True
        Else
            RadioButton13.Checked = False
        End If
        If protocols.Lines(5) = "1" Then
            RadioButton14.Checked = True
        Else
            RadioButton14.Checked = False
        End If
        If protocols.Lines(6) = "1" Then
            RadioButton12.Checked = True
        Else
            RadioButton12.Checked = False
        End If
        If protocols.Lines(7) = "1" Then
            RadioButton11.Checked = True
        Else
            RadioButton11.Checked = False
        End If
        If protocols.Lines(8) = "1" Then
            RadioButton10.Checked = True
        Else
            RadioButton10.Checked = False
        End If
        If protocols.Lines(9) = "1" Then
            RadioButton9.Checked = True
        Else
            RadioButton9.Checked = False
        End If
        If protocols.Lines(10) = "1" Then
            RadioButton13.Checked = True
        Else
            RadioButton13.Checked = False
        End If
        If protocols.Lines(11) = "1" Then
            RadioButton14.Checked = True
        Else
            RadioButton14.Checked = False
        End If
        ' Radio buttons that share a container uncheck each other when one is set. If the lines
        ' for one group hold more than one "1", the button assigned last stays checked.
        If protocols.Lines(12) = "1" Then
            ' Lines(12) to Lines(16) count RadioButton19 down to RadioButton15, and Lines(17) then
            ' goes up to RadioButton20. For example, with "1" on both Lines(13) and Lines(16),
            ' RadioButton18 is checked first and RadioButton15 after it. If the two share a
            ' container, only RadioButton15 stays checked.
            RadioButton19.Checked = True
        Else
            RadioButton19.Checked = False
        End If
        If protocols.Lines(13) = "1" Then
            RadioButton18.Checked = True
        Else
            RadioButton18.Checked = False
        End If
        If protocols.Lines(14) = "1" Then
            RadioButton17.Checked = True
        Else
            RadioButton17.Checked = False
        End If
        If protocols.Lines(15) = "1" Then
            RadioButton16.Checked = True
        Else
            RadioButton16.Checked = False
        End If
        If protocols.Lines(16) = "1" Then
            RadioButton15.Checked = True
        Else
            RadioButton15.Checked = False
        End If
        ' RadioButton20 takes Lines(17), the sixth line of this group, even though its number is
        ' the highest. A file that marks the sixth choice with "1" on Lines(17) therefore checks
        ' RadioButton20, not RadioButton15.
        If protocols.Lines(17) = "1" Then
            RadioButton20.Checked = True
        Else
            RadioButton20.Checked = False
        End If
        ' Lines(18) to Lines(21) drive RadioButton6, 5, 3 and 4 in that order, not in number
        ' order. If they share a container, the same last-one-wins rule applies.
        If protocols.Lines(18) = "1" Then
            RadioButton6.Checked = True
        Else
            RadioButton6.Checked = False
        End If
        If protocols.Lines(19) = "1" Then
            RadioButton5.Checked = True
        Else
            RadioButton5.Checked = False
        End If
        If protocols.Lines(20) = "1" Then
            RadioButton3.Checked = True
        Else
            RadioButton3.Checked = False
        End If
        If protocols.Lines(21) = "1" Then
            RadioButton4.Checked = True
        Else
            RadioButton4.Checked = False
        End If
        ' Lines(22) and Lines(23) drive two independent checkboxes, so both may be on at once,
        ' unlike the radio buttons above.
        If protocols.Lines(22) = "1" Then
            ' As elsewhere in this handler, the higher control number comes first: Lines(22) feeds
            ' CheckBox5 and Lines(23) feeds CheckBox4.
            CheckBox5.Checked = True
        Else
            CheckBox5.Checked = False
        End If
        If protocols.Lines(23) = "1" Then
            ' Lines(23) is the highest index read from the protocol box. Any later lines in the
            ' protocol file are loaded into the box but have no effect on the controls.
            CheckBox4.Checked = True
        Else
            CheckBox4.Checked = False
        End If
        ' From here on the protocol controls already show the new record. A missing or bad
        ' medication file therefore leaves a mixed screen: new protocol choices beside the
        ' previous record's icons and doses.
        Medications.Text = ""
        ' The medication store uses the same RTF read and the same path key as the protocol store.
        Medications.LoadFile(DataFolder.Root & "IVF_meds\" & LCase(ListBox1.SelectedItem) & "\" & CN.Text)

        ' The medication file holds 280 lines: five drugs × 28 days × 2 lines, a status then a
        ' dose. For drug block b (0 GA, 1 GAN, 2 HMG, 3 FSH, 4 HCG) and day d, the status sits at
        ' 56*b + 2*(d−1) and the dose right after. For example, FSH day 5 gives 168 + 8 = 176 for
        ' status and 177 for dose. The status is compared with a number, so VB converts the text
        ' to Double. A blank or non-numeric status line throws InvalidCastException. The values 0,
        ' 1 and 2 choose gray, red and green. Any other number leaves the icon and Tag from the
        ' previous record.
        If Medications.Lines(0) = 0 Then
            ' Tag carries the same state as text next to the picture. Every branch sets both, so a
            ' new state must set both to keep them in step.
            GA1.Tag = "gray"
            GA1.Image = gray.Image
        ElseIf Medications.Lines(0) = 1 Then
            ' This branch is reached only after the status text has been converted and compared
            ' twice, once against 0 and once against 1. A status of 2 goes through a third
            ' conversion before GA1 turns green.
            GA1.Tag = "red"
            GA1.Image = red.Image
        ElseIf Medications.Lines(0) = 2 Then
            GA1.Tag = "green"
            GA1.Image = green.Image
        End If
        ' The dose line is copied as text without parsing, so blank or free text is accepted. A
        ' dose saved with a line break would push every later medication line, and so every later
        ' day and drug, off by one.
        GAD1.Text = Medications.Lines(1)

        ' GA day 2 uses status Lines(2) and dose Lines(3), since 56*0 + 2*(2−1) = 2. If this
        ' status line is blank, GA1 and GAD1 already show the new record. GA2 onward, and every
        ' GAN, HMG, FSH and HCG day, keep the previous one.
        If Medications.Lines(2) = 0 Then
            GA2.Tag = "gray"
            GA2.Image = gray.Image
        ElseIf Medications.Lines(2) = 1 Then
            GA2.Tag = "red"
            GA2.Image = red.Image
        ElseIf Medications.Lines(2) = 2 Then
            GA2.Tag = "green"
            GA2.Image = green.Image
        End If
        ' GAD2 takes Lines(3) whole. A dose of "75 IU" therefore shows as typed, while the same
        ' text on the status line Lines(2) would throw.
        GAD2.Text = Medications.Lines(3)

        If Medications.Lines(4) = 0 Then
            GA3.Tag = "gray"
            GA3.Image = gray.Image
        ElseIf Medications.Lines(4) = 1 Then
            GA3.Tag = "red"
            GA3.Image = red.Image
        ElseIf Medications.Lines(4) = 2 Then
            GA3.Tag = "green"
            GA3.Image = green.Image
        End If
        GAD3.Text = Medications.Lines(5)

        ' GA day 4: 2*(4−1) = 6 for status and 7 for dose.
        If Medications.Lines(6) = 0 Then
            GA4.Tag = "gray"
            GA4.Image = gray.Image
        ElseIf Medications.Lines(6) = 1 Then
            GA4.Tag = "red"
            GA4.Image = red.Image
        ElseIf Medications.Lines(6) = 2 Then
            GA4.Tag = "green"
            GA4.Image = green.Image
        End If
        GAD4.Text = Medications.Lines(7)

        ' GA day 5: 2*(5−1) = 8 for status and 9 for dose. The status is always an even index and
        ' the dose the odd index after it, throughout all five drug blocks.
        If Medications.Lines(8) = 0 Then
            GA5.Tag = "gray"
            GA5.Image = gray.Image
        ElseIf Medications.Lines(8) = 1 Then
            GA5.Tag = "red"
            GA5.Image = red.Image
        ElseIf Medications.Lines(8) = 2 Then
            GA5.Tag = "green"
            GA5.Image = green.Image
        End If
        GAD5.Text = Medications.Lines(9)

        If Medications.Lines(10) = 0 Then
            GA6.Tag = "gray"
            GA6.Image = gray.Image
        ElseIf Medications.Lines(10) = 1 Then
            GA6.Tag = "red"
            GA6.Image = red.Image
        ElseIf Medications.Lines(10) = 2 Then
            GA6.Tag = "green"
            GA6.Image = green.Image
        End If
        GAD6.Text = Medications.Lines(11)

        If Medications.Lines(12) = 0 Then
            GA7.Tag = "gray"
            GA7.Image = gray.Image
        ElseIf Medications.Lines(12) = 1 Then
            GA7.Tag = "red"
            GA7.Image = red.Image
        ElseIf Medications.Lines(12) = 2 Then
            GA7.Tag = "green"
            GA7.Image = green.Image
        End If
        GAD7.Text = Medications.Lines(13)

        ' GA day 8: 2*7 = 14 for status and 15 for dose.
        If Medications.Lines(14) = 0 Then
            GA8.Tag = "gray"
            GA8.Image = gray.Image
        ElseIf Medications.Lines(14) = 1 Then
            GA8.Tag = "red"
            GA8.Image = red.Image
        ElseIf Medications.Lines(14) = 2 Then
            GA8.Tag = "green"
            GA8.Image = green.Image
        End If
        GAD8.Text = Medications.Lines(15)

        If Medications.Lines(16) = 0 Then
            GA9.Tag = "gray"
            GA9.Image = gray.Image
        ElseIf Medications.Lines(16) = 1 Then
            GA9.Tag = "red"
            GA9.Image = red.Image
        ElseIf Medications.Lines(16) = 2 Then
            GA9.Tag = "green"
            GA9.Image = green.Image
        End If
        GAD9.Text = Medications.Lines(17)

        If Medications.Lines(18) = 0 Then
            GA10.Tag = "gray"
            GA10.Image = gray.Image
        ElseIf Medications.Lines(18) = 1 Then
            GA10.Tag = "red"
            GA10.Image = red.Image
        ElseIf Medications.Lines(18) = 2 Then
            GA10.Tag = "green"
            GA10.Image = green.Image
        End If
        GAD10.Text = Medications.Lines(19)

        ' GA day 11: 2*10 = 20 for status and 21 for dose.
        If Medications.Lines(20) = 0 Then
            GA11.Tag = "gray"
            GA11.Image = gray.Image
        ElseIf Medications.Lines(20) = 1 Then
            GA11.Tag = "red"
            GA11.Image = red.Image
        ElseIf Medications.Lines(20) = 2 Then
            GA11.Tag = "green"
            GA11.Image = green.Image
        End If
        GAD11.Text = Medications.Lines(21)

        If Medications.Lines(22) = 0 Then
            GA12.Tag = "gray"
            GA12.Image = gray.Image
        ElseIf Medications.Lines(22) = 1 Then
            GA12.Tag = "red"
            GA12.Image = red.Image
        ElseIf Medications.Lines(22) = 2 Then
            GA12.Tag = "green"
            GA12.Image = green.Image
        End If
        GAD12.Text = Medications.Lines(23)

        If Medications.Lines(24) = 0 Then
            GA13.Tag = "gray"
            GA13.Image = gray.Image
        ElseIf Medications.Lines(24) = 1 Then
            GA13.Tag = "red"
            GA13.Image = red.Image
        ElseIf Medications.Lines(24) = 2 Then
            GA13.Tag = "green"
            GA13.Image = green.Image
        End If
        GAD13.Text = Medications.Lines(25)

        ' GA day 14 sits at 26 and 27, the middle of the GA block, which spans Lines(0) to
        ' Lines(55).
        If Medications.Lines(26) = 0 Then
            GA14.Tag = "gray"
            GA14.Image = gray.Image
        ElseIf Medications.Lines(26) = 1 Then
            GA14.Tag = "red"
            GA14.Image = red.Image
        ElseIf Medications.Lines(26) = 2 Then
            GA14.Tag = "green"
            GA14.Image = green.Image
        End If
        GAD14.Text = Medications.Lines(27)

        If Medications.Lines(28) = 0 Then
            GA15.Tag = "gray"
            GA15.Image = gray.Image
        ElseIf Medications.Lines(28) = 1 Then
            GA15.Tag = "red"
            GA15.Image = red.Image
        ElseIf Medications.Lines(28) = 2 Then
            GA15.Tag = "green"
            GA15.Image = green.Image
        End If
        GAD15.Text = Medications.Lines(29)

        If Medications.Lines(30) = 0 Then
            GA16.Tag = "gray"
            GA16.Image = gray.Image
        ElseIf Medications.Lines(30) = 1 Then
            GA16.Tag = "red"
            GA16.Image = red.Image
        ElseIf Medications.Lines(30) = 2 Then
            GA16.Tag = "green"
            GA16.Image = green.Image
        End If
        GAD16.Text = Medications.Lines(31)

        If Medications.Lines(32) = 0 Then
            GA17.Tag = "gray"
            GA17.Image = gray.Image
        ElseIf Medications.Lines(32) = 1 Then
            GA17.Tag = "red"
            GA17.Image = red.Image
        ElseIf Medications.Lines(32) = 2 Then
            GA17.Tag = "green"
            GA17.Image = green.Image
        End If
        GAD17.Text = Medications.Lines(33)

        If Medications.Lines(34) = 0 Then
            GA18.Tag = "gray"
            GA18.Image = gray.Image
        ElseIf Medications.Lines(34) = 1 Then
            GA18.Tag = "red"
            GA18.Image = red.Image
        ElseIf Medications.Lines(34) = 2 Then
            GA18.Tag = "green"
            GA18.Image = green.Image
        End If
        GAD18.Text = Medications.Lines(35)

        If Medications.Lines(36) = 0 Then
            GA19.Tag = "gray"
            GA19.Image = gray.Image
        ElseIf Medications.Lines(36) = 1 Then
            GA19.Tag = "red"
            GA19.Image = red.Image
        ElseIf Medications.Lines(36) = 2 Then
            GA19.Tag = "green"
            GA19.Image = green.Image
        End If
        GAD19.Text = Medications.Lines(37)

        If Medications.Lines(38) = 0 Then
            GA20.Tag = "gray"
            GA20.Image = gray.Image
        ElseIf Medications.Lines(38) = 1 Then
            GA20.Tag = "red"
            GA20.Image = red.Image
        ElseIf Medications.Lines(38) = 2 Then
            GA20.Tag = "green"
            GA20.Image = green.Image
        End If
        GAD20.Text = Medications.Lines(39)

        If Medications.Lines(40) = 0 Then
            GA21.Tag = "gray"
            GA21.Image = gray.Image
        ElseIf Medications.Lines(40) = 1 Then
            GA21.Tag = "red"
            GA21.Image = red.Image
        ElseIf Medications.Lines(40) = 2 Then
            GA21.Tag = "green"
            GA21.Image = green.Image
        End If
        GAD21.Text = Medications.Lines(41)

        ' GA day 22: 2*21 = 42 for status and 43 for dose.
        If Medications.Lines(42) = 0 Then
            GA22.Tag = "gray"
            GA22.Image = gray.Image
        ElseIf Medications.Lines(42) = 1 Then
            GA22.Tag = "red"
            GA22.Image = red.Image
        ElseIf Medications.Lines(42) = 2 Then
            GA22.Tag = "green"
            GA22.Image = green.Image
        End If
        GAD22.Text = Medications.Lines(43)

        If Medications.Lines(44) = 0 Then
            GA23.Tag = "gray"
            GA23.Image = gray.Image
        ElseIf Medications.Lines(44) = 1 Then
            GA23.Tag = "red"
            GA23.Image = red.Image
        ElseIf Medications.Lines(44) = 2 Then
            GA23.Tag = "green"
            GA23.Image = green.Image
        End If
        GAD23.Text = Medications.Lines(45)

        If Medications.Lines(46) = 0 Then
            GA24.Tag = "gray"
            GA24.Image = gray.Image
        ElseIf Medications.Lines(46) = 1 Then
            GA24.Tag = "red"
            GA24.Image = red.Image
        ElseIf Medications.Lines(46) = 2 Then
            GA24.Tag = "green"
            GA24.Image = green.Image
        End If
        GAD24.Text = Medications.Lines(47)

        If Medications.Lines(48) = 0 Then
            GA25.Tag = "gray"
            GA25.Image = gray.Image
        ElseIf Medications.Lines(48) = 1 Then
            GA25.Tag = "red"
            GA25.Image = red.Image
        ElseIf Medications.Lines(48) = 2 Then
            GA25.Tag = "green"
            GA25.Image = green.Image
        End If
        GAD25.Text = Medications.Lines(49)

        If Medications.Lines(50) = 0 Then
            GA26.Tag = "gray"
            GA26.Image = gray.Image
        ElseIf Medications.Lines(50) = 1 Then
            GA26.Tag = "red"
            GA26.Image = red.Image
        ElseIf Medications.Lines(50) = 2 Then
            GA26.Tag = "green"
            GA26.Image = green.Image
        End If
        GAD26.Text = Medications.Lines(51)

        If Medications.Lines(52) = 0 Then
            GA27.Tag = "gray"
            GA27.Image = gray.Image
        ElseIf Medications.Lines(52) = 1 Then
            GA27.Tag = "red"
            GA27.Image = red.Image
        ElseIf Medications.Lines(52) = 2 Then
            GA27.Tag = "green"
            GA27.Image = green.Image
        End If
        GAD27.Text = Medications.Lines(53)

        ' GA day 28 is the last GA pair, 54 and 55. The very next index, 56, is GAN day 1, so the
        ' drug blocks meet with no separator line between them.
        If Medications.Lines(54) = 0 Then
            GA28.Tag = "gray"
            GA28.Image = gray.Image
        ElseIf Medications.Lines(54) = 1 Then
            GA28.Tag = "red"
            GA28.Image = red.Image
        ElseIf Medications.Lines(54) = 2 Then
            GA28.Tag = "green"
            GA28.Image = green.Image
        End If
        GAD28.Text = Medications.Lines(55)

        ' GAN days 1–28 read Lines(56) to Lines(111), with the status at 56 + 2*(day−1) and the
        ' dose right after. For example, day 10 uses 74 for status and 75 for dose.
        If Medications.Lines(56) = 0 Then
            GAN1.Tag = "gray"
            GAN1.Image = gray.Image
        ElseIf Medications.Lines(56) = 1 Then
            GAN1.Tag = "red"
            GAN1.Image = red.Image
        ElseIf Medications.Lines(56) = 2 Then
            GAN1.Tag = "green"
            GAN1.Image = green.Image
        End If
        GAND1.Text = Medications.Lines(57)

        If Medications.Lines(58) = 0 Then
            GAN2.Tag = "gray"
            GAN2.Image = gray.Image
        ElseIf Medications.Lines(58) = 1 Then
            GAN2.Tag = "red"
            GAN2.Image = red.Image
        ElseIf Medications.Lines(58) = 2 Then
            GAN2.Tag = "green"
            GAN2.Image = green.Image
        End If
        GAND2.Text = Medications.Lines(59)

        If Medications.Lines(60) = 0 Then
            GAN3.Tag = "gray"
            GAN3.Image = gray.Image
        ElseIf Medications.Lines(60) = 1 Then
            GAN3.Tag = "red"
            GAN3.Image = red.Image
        ElseIf Medications.Lines(60) = 2 Then
            GAN3.Tag = "green"
            GAN3.Image = green.Image
        End If
        GAND3.Text = Medications.Lines(61)

        If Medications.Lines(62) = 0 Then
            GAN4.Tag = "gray"
            GAN4.Image = gray.Image
        ElseIf Medications.Lines(62) = 1 Then
            GAN4.Tag = "red"
            GAN4.Image = red.Image
        ElseIf Medications.Lines(62) = 2 Then
            GAN4.Tag = "green"
            GAN4.Image = green.Image
        End If
        GAND4.Text = Medications.Lines(63)

        If Medications.Lines(64) = 0 Then
            GAN5.Tag = "gray"
            GAN5.Image = gray.Image
        ElseIf Medications.Lines(64) = 1 Then
            GAN5.Tag = "red"
            GAN5.Image = red.Image
        ElseIf Medications.Lines(64) = 2 Then
            GAN5.Tag = "green"
            GAN5.Image = green.Image
        End If
        GAND5.Text = Medications.Lines(65)

        If Medications.Lines(66) = 0 Then
            GAN6.Tag = "gray"
            GAN6.Image = gray.Image
        ElseIf Medications.Lines(66) = 1 Then
            GAN6.Tag = "red"
            GAN6.Image = red.Image
        ElseIf Medications.Lines(66) = 2 Then
            GAN6.Tag = "green"
            GAN6.Image = green.Image
        End If
        GAND6.Text = Medications.Lines(67)

        ' GAN day 7: 56 + 2*6 = 68 for status and 69 for dose.
        If Medications.Lines(68) = 0 Then
            GAN7.Tag = "gray"
            GAN7.Image = gray.Image
        ElseIf Medications.Lines(68) = 1 Then
            GAN7.Tag = "red"
            GAN7.Image = red.Image
        ElseIf Medications.Lines(68) = 2 Then
            GAN7.Tag = "green"
            GAN7.Image = green.Image
        End If
        GAND7.Text = Medications.Lines(69)

        If Medications.Lines(70) = 0 Then
            GAN8.Tag = "gray"
            GAN8.Image = gray.Image
        ElseIf Medications.Lines(70) = 1 Then
            GAN8.Tag = "red"
            GAN8.Image = red.Image
        ElseIf Medications.Lines(70) = 2 Then
            GAN8.Tag = "green"
            GAN8.Image = green.Image
        End If
        GAND8.Text = Medications.Lines(71)

        If Medications.Lines(72) = 0 Then
            GAN9.Tag = "gray"
            GAN9.Image = gray.Image
        ElseIf Medications.Lines(72) = 1 Then
            GAN9.Tag = "red"
            GAN9.Image = red.Image
        ElseIf Medications.Lines(72) = 2 Then
            GAN9.Tag = "green"
            GAN9.Image = green.Image
        End If
        GAND9.Text = Medications.Lines(73)

        If Medications.Lines(74) = 0 Then
            GAN10.Tag = "gray"
            GAN10.Image = gray.Image
        ElseIf Medications.Lines(74) = 1 Then
            GAN10.Tag = "red"
            GAN10.Image = red.Image
        ElseIf Medications.Lines(74) = 2 Then
            GAN10.Tag = "green"
            GAN10.Image = green.Image
        End If
        GAND10.Text = Medications.Lines(75)

        If Medications.Lines(76) = 0 Then
            GAN11.Tag = "gray"
            GAN11.Image = gray.Image
        ElseIf Medications.Lines(76) = 1 Then
            GAN11.Tag = "red"
            GAN11.Image = red.Image
        ElseIf Medications.Lines(76) = 2 Then
            GAN11.Tag = "green"
            GAN11.Image = green.Image
        End If
        GAND11.Text = Medications.Lines(77)

        If Medications.Lines(78) = 0 Then
            GAN12.Tag = "gray"
            GAN12.Image = gray.Image
        ElseIf Medications.Lines(78) = 1 Then
            GAN12.Tag = "red"
            GAN12.Image = red.Image
        ElseIf Medications.Lines(78) = 2 Then
            GAN12.Tag = "green"
            GAN12.Image = green.Image
        End If
        GAND12.Text = Medications.Lines(79)

        If Medications.Lines(80) = 0 Then
            GAN13.Tag = "gray"
            GAN13.Image = gray.Image
        ElseIf Medications.Lines(80) = 1 Then
            GAN13.Tag = "red"
            GAN13.Image = red.Image
        ElseIf Medications.Lines(80) = 2 Then
            GAN13.Tag = "green"
            GAN13.Image = green.Image
        End If
        GAND13.Text = Medications.Lines(81)

        If Medications.Lines(82) = 0 Then
            GAN14.Tag = "gray"
            GAN14.Image = gray.Image
        ElseIf Medications.Lines(82) = 1 Then
            GAN14.Tag = "red"
            GAN14.Image = red.Image
        ElseIf Medications.Lines(82) = 2 Then
            GAN14.Tag = "green"
            GAN14.Image = green.Image
        End If
        GAND14.Text = Medications.Lines(83)

        ' GAN day 15: 56 + 28 = 84 for status and 85 for dose.
        If Medications.Lines(84) = 0 Then
            GAN15.Tag = "gray"
            GAN15.Image = gray.Image
        ElseIf Medications.Lines(84) = 1 Then
            GAN15.Tag = "red"
            GAN15.Image = red.Image
        ElseIf Medications.Lines(84) = 2 Then
            GAN15.Tag = "green"
            GAN15.Image = green.Image
        End If
        GAND15.Text = Medications.Lines(85)

        If Medications.Lines(86) = 0 Then
            GAN16.Tag = "gray"
            GAN16.Image = gray.Image
        ElseIf Medications.Lines(86) = 1 Then
            GAN16.Tag = "red"
            GAN16.Image = red.Image
        ElseIf Medications.Lines(86) = 2 Then
            GAN16.Tag = "green"
            GAN16.Image = green.Image
        End If
        GAND16.Text = Medications.Lines(87)

        If Medications.Lines(88) = 0 Then
            GAN17.Tag = "gray"
            GAN17.Image = gray.Image
        ElseIf Medications.Lines(88) = 1 Then
            GAN17.Tag = "red"
            GAN17.Image = red.Image
        ElseIf Medications.Lines(88) = 2 Then
            GAN17.Tag = "green"
            GAN17.Image = green.Image
        End If
        GAND17.Text = Medications.Lines(89)

        If Medications.Lines(90) = 0 Then
            GAN18.Tag = "gray"
            GAN18.Image = gray.Image
        ElseIf Medications.Lines(90) = 1 Then
            GAN18.Tag = "red"
            GAN18.Image = red.Image
        ElseIf Medications.Lines(90) = 2 Then
            GAN18.Tag = "green"
            GAN18.Image = green.Image
        End If
        GAND18.Text = Medications.Lines(91)


        ' GAN day 19: 56 + 2*18 = 92 for status and 93 for dose.
        If Medications.Lines(92) = 0 Then
            GAN19.Tag = "gray"
            GAN19.Image = gray.Image
        ElseIf Medications.Lines(92) = 1 Then
            GAN19.Tag = "red"
            GAN19.Image = red.Image
        ElseIf Medications.Lines(92) = 2 Then
            GAN19.Tag = "green"
            GAN19.Image = green.Image
        End If
        GAND19.Text = Medications.Lines(93)

        If Medications.Lines(94) = 0 Then
            GAN20.Tag = "gray"
            GAN20.Image = gray.Image
        ElseIf Medications.Lines(94) = 1 Then
            GAN20.Tag = "red"
            GAN20.Image = red.Image
        ElseIf Medications.Lines(94) = 2 Then
            GAN20.Tag = "green"
            GAN20.Image = green.Image
        End If
        GAND20.Text = Medications.Lines(95)

        If Medications.Lines(96) = 0 Then
            GAN21.Tag = "gray"
            GAN21.Image = gray.Image
        ElseIf Medications.Lines(96) = 1 Then
            GAN21.Tag = "red"
            GAN21.Image = red.Image
        ElseIf Medications.Lines(96) = 2 Then
            GAN21.Tag = "green"
            GAN21.Image = green.Image
        End If
        GAND21.Text = Medications.Lines(97)

        If Medications.Lines(98) = 0 Then
            GAN22.Tag = "gray"
            GAN22.Image = gray.Image
        ElseIf Medications.Lines(98) = 1 Then
            GAN22.Tag = "red"
            GAN22.Image = red.Image
        ElseIf Medications.Lines(98) = 2 Then
            GAN22.Tag = "green"
            GAN22.Image = green.Image
        End If
        GAND22.Text = Medications.Lines(99)

        If Medications.Lines(100) = 0 Then
            GAN23.Tag = "gray"
            GAN23.Image = gray.Image
        ElseIf Medications.Lines(100) = 1 Then
            GAN23.Tag = "red"
            GAN23.Image = red.Image
        ElseIf Medications.Lines(100) = 2 Then
            GAN23.Tag = "green"
            GAN23.Image = green.Image
        End If
        GAND23.Text = Medications.Lines(101)

        If Medications.Lines(102) = 0 Then
            GAN24.Tag = "gray"
            GAN24.Image = gray.Image
        ElseIf Medications.Lines(102) = 1 Then
            GAN24.Tag = "red"
            GAN24.Image = red.Image
        ElseIf Medications.Lines(102) = 2 Then
            GAN24.Tag = "green"
            GAN24.Image = green.Image
        End If
        GAND24.Text = Medications.Lines(103)

        If Medications.Lines(104) = 0 Then
            GAN25.Tag = "gray"
            GAN25.Image = gray.Image
        ElseIf Medications.Lines(104) = 1 Then
            GAN25.Tag = "red"
            GAN25.Image = red.Image
        ElseIf Medications.Lines(104) = 2 Then
            GAN25.Tag = "green"
            GAN25.Image = green.Image
        End If
        GAND25.Text = Medications.Lines(105)

        If Medications.Lines(106) = 0 Then
            GAN26.Tag = "gray"
            GAN26.Image = gray.Image
        ElseIf Medications.Lines(106) = 1 Then
            GAN26.Tag = "red"
            GAN26.Image = red.Image
        ElseIf Medications.Lines(106) = 2 Then
            GAN26.Tag = "green"
            GAN26.Image = green.Image
        End If
        GAND26.Text = Medications.Lines(107)

        If Medications.Lines(108) = 0 Then
            GAN27.Tag = "gray"
            GAN27.Image = gray.Image
        ElseIf Medications.Lines(108) = 1 Then
            GAN27.Tag = "red"
            GAN27.Image = red.Image
        ElseIf Medications.Lines(108) = 2 Then
            GAN27.Tag = "green"
            GAN27.Image = green.Image
        End If
        GAND27.Text = Medications.Lines(109)

        ' GAN day 28: 56 + 54 = 110 and 111, the end of the GAN block.
        If Medications.Lines(110) = 0 Then
            GAN28.Tag = "gray"
            GAN28.Image = gray.Image
        ElseIf Medications.Lines(110) = 1 Then
            GAN28.Tag = "red"
            GAN28.Image = red.Image
        ElseIf Medications.Lines(110) = 2 Then
            GAN28.Tag = "green"
            GAN28.Image = green.Image
        End If
        GAND28.Text = Medications.Lines(111)

        ' HMG days 1–28 read Lines(112) to Lines(167). Day 1 uses 112 and 113, and day 28 uses 166
        ' and 167.
        If Medications.Lines(112) = 0 Then
            HMG1.Tag = "gray"
            HMG1.Image = gray.Image
        ElseIf Medications.Lines(112) = 1 Then
            HMG1.Tag = "red"
            HMG1.Image = red.Image
        ElseIf Medications.Lines(112) = 2 Then
            HMG1.Tag = "green"
            HMG1.Image = green.Image
        End If
        HMGD1.Text = Medications.Lines(113)

        If Medications.Lines(114) = 0 Then
            HMG2.Tag = "gray"
            HMG2.Image = gray.Image
        ElseIf Medications.Lines(114) = 1 Then
            HMG2.Tag = "red"
            HMG2.Image = red.Image
        ElseIf Medications.Lines(114) = 2 Then
            HMG2.Tag = "green"
            HMG2.Image = green.Image
        End If
        HMGD2.Text = Medications.Lines(115)

        If Medications.Lines(116) = 0 Then
            HMG3.Tag = "gray"
            HMG3.Image = gray.Image
        ElseIf Medications.Lines(116) = 1 Then
            HMG3.Tag = "red"
            HMG3.Image = red.Image
        ElseIf Medications.Lines(116) = 2 Then
            HMG3.Tag = "green"
            HMG3.Image = green.Image
        End If
        HMGD3.Text = Medications.Lines(117)

        If Medications.Lines(118) = 0 Then
            HMG4.Tag = "gray"
            HMG4.Image = gray.Image
        ElseIf Medications.Lines(118) = 1 Then
            HMG4.Tag = "red"
            HMG4.Image = red.Image
        ElseIf Medications.Lines(118) = 2 Then
            HMG4.Tag = "green"
            HMG4.Image = green.Image
        End If
        HMGD4.Text = Medications.Lines(119)

        If Medications.Lines(120) = 0 Then
            HMG5.Tag = "gray"
            HMG5.Image = gray.Image
        ElseIf Medications.Lines(120) = 1 Then
            HMG5.Tag = "red"
            HMG5.Image = red.Image
        ElseIf Medications.Lines(120) = 2 Then
            HMG5.Tag = "green"
            HMG5.Image = green.Image
        End If
        HMGD5.Text = Medications.Lines(121)

        If Medications.Lines(122) = 0 Then
            HMG6.Tag = "gray"
            HMG6.Image = gray.Image
        ElseIf Medications.Lines(122) = 1 Then
            HMG6.Tag = "red"
            HMG6.Image = red.Image
        ElseIf Medications.Lines(122) = 2 Then
            HMG6.Tag = "green"
            HMG6.Image = green.Image
        End If
        HMGD6.Text = Medications.Lines(123)

        If Medications.Lines(124) = 0 Then
            HMG7.Tag = "gray"
            HMG7.Image = gray.Image
        ElseIf Medications.Lines(124) = 1 Then
            HMG7.Tag = "red"
            HMG7.Image = red.Image
        ElseIf Medications.Lines(124) = 2 Then
            HMG7.Tag = "green"
            HMG7.Image = green.Image
        End If
        HMGD7.Text = Medications.Lines(125)

        If Medications.Lines(126) = 0 Then
            HMG8.Tag = "gray"
            HMG8.Image = gray.Image
        ElseIf Medications.Lines(126) = 1 Then
            HMG8.Tag = "red"
            HMG8.Image = red.Image
        ElseIf Medications.Lines(126) = 2 Then
            HMG8.Tag = "green"
            HMG8.Image = green.Image
        End If
        HMGD8.Text = Medications.Lines(127)

        ' HMG day 9: 112 + 16 = 128 for status and 129 for dose.
        If Medications.Lines(128) = 0 Then
            HMG9.Tag = "gray"
            HMG9.Image = gray.Image
        ElseIf Medications.Lines(128) = 1 Then
            HMG9.Tag = "red"
            HMG9.Image = red.Image
        ElseIf Medications.Lines(128) = 2 Then
            HMG9.Tag = "green"
            HMG9.Image = green.Image
        End If
        HMGD9.Text = Medications.Lines(129)

        If Medications.Lines(130) = 0 Then
            HMG10.Tag = "gray"
            HMG10.Image = gray.Image
        ElseIf Medications.Lines(130) = 1 Then
            HMG10.Tag = "red"
            HMG10.Image = red.Image
        ElseIf Medications.Lines(130) = 2 Then
            HMG10.Tag = "green"
            HMG10.Image = green.Image
        End If
        HMGD10.Text = Medications.Lines(131)

        If Medications.Lines(132) = 0 Then
            HMG11.Tag = "gray"
            HMG11.Image = gray.Image
        ElseIf Medications.Lines(132) = 1 Then
            HMG11.Tag = "red"
            HMG11.Image = red.Image
        ElseIf Medications.Lines(132) = 2 Then
            HMG11.Tag = "green"
            HMG11.Image = green.Image
        End If
        HMGD11.Text = Medications.Lines(133)

        If Medications.Lines(134) = 0 Then
            HMG12.Tag = "gray"
            HMG12.Image = gray.Image
        ElseIf Medications.Lines(134) = 1 Then
            HMG12.Tag = "red"
            HMG12.Image = red.Image
        ElseIf Medications.Lines(134) = 2 Then
            HMG12.Tag = "green"
            HMG12.Image = green.Image
        End If
        HMGD12.Text = Medications.Lines(135)

        If Medications.Lines(136) = 0 Then
            HMG13.Tag = "gray"
            HMG13.Image = gray.Image
        ElseIf Medications.Lines(136) = 1 Then
            HMG13.Tag = "red"
            HMG13.Image = red.Image
        ElseIf Medications.Lines(136) = 2 Then
            HMG13.Tag = "green"
            HMG13.Image = green.Image
        End If
        HMGD13.Text = Medications.Lines(137)

        If Medications.Lines(138) = 0 Then
            HMG14.Tag = "gray"
            HMG14.Image = gray.Image
        ElseIf Medications.Lines(138) = 1 Then
            HMG14.Tag = "red"
            HMG14.Image = red.Image
        ElseIf Medications.Lines(138) = 2 Then
            HMG14.Tag = "green"
            HMG14.Image = green.Image
        End If
        HMGD14.Text = Medications.Lines(139)

        ' HMG day 15: 112 + 28 = 140 for status and 141 for dose.
        If Medications.Lines(140) = 0 Then
            HMG15.Tag = "gray"
            HMG15.Image = gray.Image
        ElseIf Medications.Lines(140) = 1 Then
            HMG15.Tag = "red"
            HMG15.Image = red.Image
        ElseIf Medications.Lines(140) = 2 Then
            HMG15.Tag = "green"
            HMG15.Image = green.Image
        End If
        HMGD15.Text = Medications.Lines(141)

        If Medications.Lines(142) = 0 Then
            HMG16.Tag = "gray"
            HMG16.Image = gray.Image
        ElseIf Medications.Lines(142) = 1 Then
            HMG16.Tag = "red"
            HMG16.Image = red.Image
        ElseIf Medications.Lines(142) = 2 Then
            HMG16.Tag = "green"
            HMG16.Image = green.Image
        End If
        HMGD16.Text = Medications.Lines(143)

        If Medications.Lines(144) = 0 Then
            HMG17.Tag = "gray"
            HMG17.Image = gray.Image
        ElseIf Medications.Lines(144) = 1 Then
            HMG17.Tag = "red"
            HMG17.Image = red.Image
        ElseIf Medications.Lines(144) = 2 Then
            HMG17.Tag = "green"
            HMG17.Image = green.Image
        End If
        HMGD17.Text = Medications.Lines(145)

        If Medications.Lines(146) = 0 Then
            HMG18.Tag = "gray"
            HMG18.Image = gray.Image
        ElseIf Medications.Lines(146) = 1 Then
            HMG18.Tag = "red"
            HMG18.Image = red.Image
        ElseIf Medications.Lines(146) = 2 Then
            HMG18.Tag = "green"
            HMG18.Image = green.Image
        End If
        HMGD18.Text = Medications.Lines(147)

        If Medications.Lines(148) = 0 Then
            HMG19.Tag = "gray"
            HMG19.Image = gray.Image
        ElseIf Medications.Lines(148) = 1 Then
            HMG19.Tag = "red"
            HMG19.Image = red.Image
        ElseIf Medications.Lines(148) = 2 Then
            HMG19.Tag = "green"
            HMG19.Image = green.Image
        End If
        HMGD19.Text = Medications.Lines(149)

        If Medications.Lines(150) = 0 Then
            HMG20.Tag = "gray"
            HMG20.Image = gray.Image
        ElseIf Medications.Lines(150) = 1 Then
            HMG20.Tag = "red"
            HMG20.Image = red.Image
        ElseIf Medications.Lines(150) = 2 Then
            HMG20.Tag = "green"
            HMG20.Image = green.Image
        End If
        HMGD20.Text = Medications.Lines(151)

        If Medications.Lines(152) = 0 Then
            HMG21.Tag = "gray"
            HMG21.Image = gray.Image
        ElseIf Medications.Lines(152) = 1 Then
            HMG21.Tag = "red"
            HMG21.Image = red.Image
        ElseIf Medications.Lines(152) = 2 Then
            HMG21.Tag = "green"
            HMG21.Image = green.Image
        End If
        HMGD21.Text = Medications.Lines(153)

        If Medications.Lines(154) = 0 Then
            HMG22.Tag = "gray"
            HMG22.Image = gray.Image
        ElseIf Medications.Lines(154) = 1 Then
            HMG22.Tag = "red"
            HMG22.Image = red.Image
        ElseIf Medications.Lines(154) = 2 Then
            HMG22.Tag = "green"
            HMG22.Image = green.Image
        End If
        HMGD22.Text = Medications.Lines(155)

        ' HMG day 23: 112 + 44 = 156 for status and 157 for dose.
        If Medications.Lines(156) = 0 Then
            HMG23.Tag = "gray"
            HMG23.Image = gray.Image
        ElseIf Medications.Lines(156) = 1 Then
            HMG23.Tag = "red"
            HMG23.Image = red.Image
        ElseIf Medications.Lines(156) = 2 Then
            HMG23.Tag = "green"
            HMG23.Image = green.Image
        End If
        HMGD23.Text = Medications.Lines(157)

        If Medications.Lines(158) = 0 Then
            HMG24.Tag = "gray"
            HMG24.Image = gray.Image
        ElseIf Medications.Lines(158) = 1 Then
            HMG24.Tag = "red"
            HMG24.Image = red.Image
        ElseIf Medications.Lines(158) = 2 Then
            HMG24.Tag = "green"
            HMG24.Image = green.Image
        End If
        HMGD24.Text = Medications.Lines(159)

        If Medications.Lines(160) = 0 Then
            HMG25.Tag = "gray"
            HMG25.Image = gray.Image
        ElseIf Medications.Lines(160) = 1 Then
            HMG25.Tag = "red"
            HMG25.Image = red.Image
        ElseIf Medications.Lines(160) = 2 Then
            HMG25.Tag = "green"
            HMG25.Image = green.Image
        End If
        HMGD25.Text = Medications.Lines(161)

        If Medications.Lines(162) = 0 Then
            HMG26.Tag = "gray"
            HMG26.Image = gray.Image
        ElseIf Medications.Lines(162) = 1 Then
            HMG26.Tag = "red"
            HMG26.Image = red.Image
        ElseIf Medications.Lines(162) = 2 Then
            HMG26.Tag = "green"
            HMG26.Image = green.Image
        End If
        HMGD26.Text = Medications.Lines(163)

        If Medications.Lines(164) = 0 Then
            HMG27.Tag = "gray"
            HMG27.Image = gray.Image
        ElseIf Medications.Lines(164) = 1 Then
            HMG27.Tag = "red"
            HMG27.Image = red.Image
        ElseIf Medications.Lines(164) = 2 Then
            HMG27.Tag = "green"
            HMG27.Image = green.Image
        End If
        HMGD27.Text = Medications.Lines(165)

        ' HMG day 28 uses 166 and 167. FSH starts at 168 immediately after, with no gap.
        If Medications.Lines(166) = 0 Then
            HMG28.Tag = "gray"
            HMG28.Image = gray.Image
        ElseIf Medications.Lines(166) = 1 Then
            HMG28.Tag = "red"
            HMG28.Image = red.Image
        ElseIf Medications.Lines(166) = 2 Then
            HMG28.Tag = "green"
            HMG28.Image = green.Image
        End If
        HMGD28.Text = Medications.Lines(167)

        ' FSH days 1–28 read Lines(168) to Lines(223). For example, day 20 uses 168 + 38 = 206 for
        ' status and 207 for dose.
        If Medications.Lines(168) = 0 Then
            FSH1.Tag = "gray"
            FSH1.Image = gray.Image
        ElseIf Medications.Lines(168) = 1 Then
            FSH1.Tag = "red"
            FSH1.Image = red.Image
        ElseIf Medications.Lines(168) = 2 Then
            FSH1.Tag = "green"
            FSH1.Image = green.Image
        End If
        FSHD1.Text = Medications.Lines(169)

        If Medications.Lines(170) = 0 Then
            FSH2.Tag = "gray"
            FSH2.Image = gray.Image
        ElseIf Medications.Lines(170) = 1 Then
            FSH2.Tag = "red"
            FSH2.Image = red.Image
        ElseIf Medications.Lines(170) = 2 Then
            FSH2.Tag = "green"
            FSH2.Image = green.Image
        End If
        FSHD2.Text = Medications.Lines(171)

        If Medications.Lines(172) = 0 Then
            FSH3.Tag = "gray"
            FSH3.Image = gray.Image
        ElseIf Medications.Lines(172) = 1 Then
            FSH3.Tag = "red"
            FSH3.Image = red.Image
        ElseIf Medications.Lines(172) = 2 Then
            FSH3.Tag = "green"
            FSH3.Image = green.Image
        End If
        FSHD3.Text = Medications.Lines(173)

        If Medications.Lines(174) = 0 Then
            FSH4.Tag = "gray"
            FSH4.Image = gray.Image
        ElseIf Medications.Lines(174) = 1 Then
            FSH4.Tag = "red"
            FSH4.Image = red.Image
        ElseIf Medications.Lines(174) = 2 Then
            FSH4.Tag = "green"
            FSH4.Image = green.Image
        End If
        FSHD4.Text = Medications.Lines(175)

        If Medications.Lines(176) = 0 Then
            FSH5.Tag = "gray"
            FSH5.Image = gray.Image
        ElseIf Medications.Lines(176) = 1 Then
            FSH5.Tag = "red"
            FSH5.Image = red.Image
        ElseIf Medications.Lines(176) = 2 Then
            FSH5.Tag = "green"
            FSH5.Image = green.Image
        End If
        FSHD5.Text = Medications.Lines(177)

        If Medications.Lines(178) = 0 Then
            FSH6.Tag = "gray"
            FSH6.Image = gray.Image
        ElseIf Medications.Lines(178) = 1 Then
            FSH6.Tag = "red"
            FSH6.Image = red.Image
        ElseIf Medications.Lines(178) = 2 Then
            FSH6.Tag = "green"
            FSH6.Image = green.Image
        End If
        FSHD6.Text = Medications.Lines(179)

        ' FSH day 7: 168 + 12 = 180 for status and 181 for dose.
        If Medications.Lines(180) = 0 Then
            FSH7.Tag = "gray"
            FSH7.Image = gray.Image
        ElseIf Medications.Lines(180) = 1 Then
            FSH7.Tag = "red"
            FSH7.Image = red.Image
        ElseIf Medications.Lines(180) = 2 Then
            FSH7.Tag = "green"
            FSH7.Image = green.Image
        End If
        FSHD7.Text = Medications.Lines(181)

        If Medications.Lines(182) = 0 Then
            FSH8.Tag = "gray"
            FSH8.Image = gray.Image
        ElseIf Medications.Lines(182) = 1 Then
            FSH8.Tag = "red"
            FSH8.Image = red.Image
        ElseIf Medications.Lines(182) = 2 Then
            FSH8.Tag = "green"
            FSH8.Image = green.Image
        End If
        FSHD8.Text = Medications.Lines(183)

        If Medications.Lines(184) = 0 Then
            FSH9.Tag = "gray"
            FSH9.Image = gray.Image
        ElseIf Medications.Lines(184) = 1 Then
            FSH9.Tag = "red"
            FSH9.Image = red.Image
        ElseIf Medications.Lines(184) = 2 Then
            FSH9.Tag = "green"
            FSH9.Image = green.Image
        End If
        FSHD9.Text = Medications.Lines(185)

        If Medications.Lines(186) = 0 Then
            FSH10.Tag = "gray"
            FSH10.Image = gray.Image
        ElseIf Medications.Lines(186) = 1 Then
            FSH10.Tag = "red"
            FSH10.Image = red.Image
        ElseIf Medications.Lines(186) = 2 Then
            FSH10.Tag = "green"
            FSH10.Image = green.Image
        End If
        FSHD10.Text = Medications.Lines(187)

        If Medications.Lines(188) = 0 Then
            FSH11.Tag = "gray"
            FSH11.Image = gray.Image
        ElseIf Medications.Lines(188) = 1 Then
            FSH11.Tag = "red"
            FSH11.Image = red.Image
        ElseIf Medications.Lines(188) = 2 Then
            FSH11.Tag = "green"
            FSH11.Image = green.Image
        End If
        FSHD11.Text = Medications.Lines(189)

        If Medications.Lines(190) = 0 Then
            FSH12.Tag = "gray"
            FSH12.Image = gray.Image
        ElseIf Medications.Lines(190) = 1 Then
            FSH12.Tag = "red"
            FSH12.Image = red.Image
        ElseIf Medications.Lines(190) = 2 Then
            FSH12.Tag = "green"
            FSH12.Image = green.Image
        End If
        FSHD12.Text = Medications.Lines(191)

        If Medications.Lines(192) = 0 Then
            FSH13.Tag = "gray"
            FSH13.Image = gray.Image
        ElseIf Medications.Lines(192) = 1 Then
            FSH13.Tag = "red"
            FSH13.Image = red.Image
        ElseIf Medications.Lines(192) = 2 Then
            FSH13.Tag = "green"
            FSH13.Image = green.Image
        End If
        FSHD13.Text = Medications.Lines(193)

        If Medications.Lines(194) = 0 Then
            FSH14.Tag = "gray"
            FSH14.Image = gray.Image
        ElseIf Medications.Lines(194) = 1 Then
            FSH14.Tag = "red"
            FSH14.Image = red.Image
        ElseIf Medications.Lines(194) = 2 Then
            FSH14.Tag = "green"
            FSH14.Image = green.Image
        End If
        FSHD14.Text = Medications.Lines(195)

        ' FSH day 15: 168 + 28 = 196 for status and 197 for dose.
        If Medications.Lines(196) = 0 Then
            FSH15.Tag = "gray"
            FSH15.Image = gray.Image
        ElseIf Medications.Lines(196) = 1 Then
            FSH15.Tag = "red"
            FSH15.Image = red.Image
        ElseIf Medications.Lines(196) = 2 Then
            FSH15.Tag = "green"
            FSH15.Image = green.Image
        End If
        FSHD15.Text = Medications.Lines(197)

        If Medications.Lines(198) = 0 Then
            FSH16.Tag = "gray"
            FSH16.Image = gray.Image
        ElseIf Medications.Lines(198) = 1 Then
            FSH16.Tag = "red"
            FSH16.Image = red.Image
        ElseIf Medications.Lines(198) = 2 Then
            FSH16.Tag = "green"
            FSH16.Image = green.Image
        End If
        FSHD16.Text = Medications.Lines(199)

        If Medications.Lines(200) = 0 Then
            FSH17.Tag = "gray"
            FSH17.Image = gray.Image
        ElseIf Medications.Lines(200) = 1 Then
            FSH17.Tag = "red"
            FSH17.Image = red.Image
        ElseIf Medications.Lines(200) = 2 Then
            FSH17.Tag = "green"
            FSH17.Image = green.Image
        End If
        FSHD17.Text = Medications.Lines(201)

        If Medications.Lines(202) = 0 Then
            FSH18.Tag = "gray"
            FSH18.Image = gray.Image
        ElseIf Medications.Lines(202) = 1 Then
            FSH18.Tag = "red"
            FSH18.Image = red.Image
        ElseIf Medications.Lines(202) = 2 Then
            FSH18.Tag = "green"
            FSH18.Image = green.Image
        End If
        FSHD18.Text = Medications.Lines(203)

        If Medications.Lines(204) = 0 Then
            FSH19.Tag = "gray"
            FSH19.Image = gray.Image
        ElseIf Medications.Lines(204) = 1 Then
            FSH19.Tag = "red"
            FSH19.Image = red.Image
        ElseIf Medications.Lines(204) = 2 Then
            FSH19.Tag = "green"
            FSH19.Image = green.Image
        End If
        FSHD19.Text = Medications.Lines(205)

        If Medications.Lines(206) = 0 Then
            FSH20.Tag = "gray"
            FSH20.Image = gray.Image
        ElseIf Medications.Lines(206) = 1 Then
            FSH20.Tag = "red"
            FSH20.Image = red.Image
        ElseIf Medications.Lines(206) = 2 Then
            FSH20.Tag = "green"
            FSH20.Image = green.Image
        End If
        FSHD20.Text = Medications.Lines(207)

        If Medications.Lines(208) = 0 Then
            FSH21.Tag = "gray"
            FSH21.Image = gray.Image
        ElseIf Medications.Lines(208) = 1 Then
            FSH21.Tag = "red"
            FSH21.Image = red.Image
        ElseIf Medications.Lines(208) = 2 Then
            FSH21.Tag = "green"
            FSH21.Image = green.Image
        End If
        FSHD21.Text = Medications.Lines(209)

        If Medications.Lines(210) = 0 Then
            FSH22.Tag = "gray"
            FSH22.Image = gray.Image
        ElseIf Medications.Lines(210) = 1 Then
            FSH22.Tag = "red"
            FSH22.Image = red.Image
        ElseIf Medications.Lines(210) = 2 Then
            FSH22.Tag = "green"
            FSH22.Image = green.Image
        End If
        FSHD22.Text = Medications.Lines(211)

        If Medications.Lines(212) = 0 Then
            FSH23.Tag = "gray"
            FSH23.Image = gray.Image
        ElseIf Medications.Lines(212) = 1 Then
            FSH23.Tag = "red"
            FSH23.Image = red.Image
        ElseIf Medications.Lines(212) = 2 Then
            FSH23.Tag = "green"
            FSH23.Image = green.Image
        End If
        FSHD23.Text = Medications.Lines(213)

        ' FSH day 24: 168 + 46 = 214 for status and 215 for dose.
        If Medications.Lines(214) = 0 Then
            FSH24.Tag = "gray"
            FSH24.Image = gray.Image
        ElseIf Medications.Lines(214) = 1 Then
            FSH24.Tag = "red"
            FSH24.Image = red.Image
        ElseIf Medications.Lines(214) = 2 Then
            FSH24.Tag = "green"
            FSH24.Image = green.Image
        End If
        FSHD24.Text = Medications.Lines(215)

        If Medications.Lines(216) = 0 Then
            FSH25.Tag = "gray"
            FSH25.Image = gray.Image
        ElseIf Medications.Lines(216) = 1 Then
            FSH25.Tag = "red"
            FSH25.Image = red.Image
        ElseIf Medications.Lines(216) = 2 Then
            FSH25.Tag = "green"
            FSH25.Image = green.Image
        End If
        FSHD25.Text = Medications.Lines(217)

        If Medications.Lines(218) = 0 Then
            FSH26.Tag = "gray"
            FSH26.Image = gray.Image
        ElseIf Medications.Lines(218) = 1 Then
            FSH26.Tag = "red"
            FSH26.Image = red.Image
        ElseIf Medications.Lines(218) = 2 Then
            FSH26.Tag = "green"
            FSH26.Image = green.Image
        End If
        FSHD26.Text = Medications.Lines(219)

        If Medications.Lines(220) = 0 Then
            FSH27.Tag = "gray"
            FSH27.Image = gray.Image
        ElseIf Medications.Lines(220) = 1 Then
            FSH27.Tag = "red"
            FSH27.Image = red.Image
        ElseIf Medications.Lines(220) = 2 Then
            FSH27.Tag = "green"
            FSH27.Image = green.Image
        End If
        FSHD27.Text = Medications.Lines(221)

        ' FSH day 28: 168 + 54 = 222 and 223, the last FSH pair.
        If Medications.Lines(222) = 0 Then
            FSH28.Tag = "gray"
            FSH28.Image = gray.Image
        ElseIf Medications.Lines(222) = 1 Then
            FSH28.Tag = "red"
            FSH28.Image = red.Image
        ElseIf Medications.Lines(222) = 2 Then
            FSH28.Tag = "green"
            FSH28.Image = green.Image
        End If
        FSHD28.Text = Medications.Lines(223)

        ' HCG days 1–28 read Lines(224) to Lines(279), the last block. The medication file needs
        ' at least 280 lines, or the reads near the end throw.
        If Medications.Lines(224) = 0 Then
            HCG1.Tag = "gray"
            HCG1.Image = gray.Image
        ElseIf Medications.Lines(224) = 1 Then
            HCG1.Tag = "red"
            HCG1.Image = red.Image
        ElseIf Medications.Lines(224) = 2 Then
            HCG1.Tag = "green"
            HCG1.Image = green.Image
        End If
        HCGD1.Text = Medications.Lines(225)

        If Medications.Lines(226) = 0 Then
            HCG2.Tag = "gray"
            HCG2.Image = gray.Image
        ElseIf Medications.Lines(226) = 1 Then
            HCG2.Tag = "red"
            HCG2.Image = red.Image
        ElseIf Medications.Lines(226) = 2 Then
            HCG2.Tag = "green"
            HCG2.Image = green.Image
        End If
        HCGD2.Text = Medications.Lines(227)

        If Medications.Lines(228) = 0 Then
            HCG3.Tag = "gray"
            HCG3.Image = gray.Image
        ElseIf Medications.Lines(228) = 1 Then
            HCG3.Tag = "red"
            HCG3.Image = red.Image
        ElseIf Medications.Lines(228) = 2 Then
            HCG3.Tag = "green"
            HCG3.Image = green.Image
        End If
        HCGD3.Text = Medications.Lines(229)

        If Medications.Lines(230) = 0 Then
            HCG4.Tag = "gray"
            HCG4.Image = gray.Image
        ElseIf Medications.Lines(230) = 1 Then
            HCG4.Tag = "red"
            HCG4.Image = red.Image
        ElseIf Medications.Lines(230) = 2 Then
            HCG4.Tag = "green"
            HCG4.Image = green.Image
        End If
        HCGD4.Text = Medications.Lines(231)

        ' HCG day 5: 224 + 8 = 232 for status and 233 for dose.
        If Medications.Lines(232) = 0 Then
            HCG5.Tag = "gray"
            HCG5.Image = gray.Image
        ElseIf Medications.Lines(232) = 1 Then
            HCG5.Tag = "red"
            HCG5.Image = red.Image
        ElseIf Medications.Lines(232) = 2 Then
            HCG5.Tag = "green"
            HCG5.Image = green.Image
        End If
        HCGD5.Text = Medications.Lines(233)

        If Medications.Lines(234) = 0 Then
            HCG6.Tag = "gray"
            HCG6.Image = gray.Image
        ElseIf Medications.Lines(234) = 1 Then
            HCG6.Tag = "red"
            HCG6.Image = red.Image
        ElseIf Medications.Lines(234) = 2 Then
            HCG6.Tag = "green"
            HCG6.Image = green.Image
        End If
        HCGD6.Text = Medications.Lines(235)

        If Medications.Lines(236) = 0 Then
            HCG7.Tag = "gray"
            HCG7.Image = gray.Image
        ElseIf Medications.Lines(236) = 1 Then
            HCG7.Tag = "red"
            HCG7.Image = red.Image
        ElseIf Medications.Lines(236) = 2 Then
            HCG7.Tag = "green"
            HCG7.Image = green.Image
        End If
        HCGD7.Text = Medications.Lines(237)

        If Medications.Lines(238) = 0 Then
            HCG8.Tag = "gray"
            HCG8.Image = gray.Image
        ElseIf Medications.Lines(238) = 1 Then
            HCG8.Tag = "red"
            HCG8.Image = red.Image
        ElseIf Medications.Lines(238) = 2 Then
            HCG8.Tag = "green"
            HCG8.Image = green.Image
        End If
        HCGD8.Text = Medications.Lines(239)

        If Medications.Lines(240) = 0 Then
            HCG9.Tag = "gray"
            HCG9.Image = gray.Image
        ElseIf Medications.Lines(240) = 1 Then
            HCG9.Tag = "red"
            HCG9.Image = red.Image
        ElseIf Medications.Lines(240) = 2 Then
            HCG9.Tag = "green"
            HCG9.Image = green.Image
        End If
        HCGD9.Text = Medications.Lines(241)

        If Medications.Lines(242) = 0 Then
            HCG10.Tag = "gray"
            HCG10.Image = gray.Image
        ElseIf Medications.Lines(242) = 1 Then
            HCG10.Tag = "red"
            HCG10.Image = red.Image
        ElseIf Medications.Lines(242) = 2 Then
            HCG10.Tag = "green"
            HCG10.Image = green.Image
        End If
        HCGD10.Text = Medications.Lines(243)

        If Medications.Lines(244) = 0 Then
            HCG11.Tag = "gray"
            HCG11.Image = gray.Image
        ElseIf Medications.Lines(244) = 1 Then
            HCG11.Tag = "red"
            HCG11.Image = red.Image
        ElseIf Medications.Lines(244) = 2 Then
            HCG11.Tag = "green"
            HCG11.Image = green.Image
        End If
        HCGD11.Text = Medications.Lines(245)

        If Medications.Lines(246) = 0 Then
            HCG12.Tag = "gray"
            HCG12.Image = gray.Image
        ElseIf Medications.Lines(246) = 1 Then
            HCG12.Tag = "red"
            HCG12.Image = red.Image
        ElseIf Medications.Lines(246) = 2 Then
            HCG12.Tag = "green"
            HCG12.Image = green.Image
        End If
        HCGD12.Text = Medications.Lines(247)

        If Medications.Lines(248) = 0 Then
            HCG13.Tag = "gray"
            HCG13.Image = gray.Image
        ElseIf Medications.Lines(248) = 1 Then
            HCG13.Tag = "red"
            HCG13.Image = red.Image
        ElseIf Medications.Lines(248) = 2 Then
            HCG13.Tag = "green"
            HCG13.Image = green.Image
        End If
        HCGD13.Text = Medications.Lines(249)

        ' HCG day 14: 224 + 26 = 250 for status and 251 for dose.
        If Medications.Lines(250) = 0 Then
            HCG14.Tag = "gray"
            HCG14.Image = gray.Image
        ElseIf Medications.Lines(250) = 1 Then
            HCG14.Tag = "red"
            HCG14.Image = red.Image
        ElseIf Medications.Lines(250) = 2 Then
            HCG14.Tag = "green"
            HCG14.Image = green.Image
        End If
        HCGD14.Text = Medications.Lines(251)

        If Medications.Lines(252) = 0 Then
            HCG15.Tag = "gray"
            HCG15.Image = gray.Image
        ElseIf Medications.Lines(252) = 1 Then
            HCG15.Tag = "red"
            HCG15.Image = red.Image
        ElseIf Medications.Lines(252) = 2 Then
            HCG15.Tag = "green"
            HCG15.Image = green.Image
        End If
        HCGD15.Text = Medications.Lines(253)

        If Medications.Lines(254) = 0 Then
            HCG16.Tag = "gray"
            HCG16.Image = gray.Image
        ElseIf Medications.Lines(254) = 1 Then
            HCG16.Tag = "red"
            HCG16.Image = red.Image
        ElseIf Medications.Lines(254) = 2 Then
            HCG16.Tag = "green"
            HCG16.Image = green.Image
        End If
        HCGD16.Text = Medications.Lines(255)

        ' HCG day 17: 224 + 32 = 256 for status and 257 for dose.
        If Medications.Lines(256) = 0 Then
            HCG17.Tag = "gray"
            HCG17.Image = gray.Image
        ElseIf Medications.Lines(256) = 1 Then
            HCG17.Tag = "red"
            HCG17.Image = red.Image
        ElseIf Medications.Lines(256) = 2 Then
            HCG17.Tag = "green"
            HCG17.Image = green.Image
        End If
        HCGD17.Text = Medications.Lines(257)

        If Medications.Lines(258) = 0 Then
            HCG18.Tag = "gray"
            HCG18.Image = gray.Image
        ElseIf Medications.Lines(258) = 1 Then
            HCG18.Tag = "red"
            HCG18.Image = red.Image
        ElseIf Medications.Lines(258) = 2 Then
            HCG18.Tag = "green"
            HCG18.Image = green.Image
        End If
        HCGD18.Text = Medications.Lines(259)

        If Medications.Lines(260) = 0 Then
            HCG19.Tag = "gray"
            HCG19.Image = gray.Image
        ElseIf Medications.Lines(260) = 1 Then
            HCG19.Tag = "red"
            HCG19.Image = red.Image
        ElseIf Medications.Lines(260) = 2 Then
            HCG19.Tag = "green"
            HCG19.Image = green.Image
        End If
        HCGD19.Text = Medications.Lines(261)

        If Medications.Lines(262) = 0 Then
            HCG20.Tag = "gray"
            HCG20.Image = gray.Image
        ElseIf Medications.Lines(262) = 1 Then
            HCG20.Tag = "red"
            HCG20.Image = red.Image
        ElseIf Medications.Lines(262) = 2 Then
            HCG20.Tag = "green"
            HCG20.Image = green.Image
        End If
        HCGD20.Text = Medications.Lines(263)

        ' HCG day 21: 224 + 40 = 264 for status and 265 for dose.
        If Medications.Lines(264) = 0 Then
            HCG21.Tag = "gray"
            HCG21.Image = gray.Image
        ElseIf Medications.Lines(264) = 1 Then
            HCG21.Tag = "red"
            HCG21.Image = red.Image
        ElseIf Medications.Lines(264) = 2 Then
            HCG21.Tag = "green"
            HCG21.Image = green.Image
        End If
        HCGD21.Text = Medications.Lines(265)

        If Medications.Lines(266) = 0 Then
            HCG22.Tag = "gray"
            HCG22.Image = gray.Image
        ElseIf Medications.Lines(266) = 1 Then
            HCG22.Tag = "red"
            HCG22.Image = red.Image
        ElseIf Medications.Lines(266) = 2 Then
            HCG22.Tag = "green"
            HCG22.Image = green.Image
        End If
        HCGD22.Text = Medications.Lines(267)

        If Medications.Lines(268) = 0 Then
            HCG23.Tag = "gray"
            HCG23.Image = gray.Image
        ElseIf Medications.Lines(268) = 1 Then
            HCG23.Tag = "red"
            HCG23.Image = red.Image
        ElseIf Medications.Lines(268) = 2 Then
            HCG23.Tag = "green"
            HCG23.Image = green.Image
        End If
        HCGD23.Text = Medications.Lines(269)

        If Medications.Lines(270) = 0 Then
            HCG24.Tag = "gray"
            HCG24.Image = gray.Image
        ElseIf Medications.Lines(270) = 1 Then
            HCG24.Tag = "red"
            HCG24.Image = red.Image
        ElseIf Medications.Lines(270) = 2 Then
            HCG24.Tag = "green"
            HCG24.Image = green.Image
        End If
        HCGD24.Text = Medications.Lines(271)

        If Medications.Lines(272) = 0 Then
            HCG25.Tag = "gray"
            HCG25.Image = gray.Image
        ElseIf Medications.Lines(272) = 1 Then
            HCG25.Tag = "red"
            HCG25.Image = red.Image
        ElseIf Medications.Lines(272) = 2 Then
            HCG25.Tag = "green"
            HCG25.Image = green.Image
        End If
        HCGD25.Text = Medications.Lines(273)

        If Medications.Lines(274) = 0 Then
            HCG26.Tag = "gray"
            HCG26.Image = gray.Image
        ElseIf Medications.Lines(274) = 1 Then
            HCG26.Tag = "red"
            HCG26.Image = red.Image
        ElseIf Medications.Lines(274) = 2 Then
            HCG26.Tag = "green"
            HCG26.Image = green.Image
        End If
        HCGD26.Text = Medications.Lines(275)

        If Medications.Lines(276) = 0 Then
            HCG27.Tag = "gray"
            HCG27.Image = gray.Image
        ElseIf Medications.Lines(276) = 1 Then
            HCG27.Tag = "red"
            HCG27.Image = red.Image
        ElseIf Medications.Lines(276) = 2 Then
            HCG27.Tag = "green"
            HCG27.Image = green.Image
        End If
        HCGD27.Text = Medications.Lines(277)

        ' HCG day 28's status is Lines(278). A value of 3 here leaves HCG28's previous icon and
        ' Tag, while HCGD28 still takes the new dose on the next line. Icon and dose for this day
        ' can therefore come from different records.
        If Medications.Lines(278) = 0 Then
            HCG28.Tag = "gray"
            HCG28.Image = gray.Image
        ElseIf Medications.Lines(278) = 1 Then
            HCG28.Tag = "red"
            HCG28.Image = red.Image
        ElseIf Medications.Lines(278) = 2 Then
            HCG28.Tag = "green"
            HCG28.Image = green.Image
        End If
        ' Lines(279) is the final medication line read.
        HCGD28.Text = Medications.Lines(279)

        ' If the ultrasound file is missing, the handler stops here. Protocols and medications
        ' already show the new record, while every ultrasound label, hormone box and lab control
        ' is still on the previous one.
        ultrasound.Text = ""
        ' The ultrasound store uses the same RTF read and the same cycle and CN.Text path key as
        ' the stores above.
        ultrasound.LoadFile(DataFolder.Root & "IVF_us\" & LCase(ListBox1.SelectedItem) & "\" & CN.Text)

        ' Ultrasound values are copied to labels as text without parsing, so blank or free text is
        ' accepted. Only a file shorter than 476 lines (0–475) throws. The lines run in groups of
        ' four, but the label numbers jump between groups, so this list is the only record of
        ' which line feeds which label. Inserting a field shifts every label after it.
        Label191.Text = ultrasound.Lines(0)
        ' Lines(0) to Lines(3) go to Label191, 247, 251 and 249. This is the only opening group
        ' whose numbers do not step down evenly.
        Label247.Text = ultrasound.Lines(1)
        Label251.Text = ultrasound.Lines(2)
        Label249.Text = ultrasound.Lines(3)

        ' From Lines(4), each group of four steps down by two: 276, 274, 272, 270. The next group
        ' jumps to 309 rather than continuing below 270.
        Label276.Text = ultrasound.Lines(4)
        Label274.Text = ultrasound.Lines(5)
        Label272.Text = ultrasound.Lines(6)
        Label270.Text = ultrasound.Lines(7)

        Label309.Text = ultrasound.Lines(8)
        Label307.Text = ultrasound.Lines(9)
        Label305.Text = ultrasound.Lines(10)
        Label303.Text = ultrasound.Lines(11)

        ' Across Lines(4) to Lines(27), the group starts run 276, 309, 292, 357, 341, 325, with no
        ' single stride. The explicit list is the only way to find a label from a file index in
        ' this section.
        Label292.Text = ultrasound.Lines(12)
        Label290.Text = ultrasound.Lines(13)
        Label288.Text = ultrasound.Lines(14)
        Label286.Text = ultrasound.Lines(15)

        ' Label357 on Lines(16) is the highest label number in the first 28-line section, yet it
        ' sits in the middle of the file order.
        Label357.Text = ultrasound.Lines(16)
        Label355.Text = ultrasound.Lines(17)
        Label353.Text = ultrasound.Lines(18)
        Label351.Text = ultrasound.Lines(19)

        Label341.Text = ultrasound.Lines(20)
        Label339.Text = ultrasound.Lines(21)
        Label337.Text = ultrasound.Lines(22)
        Label335.Text = ultrasound.Lines(23)

        Label325.Text = ultrasound.Lines(24)
        Label323.Text = ultrasound.Lines(25)
        Label321.Text = ultrasound.Lines(26)
        Label319.Text = ultrasound.Lines(27)

        ' Lines(28) to Lines(55) repeat the layout of Lines(0) to Lines(27) one label lower,
        ' except for the first two lines, which go to 301 and 193. After that, Label250 and
        ' Label248 match 251 and 249, then 275 matches 276, 308 matches 309, and so on.
        Label301.Text = ultrasound.Lines(28)
        Label193.Text = ultrasound.Lines(29)
        Label250.Text = ultrasound.Lines(30)
        Label248.Text = ultrasound.Lines(31)

        Label275.Text = ultrasound.Lines(32)
        Label273.Text = ultrasound.Lines(33)
        Label271.Text = ultrasound.Lines(34)
        Label269.Text = ultrasound.Lines(35)

        Label308.Text = ultrasound.Lines(36)
        Label306.Text = ultrasound.Lines(37)
        Label304.Text = ultrasound.Lines(38)
        Label302.Text = ultrasound.Lines(39)

        Label291.Text = ultrasound.Lines(40)
        Label289.Text = ultrasound.Lines(41)
        Label287.Text = ultrasound.Lines(42)
        Label285.Text = ultrasound.Lines(43)

        Label356.Text = ultrasound.Lines(44)
        Label354.Text = ultrasound.Lines(45)
        Label352.Text = ultrasound.Lines(46)
        Label350.Text = ultrasound.Lines(47)

        Label340.Text = ultrasound.Lines(48)
        Label338.Text = ultrasound.Lines(49)
        Label336.Text = ultrasound.Lines(50)
        Label334.Text = ultrasound.Lines(51)

        Label324.Text = ultrasound.Lines(52)
        Label322.Text = ultrasound.Lines(53)
        Label320.Text = ultrasound.Lines(54)
        Label318.Text = ultrasound.Lines(55)

        ' Lines(56) to Lines(83) form another 28-line section. It opens with 260, 258, 256 and
        ' then 253, a step of three at the end of its first group.
        Label260.Text = ultrasound.Lines(56)
        Label258.Text = ultrasound.Lines(57)
        Label256.Text = ultrasound.Lines(58)
        Label253.Text = ultrasound.Lines(59)

        Label268.Text = ultrasound.Lines(60)
        Label266.Text = ultrasound.Lines(61)
        Label264.Text = ultrasound.Lines(62)
        Label262.Text = ultrasound.Lines(63)

        ' Within this section the groups start at 260, 268, 300, 284, 349, 333 and 317. The fourth
        ' line of each group is the start minus six, apart from the first group's 253.
        Label300.Text = ultrasound.Lines(64)
        Label298.Text = ultrasound.Lines(65)
        Label296.Text = ultrasound.Lines(66)
        Label294.Text = ultrasound.Lines(67)

        Label284.Text = ultrasound.Lines(68)
        Label282.Text = ultrasound.Lines(69)
        Label280.Text = ultrasound.Lines(70)
        Label278.Text = ultrasound.Lines(71)

        Label349.Text = ultrasound.Lines(72)
        Label347.Text = ultrasound.Lines(73)
        Label345.Text = ultrasound.Lines(74)
        Label343.Text = ultrasound.Lines(75)

        Label333.Text = ultrasound.Lines(76)
        Label331.Text = ultrasound.Lines(77)
        Label329.Text = ultrasound.Lines(78)
        Label327.Text = ultrasound.Lines(79)

        Label317.Text = ultrasound.Lines(80)
        Label315.Text = ultrasound.Lines(81)
        Label313.Text = ultrasound.Lines(82)
        Label311.Text = ultrasound.Lines(83)

        ' Lines(84) to Lines(111) mirror Lines(56) to Lines(83) one label lower: 259, 257, 255,
        ' 252 against 260, 258, 256, 253. The same holds for every group, ending at Label310
        ' against Label311.
        Label259.Text = ultrasound.Lines(84)
        Label257.Text = ultrasound.Lines(85)
        Label255.Text = ultrasound.Lines(86)
        Label252.Text = ultrasound.Lines(87)

        Label267.Text = ultrasound.Lines(88)
        Label265.Text = ultrasound.Lines(89)
        Label263.Text = ultrasound.Lines(90)
        Label261.Text = ultrasound.Lines(91)

        Label299.Text = ultrasound.Lines(92)
        Label297.Text = ultrasound.Lines(93)
        Label295.Text = ultrasound.Lines(94)
        Label293.Text = ultrasound.Lines(95)

        Label283.Text = ultrasound.Lines(96)
        Label281.Text = ultrasound.Lines(97)
        Label279.Text = ultrasound.Lines(98)
        Label277.Text = ultrasound.Lines(99)

        Label348.Text = ultrasound.Lines(100)
        Label346.Text = ultrasound.Lines(101)
        Label344.Text = ultrasound.Lines(102)
        Label342.Text = ultrasound.Lines(103)

        Label332.Text = ultrasound.Lines(104)
        Label330.Text = ultrasound.Lines(105)
        Label328.Text = ultrasound.Lines(106)
        Label326.Text = ultrasound.Lines(107)

        Label316.Text = ultrasound.Lines(108)
        Label314.Text = ultrasound.Lines(109)
        Label312.Text = ultrasound.Lines(110)
        Label310.Text = ultrasound.Lines(111)

        ' From Lines(112) to Lines(139), each group of four fills labels whose numbers count down
        ' by one (441 to 438, 429 to 426, and so on). The groups before this count down by two.
        Label441.Text = ultrasound.Lines(112)
        Label440.Text = ultrasound.Lines(113)
        Label439.Text = ultrasound.Lines(114)
        Label438.Text = ultrasound.Lines(115)

        Label429.Text = ultrasound.Lines(116)
        Label428.Text = ultrasound.Lines(117)
        Label427.Text = ultrasound.Lines(118)
        Label426.Text = ultrasound.Lines(119)

        ' From Lines(112) to Lines(195), group g (0 to 6) of three sections shares one
        ' twelve-label span. Lines(112 + 4g) starts at Label(441 − 12g), Lines(140 + 4g) at
        ' Label(437 − 12g), and Lines(168 + 4g) at Label(436 − 12g). For g = 2 that gives
        ' Lines(120) to Label417, Lines(148) to Label413 and Lines(176) to Label412.
        Label417.Text = ultrasound.Lines(120)
        Label416.Text = ultrasound.Lines(121)
        Label415.Text = ultrasound.Lines(122)
        Label414.Text = ultrasound.Lines(123)

        Label405.Text = ultrasound.Lines(124)
        Label404.Text = ultrasound.Lines(125)
        Label403.Text = ultrasound.Lines(126)
        Label402.Text = ultrasound.Lines(127)

        Label393.Text = ultrasound.Lines(128)
        Label392.Text = ultrasound.Lines(129)
        Label391.Text = ultrasound.Lines(130)
        Label390.Text = ultrasound.Lines(131)

        Label381.Text = ultrasound.Lines(132)
        Label380.Text = ultrasound.Lines(133)
        Label379.Text = ultrasound.Lines(134)
        Label378.Text = ultrasound.Lines(135)

        Label369.Text = ultrasound.Lines(136)
        Label368.Text = ultrasound.Lines(137)
        Label367.Text = ultrasound.Lines(138)
        Label366.Text = ultrasound.Lines(139)

        ' Lines(140) to Lines(167) take the odd numbers of each span, such as 437, 435, 433 and
        ' 431 for the first. These labels interleave with the even ones filled from Lines(168)
        ' onward.
        Label437.Text = ultrasound.Lines(140)
        Label435.Text = ultrasound.Lines(141)
        Label433.Text = ultrasound.Lines(142)
        Label431.Text = ultrasound.Lines(143)

        Label425.Text = ultrasound.Lines(144)
        Label423.Text = ultrasound.Lines(145)
        Label421.Text = ultrasound.Lines(146)
        Label419.Text = ultrasound.Lines(147)

        Label413.Text = ultrasound.Lines(148)
        Label411.Text = ultrasound.Lines(149)
        Label409.Text = ultrasound.Lines(150)
        Label407.Text = ultrasound.Lines(151)

        Label401.Text = ultrasound.Lines(152)
        Label399.Text = ultrasound.Lines(153)
        Label397.Text = ultrasound.Lines(154)
        Label395.Text = ultrasound.Lines(155)

        Label389.Text = ultrasound.Lines(156)
        Label387.Text = ultrasound.Lines(157)
        Label385.Text = ultrasound.Lines(158)
        Label383.Text = ultrasound.Lines(159)

        Label377.Text = ultrasound.Lines(160)
        Label375.Text = ultrasound.Lines(161)
        Label373.Text = ultrasound.Lines(162)
        Label371.Text = ultrasound.Lines(163)

        Label365.Text = ultrasound.Lines(164)
        Label363.Text = ultrasound.Lines(165)
        Label361.Text = ultrasound.Lines(166)
        Label359.Text = ultrasound.Lines(167)


        ' Lines(168) to Lines(195) take the even numbers of each span, from 436 down to 358.
        ' Label358 on Lines(195) is the lowest label of the 358 to 441 range.
        Label436.Text = ultrasound.Lines(168)
        Label434.Text = ultrasound.Lines(169)
        Label432.Text = ultrasound.Lines(170)
        Label430.Text = ultrasound.Lines(171)

        Label424.Text = ultrasound.Lines(172)
        Label422.Text = ultrasound.Lines(173)
        Label420.Text = ultrasound.Lines(174)
        Label418.Text = ultrasound.Lines(175)

        Label412.Text = ultrasound.Lines(176)
        Label410.Text = ultrasound.Lines(177)
        Label408.Text = ultrasound.Lines(178)
        Label406.Text = ultrasound.Lines(179)

        Label400.Text = ultrasound.Lines(180)
        Label398.Text = ultrasound.Lines(181)
        Label396.Text = ultrasound.Lines(182)
        Label394.Text = ultrasound.Lines(183)

        Label388.Text = ultrasound.Lines(184)
        Label386.Text = ultrasound.Lines(185)
        Label384.Text = ultrasound.Lines(186)
        Label382.Text = ultrasound.Lines(187)

        Label376.Text = ultrasound.Lines(188)
        Label374.Text = ultrasound.Lines(189)
        Label372.Text = ultrasound.Lines(190)
        Label370.Text = ultrasound.Lines(191)

        Label364.Text = ultrasound.Lines(192)
        Label362.Text = ultrasound.Lines(193)
        Label360.Text = ultrasound.Lines(194)
        Label358.Text = ultrasound.Lines(195)

        ' Lines(196) to Lines(251) follow the step-by-two pattern again, starting at Label581. The
        ' order is taken from the file, not from the label numbers.
        Label581.Text = ultrasound.Lines(196)
        ' Lines(196) to Lines(223) take every odd label from 581 down to 527 without a break at
        ' group boundaries. Lines(196 + k) goes to Label(581 − 2k), so Lines(210) goes to
        ' Label553.
        Label579.Text = ultrasound.Lines(197)
        Label577.Text = ultrasound.Lines(198)
        Label575.Text = ultrasound.Lines(199)

        Label573.Text = ultrasound.Lines(200)
        Label571.Text = ultrasound.Lines(201)
        Label569.Text = ultrasound.Lines(202)
        Label567.Text = ultrasound.Lines(203)

        Label565.Text = ultrasound.Lines(204)
        Label563.Text = ultrasound.Lines(205)
        Label561.Text = ultrasound.Lines(206)
        Label559.Text = ultrasound.Lines(207)

        Label557.Text = ultrasound.Lines(208)
        Label555.Text = ultrasound.Lines(209)
        Label553.Text = ultrasound.Lines(210)
        Label551.Text = ultrasound.Lines(211)

        Label549.Text = ultrasound.Lines(212)
        Label547.Text = ultrasound.Lines(213)
        Label545.Text = ultrasound.Lines(214)
        Label543.Text = ultrasound.Lines(215)

        Label541.Text = ultrasound.Lines(216)
        Label539.Text = ultrasound.Lines(217)
        Label537.Text = ultrasound.Lines(218)
        Label535.Text = ultrasound.Lines(219)

        Label533.Text = ultrasound.Lines(220)
        Label531.Text = ultrasound.Lines(221)
        Label529.Text = ultrasound.Lines(222)
        Label527.Text = ultrasound.Lines(223)

        ' Lines(224) to Lines(251) take the even labels from 580 down to 526 the same way.
        ' Lines(224 + k) goes to Label(580 − 2k); for example, Lines(240) goes to Label548.
        Label580.Text = ultrasound.Lines(224)
        Label578.Text = ultrasound.Lines(225)
        Label576.Text = ultrasound.Lines(226)
        Label574.Text = ultrasound.Lines(227)

        Label572.Text = ultrasound.Lines(228)
        Label570.Text = ultrasound.Lines(229)
        Label568.Text = ultrasound.Lines(230)
        Label566.Text = ultrasound.Lines(231)

        Label564.Text = ultrasound.Lines(232)
        Label562.Text = ultrasound.Lines(233)
        Label560.Text = ultrasound.Lines(234)
        Label558.Text = ultrasound.Lines(235)

        Label556.Text = ultrasound.Lines(236)
        Label554.Text = ultrasound.Lines(237)
        Label552.Text = ultrasound.Lines(238)
        Label550.Text = ultrasound.Lines(239)

        Label548.Text = ultrasound.Lines(240)
        Label546.Text = ultrasound.Lines(241)
        Label544.Text = ultrasound.Lines(242)
        Label542.Text = ultrasound.Lines(243)

        Label540.Text = ultrasound.Lines(244)
        Label538.Text = ultrasound.Lines(245)
        Label536.Text = ultrasound.Lines(246)
        Label534.Text = ultrasound.Lines(247)

        Label532.Text = ultrasound.Lines(248)
        Label530.Text = ultrasound.Lines(249)
        Label528.Text = ultrasound.Lines(250)
        Label526.Text = ultrasound.Lines(251)

        ' Lines(252) to Lines(335) return to twelve-label spans, now starting at 525. Group g runs
        ' down by ones from Label(525 − 12g) at Lines(252 + 4g). It runs odd from Label(521 − 12g)
        ' at Lines(280 + 4g), and even from Label(520 − 12g) at Lines(308 + 4g).
        Label525.Text = ultrasound.Lines(252)
        Label524.Text = ultrasound.Lines(253)
        Label523.Text = ultrasound.Lines(254)
        Label522.Text = ultrasound.Lines(255)

        Label513.Text = ultrasound.Lines(256)
        Label512.Text = ultrasound.Lines(257)
        Label511.Text = ultrasound.Lines(258)
        Label510.Text = ultrasound.Lines(259)

        Label501.Text = ultrasound.Lines(260)
        Label500.Text = ultrasound.Lines(261)
        Label499.Text = ultrasound.Lines(262)
        Label498.Text = ultrasound.Lines(263)

        Label489.Text = ultrasound.Lines(264)
        Label488.Text = ultrasound.Lines(265)
        Label487.Text = ultrasound.Lines(266)
        Label486.Text = ultrasound.Lines(267)

        Label477.Text = ultrasound.Lines(268)
        Label476.Text = ultrasound.Lines(269)
        Label475.Text = ultrasound.Lines(270)
        Label474.Text = ultrasound.Lines(271)

        Label465.Text = ultrasound.Lines(272)
        Label464.Text = ultrasound.Lines(273)
        Label463.Text = ultrasound.Lines(274)
        Label462.Text = ultrasound.Lines(275)

        Label453.Text = ultrasound.Lines(276)
        Label452.Text = ultrasound.Lines(277)
        Label451.Text = ultrasound.Lines(278)
        Label450.Text = ultrasound.Lines(279)


        ' In the odd section of the 525 span, group 6 starts at Lines(304) with Label449. It
        ' matches Label453 at Lines(276) and Label448 at Lines(332), all inside the 442 to 453
        ' span.
        Label521.Text = ultrasound.Lines(280)
        Label519.Text = ultrasound.Lines(281)
        Label517.Text = ultrasound.Lines(282)
        Label515.Text = ultrasound.Lines(283)

        Label509.Text = ultrasound.Lines(284)
        Label507.Text = ultrasound.Lines(285)
        Label505.Text = ultrasound.Lines(286)
        Label503.Text = ultrasound.Lines(287)

        Label497.Text = ultrasound.Lines(288)
        Label495.Text = ultrasound.Lines(289)
        Label493.Text = ultrasound.Lines(290)
        Label491.Text = ultrasound.Lines(291)

        Label485.Text = ultrasound.Lines(292)
        Label483.Text = ultrasound.Lines(293)
        Label481.Text = ultrasound.Lines(294)
        Label479.Text = ultrasound.Lines(295)

        Label473.Text = ultrasound.Lines(296)
        Label471.Text = ultrasound.Lines(297)
        Label469.Text = ultrasound.Lines(298)
        Label467.Text = ultrasound.Lines(299)

        Label461.Text = ultrasound.Lines(300)
        Label459.Text = ultrasound.Lines(301)
        Label457.Text = ultrasound.Lines(302)
        Label455.Text = ultrasound.Lines(303)

        Label449.Text = ultrasound.Lines(304)
        Label447.Text = ultrasound.Lines(305)
        Label445.Text = ultrasound.Lines(306)
        Label443.Text = ultrasound.Lines(307)

        ' In the even section of the 525 span, Lines(308 + 4g) starts at Label(520 − 12g).
        ' Lines(308) goes to Label520 and Lines(332) to Label448.
        Label520.Text = ultrasound.Lines(308)
        Label518.Text = ultrasound.Lines(309)
        Label516.Text = ultrasound.Lines(310)
        Label514.Text = ultrasound.Lines(311)

        Label508.Text = ultrasound.Lines(312)
        Label506.Text = ultrasound.Lines(313)
        Label504.Text = ultrasound.Lines(314)
        Label502.Text = ultrasound.Lines(315)

        Label496.Text = ultrasound.Lines(316)
        Label494.Text = ultrasound.Lines(317)
        Label492.Text = ultrasound.Lines(318)
        Label490.Text = ultrasound.Lines(319)

        Label484.Text = ultrasound.Lines(320)
        Label482.Text = ultrasound.Lines(321)
        Label480.Text = ultrasound.Lines(322)
        Label478.Text = ultrasound.Lines(323)

        Label472.Text = ultrasound.Lines(324)
        Label470.Text = ultrasound.Lines(325)
        Label468.Text = ultrasound.Lines(326)
        Label466.Text = ultrasound.Lines(327)

        Label460.Text = ultrasound.Lines(328)
        Label458.Text = ultrasound.Lines(329)
        Label456.Text = ultrasound.Lines(330)
        Label454.Text = ultrasound.Lines(331)

        Label448.Text = ultrasound.Lines(332)
        Label446.Text = ultrasound.Lines(333)
        Label444.Text = ultrasound.Lines(334)
        Label442.Text = ultrasound.Lines(335)


        ' Lines(336) to Lines(419) repeat the twelve-label layout once more from 665. Groups run
        ' by ones from Label(665 − 12g), odd from Label(661 − 12g), and even from Label(660 −
        ' 12g). For g = 3 that gives Lines(348) to Label629, Lines(376) to Label625 and Lines(404)
        ' to Label624.
        Label665.Text = ultrasound.Lines(336)
        Label664.Text = ultrasound.Lines(337)
        Label663.Text = ultrasound.Lines(338)
        Label662.Text = ultrasound.Lines(339)

        Label653.Text = ultrasound.Lines(340)
        Label652.Text = ultrasound.Lines(341)
        Label651.Text = ultrasound.Lines(342)
        Label650.Text = ultrasound.Lines(343)

        Label641.Text = ultrasound.Lines(344)
        Label640.Text = ultrasound.Lines(345)
        Label639.Text = ultrasound.Lines(346)
        Label638.Text = ultrasound.Lines(347)

        Label629.Text = ultrasound.Lines(348)
        Label628.Text = ultrasound.Lines(349)
        Label627.Text = ultrasound.Lines(350)
        Label626.Text = ultrasound.Lines(351)

        Label617.Text = ultrasound.Lines(352)
        Label616.Text = ultrasound.Lines(353)
        Label615.Text = ultrasound.Lines(354)
        Label614.Text = ultrasound.Lines(355)

        Label605.Text = ultrasound.Lines(356)
        Label604.Text = ultrasound.Lines(357)
        Label603.Text = ultrasound.Lines(358)
        Label602.Text = ultrasound.Lines(359)

        Label593.Text = ultrasound.Lines(360)
        Label592.Text = ultrasound.Lines(361)
        Label591.Text = ultrasound.Lines(362)
        Label590.Text = ultrasound.Lines(363)

        ' In the odd section of the 665 span, Lines(364 + 4g) starts at Label(661 − 12g). For
        ' example, Lines(376) starts at Label625.
        Label661.Text = ultrasound.Lines(364)
        Label659.Text = ultrasound.Lines(365)
        Label657.Text = ultrasound.Lines(366)
        Label655.Text = ultrasound.Lines(367)

        Label649.Text = ultrasound.Lines(368)
        Label647.Text = ultrasound.Lines(369)
        Label645.Text = ultrasound.Lines(370)
        Label643.Text = ultrasound.Lines(371)

        Label637.Text = ultrasound.Lines(372)
        Label635.Text = ultrasound.Lines(373)
        Label633.Text = ultrasound.Lines(374)
        Label631.Text = ultrasound.Lines(375)

        Label625.Text = ultrasound.Lines(376)
        Label623.Text = ultrasound.Lines(377)
        Label621.Text = ultrasound.Lines(378)
        Label619.Text = ultrasound.Lines(379)

        Label613.Text = ultrasound.Lines(380)
        Label611.Text = ultrasound.Lines(381)
        Label609.Text = ultrasound.Lines(382)
        Label607.Text = ultrasound.Lines(383)

        Label601.Text = ultrasound.Lines(384)
        Label599.Text = ultrasound.Lines(385)
        Label597.Text = ultrasound.Lines(386)
        Label595.Text = ultrasound.Lines(387)

        Label589.Text = ultrasound.Lines(388)
        Label587.Text = ultrasound.Lines(389)
        Label585.Text = ultrasound.Lines(390)
        Label583.Text = ultrasound.Lines(391)


        ' The even section of the 665 span ends at Lines(419) with Label582, the lowest label in
        ' the 582 to 665 range.
        Label660.Text = ultrasound.Lines(392)
        Label658.Text = ultrasound.Lines(393)
        Label656.Text = ultrasound.Lines(394)
        Label654.Text = ultrasound.Lines(395)

        Label648.Text = ultrasound.Lines(396)
        Label646.Text = ultrasound.Lines(397)
        Label644.Text = ultrasound.Lines(398)
        Label642.Text = ultrasound.Lines(399)

        Label636.Text = ultrasound.Lines(400)
        Label634.Text = ultrasound.Lines(401)
        Label632.Text = ultrasound.Lines(402)
        Label630.Text = ultrasound.Lines(403)

        Label624.Text = ultrasound.Lines(404)
        Label622.Text = ultrasound.Lines(405)
        Label620.Text = ultrasound.Lines(406)
        Label618.Text = ultrasound.Lines(407)

        Label612.Text = ultrasound.Lines(408)
        Label610.Text = ultrasound.Lines(409)
        Label608.Text = ultrasound.Lines(410)
        Label606.Text = ultrasound.Lines(411)

        Label600.Text = ultrasound.Lines(412)
        Label598.Text = ultrasound.Lines(413)
        Label596.Text = ultrasound.Lines(414)
        Label594.Text = ultrasound.Lines(415)

        Label588.Text = ultrasound.Lines(416)
        Label586.Text = ultrasound.Lines(417)
        Label584.Text = ultrasound.Lines(418)
        Label582.Text = ultrasound.Lines(419)


        ' Lines(420) to Lines(447) fill Label693 down to Label666, one label per line in strictly
        ' descending order.
        Label693.Text = ultrasound.Lines(420)
        Label692.Text = ultrasound.Lines(421)
        Label691.Text = ultrasound.Lines(422)
        Label690.Text = ultrasound.Lines(423)


        ' Lines(420 + k) goes to Label(693 − k). For example, Lines(433) goes to Label680, and
        ' Lines(447) reaches Label666.
        Label689.Text = ultrasound.Lines(424)
        Label688.Text = ultrasound.Lines(425)
        Label687.Text = ultrasound.Lines(426)
        Label686.Text = ultrasound.Lines(427)


        Label685.Text = ultrasound.Lines(428)
        Label684.Text = ultrasound.Lines(429)
        Label683.Text = ultrasound.Lines(430)
        Label682.Text = ultrasound.Lines(431)


        Label681.Text = ultrasound.Lines(432)
        Label680.Text = ultrasound.Lines(433)
        Label679.Text = ultrasound.Lines(434)
        Label678.Text = ultrasound.Lines(435)


        Label677.Text = ultrasound.Lines(436)
        Label676.Text = ultrasound.Lines(437)
        Label675.Text = ultrasound.Lines(438)
        Label674.Text = ultrasound.Lines(439)


        Label673.Text = ultrasound.Lines(440)
        Label672.Text = ultrasound.Lines(441)
        Label671.Text = ultrasound.Lines(442)
        Label670.Text = ultrasound.Lines(443)


        Label669.Text = ultrasound.Lines(444)
        Label668.Text = ultrasound.Lines(445)
        Label667.Text = ultrasound.Lines(446)
        Label666.Text = ultrasound.Lines(447)

        ' Lines(448) to Lines(454) continue the one-step countdown from Label721 to Label715, with
        ' Lines(448 + k) going to Label(721 − k).
        Label721.Text = ultrasound.Lines(448)
        Label720.Text = ultrasound.Lines(449)
        Label719.Text = ultrasound.Lines(450)
        Label718.Text = ultrasound.Lines(451)


        Label717.Text = ultrasound.Lines(452)
        Label716.Text = ultrasound.Lines(453)
        Label715.Text = ultrasound.Lines(454)
        ' Lines(455) goes to ET8 rather than a label, and Lines(456) and Lines(457) go to ET9 and
        ' ET10. From 458 on, the four-line groups start two lines later than the 0, 4, 8 pattern
        ' before, so the group after ET10 is 458–461.
        ET8.Text = ultrasound.Lines(455)

        ET9.Text = ultrasound.Lines(456)
        ET10.Text = ultrasound.Lines(457)

        ' After the ET boxes, the countdown resumes at Label711 with Lines(458). Label(711 − k)
        ' takes Lines(458 + k), up to Label694 at Lines(475). No label numbered 712 to 714 is
        ' assigned by this handler.
        Label711.Text = ultrasound.Lines(458)
        Label710.Text = ultrasound.Lines(459)
        Label709.Text = ultrasound.Lines(460)
        Label708.Text = ultrasound.Lines(461)


        Label707.Text = ultrasound.Lines(462)
        Label706.Text = ultrasound.Lines(463)
        Label705.Text = ultrasound.Lines(464)
        Label704.Text = ultrasound.Lines(465)


        Label703.Text = ultrasound.Lines(466)
        Label702.Text = ultrasound.Lines(467)
        Label701.Text = ultrasound.Lines(468)
        Label700.Text = ultrasound.Lines(469)


        Label699.Text = ultrasound.Lines(470)
        Label698.Text = ultrasound.Lines(471)
        Label697.Text = ultrasound.Lines(472)
        Label696.Text = ultrasound.Lines(473)

        ' The final pair is Lines(474) and Lines(475). The ultrasound file must reach this far, or
        ' Lines(475) throws.
        Label695.Text = ultrasound.Lines(474)
        Label694.Text = ultrasound.Lines(475)


        ' The hormone box is cleared and loaded only after all 476 ultrasound lines have been
        ' read. A short ultrasound file therefore leaves this box holding the previous record's
        ' hormone text.
        hormones.Text = ""
        ' The hormone store uses the same RTF read and the same path key as the stores above.
        hormones.LoadFile(DataFolder.Root & "IVF_hormones\" & LCase(ListBox1.SelectedItem) & "\" & CN.Text)

        ' E_k takes Lines(k − 1), so E1 reads Lines(0) and E28 reads Lines(27). These lines are
        ' copied as text, so blank or free text is accepted here. Only the colour codes further
        ' down are converted.
        E1.Text = hormones.Lines(0)
        E2.Text = hormones.Lines(1)
        E3.Text = hormones.Lines(2)
        E4.Text = hormones.Lines(3)
        E5.Text = hormones.Lines(4)
        E6.Text = hormones.Lines(5)
        E7.Text = hormones.Lines(6)
        E8.Text = hormones.Lines(7)
        E9.Text = hormones.Lines(8)
        E10.Text = hormones.Lines(9)

        E11.Text = hormones.Lines(10)
        E12.Text = hormones.Lines(11)
        E13.Text = hormones.Lines(12)
        E14.Text = hormones.Lines(13)
        E15.Text = hormones.Lines(14)
        E16.Text = hormones.Lines(15)
        E17.Text = hormones.Lines(16)
        E18.Text = hormones.Lines(17)
        E19.Text = hormones.Lines(18)
        E20.Text = hormones.Lines(19)


        E21.Text = hormones.Lines(20)
        E22.Text = hormones.Lines(21)
        E23.Text = hormones.Lines(22)
        E24.Text = hormones.Lines(23)
        E25.Text = hormones.Lines(24)
        E26.Text = hormones.Lines(25)
        E27.Text = hormones.Lines(26)
        E28.Text = hormones.Lines(27)


        ' P_k takes Lines(27 + k); for example, P10 reads Lines(37). No colour code follows for
        ' the P boxes, so their back colour is not changed by this handler.
        P1.Text = hormones.Lines(28)
        P2.Text = hormones.Lines(29)
        P3.Text = hormones.Lines(30)
        P4.Text = hormones.Lines(31)
        P5.Text = hormones.Lines(32)
        P6.Text = hormones.Lines(33)
        P7.Text = hormones.Lines(34)
        P8.Text = hormones.Lines(35)
        P9.Text = hormones.Lines(36)
        P10.Text = hormones.Lines(37)

        P11.Text = hormones.Lines(38)
        P12.Text = hormones.Lines(39)
        P13.Text = hormones.Lines(40)
        P14.Text = hormones.Lines(41)
        P15.Text = hormones.Lines(42)
        P16.Text = hormones.Lines(43)
        P17.Text = hormones.Lines(44)
        P18.Text = hormones.Lines(45)
        P19.Text = hormones.Lines(46)
        P20.Text = hormones.Lines(47)

        P21.Text = hormones.Lines(48)
        P22.Text = hormones.Lines(49)
        P23.Text = hormones.Lines(50)
        P24.Text = hormones.Lines(51)
        P25.Text = hormones.Lines(52)
        P26.Text = hormones.Lines(53)
        P27.Text = hormones.Lines(54)
        P28.Text = hormones.Lines(55)

        ' Sixteen labels take Lines(56) to Lines(71) in an order that does not follow their
        ' numbers. Label82 (56) and Label91 (59) are converted to numbers below unless they are
        ' blank or "N/A". Label97 (62) is converted, on the same terms, when CheckBox3 is checked.
        ' Label84 (57) and Label89 (60) are used only inside those blocks.
        Label82.Text = hormones.Lines(56)
        Label84.Text = hormones.Lines(57)
        Label85.Text = hormones.Lines(58)
        Label91.Text = hormones.Lines(59)
        Label89.Text = hormones.Lines(60)
        Label87.Text = hormones.Lines(61)
        Label97.Text = hormones.Lines(62)
        Label93.Text = hormones.Lines(63)
        Label111.Text = hormones.Lines(64)
        Label109.Text = hormones.Lines(65)
        Label107.Text = hormones.Lines(66)
        Label105.Text = hormones.Lines(67)
        Label101.Text = hormones.Lines(68)
        Label99.Text = hormones.Lines(69)
        Label95.Text = hormones.Lines(70)
        Label104.Text = hormones.Lines(71)

        ' The colour code for E_k sits at Lines(71 + k): E1 at 72, E10 at 81, E28 at 99. It is
        ' compared numerically, so a blank code line throws InvalidCastException. The values 0, 1
        ' and 2 give white, light pink and light green. Any other number keeps the back colour
        ' from the previous record.
        If hormones.Lines(72) = 0 Then
            ' Colours are assigned only inside a matching branch and are never reset first. A code
            ' of 5 on Lines(72) therefore leaves E1 light pink if the previous record left it
            ' pink.
            E1.BackColor = Color.White
        ElseIf hormones.Lines(72) = 1 Then
            E1.BackColor = Color.LightPink
        ElseIf hormones.Lines(72) = 2 Then
            E1.BackColor = Color.LightGreen
        End If

        ' E2's code is Lines(73), which is 71 + 2. Each E text and its colour code are 72 lines
        ' apart, so E2's text on Lines(1) and its code on Lines(73) must move together if either
        ' is shifted.
        If hormones.Lines(73) = 0 Then
            E2.BackColor = Color.White
        ElseIf hormones.Lines(73) = 1 Then
            E2.BackColor = Color.LightPink
        ElseIf hormones.Lines(73) = 2 Then
            E2.BackColor = Color.LightGreen
        End If
        If hormones.Lines(74) = 0 Then
            E3.BackColor = Color.White
        ElseIf hormones.Lines(74) = 1 Then
            E3.BackColor = Color.LightPink
        ElseIf hormones.Lines(74) = 2 Then
            E3.BackColor = Color.LightGreen
        End If
        If hormones.Lines(75) = 0 Then
            E4.BackColor = Color.White
        ElseIf hormones.Lines(75) = 1 Then
            E4.BackColor = Color.LightPink
        ElseIf hormones.Lines(75) = 2 Then
            E4.BackColor = Color.LightGreen
        End If
        If hormones.Lines(76) = 0 Then
            E5.BackColor = Color.White
        ElseIf hormones.Lines(76) = 1 Then
            E5.BackColor = Color.LightPink
        ElseIf hormones.Lines(76) = 2 Then
            E5.BackColor = Color.LightGreen
        End If
        If hormones.Lines(77) = 0 Then
            E6.BackColor = Color.White
        ElseIf hormones.Lines(77) = 1 Then
            E6.BackColor = Color.LightPink
        ElseIf hormones.Lines(77) = 2 Then
            E6.BackColor = Color.LightGreen
        End If
        If hormones.Lines(78) = 0 Then
            E7.BackColor = Color.White
        ElseIf hormones.Lines(78) = 1 Then
            E7.BackColor = Color.LightPink
        ElseIf hormones.Lines(78) = 2 Then
            E7.BackColor = Color.LightGreen
        End If
        If hormones.Lines(79) = 0 Then
            E8.BackColor = Color.White
        ElseIf hormones.Lines(79) = 1 Then
            E8.BackColor = Color.LightPink
        ElseIf hormones.Lines(79) = 2 Then
            E8.BackColor = Color.LightGreen
        End If
        If hormones.Lines(80) = 0 Then
            E9.BackColor = Color.White
        ElseIf hormones.Lines(80) = 1 Then
            E9.BackColor = Color.LightPink
        ElseIf hormones.Lines(80) = 2 Then
            E9.BackColor = Color.LightGreen
        End If

        ' E10's colour code is Lines(81), which is 71 + 10.
        If hormones.Lines(81) = 0 Then
            E10.BackColor = Color.White
        ElseIf hormones.Lines(81) = 1 Then
            E10.BackColor = Color.LightPink
        ElseIf hormones.Lines(81) = 2 Then
            E10.BackColor = Color.LightGreen
        End If
        If hormones.Lines(82) = 0 Then
            E11.BackColor = Color.White
        ElseIf hormones.Lines(82) = 1 Then
            E11.BackColor = Color.LightPink
        ElseIf hormones.Lines(82) = 2 Then
            E11.BackColor = Color.LightGreen
        End If
        If hormones.Lines(83) = 0 Then
            E12.BackColor = Color.White
        ElseIf hormones.Lines(83) = 1 Then
            E12.BackColor = Color.LightPink
        ElseIf hormones.Lines(83) = 2 Then
            E12.BackColor = Color.LightGreen
        End If
        If hormones.Lines(84) = 0 Then
            E13.BackColor = Color.White
        ElseIf hormones.Lines(84) = 1 Then
            E13.BackColor = Color.LightPink
        ElseIf hormones.Lines(84) = 2 Then
            E13.BackColor = Color.LightGreen
        End If
        If hormones.Lines(85) = 0 Then
            E14.BackColor = Color.White
        ElseIf hormones.Lines(85) = 1 Then
            E14.BackColor = Color.LightPink
        ElseIf hormones.Lines(85) = 2 Then
            E14.BackColor = Color.LightGreen
        End If
        If hormones.Lines(86) = 0 Then
            E15.BackColor = Color.White
        ElseIf hormones.Lines(86) = 1 Then
            E15.BackColor = Color.LightPink
        ElseIf hormones.Lines(86) = 2 Then
            E15.BackColor = Color.LightGreen
        End If
        If hormones.Lines(87) = 0 Then
            E16.BackColor = Color.White
        ElseIf hormones.Lines(87) = 1 Then
            E16.BackColor = Color.LightPink
        ElseIf hormones.Lines(87) = 2 Then
            E16.BackColor = Color.LightGreen
        End If
        If hormones.Lines(88) = 0 Then
            E17.BackColor = Color.White
        ElseIf hormones.Lines(88) = 1 Then
            E17.BackColor = Color.LightPink
        ElseIf hormones.Lines(88) = 2 Then
            E17.BackColor = Color.LightGreen
        End If
        If hormones.Lines(89) = 0 Then
            E18.BackColor = Color.White
        ElseIf hormones.Lines(89) = 1 Then
            E18.BackColor = Color.LightPink
        ElseIf hormones.Lines(89) = 2 Then
            E18.BackColor = Color.LightGreen
        End If

        ' E19's colour code is Lines(90), which is 71 + 19.
        If hormones.Lines(90) = 0 Then
            E19.BackColor = Color.White
        ElseIf hormones.Lines(90) = 1 Then
            E19.BackColor = Color.LightPink
        ElseIf hormones.Lines(90) = 2 Then
            E19.BackColor = Color.LightGreen
        End If
        If hormones.Lines(91) = 0 Then
            E20.BackColor = Color.White
        ElseIf hormones.Lines(91) = 1 Then
            E20.BackColor = Color.LightPink
        ElseIf hormones.Lines(91) = 2 Then
            E20.BackColor = Color.LightGreen
        End If
        If hormones.Lines(92) = 0 Then
            E21.BackColor = Color.White
        ElseIf hormones.Lines(92) = 1 Then
            E21.BackColor = Color.LightPink
        ElseIf hormones.Lines(92) = 2 Then
            E21.BackColor = Color.LightGreen
        End If
        If hormones.Lines(93) = 0 Then
            E22.BackColor = Color.White
        ElseIf hormones.Lines(93) = 1 Then
            E22.BackColor = Color.LightPink
        ElseIf hormones.Lines(93) = 2 Then
            E22.BackColor = Color.LightGreen
        End If
        If hormones.Lines(94) = 0 Then
            E23.BackColor = Color.White
        ElseIf hormones.Lines(94) = 1 Then
            E23.BackColor = Color.LightPink
        ElseIf hormones.Lines(94) = 2 Then
            E23.BackColor = Color.LightGreen
        End If
        If hormones.Lines(95) = 0 Then
            E24.BackColor = Color.White
        ElseIf hormones.Lines(95) = 1 Then
            E24.BackColor = Color.LightPink
        ElseIf hormones.Lines(95) = 2 Then
            E24.BackColor = Color.LightGreen
        End If
        If hormones.Lines(96) = 0 Then
            E25.BackColor = Color.White
        ElseIf hormones.Lines(96) = 1 Then
            E25.BackColor = Color.LightPink
        ElseIf hormones.Lines(96) = 2 Then
            E25.BackColor = Color.LightGreen
        End If
        If hormones.Lines(97) = 0 Then
            E26.BackColor = Color.White
        ElseIf hormones.Lines(97) = 1 Then
            E26.BackColor = Color.LightPink
        ElseIf hormones.Lines(97) = 2 Then
            E26.BackColor = Color.LightGreen
        End If
        If hormones.Lines(98) = 0 Then
            E27.BackColor = Color.White
        ElseIf hormones.Lines(98) = 1 Then
            E27.BackColor = Color.LightPink
        ElseIf hormones.Lines(98) = 2 Then
            E27.BackColor = Color.LightGreen
        End If
        ' E28's code on Lines(99) is the highest hormone index read. Anything after it in the
        ' hormone file is loaded into the box but unused.
        If hormones.Lines(99) = 0 Then
            E28.BackColor = Color.White
        ElseIf hormones.Lines(99) = 1 Then
            E28.BackColor = Color.LightPink
        ElseIf hormones.Lines(99) = 2 Then
            E28.BackColor = Color.LightGreen
        End If
        ' "N/A" and blank skip this block, so Label82 (hormone Lines(56)) must otherwise hold a
        ' number. Any other text makes CDec throw, which ends the handler before the labs, nurse
        ' and summary stores are read. CDec reads the text with the current culture's decimal
        ' separator.
        If Label82.Text <> "" And Label82.Text <> "N/A" Then
            ' The value goes through NumericUpDown3 on Form6's default instance, so that control's
            ' Minimum and Maximum bound what can be shown; a number outside them throws
            ' ArgumentOutOfRangeException here. The bands below compare that Decimal, not the
            ' label text. Unlike Label91 and Label97, Label82's text is left exactly as read from
            ' the file.
            Form6.NumericUpDown3.Value = CDec(Label82.Text)
            ' Green is the default, and each band below may overwrite it. The bounds do not
            ' overlap, so at most one applies. For example, 3.9 turns orange, 6.0 stays green and
            ' 9.2 turns maroon. Exactly 4.1 or 8.8 stay green because both tests are strict.
            Label82.ForeColor = Color.Green
            ' When Label82 is blank or "N/A", this whole block is skipped, and its ForeColor stays
            ' whatever the previous record left. An "N/A" can thus appear in orange or maroon.
            If Form6.NumericUpDown3.Value < 4.1 Then
                Label82.ForeColor = Color.Orange
            End If
            If Form6.NumericUpDown3.Value > 8.8 Then
                Label82.ForeColor = Color.Maroon
            End If

            ' Form6's NumericUpDown1 is updated only inside the Label82 branch. When Label82 reads
            ' "N/A", it keeps its earlier value even if Label84 (hormone Lines(57)) holds a
            ' number. Blank and "N/A" are both skipped here, and any other text must convert with
            ' CDec and fit Form6.NumericUpDown1's range.
            If Label84.Text <> "" And Label84.Text <> "N/A" Then
                ' Label84 is only pushed into Form6.NumericUpDown1. Its own text and colour are
                ' left as read, unlike Label89 below, which is rewritten.
                Form6.NumericUpDown1.Value = CDec(Label84.Text)
            End If

        End If
        ' Same rule as Label82: a blank or "N/A" Label91 (hormone Lines(59)) is skipped, and a
        ' value must fit Form6.NumericUpDown4's range. The colours run the other way from
        ' Label82's: below 4.1 is maroon and above 15.9 is orange. For example, 3.0 turns maroon,
        ' 10.0 stays green and 16.5 turns orange.
        If Label91.Text <> "" And Label91.Text <> "N/A" Then
            ' Form6 is used through its default instance. If none exists yet, referencing it
            ' creates one, so this load can construct that form without showing it.
            Form6.NumericUpDown4.Value = CDec(Label91.Text)
            ' When Label91 is blank or "N/A", this block is skipped and its ForeColor keeps the
            ' previous record's colour.
            Label91.ForeColor = Color.Green
            ' Exactly 4.1 and exactly 15.9 stay green, because both tests are strict.
            If Form6.NumericUpDown4.Value < 4.1 Then
                Label91.ForeColor = Color.Maroon
            End If
            If Form6.NumericUpDown4.Value > 15.9 Then
                Label91.ForeColor = Color.Orange
            End If
            ' The label is rewritten from the Decimal, so it shows the Decimal's own formatting
            ' rather than the stored text. For example, "07.0" comes back as "7.0". Code that
            ' compares Label91.Text with the file afterwards will see the rewritten form.
            If Label91.Text <> "" And Label91.Text <> "N/A" Then
                Label91.Text = Form6.NumericUpDown4.Value
            End If


            ' This runs only when Label91 is neither blank nor "N/A". Label89 (hormone Lines(60))
            ' goes through Form6.NumericUpDown2 the same way: blank or "N/A" stays on screen, and
            ' any other text comes back in the Decimal's formatting.
            If Label89.Text <> "" And Label89.Text <> "N/A" Then
                ' Label89 gets no colour bands, so this handler never changes its ForeColor.
                Form6.NumericUpDown2.Value = CDec(Label89.Text)
                Label89.Text = Form6.NumericUpDown2.Value
            End If

        End If
        ' CheckBox3 is not set by any of the loaded files, so whether Label97 is parsed depends on
        ' that checkbox's state when the button is pressed. When it is checked, a Label97 (hormone
        ' Lines(62)) other than "N/A" or blank must hold a number within Form6.NumericUpDown5's
        ' range.
        If CheckBox3.Checked = True And Label97.Text <> "" And Label97.Text <> "N/A" Then
            Form6.NumericUpDown5.Value = CDec(Label97.Text)
            ' When CheckBox3 is unchecked or Label97 is blank or "N/A", this block is skipped.
            ' Label97 then keeps the previous record's ForeColor and its file text unchanged.
            Label97.ForeColor = Color.Green

            ' Label97 bands: above 3 turns orange, below 1 turns maroon, and 1 to 3 inclusive
            ' stays green. For example, 0.8 turns maroon, 2.0 stays green and 3.4 turns orange. As
            ' with Label91, the label is then rewritten in the Decimal's own format.
            If Form6.NumericUpDown5.Value > 3 Then
                ' Exactly 3 and exactly 1 both stay green, because both tests are strict.
                Label97.ForeColor = Color.Orange
            End If
            If Form6.NumericUpDown5.Value < 1 Then
                Label97.ForeColor = Color.Maroon
            End If
            If Label97.Text <> "" And Label97.Text <> "N/A" Then
                Label97.Text = Form6.NumericUpDown5.Value
            End If
        End If


        ' The labs box is read line by line up to Lines(207) and is later reused for the summary
        ' file. Every index read from it must therefore come before that reload.
        labs.Text = ""
        ' The labs store uses the same RTF read and the same path key as the stores above.
        labs.LoadFile(DataFolder.Root & "IVF_labs\" & LCase(ListBox1.SelectedItem) & "\" & CN.Text)


        ' The date line is converted with the current culture's date format, so text written under
        ' another locale may not convert. Unconvertible text throws, and a date outside the
        ' picker's MinDate or MaxDate throws ArgumentOutOfRangeException.
        DateTimePicker2.Value = labs.Lines(0)
        ' Lines(1) to Lines(10) go to labels as text without conversion, so blank is accepted.
        Label226.Text = labs.Lines(1)
        Label236.Text = labs.Lines(2)

        Label802.Text = labs.Lines(3)
        Label750.Text = labs.Lines(4)
        Label804.Text = labs.Lines(5)
        Label803.Text = labs.Lines(6)
        Label806.Text = labs.Lines(7)
        Label808.Text = labs.Lines(8)
        Label812.Text = labs.Lines(9)
        Label810.Text = labs.Lines(10)

        ' Each numeric line is converted to Decimal on assignment. Blank or non-numeric text
        ' throws InvalidCastException. A value outside that control's Minimum or Maximum throws
        ' ArgumentOutOfRangeException. Either one stops the handler with the rest of the labs, the
        ' nurse store and the summary unread.
        NumericUpDown130.Value = labs.Lines(11)
        ' For example, if Lines(12) holds "n/a", NumericUpDown130 already shows the new value,
        ' while NumericUpDown129 and everything after it keep the previous record.
        NumericUpDown129.Value = labs.Lines(12)
        NumericUpDown132.Value = labs.Lines(13)
        NumericUpDown131.Value = labs.Lines(14)
        NumericUpDown133.Value = labs.Lines(15)
        NumericUpDown134.Value = labs.Lines(16)
        NumericUpDown135.Value = labs.Lines(17)
        NumericUpDown136.Value = labs.Lines(18)
        NumericUpDown139.Value = labs.Lines(19)
        NumericUpDown138.Value = labs.Lines(20)
        NumericUpDown137.Value = labs.Lines(21)
        NumericUpDown140.Value = labs.Lines(22)

        ' Checkbox lines are compared as text with "1", so blank or any other text simply unchecks
        ' the box. Unlike the numeric lines around them, they never throw.
        If labs.Lines(23) = "1" Then
            CheckBox6.Checked = True
        Else
            CheckBox6.Checked = False
        End If


        ' Lines(24) to Lines(34) fill eleven controls in file order. The control numbers do not
        ' follow that order, so the list itself is the mapping.
        NumericUpDown8.Value = labs.Lines(24)
        NumericUpDown9.Value = labs.Lines(25)
        NumericUpDown24.Value = labs.Lines(26)
        NumericUpDown28.Value = labs.Lines(27)
        NumericUpDown36.Value = labs.Lines(28)
        NumericUpDown32.Value = labs.Lines(29)
        NumericUpDown10.Value = labs.Lines(30)
        NumericUpDown15.Value = labs.Lines(31)
        NumericUpDown27.Value = labs.Lines(32)
        NumericUpDown35.Value = labs.Lines(33)
        NumericUpDown31.Value = labs.Lines(34)


        ' Lines(35) to Lines(39) run NumericUpDown165 down to NumericUpDown161. Lines(40) to
        ' Lines(44) then switch to 11, 14, 26, 34 and 30, a set of five like the 10, 15, 27, 35,
        ' 31 fed from Lines(30) to Lines(34).
        NumericUpDown165.Value = labs.Lines(35)
        NumericUpDown164.Value = labs.Lines(36)
        NumericUpDown163.Value = labs.Lines(37)
        NumericUpDown162.Value = labs.Lines(38)
        NumericUpDown161.Value = labs.Lines(39)
        NumericUpDown11.Value = labs.Lines(40)
        NumericUpDown14.Value = labs.Lines(41)
        NumericUpDown26.Value = labs.Lines(42)
        NumericUpDown34.Value = labs.Lines(43)
        NumericUpDown30.Value = labs.Lines(44)
        ' From Lines(45) to Lines(64), NumericUpDown(160 − (n − 45)) takes Lines(n) with no break.
        ' Lines(50) goes to NumericUpDown155, and Lines(64) goes to NumericUpDown141.
        NumericUpDown160.Value = labs.Lines(45)
        NumericUpDown159.Value = labs.Lines(46)
        NumericUpDown158.Value = labs.Lines(47)
        NumericUpDown157.Value = labs.Lines(48)
        NumericUpDown156.Value = labs.Lines(49)

        NumericUpDown155.Value = labs.Lines(50)
        NumericUpDown154.Value = labs.Lines(51)
        NumericUpDown153.Value = labs.Lines(52)
        NumericUpDown152.Value = labs.Lines(53)
        NumericUpDown151.Value = labs.Lines(54)
        NumericUpDown150.Value = labs.Lines(55)
        NumericUpDown149.Value = labs.Lines(56)
        NumericUpDown148.Value = labs.Lines(57)
        NumericUpDown147.Value = labs.Lines(58)
        NumericUpDown146.Value = labs.Lines(59)
        NumericUpDown145.Value = labs.Lines(60)
        NumericUpDown144.Value = labs.Lines(61)
        NumericUpDown143.Value = labs.Lines(62)
        NumericUpDown142.Value = labs.Lines(63)
        NumericUpDown141.Value = labs.Lines(64)

        ' Lines(65) to Lines(69) go to 12, 13, 25, 33 and 29, the third set of five after
        ' 10/15/27/35/31 and 11/14/26/34/30. Lines(70) to Lines(74) then take 197, 196, 194, 192
        ' and 190.
        NumericUpDown12.Value = labs.Lines(65)
        NumericUpDown13.Value = labs.Lines(66)
        NumericUpDown25.Value = labs.Lines(67)
        NumericUpDown33.Value = labs.Lines(68)
        NumericUpDown29.Value = labs.Lines(69)
        NumericUpDown197.Value = labs.Lines(70)
        NumericUpDown196.Value = labs.Lines(71)
        NumericUpDown194.Value = labs.Lines(72)
        NumericUpDown192.Value = labs.Lines(73)
        NumericUpDown190.Value = labs.Lines(74)
        ' Lines(75) to Lines(78) fill 117 down to 114, and Lines(79) to Lines(82) fill 121 down to
        ' 118. The higher four controls come second in the file.
        NumericUpDown117.Value = labs.Lines(75)
        NumericUpDown116.Value = labs.Lines(76)
        NumericUpDown115.Value = labs.Lines(77)
        NumericUpDown114.Value = labs.Lines(78)
        NumericUpDown121.Value = labs.Lines(79)
        NumericUpDown120.Value = labs.Lines(80)
        NumericUpDown119.Value = labs.Lines(81)
        NumericUpDown118.Value = labs.Lines(82)
        ' Lines(83) to Lines(85) take 184 down to 182. Lines(86) takes NumericUpDown122 alone, and
        ' Lines(87) to Lines(90) take 188 down to 185.
        NumericUpDown184.Value = labs.Lines(83)
        NumericUpDown183.Value = labs.Lines(84)
        NumericUpDown182.Value = labs.Lines(85)
        NumericUpDown122.Value = labs.Lines(86)
        NumericUpDown188.Value = labs.Lines(87)

        NumericUpDown187.Value = labs.Lines(88)
        NumericUpDown186.Value = labs.Lines(89)
        NumericUpDown185.Value = labs.Lines(90)
        ' Lines(91) to Lines(94) take the odd controls 195, 193, 191 and 189. They pair with the
        ' even 196, 194, 192 and 190 filled from Lines(71) to Lines(74).
        NumericUpDown195.Value = labs.Lines(91)
        NumericUpDown193.Value = labs.Lines(92)
        NumericUpDown191.Value = labs.Lines(93)
        NumericUpDown189.Value = labs.Lines(94)
        ' Lines(95) to Lines(99) take 65, 62, 58, 54 and 50. Lines(116) to Lines(119) later take
        ' 61, 57, 53 and 49, one below each of the last four.
        NumericUpDown65.Value = labs.Lines(95)
        NumericUpDown62.Value = labs.Lines(96)
        NumericUpDown58.Value = labs.Lines(97)
        NumericUpDown54.Value = labs.Lines(98)
        NumericUpDown50.Value = labs.Lines(99)

        ' Lines(100) to Lines(115) count down with no gaps: NumericUpDown(181 − (n − 100)) takes
        ' Lines(n). Lines(108) therefore goes to NumericUpDown173, and Lines(115) goes to
        ' NumericUpDown166.
        NumericUpDown181.Value = labs.Lines(100)
        NumericUpDown180.Value = labs.Lines(101)
        NumericUpDown179.Value = labs.Lines(102)
        NumericUpDown178.Value = labs.Lines(103)
        NumericUpDown177.Value = labs.Lines(104)
        NumericUpDown176.Value = labs.Lines(105)
        NumericUpDown175.Value = labs.Lines(106)
        NumericUpDown174.Value = labs.Lines(107)
        NumericUpDown173.Value = labs.Lines(108)
        NumericUpDown172.Value = labs.Lines(109)
        NumericUpDown171.Value = labs.Lines(110)

        NumericUpDown170.Value = labs.Lines(111)
        NumericUpDown169.Value = labs.Lines(112)
        NumericUpDown168.Value = labs.Lines(113)
        NumericUpDown167.Value = labs.Lines(114)
        NumericUpDown166.Value = labs.Lines(115)
        ' Lines(120) to Lines(123) step down by two: 44, 42, 40 and 38.
        NumericUpDown61.Value = labs.Lines(116)
        NumericUpDown57.Value = labs.Lines(117)
        NumericUpDown53.Value = labs.Lines(118)
        NumericUpDown49.Value = labs.Lines(119)
        NumericUpDown44.Value = labs.Lines(120)
        NumericUpDown42.Value = labs.Lines(121)
        NumericUpDown40.Value = labs.Lines(122)
        NumericUpDown38.Value = labs.Lines(123)

        ' Lines(124) to Lines(129) take 23, 21 and 19, then 128, 126 and 124, two descending runs
        ' with a step of two. Lines(129) is the last numeric line before the checkbox run.
        NumericUpDown23.Value = labs.Lines(124)
        NumericUpDown21.Value = labs.Lines(125)
        NumericUpDown19.Value = labs.Lines(126)
        NumericUpDown128.Value = labs.Lines(127)
        NumericUpDown126.Value = labs.Lines(128)
        NumericUpDown124.Value = labs.Lines(129)
        ' Lines(130) to Lines(137) set CheckBox13 to CheckBox20 in ascending order, each on an
        ' exact "1".
        If labs.Lines(130) = "1" Then
            CheckBox13.Checked = True
        Else
            CheckBox13.Checked = False
        End If

        If labs.Lines(131) = "1" Then
            CheckBox14.Checked = True
        Else
            CheckBox14.Checked = False
        End If

        If labs.Lines(132) = "1" Then
            CheckBox15.Checked = True
        Else
            CheckBox15.Checked = False
        End If

        If labs.Lines(133) = "1" Then
            CheckBox16.Checked = True
        Else
            CheckBox16.Checked = False
        End If

        If labs.Lines(134) = "1" Then
            CheckBox17.Checked = True
        Else
            CheckBox17.Checked = False
        End If

        If labs.Lines(135) = "1" Then
            CheckBox18.Checked = True
        Else
            CheckBox18.Checked = False
        End If

        If labs.Lines(136) = "1" Then
            CheckBox19.Checked = True
        Else
            CheckBox19.Checked = False
        End If

        If labs.Lines(137) = "1" Then
            CheckBox20.Checked = True
        Else
            CheckBox20.Checked = False
        End If

        ' From Lines(138) the labs file repeats an eight-line pattern of five numeric values
        ' followed by three checkboxes. Block n (counting from 0) starts at 138 + 8n, so blocks
        ' start at 138, 146, 154, 162, 170, 178, 186 and 194. For example, the fourth block covers
        ' 162–169, with its checkboxes at 167–169.
        NumericUpDown237.Value = labs.Lines(138)
        ' The first block, 138–145, uses NumericUpDown237, 234, 231, 228 and 225, a stride of
        ' three. The blocks at 154 and 194 use the same stride from 236 and 235, so the three
        ' blocks interleave across 223 to 237.
        NumericUpDown234.Value = labs.Lines(139)
        NumericUpDown231.Value = labs.Lines(140)
        NumericUpDown228.Value = labs.Lines(141)
        NumericUpDown225.Value = labs.Lines(142)
        If labs.Lines(143) = "1" Then
            CheckBox21.Checked = True
        Else
            CheckBox21.Checked = False
        End If
        If labs.Lines(144) = "1" Then
            CheckBox22.Checked = True
        Else
            CheckBox22.Checked = False
        End If
        If labs.Lines(145) = "1" Then
            CheckBox23.Checked = True
        Else
            CheckBox23.Checked = False
        End If
        ' In this block and those after it, the checkbox numbers count down (26, 25, 24), while
        ' the first block counts up (21, 22, 23). The file order, not the control number, decides
        ' which line sets which box.
        NumericUpDown202.Value = labs.Lines(146)
        ' The block at 146 uses five consecutive controls, 202 down to 198. The blocks at 162,
        ' 170, 178 and 186 do the same from 207, 212, 217 and 222, each five above the one before.
        NumericUpDown201.Value = labs.Lines(147)
        NumericUpDown200.Value = labs.Lines(148)
        NumericUpDown199.Value = labs.Lines(149)
        NumericUpDown198.Value = labs.Lines(150)
        If labs.Lines(151) = "1" Then
            CheckBox26.Checked = True
        Else
            CheckBox26.Checked = False
        End If
        If labs.Lines(152) = "1" Then
            CheckBox25.Checked = True
        Else
            CheckBox25.Checked = False
        End If
        If labs.Lines(153) = "1" Then
            CheckBox24.Checked = True
        Else
            CheckBox24.Checked = False
        End If
        ' The third block, 154–161, uses stride-three controls from 236, then CheckBox32, 31 and
        ' 30 on Lines(159) to Lines(161).
        NumericUpDown236.Value = labs.Lines(154)
        NumericUpDown233.Value = labs.Lines(155)
        NumericUpDown230.Value = labs.Lines(156)
        NumericUpDown227.Value = labs.Lines(157)
        NumericUpDown224.Value = labs.Lines(158)
        If labs.Lines(159) = "1" Then
            CheckBox32.Checked = True
        Else
            CheckBox32.Checked = False
        End If
        If labs.Lines(160) = "1" Then
            CheckBox31.Checked = True
        Else
            CheckBox31.Checked = False
        End If
        If labs.Lines(161) = "1" Then
            CheckBox30.Checked = True
        Else
            CheckBox30.Checked = False
        End If
        ' The fourth block starts at 138 + 8*3 = 162 and uses controls 207 down to 203. Its
        ' checkboxes, 29 to 27, continue just below the third block's 32 to 30.
        NumericUpDown207.Value = labs.Lines(162)
        NumericUpDown206.Value = labs.Lines(163)
        NumericUpDown205.Value = labs.Lines(164)
        NumericUpDown204.Value = labs.Lines(165)
        NumericUpDown203.Value = labs.Lines(166)
        If labs.Lines(167) = "1" Then
            CheckBox29.Checked = True
        Else
            CheckBox29.Checked = False
        End If
        If labs.Lines(168) = "1" Then
            CheckBox28.Checked = True
        Else
            CheckBox28.Checked = False
        End If
        If labs.Lines(169) = "1" Then
            CheckBox27.Checked = True
        Else
            CheckBox27.Checked = False
        End If
        ' The fifth block starts at 138 + 8*4 = 170, with controls 212 down to 208 and CheckBox38,
        ' 37 and 36.
        NumericUpDown212.Value = labs.Lines(170)
        NumericUpDown211.Value = labs.Lines(171)
        NumericUpDown210.Value = labs.Lines(172)
        NumericUpDown209.Value = labs.Lines(173)
        NumericUpDown208.Value = labs.Lines(174)
        If labs.Lines(175) = "1" Then
            CheckBox38.Checked = True
        Else
            CheckBox38.Checked = False
        End If
        If labs.Lines(176) = "1" Then
            CheckBox37.Checked = True
        Else
            CheckBox37.Checked = False
        End If
        If labs.Lines(177) = "1" Then
            CheckBox36.Checked = True
        Else
            CheckBox36.Checked = False
        End If
        ' The sixth block starts at 178, with controls 217 down to 213 and CheckBox35, 34 and 33.
        ' Across pairs of blocks the checkbox runs start at 32/29, 38/35 and 44/41, so each second
        ' block sits three below its partner.
        NumericUpDown217.Value = labs.Lines(178)
        NumericUpDown216.Value = labs.Lines(179)
        NumericUpDown215.Value = labs.Lines(180)
        NumericUpDown214.Value = labs.Lines(181)
        NumericUpDown213.Value = labs.Lines(182)
        If labs.Lines(183) = "1" Then
            CheckBox35.Checked = True
        Else
            CheckBox35.Checked = False
        End If
        If labs.Lines(184) = "1" Then
            CheckBox34.Checked = True
        Else
            CheckBox34.Checked = False
        End If
        If labs.Lines(185) = "1" Then
            CheckBox33.Checked = True
        Else
            CheckBox33.Checked = False
        End If
        ' The seventh block starts at 138 + 8*6 = 186.
        NumericUpDown222.Value = labs.Lines(186)
        NumericUpDown221.Value = labs.Lines(187)
        NumericUpDown220.Value = labs.Lines(188)
        NumericUpDown219.Value = labs.Lines(189)
        NumericUpDown218.Value = labs.Lines(190)
        If labs.Lines(191) = "1" Then
            CheckBox44.Checked = True
        Else
            CheckBox44.Checked = False
        End If
        If labs.Lines(192) = "1" Then
            CheckBox43.Checked = True
        Else
            CheckBox43.Checked = False
        End If
        If labs.Lines(193) = "1" Then
            CheckBox42.Checked = True
        Else
            CheckBox42.Checked = False
        End If
        ' The eighth and last block starts at 138 + 8*7 = 194 and ends at Lines(201).
        NumericUpDown235.Value = labs.Lines(194)
        NumericUpDown232.Value = labs.Lines(195)
        NumericUpDown229.Value = labs.Lines(196)
        NumericUpDown226.Value = labs.Lines(197)
        NumericUpDown223.Value = labs.Lines(198)
        If labs.Lines(199) = "1" Then
            CheckBox41.Checked = True
        Else
            CheckBox41.Checked = False
        End If
        If labs.Lines(200) = "1" Then
            CheckBox40.Checked = True
        Else
            CheckBox40.Checked = False
        End If
        If labs.Lines(201) = "1" Then
            CheckBox39.Checked = True
        Else
            CheckBox39.Checked = False
        End If
        ' Lines(202) is a single checkbox that follows the last eight-line block (194–201).
        If labs.Lines(202) = "1" Then
            CheckBox45.Checked = True
        Else
            CheckBox45.Checked = False
        End If
        ' Lines(203) to Lines(206) each fill a whole text box from one line. Notes saved with a
        ' line break would split across lines and shift every later field, including the
        ' CheckBox46 line.
        RichTextBox30.Text = labs.Lines(203)
        RichTextBox32.Text = labs.Lines(204)
        RichTextBox33.Text = labs.Lines(205)
        RichTextBox34.Text = labs.Lines(206)

        ' Lines(207) is the last line read from the labs file, so that file needs at least 208
        ' lines.
        If labs.Lines(207) = "1" Then
            CheckBox46.Checked = True
        Else
            CheckBox46.Checked = False
        End If

        ' The nurse box is loaded only after the labs file has been fully read. A short or
        ' unconvertible labs file stops the handler before this point, leaving the nurse box with
        ' the previous record's text.
        nurse.Text = ""
        ' The selected item names the cycle folder, as for the other stores. An item of "Cycle2"
        ' loads from C:\IVF_nurse\cycle2\ followed by CN.Text.
        nurse.LoadFile(DataFolder.Root & "IVF_nurse\" & LCase(ListBox1.SelectedItem) & "\" & CN.Text)
        ' The nurse box is never read by line index, so a nurse file of any length loads without
        ' an index failure. LoadFile itself is the only point here that can stop the handler.
        KeepOneClosingLineBreak(nurse)


        ' The sums store has no existence check. A missing sums file throws here, and the summary
        ' below is never loaded.
        sums.Text = ""
        sums.LoadFile(DataFolder.Root & "IVF_sums\" & LCase(ListBox1.SelectedItem) & "\" & CN.Text)

        ' RichTextBox28 takes only the first line. Text saved there with a line break would move
        ' every later sums field down one line.
        RichTextBox28.Text = sums.Lines(0)
        ' Lines(1) and Lines(4) are converted to dates with the current culture, the same rule as
        ' DateTimePicker2 in the labs section. Lines(2) and Lines(3) are converted to Decimal and
        ' must fit their controls' ranges.
        DateTimePicker3.Value = sums.Lines(1)
        NumericUpDown17.Value = sums.Lines(2)
        NumericUpDown16.Value = sums.Lines(3)
        DateTimePicker4.Value = sums.Lines(4)
        ComboBox1.Text = sums.Lines(5)
        ' Lines(6) is the last sums line read, so the sums file needs at least seven lines.
        ComboBox2.Text = sums.Lines(6)

        ' The sums box is emptied right after its seven lines are copied out. The controls keep
        ' their new values, but the box no longer holds the sums file.
        sums.Text = ""

        ' The summary store uses the bare selected item, like the first five stores, with no
        ' "cycle" prefix. It is loaded into the labs box, which already held the labs file. Only
        ' Button19 writes it, so a cycle saved without a letter ends here quietly.
        Dim summary As String = DataFolder.Root & "IVF_summary\" & LCase(ListBox1.SelectedItem) & "\" & CN.Text
        ' This is the only store guarded by File.Exists. When the summary file is missing, labs
        ' keeps the labs file just read. When it exists, its text replaces that content, which is
        ' why every labs line is read before this point.
        If System.IO.File.Exists(summary) Then labs.LoadFile(summary)

    End Sub
End Class
