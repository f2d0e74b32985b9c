''' <summary>
''' Saves the current cycle of the chart (Button53) and opens it again (Button54). Each store is
''' written line for line in the order that Timer3_Tick, Timer4_Tick and Button46_Click read it
''' back, so a name moved in one of the lists below moves the field it saves.
''' </summary>
Partial Public Class Form52
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The controls of protocols.Lines(0) to (23). Lines 6 to 11 repeat the radio buttons of lines
    ''' 0 to 5, as the readers read them twice.
    ''' </summary>
    Private Const ProtocolOrder As String =
        "RadioButton12 RadioButton11 RadioButton10 RadioButton9 RadioButton13 RadioButton14 " &
        "RadioButton12 RadioButton11 RadioButton10 RadioButton9 RadioButton13 RadioButton14 " &
        "RadioButton19 RadioButton18 RadioButton17 RadioButton16 RadioButton15 RadioButton20 " &
        "RadioButton6 RadioButton5 RadioButton3 RadioButton4 CheckBox5 CheckBox4"

    ''' <summary>
    ''' The ultrasound grid, ultrasound.Lines(0) to (475).
    ''' </summary>
    Private Const UltrasoundOrder As String =
        "Label191 Label247 Label251 Label249 Label276 Label274 Label272 Label270 Label309 " &
        "Label307 Label305 Label303 Label292 Label290 Label288 Label286 Label357 Label355 " &
        "Label353 Label351 Label341 Label339 Label337 Label335 Label325 Label323 Label321 " &
        "Label319 Label301 Label193 Label250 Label248 Label275 Label273 Label271 Label269 " &
        "Label308 Label306 Label304 Label302 Label291 Label289 Label287 Label285 Label356 " &
        "Label354 Label352 Label350 Label340 Label338 Label336 Label334 Label324 Label322 " &
        "Label320 Label318 Label260 Label258 Label256 Label253 Label268 Label266 Label264 " &
        "Label262 Label300 Label298 Label296 Label294 Label284 Label282 Label280 Label278 " &
        "Label349 Label347 Label345 Label343 Label333 Label331 Label329 Label327 Label317 " &
        "Label315 Label313 Label311 Label259 Label257 Label255 Label252 Label267 Label265 " &
        "Label263 Label261 Label299 Label297 Label295 Label293 Label283 Label281 Label279 " &
        "Label277 Label348 Label346 Label344 Label342 Label332 Label330 Label328 Label326 " &
        "Label316 Label314 Label312 Label310 Label441 Label440 Label439 Label438 Label429 " &
        "Label428 Label427 Label426 Label417 Label416 Label415 Label414 Label405 Label404 " &
        "Label403 Label402 Label393 Label392 Label391 Label390 Label381 Label380 Label379 " &
        "Label378 Label369 Label368 Label367 Label366 Label437 Label435 Label433 Label431 " &
        "Label425 Label423 Label421 Label419 Label413 Label411 Label409 Label407 Label401 " &
        "Label399 Label397 Label395 Label389 Label387 Label385 Label383 Label377 Label375 " &
        "Label373 Label371 Label365 Label363 Label361 Label359 Label436 Label434 Label432 " &
        "Label430 Label424 Label422 Label420 Label418 Label412 Label410 Label408 Label406 " &
        "Label400 Label398 Label396 Label394 Label388 Label386 Label384 Label382 Label376 " &
        "Label374 Label372 Label370 Label364 Label362 Label360 Label358 Label581 Label579 " &
        "Label577 Label575 Label573 Label571 Label569 Label567 Label565 Label563 Label561 " &
        "Label559 Label557 Label555 Label553 Label551 Label549 Label547 Label545 Label543 " &
        "Label541 Label539 Label537 Label535 Label533 Label531 Label529 Label527 Label580 " &
        "Label578 Label576 Label574 Label572 Label570 Label568 Label566 Label564 Label562 " &
        "Label560 Label558 Label556 Label554 Label552 Label550 Label548 Label546 Label544 " &
        "Label542 Label540 Label538 Label536 Label534 Label532 Label530 Label528 Label526 " &
        "Label525 Label524 Label523 Label522 Label513 Label512 Label511 Label510 Label501 " &
        "Label500 Label499 Label498 Label489 Label488 Label487 Label486 Label477 Label476 " &
        "Label475 Label474 Label465 Label464 Label463 Label462 Label453 Label452 Label451 " &
        "Label450 Label521 Label519 Label517 Label515 Label509 Label507 Label505 Label503 " &
        "Label497 Label495 Label493 Label491 Label485 Label483 Label481 Label479 Label473 " &
        "Label471 Label469 Label467 Label461 Label459 Label457 Label455 Label449 Label447 " &
        "Label445 Label443 Label520 Label518 Label516 Label514 Label508 Label506 Label504 " &
        "Label502 Label496 Label494 Label492 Label490 Label484 Label482 Label480 Label478 " &
        "Label472 Label470 Label468 Label466 Label460 Label458 Label456 Label454 Label448 " &
        "Label446 Label444 Label442 Label665 Label664 Label663 Label662 Label653 Label652 " &
        "Label651 Label650 Label641 Label640 Label639 Label638 Label629 Label628 Label627 " &
        "Label626 Label617 Label616 Label615 Label614 Label605 Label604 Label603 Label602 " &
        "Label593 Label592 Label591 Label590 Label661 Label659 Label657 Label655 Label649 " &
        "Label647 Label645 Label643 Label637 Label635 Label633 Label631 Label625 Label623 " &
        "Label621 Label619 Label613 Label611 Label609 Label607 Label601 Label599 Label597 " &
        "Label595 Label589 Label587 Label585 Label583 Label660 Label658 Label656 Label654 " &
        "Label648 Label646 Label644 Label642 Label636 Label634 Label632 Label630 Label624 " &
        "Label622 Label620 Label618 Label612 Label610 Label608 Label606 Label600 Label598 " &
        "Label596 Label594 Label588 Label586 Label584 Label582 Label693 Label692 Label691 " &
        "Label690 Label689 Label688 Label687 Label686 Label685 Label684 Label683 Label682 " &
        "Label681 Label680 Label679 Label678 Label677 Label676 Label675 Label674 Label673 " &
        "Label672 Label671 Label670 Label669 Label668 Label667 Label666 Label721 Label720 " &
        "Label719 Label718 Label717 Label716 Label715 ET8 ET9 ET10 Label711 Label710 Label709 " &
        "Label708 Label707 Label706 Label705 Label704 Label703 Label702 Label701 Label700 " &
        "Label699 Label698 Label697 Label696 Label695 Label694"

    ''' <summary>
    ''' The hormone values after E1 to E28 and P1 to P28, hormones.Lines(56) to (71).
    ''' </summary>
    Private Const HormoneOrder As String =
        "Label82 Label84 Label85 Label91 Label89 Label87 Label97 Label93 Label111 Label109 Label107 " &
        "Label105 Label101 Label99 Label95 Label104"

    ''' <summary>
    ''' The embryology and lab record, labs.Lines(0) to (207).
    ''' </summary>
    Private Const LabOrder As String =
        "DateTimePicker2 Label226 Label236 Label802 Label750 Label804 Label803 Label806 Label808 " &
        "Label812 Label810 NumericUpDown130 NumericUpDown129 NumericUpDown132 NumericUpDown131 " &
        "NumericUpDown133 NumericUpDown134 NumericUpDown135 NumericUpDown136 NumericUpDown139 " &
        "NumericUpDown138 NumericUpDown137 NumericUpDown140 CheckBox6 NumericUpDown8 " &
        "NumericUpDown9 NumericUpDown24 NumericUpDown28 NumericUpDown36 NumericUpDown32 " &
        "NumericUpDown10 NumericUpDown15 NumericUpDown27 NumericUpDown35 NumericUpDown31 " &
        "NumericUpDown165 NumericUpDown164 NumericUpDown163 NumericUpDown162 NumericUpDown161 " &
        "NumericUpDown11 NumericUpDown14 NumericUpDown26 NumericUpDown34 NumericUpDown30 " &
        "NumericUpDown160 NumericUpDown159 NumericUpDown158 NumericUpDown157 NumericUpDown156 " &
        "NumericUpDown155 NumericUpDown154 NumericUpDown153 NumericUpDown152 NumericUpDown151 " &
        "NumericUpDown150 NumericUpDown149 NumericUpDown148 NumericUpDown147 NumericUpDown146 " &
        "NumericUpDown145 NumericUpDown144 NumericUpDown143 NumericUpDown142 NumericUpDown141 " &
        "NumericUpDown12 NumericUpDown13 NumericUpDown25 NumericUpDown33 NumericUpDown29 " &
        "NumericUpDown197 NumericUpDown196 NumericUpDown194 NumericUpDown192 NumericUpDown190 " &
        "NumericUpDown117 NumericUpDown116 NumericUpDown115 NumericUpDown114 NumericUpDown121 " &
        "NumericUpDown120 NumericUpDown119 NumericUpDown118 NumericUpDown184 NumericUpDown183 " &
        "NumericUpDown182 NumericUpDown122 NumericUpDown188 NumericUpDown187 NumericUpDown186 " &
        "NumericUpDown185 NumericUpDown195 NumericUpDown193 NumericUpDown191 NumericUpDown189 " &
        "NumericUpDown65 NumericUpDown62 NumericUpDown58 NumericUpDown54 NumericUpDown50 " &
        "NumericUpDown181 NumericUpDown180 NumericUpDown179 NumericUpDown178 NumericUpDown177 " &
        "NumericUpDown176 NumericUpDown175 NumericUpDown174 NumericUpDown173 NumericUpDown172 " &
        "NumericUpDown171 NumericUpDown170 NumericUpDown169 NumericUpDown168 NumericUpDown167 " &
        "NumericUpDown166 NumericUpDown61 NumericUpDown57 NumericUpDown53 NumericUpDown49 " &
        "NumericUpDown44 NumericUpDown42 NumericUpDown40 NumericUpDown38 NumericUpDown23 " &
        "NumericUpDown21 NumericUpDown19 NumericUpDown128 NumericUpDown126 NumericUpDown124 " &
        "CheckBox13 CheckBox14 CheckBox15 CheckBox16 CheckBox17 CheckBox18 CheckBox19 CheckBox20 " &
        "NumericUpDown237 NumericUpDown234 NumericUpDown231 NumericUpDown228 NumericUpDown225 " &
        "CheckBox21 CheckBox22 CheckBox23 NumericUpDown202 NumericUpDown201 NumericUpDown200 " &
        "NumericUpDown199 NumericUpDown198 CheckBox26 CheckBox25 CheckBox24 NumericUpDown236 " &
        "NumericUpDown233 NumericUpDown230 NumericUpDown227 NumericUpDown224 CheckBox32 " &
        "CheckBox31 CheckBox30 NumericUpDown207 NumericUpDown206 NumericUpDown205 " &
        "NumericUpDown204 NumericUpDown203 CheckBox29 CheckBox28 CheckBox27 NumericUpDown212 " &
        "NumericUpDown211 NumericUpDown210 NumericUpDown209 NumericUpDown208 CheckBox38 " &
        "CheckBox37 CheckBox36 NumericUpDown217 NumericUpDown216 NumericUpDown215 " &
        "NumericUpDown214 NumericUpDown213 CheckBox35 CheckBox34 CheckBox33 NumericUpDown222 " &
        "NumericUpDown221 NumericUpDown220 NumericUpDown219 NumericUpDown218 CheckBox44 " &
        "CheckBox43 CheckBox42 NumericUpDown235 NumericUpDown232 NumericUpDown229 " &
        "NumericUpDown226 NumericUpDown223 CheckBox41 CheckBox40 CheckBox39 CheckBox45 " &
        "RichTextBox30 RichTextBox32 RichTextBox33 RichTextBox34 CheckBox46"

    ''' <summary>
    ''' The outcome, sums.Lines(0) to (6).
    ''' </summary>
    Private Const SumOrder As String =
        "RichTextBox28 DateTimePicker3 NumericUpDown17 NumericUpDown16 DateTimePicker4 ComboBox1 ComboBox2"

    ''' <summary>
    ''' Saves the cycle shown (cycle.Value) under the clinic number: protocols, medications,
    ''' ultrasound, hormones, labs, nurse notes and sums, each as RTF through its hidden box to
    ''' C:\IVF_store\cycleN\CN, and the patient's entry in the names folder, a file named by the
    ''' patient whose text is the clinic number, which Form15 then lists. Nothing is saved while
    ''' CN reads "N/A".
    ''' </summary>
    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click
        If CN.Text = "N/A" Then Exit Sub
        protocols.Lines = SavedLines(ProtocolOrder).ToArray()
        SaveStore(protocols, "IVF_protocols")
        ' Each of the 5 x 28 medication markers is the state its image shows, gray 0, red 1 or
        ' green 2, then its dose.
        Dim meds As New List(Of String)
        For Each drug In {"GA", "GAN", "HMG", "FSH", "HCG"}
            For day = 1 To 28
                Dim shown As Image = CType(Me.Controls.Find(drug & day, True)(0), PictureBox).Image
                meds.Add(If(shown Is red.Image, "1", If(shown Is green.Image, "2", "0")))
                meds.Add(Me.Controls.Find(drug & "D" & day, True)(0).Text)
            Next
        Next
        Medications.Lines = meds.ToArray()
        SaveStore(Medications, "IVF_meds")
        ultrasound.Lines = SavedLines(UltrasoundOrder).ToArray()
        SaveStore(ultrasound, "IVF_us")
        ' E1 to E28 and P1 to P28, the other values, then the colours of E1 to E28 as white 0, pink
        ' 1 and green 2.
        Dim levels As New List(Of String)
        For Each hormone In {"E", "P"}
            For day = 1 To 28
                levels.Add(Me.Controls.Find(hormone & day, True)(0).Text)
            Next
        Next
        levels.AddRange(SavedLines(HormoneOrder))
        For day = 1 To 28
            Dim colour As Color = Me.Controls.Find("E" & day, True)(0).BackColor
            levels.Add(If(colour = Color.LightPink, "1", If(colour = Color.LightGreen, "2", "0")))
        Next
        hormones.Lines = levels.ToArray()
        SaveStore(hormones, "IVF_hormones")
        labs.Lines = SavedLines(LabOrder).ToArray()
        SaveStore(labs, "IVF_labs")
        SaveStore(nurse, "IVF_nurse")
        sums.Lines = SavedLines(SumOrder).ToArray()
        SaveStore(sums, "IVF_sums")
        savename.Text = names.Text
        savecn.Text = CN.Text
        If Not System.IO.Directory.Exists(DataFolder.Root & "IVF_names") Then
            System.IO.Directory.CreateDirectory(DataFolder.Root & "IVF_names")
        End If
        savecn.SaveFile(DataFolder.Root & "IVF_names\" & savename.Text, RichTextBoxStreamType.RichText)
        If Not Form15.ListBox1.Items.Contains(savename.Text) Then Form15.ListBox1.Items.Add(savename.Text)
    End Sub

    ''' <summary>
    ''' Opens the cycle shown again from its files: protocols and medications as Timer3_Tick reads
    ''' them, then the rest of the chart as Timer4_Tick does.
    ''' </summary>
    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click
        Timer3_Tick(sender, e)
        Timer4_Tick(sender, e)
    End Sub

    ''' <summary>
    ''' One line for each named control, in order: a check box or radio button as "1" or "0", a
    ''' spinner or date picker as its value, any other control as its text with its line breaks
    ''' as spaces.
    ''' </summary>
    Private Function SavedLines(order As String) As List(Of String)
        Dim lines As New List(Of String)
        For Each field In order.Split(" "c)
            Dim c As Control = Me.Controls.Find(field, True)(0)
            If TypeOf c Is CheckBox Then
                lines.Add(If(CType(c, CheckBox).Checked, "1", "0"))
            ElseIf TypeOf c Is RadioButton Then
                lines.Add(If(CType(c, RadioButton).Checked, "1", "0"))
            ElseIf TypeOf c Is NumericUpDown Then
                lines.Add(CStr(CType(c, NumericUpDown).Value))
            ElseIf TypeOf c Is DateTimePicker Then
                lines.Add(CStr(CType(c, DateTimePicker).Value))
            Else
                lines.Add(c.Text.Replace(vbLf, " "))
            End If
        Next
        Return lines
    End Function

    ''' <summary>
    ''' Saves a box as RTF in the store's folder for the cycle shown, to a file named by CN.Text.
    ''' The folder is created on first save.
    ''' </summary>
    Private Sub SaveStore(box As RichTextBox, store As String)
        Dim mycyclefolder As String = DataFolder.Root & store & "\cycle" & cycle.Value
        If Not System.IO.Directory.Exists(mycyclefolder) Then
            System.IO.Directory.CreateDirectory(mycyclefolder)
        End If
        box.SaveFile(mycyclefolder & "\" & CN.Text, RichTextBoxStreamType.RichText)
    End Sub

End Class
