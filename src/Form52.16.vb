Partial Public Class Form52
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reloads the saved protocol and medication state for the current cycle and CN on every tick,
    ''' then lets the cycle selector go one step further. Whatever is on screen is replaced by the
    ''' file contents on the next tick, so edits to these controls last only until then. If any step
    ''' throws, the remaining controls keep their old state for that tick, and the cycle.Maximum
    ''' update at the end is skipped too.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        ' The protocol file is checked first. Example path: with cycle at 3 the folder is
        ' C:\IVF_protocols\cycle3\ and the file name is CN.Text as typed. When this file is absent
        ' the protocol controls, markers and doses are cleared.
        If System.IO.File.Exists(DataFolder.Root & "IVF_protocols\cycle" & cycle.Value & "\" & CN.Text) Then
            ' The box is emptied before LoadFile so that, for this tick, it holds no text from a
            ' different cycle or CN while the new file is read. The same RichTextBox is both the
            ' on-screen copy of the protocol file and the buffer that every Lines lookup below
            ' parses. The check states therefore follow what the box holds after loading, not
            ' anything the user typed into it.
            protocols.Text = ""
            ' LoadFile with only a path expects RTF content, and a plain-text file raises an
            ' exception here. Lines then splits the loaded text, and the protocol section below
            ' reads indexes 0 to 23, so the file needs at least 24 lines or the indexing throws.
            protocols.LoadFile(DataFolder.Root & "IVF_protocols\cycle" & cycle.Value & "\" & CN.Text)
            ' Each protocol line is an exact string compare, so only "1" with nothing around it
            ' checks a control; "1 " or "true" count as unchecked. Checking a RadioButton unchecks
            ' the others in the same container, so when several lines for one group hold "1", the
            ' last assignment in this sequence decides which stays on. Setting Checked to False
            ' never selects another button.
            If protocols.Lines(0) = "1" Then
                ' Assigning Checked raises CheckedChanged only when the value actually changes, so
                ' a write that gives a button the state it already has does not trigger its
                ' handlers. Index 0 maps to RadioButton12, the highest-numbered of the first six
                ' buttons, and the order then runs downward. The mapping is fixed by position in
                ' the file, not by control number.
                RadioButton12.Checked = True
            Else
                ' Every value other than exactly "1" lands here, including an empty line and "0",
                ' so a blank line in the file unchecks the button instead of leaving it alone. A
                ' short file behaves differently. With 10 lines, for example, indexes 0 to 9 are
                ' applied and the read of index 10 throws, so RadioButton13 and every control
                ' after it keep their previous state.
                RadioButton12.Checked = False
            End If
            If protocols.Lines(1) = "1" Then
                RadioButton11.Checked = True
            Else
                RadioButton11.Checked = False
            End If
            If protocols.Lines(2) = "1" Then
                ' Index 2 drives RadioButton10. As in the lines above, an exact "1" is needed, so
                ' "01" or "1.0" count as unchecked here. The medication statuses further down
                ' accept such forms because they are compared as numbers.
                RadioButton10.Checked = True
            Else
                RadioButton10.Checked = False
            End If
            If protocols.Lines(3) = "1" Then
                ' Index 3 is RadioButton9, and index 4, next, is RadioButton13. By control number
                ' the first six indexes therefore run 12, 11, 10, 9, 13, 14. Reordering these
                ' blocks, not renaming controls, is what changes which file line drives which
                ' button.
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
                ' Index 5 ends the first pass over the six buttons. Indexes 6 to 11 rewrite
                ' whatever these six lines set before the tick ends, yet all six lines must still
                ' be present in the file. Removing any one of them would shift every later index
                ' down by one and misalign the rest of the protocol layout.
                RadioButton14.Checked = True
            Else
                RadioButton14.Checked = False
            End If
            ' Indexes 6 to 11 assign to the same six radio buttons as indexes 0 to 5 and run after
            ' them, so their values are the ones left on screen.
            If protocols.Lines(6) = "1" Then
                RadioButton12.Checked = True
            Else
                RadioButton12.Checked = False
            End If
            If protocols.Lines(7) = "1" Then
                ' Index 7 pairs with index 1 for RadioButton11. In general, each index n from 6 to
                ' 11 drives the same button as index n minus 6, so index 8 matches index 2, index
                ' 9 matches index 3, and so on up to index 11 matching index 5.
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
                ' Index 10 is the second write to RadioButton13; its first write came from index
                ' 4. A file cut off right after index 9 throws here, before RadioButton13 gets its
                ' second value.
                RadioButton13.Checked = True
            Else
                RadioButton13.Checked = False
            End If
            If protocols.Lines(11) = "1" Then
                ' After index 11, each of the first six buttons has been written exactly twice on
                ' this tick, and this method does not assign them again. Only a True written below
                ' to a button in the same container can still change them, by automatically
                ' unchecking them.
                RadioButton14.Checked = True
            Else
                RadioButton14.Checked = False
            End If
            ' Indexes 12 to 21 each drive a different radio button. The assignment order matters
            ' only among buttons that share a container.
            If protocols.Lines(12) = "1" Then
                RadioButton19.Checked = True
            Else
                RadioButton19.Checked = False
            End If
            If protocols.Lines(13) = "1" Then
                ' RadioButton18 is driven by index 13. The control numbers again run downward, 19
                ' through 15 for indexes 12 to 16, and then jump up to RadioButton20 at index 17.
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
                ' Index 15 drives RadioButton16, and index 16, next, drives RadioButton15.
                ' Swapping two of these blocks would silently exchange which saved line each
                ' button shows.
                RadioButton16.Checked = True
            Else
                RadioButton16.Checked = False
            End If
            If protocols.Lines(16) = "1" Then
                RadioButton15.Checked = True
            Else
                RadioButton15.Checked = False
            End If
            If protocols.Lines(17) = "1" Then
                ' Index 17 is RadioButton20, the only button in this run numbered above 19. A
                ' radio button added to the form needs both an index here and an entry in the
                ' ClearProtocolDisplay array. Without both, loading and clearing disagree about
                ' it: the button would either never reflect the file or stay checked after a
                ' clear.
                RadioButton20.Checked = True
            Else
                RadioButton20.Checked = False
            End If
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
                ' Index 20 drives RadioButton3, which comes before RadioButton4 at index 21 even
                ' though RadioButton5 precedes both at index 19.
                RadioButton3.Checked = True
            Else
                RadioButton3.Checked = False
            End If
            If protocols.Lines(21) = "1" Then
                ' Index 21 is the last radio-button line. Indexes 0 to 21 make 22 assignments over
                ' 16 distinct buttons, because the first six buttons are written twice. The same
                ' 16 appear in ClearProtocolDisplay.
                RadioButton4.Checked = True
            Else
                RadioButton4.Checked = False
            End If
            ' The two check boxes sit at indexes 22 and 23 and are independent, so checking one
            ' does not affect the other.
            If protocols.Lines(22) = "1" Then
                CheckBox5.Checked = True
            Else
                CheckBox5.Checked = False
            End If
            If protocols.Lines(23) = "1" Then
                ' Index 23 is the highest protocol line this method reads. Lines after it are
                ' ignored, so content appended to the end of the file changes nothing on screen.
                CheckBox4.Checked = True
            Else
                CheckBox4.Checked = False
            End If

            ' The medication file has the same cycle folder number and file name as the protocol
            ' file but lives under C:\IVF_meds. When it is absent the markers and doses are cleared.
            If System.IO.File.Exists(DataFolder.Root & "IVF_meds\cycle" & cycle.Value & "\" & CN.Text) Then
            ' This check sits inside the protocol branch, so the medication file is read only when
            ' the protocol file also exists. If the medication file is present but the protocol
            ' file is not, the outer Else clears the markers anyway. A protocol file shorter than
            ' 24 lines also stops the tick before this point, which leaves the markers from the
            ' last complete tick on screen.
            Medications.Text = ""
            ' The layout is five groups (GA, GAN, HMG, FSH, HCG) of 28 markers. Each marker takes
            ' two lines: a status, then its dose text. Group g (0-based) starts at index 56*g, and
            ' marker d (1-based) within it has its status at 56*g + 2*(d-1) and its dose at that
            ' plus one. For example, HMG7 is group 2, so its status is at 112 + 12 = 124 and its
            ' dose is at 125. The file needs at least 280 lines (5 * 28 * 2), or the indexing
            ' throws partway through.
            Medications.LoadFile(DataFolder.Root & "IVF_meds\cycle" & cycle.Value & "\" & CN.Text)
            ' Comparing the line text with an Integer converts the text to a number, which only
            ' compiles with Option Strict Off. "0", " 0" and "0.0" all match 0. Text that is not
            ' numeric throws InvalidCastException. A status other than 0, 1 or 2 matches no
            ' branch, so the marker keeps the Tag and Image it already had.
            If Medications.Lines(0) = 0 Then
                ' Tag holds the colour name next to the image so the state can be read back as
                ' text without comparing bitmaps. Any change to one of them has to be made to the
                ' other as well.
                GA1.Tag = "gray"
                ' The shared gray, red and green controls supply the images. Every marker is
                ' assigned the same Image instance, not a copy.
                GA1.Image = gray.Image
            ElseIf Medications.Lines(0) = 1 Then
                ' Each ElseIf reads Medications.Lines again. The Lines property builds a new array
                ' from the box text on every access, so a status of 2 is split and converted three
                ' times. The three reads agree because nothing between them changes the text.
                GA1.Tag = "red"
                ' The marker receives a reference to the image held by red, not its own bitmap. If
                ' red.Image is later replaced with another picture, markers already set keep
                ' showing the old one until a tick reassigns them.
                GA1.Image = red.Image
            ElseIf Medications.Lines(0) = 2 Then
                GA1.Tag = "green"
                ' A status line reading "02" converts to 2 and takes this branch, because the
                ' match is numeric rather than textual. This is unlike the protocol lines above,
                ' which need exactly "1".
                GA1.Image = green.Image
            End If
            ' Dose text is copied as-is with no conversion, so any text, including spaces, appears
            ' in the label unchanged.
            GAD1.Text = Medications.Lines(1)
            ' GA2 is marker 2 of group 0, so its status is at 0 + 2 × (2 − 1) = 2 and its dose at
            ' 3. GAD1 was assigned just before this comparison. If this status is not numeric and
            ' throws, GAD1 already shows the new dose while GA2 and everything after it stay as
            ' they were.
            If Medications.Lines(2) = 0 Then
                GA2.Tag = "gray"
                ' A status of 0 gives Tag "gray" and the shared gray image. ClearMedicationDisplay
                ' assigns these same two values, so a cleared marker and a marker saved as 0 look
                ' and read the same.
                GA2.Image = gray.Image
            ElseIf Medications.Lines(2) = 1 Then
                GA2.Tag = "red"
                GA2.Image = red.Image
            ElseIf Medications.Lines(2) = 2 Then
                GA2.Tag = "green"
                GA2.Image = green.Image
            End If
            GAD2.Text = Medications.Lines(3)
            ' An empty status line is not numeric either, so a marker saved with no status at all
            ' throws here rather than falling back to gray.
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
            ' GA4 uses index 2 × 3 = 6 for its status and index 7 for its dose.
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
            ' GA6 reads index 10 for its status and index 11 for its dose: 2 × (6 − 1) = 10 within
            ' group 0.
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
            ' A status line with a leading space, such as " 1", still converts to 1 and selects
            ' red here. The matching protocol comparison would not treat that same text as
            ' checked.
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
            ' GA8 reads its status at 2 × 7 = 14 and its dose at 15.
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
            ' GA10 is marker 10 of group 0, so its status is at 2 × 9 = 18 and its dose at 19.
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
            ' GA14 sits halfway through group 0, with its status at 26 and its dose at 27.
            ' Fourteen markers, 28 lines, remain before GAN1 at index 56.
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
            ' GA18 reads its status at 2 × 17 = 34 and its dose at 35.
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
            ' GA20 reads its status at 2 × 19 = 38 and its dose at 39.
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
            ' GA25 reads its status at 2 × 24 = 48 and its dose at 49.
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
            ' GA27 reads its status at 52 and its dose at 53, the second-to-last pair of the first
            ' group.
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
            ' GA28 uses indexes 54 and 55, the last pair of the first group. Adding or removing a
            ' marker anywhere shifts every later index by two and must be matched in the file
            ' layout.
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
            ' GAN group, base index 56: GAN1 status at 56 and dose at 57, up to GAN28 at 110 and
            ' 111.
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
            ' GAND1 is the dose label for GAN1. Dose-label names put D after the whole group
            ' prefix: GA plus D for the first group, GAN plus D for this one.
            ' ClearMedicationDisplay rebuilds names with the same pattern.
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
            If Medications.Lines(68) = 0 Then
                ' GAN7 is marker 7 of group 1, so its status is at 56 × 1 + 2 × 6 = 68 and its
                ' dose at 69.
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
                ' GAN10 reads its status at 56 + 2 × 9 = 74 and its dose at 75.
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
                ' GAN13 reads its status at 56 + 24 = 80 and its dose at 81.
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
                ' GAN17 reads its status at 56 + 32 = 88 and its dose at 89.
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
                ' GAN21 reads its status at 56 + 40 = 96 and its dose at 97.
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
                ' GAN27 reads its status at 56 + 52 = 108 and its dose at 109.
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
            ' GAN28 uses indexes 110 and 111, which ends the second group just before HMG starts
            ' at 112.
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

            ' HMG group, base index 112: HMG1 status at 112 and dose at 113, up to HMG28 at 166
            ' and 167.
            If Medications.Lines(112) = 0 Then
                ' A file of exactly 112 lines ends after GAND28, so the read of index 112 just
                ' above throws. In that case the GA and GAN markers have refreshed, and every HMG,
                ' FSH and HCG marker keeps its previous state.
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
                ' HMG8 is group 2, marker 8, so its status is at 112 + 2 × 7 = 126 and its dose at
                ' 127.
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
            ' HMG12 reads its status at 112 + 22 = 134 and its dose at 135.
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
            ' HMG18 reads its status at 112 + 34 = 146 and its dose at 147.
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
            ' HMG23 reads its status at 112 + 44 = 156 and its dose at 157.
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
            ' HMG28 uses indexes 166 and 167, the last pair before the FSH group at 168.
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

            ' FSH group, base index 168: FSH1 status at 168 and dose at 169, up to FSH28 at 222
            ' and 223.
            If Medications.Lines(168) = 0 Then
                ' A file cut off at 200 lines refreshes FSH1 to FSH16, whose last dose is index
                ' 199. The status read for FSH17 at index 200 then throws.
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
            If Medications.Lines(180) = 0 Then
                ' FSH7 reads its status at 168 + 12 = 180 and its dose at 181.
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
            ' FSH12 reads its status at 168 + 22 = 190 and its dose at 191.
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
            ' FSH18 reads its status at 168 + 34 = 202 and its dose at 203.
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
            ' FSH24 reads its status at 168 + 46 = 214 and its dose at 215.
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
            ' FSH28 uses indexes 222 and 223, the last pair before the HCG group at 224.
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

            ' HCG group, base index 224: HCG1 status at 224 and dose at 225, up to HCG28 at 278
            ' and 279.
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
            ' HCG7 reads its status at 224 + 12 = 236 and its dose at 237.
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
            ' HCG12 reads its status at 224 + 22 = 246 and its dose at 247.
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
            ' HCG17 reads its status at 224 + 32 = 256 and its dose at 257.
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
            ' HCG23 reads its status at 224 + 44 = 268 and its dose at 269.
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
            If Medications.Lines(278) = 0 Then
                ' HCG28 is the final marker, with its status at 224 + 2 × 27 = 278.
                HCG28.Tag = "gray"
                HCG28.Image = gray.Image
            ElseIf Medications.Lines(278) = 1 Then
                HCG28.Tag = "red"
                HCG28.Image = red.Image
            ElseIf Medications.Lines(278) = 2 Then
                HCG28.Tag = "green"
                HCG28.Image = green.Image
            End If
            ' Index 279 is the highest one read from the medication file. Any lines after it are
            ' ignored.
            HCGD28.Text = Medications.Lines(279)
            Else
                ' This branch is reached only when the protocol file loaded fully. The protocol
                ' controls keep the values just read, and only the markers and dose labels are
                ' reset.
                ClearMedicationDisplay()
            End If
        Else
            ' This also runs when CN is empty: the path then ends in a folder separator and names
            ' a directory, and File.Exists returns False for a directory.
            ClearProtocolDisplay()
            ' The medication display is cleared here even if a medication file exists for this
            ' cycle and CN, because that file is only looked at inside the protocol branch.
            ClearMedicationDisplay()
        End If

        ' This runs on every tick, whether or not the protocol file was found. The upper limit
        ' always tracks the current value, so the selector can move forward one cycle at a time.
        ' For example, a value of 3 gives a maximum of 4. Lowering the value to 2 drops the
        ' maximum to 3 on the next tick. Because the new maximum is always at least the current
        ' value, setting it never changes Value.
        cycle.Maximum = cycle.Value + 1

    End Sub

    ''' <summary>
    ''' Resets every protocol control that the tick handler sets from the file, so the screen shows
    ''' no selection when no protocol file is found.
    ''' </summary>
    Private Sub ClearProtocolDisplay()
        ' Emptying the box keeps it consistent with the cleared controls.
        protocols.Text = ""
        ' This array lists the same 16 buttons the tick handler writes. Because every entry is set
        ' to False, their order here does not matter.
        For Each rb As RadioButton In New RadioButton() {RadioButton12, RadioButton11, RadioButton10, RadioButton9, RadioButton13, RadioButton14, RadioButton19, RadioButton18, RadioButton17, RadioButton16, RadioButton15, RadioButton20, RadioButton6, RadioButton5, RadioButton3, RadioButton4}
            ' Setting Checked to False never checks a sibling, so after this loop no button in any
            ' of these groups is selected.
            rb.Checked = False
        Next
        ' The two check boxes are cleared separately because they are not RadioButtons and cannot
        ' go in the array above.
        CheckBox5.Checked = False
        CheckBox4.Checked = False
    End Sub

    ''' <summary>
    ''' Resets all 140 markers (5 groups × 28) to gray and empties their 140 dose labels. Controls
    ''' are found by building each name from a group prefix and a marker number instead of listing
    ''' them.
    ''' </summary>
    Private Sub ClearMedicationDisplay()
        ' Emptying the medication box matches what the tick handler does before it loads that
        ' file.
        Medications.Text = ""
        ' The prefix order matches the group order in the file, but since every marker gets the
        ' same values here, the order has no effect.
        For Each prefix As String In New String() {"GA", "GAN", "HMG", "FSH", "HCG"}
            ' The loop runs inclusively from 1 to 28, matching the marker numbers used by the tick
            ' handler.
            For d As Integer = 1 To 28
                ' Controls.Find with True searches every nested container for a control with
                ' exactly this name, so "HMG" with d = 7 finds HMG7 but not HMG17. If no control
                ' has the name, indexing the empty result throws IndexOutOfRangeException.
                ' Assigning the found Control to a PictureBox is a narrowing conversion that
                ' compiles only with Option Strict Off, and it throws InvalidCastException if the
                ' control is not a PictureBox.
                Dim marker As PictureBox = Controls.Find(prefix & d, True)(0)
                ' Gray with Tag "gray" is the same state the tick handler gives a status of 0.
                marker.Tag = "gray"
                ' The marker takes the same gray image reference as loaded markers do.
                marker.Image = gray.Image
                ' The label name inserts D between prefix and number, so "GA" with d = 1 gives
                ' GAD1 and "GAN" with d = 28 gives GAND28. Each clear performs 280 tree searches,
                ' and the timer repeats them on every tick while the files are absent.
                Controls.Find(prefix & "D" & d, True)(0).Text = ""
            Next
        Next
    End Sub
End Class
