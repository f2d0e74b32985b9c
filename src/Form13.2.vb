Partial Public Class Form13
    Inherits Form

    ''' <summary>
    ''' Builds the prescription text from the items picked in Form1's mylist. Each recognised item
    ''' adds an English dosing line and then an Arabic patient line to RichTextBox1. Items are read
    ''' by position, so the printed order follows the list order.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Index of the item being written. It starts at the first item, and the loop leaves it
        ' equal to the last index so the block after the loop can reuse it.
        Dim i As Integer = 0
        ' This is the index of the last item, not a length. For example, 3 picked items give 2, so
        ' indices 0 and 1 go through the loop and index 2 goes through the block after it. An
        ' empty list gives -1, so neither part writes an entry.
        Dim strlenght = Form1.mylist.Items.Count - 1

        ' Twelve empty lines go in before the first entry, so the list starts that far down the
        ' box. The box is never cleared here, so a second click appends another twelve lines and a
        ' second copy of the whole list under the first.
        RichTextBox1.AppendText(vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf)
        ' Alignment is set once, after the empty lines are in. It takes effect at the insertion
        ' point at the end of the text, so every line appended after this is centred.
        RichTextBox1.SelectionAlignment = HorizontalAlignment.Center

        ' The loop covers every index except the last, from 0 up to one below strlenght. The last
        ' item is handled by the copy of these checks after the loop. With one picked item
        ' strlenght is 0 and the loop body never runs.
        While strlenght > i
            ' Each item is compared as text with every key below. There is no ElseIf, so all
            ' checks run for every item. The whole string must equal the list item exactly,
            ' including the number in parentheses and any space before it. Two identical keys
            ' would print two regimens for one pick, so each key must stay unique.
            If Form1.mylist.Items(i) = "Provera 10 mg(1)" Then
                ' Every appended line starts with its own line break rather than ending with one.
                ' That is why the first entry sits straight under the empty lines and the English
                ' and Arabic lines of one entry stay adjacent.
                RichTextBox1.AppendText(vbCrLf & "Provera (MPA) 10 mg PO once daily 7 days")
                ' The Arabic line gives the same regimen for the patient: one tablet a day for a
                ' week, which matches the 7 days on the English line. Seven 10 mg tablets give 70
                ' mg over the course. Only the English line names the product and strength, so the
                ' Arabic line can be shared word for word with other keys on the same schedule,
                ' such as (2) to (4).
                RichTextBox1.AppendText(vbCrLf & "قرص مرة فى اليوم لمدة أسبوع")
            End If

            ' The same product appears under several numbers with different regimens. "Steronate
            ' 5mg(2)" is once daily for 7 days, (26) is two tablets daily, (38) runs from cycle
            ' day 16 to 25, and the "tab" keys (72) and (222) carry other schedules. Only the
            ' number picks the regimen, so text for one number must not be copied to another.
            If Form1.mylist.Items(i) = "Steronate 5mg(2)" Then
                ' One 5 mg tablet a day for 7 days is 7 tablets, or 35 mg in total. The generic
                ' name in parentheses is printed text only and takes no part in matching, which
                ' depends on the key string in the If above.
                RichTextBox1.AppendText(vbCrLf & "Steronate (Norethindrone acetate) 5 mg tab PO once daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة فى اليوم لمدة أسبوع")
            End If

            ' This key prints the same regimen and wording as (2) and (4); only the brand name
            ' differs. Changing the regimen for this group means editing each of the three keys,
            ' here and again in the last-item block after the loop. Otherwise one brand would
            ' print a different course from the others.
            If Form1.mylist.Items(i) = "Aygestin 5mg(3)" Then
                RichTextBox1.AppendText(vbCrLf & "Aygestin (Norethindrone acetate) 5 mg tab PO once daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة فى اليوم لمدة أسبوع")
            End If

            ' The key is matched as written, so it keeps the list item's spelling even where the
            ' printed name differs. The same applies to every key below.
            If Form1.mylist.Items(i) = "Cidulot nor 5mg(4)" Then
                RichTextBox1.AppendText(vbCrLf & "Cidolut Nor (Norethindrone acetate) 5 mg tab PO once daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة فى اليوم لمدة أسبوع")
            End If

            ' Two 200 mg capsules a day give 400 mg daily, which is 14 capsules over the 7 days.
            If Form1.mylist.Items(i) = "Prometrium 200mg(5)" Then
                RichTextBox1.AppendText(vbCrLf & "Prometrium (Micronized Progesterone) 200 mg cap X 2 oral daily for 7 days")
                ' The Arabic line says two capsules at one time each day, so the pair is taken
                ' together rather than split into two doses. The English "X 2 oral daily" gives
                ' the same count of two capsules a day.
                RichTextBox1.AppendText(vbCrLf & "كبسولتين مرة فى اليوم يوميا لمدة أسبوع")
            End If

            ' The text matches (5) apart from the brand, so the same sums hold: 14 capsules of 200
            ' mg over 7 days, which is 2800 mg for the course.
            If Form1.mylist.Items(i) = "Utrogestan 200mg(6)" Then
                RichTextBox1.AppendText(vbCrLf & "Utrogestan (Micronized Progesterone) 200 mg cap X 2 oral daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "كبسولتين مرة فى اليوم يوميا لمدة أسبوع")
            End If

            ' One 1.25 mg tablet a day for 21 days is 21 tablets, or 26.25 mg over the course.
            ' Both lines state the 21 days, and the Arabic line writes the number in digits, as
            ' the English line does.
            If Form1.mylist.Items(i) = "Premarin 1.25mg(7)" Then
                RichTextBox1.AppendText(vbCrLf & "Premarin (Conjugated equine estrogen) tab 1.25mg PO once daily 21 days")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة فى اليوم يوميا لمدة 21 يوما")
            End If

            ' Twenty-one 2 mg tablets give 42 mg in all. This product also appears at (60) with a
            ' different strength and schedule. Each key prints only its own text, so picking both
            ' prints two separate entries.
            If Form1.mylist.Items(i) = "Estrace 2mg(8)" Then
                RichTextBox1.AppendText(vbCrLf & "Estrace (Estradiol) 2mg tab PO once daily for 21 days")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة فى اليوم يوميا لمدة 21 يوما")
            End If

            ' Two 1 mg tablets once a day give the 2 mg named in the key.
            If Form1.mylist.Items(i) = "Ovestin 2mg(9)" Then
                RichTextBox1.AppendText(vbCrLf & "Ovestin (Estradiol) 1mg X 2 PO once daily for 21 days")
                ' The Arabic line also says two tablets once a day, so the course needs 42 of the
                ' 1 mg tablets over the 21 days.
                RichTextBox1.AppendText(vbCrLf & "قرصين مرة فى اليوم يوميا لمدة 21 يوما")
            End If

            ' Weekly entries state no duration, so neither line gives an end point.
            If Form1.mylist.Items(i) = "Dostinex 0.5mg(10)" Then
                ' Keys (10) to (12) for cabergoline all print the same 0.5 mg once-weekly dose.
                ' Over four weeks, for example, that is 4 tablets and 2 mg. The printed text stops
                ' the patient count at whatever length the doctor sets outside the box.
                RichTextBox1.AppendText(vbCrLf & "Dostinex (Cabergoline) tab 0.5 mg PO once weekly")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة أسبوعيا")
            End If

            ' The English wording puts "tab" before the strength here and in (10), but after it in
            ' (12). Those lines are free text; only the key in the If decides whether an item
            ' prints this entry.
            If Form1.mylist.Items(i) = "Cabergamoun 0.5mg(11)" Then
                RichTextBox1.AppendText(vbCrLf & "Cabergamoun (Cabergoline) tab 0.5 mg PO once weekly")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة أسبوعيا")
            End If

            If Form1.mylist.Items(i) = "Elonda 0.5mg(12)" Then
                RichTextBox1.AppendText(vbCrLf & "Elonda (Cabergoline) 0.5 mg tab PO once weekly")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة أسبوعيا")
            End If

            ' Keys (13) to (15) for bromocriptine and the quinagolide key (16) print a daily dose
            ' with no duration, so the printed text gives no end date. One 2.5 mg tablet a day is
            ' 17.5 mg a week.
            If Form1.mylist.Items(i) = "Parlodel 2.5mg(13)" Then
                RichTextBox1.AppendText(vbCrLf & "Parlodel (Bromocriptine) 2.5 mg tab PO once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة فى اليوم")
            End If

            If Form1.mylist.Items(i) = "Lactodel 2.5mg(14)" Then
                RichTextBox1.AppendText(vbCrLf & "Lactodel (Bromocriptine) 2.5 mg tab PO once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة فى اليوم")
            End If

            If Form1.mylist.Items(i) = "Dopagon 2.5mg(15)" Then
                RichTextBox1.AppendText(vbCrLf & "Dopagon (Bromocriptine) 2.5 mg tab PO once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة فى اليوم")
            End If

            ' The strength is in micrograms: 75 mcg is 0.075 mg, or 0.525 mg over a week of daily
            ' tablets. The key keeps a space before "mcg", so the list item must have that space
            ' too or nothing prints for it.
            If Form1.mylist.Items(i) = "Norprolac 75 mcg(16)" Then
                RichTextBox1.AppendText(vbCrLf & "Norprolac (Quinagolide) 75 mcg tab PO once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة فى اليوم")
            End If


            ' Three tablets a day for 7 days is 21 tablets. Only the Arabic line adds the
            ' instruction to take it with an anti-nausea drug. The same text is repeated for each
            ' pill from (17) to (22).
            If Form1.mylist.Items(i) = "Microcept tab(17)" Then
                RichTextBox1.AppendText(vbCrLf & "Microcept tab 3 times/day for 7 days")
                RichTextBox1.AppendText(vbCrLf & "ثلاث أقراص يوميا لمدة أسبوع - يؤخد مع مضاد القىء")
            End If

            ' In this group, only the number in parentheses keeps the key apart from the
            ' once-daily entry for the same pill at (158) and the "daily" entry at (181). A list
            ' item that loses or changes its number would reach a different regimen or none.
            If Form1.mylist.Items(i) = "Nordette tab(18)" Then
                RichTextBox1.AppendText(vbCrLf & "Nordette tab 3 times/day for 7 days")
                RichTextBox1.AppendText(vbCrLf & "ثلاث أقراص يوميا لمدة أسبوع - يؤخد مع مضاد القىء")
            End If

            If Form1.mylist.Items(i) = "Cilest tab(19)" Then
                RichTextBox1.AppendText(vbCrLf & "Cilest tab 3 times/day for 7 days")
                RichTextBox1.AppendText(vbCrLf & "ثلاث أقراص يوميا لمدة أسبوع - يؤخد مع مضاد القىء")
            End If

            If Form1.mylist.Items(i) = "Gynera tab(20)" Then
                RichTextBox1.AppendText(vbCrLf & "Gynera tab 3 times/day for 7 days")
                RichTextBox1.AppendText(vbCrLf & "ثلاث أقراص يوميا لمدة أسبوع - يؤخد مع مضاد القىء")
            End If

            ' For one item the checks run in key order, but entries print in list order. If the
            ' anti-nausea key (24) is picked before this pill, its entry prints above the pill's
            ' entry, even though its key comes later in the code.
            If Form1.mylist.Items(i) = "Yasmin tab(21)" Then
                RichTextBox1.AppendText(vbCrLf & "Yasmin tab 3 times/day for 7 days")
                RichTextBox1.AppendText(vbCrLf & "ثلاث أقراص يوميا لمدة أسبوع - يؤخد مع مضاد القىء")
            End If

            If Form1.mylist.Items(i) = "Enpresse tab(22)" Then
                RichTextBox1.AppendText(vbCrLf & "Enpresse tab 3 times/day for 7 days")
                RichTextBox1.AppendText(vbCrLf & "ثلاث أقراص يوميا لمدة أسبوع - يؤخد مع مضاد القىء")
            End If


            ' The key is spelled as the list item is; the printed line uses the fuller product
            ' name.
            If Form1.mylist.Items(i) = "Primpran 10mg(23)" Then
                RichTextBox1.AppendText(vbCrLf & "Primperan (Metoclopramide) 10mg tab 3 times/day as needed for nausea")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد 3 مرات يوميا حسب الحاجة")
            End If

            ' Keys (23) to (25) share one Arabic line. The English lines differ only in brand,
            ' generic name and, for (25), the words "up to". Three 10 mg tablets a day is 30 mg.
            If Form1.mylist.Items(i) = "Motilium 10mg(24)" Then
                RichTextBox1.AppendText(vbCrLf & "Motilium (domperidone) 10mg tab 3 times/day as needed for nausea")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد 3 مرات يوميا حسب الحاجة")
            End If

            ' Only this English line says "up to". The Arabic text is the same as for (23) and
            ' (24): one tablet three times a day as needed.
            If Form1.mylist.Items(i) = "Reglan 10mg(25)" Then
                RichTextBox1.AppendText(vbCrLf & "Reglan (Metoclopramide) 10mg tab up to 3 times/day as needed for nausea")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد 3 مرات يوميا حسب الحاجة")
            End If


            ' Two 5 mg tablets a day give 10 mg daily, which is 14 tablets over 7 days.
            If Form1.mylist.Items(i) = "Steronate 5mg(26)" Then
                RichTextBox1.AppendText(vbCrLf & "Steronate (Norethindrone acetate) 5 mg tab PO 2 tabs/daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرصين يوميا لمدة أسبوع")
            End If

            ' This is the same 14-tablet, 70 mg course as (26). This brand of 5 mg tablet is keyed
            ' at (3), (27), (39), (73) and (223), and each key prints a different schedule, so the
            ' number picked in the list sets the course.
            If Form1.mylist.Items(i) = "Aygestin 5mg(27)" Then
                RichTextBox1.AppendText(vbCrLf & "Aygestin (Norethindrone acetate) 5 mg tab PO 2 tabs/daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرصين يوميا لمدة أسبوع")
            End If

            ' Unlike the key at (4), this key spells the name "Cidolut Nor". A list item must
            ' carry exactly this spelling to reach this two-tablet regimen; the other spelling
            ' reaches only the once-daily one.
            If Form1.mylist.Items(i) = "Cidolut Nor 5mg(28)" Then
                RichTextBox1.AppendText(vbCrLf & "Cidolut Nor (Norethindrone acetate) 5 mg tab PO 2 tabs/daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرصين يوميا لمدة أسبوع")
            End If


            ' One 500 mg tablet three times a day gives 1500 mg daily. Only the Arabic line states
            ' the five-day cap, which limits a course to 15 tablets.
            If Form1.mylist.Items(i) = "Kapron 500mg(29)" Then
                RichTextBox1.AppendText(vbCrLf & "Kapron (Tranexamic acid) 500 mg tab PO 3 times daily till bleeding stops")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد 3 مرات يوميا حتى توقف النزف بحد أقصى 5 أيام")
            End If

            ' This key prints the same tranexamic acid text as (29). Keys (29) and (30) continue
            ' "till bleeding stops", while (41) and (42) tie dosing to menses, so the two pairs
            ' keep separate wording even for the same tablet.
            If Form1.mylist.Items(i) = "Cyklokapron 500mg(30)" Then
                RichTextBox1.AppendText(vbCrLf & "Cyklokapron (Tranexamic acid) 500 mg tab PO 3 times daily till bleeding stops")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد 3 مرات يوميا حتى توقف النزف بحد أقصى 5 أيام")
            End If


            ' A single 3.6 mg injection, so this entry has no repeat interval. The Arabic line
            ' adds that the doctor gives it, which the English line does not state.
            If Form1.mylist.Items(i) = "Zoladex 3.6(31)" Then
                RichTextBox1.AppendText(vbCrLf & "Zoladex (Goserelin) 3.6 mg SC amp once")
                RichTextBox1.AppendText(vbCrLf & "حقنة تحت الجلد لمرة واحدة تعطى بمعرفة الطبيب")
            End If


            ' Days 16 to 25 inclusive are 10 days. At two 5 mg tablets a day that is 20 tablets
            ' and 10 mg daily.
            If Form1.mylist.Items(i) = "Steronate 5mg(38)" Then
                RichTextBox1.AppendText(vbCrLf & "Steronate (Norethindrone acetate) 5 mg tab PO 2 tabs/daily from day 16 to 25 of the cycle")
                RichTextBox1.AppendText(vbCrLf & "قرصين يوميا من اليوم ال16 إلى اليوم ال25 بعد بدء الدورة")
            End If


            ' Each tablet in (38) to (40) is 5 mg. Two a day over days 16 to 25 gives 20 tablets,
            ' which is 100 mg in each cycle.
            If Form1.mylist.Items(i) = "Aygestin 5mg(39)" Then
                RichTextBox1.AppendText(vbCrLf & "Aygestin (Norethindrone acetate) 5 mg tab PO 2 tabs/daily from day 16 to 25 of the cycle")
                RichTextBox1.AppendText(vbCrLf & "قرصين يوميا من اليوم ال16 إلى اليوم ال25 بعد بدء الدورة")
            End If

            If Form1.mylist.Items(i) = "Cidolut Nor 5mg(40)" Then
                RichTextBox1.AppendText(vbCrLf & "Cidolut Nor (Norethindrone acetate) 5 mg tab PO 2 tabs/daily from day 16 to 25 of the cycle")
                RichTextBox1.AppendText(vbCrLf & "قرصين يوميا من اليوم ال16 إلى اليوم ال25 بعد بدء الدورة")
            End If


            ' Three 500 mg tablets a day for at most 5 days is at most 15 tablets, or 7500 mg in
            ' one cycle.
            If Form1.mylist.Items(i) = "Kapron 500mg(41)" Then
                RichTextBox1.AppendText(vbCrLf & "Kapron (Tranexamic acid) 500 mg tab PO 3 times daily during menses (maximum 5 days)")
                RichTextBox1.AppendText(vbCrLf & "قرص 3 مرات يوميا أثناء الدورة بحد أقصى 5 أيام")
            End If

            If Form1.mylist.Items(i) = "Cyklokapron 500mg(42)" Then
                RichTextBox1.AppendText(vbCrLf & "Cyklokapron (Tranexamic acid) 500 mg tab PO 3 times daily during menses (maximum 5 days)")
                RichTextBox1.AppendText(vbCrLf & "قرص 3 مرات يوميا أثناء الدورة بحد أقصى 5 أيام")
            End If


            ' The 10.8 mg implant is given every 3 months, while the 3.6 mg entry (31) is a single
            ' dose. The strength and interval travel together under each key.
            If Form1.mylist.Items(i) = "Zoladex 10.8(44)" Then
                RichTextBox1.AppendText(vbCrLf & "Zoladex (Goserelin) 10.8 mg SC amp every 3 months")
                ' Over a year, one 10.8 mg implant every 3 months means 4 injections, or 43.2 mg.
                ' The Arabic line keeps the three-month interval and adds that the doctor gives
                ' it.
                RichTextBox1.AppendText(vbCrLf & "حقنة تحت الجلد كل 3 أشهر بمعرفة الطبيب")
            End If

            ' 200 mg a day for 3 months. The three danazol keys differ only in the brand name
            ' printed.
            If Form1.mylist.Items(i) = "Danazant 200mg(45)" Then
                RichTextBox1.AppendText(vbCrLf & "Danazant (Danazol) 200 mg cap PO once daily for 3 months")
                RichTextBox1.AppendText(vbCrLf & "كبسولة واحدة فى اليوم يوميا لمدة 3 أشهر")
            End If

            ' Three months of one 200 mg capsule a day is about 90 capsules, or roughly 18 g. The
            ' printed text gives months, not a capsule count, so the exact number depends on the
            ' calendar months.
            If Form1.mylist.Items(i) = "Danazol 200mg(46)" Then
                RichTextBox1.AppendText(vbCrLf & "Danazol (Danazol) 200 mg cap PO once daily for 3 months")
                RichTextBox1.AppendText(vbCrLf & "كبسولة واحدة فى اليوم يوميا لمدة 3 أشهر")
            End If

            If Form1.mylist.Items(i) = "Danol 200mg(47)" Then
                RichTextBox1.AppendText(vbCrLf & "Danol (Danazol) 200 mg cap PO once daily for 3 months")
                RichTextBox1.AppendText(vbCrLf & "كبسولة واحدة فى اليوم يوميا لمدة 3 أشهر")
            End If

            ' Keys (48) to (50) say "during menses" on both lines. Keys (53) to (55) drop that
            ' from the English line and the Arabic line speaks of symptoms instead, so the two
            ' groups are not interchangeable.
            If Form1.mylist.Items(i) = "Profen 600mg(48)" Then
                RichTextBox1.AppendText(vbCrLf & "Profen (Ibuprofen) 600 mg tab PO once daily during menses")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد يوميا أثناء الدورة")
            End If

            ' The generic name printed in parentheses repeats the brand here. That text is only
            ' displayed; matching depends on the key string alone, so the two names can differ
            ' without effect.
            If Form1.mylist.Items(i) = "Ibuprofen 600mg(49)" Then
                RichTextBox1.AppendText(vbCrLf & "Ibuprofen (Ibuprofen) 600 mg tab PO once daily during menses")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد يوميا أثناء الدورة")
            End If

            If Form1.mylist.Items(i) = "Advil 600mg(50)" Then
                RichTextBox1.AppendText(vbCrLf & "Advil (Ibuprofen) 600 mg tab PO once daily during menses")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد يوميا أثناء الدورة")
            End If


            ' Three 500 mg tablets a day is 1500 mg daily. Both lines tie the course to menses and
            ' give no day count, so the total depends on how long the period lasts.
            If Form1.mylist.Items(i) = "Haemostop 500mg(51)" Then
                RichTextBox1.AppendText(vbCrLf & "Haemostop (Etamsylate) 500 mg tab PO 3 times daily during menses")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد 3 مرات يوميا أثناء الدورة")
            End If

            ' Over a 5-day period at 1500 mg a day, for example, this is 15 tablets and 7.5 g. The
            ' printed text does not fix the number of days.
            If Form1.mylist.Items(i) = "Dicynone 500mg(52)" Then
                RichTextBox1.AppendText(vbCrLf & "Dicynone (Etamsylate) 500 mg tab PO 3 times daily during menses")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد 3 مرات يوميا أثناء الدورة")
            End If


            ' Same product and strength as (48), but a separate key with its own wording. Editing
            ' one group does not change the other.
            If Form1.mylist.Items(i) = "Profen 600mg(53)" Then
                RichTextBox1.AppendText(vbCrLf & "Profen (Ibuprofen) 600 mg tab PO once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا أثناء الأعراض")
            End If

            If Form1.mylist.Items(i) = "Ibuprofen 600mg(54)" Then
                RichTextBox1.AppendText(vbCrLf & "Ibuprofen (Ibuprofen) 600 mg tab PO once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا أثناء الأعراض")
            End If

            ' The same 600 mg product is also keyed as "tab" at (175) and (192) to (194), each
            ' with another schedule. A list item reaches one of them only through its full text,
            ' name and number together.
            If Form1.mylist.Items(i) = "Advil 600mg(55)" Then
                RichTextBox1.AppendText(vbCrLf & "Advil (Ibuprofen) 600 mg tab PO once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا أثناء الأعراض")
            End If



            ' Dosing begins 2 days before the expected headache, so the patient needs the expected
            ' date to follow either line.
            If Form1.mylist.Items(i) = "No-Migrain Z 2.5mg(56)" Then
                ' The key spells "No-Migrain Z" with a capital Z, while the printed name uses a
                ' lower-case z. Only the key has to match the list item; the printed name can be
                ' written freely.
                RichTextBox1.AppendText(vbCrLf & "No-Migrain z (Zolmitriptan) 2.5 mg tab PO twice daily starting 2 days before expected headache")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرتين يوميا تبدأ يومين قبل بدأ الأعراض")
            End If

            ' Twice daily at 2.5 mg is 5 mg a day. Keys (56) and (57) print the same schedule
            ' under different brands, so a change in dose or timing has to be made in both.
            If Form1.mylist.Items(i) = "Zomig 2.5mg(57)" Then
                RichTextBox1.AppendText(vbCrLf & "Zomig (Zolmitriptan) 2.5 mg tab PO twice daily starting 2 days before expected headache")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرتين يوميا تبدأ يومين قبل بدأ الأعراض")
            End If

            ' The first dose is four 2.5 mg tablets, which is 10 mg at once, followed by one
            ' tablet twice a day.
            If Form1.mylist.Items(i) = "Frova 2.5mg(58)" Then
                RichTextBox1.AppendText(vbCrLf & "Frova (Frovatriptan) 2.5 mg tab 4 tab then twice daily starting 2 days before expected headache")
                RichTextBox1.AppendText(vbCrLf & "أربع أقراص مرة واحدة ثم قرص مرتين يوميا يومين قبل بدء الأعراض")
            End If


            ' The Arabic line runs from cycle day 15 until the next period. In a 28-day cycle that
            ' is days 15 to 28, which is 14 tablets of 120 mg, or 1680 mg per cycle.
            If Form1.mylist.Items(i) = "Sandoz magnesium 120mg(59)" Then
                RichTextBox1.AppendText(vbCrLf & "Sandoz magnesium (Magnesium) tab 120mg PO once daily from day 15 of the cycle")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة يوميا بداية من اليوم ال15 بعد الدورة وحتى الدورة التالية")
            End If


            ' If the menstrual week is 7 days, one 1 mg tablet a day gives 7 tablets and 7 mg. The
            ' Arabic line ties the dose to the period rather than to a fixed count of days.
            If Form1.mylist.Items(i) = "Estrace 1mg(60)" Then
                RichTextBox1.AppendText(vbCrLf & "Estrace (Estradiol) 1mg tab PO once daily during mesntrual week")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد يوميا أثناء الدورة")
            End If

            ' This product also appears as (9), at 2 mg daily for 21 days. Here it is 1 mg during
            ' the period. The two keys differ in strength as well as number, so the number picked
            ' sets both.
            If Form1.mylist.Items(i) = "Ovestin 1mg(61)" Then
                RichTextBox1.AppendText(vbCrLf & "Ovestin (Estradiol) 1mg tab PO once daily during mesntrual week")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد يوميا أثناء الدورة")
            End If


            ' Half a 50 mg tablet is 25 mg a day.
            If Form1.mylist.Items(i) = "Deprestat 50mg(62)" Then
                RichTextBox1.AppendText(vbCrLf & "Deprestat (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle")
                ' The Arabic line gives half a tablet a day from day 14 until the next period. In
                ' a 28-day cycle that is days 14 to 28, 15 days, so 7.5 tablets are used each
                ' cycle.
                RichTextBox1.AppendText(vbCrLf & "نص قرص يوميا من اليوم ال 14 بعد الدورة وحتى الدورة التالية")
            End If

            If Form1.mylist.Items(i) = "Lustral 50mg(63)" Then
                RichTextBox1.AppendText(vbCrLf & "Lustral (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle")
                RichTextBox1.AppendText(vbCrLf & "نص قرص يوميا من اليوم ال 14 بعد الدورة وحتى الدورة التالية")
            End If

            If Form1.mylist.Items(i) = "Zoloft 50mg(64)" Then
                RichTextBox1.AppendText(vbCrLf & "Zoloft (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle")
                RichTextBox1.AppendText(vbCrLf & "نص قرص يوميا من اليوم ال 14 بعد الدورة وحتى الدورة التالية")
            End If


            ' One 10 mg capsule a day from day 14 to the next period. With days 14 to 28 that is
            ' 15 capsules and 150 mg. Keys (65) to (67) print the same text apart from the brand
            ' name.
            If Form1.mylist.Items(i) = "Prozac 10mg(65)" Then
                RichTextBox1.AppendText(vbCrLf & "Prozac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle")
                RichTextBox1.AppendText(vbCrLf & "كبسولة واحدة يوميا من اليوم ال 14 بعد الدورة وحتى الدورة التالية")
            End If

            If Form1.mylist.Items(i) = "Alzac 10mg(66)" Then
                RichTextBox1.AppendText(vbCrLf & "Alzac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle")
                RichTextBox1.AppendText(vbCrLf & "كبسولة واحدة يوميا من اليوم ال 14 بعد الدورة وحتى الدورة التالية")
            End If

            If Form1.mylist.Items(i) = "Philozac 10mg(67)" Then
                RichTextBox1.AppendText(vbCrLf & "Philozac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle")
                RichTextBox1.AppendText(vbCrLf & "كبسولة واحدة يوميا من اليوم ال 14 بعد الدورة وحتى الدورة التالية")
            End If


            ' Two 0.25 mg tablets a day is 0.5 mg daily. Neither line gives a duration, so the
            ' printed text sets no end point for the course.
            If Form1.mylist.Items(i) = "Xanax 0.25mg(68)" Then
                RichTextBox1.AppendText(vbCrLf & "Xanax (Alprazolam) 0.25mg tab PO twice daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرتين يوميا")
            End If

            ' This key prints the same 0.5 mg daily schedule as (68). Over a week, for example,
            ' that is 14 tablets and 3.5 mg.
            If Form1.mylist.Items(i) = "Zolapar 0.25mg(69)" Then
                RichTextBox1.AppendText(vbCrLf & "Zolapar (Alprazolam) 0.25mg tab PO twice daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرتين يوميا")
            End If


            ' Yasmin appears under five keys. This one is the only one with a stated 4-day break
            ' in each month.
            If Form1.mylist.Items(i) = "Yasmin tab(70)" Then
                RichTextBox1.AppendText(vbCrLf & "Yasmin (EE 0.03mg, drospirenone 3mg) tab once daily with a 4-day bill-free interval monthly")
                ' With a 4-day break each month, a 28-day month leaves 24 days with a tablet. The
                ' Arabic line adds "only", fixing the break at exactly 4 days.
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة يوميا يوقف لمدة 4 أيام فقط كل شهر")
            End If

            ' Zoladex 3.6 mg appears under (71) every 3 months, (190) every month and (202) every
            ' 4 weeks. The interval depends only on the key number.
            If Form1.mylist.Items(i) = "Zoladex amp(71)" Then
                RichTextBox1.AppendText(vbCrLf & "Zoladex (Goserelin) 3.6 mg SC amp every 3 months")
                RichTextBox1.AppendText(vbCrLf & "حقنة واحدة كل 3 شهور تحت الجلد تعطى بمعرفة الطبيب")
            End If

            ' Three 5 mg tablets a day is 15 mg daily. The start is set 3 days before the expected
            ' period, and the printed text gives no end point.
            If Form1.mylist.Items(i) = "Steronate tab(72)" Then
                RichTextBox1.AppendText(vbCrLf & "Steronate (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد 3 مرات يوميا 3 أيام قبل الموعد المتوقع للدورة")
            End If

            ' Starting 3 days before the period at three tablets a day gives 9 tablets, or 45 mg,
            ' by the expected first day. Dosing after that is not stated in either line.
            If Form1.mylist.Items(i) = "Aygestin tab(73)" Then
                RichTextBox1.AppendText(vbCrLf & "Aygestin (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد 3 مرات يوميا 3 أيام قبل الموعد المتوقع للدورة")
            End If

            If Form1.mylist.Items(i) = "Cidolut Nor tab(74)" Then
                RichTextBox1.AppendText(vbCrLf & "Cidolut Nor (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد 3 مرات يوميا 3 أيام قبل الموعد المتوقع للدورة")
            End If

            ' Flagyl has three keys. (75) is 500 mg twice a day for 7 days, which is 14 tablets
            ' and 7 g in total. (87) is a single dose and (88) a second 7-day course.
            If Form1.mylist.Items(i) = "Flagyl tab(75)" Then
                RichTextBox1.AppendText(vbCrLf & "Flagyl (Metronidazole) 500 mg tab PO twice daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد عن طريق الفم مرتين فى اليوم لمدة 7 أيام")
            End If


            ' Each 5 g dose of 2% cream holds 100 mg of clindamycin, so five daily doses give 500
            ' mg over the course. The Arabic line gives the same 5 g amount and 5 days.
            If Form1.mylist.Items(i) = "Dalacin v. cream(76)" Then
                RichTextBox1.AppendText(vbCrLf & "Dalacin (Clindamycin) 2% vaginal cream 5 gms daily for 5 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى 5 جم مرة فى اليوم لمدة 5 أيام")
            End If

            If Form1.mylist.Items(i) = "Vagiclind v. cream(77)" Then
                RichTextBox1.AppendText(vbCrLf & "Vagiclind (Clindamycin) 2% vaginal cream 5 gms daily for 5 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى 5 جم مرة فى اليوم لمدة 5 أيام")
            End If


            ' At 0.75%, a 5 g dose carries 37.5 mg of metronidazole, which is 187.5 mg over 5
            ' days. This Arabic line is shared word for word with the cream keys (76) and (77).
            If Form1.mylist.Items(i) = "Metron v. gel(78)" Then
                RichTextBox1.AppendText(vbCrLf & "Metron (Metronidazole) 0.75% vaginal gel 5g once daily for 5 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى 5 جم مرة فى اليوم لمدة 5 أيام")
            End If

            If Form1.mylist.Items(i) = "Metronidazole v. gel(79)" Then
                RichTextBox1.AppendText(vbCrLf & "Metronidazole (Metronidazole) 0.75% vaginal gel 5g once daily for 5 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى 5 جم مرة فى اليوم لمدة 5 أيام")
            End If


            ' Twice a week for 6 months, taken as 26 weeks, is 52 applications. Only the Arabic
            ' line states 5 g per application; the English line gives the strength but not the
            ' amount.
            If Form1.mylist.Items(i) = "Metron v. gel(80)" Then
                RichTextBox1.AppendText(vbCrLf & "Metron (Metronidazole) 0.75% vaginal gel twice weekly for 6 months")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى 5 جم مرتين فى الأسبوع لمدة 6 شهور")
            End If

            If Form1.mylist.Items(i) = "Metronidazole v. gel(81)" Then
                RichTextBox1.AppendText(vbCrLf & "Metronidazole (Metronidazole) 0.75% vaginal gel twice weekly for 6 months")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى 5 جم مرتين فى الأسبوع لمدة 6 شهور")
            End If

            ' Once a month for 6 months is 6 capsules, or 900 mg. Compare (111), which gives the
            ' same 150 mg capsule once a week over the same 6 months, about 26 capsules.
            If Form1.mylist.Items(i) = "Amriflucan cap(82)" Then
                RichTextBox1.AppendText(vbCrLf & "Amriflucan (Fluconazole) 150mg cap once monthly for 6 months")
                RichTextBox1.AppendText(vbCrLf & "كبسولة واحدة عن طريق الفم مرة كل شهر لمدة 6 شهور")
            End If

            If Form1.mylist.Items(i) = "Diflucan cap(83)" Then
                RichTextBox1.AppendText(vbCrLf & "Diflucan (Fluconazole) 150mg cap once monthly for 6 months")
                RichTextBox1.AppendText(vbCrLf & "كبسولة واحدة غن طريق الفم مرة كل شهر لمدة 6 شهور")
            End If

            ' One 600 mg suppository a day for 3 weeks is 21 units, or 12.6 g in all. Key (115)
            ' prints the same product over 2 weeks, and the number in the list item chooses
            ' between them.
            If Form1.mylist.Items(i) = "Boricap v. supp(84)" Then
                RichTextBox1.AppendText(vbCrLf & "Boricap (Boric acid) 600mg vaginal supp once daily for 3 weeks")
                RichTextBox1.AppendText(vbCrLf & "لبوسة مهبلية مرة واحدة يوميا لمدة 3 أسابيع")
            End If

            If Form1.mylist.Items(i) = "Flugenil v. ovule(85)" Then
                RichTextBox1.AppendText(vbCrLf & "Flugenil (Boric acid) 600mg vaginal ovule once daily for 3 weeks")
                RichTextBox1.AppendText(vbCrLf & "لبوسة مهبلية مرة واحدة يوميا لمدة 3 أسابيع")
            End If


            ' Four 500 mg tablets at once is a single 2 g dose.
            If Form1.mylist.Items(i) = "Flagyl tab(87)" Then
                RichTextBox1.AppendText(vbCrLf & "Flagyl (Metronidazole) 500mg 4 tabs once")
                RichTextBox1.AppendText(vbCrLf & "أربعة أقراص مرة واحدة عن طريق الفم")
            End If

            ' The English line says 2 tabs daily and the Arabic line one tablet twice a day.
            ' Either way that is 2 tablets a day, so 7 days use 14 tablets, or 7 g.
            If Form1.mylist.Items(i) = "Flagyl tab(88)" Then
                RichTextBox1.AppendText(vbCrLf & "Flagyl (Metronidazole) 500mg 2 tabs daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرتين يوميا لمدة أسبوع")
            End If


            ' Four 500 mg tablets at once is a single 2 g dose.
            If Form1.mylist.Items(i) = "Fasigyn tab(89)" Then
                RichTextBox1.AppendText(vbCrLf & "Fasigyn (Tinidazole) 500mg 4 tabs once")
                RichTextBox1.AppendText(vbCrLf & "أربعة أقراص مرة واحدة عن طريق الفم")
            End If

            ' Each tinidazole brand has two keys: (89) and (90) give a single 2 g dose, and (91)
            ' and (92) give a two-week course. The number alone separates the two regimens for the
            ' same brand.
            If Form1.mylist.Items(i) = "Tindamax tab(90)" Then
                RichTextBox1.AppendText(vbCrLf & "Tindamax (Tinidazole) 500mg 4 tabs once")
                RichTextBox1.AppendText(vbCrLf & "أربعة أقراص مرة واحدة عن طريق الفم")
            End If

            ' Four times a day is one tablet every 6 hours (24 / 4), as the Arabic line puts it.
            ' That is 56 tablets over 14 days.
            If Form1.mylist.Items(i) = "Fasigyn tab(91)" Then
                RichTextBox1.AppendText(vbCrLf & "Fasigyn (Tinidazole) 500mg tab 4 times/day for 2 weeks")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد كل 6 ساعات لمدة أسبوعين")
            End If

            If Form1.mylist.Items(i) = "Tindamax tab(92)" Then
                RichTextBox1.AppendText(vbCrLf & "Tindamax (Tinidazole) 500mg tab 4 times/day for 2 weeks")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد كل 6 ساعات لمدة أسبوعين")
            End If

            ' One percent of 5 g is 50 mg per dose, so seven daily doses give 350 mg over the
            ' week. Key (104) prints the two-week course of the same cream as a separate key.
            If Form1.mylist.Items(i) = "Clotrimazole v. cream(93)" Then
                RichTextBox1.AppendText(vbCrLf & "Clotrimazole (Clotrimazole) vaginal cream USP 1% 5 g 7 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى 5 جم يوميا لمدة أسبوع - حد أقصى أسبوعين")
            End If


            ' One 200 mg vaginal tablet a day for 3 days is 600 mg over the course.
            If Form1.mylist.Items(i) = "Candistan v. tab(94)" Then
                RichTextBox1.AppendText(vbCrLf & "Candistan (Clotrimazole) 200mg vaginal tablet for 3 days")
                RichTextBox1.AppendText(vbCrLf & "قرص مهبلى يوميا لمدة 3 أيام")
            End If

            If Form1.mylist.Items(i) = "Canesten v. tab(95)" Then
                RichTextBox1.AppendText(vbCrLf & "Canesten (Clotrimazole) 100mg vaginal tablet 2 tab daily for 3 days")
                RichTextBox1.AppendText(vbCrLf & "قرص مهبلى يوميا لمدة 3 أيام")
            End If


            ' Miconazole 2% cream appears under (96) to (98) for 7 days and under (105) to (107)
            ' for 14 days. For a given brand, only the number decides the length.
            If Form1.mylist.Items(i) = "Gynozol v. cream(96)" Then
                RichTextBox1.AppendText(vbCrLf & "Gynozol (Miconazole) 2% vaginal cream daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى مرة يوميا لمدة أسبوع")
            End If

            If Form1.mylist.Items(i) = "Gyno daktarin v. cream(97)" Then
                RichTextBox1.AppendText(vbCrLf & "Gyno daktarin (Miconazole) 2% vaginal cream daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى مرة يوميا لمدة أسبوع")
            End If

            If Form1.mylist.Items(i) = "Monistat v. cream(98)" Then
                RichTextBox1.AppendText(vbCrLf & "Monistat (Miconazole) 2% vaginal cream daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى مرة يوميا لمدة أسبوع")
            End If


            ' One 200 mg suppository a day for 3 days is 600 mg in total. Keys (99) and (100)
            ' print the same schedule and the same Arabic line.
            If Form1.mylist.Items(i) = "Monicure v. supp(99)" Then
                RichTextBox1.AppendText(vbCrLf & "Monicure (Miconazole) 200mg vaginal suppository daily for 3 days")
                RichTextBox1.AppendText(vbCrLf & "لبوس مهبلى مرة يوميا لمدة 3 أيام")
            End If

            ' The key holds both the word "nitrate" and the form "v. supp". Both must appear in
            ' the list item exactly as written here for this entry to print.
            If Form1.mylist.Items(i) = "Miconazole nitrate v. supp(100)" Then
                RichTextBox1.AppendText(vbCrLf & "Miconazole nitrate (Miconazole) 200mg vaginal suppository daily for 3 days")
                RichTextBox1.AppendText(vbCrLf & "لبوس مهبلى مرة يوميا لمدة 3 أيام")
            End If


            ' A single application. The "1" in the key is part of the text, so "Monistat 1 v.
            ' ointment(101)" and "Monistat v. cream(98)" are different keys and never match the
            ' same item.
            If Form1.mylist.Items(i) = "Monistat 1 v. ointment(101)" Then
                RichTextBox1.AppendText(vbCrLf & "Monistat 1 (Tioconazole) 6.5% vaginal ointment once")
                RichTextBox1.AppendText(vbCrLf & "مرهم مهبلى يستخدم لمرة واحدة فقط")
            End If


            ' A single 150 mg capsule. Fungican also has keys (111), once weekly, and (113), two
            ' capsules 3 days apart, so the number selects single, weekly or two-dose use.
            If Form1.mylist.Items(i) = "Fungican cap(102)" Then
                RichTextBox1.AppendText(vbCrLf & "Fungican (Fluconazole) 150mg cap once")
                RichTextBox1.AppendText(vbCrLf & "كبسولة عن طريق الفم لمرة واحدة")
            End If

            ' This brand has keys (83), (103), (112) and (114), giving monthly, single, weekly and
            ' two-dose schedules of the same 150 mg capsule.
            If Form1.mylist.Items(i) = "Diflucan cap(103)" Then
                RichTextBox1.AppendText(vbCrLf & "Diflucan (Fluconazole) 150mg cap once")
                RichTextBox1.AppendText(vbCrLf & "كبسولة عن طريق الفم لمرة واحدة")
            End If


            ' Fourteen daily 5 g doses of 1% cream is 700 mg of clotrimazole in all, twice the 350
            ' mg of the 7-day key (93).
            If Form1.mylist.Items(i) = "Clotrimazole v. cream(104)" Then
                RichTextBox1.AppendText(vbCrLf & "Clotrimazole (Clotrimazole) vaginal cream USP 1% 5 g 14 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى 5 جم مرة واحدة يوميا لمدة أسبوعين")
            End If


            If Form1.mylist.Items(i) = "Gynozol v. cream(105)" Then
                RichTextBox1.AppendText(vbCrLf & "Gynozol (Miconazole) 2% vaginal cream daily for 14 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى مرة واحدة يوميا لمدة أسبوعين")
            End If

            If Form1.mylist.Items(i) = "Gyno daktarin v. cream(106)" Then
                RichTextBox1.AppendText(vbCrLf & "Gyno daktarin (Miconazole) 2% vaginal cream daily for 14 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى مرة واحدة يوميا لمدة أسبوعين")
            End If

            If Form1.mylist.Items(i) = "Monistat v. cream(107)" Then
                RichTextBox1.AppendText(vbCrLf & "Monistat (Miconazole) 2% vaginal cream daily for 14 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى مرة واحدة يوميا لمدة أسبوعين")
            End If


            ' Once a week for 6 months is about 26 capsules.
            If Form1.mylist.Items(i) = "Fungican cap(111)" Then
                RichTextBox1.AppendText(vbCrLf & "Fungican (Fluconazole) 150mg cap once weekly for 6 months")
                RichTextBox1.AppendText(vbCrLf & "كبسولة واحدة عن طريق الفم مرة واحد أسبوعيا لمدة 6 شهور")
            End If

            If Form1.mylist.Items(i) = "Diflucan cap(112)" Then
                RichTextBox1.AppendText(vbCrLf & "Diflucan (Fluconazole) 150mg cap once weekly for 6 months")
                RichTextBox1.AppendText(vbCrLf & "كبسولة واحدة عن طريق الفم مرة واحد أسبوعيا لمدة 6 شهور")
            End If


            ' Two capsules in total, the second 3 days after the first. If the first is taken on
            ' day 1, the second falls on day 4.
            If Form1.mylist.Items(i) = "Fungican cap(113)" Then
                RichTextBox1.AppendText(vbCrLf & "Fungican (Fluconazole) 150mg cap 2 capsules 3 days apart")
                RichTextBox1.AppendText(vbCrLf & "كبسولة مرة واحدة عن طريق الفم ثم كبسولة ثانية بغد 3 أيام")
            End If

            If Form1.mylist.Items(i) = "Diflucan cap(114)" Then
                RichTextBox1.AppendText(vbCrLf & "Diflucan (Fluconazole) 150mg cap 2 capsules 3 days apart")
                RichTextBox1.AppendText(vbCrLf & "كبسولة مرة واحدة عن طريق الفم ثم كبسولة ثانية بغد 3 أيام")
            End If


            ' Two weeks of one 600 mg suppository a day is 14 units, or 8.4 g. That is one week
            ' shorter than the 3-week key (84) for the same product.
            If Form1.mylist.Items(i) = "Boricap v. supp(115)" Then
                RichTextBox1.AppendText(vbCrLf & "Boricap (Boric acid) 600mg vaginal supp once daily for 2 weeks")
                RichTextBox1.AppendText(vbCrLf & "كبسولة مهبلية مرة واحدة فى اليوم لمدة أسبوعين")
            End If

            ' The key calls the form "supp", while the English line prints "ovule". Only the key
            ' string takes part in matching, and the list item must say "v. supp(116)".
            If Form1.mylist.Items(i) = "Flugenil v. supp(116)" Then
                RichTextBox1.AppendText(vbCrLf & "Flugenil (Boric acid) 600mg vaginal ovule once daily for 2 weeks")
                RichTextBox1.AppendText(vbCrLf & "كبسولة مهبلية مرة واحدة فى اليوم لمدة أسبوعين")
            End If


            ' Fourteen daily 5 g doses of 2% cream is 1.4 g of clindamycin. Key (76) is the 5-day
            ' version of the same product, with 500 mg in all.
            If Form1.mylist.Items(i) = "Dalacin v. cream(117)" Then
                RichTextBox1.AppendText(vbCrLf & "Dalacin (Clindamycin) 2% vaginal cream 5 gms daily for 14 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى 5 جم مرة يوميا لمدة أسبوعين")
            End If

            If Form1.mylist.Items(i) = "Vagiclind v. cream(118)" Then
                RichTextBox1.AppendText(vbCrLf & "Vagiclind (Clindamycin) 2% vaginal cream 5 gms daily for 14 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى 5 جم مرة يوميا لمدة أسبوعين")
            End If


            ' Twice daily is one tablet every 12 hours, as the Arabic line states. That is 10
            ' tablets over 5 days.
            If Form1.mylist.Items(i) = "Augmentin tab(119)" Then
                RichTextBox1.AppendText(vbCrLf & "Augmentin (Amoxicillin/Clavulanic acid) 1gm tab twice daily for 5 days")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد كل 12 ساعة لمدة 5 أيام")
            End If


            ' Three times daily is one tablet every 8 hours, which is 1200 mg a day and 21 tablets
            ' over 7 days. Only the Arabic line adds the ten-day upper limit.
            If Form1.mylist.Items(i) = "Zovirax tab(120)" Then
                RichTextBox1.AppendText(vbCrLf & "Zovirax (Acyclovir) tab 400mg 3 times daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد كل 8 ساعة لمدة 7 أيام - حد أقصى 10 أيام")
            End If

            ' One 1 g caplet every 12 hours for 7 days is 14 caplets, or 14 g. As with (120), the
            ' Arabic line adds a ten-day upper limit that the English line leaves out.
            If Form1.mylist.Items(i) = "Valysernex caplet(121)" Then
                RichTextBox1.AppendText(vbCrLf & "Valysernex (Valacylcovir) 1g caplet twice daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد كل 12 ساعة لمدة 7 أيام - حد أقصى 10 أيام")
            End If


            ' Same product as (120) over a shorter course: 15 tablets over 5 days.
            If Form1.mylist.Items(i) = "Zovirax tab(122)" Then
                RichTextBox1.AppendText(vbCrLf & "Zovirax (Acyclovir) tab 400mg 3 times daily for 5 days")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد كل 8 ساعة لمدة 5 أيام ")
            End If

            ' One 1 g caplet a day for 5 days is 5 g in total. This key and (121) differ in both
            ' frequency and length, so the number fully sets the course.
            If Form1.mylist.Items(i) = "Valysernex caplet(123)" Then
                RichTextBox1.AppendText(vbCrLf & "Valysernex (Valacylcovir) 1g caplet once daily for 5 days")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة فى اليوم لمدة 5 أيام")
            End If


            ' Twice daily at 400 mg is 800 mg a day, with no duration on either line. The Arabic
            ' line puts it as one tablet every 12 hours.
            If Form1.mylist.Items(i) = "Zovirax tab(124)" Then
                RichTextBox1.AppendText(vbCrLf & "Zovirax (Acyclovir) tab 400mg twice daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد كل 12 ساعة ")
            End If


            ' A single intramuscular injection. This key and (126) print the same 1.2 mIU vial and
            ' Arabic line, and differ only in brand.
            If Form1.mylist.Items(i) = "Depo Pen amp(125)" Then
                RichTextBox1.AppendText(vbCrLf & "Depo Pen (Benzathine penicillin G) 1.2 mIU vial IM once")
                RichTextBox1.AppendText(vbCrLf & "حقنة عضلية لمرة واحدة")
            End If

            If Form1.mylist.Items(i) = "Benzathine penicillin amp(126)" Then
                RichTextBox1.AppendText(vbCrLf & "Benzathine penicillin (Benzathine penicillin G) 1.2 mIU vial IM once")
                RichTextBox1.AppendText(vbCrLf & "حقنة عضلية لمرة واحدة")
            End If


            ' Two 100 mg capsules a day for 14 days is 28 capsules, or 2.8 g. This key uses "cap"
            ' while (137) uses "cab"; each spelling is its own key and must match the list item
            ' exactly.
            If Form1.mylist.Items(i) = "Farcodoxin cap(127)" Then
                RichTextBox1.AppendText(vbCrLf & "Farcodoxin (Doxycyxline) 100mg cap twice daily for 14 days")
                RichTextBox1.AppendText(vbCrLf & "كبسولة كل 12 ساعة لمدة 14 يوم")
            End If

            If Form1.mylist.Items(i) = "Vibramycin cap(128)" Then
                RichTextBox1.AppendText(vbCrLf & "Vibramycin (Doxycyxline) 100mg cap twice daily for 14 days")
                RichTextBox1.AppendText(vbCrLf & "كبسولة كل 12 ساعة لمدة 14 يوم")
            End If



            ' Two 500 mg tablets at once is a single 1 g dose.
            If Form1.mylist.Items(i) = "Xithron tab(129)" Then
                RichTextBox1.AppendText(vbCrLf & "Xithron (Azithromycin) 500mg 2 tablets once")
                RichTextBox1.AppendText(vbCrLf & "قرصين عن طريق الفم لمرة واحدة")
            End If

            If Form1.mylist.Items(i) = "Zithromax tab(130)" Then
                RichTextBox1.AppendText(vbCrLf & "Zithromax (Azithromycin) 500mg 2 tablets once")
                RichTextBox1.AppendText(vbCrLf & "قرصين عن طريق الفم لمرة واحدة")
            End If


            ' Two 500 mg tablets a day for 3 days is 6 tablets, or 3 g. Ciprofloxacin also appears
            ' at 750 mg for 21 days under (139) and (140), and at 250 mg for 3 days under (252)
            ' and (253).
            If Form1.mylist.Items(i) = "Cipro tab(131)" Then
                RichTextBox1.AppendText(vbCrLf & "Cipro (Ciprofloxacin) 500mg tab twice daily for 3 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعة لمدة 3 أيام")
            End If

            ' This brand has three keys, (132), (140) and (252), each with its own strength and
            ' length. The number in the list item is what selects 500, 750 or 250 mg.
            If Form1.mylist.Items(i) = "Ciprobay tab(132)" Then
                RichTextBox1.AppendText(vbCrLf & "Ciprobay (Ciprofloxacin) 500mg tab twice daily for 3 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعة لمدة 3 أيام")
            End If


            ' Three 500 mg tablets a day for 7 days is 21 tablets, or 10.5 g. The key spells
            ' "Erytrin" while (141) spells "Erythrin"; each key matches only its own spelling.
            If Form1.mylist.Items(i) = "Erytrin tab(133)" Then
                RichTextBox1.AppendText(vbCrLf & "Erythrin (erythromycin) 500mg tab 3 times daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 8 ساعات لمدة 7 أيام")
            End If

            If Form1.mylist.Items(i) = "Erythrocin tab(134)" Then
                RichTextBox1.AppendText(vbCrLf & "Erythrocin (erythromycin) 500mg tab 3 times daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 8 ساعات لمدة 7 أيام")
            End If


            ' 1 g once a week for 3 weeks is 6 tablets, 3 g in total.
            If Form1.mylist.Items(i) = "Xithron tab(135)" Then
                RichTextBox1.AppendText(vbCrLf & "Xithron (Azithromycin) 500mg 2 tablets every week for 3 weeks")
                RichTextBox1.AppendText(vbCrLf & "قرصين كل أسبوع لمدة 3 أسابيع")
            End If

            If Form1.mylist.Items(i) = "Zithromax tab(136)" Then
                RichTextBox1.AppendText(vbCrLf & "Zithromax (Azithromycin) 500mg 2 tablets every week for 3 weeks")
                RichTextBox1.AppendText(vbCrLf & "قرصين كل أسبوع لمدة 3 أسابيع")
            End If


            ' Two 100 mg capsules a day for 21 days is 42 capsules, or 4.2 g. The Arabic line
            ' counts the course as 3 weeks, the same 21 days.
            If Form1.mylist.Items(i) = "Farcodoxin cab(137)" Then
                RichTextBox1.AppendText(vbCrLf & "Farcodoxin (Doxycyxline) 100mg cap twice daily for 21 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعات لمدة 3 أسابيع")
            End If

            If Form1.mylist.Items(i) = "Vibramycin cab(138)" Then
                RichTextBox1.AppendText(vbCrLf & "Vibramycin (Doxycyxline) 100mg cap twice daily for 21 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعات لمدة 3 أسابيع")
            End If


            ' 750 mg twice a day is 1500 mg daily, which is 42 tablets over 21 days.
            If Form1.mylist.Items(i) = "Ciprocin tab(139)" Then
                RichTextBox1.AppendText(vbCrLf & "Ciprocin (Ciprofloxacin) 750mg tab twice daily for 21 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعات لمدة 3 أسابيع")
            End If

            If Form1.mylist.Items(i) = "Ciprobay tab(140)" Then
                RichTextBox1.AppendText(vbCrLf & "Ciprobay (Ciprofloxacin) 750mg tab twice daily for 21 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعات لمدة 3 أسابيع")
            End If


            ' Four times daily is every 6 hours, as the Arabic line says. That is 2000 mg a day
            ' and 84 tablets over 21 days.
            If Form1.mylist.Items(i) = "Erythrin tab(141)" Then
                RichTextBox1.AppendText(vbCrLf & "Erythrin (erythromycin) 500mg tab 4 times daily for 21 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 6 ساعات لمدة 3 أسابيع")
            End If

            If Form1.mylist.Items(i) = "Erythrocin tab(142)" Then
                RichTextBox1.AppendText(vbCrLf & "Erythrocin (erythromycin) 500mg tab 4 times daily for 21 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 6 ساعات لمدة 3 أسابيع")
            End If

            ' Three applications a week for 16 weeks is 48 applications. Each is washed off 6 to
            ' 10 hours later.
            If Form1.mylist.Items(i) = "Aldara cream(147)" Then
                RichTextBox1.AppendText(vbCrLf & "Aldara (Imiquimod) cream 5% 3 times/week for 16 weeks at bedtime - wash after 6-10 hrs")
                RichTextBox1.AppendText(vbCrLf & "كريم وضع على موضع الإضابة 3 مرات فى الأسبوع وقت النوم ويغسل يعد 6-10 ساعات لمدة 16 أسبوع")
            End If

            If Form1.mylist.Items(i) = "Podophyllin resin paint(148)" Then
                ' Twice a day on 3 days each week, repeated for 4 weeks, is 24 applications.
                RichTextBox1.AppendText(vbCrLf & "Podophyllin resin (Podophyllin) paint twice daily for 3 days - Repeat each week for 4 weeks")
                RichTextBox1.AppendText(vbCrLf & "مسة على موضع الإضابة مرتين فى اليوم لمدة 3 أيام وتكرر كل أسبوع لمدة 4 أسابيع")
            End If

            ' Three applications a day for at most 16 weeks, which is 112 days, caps the course at
            ' 336 applications. The Arabic line gives the same 16-week ceiling.
            If Form1.mylist.Items(i) = "Veregen ointment(149)" Then
                RichTextBox1.AppendText(vbCrLf & "Veregen (Sinecatechins) 15% ointment 3 times daily up to 16 weeks")
                RichTextBox1.AppendText(vbCrLf & "مرهم موضعى 3 مرات فى اليوم بحد أقصى 16 أسبوع")
            End If


            ' The Arabic line says the doctor applies it, so no patient count appears. The key
            ' includes the "%" sign, which the list item must carry as well.
            If Form1.mylist.Items(i) = "TCA 80%(150)" Then
                RichTextBox1.AppendText(vbCrLf & "TCA (trichloracetic acid) 80%, repeated weekly as indicated")
                RichTextBox1.AppendText(vbCrLf & "مسة مرتين أسبوعيا يتم إستخدامها عن طريق الطبيب")
            End If


            ' A single 250 mg intramuscular dose; (151) and (152) differ only in brand. "IM" sits
            ' between the name and the number, so it is part of the text that must match.
            If Form1.mylist.Items(i) = "Ceftriaxone IM(151)" Then
                RichTextBox1.AppendText(vbCrLf & "Ceftriaxone (Ceftriaxone) 250mg IM once")
                RichTextBox1.AppendText(vbCrLf & "حقنة عضل لمرة واحدة")
            End If

            If Form1.mylist.Items(i) = "Cefaxone IM(152)" Then
                RichTextBox1.AppendText(vbCrLf & "Cefaxone (Ceftriaxone) 250mg IM once")
                RichTextBox1.AppendText(vbCrLf & "حقنة عضل لمرة واحدة")
            End If


            If Form1.mylist.Items(i) = "Vibramycin cab(154)" Then
                RichTextBox1.AppendText(vbCrLf & "Vibramycin (Doxycyxline) 100mg cap twice daily for 14 days")
                RichTextBox1.AppendText(vbCrLf & "قرصين عن طريق الفم كل أسبوع لمدة أسبوعين")
            End If


            ' Two 500 mg tablets each week for 2 weeks is 4 tablets, or 2 g. Keys (135) and (136)
            ' print the 3-week version, which is 6 tablets.
            If Form1.mylist.Items(i) = "Xithron tab(155)" Then
                RichTextBox1.AppendText(vbCrLf & "Xithron (Azithromycin) 500mg 2 tablets every week for 2 weeks")
                RichTextBox1.AppendText(vbCrLf & "قرصين عن طريق الفم كل أسبوع لمدة أسبوعين")
            End If

            If Form1.mylist.Items(i) = "Zithromax tab(156)" Then
                RichTextBox1.AppendText(vbCrLf & "Zithromax (Azithromycin) 500mg 2 tablets every week for 2 weeks")
                RichTextBox1.AppendText(vbCrLf & "قرصين عن طريق الفم كل أسبوع لمدة أسبوعين")
            End If


            ' The same pills also appear under (180) to (185) with almost the same text. The keys
            ' are distinct, so each pick still prints exactly one entry.
            If Form1.mylist.Items(i) = "Microcept tab(157)" Then
                RichTextBox1.AppendText(vbCrLf & "Microcept tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Nordette tab(158)" Then
                RichTextBox1.AppendText(vbCrLf & "Nordette tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Cilest tab(159)" Then
                RichTextBox1.AppendText(vbCrLf & "Cilest tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Gynera tab(160)" Then
                RichTextBox1.AppendText(vbCrLf & "Gynera tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Yasmin tab(161)" Then
                RichTextBox1.AppendText(vbCrLf & "Yasmin tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Enpresse tab(162)" Then
                RichTextBox1.AppendText(vbCrLf & "Enpresse tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            ' This pill has only this once-daily key. Unlike the other six pills here, it has no
            ' three-times-daily entry in (17) to (22) and no "daily" entry in (180) to (185).
            If Form1.mylist.Items(i) = "Mercilon tab(163)" Then
                RichTextBox1.AppendText(vbCrLf & "Mercilon tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If


            ' One patch a week for 3 weeks, and the Arabic line adds a week off. That makes a
            ' 4-week cycle using 3 patches.
            If Form1.mylist.Items(i) = "Evra patch(164)" Then
                RichTextBox1.AppendText(vbCrLf & "Evra transdermal patch once weekly for 3 weeks")
                RichTextBox1.AppendText(vbCrLf & "لزقة جلدية مرة فى الأسبوع لمدة 3 أسابيع وتوقف أسبوع")
            End If


            ' One ring kept in place for 3 weeks. Neither line gives a repeat interval, so what
            ' follows the 3 weeks is not in the printed text.
            If Form1.mylist.Items(i) = "NuvaRing v. ring(165)" Then
                RichTextBox1.AppendText(vbCrLf & "NuvaRing (ethinyl estradiol, etonogestrel) vaginal ring for 3 weeks")
                RichTextBox1.AppendText(vbCrLf & "حلقة مهبلية تستخدم لمدة 3 أسابيع")
            End If


            ' Once daily with no break or duration printed, so the schedule reads as continuous.
            ' At 0.03 mg a day that is 0.84 mg over 28 days.
            If Form1.mylist.Items(i) = "Microlut tab(166)" Then
                RichTextBox1.AppendText(vbCrLf & "Microlut (levonorgestrel 0.03mg) tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            ' 0.075 mg is 75 mcg; over 28 days that is 2.1 mg. Like (166), no break or end point
            ' is printed.
            If Form1.mylist.Items(i) = "Cerazette tab(167)" Then
                RichTextBox1.AppendText(vbCrLf & "Cerazette (desogestrel 0.075mg) tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            ' Two keys share the number 167. That is harmless because the whole string is
            ' compared, never the number alone. The same holds for (172), (238) and (255).
            If Form1.mylist.Items(i) = "Ovunhipita tab(167)" Then
                RichTextBox1.AppendText(vbCrLf & "Ovunhipita (desogestrel 0.075mg) tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If


            ' One 150 mg injection every 3 months is 4 injections, or 600 mg, a year. Both lines
            ' state the 3-month interval.
            If Form1.mylist.Items(i) = "Depo provera vial(168)" Then
                RichTextBox1.AppendText(vbCrLf & "Depo provera (modroxyprogesterone) 150mg vial IM every 3 months")
                RichTextBox1.AppendText(vbCrLf & "حقنة عضل كل 3 شهور")
            End If


            ' One injection a month is 12 a year. Both lines state the monthly interval and the
            ' intramuscular route.
            If Form1.mylist.Items(i) = "Mesigyna amp(169)" Then
                RichTextBox1.AppendText(vbCrLf & "Mesigyna (Estradiol Smg, norethisterone 50mg) vial IM every month")
                RichTextBox1.AppendText(vbCrLf & "حقنة عضل كل شهر")
            End If


            ' Two 0.75 mg tablets taken together is 1.5 mg at once. Key (171) prints one tablet of
            ' the same strength, so the two keys differ in tablet count as well as brand.
            If Form1.mylist.Items(i) = "Contraplan II tab(170)" Then
                RichTextBox1.AppendText(vbCrLf & "Contraplan II (levonorgestrel 0.75mg) 2 tab once")
                RichTextBox1.AppendText(vbCrLf & "قرصين عن طريق الفم لمرة واحدة")
            End If

            If Form1.mylist.Items(i) = "Blan B tab(171)" Then
                RichTextBox1.AppendText(vbCrLf & "Blan B (levonorgestrel 0.75mg) 1 tab once")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد عن طريق الفم لمرة واحدة")
            End If

            ' Shares (172) with the next entry. The product name keeps the two keys apart.
            If Form1.mylist.Items(i) = "EllaOne tab(172)" Then
                RichTextBox1.AppendText(vbCrLf & "EllaOne (Ulipristal acetate 30mg) tab once")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد عن طريق الفم لمرة واحدة")
            End If

            ' A single 30 mg tablet. This entry and (172) EllaOne print the same lines apart from
            ' the brand name.
            If Form1.mylist.Items(i) = "NorPregna tab(172)" Then
                RichTextBox1.AppendText(vbCrLf & "NorPregna (Ulipristal acetate 30mg) tab once")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد عن طريق الفم لمرة واحدة")
            End If


            ' Used as needed, so neither line gives a count or a schedule. Keys (173) and (174)
            ' share both lines apart from the brand.
            If Form1.mylist.Items(i) = "No Gravida v. supp(173)" Then
                RichTextBox1.AppendText(vbCrLf & "No Gravida (Nonoxynol 100mg) vaginal supp. as needed")
                RichTextBox1.AppendText(vbCrLf & "لبوس مهبلى يستخدم عند الحاجة")
            End If

            If Form1.mylist.Items(i) = "Sendocin 9 v. supp(174)" Then
                RichTextBox1.AppendText(vbCrLf & "Sendocin 9 (Nonoxynol 100mg) vaginal supp. as needed")
                RichTextBox1.AppendText(vbCrLf & "لبوس مهبلى يستخدم عند الحاجة")
            End If


            ' The English line is the same as (48) word for word, while the Arabic wording differs
            ' slightly. A list item reaches this copy only as "Profen tab(175)".
            If Form1.mylist.Items(i) = "Profen tab(175)" Then
                RichTextBox1.AppendText(vbCrLf & "Profen (Ibuprofen) 600 mg tab PO once daily during menses")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا أثناء الدورة")
            End If


            ' Keys (180) to (185) print "daily" where (157) to (162) print "once daily". The
            ' Arabic line is the same for both groups.
            If Form1.mylist.Items(i) = "Microcept tab(180)" Then
                RichTextBox1.AppendText(vbCrLf & "Microcept tab daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Nordette tab(181)" Then
                RichTextBox1.AppendText(vbCrLf & "Nordette tab daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Cilest tab(182)" Then
                RichTextBox1.AppendText(vbCrLf & "Cilest tab daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Gynera tab(183)" Then
                RichTextBox1.AppendText(vbCrLf & "Gynera tab daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Yasmin tab(184)" Then
                RichTextBox1.AppendText(vbCrLf & "Yasmin tab daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Enpresse tab(185)" Then
                RichTextBox1.AppendText(vbCrLf & "Enpresse tab daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If


            ' A monthly injection gives twelve 3.6 mg doses, or 43.2 mg a year. That is the same
            ' yearly total as four 10.8 mg injections under (44).
            If Form1.mylist.Items(i) = "Zoladex amp(190)" Then
                RichTextBox1.AppendText(vbCrLf & "Zoladex (Goserelin) 3.6 mg SC amp every month")
                RichTextBox1.AppendText(vbCrLf & "حقنة تحت الجلد مرة واحد فى الشهر تعطى بواسطة الطبيب")
            End If


            ' 150 mg once a day with no end date. Over 28 days that is 4.2 g.
            If Form1.mylist.Items(i) = "Orilissa tab(191)" Then
                RichTextBox1.AppendText(vbCrLf & "Orilissa (Elagolix) 150 mg tab daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة فى اليوم")
            End If


            ' Every 6 hours is 4 doses a day, so 600 mg each gives 2400 mg daily. Keys (192) to
            ' (194) share the schedule and the Arabic line.
            If Form1.mylist.Items(i) = "Profen tab(192)" Then
                RichTextBox1.AppendText(vbCrLf & "Profen (Ibuprofen) 600 mg tab PO every 6 hours")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 6 ساعات")
            End If

            If Form1.mylist.Items(i) = "Ibuprofen tab(193)" Then
                RichTextBox1.AppendText(vbCrLf & "Ibuprofen (Ibuprofen) 600 mg tab PO every 6 hours")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 6 ساعات")
            End If

            If Form1.mylist.Items(i) = "Advil tab(194)" Then
                RichTextBox1.AppendText(vbCrLf & "Advil (Ibuprofen) 600 mg tab PO every 6 hours")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 6 ساعات")
            End If


            ' Every 4 weeks gives 13 injections in a 52-week year, one more than the monthly key
            ' (190).
            If Form1.mylist.Items(i) = "Zoladex amp(202)" Then
                RichTextBox1.AppendText(vbCrLf & "Zoladex (Goserelin) 3.6 mg SC amp every 4 weeks")
                RichTextBox1.AppendText(vbCrLf & "حقنة تحت الجلد كل 4 أسابيع بواسطة الطبيب")
            End If


            If Form1.mylist.Items(i) = "Yasmin tab(213)" Then
                RichTextBox1.AppendText(vbCrLf & "Yasmin tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرصة مرة واحدة يوميا")
            End If


            ' One 100 mg tablet a day for 6 months is about 180 tablets, or 18 g. Key (1) is the
            ' 10 mg one-week course under the same brand.
            If Form1.mylist.Items(i) = "Provera tab(216)" Then
                RichTextBox1.AppendText(vbCrLf & "Provera (Medroxyprogesterone) 100mg tab once daily for 6 months")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة يوميا لمدة 6 أشهر")
            End If


            If Form1.mylist.Items(i) = "Mifeprix tab(217)" Then
                ' A quarter of a 200 mg tablet is 50 mg a day.
                RichTextBox1.AppendText(vbCrLf & "Mifeprix (modroxyprogesterone) 200mg tab 1/4 tab daily for 6 months")
                ' A quarter tablet a day over about 180 days uses about 45 tablets.
                RichTextBox1.AppendText(vbCrLf & "ربع قرص مرة يوميا لمدة 6 أشهر")
            End If


            ' 2.5 mg once a day with no end date. The same product under "Letrozole tab(255)"
            ' prints a 5-day course, so the number picks between them.
            If Form1.mylist.Items(i) = "Letrozole tab(220)" Then
                RichTextBox1.AppendText(vbCrLf & "Letrozole (Letrozole) 2.5 mg tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة يوميا")
            End If

            ' Femara and Letrozole pair up twice: at (220) and (221) with no end date, and at
            ' (255) with a 5-day course. Within each pair the printed text differs only by brand.
            If Form1.mylist.Items(i) = "Femara tab(221)" Then
                RichTextBox1.AppendText(vbCrLf & "Femara (Letrozole) 2.5 mg tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة يوميا")
            End If


            If Form1.mylist.Items(i) = "Steronate tab(222)" Then
                RichTextBox1.AppendText(vbCrLf & "Steronate (Norethindrone acetate) 5 mg tab PO once/day")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة يوميا")
            End If

            ' One 5 mg tablet a day is 35 mg a week, with no duration printed on either line.
            If Form1.mylist.Items(i) = "Aygestin tab(223)" Then
                RichTextBox1.AppendText(vbCrLf & "Aygestin (Norethindrone acetate) 5 mg tab PO once/day")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة يوميا")
            End If

            If Form1.mylist.Items(i) = "Cidolut Nor tab(224)" Then
                RichTextBox1.AppendText(vbCrLf & "Cidolut Nor (Norethindrone acetate) 5 mg tab PO once/day")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة يوميا")
            End If


            ' One tablet gives 1000 mg of calcium carbonate and 400 IU of vitamin D. The Arabic
            ' line is the plain once-daily line shared with several other tablet keys.
            If Form1.mylist.Items(i) = "Ortho cal tab(225)" Then
                RichTextBox1.AppendText(vbCrLf & "Ortho cal (calcium carbonate 1000mg, vitamin D 400IU) tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة يوميا")
            End If

            ' 0.3 mg a day without a break is 2.1 mg a week. Key (227) reaches about 0.31 mg by
            ' halving a 0.625 mg tablet, and (7) is the 1.25 mg 21-day course.
            If Form1.mylist.Items(i) = "Premarin tab(226)" Then
                RichTextBox1.AppendText(vbCrLf & "Premarin (Conjugated estrogen) 0.3 mg tab once daily [continuous]")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة يوميا كل يوم")
            End If

            ' Half a 0.625 mg tablet is about 0.31 mg a day.
            If Form1.mylist.Items(i) = "Premarin tab(227)" Then
                RichTextBox1.AppendText(vbCrLf & "Premarin (Conjugated estrogen) 0.625 mg 1/2 tab once daily [continuous]")
                RichTextBox1.AppendText(vbCrLf & "نص قرص مرة يوميا كل يوم")
            End If


            ' Two 100 mg capsules at bedtime for 14 days is 28 capsules each cycle.
            If Form1.mylist.Items(i) = "Prometrium cap(228)" Then
                RichTextBox1.AppendText(vbCrLf & "Prometrium (micronized progesterone) 100 mg - 2 caps PO once daily at bedtime for the last 14 days of estrogen treatment per cycle")
                RichTextBox1.AppendText(vbCrLf & "كبسولتين يوميا لمدة أسبوعبن شهريا")
            End If

            ' The same bedtime dose as (228): two 100 mg capsules, 200 mg a night, or 2.8 g over
            ' the 14 days.
            If Form1.mylist.Items(i) = "Progest cap(229)" Then
                RichTextBox1.AppendText(vbCrLf & "Progest (micronized progesterone) 100 mg cap - 2 caps PO once daily at bedtime for the last 14 days of estrogen treatment per cycle")
                RichTextBox1.AppendText(vbCrLf & "كبسولتين يوميا لمدة أسبوعبن شهريا")
            End If


            ' A patch once a week is 4 patches in 4 weeks. Both lines give only the weekly
            ' interval.
            If Form1.mylist.Items(i) = "Estracomb tts patch(230)" Then
                RichTextBox1.AppendText(vbCrLf & "Estracomb tts (Estraderm 50mg, estragest 25mg) transdermal patch, once weekly")
                RichTextBox1.AppendText(vbCrLf & "لزقة توضع مرة واحدة أسبوعيا")
            End If


            If Form1.mylist.Items(i) = "Premarin v. cream(231)" Then
                ' 0.5 g twice a week for 3 weeks, then 1 week off. That gives 6 applications in
                ' each 4-week cycle.
                RichTextBox1.AppendText(vbCrLf & "Premarin (Conjugated estrogen) 0.625 mg vaginal cream 0.5 gram twice weekly; 3 weeks and 1 week off")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى يستخدم مقدار نص عقلة أصبع مرتين أسبوعيا لمدة 3 أسابيع ويوقف أسبوع ويكرر")
            End If


            ' The schedule lasts 12 weeks: daily for 4 weeks (28 applications), alternate days for
            ' 4 weeks (14), then twice weekly for 4 weeks (8). That is 50 applications in all.
            If Form1.mylist.Items(i) = "Clobetasol ointment(237)" Then
                RichTextBox1.AppendText(vbCrLf & "Clobetasol propionate (clobetasol propionate) 0.05% ointment once daily, once-daily for 4 weeks, then alternate days for 4 weeks, and 4 weeks of twice weekly application")
                RichTextBox1.AppendText(vbCrLf & "مرهم موضعى يستخدم مرة يوميا لمدة 4 أسابيع ثم يوم بعد يوم لمدة 4 أسابيع ثم مرتين فى الأسبوع لمدة 4 أسابيع")
            End If

            If Form1.mylist.Items(i) = "Clobitat ointment(238)" Then
                RichTextBox1.AppendText(vbCrLf & "Clobitat (clobetasol propionate) 0.05% ointment once daily, once-daily for 4 weeks, then alternate days for 4 weeks, and 4 weeks of twice weekly application")
                RichTextBox1.AppendText(vbCrLf & "مرهم موضعى يستخدم مرة يوميا لمدة 4 أسابيع ثم يوم بعد يوم لمدة 4 أسابيع ثم مرتين فى الأسبوع لمدة 4 أسابيع")
            End If

            If Form1.mylist.Items(i) = "Clovacort ointment(238)" Then
                RichTextBox1.AppendText(vbCrLf & "Clovacort (clobetasol propionate) 0.05% ointment once daily, once-daily for 4 weeks, then alternate days for 4 weeks, and 4 weeks of twice weekly application")
                RichTextBox1.AppendText(vbCrLf & "مرهم موضعى يستخدم مرة يوميا لمدة 4 أسابيع ثم يوم بعد يوم لمدة 4 أسابيع ثم مرتين فى الأسبوع لمدة 4 أسابيع")
            End If


            ' Once a day until remission, so the length is left open. Keys (239) and (240) print
            ' different strengths, 0.1% and 0.03%.
            If Form1.mylist.Items(i) = "Protopic ointment(239)" Then
                RichTextBox1.AppendText(vbCrLf & "Protopic (Tacrolimus) 0.1% ointment once daily, stop after remission")
                RichTextBox1.AppendText(vbCrLf & "مرهم موضعى يستخدم مرة يوميا حتى تحسن الأعراض")
            End If

            If Form1.mylist.Items(i) = "Tarolimus ointment(240)" Then
                RichTextBox1.AppendText(vbCrLf & "Tarolimus (Tacrolimus) 0.03% ointment twice daily, stop after remission")
                RichTextBox1.AppendText(vbCrLf & "مرهم موضعى يستخدم مرة يوميا حتى تحسن الأعراض")
            End If


            ' 4 mg once a day. Keys (241) to (243) print the same dose; the Arabic line calls this
            ' one a tablet and the other two a capsule.
            If Form1.mylist.Items(i) = "Incont LA tab(241)" Then
                RichTextBox1.AppendText(vbCrLf & "Incont LA (Tolterodine Tartrate) 4mg tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Detrusitol retard cap(242)" Then
                RichTextBox1.AppendText(vbCrLf & "Detrusitol retard (Tolterodine Tartrate) 4mg cap once daily")
                RichTextBox1.AppendText(vbCrLf & "كبسولة واحدة مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Detrol LA cap(243)" Then
                RichTextBox1.AppendText(vbCrLf & "Detrol LA (Tolterodine Tartrate) 4mg cap once daily")
                RichTextBox1.AppendText(vbCrLf & "كبسولة واحدة مرة واحدة يوميا")
            End If


            ' 10 mg once a day, 70 mg a week, with no duration on either line.
            If Form1.mylist.Items(i) = "Uripan XR tab(244)" Then
                RichTextBox1.AppendText(vbCrLf & "Uripan XR (Oxybutynin) 10mg tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة واحدة يوميا")
            End If


            ' 50 mg once a day; (245) and (246) differ only in brand.
            If Form1.mylist.Items(i) = "Betmiga tab(245)" Then
                RichTextBox1.AppendText(vbCrLf & "Betmiga (mirabegron) 50 mg tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Myrbetriq tab(246)" Then
                RichTextBox1.AppendText(vbCrLf & "Myrbetriq (mirabegron) 50 mg tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة واحدة يوميا")
            End If


            ' Twice daily for 5 days is 10 tablets, giving 8 g of sulphamethoxazole and 1.6 g of
            ' trimethoprim in all.
            If Form1.mylist.Items(i) = "Septazole forte tab(247)" Then
                RichTextBox1.AppendText(vbCrLf & "Septazole forte (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعة لمدة 5 أيام")
            End If

            If Form1.mylist.Items(i) = "Septrin DS tab(248)" Then
                RichTextBox1.AppendText(vbCrLf & "Septrin DS (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعة لمدة 5 أيام")
            End If

            ' This key has no "tab" between the name and the number, unlike (247) and (248). A
            ' list item written with "tab" would not match it.
            If Form1.mylist.Items(i) = "Bactrim DS(249)" Then
                RichTextBox1.AppendText(vbCrLf & "Bactrim DS (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعة لمدة 5 أيام")
            End If


            ' 100 mg every 12 hours for 5 days is 10 tablets, or 1 g.
            If Form1.mylist.Items(i) = "Macrobid tab(250)" Then
                RichTextBox1.AppendText(vbCrLf & "Macrobid (nitrofurantoin monohydrate/macrocrystals) 100 mg tab twice daily for 5 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعة لمدة 5 أيام")
            End If

            If Form1.mylist.Items(i) = "Macrofuran tab(251)" Then
                RichTextBox1.AppendText(vbCrLf & "Macrofuran (nitrofurantoin monohydrate/macrocrystals) 100 mg tab twice daily for 5 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعة لمدة 5 أيام")
            End If


            ' 250 mg twice daily for 3 days is 6 tablets, or 1.5 g. Compare (131), which gives 500
            ' mg over the same 3 days.
            If Form1.mylist.Items(i) = "Ciprobay tab(252)" Then
                RichTextBox1.AppendText(vbCrLf & "Ciprobay (ciprofloxacin) 250 mg tab twice daily for 3 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعة لمدة 3 أيام")
            End If

            If Form1.mylist.Items(i) = "Ciprocin tab(253)" Then
                RichTextBox1.AppendText(vbCrLf & "Ciprocin (ciprofloxacin) 250 mg tab twice daily for 3 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعة لمدة 3 أيام")
            End If


            ' 250 mg three times daily for 7 days is 21 doses, or 5.25 g.
            If Form1.mylist.Items(i) = "Bacticlor tab(254)" Then
                RichTextBox1.AppendText(vbCrLf & "Bacticlor (cefaclor) 250 mg cap 3 times daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 8 ساعة لمدة 7 أيام")
            End If


            ' Starting on cycle day 3 to 5 and taking one tablet for 5 days puts the last tablet
            ' on day 7 to 9.
            If Form1.mylist.Items(i) = "Clomid tab(255)" Then
                RichTextBox1.AppendText(vbCrLf & "Clomid (Clomiphene citrate) 50mg tablet once daily for 5 days starting from day 3-5 of the cycle")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا لمدة 5 أيام بداية من اليوم الثالث للخامس من الدورة")
            End If

            If Form1.mylist.Items(i) = "Clomifert tab(255)" Then
                RichTextBox1.AppendText(vbCrLf & "Clomifert (Clomiphene citrate) 50mg tablet once daily for 5 days starting from day 3-5 of the cycle")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا لمدة 5 أيام بداية من اليوم الثالث للخامس من الدورة")
            End If

            ' At 2.5 mg a day for 5 days the course is 12.5 mg per cycle.
            If Form1.mylist.Items(i) = "Letrozole tab(255)" Then
                RichTextBox1.AppendText(vbCrLf & "Letrozole (Letrozole) 2.5 mg tab once daily for 5 days starting from day 3-5 of the cycle")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا لمدة 5 أيام بداية من اليوم الثالث للخامس من الدورة")
            End If

            If Form1.mylist.Items(i) = "Femara tab(255)" Then
                RichTextBox1.AppendText(vbCrLf & "Femara (Letrozole) 2.5 mg tab once daily for 5 days starting from day 3-5 of the cycle")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا لمدة 5 أيام بداية من اليوم الثالث للخامس من الدورة")
            End If


            ' This key is matched by the name in the list, but the printed line uses another
            ' product name.
            If Form1.mylist.Items(i) = "HMG amp(255)" Then
                RichTextBox1.AppendText(vbCrLf & "Pergonal (HMG [75IU FSH, 75IU LH] amp starting on day 2 of the cycle")
                RichTextBox1.AppendText(vbCrLf & "أمبول مرة واحدة يوميا ابتداء من اليوم التانى للدورة")
            End If

            ' The word in the key ("amp") need not match the form printed ("syringe", "prefpen").
            ' Only the key has to match the list item.
            If Form1.mylist.Items(i) = "Gonal F 75 amp(256)" Then
                RichTextBox1.AppendText(vbCrLf & "Gonal F 75 (75IU FSH) syringe")
                RichTextBox1.AppendText(vbCrLf & "أمبول مرة واحدة يوميا ابتداء من اليوم التانى للدورة")
            End If

            ' Keys (256) to (258) reuse the Arabic line from (255): one ampoule a day from cycle
            ' day 2. Their English lines give only strength and form.
            If Form1.mylist.Items(i) = "Gonal F 150 amp(257)" Then
                RichTextBox1.AppendText(vbCrLf & "Gonal F 150 (150IU FSH) amp")
                RichTextBox1.AppendText(vbCrLf & "أمبول مرة واحدة يوميا ابتداء من اليوم التانى للدورة")
            End If

            ' The key says "amp" while the printed form is "prefpen". 300 IU is four times the 75
            ' IU of key (256).
            If Form1.mylist.Items(i) = "Gonal F 300 amp(258)" Then
                RichTextBox1.AppendText(vbCrLf & "Gonal F 300 (300IU FSH) prefpen")
                RichTextBox1.AppendText(vbCrLf & "أمبول مرة واحدة يوميا ابتداء من اليوم التانى للدورة")
            End If


            ' These keys have a space before the parenthesis. Without it they would never match.
            If Form1.mylist.Items(i) = "Choriomon 5000 (259)" Then
                RichTextBox1.AppendText(vbCrLf & "Choriomon 5000 [5000IU HCG] vial")
                ' The Arabic line says one injection as the doctor directs, so no count or
                ' schedule is printed.
                RichTextBox1.AppendText(vbCrLf & "أمبول للحقن مرة واحدة وفق تعليمات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Choriofactor 5000 (260)" Then
                RichTextBox1.AppendText(vbCrLf & "Choriofactor 5000 (HMG [5000IU HCG] amp")
                RichTextBox1.AppendText(vbCrLf & "أمبول للحقن مرة واحدة وفق تعليمات الطبيب")
            End If


            ' The dose rises by one 500 mg tablet each week: 500 mg in week 1, 1000 mg in week 2,
            ' and the 1500 mg target of 3 tablets from week 3 on.
            If Form1.mylist.Items(i) = "Glucolight XR 500 (261)" Then
                RichTextBox1.AppendText(vbCrLf & "Glucolight XR (Metformin) 500 mg PO once daily with dinner; increae by 500 mg/day every Week; targeting 1500 mg/day")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا مع العشاء وتزيد الجرعة إلى قرصين بعد أسبوع ثم 3 أقراص بعد أسبوعين")
            End If


            ' Two 25 mg tablets twice a day is 100 mg daily.
            If Form1.mylist.Items(i) = "Aldactone 25mg (263)" Then
                RichTextBox1.AppendText(vbCrLf & "Aldactone (Spironolactone) 25 mg 2 tab twice daily")
                RichTextBox1.AppendText(vbCrLf & "قرصين مرتين فى اليوم صباحا ومساءا")
            End If


            ' Twice daily with no duration. The Arabic line names the face as the place to apply
            ' it.
            If Form1.mylist.Items(i) = "Flornith cream (264)" Then
                RichTextBox1.AppendText(vbCrLf & "Flornith 13.9% (Eflornithine hcl) cream applied twice daily")
                RichTextBox1.AppendText(vbCrLf & "كريم للوجه مرتين فى اليوم")
            End If


            ' 120 mg with each of three main meals is 360 mg a day, or 2520 mg a week.
            If Form1.mylist.Items(i) = "Orlistat cap (266)" Then
                RichTextBox1.AppendText(vbCrLf & "Orlistat (Orlistat) 120 mg cap orally 3 times a day with each main meal")
                RichTextBox1.AppendText(vbCrLf & "كبسولة 3 مرات يوميا مع الوجبات")
            End If


            ' From here on the keys carry no number in parentheses, so the product text alone must
            ' match the list item.
            If Form1.mylist.Items(i) = "Nolvadex tab" Then
                ' 20 mg a day for 5 days is 100 mg per cycle. The day 3 to 5 start is the same as
                ' for the (255) keys.
                RichTextBox1.AppendText(vbCrLf & "Nolvadex (Tamoxifen) 20 mg tab once daily for 5 days starting from day 3-5 of the cycle")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد يوميا لمدة 5 أيام إبتداء من اليوم الثالث للخامس من الدورة")
            End If


            ' The vial and syringe keys from here share one Arabic line: one ampoule a day as the
            ' doctor directs. Only the English line carries the strength.
            If Form1.mylist.Items(i) = "IVF-M 75 vial" Then
                RichTextBox1.AppendText(vbCrLf & "IVF-M 75 (75 IU] vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "IVF-M 150 vial" Then
                RichTextBox1.AppendText(vbCrLf & "IVF-M 150 (150 IU] vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Menopure 75 vial" Then
                RichTextBox1.AppendText(vbCrLf & "Menopure 75 (75 IU] vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If


            If Form1.mylist.Items(i) = "Menogone 75 vial" Then
                RichTextBox1.AppendText(vbCrLf & "Menogone 75 (75 IU] vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Merional 75 vial" Then
                RichTextBox1.AppendText(vbCrLf & "Merional 75 (75 IU] vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "MerioFort 75 vial" Then
                RichTextBox1.AppendText(vbCrLf & "MerioFort 75 (75 IU] vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "MerioFort 150 vial" Then
                RichTextBox1.AppendText(vbCrLf & "MerioFort 150 (150 IU] vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Fostimon 75 vial" Then
                RichTextBox1.AppendText(vbCrLf & "Fostimon 75 (75IU FSH) vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Fostimon 150 vial" Then
                RichTextBox1.AppendText(vbCrLf & "Fostimon 150 (150IU FSH) vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Bravelle 75 vial" Then
                RichTextBox1.AppendText(vbCrLf & "Bravelle 75 (75IU FSH) vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            ' This product has four syringe keys, 75, 150, 225 and 300 IU, each 75 IU more than
            ' the last, so 225 IU is three times the smallest.
            If Form1.mylist.Items(i) = "Follitrope 75 syringe" Then
                RichTextBox1.AppendText(vbCrLf & "Follitrope 75 (75IU FSH) pre-filled syringe")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Follitrope 150 syringe" Then
                RichTextBox1.AppendText(vbCrLf & "Follitrope 150 (150IU FSH) pre-filled syringe")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Follitrope 225 syringe" Then
                RichTextBox1.AppendText(vbCrLf & "Follitrope 225 (225IU FSH) pre-filled syringe")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Follitrope 300 syringe" Then
                RichTextBox1.AppendText(vbCrLf & "Follitrope 300 (300IU FSH) pre-filled syringe")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            ' 900 IU is three times the 300 IU pen at (258). This key has no number and is matched
            ' by its text alone.
            If Form1.mylist.Items(i) = "Gonal F 900 prefpen" Then
                RichTextBox1.AppendText(vbCrLf & "Gonal F 900 (900IU FSH) prefpen")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If


            If Form1.mylist.Items(i) = "Puregone 100 vial" Then
                RichTextBox1.AppendText(vbCrLf & "Puregone 100 (100IU FSH) vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            ' Two 75 IU vials hold the same 150 IU as the single 150 IU vial of the next key.
            If Form1.mylist.Items(i) = "Gonapure 75 vial" Then
                RichTextBox1.AppendText(vbCrLf & "Gonapure 75 (75IU FSH) vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Gonapure 150 vial" Then
                RichTextBox1.AppendText(vbCrLf & "Gonapure 150 (150IU FSH) vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If


            If Form1.mylist.Items(i) = "Luvaris 75 vial" Then
                RichTextBox1.AppendText(vbCrLf & "Luvaris 75 (75IU LH) vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            ' One vial holds 75 IU LH and 150 IU FSH, the same amounts as one Luvaris 75 vial and
            ' one Gonapure 150 vial.
            If Form1.mylist.Items(i) = "Pergoveris vial" Then
                RichTextBox1.AppendText(vbCrLf & "Pergoveris (75IU LH & 150IU FSH) vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            ' 0.1 mg is 100 mcg. The 3.75 mg key below holds 37.5 times that amount.
            If Form1.mylist.Items(i) = "Decapeptyl 0.1 syringe" Then
                RichTextBox1.AppendText(vbCrLf & "Decapeptyl 0.1 mg syringe")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Decapeptyl 3.75 syringe" Then
                RichTextBox1.AppendText(vbCrLf & "Decapeptyl 3.75 mg syringe")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Triptofem 0.1 syringe" Then
                RichTextBox1.AppendText(vbCrLf & "Triptofem 0.1 mg syringe")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If


            ' The key ends in "mg" with no form word, unlike the vial and syringe keys around it.
            ' The list item must match that ending exactly.
            If Form1.mylist.Items(i) = "Cetrotide 0.25 mg" Then
                RichTextBox1.AppendText(vbCrLf & "Cetrotide 0.25 mg solvent And powder")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            ' 0.25 mg in 0.5 ml is 0.5 mg per ml.
            If Form1.mylist.Items(i) = "Orgalutran 0.25 mg" Then
                RichTextBox1.AppendText(vbCrLf & "Orgalutran 0.25 mg/0.5 ml syringe")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If


            If Form1.mylist.Items(i) = "IVF-C 5000 vial" Then
                RichTextBox1.AppendText(vbCrLf & "IVF-C 5000 (HMG [5000IU HCG] vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If


            ' 250 micrograms is 0.25 mg. The key writes "mcg" while the printed line spells the
            ' unit out.
            If Form1.mylist.Items(i) = "Ovitrelle 250 mcg vial" Then
                RichTextBox1.AppendText(vbCrLf & "Ovitrelle (recombinant HCG) 250 microgram vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If


            ' 400 mg every 12 hours is 800 mg a day, as the Arabic 12-hour wording gives.
            If Form1.mylist.Items(i) = "Prontogest 400 vag supp" Then
                RichTextBox1.AppendText(vbCrLf & "Prontogest 400 mg vaginal supp, twice daily")
                RichTextBox1.AppendText(vbCrLf & "لبوس مهبلى كل 12 ساعة")
            End If

            ' The key puts "IM" before the strength, unlike "Prontogest 400 vag supp", so each key
            ' keeps its own word order.
            If Form1.mylist.Items(i) = "Prontogest IM 100" Then
                RichTextBox1.AppendText(vbCrLf & "Prontogest 100 mg IM, once daily")
                RichTextBox1.AppendText(vbCrLf & "حقنة عن طريق العضل مرة واحدة يوميا")
            End If


            ' 400 mcg is 0.4 mg.
            If Form1.mylist.Items(i) = "Folic acid 400 cap" Then
                RichTextBox1.AppendText(vbCrLf & "Folic acid 400 mcg cap, once daily")
                RichTextBox1.AppendText(vbCrLf & "كبسولة عن طريق الفم مرة واحدة يوميا")
            End If


            ' "(wt)" in the key is plain text and not a key number. Both printed lines limit use
            ' to the white tablets.
            If Form1.mylist.Items(i) = "Cycloprognova tab (wt)" Then
                RichTextBox1.AppendText(vbCrLf & "Cycloprognova tab (white tabs only) once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص عن طريق الفم مرة واحدة يوميا - تستخدم الأقراص البيضاء فقط")
            End If

            ' 2 mg once a day with no duration. This is the last check each loop item passes
            ' through before its closing line break.
            If Form1.mylist.Items(i) = "Estrofem tab" Then
                RichTextBox1.AppendText(vbCrLf & "Estrofem 2 mg tab, once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص عن طريق الفم مرة واحدة يوميا")
            End If


            ' One extra line break follows each item, matched or not. A picked item with no
            ' matching key therefore shows only as an extra empty line, with no message.
            RichTextBox1.AppendText(vbCrLf)
            ' Stops once i reaches strlenght, leaving the last index for the block below.
            i = i + 1
        End While

        ' Handles only the last item. For 3 items i is 2 here and equals strlenght. For an empty
        ' list strlenght is -1 and i is 0, so this is skipped. For a single item the loop never
        ' ran, and this handles index 0.
        If strlenght = i Then
            ' Every check below copies the loop body key for key and text for text. A key added or
            ' changed in only one copy prints only when the item is not last, or only when it is
            ' last.
            If Form1.mylist.Items(i) = "Provera 10 mg(1)" Then
                ' With a single picked item, strlenght and i are both 0, so this block is the only
                ' path that prints it. Picking only "Provera 10 mg(1)" gives the twelve empty
                ' lines, these two lines and one closing line break.
                RichTextBox1.AppendText(vbCrLf & "Provera (MPA) 10 mg PO once daily 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة فى اليوم لمدة أسبوع")
            End If

            ' Trace with two picks, "Aygestin 5mg(3)" then "Steronate 5mg(2)": strlenght is 1, the
            ' loop prints Aygestin for index 0, and this check prints Steronate for index 1, so
            ' entries follow pick order, not key order.
            If Form1.mylist.Items(i) = "Steronate 5mg(2)" Then
                RichTextBox1.AppendText(vbCrLf & "Steronate (Norethindrone acetate) 5 mg tab PO once daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة فى اليوم لمدة أسبوع")
            End If

            If Form1.mylist.Items(i) = "Aygestin 5mg(3)" Then
                RichTextBox1.AppendText(vbCrLf & "Aygestin (Norethindrone acetate) 5 mg tab PO once daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة فى اليوم لمدة أسبوع")
            End If

            ' This check compares against the same "Cidulot nor" text as the loop, so an item
            ' matched there also matches here. Key (28), spelled differently, is a separate entry
            ' in both places.
            If Form1.mylist.Items(i) = "Cidulot nor 5mg(4)" Then
                RichTextBox1.AppendText(vbCrLf & "Cidolut Nor (Norethindrone acetate) 5 mg tab PO once daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة فى اليوم لمدة أسبوع")
            End If

            If Form1.mylist.Items(i) = "Prometrium 200mg(5)" Then
                RichTextBox1.AppendText(vbCrLf & "Prometrium (Micronized Progesterone) 200 mg cap X 2 oral daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "كبسولتين مرة فى اليوم يوميا لمدة أسبوع")
            End If

            If Form1.mylist.Items(i) = "Utrogestan 200mg(6)" Then
                RichTextBox1.AppendText(vbCrLf & "Utrogestan (Micronized Progesterone) 200 mg cap X 2 oral daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "كبسولتين مرة فى اليوم يوميا لمدة أسبوع")
            End If

            If Form1.mylist.Items(i) = "Premarin 1.25mg(7)" Then
                RichTextBox1.AppendText(vbCrLf & "Premarin (Conjugated equine estrogen) tab 1.25mg PO once daily 21 days")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة فى اليوم يوميا لمدة 21 يوما")
            End If

            If Form1.mylist.Items(i) = "Estrace 2mg(8)" Then
                RichTextBox1.AppendText(vbCrLf & "Estrace (Estradiol) 2mg tab PO once daily for 21 days")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة فى اليوم يوميا لمدة 21 يوما")
            End If

            ' After a match, every later check still runs for the same index because none of them
            ' ends the block early. The other keys fail to match and append nothing.
            If Form1.mylist.Items(i) = "Ovestin 2mg(9)" Then
                RichTextBox1.AppendText(vbCrLf & "Ovestin (Estradiol) 1mg X 2 PO once daily for 21 days")
                RichTextBox1.AppendText(vbCrLf & "قرصين مرة فى اليوم يوميا لمدة 21 يوما")
            End If

            If Form1.mylist.Items(i) = "Dostinex 0.5mg(10)" Then
                RichTextBox1.AppendText(vbCrLf & "Dostinex (Cabergoline) tab 0.5 mg PO once weekly")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة أسبوعيا")
            End If

            If Form1.mylist.Items(i) = "Cabergamoun 0.5mg(11)" Then
                RichTextBox1.AppendText(vbCrLf & "Cabergamoun (Cabergoline) tab 0.5 mg PO once weekly")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة أسبوعيا")
            End If

            If Form1.mylist.Items(i) = "Elonda 0.5mg(12)" Then
                RichTextBox1.AppendText(vbCrLf & "Elonda (Cabergoline) 0.5 mg tab PO once weekly")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة أسبوعيا")
            End If

            If Form1.mylist.Items(i) = "Parlodel 2.5mg(13)" Then
                RichTextBox1.AppendText(vbCrLf & "Parlodel (Bromocriptine) 2.5 mg tab PO once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة فى اليوم")
            End If

            If Form1.mylist.Items(i) = "Lactodel 2.5mg(14)" Then
                RichTextBox1.AppendText(vbCrLf & "Lactodel (Bromocriptine) 2.5 mg tab PO once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة فى اليوم")
            End If

            If Form1.mylist.Items(i) = "Dopagon 2.5mg(15)" Then
                RichTextBox1.AppendText(vbCrLf & "Dopagon (Bromocriptine) 2.5 mg tab PO once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة فى اليوم")
            End If

            ' Trace with only "Norprolac 75 mcg(16)" picked: strlenght is 0, the loop test 0 > 0
            ' is false, and this check alone writes the entry before the single closing line
            ' break.
            If Form1.mylist.Items(i) = "Norprolac 75 mcg(16)" Then
                RichTextBox1.AppendText(vbCrLf & "Norprolac (Quinagolide) 75 mcg tab PO once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة فى اليوم")
            End If


            ' When this pill is last and an anti-nausea key such as (23) was picked earlier, the
            ' anti-nausea entry prints higher up, because the loop writes earlier indices first.
            If Form1.mylist.Items(i) = "Microcept tab(17)" Then
                RichTextBox1.AppendText(vbCrLf & "Microcept tab 3 times/day for 7 days")
                RichTextBox1.AppendText(vbCrLf & "ثلاث أقراص يوميا لمدة أسبوع - يؤخد مع مضاد القىء")
            End If

            If Form1.mylist.Items(i) = "Nordette tab(18)" Then
                RichTextBox1.AppendText(vbCrLf & "Nordette tab 3 times/day for 7 days")
                RichTextBox1.AppendText(vbCrLf & "ثلاث أقراص يوميا لمدة أسبوع - يؤخد مع مضاد القىء")
            End If

            If Form1.mylist.Items(i) = "Cilest tab(19)" Then
                RichTextBox1.AppendText(vbCrLf & "Cilest tab 3 times/day for 7 days")
                RichTextBox1.AppendText(vbCrLf & "ثلاث أقراص يوميا لمدة أسبوع - يؤخد مع مضاد القىء")
            End If

            If Form1.mylist.Items(i) = "Gynera tab(20)" Then
                RichTextBox1.AppendText(vbCrLf & "Gynera tab 3 times/day for 7 days")
                RichTextBox1.AppendText(vbCrLf & "ثلاث أقراص يوميا لمدة أسبوع - يؤخد مع مضاد القىء")
            End If

            If Form1.mylist.Items(i) = "Yasmin tab(21)" Then
                RichTextBox1.AppendText(vbCrLf & "Yasmin tab 3 times/day for 7 days")
                RichTextBox1.AppendText(vbCrLf & "ثلاث أقراص يوميا لمدة أسبوع - يؤخد مع مضاد القىء")
            End If

            If Form1.mylist.Items(i) = "Enpresse tab(22)" Then
                RichTextBox1.AppendText(vbCrLf & "Enpresse tab 3 times/day for 7 days")
                RichTextBox1.AppendText(vbCrLf & "ثلاث أقراص يوميا لمدة أسبوع - يؤخد مع مضاد القىء")
            End If


            ' The key "Primpran" and the printed "Primperan" are the same pair as in the loop, so
            ' one list item spelling works in either place.
            If Form1.mylist.Items(i) = "Primpran 10mg(23)" Then
                RichTextBox1.AppendText(vbCrLf & "Primperan (Metoclopramide) 10mg tab 3 times/day as needed for nausea")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد 3 مرات يوميا حسب الحاجة")
            End If

            If Form1.mylist.Items(i) = "Motilium 10mg(24)" Then
                RichTextBox1.AppendText(vbCrLf & "Motilium (domperidone) 10mg tab 3 times/day as needed for nausea")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد 3 مرات يوميا حسب الحاجة")
            End If

            If Form1.mylist.Items(i) = "Reglan 10mg(25)" Then
                RichTextBox1.AppendText(vbCrLf & "Reglan (Metoclopramide) 10mg tab up to 3 times/day as needed for nausea")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد 3 مرات يوميا حسب الحاجة")
            End If


            If Form1.mylist.Items(i) = "Steronate 5mg(26)" Then
                RichTextBox1.AppendText(vbCrLf & "Steronate (Norethindrone acetate) 5 mg tab PO 2 tabs/daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرصين يوميا لمدة أسبوع")
            End If

            If Form1.mylist.Items(i) = "Aygestin 5mg(27)" Then
                RichTextBox1.AppendText(vbCrLf & "Aygestin (Norethindrone acetate) 5 mg tab PO 2 tabs/daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرصين يوميا لمدة أسبوع")
            End If

            If Form1.mylist.Items(i) = "Cidolut Nor 5mg(28)" Then
                RichTextBox1.AppendText(vbCrLf & "Cidolut Nor (Norethindrone acetate) 5 mg tab PO 2 tabs/daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرصين يوميا لمدة أسبوع")
            End If


            ' The last index reaches this check even if the same text was picked earlier. Two
            ' picks of "Kapron 500mg(29)" print the entry twice, once from the loop and once here.
            If Form1.mylist.Items(i) = "Kapron 500mg(29)" Then
                RichTextBox1.AppendText(vbCrLf & "Kapron (Tranexamic acid) 500 mg tab PO 3 times daily till bleeding stops")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد 3 مرات يوميا حتى توقف النزف بحد أقصى 5 أيام")
            End If

            If Form1.mylist.Items(i) = "Cyklokapron 500mg(30)" Then
                RichTextBox1.AppendText(vbCrLf & "Cyklokapron (Tranexamic acid) 500 mg tab PO 3 times daily till bleeding stops")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد 3 مرات يوميا حتى توقف النزف بحد أقصى 5 أيام")
            End If


            ' For a three-item list ending in "Zoladex 3.6(31)", i is 2 here, and the loop has
            ' already printed indices 0 and 1, each with its trailing line break.
            If Form1.mylist.Items(i) = "Zoladex 3.6(31)" Then
                RichTextBox1.AppendText(vbCrLf & "Zoladex (Goserelin) 3.6 mg SC amp once")
                RichTextBox1.AppendText(vbCrLf & "حقنة تحت الجلد لمرة واحدة تعطى بمعرفة الطبيب")
            End If


            If Form1.mylist.Items(i) = "Steronate 5mg(38)" Then
                RichTextBox1.AppendText(vbCrLf & "Steronate (Norethindrone acetate) 5 mg tab PO 2 tabs/daily from day 16 to 25 of the cycle")
                RichTextBox1.AppendText(vbCrLf & "قرصين يوميا من اليوم ال16 إلى اليوم ال25 بعد بدء الدورة")
            End If


            If Form1.mylist.Items(i) = "Aygestin 5mg(39)" Then
                RichTextBox1.AppendText(vbCrLf & "Aygestin (Norethindrone acetate) 5 mg tab PO 2 tabs/daily from day 16 to 25 of the cycle")
                RichTextBox1.AppendText(vbCrLf & "قرصين يوميا من اليوم ال16 إلى اليوم ال25 بعد بدء الدورة")
            End If

            If Form1.mylist.Items(i) = "Cidolut Nor 5mg(40)" Then
                RichTextBox1.AppendText(vbCrLf & "Cidolut Nor (Norethindrone acetate) 5 mg tab PO 2 tabs/daily from day 16 to 25 of the cycle")
                RichTextBox1.AppendText(vbCrLf & "قرصين يوميا من اليوم ال16 إلى اليوم ال25 بعد بدء الدورة")
            End If


            If Form1.mylist.Items(i) = "Kapron 500mg(41)" Then
                RichTextBox1.AppendText(vbCrLf & "Kapron (Tranexamic acid) 500 mg tab PO 3 times daily during menses (maximum 5 days)")
                RichTextBox1.AppendText(vbCrLf & "قرص 3 مرات يوميا أثناء الدورة بحد أقصى 5 أيام")
            End If

            If Form1.mylist.Items(i) = "Cyklokapron 500mg(42)" Then
                RichTextBox1.AppendText(vbCrLf & "Cyklokapron (Tranexamic acid) 500 mg tab PO 3 times daily during menses (maximum 5 days)")
                RichTextBox1.AppendText(vbCrLf & "قرص 3 مرات يوميا أثناء الدورة بحد أقصى 5 أيام")
            End If


            ' As the last item this prints the same two lines the loop would. A change to strength
            ' or interval must reach both places so the output does not depend on position.
            If Form1.mylist.Items(i) = "Zoladex 10.8(44)" Then
                RichTextBox1.AppendText(vbCrLf & "Zoladex (Goserelin) 10.8 mg SC amp every 3 months")
                RichTextBox1.AppendText(vbCrLf & "حقنة تحت الجلد كل 3 أشهر بمعرفة الطبيب")
            End If

            If Form1.mylist.Items(i) = "Danazant 200mg(45)" Then
                RichTextBox1.AppendText(vbCrLf & "Danazant (Danazol) 200 mg cap PO once daily for 3 months")
                RichTextBox1.AppendText(vbCrLf & "كبسولة واحدة فى اليوم يوميا لمدة 3 أشهر")
            End If

            If Form1.mylist.Items(i) = "Danazol 200mg(46)" Then
                RichTextBox1.AppendText(vbCrLf & "Danazol (Danazol) 200 mg cap PO once daily for 3 months")
                RichTextBox1.AppendText(vbCrLf & "كبسولة واحدة فى اليوم يوميا لمدة 3 أشهر")
            End If

            If Form1.mylist.Items(i) = "Danol 200mg(47)" Then
                RichTextBox1.AppendText(vbCrLf & "Danol (Danazol) 200 mg cap PO once daily for 3 months")
                RichTextBox1.AppendText(vbCrLf & "كبسولة واحدة فى اليوم يوميا لمدة 3 أشهر")
            End If

            ' With five picks ending in "Profen 600mg(48)", strlenght and i are both 4 here;
            ' indices 0 to 3 came from the loop.
            If Form1.mylist.Items(i) = "Profen 600mg(48)" Then
                RichTextBox1.AppendText(vbCrLf & "Profen (Ibuprofen) 600 mg tab PO once daily during menses")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد يوميا أثناء الدورة")
            End If

            If Form1.mylist.Items(i) = "Ibuprofen 600mg(49)" Then
                RichTextBox1.AppendText(vbCrLf & "Ibuprofen (Ibuprofen) 600 mg tab PO once daily during menses")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد يوميا أثناء الدورة")
            End If

            If Form1.mylist.Items(i) = "Advil 600mg(50)" Then
                RichTextBox1.AppendText(vbCrLf & "Advil (Ibuprofen) 600 mg tab PO once daily during menses")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد يوميا أثناء الدورة")
            End If


            If Form1.mylist.Items(i) = "Haemostop 500mg(51)" Then
                RichTextBox1.AppendText(vbCrLf & "Haemostop (Etamsylate) 500 mg tab PO 3 times daily during menses")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد 3 مرات يوميا أثناء الدورة")
            End If

            If Form1.mylist.Items(i) = "Dicynone 500mg(52)" Then
                RichTextBox1.AppendText(vbCrLf & "Dicynone (Etamsylate) 500 mg tab PO 3 times daily during menses")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد 3 مرات يوميا أثناء الدورة")
            End If


            ' If the last pick is (48) and an earlier one (53), both entries print, the (53)
            ' wording above the (48) wording.
            If Form1.mylist.Items(i) = "Profen 600mg(53)" Then
                RichTextBox1.AppendText(vbCrLf & "Profen (Ibuprofen) 600 mg tab PO once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا أثناء الأعراض")
            End If

            If Form1.mylist.Items(i) = "Ibuprofen 600mg(54)" Then
                RichTextBox1.AppendText(vbCrLf & "Ibuprofen (Ibuprofen) 600 mg tab PO once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا أثناء الأعراض")
            End If

            If Form1.mylist.Items(i) = "Advil 600mg(55)" Then
                RichTextBox1.AppendText(vbCrLf & "Advil (Ibuprofen) 600 mg tab PO once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا أثناء الأعراض")
            End If



            ' If dosing starts exactly two days before, twice daily at 2.5 mg means 10 mg is taken
            ' before the headache day itself.
            If Form1.mylist.Items(i) = "No-Migrain Z 2.5mg(56)" Then
                RichTextBox1.AppendText(vbCrLf & "No-Migrain z (Zolmitriptan) 2.5 mg tab PO twice daily starting 2 days before expected headache")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرتين يوميا تبدأ يومين قبل بدأ الأعراض")
            End If

            If Form1.mylist.Items(i) = "Zomig 2.5mg(57)" Then
                RichTextBox1.AppendText(vbCrLf & "Zomig (Zolmitriptan) 2.5 mg tab PO twice daily starting 2 days before expected headache")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرتين يوميا تبدأ يومين قبل بدأ الأعراض")
            End If

            If Form1.mylist.Items(i) = "Frova 2.5mg(58)" Then
                RichTextBox1.AppendText(vbCrLf & "Frova (Frovatriptan) 2.5 mg tab 4 tab then twice daily starting 2 days before expected headache")
                RichTextBox1.AppendText(vbCrLf & "أربع أقراص مرة واحدة ثم قرص مرتين يوميا يومين قبل بدء الأعراض")
            End If


            ' For a cycle ending on day 30, starting on day 15 gives 16 daily tablets, or 1920 mg
            ' of magnesium before the next period.
            If Form1.mylist.Items(i) = "Sandoz magnesium 120mg(59)" Then
                RichTextBox1.AppendText(vbCrLf & "Sandoz magnesium (Magnesium) tab 120mg PO once daily from day 15 of the cycle")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة يوميا بداية من اليوم ال15 بعد الدورة وحتى الدورة التالية")
            End If


            If Form1.mylist.Items(i) = "Estrace 1mg(60)" Then
                RichTextBox1.AppendText(vbCrLf & "Estrace (Estradiol) 1mg tab PO once daily during mesntrual week")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد يوميا أثناء الدورة")
            End If

            If Form1.mylist.Items(i) = "Ovestin 1mg(61)" Then
                RichTextBox1.AppendText(vbCrLf & "Ovestin (Estradiol) 1mg tab PO once daily during mesntrual week")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد يوميا أثناء الدورة")
            End If


            ' Half of 50 mg is 25 mg. Over days 14 to 28 that is 15 doses, or 375 mg.
            If Form1.mylist.Items(i) = "Deprestat 50mg(62)" Then
                RichTextBox1.AppendText(vbCrLf & "Deprestat (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle")
                RichTextBox1.AppendText(vbCrLf & "نص قرص يوميا من اليوم ال 14 بعد الدورة وحتى الدورة التالية")
            End If

            If Form1.mylist.Items(i) = "Lustral 50mg(63)" Then
                RichTextBox1.AppendText(vbCrLf & "Lustral (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle")
                RichTextBox1.AppendText(vbCrLf & "نص قرص يوميا من اليوم ال 14 بعد الدورة وحتى الدورة التالية")
            End If

            If Form1.mylist.Items(i) = "Zoloft 50mg(64)" Then
                RichTextBox1.AppendText(vbCrLf & "Zoloft (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle")
                RichTextBox1.AppendText(vbCrLf & "نص قرص يوميا من اليوم ال 14 بعد الدورة وحتى الدورة التالية")
            End If


            If Form1.mylist.Items(i) = "Prozac 10mg(65)" Then
                RichTextBox1.AppendText(vbCrLf & "Prozac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle")
                RichTextBox1.AppendText(vbCrLf & "كبسولة واحدة يوميا من اليوم ال 14 بعد الدورة وحتى الدورة التالية")
            End If

            If Form1.mylist.Items(i) = "Alzac 10mg(66)" Then
                RichTextBox1.AppendText(vbCrLf & "Alzac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle")
                RichTextBox1.AppendText(vbCrLf & "كبسولة واحدة يوميا من اليوم ال 14 بعد الدورة وحتى الدورة التالية")
            End If

            If Form1.mylist.Items(i) = "Philozac 10mg(67)" Then
                RichTextBox1.AppendText(vbCrLf & "Philozac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle")
                RichTextBox1.AppendText(vbCrLf & "كبسولة واحدة يوميا من اليوم ال 14 بعد الدورة وحتى الدورة التالية")
            End If


            ' As the last item this prints the same twice-daily line as the loop. The Arabic line
            ' gives the count: one tablet twice a day.
            If Form1.mylist.Items(i) = "Xanax 0.25mg(68)" Then
                RichTextBox1.AppendText(vbCrLf & "Xanax (Alprazolam) 0.25mg tab PO twice daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرتين يوميا")
            End If

            If Form1.mylist.Items(i) = "Zolapar 0.25mg(69)" Then
                RichTextBox1.AppendText(vbCrLf & "Zolapar (Alprazolam) 0.25mg tab PO twice daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرتين يوميا")
            End If


            If Form1.mylist.Items(i) = "Yasmin tab(70)" Then
                RichTextBox1.AppendText(vbCrLf & "Yasmin (EE 0.03mg, drospirenone 3mg) tab once daily with a 4-day bill-free interval monthly")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة يوميا يوقف لمدة 4 أيام فقط كل شهر")
            End If

            ' As the last pick this prints an every-3-months text for 3.6 mg, while (190) and
            ' (202) print monthly and 4-weekly. Three picks of these keys print three different
            ' intervals.
            If Form1.mylist.Items(i) = "Zoladex amp(71)" Then
                RichTextBox1.AppendText(vbCrLf & "Zoladex (Goserelin) 3.6 mg SC amp every 3 months")
                RichTextBox1.AppendText(vbCrLf & "حقنة واحدة كل 3 شهور تحت الجلد تعطى بمعرفة الطبيب")
            End If

            If Form1.mylist.Items(i) = "Steronate tab(72)" Then
                RichTextBox1.AppendText(vbCrLf & "Steronate (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد 3 مرات يوميا 3 أيام قبل الموعد المتوقع للدورة")
            End If

            If Form1.mylist.Items(i) = "Aygestin tab(73)" Then
                RichTextBox1.AppendText(vbCrLf & "Aygestin (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد 3 مرات يوميا 3 أيام قبل الموعد المتوقع للدورة")
            End If

            If Form1.mylist.Items(i) = "Cidolut Nor tab(74)" Then
                RichTextBox1.AppendText(vbCrLf & "Cidolut Nor (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد 3 مرات يوميا 3 أيام قبل الموعد المتوقع للدورة")
            End If

            ' Twice daily for 7 days is 14 tablets of 500 mg. When this is the only pick, its
            ' entry is the first text after the empty lines.
            If Form1.mylist.Items(i) = "Flagyl tab(75)" Then
                RichTextBox1.AppendText(vbCrLf & "Flagyl (Metronidazole) 500 mg tab PO twice daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد عن طريق الفم مرتين فى اليوم لمدة 7 أيام")
            End If


            If Form1.mylist.Items(i) = "Dalacin v. cream(76)" Then
                RichTextBox1.AppendText(vbCrLf & "Dalacin (Clindamycin) 2% vaginal cream 5 gms daily for 5 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى 5 جم مرة فى اليوم لمدة 5 أيام")
            End If

            If Form1.mylist.Items(i) = "Vagiclind v. cream(77)" Then
                RichTextBox1.AppendText(vbCrLf & "Vagiclind (Clindamycin) 2% vaginal cream 5 gms daily for 5 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى 5 جم مرة فى اليوم لمدة 5 أيام")
            End If


            If Form1.mylist.Items(i) = "Metron v. gel(78)" Then
                RichTextBox1.AppendText(vbCrLf & "Metron (Metronidazole) 0.75% vaginal gel 5g once daily for 5 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى 5 جم مرة فى اليوم لمدة 5 أيام")
            End If

            If Form1.mylist.Items(i) = "Metronidazole v. gel(79)" Then
                RichTextBox1.AppendText(vbCrLf & "Metronidazole (Metronidazole) 0.75% vaginal gel 5g once daily for 5 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى 5 جم مرة فى اليوم لمدة 5 أيام")
            End If


            ' Twice weekly for 26 weeks is 52 applications. The 5 g amount appears only on the
            ' Arabic line here, as in the loop.
            If Form1.mylist.Items(i) = "Metron v. gel(80)" Then
                RichTextBox1.AppendText(vbCrLf & "Metron (Metronidazole) 0.75% vaginal gel twice weekly for 6 months")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى 5 جم مرتين فى الأسبوع لمدة 6 شهور")
            End If

            If Form1.mylist.Items(i) = "Metronidazole v. gel(81)" Then
                RichTextBox1.AppendText(vbCrLf & "Metronidazole (Metronidazole) 0.75% vaginal gel twice weekly for 6 months")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى 5 جم مرتين فى الأسبوع لمدة 6 شهور")
            End If

            If Form1.mylist.Items(i) = "Amriflucan cap(82)" Then
                RichTextBox1.AppendText(vbCrLf & "Amriflucan (Fluconazole) 150mg cap once monthly for 6 months")
                RichTextBox1.AppendText(vbCrLf & "كبسولة واحدة عن طريق الفم مرة كل شهر لمدة 6 شهور")
            End If

            If Form1.mylist.Items(i) = "Diflucan cap(83)" Then
                RichTextBox1.AppendText(vbCrLf & "Diflucan (Fluconazole) 150mg cap once monthly for 6 months")
                RichTextBox1.AppendText(vbCrLf & "كبسولة واحدة غن طريق الفم مرة كل شهر لمدة 6 شهور")
            End If

            If Form1.mylist.Items(i) = "Boricap v. supp(84)" Then
                RichTextBox1.AppendText(vbCrLf & "Boricap (Boric acid) 600mg vaginal supp once daily for 3 weeks")
                RichTextBox1.AppendText(vbCrLf & "لبوسة مهبلية مرة واحدة يوميا لمدة 3 أسابيع")
            End If

            If Form1.mylist.Items(i) = "Flugenil v. ovule(85)" Then
                RichTextBox1.AppendText(vbCrLf & "Flugenil (Boric acid) 600mg vaginal ovule once daily for 3 weeks")
                RichTextBox1.AppendText(vbCrLf & "لبوسة مهبلية مرة واحدة يوميا لمدة 3 أسابيع")
            End If


            ' A single 2 g dose. If the last two picks are (87) and (88), the loop prints (87) and
            ' this block prints the 7-day course after it.
            If Form1.mylist.Items(i) = "Flagyl tab(87)" Then
                RichTextBox1.AppendText(vbCrLf & "Flagyl (Metronidazole) 500mg 4 tabs once")
                RichTextBox1.AppendText(vbCrLf & "أربعة أقراص مرة واحدة عن طريق الفم")
            End If

            If Form1.mylist.Items(i) = "Flagyl tab(88)" Then
                RichTextBox1.AppendText(vbCrLf & "Flagyl (Metronidazole) 500mg 2 tabs daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرتين يوميا لمدة أسبوع")
            End If


            If Form1.mylist.Items(i) = "Fasigyn tab(89)" Then
                RichTextBox1.AppendText(vbCrLf & "Fasigyn (Tinidazole) 500mg 4 tabs once")
                RichTextBox1.AppendText(vbCrLf & "أربعة أقراص مرة واحدة عن طريق الفم")
            End If

            If Form1.mylist.Items(i) = "Tindamax tab(90)" Then
                RichTextBox1.AppendText(vbCrLf & "Tindamax (Tinidazole) 500mg 4 tabs once")
                RichTextBox1.AppendText(vbCrLf & "أربعة أقراص مرة واحدة عن طريق الفم")
            End If

            If Form1.mylist.Items(i) = "Fasigyn tab(91)" Then
                RichTextBox1.AppendText(vbCrLf & "Fasigyn (Tinidazole) 500mg tab 4 times/day for 2 weeks")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد كل 6 ساعات لمدة أسبوعين")
            End If

            If Form1.mylist.Items(i) = "Tindamax tab(92)" Then
                RichTextBox1.AppendText(vbCrLf & "Tindamax (Tinidazole) 500mg tab 4 times/day for 2 weeks")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد كل 6 ساعات لمدة أسبوعين")
            End If

            ' 1% of 5 g is 50 mg per dose. The Arabic line's two-week ceiling allows at most 14
            ' doses, or 700 mg.
            If Form1.mylist.Items(i) = "Clotrimazole v. cream(93)" Then
                RichTextBox1.AppendText(vbCrLf & "Clotrimazole (Clotrimazole) vaginal cream USP 1% 5 g 7 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى 5 جم يوميا لمدة أسبوع - حد أقصى أسبوعين")
            End If


            If Form1.mylist.Items(i) = "Candistan v. tab(94)" Then
                RichTextBox1.AppendText(vbCrLf & "Candistan (Clotrimazole) 200mg vaginal tablet for 3 days")
                RichTextBox1.AppendText(vbCrLf & "قرص مهبلى يوميا لمدة 3 أيام")
            End If

            If Form1.mylist.Items(i) = "Canesten v. tab(95)" Then
                RichTextBox1.AppendText(vbCrLf & "Canesten (Clotrimazole) 100mg vaginal tablet 2 tab daily for 3 days")
                RichTextBox1.AppendText(vbCrLf & "قرص مهبلى يوميا لمدة 3 أيام")
            End If


            If Form1.mylist.Items(i) = "Gynozol v. cream(96)" Then
                RichTextBox1.AppendText(vbCrLf & "Gynozol (Miconazole) 2% vaginal cream daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى مرة يوميا لمدة أسبوع")
            End If

            If Form1.mylist.Items(i) = "Gyno daktarin v. cream(97)" Then
                RichTextBox1.AppendText(vbCrLf & "Gyno daktarin (Miconazole) 2% vaginal cream daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى مرة يوميا لمدة أسبوع")
            End If

            If Form1.mylist.Items(i) = "Monistat v. cream(98)" Then
                RichTextBox1.AppendText(vbCrLf & "Monistat (Miconazole) 2% vaginal cream daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى مرة يوميا لمدة أسبوع")
            End If


            ' Three daily 200 mg suppositories is 600 mg in total, whichever copy prints it.
            If Form1.mylist.Items(i) = "Monicure v. supp(99)" Then
                RichTextBox1.AppendText(vbCrLf & "Monicure (Miconazole) 200mg vaginal suppository daily for 3 days")
                RichTextBox1.AppendText(vbCrLf & "لبوس مهبلى مرة يوميا لمدة 3 أيام")
            End If

            If Form1.mylist.Items(i) = "Miconazole nitrate v. supp(100)" Then
                RichTextBox1.AppendText(vbCrLf & "Miconazole nitrate (Miconazole) 200mg vaginal suppository daily for 3 days")
                RichTextBox1.AppendText(vbCrLf & "لبوس مهبلى مرة يوميا لمدة 3 أيام")
            End If


            If Form1.mylist.Items(i) = "Monistat 1 v. ointment(101)" Then
                RichTextBox1.AppendText(vbCrLf & "Monistat 1 (Tioconazole) 6.5% vaginal ointment once")
                RichTextBox1.AppendText(vbCrLf & "مرهم مهبلى يستخدم لمرة واحدة فقط")
            End If


            If Form1.mylist.Items(i) = "Fungican cap(102)" Then
                RichTextBox1.AppendText(vbCrLf & "Fungican (Fluconazole) 150mg cap once")
                RichTextBox1.AppendText(vbCrLf & "كبسولة عن طريق الفم لمرة واحدة")
            End If

            If Form1.mylist.Items(i) = "Diflucan cap(103)" Then
                RichTextBox1.AppendText(vbCrLf & "Diflucan (Fluconazole) 150mg cap once")
                RichTextBox1.AppendText(vbCrLf & "كبسولة عن طريق الفم لمرة واحدة")
            End If


            ' Fourteen 5 g doses is 70 g of cream in all.
            If Form1.mylist.Items(i) = "Clotrimazole v. cream(104)" Then
                RichTextBox1.AppendText(vbCrLf & "Clotrimazole (Clotrimazole) vaginal cream USP 1% 5 g 14 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى 5 جم مرة واحدة يوميا لمدة أسبوعين")
            End If


            If Form1.mylist.Items(i) = "Gynozol v. cream(105)" Then
                RichTextBox1.AppendText(vbCrLf & "Gynozol (Miconazole) 2% vaginal cream daily for 14 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى مرة واحدة يوميا لمدة أسبوعين")
            End If

            If Form1.mylist.Items(i) = "Gyno daktarin v. cream(106)" Then
                RichTextBox1.AppendText(vbCrLf & "Gyno daktarin (Miconazole) 2% vaginal cream daily for 14 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى مرة واحدة يوميا لمدة أسبوعين")
            End If

            If Form1.mylist.Items(i) = "Monistat v. cream(107)" Then
                RichTextBox1.AppendText(vbCrLf & "Monistat (Miconazole) 2% vaginal cream daily for 14 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى مرة واحدة يوميا لمدة أسبوعين")
            End If


            If Form1.mylist.Items(i) = "Fungican cap(111)" Then
                RichTextBox1.AppendText(vbCrLf & "Fungican (Fluconazole) 150mg cap once weekly for 6 months")
                RichTextBox1.AppendText(vbCrLf & "كبسولة واحدة عن طريق الفم مرة واحد أسبوعيا لمدة 6 شهور")
            End If

            If Form1.mylist.Items(i) = "Diflucan cap(112)" Then
                RichTextBox1.AppendText(vbCrLf & "Diflucan (Fluconazole) 150mg cap once weekly for 6 months")
                RichTextBox1.AppendText(vbCrLf & "كبسولة واحدة عن طريق الفم مرة واحد أسبوعيا لمدة 6 شهور")
            End If


            ' If the first capsule is taken on day 1, the second falls on day 4, for 300 mg in
            ' total.
            If Form1.mylist.Items(i) = "Fungican cap(113)" Then
                RichTextBox1.AppendText(vbCrLf & "Fungican (Fluconazole) 150mg cap 2 capsules 3 days apart")
                RichTextBox1.AppendText(vbCrLf & "كبسولة مرة واحدة عن طريق الفم ثم كبسولة ثانية بغد 3 أيام")
            End If

            If Form1.mylist.Items(i) = "Diflucan cap(114)" Then
                RichTextBox1.AppendText(vbCrLf & "Diflucan (Fluconazole) 150mg cap 2 capsules 3 days apart")
                RichTextBox1.AppendText(vbCrLf & "كبسولة مرة واحدة عن طريق الفم ثم كبسولة ثانية بغد 3 أيام")
            End If


            If Form1.mylist.Items(i) = "Boricap v. supp(115)" Then
                RichTextBox1.AppendText(vbCrLf & "Boricap (Boric acid) 600mg vaginal supp once daily for 2 weeks")
                RichTextBox1.AppendText(vbCrLf & "كبسولة مهبلية مرة واحدة فى اليوم لمدة أسبوعين")
            End If

            If Form1.mylist.Items(i) = "Flugenil v. supp(116)" Then
                RichTextBox1.AppendText(vbCrLf & "Flugenil (Boric acid) 600mg vaginal ovule once daily for 2 weeks")
                RichTextBox1.AppendText(vbCrLf & "كبسولة مهبلية مرة واحدة فى اليوم لمدة أسبوعين")
            End If


            If Form1.mylist.Items(i) = "Dalacin v. cream(117)" Then
                RichTextBox1.AppendText(vbCrLf & "Dalacin (Clindamycin) 2% vaginal cream 5 gms daily for 14 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى 5 جم مرة يوميا لمدة أسبوعين")
            End If

            If Form1.mylist.Items(i) = "Vagiclind v. cream(118)" Then
                RichTextBox1.AppendText(vbCrLf & "Vagiclind (Clindamycin) 2% vaginal cream 5 gms daily for 14 days")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى 5 جم مرة يوميا لمدة أسبوعين")
            End If


            ' Every 12 hours for 5 days is 10 tablets of 1 g each.
            If Form1.mylist.Items(i) = "Augmentin tab(119)" Then
                RichTextBox1.AppendText(vbCrLf & "Augmentin (Amoxicillin/Clavulanic acid) 1gm tab twice daily for 5 days")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد كل 12 ساعة لمدة 5 أيام")
            End If


            If Form1.mylist.Items(i) = "Zovirax tab(120)" Then
                RichTextBox1.AppendText(vbCrLf & "Zovirax (Acyclovir) tab 400mg 3 times daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد كل 8 ساعة لمدة 7 أيام - حد أقصى 10 أيام")
            End If

            If Form1.mylist.Items(i) = "Valysernex caplet(121)" Then
                RichTextBox1.AppendText(vbCrLf & "Valysernex (Valacylcovir) 1g caplet twice daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد كل 12 ساعة لمدة 7 أيام - حد أقصى 10 أيام")
            End If


            If Form1.mylist.Items(i) = "Zovirax tab(122)" Then
                RichTextBox1.AppendText(vbCrLf & "Zovirax (Acyclovir) tab 400mg 3 times daily for 5 days")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد كل 8 ساعة لمدة 5 أيام ")
            End If

            If Form1.mylist.Items(i) = "Valysernex caplet(123)" Then
                RichTextBox1.AppendText(vbCrLf & "Valysernex (Valacylcovir) 1g caplet once daily for 5 days")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة فى اليوم لمدة 5 أيام")
            End If


            ' With no printed duration, the 800 mg daily dose has no end date in either copy.
            If Form1.mylist.Items(i) = "Zovirax tab(124)" Then
                RichTextBox1.AppendText(vbCrLf & "Zovirax (Acyclovir) tab 400mg twice daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد كل 12 ساعة ")
            End If


            If Form1.mylist.Items(i) = "Depo Pen amp(125)" Then
                RichTextBox1.AppendText(vbCrLf & "Depo Pen (Benzathine penicillin G) 1.2 mIU vial IM once")
                RichTextBox1.AppendText(vbCrLf & "حقنة عضلية لمرة واحدة")
            End If

            If Form1.mylist.Items(i) = "Benzathine penicillin amp(126)" Then
                RichTextBox1.AppendText(vbCrLf & "Benzathine penicillin (Benzathine penicillin G) 1.2 mIU vial IM once")
                RichTextBox1.AppendText(vbCrLf & "حقنة عضلية لمرة واحدة")
            End If


            If Form1.mylist.Items(i) = "Farcodoxin cap(127)" Then
                RichTextBox1.AppendText(vbCrLf & "Farcodoxin (Doxycyxline) 100mg cap twice daily for 14 days")
                RichTextBox1.AppendText(vbCrLf & "كبسولة كل 12 ساعة لمدة 14 يوم")
            End If

            If Form1.mylist.Items(i) = "Vibramycin cap(128)" Then
                RichTextBox1.AppendText(vbCrLf & "Vibramycin (Doxycyxline) 100mg cap twice daily for 14 days")
                RichTextBox1.AppendText(vbCrLf & "كبسولة كل 12 ساعة لمدة 14 يوم")
            End If



            ' A one-time 1 g dose from two 500 mg tablets. The Arabic line also says two tablets
            ' once by mouth.
            If Form1.mylist.Items(i) = "Xithron tab(129)" Then
                RichTextBox1.AppendText(vbCrLf & "Xithron (Azithromycin) 500mg 2 tablets once")
                RichTextBox1.AppendText(vbCrLf & "قرصين عن طريق الفم لمرة واحدة")
            End If

            If Form1.mylist.Items(i) = "Zithromax tab(130)" Then
                RichTextBox1.AppendText(vbCrLf & "Zithromax (Azithromycin) 500mg 2 tablets once")
                RichTextBox1.AppendText(vbCrLf & "قرصين عن طريق الفم لمرة واحدة")
            End If


            If Form1.mylist.Items(i) = "Cipro tab(131)" Then
                RichTextBox1.AppendText(vbCrLf & "Cipro (Ciprofloxacin) 500mg tab twice daily for 3 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعة لمدة 3 أيام")
            End If

            If Form1.mylist.Items(i) = "Ciprobay tab(132)" Then
                RichTextBox1.AppendText(vbCrLf & "Ciprobay (Ciprofloxacin) 500mg tab twice daily for 3 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعة لمدة 3 أيام")
            End If


            If Form1.mylist.Items(i) = "Erytrin tab(133)" Then
                RichTextBox1.AppendText(vbCrLf & "Erythrin (erythromycin) 500mg tab 3 times daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 8 ساعات لمدة 7 أيام")
            End If

            If Form1.mylist.Items(i) = "Erythrocin tab(134)" Then
                RichTextBox1.AppendText(vbCrLf & "Erythrocin (erythromycin) 500mg tab 3 times daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 8 ساعات لمدة 7 أيام")
            End If


            If Form1.mylist.Items(i) = "Xithron tab(135)" Then
                RichTextBox1.AppendText(vbCrLf & "Xithron (Azithromycin) 500mg 2 tablets every week for 3 weeks")
                RichTextBox1.AppendText(vbCrLf & "قرصين كل أسبوع لمدة 3 أسابيع")
            End If

            If Form1.mylist.Items(i) = "Zithromax tab(136)" Then
                RichTextBox1.AppendText(vbCrLf & "Zithromax (Azithromycin) 500mg 2 tablets every week for 3 weeks")
                RichTextBox1.AppendText(vbCrLf & "قرصين كل أسبوع لمدة 3 أسابيع")
            End If


            ' The "cab" spelling is matched here exactly as in the loop; "Farcodoxin cap(137)"
            ' would match neither copy.
            If Form1.mylist.Items(i) = "Farcodoxin cab(137)" Then
                RichTextBox1.AppendText(vbCrLf & "Farcodoxin (Doxycyxline) 100mg cap twice daily for 21 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعات لمدة 3 أسابيع")
            End If

            If Form1.mylist.Items(i) = "Vibramycin cab(138)" Then
                RichTextBox1.AppendText(vbCrLf & "Vibramycin (Doxycyxline) 100mg cap twice daily for 21 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعات لمدة 3 أسابيع")
            End If


            If Form1.mylist.Items(i) = "Ciprocin tab(139)" Then
                RichTextBox1.AppendText(vbCrLf & "Ciprocin (Ciprofloxacin) 750mg tab twice daily for 21 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعات لمدة 3 أسابيع")
            End If

            If Form1.mylist.Items(i) = "Ciprobay tab(140)" Then
                RichTextBox1.AppendText(vbCrLf & "Ciprobay (Ciprofloxacin) 750mg tab twice daily for 21 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعات لمدة 3 أسابيع")
            End If


            If Form1.mylist.Items(i) = "Erythrin tab(141)" Then
                RichTextBox1.AppendText(vbCrLf & "Erythrin (erythromycin) 500mg tab 4 times daily for 21 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 6 ساعات لمدة 3 أسابيع")
            End If

            If Form1.mylist.Items(i) = "Erythrocin tab(142)" Then
                RichTextBox1.AppendText(vbCrLf & "Erythrocin (erythromycin) 500mg tab 4 times daily for 21 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 6 ساعات لمدة 3 أسابيع")
            End If

            If Form1.mylist.Items(i) = "Aldara cream(147)" Then
                RichTextBox1.AppendText(vbCrLf & "Aldara (Imiquimod) cream 5% 3 times/week for 16 weeks at bedtime - wash after 6-10 hrs")
                RichTextBox1.AppendText(vbCrLf & "كريم وضع على موضع الإضابة 3 مرات فى الأسبوع وقت النوم ويغسل يعد 6-10 ساعات لمدة 16 أسبوع")
            End If

            If Form1.mylist.Items(i) = "Podophyllin resin paint(148)" Then
                RichTextBox1.AppendText(vbCrLf & "Podophyllin resin (Podophyllin) paint twice daily for 3 days - Repeat each week for 4 weeks")
                RichTextBox1.AppendText(vbCrLf & "مسة على موضع الإضابة مرتين فى اليوم لمدة 3 أيام وتكرر كل أسبوع لمدة 4 أسابيع")
            End If

            If Form1.mylist.Items(i) = "Veregen ointment(149)" Then
                RichTextBox1.AppendText(vbCrLf & "Veregen (Sinecatechins) 15% ointment 3 times daily up to 16 weeks")
                RichTextBox1.AppendText(vbCrLf & "مرهم موضعى 3 مرات فى اليوم بحد أقصى 16 أسبوع")
            End If


            If Form1.mylist.Items(i) = "TCA 80%(150)" Then
                RichTextBox1.AppendText(vbCrLf & "TCA (trichloracetic acid) 80%, repeated weekly as indicated")
                RichTextBox1.AppendText(vbCrLf & "مسة مرتين أسبوعيا يتم إستخدامها عن طريق الطبيب")
            End If


            If Form1.mylist.Items(i) = "Ceftriaxone IM(151)" Then
                RichTextBox1.AppendText(vbCrLf & "Ceftriaxone (Ceftriaxone) 250mg IM once")
                RichTextBox1.AppendText(vbCrLf & "حقنة عضل لمرة واحدة")
            End If

            If Form1.mylist.Items(i) = "Cefaxone IM(152)" Then
                RichTextBox1.AppendText(vbCrLf & "Cefaxone (Ceftriaxone) 250mg IM once")
                RichTextBox1.AppendText(vbCrLf & "حقنة عضل لمرة واحدة")
            End If


            If Form1.mylist.Items(i) = "Vibramycin cab(154)" Then
                RichTextBox1.AppendText(vbCrLf & "Vibramycin (Doxycyxline) 100mg cap twice daily for 14 days")
                RichTextBox1.AppendText(vbCrLf & "قرصين عن طريق الفم كل أسبوع لمدة أسبوعين")
            End If


            If Form1.mylist.Items(i) = "Xithron tab(155)" Then
                RichTextBox1.AppendText(vbCrLf & "Xithron (Azithromycin) 500mg 2 tablets every week for 2 weeks")
                RichTextBox1.AppendText(vbCrLf & "قرصين عن طريق الفم كل أسبوع لمدة أسبوعين")
            End If

            If Form1.mylist.Items(i) = "Zithromax tab(156)" Then
                RichTextBox1.AppendText(vbCrLf & "Zithromax (Azithromycin) 500mg 2 tablets every week for 2 weeks")
                RichTextBox1.AppendText(vbCrLf & "قرصين عن طريق الفم كل أسبوع لمدة أسبوعين")
            End If


            ' When the last item is a (157) key, the once-daily line prints even if the same pill
            ' was picked earlier under (17). Both entries then appear, one above the other.
            If Form1.mylist.Items(i) = "Microcept tab(157)" Then
                RichTextBox1.AppendText(vbCrLf & "Microcept tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Nordette tab(158)" Then
                RichTextBox1.AppendText(vbCrLf & "Nordette tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Cilest tab(159)" Then
                RichTextBox1.AppendText(vbCrLf & "Cilest tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Gynera tab(160)" Then
                RichTextBox1.AppendText(vbCrLf & "Gynera tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Yasmin tab(161)" Then
                RichTextBox1.AppendText(vbCrLf & "Yasmin tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Enpresse tab(162)" Then
                RichTextBox1.AppendText(vbCrLf & "Enpresse tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Mercilon tab(163)" Then
                RichTextBox1.AppendText(vbCrLf & "Mercilon tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If


            If Form1.mylist.Items(i) = "Evra patch(164)" Then
                RichTextBox1.AppendText(vbCrLf & "Evra transdermal patch once weekly for 3 weeks")
                RichTextBox1.AppendText(vbCrLf & "لزقة جلدية مرة فى الأسبوع لمدة 3 أسابيع وتوقف أسبوع")
            End If


            If Form1.mylist.Items(i) = "NuvaRing v. ring(165)" Then
                RichTextBox1.AppendText(vbCrLf & "NuvaRing (ethinyl estradiol, etonogestrel) vaginal ring for 3 weeks")
                RichTextBox1.AppendText(vbCrLf & "حلقة مهبلية تستخدم لمدة 3 أسابيع")
            End If


            If Form1.mylist.Items(i) = "Microlut tab(166)" Then
                RichTextBox1.AppendText(vbCrLf & "Microlut (levonorgestrel 0.03mg) tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Cerazette tab(167)" Then
                RichTextBox1.AppendText(vbCrLf & "Cerazette (desogestrel 0.075mg) tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Ovunhipita tab(167)" Then
                RichTextBox1.AppendText(vbCrLf & "Ovunhipita (desogestrel 0.075mg) tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If


            If Form1.mylist.Items(i) = "Depo provera vial(168)" Then
                RichTextBox1.AppendText(vbCrLf & "Depo provera (modroxyprogesterone) 150mg vial IM every 3 months")
                RichTextBox1.AppendText(vbCrLf & "حقنة عضل كل 3 شهور")
            End If


            If Form1.mylist.Items(i) = "Mesigyna amp(169)" Then
                RichTextBox1.AppendText(vbCrLf & "Mesigyna (Estradiol Smg, norethisterone 50mg) vial IM every month")
                RichTextBox1.AppendText(vbCrLf & "حقنة عضل كل شهر")
            End If


            If Form1.mylist.Items(i) = "Contraplan II tab(170)" Then
                RichTextBox1.AppendText(vbCrLf & "Contraplan II (levonorgestrel 0.75mg) 2 tab once")
                RichTextBox1.AppendText(vbCrLf & "قرصين عن طريق الفم لمرة واحدة")
            End If

            If Form1.mylist.Items(i) = "Blan B tab(171)" Then
                RichTextBox1.AppendText(vbCrLf & "Blan B (levonorgestrel 0.75mg) 1 tab once")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد عن طريق الفم لمرة واحدة")
            End If

            ' A single 30 mg tablet. When this is the only pick, the entry is the whole
            ' prescription below the empty lines.
            If Form1.mylist.Items(i) = "EllaOne tab(172)" Then
                RichTextBox1.AppendText(vbCrLf & "EllaOne (Ulipristal acetate 30mg) tab once")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد عن طريق الفم لمرة واحدة")
            End If

            If Form1.mylist.Items(i) = "NorPregna tab(172)" Then
                RichTextBox1.AppendText(vbCrLf & "NorPregna (Ulipristal acetate 30mg) tab once")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد عن طريق الفم لمرة واحدة")
            End If


            If Form1.mylist.Items(i) = "No Gravida v. supp(173)" Then
                RichTextBox1.AppendText(vbCrLf & "No Gravida (Nonoxynol 100mg) vaginal supp. as needed")
                RichTextBox1.AppendText(vbCrLf & "لبوس مهبلى يستخدم عند الحاجة")
            End If

            If Form1.mylist.Items(i) = "Sendocin 9 v. supp(174)" Then
                RichTextBox1.AppendText(vbCrLf & "Sendocin 9 (Nonoxynol 100mg) vaginal supp. as needed")
                RichTextBox1.AppendText(vbCrLf & "لبوس مهبلى يستخدم عند الحاجة")
            End If


            If Form1.mylist.Items(i) = "Profen tab(175)" Then
                RichTextBox1.AppendText(vbCrLf & "Profen (Ibuprofen) 600 mg tab PO once daily during menses")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا أثناء الدورة")
            End If


            ' If the last pick is (180) and an earlier one (157), the entries read "once daily"
            ' above "daily" for the same pill.
            If Form1.mylist.Items(i) = "Microcept tab(180)" Then
                RichTextBox1.AppendText(vbCrLf & "Microcept tab daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Nordette tab(181)" Then
                RichTextBox1.AppendText(vbCrLf & "Nordette tab daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Cilest tab(182)" Then
                RichTextBox1.AppendText(vbCrLf & "Cilest tab daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Gynera tab(183)" Then
                RichTextBox1.AppendText(vbCrLf & "Gynera tab daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Yasmin tab(184)" Then
                RichTextBox1.AppendText(vbCrLf & "Yasmin tab daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Enpresse tab(185)" Then
                RichTextBox1.AppendText(vbCrLf & "Enpresse tab daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا")
            End If


            ' Twelve monthly 3.6 mg injections is 43.2 mg a year, the same yearly total as four
            ' 10.8 mg injections under (44).
            If Form1.mylist.Items(i) = "Zoladex amp(190)" Then
                RichTextBox1.AppendText(vbCrLf & "Zoladex (Goserelin) 3.6 mg SC amp every month")
                RichTextBox1.AppendText(vbCrLf & "حقنة تحت الجلد مرة واحد فى الشهر تعطى بواسطة الطبيب")
            End If


            If Form1.mylist.Items(i) = "Orilissa tab(191)" Then
                RichTextBox1.AppendText(vbCrLf & "Orilissa (Elagolix) 150 mg tab daily")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة فى اليوم")
            End If


            If Form1.mylist.Items(i) = "Profen tab(192)" Then
                RichTextBox1.AppendText(vbCrLf & "Profen (Ibuprofen) 600 mg tab PO every 6 hours")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 6 ساعات")
            End If

            If Form1.mylist.Items(i) = "Ibuprofen tab(193)" Then
                RichTextBox1.AppendText(vbCrLf & "Ibuprofen (Ibuprofen) 600 mg tab PO every 6 hours")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 6 ساعات")
            End If

            If Form1.mylist.Items(i) = "Advil tab(194)" Then
                RichTextBox1.AppendText(vbCrLf & "Advil (Ibuprofen) 600 mg tab PO every 6 hours")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 6 ساعات")
            End If


            If Form1.mylist.Items(i) = "Zoladex amp(202)" Then
                RichTextBox1.AppendText(vbCrLf & "Zoladex (Goserelin) 3.6 mg SC amp every 4 weeks")
                RichTextBox1.AppendText(vbCrLf & "حقنة تحت الجلد كل 4 أسابيع بواسطة الطبيب")
            End If


            ' For a list of ten picks ending in "Yasmin tab(213)", this check runs with i and
            ' strlenght both at 9.
            If Form1.mylist.Items(i) = "Yasmin tab(213)" Then
                RichTextBox1.AppendText(vbCrLf & "Yasmin tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرصة مرة واحدة يوميا")
            End If


            If Form1.mylist.Items(i) = "Provera tab(216)" Then
                RichTextBox1.AppendText(vbCrLf & "Provera (Medroxyprogesterone) 100mg tab once daily for 6 months")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة يوميا لمدة 6 أشهر")
            End If


            If Form1.mylist.Items(i) = "Mifeprix tab(217)" Then
                RichTextBox1.AppendText(vbCrLf & "Mifeprix (modroxyprogesterone) 200mg tab 1/4 tab daily for 6 months")
                RichTextBox1.AppendText(vbCrLf & "ربع قرص مرة يوميا لمدة 6 أشهر")
            End If


            If Form1.mylist.Items(i) = "Letrozole tab(220)" Then
                RichTextBox1.AppendText(vbCrLf & "Letrozole (Letrozole) 2.5 mg tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة يوميا")
            End If

            If Form1.mylist.Items(i) = "Femara tab(221)" Then
                RichTextBox1.AppendText(vbCrLf & "Femara (Letrozole) 2.5 mg tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة يوميا")
            End If


            If Form1.mylist.Items(i) = "Steronate tab(222)" Then
                RichTextBox1.AppendText(vbCrLf & "Steronate (Norethindrone acetate) 5 mg tab PO once/day")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة يوميا")
            End If

            If Form1.mylist.Items(i) = "Aygestin tab(223)" Then
                RichTextBox1.AppendText(vbCrLf & "Aygestin (Norethindrone acetate) 5 mg tab PO once/day")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة يوميا")
            End If

            If Form1.mylist.Items(i) = "Cidolut Nor tab(224)" Then
                RichTextBox1.AppendText(vbCrLf & "Cidolut Nor (Norethindrone acetate) 5 mg tab PO once/day")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة يوميا")
            End If


            If Form1.mylist.Items(i) = "Ortho cal tab(225)" Then
                RichTextBox1.AppendText(vbCrLf & "Ortho cal (calcium carbonate 1000mg, vitamin D 400IU) tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة يوميا")
            End If

            ' 0.3 mg a day without a break is 2.1 mg a week, or 109.5 mg over 365 days.
            If Form1.mylist.Items(i) = "Premarin tab(226)" Then
                RichTextBox1.AppendText(vbCrLf & "Premarin (Conjugated estrogen) 0.3 mg tab once daily [continuous]")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة يوميا كل يوم")
            End If

            If Form1.mylist.Items(i) = "Premarin tab(227)" Then
                RichTextBox1.AppendText(vbCrLf & "Premarin (Conjugated estrogen) 0.625 mg 1/2 tab once daily [continuous]")
                RichTextBox1.AppendText(vbCrLf & "نص قرص مرة يوميا كل يوم")
            End If


            If Form1.mylist.Items(i) = "Prometrium cap(228)" Then
                RichTextBox1.AppendText(vbCrLf & "Prometrium (micronized progesterone) 100 mg - 2 caps PO once daily at bedtime for the last 14 days of estrogen treatment per cycle")
                RichTextBox1.AppendText(vbCrLf & "كبسولتين يوميا لمدة أسبوعبن شهريا")
            End If

            If Form1.mylist.Items(i) = "Progest cap(229)" Then
                RichTextBox1.AppendText(vbCrLf & "Progest (micronized progesterone) 100 mg cap - 2 caps PO once daily at bedtime for the last 14 days of estrogen treatment per cycle")
                RichTextBox1.AppendText(vbCrLf & "كبسولتين يوميا لمدة أسبوعبن شهريا")
            End If


            If Form1.mylist.Items(i) = "Estracomb tts patch(230)" Then
                RichTextBox1.AppendText(vbCrLf & "Estracomb tts (Estraderm 50mg, estragest 25mg) transdermal patch, once weekly")
                RichTextBox1.AppendText(vbCrLf & "لزقة توضع مرة واحدة أسبوعيا")
            End If


            If Form1.mylist.Items(i) = "Premarin v. cream(231)" Then
                RichTextBox1.AppendText(vbCrLf & "Premarin (Conjugated estrogen) 0.625 mg vaginal cream 0.5 gram twice weekly; 3 weeks and 1 week off")
                RichTextBox1.AppendText(vbCrLf & "كريم مهبلى يستخدم مقدار نص عقلة أصبع مرتين أسبوعيا لمدة 3 أسابيع ويوقف أسبوع ويكرر")
            End If


            If Form1.mylist.Items(i) = "Clobetasol ointment(237)" Then
                RichTextBox1.AppendText(vbCrLf & "Clobetasol propionate (clobetasol propionate) 0.05% ointment once daily, once-daily for 4 weeks, then alternate days for 4 weeks, and 4 weeks of twice weekly application")
                RichTextBox1.AppendText(vbCrLf & "مرهم موضعى يستخدم مرة يوميا لمدة 4 أسابيع ثم يوم بعد يوم لمدة 4 أسابيع ثم مرتين فى الأسبوع لمدة 4 أسابيع")
            End If

            If Form1.mylist.Items(i) = "Clobitat ointment(238)" Then
                RichTextBox1.AppendText(vbCrLf & "Clobitat (clobetasol propionate) 0.05% ointment once daily, once-daily for 4 weeks, then alternate days for 4 weeks, and 4 weeks of twice weekly application")
                RichTextBox1.AppendText(vbCrLf & "مرهم موضعى يستخدم مرة يوميا لمدة 4 أسابيع ثم يوم بعد يوم لمدة 4 أسابيع ثم مرتين فى الأسبوع لمدة 4 أسابيع")
            End If

            If Form1.mylist.Items(i) = "Clovacort ointment(238)" Then
                RichTextBox1.AppendText(vbCrLf & "Clovacort (clobetasol propionate) 0.05% ointment once daily, once-daily for 4 weeks, then alternate days for 4 weeks, and 4 weeks of twice weekly application")
                RichTextBox1.AppendText(vbCrLf & "مرهم موضعى يستخدم مرة يوميا لمدة 4 أسابيع ثم يوم بعد يوم لمدة 4 أسابيع ثم مرتين فى الأسبوع لمدة 4 أسابيع")
            End If


            If Form1.mylist.Items(i) = "Protopic ointment(239)" Then
                RichTextBox1.AppendText(vbCrLf & "Protopic (Tacrolimus) 0.1% ointment once daily, stop after remission")
                RichTextBox1.AppendText(vbCrLf & "مرهم موضعى يستخدم مرة يوميا حتى تحسن الأعراض")
            End If

            If Form1.mylist.Items(i) = "Tarolimus ointment(240)" Then
                RichTextBox1.AppendText(vbCrLf & "Tarolimus (Tacrolimus) 0.03% ointment twice daily, stop after remission")
                RichTextBox1.AppendText(vbCrLf & "مرهم موضعى يستخدم مرة يوميا حتى تحسن الأعراض")
            End If


            ' 4 mg once a day is 28 mg a week.
            If Form1.mylist.Items(i) = "Incont LA tab(241)" Then
                RichTextBox1.AppendText(vbCrLf & "Incont LA (Tolterodine Tartrate) 4mg tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Detrusitol retard cap(242)" Then
                RichTextBox1.AppendText(vbCrLf & "Detrusitol retard (Tolterodine Tartrate) 4mg cap once daily")
                RichTextBox1.AppendText(vbCrLf & "كبسولة واحدة مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Detrol LA cap(243)" Then
                RichTextBox1.AppendText(vbCrLf & "Detrol LA (Tolterodine Tartrate) 4mg cap once daily")
                RichTextBox1.AppendText(vbCrLf & "كبسولة واحدة مرة واحدة يوميا")
            End If


            If Form1.mylist.Items(i) = "Uripan XR tab(244)" Then
                RichTextBox1.AppendText(vbCrLf & "Uripan XR (Oxybutynin) 10mg tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة واحدة يوميا")
            End If


            If Form1.mylist.Items(i) = "Betmiga tab(245)" Then
                RichTextBox1.AppendText(vbCrLf & "Betmiga (mirabegron) 50 mg tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة واحدة يوميا")
            End If

            If Form1.mylist.Items(i) = "Myrbetriq tab(246)" Then
                RichTextBox1.AppendText(vbCrLf & "Myrbetriq (mirabegron) 50 mg tab once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد مرة واحدة يوميا")
            End If


            If Form1.mylist.Items(i) = "Septazole forte tab(247)" Then
                RichTextBox1.AppendText(vbCrLf & "Septazole forte (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعة لمدة 5 أيام")
            End If

            If Form1.mylist.Items(i) = "Septrin DS tab(248)" Then
                RichTextBox1.AppendText(vbCrLf & "Septrin DS (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعة لمدة 5 أيام")
            End If

            ' This key has no "tab" before "(249)" here either, so a list item written "Bactrim DS
            ' tab(249)" prints nothing in both places.
            If Form1.mylist.Items(i) = "Bactrim DS(249)" Then
                RichTextBox1.AppendText(vbCrLf & "Bactrim DS (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعة لمدة 5 أيام")
            End If


            If Form1.mylist.Items(i) = "Macrobid tab(250)" Then
                RichTextBox1.AppendText(vbCrLf & "Macrobid (nitrofurantoin monohydrate/macrocrystals) 100 mg tab twice daily for 5 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعة لمدة 5 أيام")
            End If

            If Form1.mylist.Items(i) = "Macrofuran tab(251)" Then
                RichTextBox1.AppendText(vbCrLf & "Macrofuran (nitrofurantoin monohydrate/macrocrystals) 100 mg tab twice daily for 5 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعة لمدة 5 أيام")
            End If


            If Form1.mylist.Items(i) = "Ciprobay tab(252)" Then
                RichTextBox1.AppendText(vbCrLf & "Ciprobay (ciprofloxacin) 250 mg tab twice daily for 3 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعة لمدة 3 أيام")
            End If

            If Form1.mylist.Items(i) = "Ciprocin tab(253)" Then
                RichTextBox1.AppendText(vbCrLf & "Ciprocin (ciprofloxacin) 250 mg tab twice daily for 3 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 12 ساعة لمدة 3 أيام")
            End If


            If Form1.mylist.Items(i) = "Bacticlor tab(254)" Then
                RichTextBox1.AppendText(vbCrLf & "Bacticlor (cefaclor) 250 mg cap 3 times daily for 7 days")
                RichTextBox1.AppendText(vbCrLf & "قرص كل 8 ساعة لمدة 7 أيام")
            End If


            ' At 50 mg a day for 5 days, the course is 250 mg per cycle.
            If Form1.mylist.Items(i) = "Clomid tab(255)" Then
                RichTextBox1.AppendText(vbCrLf & "Clomid (Clomiphene citrate) 50mg tablet once daily for 5 days starting from day 3-5 of the cycle")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا لمدة 5 أيام بداية من اليوم الثالث للخامس من الدورة")
            End If

            If Form1.mylist.Items(i) = "Clomifert tab(255)" Then
                RichTextBox1.AppendText(vbCrLf & "Clomifert (Clomiphene citrate) 50mg tablet once daily for 5 days starting from day 3-5 of the cycle")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا لمدة 5 أيام بداية من اليوم الثالث للخامس من الدورة")
            End If

            If Form1.mylist.Items(i) = "Letrozole tab(255)" Then
                RichTextBox1.AppendText(vbCrLf & "Letrozole (Letrozole) 2.5 mg tab once daily for 5 days starting from day 3-5 of the cycle")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا لمدة 5 أيام بداية من اليوم الثالث للخامس من الدورة")
            End If

            If Form1.mylist.Items(i) = "Femara tab(255)" Then
                RichTextBox1.AppendText(vbCrLf & "Femara (Letrozole) 2.5 mg tab once daily for 5 days starting from day 3-5 of the cycle")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا لمدة 5 أيام بداية من اليوم الثالث للخامس من الدورة")
            End If


            If Form1.mylist.Items(i) = "HMG amp(255)" Then
                RichTextBox1.AppendText(vbCrLf & "Pergonal (HMG [75IU FSH, 75IU LH] amp starting on day 2 of the cycle")
                RichTextBox1.AppendText(vbCrLf & "أمبول مرة واحدة يوميا ابتداء من اليوم التانى للدورة")
            End If

            If Form1.mylist.Items(i) = "Gonal F 75 amp(256)" Then
                RichTextBox1.AppendText(vbCrLf & "Gonal F 75 (75IU FSH) syringe")
                RichTextBox1.AppendText(vbCrLf & "أمبول مرة واحدة يوميا ابتداء من اليوم التانى للدورة")
            End If

            If Form1.mylist.Items(i) = "Gonal F 150 amp(257)" Then
                RichTextBox1.AppendText(vbCrLf & "Gonal F 150 (150IU FSH) amp")
                RichTextBox1.AppendText(vbCrLf & "أمبول مرة واحدة يوميا ابتداء من اليوم التانى للدورة")
            End If

            If Form1.mylist.Items(i) = "Gonal F 300 amp(258)" Then
                RichTextBox1.AppendText(vbCrLf & "Gonal F 300 (300IU FSH) prefpen")
                RichTextBox1.AppendText(vbCrLf & "أمبول مرة واحدة يوميا ابتداء من اليوم التانى للدورة")
            End If


            If Form1.mylist.Items(i) = "Choriomon 5000 (259)" Then
                RichTextBox1.AppendText(vbCrLf & "Choriomon 5000 [5000IU HCG] vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول للحقن مرة واحدة وفق تعليمات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Choriofactor 5000 (260)" Then
                RichTextBox1.AppendText(vbCrLf & "Choriofactor 5000 (HMG [5000IU HCG] amp")
                RichTextBox1.AppendText(vbCrLf & "أمبول للحقن مرة واحدة وفق تعليمات الطبيب")
            End If


            ' From week 3 the dose reaches 1500 mg a day. The first three weeks take 7 + 14 + 21 =
            ' 42 tablets of 500 mg.
            If Form1.mylist.Items(i) = "Glucolight XR 500 (261)" Then
                RichTextBox1.AppendText(vbCrLf & "Glucolight XR (Metformin) 500 mg PO once daily with dinner; increae by 500 mg/day every Week; targeting 1500 mg/day")
                RichTextBox1.AppendText(vbCrLf & "قرص مرة واحدة يوميا مع العشاء وتزيد الجرعة إلى قرصين بعد أسبوع ثم 3 أقراص بعد أسبوعين")
            End If


            If Form1.mylist.Items(i) = "Aldactone 25mg (263)" Then
                RichTextBox1.AppendText(vbCrLf & "Aldactone (Spironolactone) 25 mg 2 tab twice daily")
                RichTextBox1.AppendText(vbCrLf & "قرصين مرتين فى اليوم صباحا ومساءا")
            End If


            If Form1.mylist.Items(i) = "Flornith cream (264)" Then
                RichTextBox1.AppendText(vbCrLf & "Flornith 13.9% (Eflornithine hcl) cream applied twice daily")
                RichTextBox1.AppendText(vbCrLf & "كريم للوجه مرتين فى اليوم")
            End If


            ' Three 120 mg capsules a day is 360 mg daily, or 2520 mg a week.
            If Form1.mylist.Items(i) = "Orlistat cap (266)" Then
                RichTextBox1.AppendText(vbCrLf & "Orlistat (Orlistat) 120 mg cap orally 3 times a day with each main meal")
                RichTextBox1.AppendText(vbCrLf & "كبسولة 3 مرات يوميا مع الوجبات")
            End If


            ' With a day 3 start the tablets fall on days 3 to 7, 100 mg in all at 20 mg a day.
            If Form1.mylist.Items(i) = "Nolvadex tab" Then
                RichTextBox1.AppendText(vbCrLf & "Nolvadex (Tamoxifen) 20 mg tab once daily for 5 days starting from day 3-5 of the cycle")
                RichTextBox1.AppendText(vbCrLf & "قرص واحد يوميا لمدة 5 أيام إبتداء من اليوم الثالث للخامس من الدورة")
            End If


            If Form1.mylist.Items(i) = "IVF-M 75 vial" Then
                RichTextBox1.AppendText(vbCrLf & "IVF-M 75 (75 IU] vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "IVF-M 150 vial" Then
                RichTextBox1.AppendText(vbCrLf & "IVF-M 150 (150 IU] vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Menopure 75 vial" Then
                RichTextBox1.AppendText(vbCrLf & "Menopure 75 (75 IU] vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If


            If Form1.mylist.Items(i) = "Menogone 75 vial" Then
                RichTextBox1.AppendText(vbCrLf & "Menogone 75 (75 IU] vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Merional 75 vial" Then
                RichTextBox1.AppendText(vbCrLf & "Merional 75 (75 IU] vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "MerioFort 75 vial" Then
                RichTextBox1.AppendText(vbCrLf & "MerioFort 75 (75 IU] vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "MerioFort 150 vial" Then
                RichTextBox1.AppendText(vbCrLf & "MerioFort 150 (150 IU] vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Fostimon 75 vial" Then
                RichTextBox1.AppendText(vbCrLf & "Fostimon 75 (75IU FSH) vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Fostimon 150 vial" Then
                RichTextBox1.AppendText(vbCrLf & "Fostimon 150 (150IU FSH) vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Bravelle 75 vial" Then
                RichTextBox1.AppendText(vbCrLf & "Bravelle 75 (75IU FSH) vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            ' The four syringe strengths step up by 75 IU each. A list item picks one strength by
            ' the number inside its key text.
            If Form1.mylist.Items(i) = "Follitrope 75 syringe" Then
                RichTextBox1.AppendText(vbCrLf & "Follitrope 75 (75IU FSH) pre-filled syringe")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Follitrope 150 syringe" Then
                RichTextBox1.AppendText(vbCrLf & "Follitrope 150 (150IU FSH) pre-filled syringe")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Follitrope 225 syringe" Then
                RichTextBox1.AppendText(vbCrLf & "Follitrope 225 (225IU FSH) pre-filled syringe")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Follitrope 300 syringe" Then
                RichTextBox1.AppendText(vbCrLf & "Follitrope 300 (300IU FSH) pre-filled syringe")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Gonal F 900 prefpen" Then
                RichTextBox1.AppendText(vbCrLf & "Gonal F 900 (900IU FSH) prefpen")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If


            If Form1.mylist.Items(i) = "Puregone 100 vial" Then
                RichTextBox1.AppendText(vbCrLf & "Puregone 100 (100IU FSH) vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Gonapure 75 vial" Then
                RichTextBox1.AppendText(vbCrLf & "Gonapure 75 (75IU FSH) vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Gonapure 150 vial" Then
                RichTextBox1.AppendText(vbCrLf & "Gonapure 150 (150IU FSH) vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If


            If Form1.mylist.Items(i) = "Luvaris 75 vial" Then
                RichTextBox1.AppendText(vbCrLf & "Luvaris 75 (75IU LH) vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            ' One vial holds 75 IU LH and 150 IU FSH, the same amounts as picking Luvaris 75 and
            ' Gonapure 150 separately.
            If Form1.mylist.Items(i) = "Pergoveris vial" Then
                RichTextBox1.AppendText(vbCrLf & "Pergoveris (75IU LH & 150IU FSH) vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Decapeptyl 0.1 syringe" Then
                RichTextBox1.AppendText(vbCrLf & "Decapeptyl 0.1 mg syringe")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Decapeptyl 3.75 syringe" Then
                RichTextBox1.AppendText(vbCrLf & "Decapeptyl 3.75 mg syringe")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Triptofem 0.1 syringe" Then
                RichTextBox1.AppendText(vbCrLf & "Triptofem 0.1 mg syringe")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If


            If Form1.mylist.Items(i) = "Cetrotide 0.25 mg" Then
                RichTextBox1.AppendText(vbCrLf & "Cetrotide 0.25 mg solvent And powder")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If

            If Form1.mylist.Items(i) = "Orgalutran 0.25 mg" Then
                RichTextBox1.AppendText(vbCrLf & "Orgalutran 0.25 mg/0.5 ml syringe")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If


            If Form1.mylist.Items(i) = "IVF-C 5000 vial" Then
                RichTextBox1.AppendText(vbCrLf & "IVF-C 5000 (HMG [5000IU HCG] vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If


            If Form1.mylist.Items(i) = "Ovitrelle 250 mcg vial" Then
                RichTextBox1.AppendText(vbCrLf & "Ovitrelle (recombinant HCG) 250 microgram vial")
                RichTextBox1.AppendText(vbCrLf & "أمبول واحد يوميا حسب إرشادات الطبيب")
            End If


            ' Every 12 hours at 400 mg is 800 mg a day, or 5.6 g a week.
            If Form1.mylist.Items(i) = "Prontogest 400 vag supp" Then
                RichTextBox1.AppendText(vbCrLf & "Prontogest 400 mg vaginal supp, twice daily")
                RichTextBox1.AppendText(vbCrLf & "لبوس مهبلى كل 12 ساعة")
            End If

            If Form1.mylist.Items(i) = "Prontogest IM 100" Then
                RichTextBox1.AppendText(vbCrLf & "Prontogest 100 mg IM, once daily")
                RichTextBox1.AppendText(vbCrLf & "حقنة عن طريق العضل مرة واحدة يوميا")
            End If


            If Form1.mylist.Items(i) = "Folic acid 400 cap" Then
                RichTextBox1.AppendText(vbCrLf & "Folic acid 400 mcg cap, once daily")
                RichTextBox1.AppendText(vbCrLf & "كبسولة عن طريق الفم مرة واحدة يوميا")
            End If


            If Form1.mylist.Items(i) = "Cycloprognova tab (wt)" Then
                RichTextBox1.AppendText(vbCrLf & "Cycloprognova tab (white tabs only) once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص عن طريق الفم مرة واحدة يوميا - تستخدم الأقراص البيضاء فقط")
            End If

            ' If "Estrofem tab" is the last pick, this is the last text before the closing line
            ' break. The insertion point then rests at the end of the box, so another click
            ' appends below it.
            If Form1.mylist.Items(i) = "Estrofem tab" Then
                RichTextBox1.AppendText(vbCrLf & "Estrofem 2 mg tab, once daily")
                RichTextBox1.AppendText(vbCrLf & "قرص عن طريق الفم مرة واحدة يوميا")
            End If

            ' Ends the last entry with the same trailing line break the loop gives every other
            ' item.
            RichTextBox1.AppendText(vbCrLf)

        End If


    End Sub

End Class
