Partial Public Class Form13
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills RichTextBox1 from the items in Form1.mylist. Each item that matches a key below adds
    ''' an English line, then an Arabic line, then one empty line. Items 0 to Count-2 go through the
    ''' loop table, and the last item goes through the second table after the loop. Nothing clears
    ''' RichTextBox1 first, so the text is added after whatever the box already holds.
    ''' </summary>
    Private Sub Form13_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' All three picture boxes are set to 34 x 38 pixels on every load, whatever size they were
        ' given before. This does not depend on the list, so it runs even when the list is empty.
        Me.PictureBox26.Width = 34
        ' PictureBox26 gets its Height right after its Width, so once both are set the box is 34
        ' wide by 38 high, 4 pixels taller than wide. Nothing reads the size in between the two
        ' assignments.
        Me.PictureBox26.Height = 38
        Me.PictureBox1.Width = 34
        ' PictureBox1 gets the same 38-pixel height as PictureBox26, so the two boxes line up in
        ' height whatever the designer gave them.
        Me.PictureBox1.Height = 38
        Me.PictureBox2.Width = 34
        ' With this assignment all three boxes share one 34 x 38 size before any text is written
        ' to RichTextBox1.
        Me.PictureBox2.Height = 38


        ' i starts at 0 as any Integer does, but that value is never read, because the count-based
        ' assignment comes before any use. Count is read only once, so the loop bound is fixed for
        ' this load.
        Dim i As Integer
        ' i is the index of the last item, not the count. With 3 items i = 2. With an empty list i
        ' = -1, so neither the loop nor the block after it runs, and only the empty lines below
        ' are written.
        i = Form1.mylist.Items.Count - 1
        ' x is the one index used by every comparison in both tables. It stays within 0 to i, so
        ' Items(x) always names an existing item. It must not be reset between the loop and the
        ' block after it, because that block reads the value the loop left.
        Dim x As Integer
        ' x walks the list from index 0. After the loop it is the index the second table checks.
        x = 0
        ' Nine empty lines come before the first instruction. They are written before the
        ' alignment is set.
        RichTextBox1.AppendText(vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine)
        ' Set once, before any drug text. No other alignment call follows, so every instruction
        ' line relies on this setting carrying forward as text is appended.
        RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
        ' This runs while x < i, so it covers every item except the last. With 3 items (i = 2) it
        ' handles x = 0 and 1 and leaves x = 2. With 1 item (i = 0) it does not run, and x = 0
        ' already equals i.
        While (i > x)


            ' Each key is the exact text of an item in Form1.mylist, including spelling and
            ' spacing. An item that matches no key adds only the separator line. Every If runs for
            ' every item; there is no ElseIf or Select. Since no key text repeats, each item
            ' prints at most one pair. Two identical keys would print both pairs for one item.
            ' Items(x) is an Object, and these comparisons depend on late binding, so they compile
            ' only with Option Strict Off. Any key added, removed or changed here must be changed
            ' the same way in the table after the loop. Otherwise that item prints differently, or
            ' not at all, when it is the last in the list.
            If Form1.mylist.Items(x) = "Provera 10 mg(1)" Then : RichTextBox1.AppendText(vbNewLine & "Provera (MPA) 10 mg PO once daily 7 days") : RichTextBox1.AppendText(vbNewLine & "قرص مرة فى اليوم لمدة أسبوع") : End If
            ' The suffix is part of the key, so one drug can carry several regimens. Steronate,
            ' Aygestin and Cidolut Nor appear as once daily for 7 days (2-4), 2 tabs daily for 7
            ' days (26-28), days 16 to 25 (38-40), 3 times a day before the period (72-74) and
            ' once a day (222-224).
            If Form1.mylist.Items(x) = "Steronate 5mg(2)" Then : RichTextBox1.AppendText(vbNewLine & "Steronate (Norethindrone acetate) 5 mg tab PO once daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرص مرة فى اليوم لمدة أسبوع") : End If
            ' Aygestin 5 mg once daily for 7 days is 7 tablets, 35 mg in all. Keys 1 to 4 share
            ' one Arabic line, so only the English line tells these four entries apart on the
            ' printout.
            If Form1.mylist.Items(x) = "Aygestin 5mg(3)" Then : RichTextBox1.AppendText(vbNewLine & "Aygestin (Norethindrone acetate) 5 mg tab PO once daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرص مرة فى اليوم لمدة أسبوع") : End If
            ' The key spells "Cidulot nor" while the printed name is "Cidolut Nor". The later keys
            ' use "Cidolut Nor". Each key has to match the list item, not the printout.
            If Form1.mylist.Items(x) = "Cidulot nor 5mg(4)" Then : RichTextBox1.AppendText(vbNewLine & "Cidolut Nor (Norethindrone acetate) 5 mg tab PO once daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرص مرة فى اليوم لمدة أسبوع") : End If
            ' 2 capsules of 200 mg once a day is 400 mg a day. Over 7 days that is 14 capsules.
            If Form1.mylist.Items(x) = "Prometrium 200mg(5)" Then : RichTextBox1.AppendText(vbNewLine & "Prometrium (Micronized Progesterone) 200 mg cap X 2 oral daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "كبسولتين مرة فى اليوم يوميا لمدة أسبوع") : End If
            ' Key 6 differs from key 5 only in the brand word, both in the key and in the printed
            ' line. The two keys share the same Arabic line.
            If Form1.mylist.Items(x) = "Utrogestan 200mg(6)" Then : RichTextBox1.AppendText(vbNewLine & "Utrogestan (Micronized Progesterone) 200 mg cap X 2 oral daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "كبسولتين مرة فى اليوم يوميا لمدة أسبوع") : End If
            ' For this line and the next two, 21 days of once-daily dosing is 21 tablets. The
            ' Arabic lines give the same 21 days.
            If Form1.mylist.Items(x) = "Premarin 1.25mg(7)" Then : RichTextBox1.AppendText(vbNewLine & "Premarin (Conjugated equine estrogen) tab 1.25mg PO once daily 21 days") : RichTextBox1.AppendText(vbNewLine & "قرص مرة فى اليوم يوميا لمدة 21 يوما") : End If
            ' 2 mg once daily for 21 days is 42 mg over the course. The Arabic line is the one key
            ' 7 prints, so the strength appears only in the English line.
            If Form1.mylist.Items(x) = "Estrace 2mg(8)" Then : RichTextBox1.AppendText(vbNewLine & "Estrace (Estradiol) 2mg tab PO once daily for 21 days") : RichTextBox1.AppendText(vbNewLine & "قرص مرة فى اليوم يوميا لمدة 21 يوما") : End If
            ' The key says 2mg and the text prints 1mg X 2, which is the same 2 mg a day. The
            ' Arabic line likewise says two tablets.
            If Form1.mylist.Items(x) = "Ovestin 2mg(9)" Then : RichTextBox1.AppendText(vbNewLine & "Ovestin (Estradiol) 1mg X 2 PO once daily for 21 days") : RichTextBox1.AppendText(vbNewLine & "قرصين مرة فى اليوم يوميا لمدة 21 يوما") : End If
            ' Cabergoline keys 10-12 all print the same weekly regimen and the same Arabic line.
            ' Only the brand name differs.
            If Form1.mylist.Items(x) = "Dostinex 0.5mg(10)" Then : RichTextBox1.AppendText(vbNewLine & "Dostinex (Cabergoline) tab 0.5 mg PO once weekly") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة أسبوعيا") : End If
            ' Once weekly at 0.5 mg comes to 4 tablets, 2 mg, over 4 weeks. No end date is
            ' printed, so the text leaves the course length open.
            If Form1.mylist.Items(x) = "Cabergamoun 0.5mg(11)" Then : RichTextBox1.AppendText(vbNewLine & "Cabergamoun (Cabergoline) tab 0.5 mg PO once weekly") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة أسبوعيا") : End If
            ' Elonda prints "0.5 mg tab" where keys 10 and 11 print "tab 0.5 mg". The word order
            ' differs only in English, and the Arabic line is identical for all three.
            If Form1.mylist.Items(x) = "Elonda 0.5mg(12)" Then : RichTextBox1.AppendText(vbNewLine & "Elonda (Cabergoline) 0.5 mg tab PO once weekly") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة أسبوعيا") : End If
            ' Bromocriptine keys 13-15 and quinagolide key 16 share one Arabic line for once
            ' daily.
            If Form1.mylist.Items(x) = "Parlodel 2.5mg(13)" Then : RichTextBox1.AppendText(vbNewLine & "Parlodel (Bromocriptine) 2.5 mg tab PO once daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة فى اليوم") : End If
            ' Bromocriptine 2.5 mg once daily is 17.5 mg over a 7-day week. No duration is
            ' printed, so nothing in the text ends the course.
            If Form1.mylist.Items(x) = "Lactodel 2.5mg(14)" Then : RichTextBox1.AppendText(vbNewLine & "Lactodel (Bromocriptine) 2.5 mg tab PO once daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة فى اليوم") : End If
            ' This is the third brand for the same bromocriptine text; only the name before the
            ' parenthesis changes. A new brand needs its own copied line with its own key and
            ' name, here and in the table after the loop.
            If Form1.mylist.Items(x) = "Dopagon 2.5mg(15)" Then : RichTextBox1.AppendText(vbNewLine & "Dopagon (Bromocriptine) 2.5 mg tab PO once daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة فى اليوم") : End If
            ' The key writes "75 mcg" with a space, while keys 10 to 15 write "0.5mg" and "2.5mg"
            ' with none. The space is part of the match, and 75 mcg is 0.075 mg.
            If Form1.mylist.Items(x) = "Norprolac 75 mcg(16)" Then : RichTextBox1.AppendText(vbNewLine & "Norprolac (Quinagolide) 75 mcg tab PO once daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة فى اليوم") : End If
            ' Keys 17-22 print 3 tablets a day for 7 days, which is 21 tablets. The Arabic line
            ' also tells the patient to take them with an anti-nausea drug. Keys 23-25, which
            ' follow, are such drugs. The same pill names return as once-daily regimens at 157-163
            ' and 180-185.
            If Form1.mylist.Items(x) = "Microcept tab(17)" Then : RichTextBox1.AppendText(vbNewLine & "Microcept tab 3 times/day for 7 days") : RichTextBox1.AppendText(vbNewLine & "ثلاث أقراص يوميا لمدة أسبوع - يؤخد مع مضاد القىء") : End If
            ' None of keys 17 to 22 prints a drug name or strength in parentheses, so the brand
            ' word is the only thing on the printout that identifies which pill was chosen.
            If Form1.mylist.Items(x) = "Nordette tab(18)" Then : RichTextBox1.AppendText(vbNewLine & "Nordette tab 3 times/day for 7 days") : RichTextBox1.AppendText(vbNewLine & "ثلاث أقراص يوميا لمدة أسبوع - يؤخد مع مضاد القىء") : End If
            ' The Arabic line for keys 17 to 22 is the same text for every brand. The anti-nausea
            ' note is printed once for each matched item, so a list holding two of these pills
            ' prints it twice.
            If Form1.mylist.Items(x) = "Cilest tab(19)" Then : RichTextBox1.AppendText(vbNewLine & "Cilest tab 3 times/day for 7 days") : RichTextBox1.AppendText(vbNewLine & "ثلاث أقراص يوميا لمدة أسبوع - يؤخد مع مضاد القىء") : End If
            If Form1.mylist.Items(x) = "Gynera tab(20)" Then : RichTextBox1.AppendText(vbNewLine & "Gynera tab 3 times/day for 7 days") : RichTextBox1.AppendText(vbNewLine & "ثلاث أقراص يوميا لمدة أسبوع - يؤخد مع مضاد القىء") : End If
            ' This Yasmin key prints the 3-a-day course. The same list text with suffix 70, 161,
            ' 184 or 213 prints a different instruction, so the number in parentheses alone
            ' decides which line appears.
            If Form1.mylist.Items(x) = "Yasmin tab(21)" Then : RichTextBox1.AppendText(vbNewLine & "Yasmin tab 3 times/day for 7 days") : RichTextBox1.AppendText(vbNewLine & "ثلاث أقراص يوميا لمدة أسبوع - يؤخد مع مضاد القىء") : End If
            ' Under the default Option Compare Binary the late-bound comparison is case-sensitive.
            ' An item typed as "enpresse tab(22)" or "Enpresse tab (22)" matches no key and adds
            ' only the separator line.
            If Form1.mylist.Items(x) = "Enpresse tab(22)" Then : RichTextBox1.AppendText(vbNewLine & "Enpresse tab 3 times/day for 7 days") : RichTextBox1.AppendText(vbNewLine & "ثلاث أقراص يوميا لمدة أسبوع - يؤخد مع مضاد القىء") : End If
            ' The key is spelled "Primpran" while the printed name is "Primperan". The key must
            ' keep the list's spelling.
            If Form1.mylist.Items(x) = "Primpran 10mg(23)" Then : RichTextBox1.AppendText(vbNewLine & "Primperan (Metoclopramide) 10mg tab 3 times/day as needed for nausea") : RichTextBox1.AppendText(vbNewLine & "قرص واحد 3 مرات يوميا حسب الحاجة") : End If
            ' 10 mg 3 times a day is at most 30 mg a day. The text says "as needed", so 3 is a
            ' ceiling rather than a fixed count.
            If Form1.mylist.Items(x) = "Motilium 10mg(24)" Then : RichTextBox1.AppendText(vbNewLine & "Motilium (domperidone) 10mg tab 3 times/day as needed for nausea") : RichTextBox1.AppendText(vbNewLine & "قرص واحد 3 مرات يوميا حسب الحاجة") : End If
            ' Reglan is the only one of keys 23 to 25 whose English says "up to" 3 times a day.
            ' Its Arabic line is the same as for keys 23 and 24.
            If Form1.mylist.Items(x) = "Reglan 10mg(25)" Then : RichTextBox1.AppendText(vbNewLine & "Reglan (Metoclopramide) 10mg tab up to 3 times/day as needed for nausea") : RichTextBox1.AppendText(vbNewLine & "قرص واحد 3 مرات يوميا حسب الحاجة") : End If
            ' 2 tablets of 5 mg is 10 mg a day, 70 mg over 7 days, against 35 mg for the
            ' once-daily Steronate key 2.
            If Form1.mylist.Items(x) = "Steronate 5mg(26)" Then : RichTextBox1.AppendText(vbNewLine & "Steronate (Norethindrone acetate) 5 mg tab PO 2 tabs/daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرصين يوميا لمدة أسبوع") : End If
            ' This is the same 14-tablet week as key 26, 2 a day for 7 days. Keys 3 and 27 share
            ' the words "Aygestin 5mg" and differ only in the suffix and in the dose they print.
            If Form1.mylist.Items(x) = "Aygestin 5mg(27)" Then : RichTextBox1.AppendText(vbNewLine & "Aygestin (Norethindrone acetate) 5 mg tab PO 2 tabs/daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرصين يوميا لمدة أسبوع") : End If
            ' This key spells "Cidolut Nor", matching the printed name, unlike key 4. A list item
            ' written "Cidulot nor 5mg(28)" would match neither key.
            If Form1.mylist.Items(x) = "Cidolut Nor 5mg(28)" Then : RichTextBox1.AppendText(vbNewLine & "Cidolut Nor (Norethindrone acetate) 5 mg tab PO 2 tabs/daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرصين يوميا لمدة أسبوع") : End If
            ' 500 mg 3 times a day is 1500 mg a day. For 29/30 the 5-day maximum is on the Arabic
            ' line only. Keys 41/42 print it on both lines.
            If Form1.mylist.Items(x) = "Kapron 500mg(29)" Then : RichTextBox1.AppendText(vbNewLine & "Kapron (Tranexamic acid) 500 mg tab PO 3 times daily till bleeding stops") : RichTextBox1.AppendText(vbNewLine & "قرص واحد 3 مرات يوميا حتى توقف النزف بحد أقصى 5 أيام") : End If
            ' 3 tablets a day for at most 5 days caps the course at 15 tablets of 500 mg, 7.5 g.
            ' The English line stops at "till bleeding stops", so only the Arabic line gives that
            ' ceiling.
            If Form1.mylist.Items(x) = "Cyklokapron 500mg(30)" Then : RichTextBox1.AppendText(vbNewLine & "Cyklokapron (Tranexamic acid) 500 mg tab PO 3 times daily till bleeding stops") : RichTextBox1.AppendText(vbNewLine & "قرص واحد 3 مرات يوميا حتى توقف النزف بحد أقصى 5 أيام") : End If
            ' The Goserelin regimen depends on the key: 31 is a single 3.6 mg dose, 44 is 10.8 mg
            ' every 3 months, 71 is 3.6 mg every 3 months, 190 is monthly and 202 is every 4
            ' weeks.
            If Form1.mylist.Items(x) = "Zoladex 3.6(31)" Then : RichTextBox1.AppendText(vbNewLine & "Zoladex (Goserelin) 3.6 mg SC amp once") : RichTextBox1.AppendText(vbNewLine & "حقنة تحت الجلد لمرة واحدة تعطى بمعرفة الطبيب") : End If
            ' Day 16 to day 25 inclusive is 10 days. At 2 tablets of 5 mg a day that is 20
            ' tablets, 100 mg per cycle.
            If Form1.mylist.Items(x) = "Steronate 5mg(38)" Then : RichTextBox1.AppendText(vbNewLine & "Steronate (Norethindrone acetate) 5 mg tab PO 2 tabs/daily from day 16 to 25 of the cycle") : RichTextBox1.AppendText(vbNewLine & "قرصين يوميا من اليوم ال16 إلى اليوم ال25 بعد بدء الدورة") : End If
            ' This is the same 10-day window as key 38, counted from the start of the cycle as the
            ' Arabic line says, so it also comes to 20 tablets.
            If Form1.mylist.Items(x) = "Aygestin 5mg(39)" Then : RichTextBox1.AppendText(vbNewLine & "Aygestin (Norethindrone acetate) 5 mg tab PO 2 tabs/daily from day 16 to 25 of the cycle") : RichTextBox1.AppendText(vbNewLine & "قرصين يوميا من اليوم ال16 إلى اليوم ال25 بعد بدء الدورة") : End If
            ' Keys 38 to 40 share both lines apart from the brand name. Changing this regimen
            ' means changing all three here and all three in the table after the loop.
            If Form1.mylist.Items(x) = "Cidolut Nor 5mg(40)" Then : RichTextBox1.AppendText(vbNewLine & "Cidolut Nor (Norethindrone acetate) 5 mg tab PO 2 tabs/daily from day 16 to 25 of the cycle") : RichTextBox1.AppendText(vbNewLine & "قرصين يوميا من اليوم ال16 إلى اليوم ال25 بعد بدء الدورة") : End If
            ' 3 tablets a day for at most 5 days gives at most 15 tablets of 500 mg, 7.5 g. That
            ' is the same ceiling as keys 29 and 30, but here it is tied to menses in both
            ' languages.
            If Form1.mylist.Items(x) = "Kapron 500mg(41)" Then : RichTextBox1.AppendText(vbNewLine & "Kapron (Tranexamic acid) 500 mg tab PO 3 times daily during menses (maximum 5 days)") : RichTextBox1.AppendText(vbNewLine & "قرص 3 مرات يوميا أثناء الدورة بحد أقصى 5 أيام") : End If
            ' This mirrors key 41 under the other tranexamic acid brand, with the same 5-day
            ' maximum printed in both languages.
            If Form1.mylist.Items(x) = "Cyklokapron 500mg(42)" Then : RichTextBox1.AppendText(vbNewLine & "Cyklokapron (Tranexamic acid) 500 mg tab PO 3 times daily during menses (maximum 5 days)") : RichTextBox1.AppendText(vbNewLine & "قرص 3 مرات يوميا أثناء الدورة بحد أقصى 5 أيام") : End If
            ' Every 3 months is 4 injections a year, 43.2 mg of goserelin. Key 71 gives the same
            ' 3-month interval with the 3.6 mg strength.
            If Form1.mylist.Items(x) = "Zoladex 10.8(44)" Then : RichTextBox1.AppendText(vbNewLine & "Zoladex (Goserelin) 10.8 mg SC amp every 3 months") : RichTextBox1.AppendText(vbNewLine & "حقنة تحت الجلد كل 3 أشهر بمعرفة الطبيب") : End If
            ' Danazol keys 45-47 are one regimen under three brand names. 200 mg once daily for 3
            ' months.
            If Form1.mylist.Items(x) = "Danazant 200mg(45)" Then : RichTextBox1.AppendText(vbNewLine & "Danazant (Danazol) 200 mg cap PO once daily for 3 months") : RichTextBox1.AppendText(vbNewLine & "كبسولة واحدة فى اليوم يوميا لمدة 3 أشهر") : End If
            ' 200 mg once daily for 3 months is about 90 capsules, 18 g, taking 3 months as 90
            ' days.
            If Form1.mylist.Items(x) = "Danazol 200mg(46)" Then : RichTextBox1.AppendText(vbNewLine & "Danazol (Danazol) 200 mg cap PO once daily for 3 months") : RichTextBox1.AppendText(vbNewLine & "كبسولة واحدة فى اليوم يوميا لمدة 3 أشهر") : End If
            ' The generic name appears inside the parentheses and the brand from the key comes
            ' before it, so keys 45 to 47 differ only in that first word.
            If Form1.mylist.Items(x) = "Danol 200mg(47)" Then : RichTextBox1.AppendText(vbNewLine & "Danol (Danazol) 200 mg cap PO once daily for 3 months") : RichTextBox1.AppendText(vbNewLine & "كبسولة واحدة فى اليوم يوميا لمدة 3 أشهر") : End If
            ' Ibuprofen appears under four key sets: once daily during menses (48-50), once daily
            ' during symptoms (53-55), key 175, and every 6 hours (192-194). Every 6 hours is 24 /
            ' 6 = 4 tablets, or 2400 mg a day.
            If Form1.mylist.Items(x) = "Profen 600mg(48)" Then : RichTextBox1.AppendText(vbNewLine & "Profen (Ibuprofen) 600 mg tab PO once daily during menses") : RichTextBox1.AppendText(vbNewLine & "قرص واحد يوميا أثناء الدورة") : End If
            ' The key word "Ibuprofen" is both brand and generic here, so the name prints twice.
            ' 600 mg once daily over a 5-day period is 5 tablets, 3 g.
            If Form1.mylist.Items(x) = "Ibuprofen 600mg(49)" Then : RichTextBox1.AppendText(vbNewLine & "Ibuprofen (Ibuprofen) 600 mg tab PO once daily during menses") : RichTextBox1.AppendText(vbNewLine & "قرص واحد يوميا أثناء الدورة") : End If
            ' This is the last of the during-menses ibuprofen trio. Keys 48 to 50 print the same
            ' Arabic line word for word.
            If Form1.mylist.Items(x) = "Advil 600mg(50)" Then : RichTextBox1.AppendText(vbNewLine & "Advil (Ibuprofen) 600 mg tab PO once daily during menses") : RichTextBox1.AppendText(vbNewLine & "قرص واحد يوميا أثناء الدورة") : End If
            ' 500 mg 3 times a day is 1.5 g a day. No maximum number of days is printed; the
            ' course is tied only to the period.
            If Form1.mylist.Items(x) = "Haemostop 500mg(51)" Then : RichTextBox1.AppendText(vbNewLine & "Haemostop (Etamsylate) 500 mg tab PO 3 times daily during menses") : RichTextBox1.AppendText(vbNewLine & "قرص واحد 3 مرات يوميا أثناء الدورة") : End If
            ' This is the same etamsylate regimen as key 51. The two keys differ only in the brand
            ' name, and their Arabic lines are identical.
            If Form1.mylist.Items(x) = "Dicynone 500mg(52)" Then : RichTextBox1.AppendText(vbNewLine & "Dicynone (Etamsylate) 500 mg tab PO 3 times daily during menses") : RichTextBox1.AppendText(vbNewLine & "قرص واحد 3 مرات يوميا أثناء الدورة") : End If
            ' The English is the same 600 mg once daily as key 48, but the Arabic line ties it to
            ' symptoms rather than to the period. Only the suffix picks which one is printed.
            If Form1.mylist.Items(x) = "Profen 600mg(53)" Then : RichTextBox1.AppendText(vbNewLine & "Profen (Ibuprofen) 600 mg tab PO once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا أثناء الأعراض") : End If
            ' For keys 53 to 55 the English ends at "once daily", and only the Arabic line carries
            ' the "during symptoms" condition.
            If Form1.mylist.Items(x) = "Ibuprofen 600mg(54)" Then : RichTextBox1.AppendText(vbNewLine & "Ibuprofen (Ibuprofen) 600 mg tab PO once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا أثناء الأعراض") : End If
            ' Advil has keys 50, 55 and 194 with three different instructions, and only the key
            ' text separates them. Two of them share the key words "Advil 600mg", and the third
            ' uses "Advil tab".
            If Form1.mylist.Items(x) = "Advil 600mg(55)" Then : RichTextBox1.AppendText(vbNewLine & "Advil (Ibuprofen) 600 mg tab PO once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا أثناء الأعراض") : End If
            ' Both triptan entries start 2 days before the expected headache. The Arabic line says
            ' the same.
            If Form1.mylist.Items(x) = "No-Migrain Z 2.5mg(56)" Then : RichTextBox1.AppendText(vbNewLine & "No-Migrain z (Zolmitriptan) 2.5 mg tab PO twice daily starting 2 days before expected headache") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرتين يوميا تبدأ يومين قبل بدأ الأعراض") : End If
            ' 2.5 mg twice daily is 5 mg a day. Starting 2 days ahead means 4 tablets have been
            ' taken by the expected day.
            If Form1.mylist.Items(x) = "Zomig 2.5mg(57)" Then : RichTextBox1.AppendText(vbNewLine & "Zomig (Zolmitriptan) 2.5 mg tab PO twice daily starting 2 days before expected headache") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرتين يوميا تبدأ يومين قبل بدأ الأعراض") : End If
            ' The first dose of 4 tablets of 2.5 mg is 10 mg, followed by 2.5 mg twice daily.
            If Form1.mylist.Items(x) = "Frova 2.5mg(58)" Then : RichTextBox1.AppendText(vbNewLine & "Frova (Frovatriptan) 2.5 mg tab 4 tab then twice daily starting 2 days before expected headache") : RichTextBox1.AppendText(vbNewLine & "أربع أقراص مرة واحدة ثم قرص مرتين يوميا يومين قبل بدء الأعراض") : End If
            ' Magnesium starts on cycle day 15 and continues until the next cycle, as the Arabic
            ' line states.
            If Form1.mylist.Items(x) = "Sandoz magnesium 120mg(59)" Then : RichTextBox1.AppendText(vbNewLine & "Sandoz magnesium (Magnesium) tab 120mg PO once daily from day 15 of the cycle") : RichTextBox1.AppendText(vbNewLine & "قرص مرة يوميا بداية من اليوم ال15 بعد الدورة وحتى الدورة التالية") : End If
            ' 1 mg once daily through a 7-day menstrual week is 7 tablets, 7 mg. Key 8 prints the
            ' 2 mg strength of the same brand for 21 days.
            If Form1.mylist.Items(x) = "Estrace 1mg(60)" Then : RichTextBox1.AppendText(vbNewLine & "Estrace (Estradiol) 1mg tab PO once daily during mesntrual week") : RichTextBox1.AppendText(vbNewLine & "قرص واحد يوميا أثناء الدورة") : End If
            ' The English is the same week-long text as key 60. Key 9 prints this brand as 1mg X 2
            ' for 21 days, so the suffix changes both the dose and the length.
            If Form1.mylist.Items(x) = "Ovestin 1mg(61)" Then : RichTextBox1.AppendText(vbNewLine & "Ovestin (Estradiol) 1mg tab PO once daily during mesntrual week") : RichTextBox1.AppendText(vbNewLine & "قرص واحد يوميا أثناء الدورة") : End If
            ' Half of a 50 mg tablet is 25 mg a day. Keys 62-64 print this from day 14 to the next
            ' cycle.
            If Form1.mylist.Items(x) = "Deprestat 50mg(62)" Then : RichTextBox1.AppendText(vbNewLine & "Deprestat (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle") : RichTextBox1.AppendText(vbNewLine & "نص قرص يوميا من اليوم ال 14 بعد الدورة وحتى الدورة التالية") : End If
            ' If the span from cycle day 14 to the next cycle is 14 days, half tablets daily use 7
            ' tablets of 50 mg.
            If Form1.mylist.Items(x) = "Lustral 50mg(63)" Then : RichTextBox1.AppendText(vbNewLine & "Lustral (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle") : RichTextBox1.AppendText(vbNewLine & "نص قرص يوميا من اليوم ال 14 بعد الدورة وحتى الدورة التالية") : End If
            ' Zoloft ends the sertraline group. Its two lines are printed for a matching item
            ' inside the loop, and its copy in the table after the loop prints them when the item
            ' is last.
            If Form1.mylist.Items(x) = "Zoloft 50mg(64)" Then : RichTextBox1.AppendText(vbNewLine & "Zoloft (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle") : RichTextBox1.AppendText(vbNewLine & "نص قرص يوميا من اليوم ال 14 بعد الدورة وحتى الدورة التالية") : End If
            ' Fluoxetine keys 65-67 use the same day-14 window as sertraline, but as one whole 10
            ' mg capsule.
            If Form1.mylist.Items(x) = "Prozac 10mg(65)" Then : RichTextBox1.AppendText(vbNewLine & "Prozac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle") : RichTextBox1.AppendText(vbNewLine & "كبسولة واحدة يوميا من اليوم ال 14 بعد الدورة وحتى الدورة التالية") : End If
            ' If the second half of the cycle is 14 days, one 10 mg capsule a day is 14 capsules,
            ' 140 mg.
            If Form1.mylist.Items(x) = "Alzac 10mg(66)" Then : RichTextBox1.AppendText(vbNewLine & "Alzac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle") : RichTextBox1.AppendText(vbNewLine & "كبسولة واحدة يوميا من اليوم ال 14 بعد الدورة وحتى الدورة التالية") : End If
            ' Keys 65 to 67 differ only by brand. Their Arabic line says one capsule, where keys
            ' 62 to 64 say half a tablet.
            If Form1.mylist.Items(x) = "Philozac 10mg(67)" Then : RichTextBox1.AppendText(vbNewLine & "Philozac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle") : RichTextBox1.AppendText(vbNewLine & "كبسولة واحدة يوميا من اليوم ال 14 بعد الدورة وحتى الدورة التالية") : End If
            ' Alprazolam keys 68 and 69 print 0.25 mg twice daily, which is 0.5 mg a day.
            If Form1.mylist.Items(x) = "Xanax 0.25mg(68)" Then : RichTextBox1.AppendText(vbNewLine & "Xanax (Alprazolam) 0.25mg tab PO twice daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرتين يوميا") : End If
            ' Twice daily for a week would be 14 tablets, 3.5 mg. No course length is printed, so
            ' the week is only an example.
            If Form1.mylist.Items(x) = "Zolapar 0.25mg(69)" Then : RichTextBox1.AppendText(vbNewLine & "Zolapar (Alprazolam) 0.25mg tab PO twice daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرتين يوميا") : End If
            ' Yasmin appears under keys 21, 70, 161, 184 and 213, each with different text. Key 70
            ' is the only one with the 4-day break each month.
            If Form1.mylist.Items(x) = "Yasmin tab(70)" Then : RichTextBox1.AppendText(vbNewLine & "Yasmin (EE 0.03mg, drospirenone 3mg) tab once daily with a 4-day bill-free interval monthly") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة يوميا يوقف لمدة 4 أيام فقط كل شهر") : End If
            ' The key says only "amp" with no strength, and the 3.6 mg comes from the printed
            ' text. The same key words with suffix 190 or 202 print monthly or every 4 weeks
            ' instead.
            If Form1.mylist.Items(x) = "Zoladex amp(71)" Then : RichTextBox1.AppendText(vbNewLine & "Zoladex (Goserelin) 3.6 mg SC amp every 3 months") : RichTextBox1.AppendText(vbNewLine & "حقنة واحدة كل 3 شهور تحت الجلد تعطى بمعرفة الطبيب") : End If
            ' 3 times a day for the 3 days before the period is 9 tablets, 45 mg. This key uses
            ' "tab" where keys 2, 26 and 38 use "5mg".
            If Form1.mylist.Items(x) = "Steronate tab(72)" Then : RichTextBox1.AppendText(vbNewLine & "Steronate (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period") : RichTextBox1.AppendText(vbNewLine & "قرص واحد 3 مرات يوميا 3 أيام قبل الموعد المتوقع للدورة") : End If
            ' This is the same 9-tablet, 3-day course as key 72 under the second brand. Both lines
            ' match key 72 apart from the name.
            If Form1.mylist.Items(x) = "Aygestin tab(73)" Then : RichTextBox1.AppendText(vbNewLine & "Aygestin (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period") : RichTextBox1.AppendText(vbNewLine & "قرص واحد 3 مرات يوميا 3 أيام قبل الموعد المتوقع للدورة") : End If
            ' The "tab" keys (72 to 74 and 222 to 224) and the "5mg" keys (2 to 4, 26 to 28 and 38
            ' to 40) are distinct texts. A list item matches one form or the other, never both.
            If Form1.mylist.Items(x) = "Cidolut Nor tab(74)" Then : RichTextBox1.AppendText(vbNewLine & "Cidolut Nor (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period") : RichTextBox1.AppendText(vbNewLine & "قرص واحد 3 مرات يوميا 3 أيام قبل الموعد المتوقع للدورة") : End If
            ' Metronidazole tablets have three regimens: key 75 is 500 mg twice daily, or 1 g a
            ' day for 7 days; key 87 is 4 x 500 mg = 2 g as one dose; key 88 is 2 tablets a day
            ' for 7 days.
            If Form1.mylist.Items(x) = "Flagyl tab(75)" Then : RichTextBox1.AppendText(vbNewLine & "Flagyl (Metronidazole) 500 mg tab PO twice daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرص واحد عن طريق الفم مرتين فى اليوم لمدة 7 أيام") : End If
            ' Clindamycin cream is 5 g daily for 5 days under keys 76/77, and 5 g daily for 14
            ' days under keys 117/118.
            If Form1.mylist.Items(x) = "Dalacin v. cream(76)" Then : RichTextBox1.AppendText(vbNewLine & "Dalacin (Clindamycin) 2% vaginal cream 5 gms daily for 5 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى 5 جم مرة فى اليوم لمدة 5 أيام") : End If
            ' 5 g a day for 5 days is 25 g of cream. 2% of 5 g is 0.1 g, so each dose holds 100 mg
            ' of clindamycin.
            If Form1.mylist.Items(x) = "Vagiclind v. cream(77)" Then : RichTextBox1.AppendText(vbNewLine & "Vagiclind (Clindamycin) 2% vaginal cream 5 gms daily for 5 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى 5 جم مرة فى اليوم لمدة 5 أيام") : End If
            ' Metronidazole gel is daily for 5 days under keys 78/79 and twice weekly for 6 months
            ' under keys 80/81. Both share the same key names apart from the suffix.
            If Form1.mylist.Items(x) = "Metron v. gel(78)" Then : RichTextBox1.AppendText(vbNewLine & "Metron (Metronidazole) 0.75% vaginal gel 5g once daily for 5 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى 5 جم مرة فى اليوم لمدة 5 أيام") : End If
            ' 0.75% of 5 g is 37.5 mg of metronidazole per dose, 187.5 mg over 5 days. The Arabic
            ' line is the same cream wording used for keys 76 and 77.
            If Form1.mylist.Items(x) = "Metronidazole v. gel(79)" Then : RichTextBox1.AppendText(vbNewLine & "Metronidazole (Metronidazole) 0.75% vaginal gel 5g once daily for 5 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى 5 جم مرة فى اليوم لمدة 5 أيام") : End If
            ' Twice a week for 6 months is about 52 applications, taking 6 months as 26 weeks. The
            ' 5 g amount appears only in the Arabic line.
            If Form1.mylist.Items(x) = "Metron v. gel(80)" Then : RichTextBox1.AppendText(vbNewLine & "Metron (Metronidazole) 0.75% vaginal gel twice weekly for 6 months") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى 5 جم مرتين فى الأسبوع لمدة 6 شهور") : End If
            ' The English is the same 6-month text as key 80. This key differs from key 79 only in
            ' its suffix, so 79 and 81 must stay distinct in the list.
            If Form1.mylist.Items(x) = "Metronidazole v. gel(81)" Then : RichTextBox1.AppendText(vbNewLine & "Metronidazole (Metronidazole) 0.75% vaginal gel twice weekly for 6 months") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى 5 جم مرتين فى الأسبوع لمدة 6 شهور") : End If
            ' Once monthly for 6 months is 6 capsules. Weekly dosing for the same span is keys
            ' 111/112.
            If Form1.mylist.Items(x) = "Amriflucan cap(82)" Then : RichTextBox1.AppendText(vbNewLine & "Amriflucan (Fluconazole) 150mg cap once monthly for 6 months") : RichTextBox1.AppendText(vbNewLine & "كبسولة واحدة عن طريق الفم مرة كل شهر لمدة 6 شهور") : End If
            ' Diflucan has four keys, 83, 103, 112 and 114, each printing a different fluconazole
            ' schedule. Here, 6 monthly capsules of 150 mg come to 900 mg.
            If Form1.mylist.Items(x) = "Diflucan cap(83)" Then : RichTextBox1.AppendText(vbNewLine & "Diflucan (Fluconazole) 150mg cap once monthly for 6 months") : RichTextBox1.AppendText(vbNewLine & "كبسولة واحدة غن طريق الفم مرة كل شهر لمدة 6 شهور") : End If
            ' Boric acid is daily for 3 weeks (21 doses) under keys 84/85 and daily for 2 weeks
            ' (14 doses) under keys 115/116.
            If Form1.mylist.Items(x) = "Boricap v. supp(84)" Then : RichTextBox1.AppendText(vbNewLine & "Boricap (Boric acid) 600mg vaginal supp once daily for 3 weeks") : RichTextBox1.AppendText(vbNewLine & "لبوسة مهبلية مرة واحدة يوميا لمدة 3 أسابيع") : End If
            ' 3 weeks once daily is 21 ovules of 600 mg, 12.6 g of boric acid. The key says
            ' "ovule" here but "supp" in key 116.
            If Form1.mylist.Items(x) = "Flugenil v. ovule(85)" Then : RichTextBox1.AppendText(vbNewLine & "Flugenil (Boric acid) 600mg vaginal ovule once daily for 3 weeks") : RichTextBox1.AppendText(vbNewLine & "لبوسة مهبلية مرة واحدة يوميا لمدة 3 أسابيع") : End If
            ' A single dose of 4 tablets is 2 g. The same "Flagyl tab" text with suffix 75 or 88
            ' prints a 7-day course instead.
            If Form1.mylist.Items(x) = "Flagyl tab(87)" Then : RichTextBox1.AppendText(vbNewLine & "Flagyl (Metronidazole) 500mg 4 tabs once") : RichTextBox1.AppendText(vbNewLine & "أربعة أقراص مرة واحدة عن طريق الفم") : End If
            ' 2 tablets a day for 7 days is 14 tablets, 7 g. That is the same total as key 75's
            ' 500 mg twice daily, with the schedule worded differently.
            If Form1.mylist.Items(x) = "Flagyl tab(88)" Then : RichTextBox1.AppendText(vbNewLine & "Flagyl (Metronidazole) 500mg 2 tabs daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرتين يوميا لمدة أسبوع") : End If
            ' Tinidazole has two regimens: keys 89/90 give 4 x 500 mg = 2 g once, and keys 91/92
            ' give 500 mg 4 times a day. The Arabic line gives this as every 6 hours (24 / 6 = 4).
            If Form1.mylist.Items(x) = "Fasigyn tab(89)" Then : RichTextBox1.AppendText(vbNewLine & "Fasigyn (Tinidazole) 500mg 4 tabs once") : RichTextBox1.AppendText(vbNewLine & "أربعة أقراص مرة واحدة عن طريق الفم") : End If
            ' This is the same 2 g single dose as key 89 under the other tinidazole brand. Both
            ' print the Arabic line that Flagyl key 87 also uses.
            If Form1.mylist.Items(x) = "Tindamax tab(90)" Then : RichTextBox1.AppendText(vbNewLine & "Tindamax (Tinidazole) 500mg 4 tabs once") : RichTextBox1.AppendText(vbNewLine & "أربعة أقراص مرة واحدة عن طريق الفم") : End If
            ' 4 tablets a day for 2 weeks is 56 tablets of 500 mg, 28 g.
            If Form1.mylist.Items(x) = "Fasigyn tab(91)" Then : RichTextBox1.AppendText(vbNewLine & "Fasigyn (Tinidazole) 500mg tab 4 times/day for 2 weeks") : RichTextBox1.AppendText(vbNewLine & "قرص واحد كل 6 ساعات لمدة أسبوعين") : End If
            ' This mirrors key 91. Fasigyn and Tindamax each have one single-dose key and one
            ' two-week key, told apart by the suffix.
            If Form1.mylist.Items(x) = "Tindamax tab(92)" Then : RichTextBox1.AppendText(vbNewLine & "Tindamax (Tinidazole) 500mg tab 4 times/day for 2 weeks") : RichTextBox1.AppendText(vbNewLine & "قرص واحد كل 6 ساعات لمدة أسبوعين") : End If
            ' Clotrimazole cream is 7 days under key 93 and 14 days under key 104. The Arabic line
            ' for key 93 adds a two-week maximum.
            If Form1.mylist.Items(x) = "Clotrimazole v. cream(93)" Then : RichTextBox1.AppendText(vbNewLine & "Clotrimazole (Clotrimazole) vaginal cream USP 1% 5 g 7 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى 5 جم يوميا لمدة أسبوع - حد أقصى أسبوعين") : End If
            ' One vaginal tablet a day for 3 days is 3 tablets, 600 mg. The English gives no
            ' frequency word, and the daily use comes from the Arabic line.
            If Form1.mylist.Items(x) = "Candistan v. tab(94)" Then : RichTextBox1.AppendText(vbNewLine & "Candistan (Clotrimazole) 200mg vaginal tablet for 3 days") : RichTextBox1.AppendText(vbNewLine & "قرص مهبلى يوميا لمدة 3 أيام") : End If
            ' 2 tablets of 100 mg is 200 mg a day, the same daily amount as the single 200 mg
            ' tablet of key 94.
            If Form1.mylist.Items(x) = "Canesten v. tab(95)" Then : RichTextBox1.AppendText(vbNewLine & "Canesten (Clotrimazole) 100mg vaginal tablet 2 tab daily for 3 days") : RichTextBox1.AppendText(vbNewLine & "قرص مهبلى يوميا لمدة 3 أيام") : End If
            ' Miconazole cream is 7 days under keys 96-98 and 14 days under keys 105-107, with the
            ' same brand names.
            If Form1.mylist.Items(x) = "Gynozol v. cream(96)" Then : RichTextBox1.AppendText(vbNewLine & "Gynozol (Miconazole) 2% vaginal cream daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى مرة يوميا لمدة أسبوع") : End If
            ' Daily for 7 days is 7 applications. The same brand text with suffix 106 prints the
            ' 14-day course.
            If Form1.mylist.Items(x) = "Gyno daktarin v. cream(97)" Then : RichTextBox1.AppendText(vbNewLine & "Gyno daktarin (Miconazole) 2% vaginal cream daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى مرة يوميا لمدة أسبوع") : End If
            ' "Monistat v. cream(98)" and "Monistat 1 v. ointment(101)" share a brand word but
            ' differ in their full text, so any item matches only one of them.
            If Form1.mylist.Items(x) = "Monistat v. cream(98)" Then : RichTextBox1.AppendText(vbNewLine & "Monistat (Miconazole) 2% vaginal cream daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى مرة يوميا لمدة أسبوع") : End If
            ' 200 mg a day for 3 days is 600 mg of miconazole.
            If Form1.mylist.Items(x) = "Monicure v. supp(99)" Then : RichTextBox1.AppendText(vbNewLine & "Monicure (Miconazole) 200mg vaginal suppository daily for 3 days") : RichTextBox1.AppendText(vbNewLine & "لبوس مهبلى مرة يوميا لمدة 3 أيام") : End If
            ' This is the same 3-day suppository text as key 99. The key's brand words are the
            ' generic name, so "Miconazole" prints both before and inside the parentheses.
            If Form1.mylist.Items(x) = "Miconazole nitrate v. supp(100)" Then : RichTextBox1.AppendText(vbNewLine & "Miconazole nitrate (Miconazole) 200mg vaginal suppository daily for 3 days") : RichTextBox1.AppendText(vbNewLine & "لبوس مهبلى مرة يوميا لمدة 3 أيام") : End If
            ' This is a single application. The Arabic line stresses that the ointment is used one
            ' time only.
            If Form1.mylist.Items(x) = "Monistat 1 v. ointment(101)" Then : RichTextBox1.AppendText(vbNewLine & "Monistat 1 (Tioconazole) 6.5% vaginal ointment once") : RichTextBox1.AppendText(vbNewLine & "مرهم مهبلى يستخدم لمرة واحدة فقط") : End If
            ' Fluconazole 150 mg has four regimens: one capsule (102/103), monthly for 6 months
            ' (82/83), weekly for 6 months (111/112, about 26 capsules), and 2 capsules 3 days
            ' apart (113/114).
            If Form1.mylist.Items(x) = "Fungican cap(102)" Then : RichTextBox1.AppendText(vbNewLine & "Fungican (Fluconazole) 150mg cap once") : RichTextBox1.AppendText(vbNewLine & "كبسولة عن طريق الفم لمرة واحدة") : End If
            ' One 150 mg capsule is the whole course. The Arabic line matches key 102 word for
            ' word.
            If Form1.mylist.Items(x) = "Diflucan cap(103)" Then : RichTextBox1.AppendText(vbNewLine & "Diflucan (Fluconazole) 150mg cap once") : RichTextBox1.AppendText(vbNewLine & "كبسولة عن طريق الفم لمرة واحدة") : End If
            ' 5 g daily for 14 days is 70 g of cream, against 35 g for the 7-day key 93. 1% of 5 g
            ' is 50 mg per dose.
            If Form1.mylist.Items(x) = "Clotrimazole v. cream(104)" Then : RichTextBox1.AppendText(vbNewLine & "Clotrimazole (Clotrimazole) vaginal cream USP 1% 5 g 14 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى 5 جم مرة واحدة يوميا لمدة أسبوعين") : End If
            ' That is 14 daily applications, twice the 7 of key 96, which has the same brand words
            ' in its key.
            If Form1.mylist.Items(x) = "Gynozol v. cream(105)" Then : RichTextBox1.AppendText(vbNewLine & "Gynozol (Miconazole) 2% vaginal cream daily for 14 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى مرة واحدة يوميا لمدة أسبوعين") : End If
            ' The brand text has a space inside it, "Gyno daktarin", and that space is part of the
            ' key.
            If Form1.mylist.Items(x) = "Gyno daktarin v. cream(106)" Then : RichTextBox1.AppendText(vbNewLine & "Gyno daktarin (Miconazole) 2% vaginal cream daily for 14 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى مرة واحدة يوميا لمدة أسبوعين") : End If
            ' With key 98 this gives Monistat a 7-day and a 14-day cream entry. Only the suffix
            ' and the printed length separate them.
            If Form1.mylist.Items(x) = "Monistat v. cream(107)" Then : RichTextBox1.AppendText(vbNewLine & "Monistat (Miconazole) 2% vaginal cream daily for 14 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى مرة واحدة يوميا لمدة أسبوعين") : End If
            ' 26 weekly capsules of 150 mg come to 3.9 g, against 900 mg for the monthly keys 82
            ' and 83.
            If Form1.mylist.Items(x) = "Fungican cap(111)" Then : RichTextBox1.AppendText(vbNewLine & "Fungican (Fluconazole) 150mg cap once weekly for 6 months") : RichTextBox1.AppendText(vbNewLine & "كبسولة واحدة عن طريق الفم مرة واحد أسبوعيا لمدة 6 شهور") : End If
            ' This mirrors key 111 for the Diflucan brand. The Arabic line is the same for both.
            If Form1.mylist.Items(x) = "Diflucan cap(112)" Then : RichTextBox1.AppendText(vbNewLine & "Diflucan (Fluconazole) 150mg cap once weekly for 6 months") : RichTextBox1.AppendText(vbNewLine & "كبسولة واحدة عن طريق الفم مرة واحد أسبوعيا لمدة 6 شهور") : End If
            ' 3 days apart means day 1 and day 4, as the Arabic line says.
            If Form1.mylist.Items(x) = "Fungican cap(113)" Then : RichTextBox1.AppendText(vbNewLine & "Fungican (Fluconazole) 150mg cap 2 capsules 3 days apart") : RichTextBox1.AppendText(vbNewLine & "كبسولة مرة واحدة عن طريق الفم ثم كبسولة ثانية بغد 3 أيام") : End If
            ' 2 capsules of 150 mg make 300 mg in all.
            If Form1.mylist.Items(x) = "Diflucan cap(114)" Then : RichTextBox1.AppendText(vbNewLine & "Diflucan (Fluconazole) 150mg cap 2 capsules 3 days apart") : RichTextBox1.AppendText(vbNewLine & "كبسولة مرة واحدة عن طريق الفم ثم كبسولة ثانية بغد 3 أيام") : End If
            ' 14 suppositories of 600 mg come to 8.4 g, two thirds of the 12.6 g in key 84's three
            ' weeks.
            If Form1.mylist.Items(x) = "Boricap v. supp(115)" Then : RichTextBox1.AppendText(vbNewLine & "Boricap (Boric acid) 600mg vaginal supp once daily for 2 weeks") : RichTextBox1.AppendText(vbNewLine & "كبسولة مهبلية مرة واحدة فى اليوم لمدة أسبوعين") : End If
            ' This key says "supp" while the printed text says "ovule"; key 85 uses "ovule" in
            ' both. The key has to match the word in the list item.
            If Form1.mylist.Items(x) = "Flugenil v. supp(116)" Then : RichTextBox1.AppendText(vbNewLine & "Flugenil (Boric acid) 600mg vaginal ovule once daily for 2 weeks") : RichTextBox1.AppendText(vbNewLine & "كبسولة مهبلية مرة واحدة فى اليوم لمدة أسبوعين") : End If
            ' 14 days at 5 g is 70 g of cream, 1.4 g of clindamycin at 2%.
            If Form1.mylist.Items(x) = "Dalacin v. cream(117)" Then : RichTextBox1.AppendText(vbNewLine & "Dalacin (Clindamycin) 2% vaginal cream 5 gms daily for 14 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى 5 جم مرة يوميا لمدة أسبوعين") : End If
            ' This is the same 14-day text as key 117. The 5-day and 14-day Vagiclind keys differ
            ' only in the suffix and the printed duration.
            If Form1.mylist.Items(x) = "Vagiclind v. cream(118)" Then : RichTextBox1.AppendText(vbNewLine & "Vagiclind (Clindamycin) 2% vaginal cream 5 gms daily for 14 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى 5 جم مرة يوميا لمدة أسبوعين") : End If
            ' Twice daily for 5 days is 10 tablets. The Arabic line gives it as every 12 hours.
            If Form1.mylist.Items(x) = "Augmentin tab(119)" Then : RichTextBox1.AppendText(vbNewLine & "Augmentin (Amoxicillin/Clavulanic acid) 1gm tab twice daily for 5 days") : RichTextBox1.AppendText(vbNewLine & "قرص واحد كل 12 ساعة لمدة 5 أيام") : End If
            ' 400 mg 3 times a day is 1200 mg a day. The Arabic line gives it as every 8 hours and
            ' adds a 10-day maximum.
            If Form1.mylist.Items(x) = "Zovirax tab(120)" Then : RichTextBox1.AppendText(vbNewLine & "Zovirax (Acyclovir) tab 400mg 3 times daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرص واحد كل 8 ساعة لمدة 7 أيام - حد أقصى 10 أيام") : End If
            ' 1 g twice daily for 7 days is 14 caplets, 14 g. The Arabic line adds the same 10-day
            ' maximum as key 120.
            If Form1.mylist.Items(x) = "Valysernex caplet(121)" Then : RichTextBox1.AppendText(vbNewLine & "Valysernex (Valacylcovir) 1g caplet twice daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرص واحد كل 12 ساعة لمدة 7 أيام - حد أقصى 10 أيام") : End If
            ' Five days at 3 a day is 15 tablets of 400 mg, 6 g. The Arabic string ends in a
            ' space, and that space is appended with it.
            If Form1.mylist.Items(x) = "Zovirax tab(122)" Then : RichTextBox1.AppendText(vbNewLine & "Zovirax (Acyclovir) tab 400mg 3 times daily for 5 days") : RichTextBox1.AppendText(vbNewLine & "قرص واحد كل 8 ساعة لمدة 5 أيام ") : End If
            ' Valacyclovir is twice daily for 7 days under key 121 and once daily for 5 days under
            ' key 123.
            If Form1.mylist.Items(x) = "Valysernex caplet(123)" Then : RichTextBox1.AppendText(vbNewLine & "Valysernex (Valacylcovir) 1g caplet once daily for 5 days") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة فى اليوم لمدة 5 أيام") : End If
            ' 400 mg twice daily is 800 mg a day, with no length given. Zovirax has three keys,
            ' 120, 122 and 124, and each prints a different schedule.
            If Form1.mylist.Items(x) = "Zovirax tab(124)" Then : RichTextBox1.AppendText(vbNewLine & "Zovirax (Acyclovir) tab 400mg twice daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد كل 12 ساعة ") : End If
            ' This is one intramuscular dose. Its Arabic line is the same as key 126's.
            If Form1.mylist.Items(x) = "Depo Pen amp(125)" Then : RichTextBox1.AppendText(vbNewLine & "Depo Pen (Benzathine penicillin G) 1.2 mIU vial IM once") : RichTextBox1.AppendText(vbNewLine & "حقنة عضلية لمرة واحدة") : End If
            ' The generic name doubles as the key's brand words, so it appears both before and
            ' inside the parentheses.
            If Form1.mylist.Items(x) = "Benzathine penicillin amp(126)" Then : RichTextBox1.AppendText(vbNewLine & "Benzathine penicillin (Benzathine penicillin G) 1.2 mIU vial IM once") : RichTextBox1.AppendText(vbNewLine & "حقنة عضلية لمرة واحدة") : End If
            ' 100 mg twice daily is 200 mg a day. Keys 127/128 are spelled "cap" while keys 137,
            ' 138 and 154 are spelled "cab". Each has to match the list text exactly.
            If Form1.mylist.Items(x) = "Farcodoxin cap(127)" Then : RichTextBox1.AppendText(vbNewLine & "Farcodoxin (Doxycyxline) 100mg cap twice daily for 14 days") : RichTextBox1.AppendText(vbNewLine & "كبسولة كل 12 ساعة لمدة 14 يوم") : End If
            ' Twice daily for 14 days is 28 capsules of 100 mg, 2.8 g.
            If Form1.mylist.Items(x) = "Vibramycin cap(128)" Then : RichTextBox1.AppendText(vbNewLine & "Vibramycin (Doxycyxline) 100mg cap twice daily for 14 days") : RichTextBox1.AppendText(vbNewLine & "كبسولة كل 12 ساعة لمدة 14 يوم") : End If
            ' 2 tablets of 500 mg is 1 g. Keys 135/136 repeat it weekly for 3 weeks (3 g in all),
            ' and keys 155/156 for 2 weeks (2 g).
            If Form1.mylist.Items(x) = "Xithron tab(129)" Then : RichTextBox1.AppendText(vbNewLine & "Xithron (Azithromycin) 500mg 2 tablets once") : RichTextBox1.AppendText(vbNewLine & "قرصين عن طريق الفم لمرة واحدة") : End If
            ' This is the same single dose as key 129. Zithromax also has the weekly keys 136 and
            ' 156.
            If Form1.mylist.Items(x) = "Zithromax tab(130)" Then : RichTextBox1.AppendText(vbNewLine & "Zithromax (Azithromycin) 500mg 2 tablets once") : RichTextBox1.AppendText(vbNewLine & "قرصين عن طريق الفم لمرة واحدة") : End If
            ' Ciprofloxacin is 500 mg for 3 days (131/132), 750 mg for 21 days (139/140) and 250
            ' mg for 3 days (252/253).
            If Form1.mylist.Items(x) = "Cipro tab(131)" Then : RichTextBox1.AppendText(vbNewLine & "Cipro (Ciprofloxacin) 500mg tab twice daily for 3 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعة لمدة 3 أيام") : End If
            ' 500 mg twice daily for 3 days is 6 tablets, 3 g.
            If Form1.mylist.Items(x) = "Ciprobay tab(132)" Then : RichTextBox1.AppendText(vbNewLine & "Ciprobay (Ciprofloxacin) 500mg tab twice daily for 3 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعة لمدة 3 أيام") : End If
            ' The key is spelled "Erytrin" and prints "Erythrin". Key 141 is spelled "Erythrin".
            ' Each must match its list item.
            If Form1.mylist.Items(x) = "Erytrin tab(133)" Then : RichTextBox1.AppendText(vbNewLine & "Erythrin (erythromycin) 500mg tab 3 times daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 8 ساعات لمدة 7 أيام") : End If
            ' 3 times daily for 7 days is 21 tablets, 10.5 g. The Arabic "every 8 hours" matches
            ' 24 / 8 = 3 doses.
            If Form1.mylist.Items(x) = "Erythrocin tab(134)" Then : RichTextBox1.AppendText(vbNewLine & "Erythrocin (erythromycin) 500mg tab 3 times daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 8 ساعات لمدة 7 أيام") : End If
            ' 3 weekly doses of 2 tablets is 6 tablets over the course.
            If Form1.mylist.Items(x) = "Xithron tab(135)" Then : RichTextBox1.AppendText(vbNewLine & "Xithron (Azithromycin) 500mg 2 tablets every week for 3 weeks") : RichTextBox1.AppendText(vbNewLine & "قرصين كل أسبوع لمدة 3 أسابيع") : End If
            ' This mirrors key 135. The suffix 136 must not be confused with key 130, which prints
            ' the single dose.
            If Form1.mylist.Items(x) = "Zithromax tab(136)" Then : RichTextBox1.AppendText(vbNewLine & "Zithromax (Azithromycin) 500mg 2 tablets every week for 3 weeks") : RichTextBox1.AppendText(vbNewLine & "قرصين كل أسبوع لمدة 3 أسابيع") : End If
            ' Twice daily for 21 days is 42 capsules, 4.2 g. The Arabic line gives the 21 days as
            ' 3 weeks.
            If Form1.mylist.Items(x) = "Farcodoxin cab(137)" Then : RichTextBox1.AppendText(vbNewLine & "Farcodoxin (Doxycyxline) 100mg cap twice daily for 21 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعات لمدة 3 أسابيع") : End If
            ' This is the same 42-capsule course as key 137 under the other doxycycline brand,
            ' with the same Arabic line.
            If Form1.mylist.Items(x) = "Vibramycin cab(138)" Then : RichTextBox1.AppendText(vbNewLine & "Vibramycin (Doxycyxline) 100mg cap twice daily for 21 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعات لمدة 3 أسابيع") : End If
            ' 750 mg twice daily for 21 days is 42 tablets, 31.5 g.
            If Form1.mylist.Items(x) = "Ciprocin tab(139)" Then : RichTextBox1.AppendText(vbNewLine & "Ciprocin (Ciprofloxacin) 750mg tab twice daily for 21 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعات لمدة 3 أسابيع") : End If
            ' Ciprobay has keys 132, 140 and 252 with 500, 750 and 250 mg, so the suffix selects
            ' the strength that is printed.
            If Form1.mylist.Items(x) = "Ciprobay tab(140)" Then : RichTextBox1.AppendText(vbNewLine & "Ciprobay (Ciprofloxacin) 750mg tab twice daily for 21 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعات لمدة 3 أسابيع") : End If
            ' 500 mg 4 times a day is 2 g a day for 21 days. The Arabic line gives it as every 6
            ' hours.
            If Form1.mylist.Items(x) = "Erythrin tab(141)" Then : RichTextBox1.AppendText(vbNewLine & "Erythrin (erythromycin) 500mg tab 4 times daily for 21 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 6 ساعات لمدة 3 أسابيع") : End If
            ' 4 tablets a day for 21 days is 84 tablets.
            If Form1.mylist.Items(x) = "Erythrocin tab(142)" Then : RichTextBox1.AppendText(vbNewLine & "Erythrocin (erythromycin) 500mg tab 4 times daily for 21 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 6 ساعات لمدة 3 أسابيع") : End If
            ' 3 times a week for 16 weeks is 48 applications.
            If Form1.mylist.Items(x) = "Aldara cream(147)" Then : RichTextBox1.AppendText(vbNewLine & "Aldara (Imiquimod) cream 5% 3 times/week for 16 weeks at bedtime - wash after 6-10 hrs") : RichTextBox1.AppendText(vbNewLine & "كريم وضع على موضع الإضابة 3 مرات فى الأسبوع وقت النوم ويغسل يعد 6-10 ساعات لمدة 16 أسبوع") : End If
            ' Twice a day for 3 days, repeated weekly for 4 weeks, is 2 x 3 x 4 = 24 applications.
            If Form1.mylist.Items(x) = "Podophyllin resin paint(148)" Then : RichTextBox1.AppendText(vbNewLine & "Podophyllin resin (Podophyllin) paint twice daily for 3 days - Repeat each week for 4 weeks") : RichTextBox1.AppendText(vbNewLine & "مسة على موضع الإضابة مرتين فى اليوم لمدة 3 أيام وتكرر كل أسبوع لمدة 4 أسابيع") : End If
            ' 3 times daily for up to 16 weeks is at most 336 applications (3 x 7 x 16).
            If Form1.mylist.Items(x) = "Veregen ointment(149)" Then : RichTextBox1.AppendText(vbNewLine & "Veregen (Sinecatechins) 15% ointment 3 times daily up to 16 weeks") : RichTextBox1.AppendText(vbNewLine & "مرهم موضعى 3 مرات فى اليوم بحد أقصى 16 أسبوع") : End If
            ' No count or length is printed. The Arabic line says the doctor applies it.
            If Form1.mylist.Items(x) = "TCA 80%(150)" Then : RichTextBox1.AppendText(vbNewLine & "TCA (trichloracetic acid) 80%, repeated weekly as indicated") : RichTextBox1.AppendText(vbNewLine & "مسة مرتين أسبوعيا يتم إستخدامها عن طريق الطبيب") : End If
            ' Both ceftriaxone keys print the same single IM dose.
            If Form1.mylist.Items(x) = "Ceftriaxone IM(151)" Then : RichTextBox1.AppendText(vbNewLine & "Ceftriaxone (Ceftriaxone) 250mg IM once") : RichTextBox1.AppendText(vbNewLine & "حقنة عضل لمرة واحدة") : End If
            ' This mirrors key 151: a single 250 mg intramuscular dose under the other brand, with
            ' the same Arabic line.
            If Form1.mylist.Items(x) = "Cefaxone IM(152)" Then : RichTextBox1.AppendText(vbNewLine & "Cefaxone (Ceftriaxone) 250mg IM once") : RichTextBox1.AppendText(vbNewLine & "حقنة عضل لمرة واحدة") : End If
            ' Twice daily for 14 days is 28 capsules, 2.8 g. Its English line is the same as key
            ' 128's.
            If Form1.mylist.Items(x) = "Vibramycin cab(154)" Then : RichTextBox1.AppendText(vbNewLine & "Vibramycin (Doxycyxline) 100mg cap twice daily for 14 days") : RichTextBox1.AppendText(vbNewLine & "قرصين عن طريق الفم كل أسبوع لمدة أسبوعين") : End If
            ' Two weekly doses of 2 tablets is 4 tablets, 2 g in all.
            If Form1.mylist.Items(x) = "Xithron tab(155)" Then : RichTextBox1.AppendText(vbNewLine & "Xithron (Azithromycin) 500mg 2 tablets every week for 2 weeks") : RichTextBox1.AppendText(vbNewLine & "قرصين عن طريق الفم كل أسبوع لمدة أسبوعين") : End If
            ' Zithromax keys 130, 136 and 156 give a single dose, 3 weekly doses and 2 weekly
            ' doses, told apart only by the suffix.
            If Form1.mylist.Items(x) = "Zithromax tab(156)" Then : RichTextBox1.AppendText(vbNewLine & "Zithromax (Azithromycin) 500mg 2 tablets every week for 2 weeks") : RichTextBox1.AppendText(vbNewLine & "قرصين عن طريق الفم كل أسبوع لمدة أسبوعين") : End If
            ' Keys 157-163 print "once daily" and keys 180-185 print "daily". Both use the same
            ' Arabic line.
            If Form1.mylist.Items(x) = "Microcept tab(157)" Then : RichTextBox1.AppendText(vbNewLine & "Microcept tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            ' Keys 157 to 163 print once daily with no course length. Only the brand word changes
            ' from one key to the next.
            If Form1.mylist.Items(x) = "Nordette tab(158)" Then : RichTextBox1.AppendText(vbNewLine & "Nordette tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Cilest tab(159)" Then : RichTextBox1.AppendText(vbNewLine & "Cilest tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Gynera tab(160)" Then : RichTextBox1.AppendText(vbNewLine & "Gynera tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            ' Keys 161 and 213 print the same English line, so either suffix gives the same
            ' English instruction.
            If Form1.mylist.Items(x) = "Yasmin tab(161)" Then : RichTextBox1.AppendText(vbNewLine & "Yasmin tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Enpresse tab(162)" Then : RichTextBox1.AppendText(vbNewLine & "Enpresse tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            ' Mercilon appears only under key 163. It has no 3-a-day key and no key in the 180 to
            ' 185 set.
            If Form1.mylist.Items(x) = "Mercilon tab(163)" Then : RichTextBox1.AppendText(vbNewLine & "Mercilon tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            ' The Arabic line adds the week off after the 3 patch weeks, giving a 4-week cycle.
            If Form1.mylist.Items(x) = "Evra patch(164)" Then : RichTextBox1.AppendText(vbNewLine & "Evra transdermal patch once weekly for 3 weeks") : RichTextBox1.AppendText(vbNewLine & "لزقة جلدية مرة فى الأسبوع لمدة 3 أسابيع وتوقف أسبوع") : End If
            ' The ring is kept for 3 weeks. The text prints no break week, unlike the Arabic line
            ' of the Evra key 164.
            If Form1.mylist.Items(x) = "NuvaRing v. ring(165)" Then : RichTextBox1.AppendText(vbNewLine & "NuvaRing (ethinyl estradiol, etonogestrel) vaginal ring for 3 weeks") : RichTextBox1.AppendText(vbNewLine & "حلقة مهبلية تستخدم لمدة 3 أسابيع") : End If
            ' Here the drug and strength sit inside the parentheses, unlike keys 157 to 163, which
            ' print no drug name.
            If Form1.mylist.Items(x) = "Microlut tab(166)" Then : RichTextBox1.AppendText(vbNewLine & "Microlut (levonorgestrel 0.03mg) tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            ' This key shares suffix 167 with the Ovunhipita key that follows. The brand words
            ' keep the two apart.
            If Form1.mylist.Items(x) = "Cerazette tab(167)" Then : RichTextBox1.AppendText(vbNewLine & "Cerazette (desogestrel 0.075mg) tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            ' This prints the same desogestrel strength and Arabic line as the Cerazette key; only
            ' the brand word differs.
            If Form1.mylist.Items(x) = "Ovunhipita tab(167)" Then : RichTextBox1.AppendText(vbNewLine & "Ovunhipita (desogestrel 0.075mg) tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            ' Every 3 months is 4 injections a year, 600 mg.
            If Form1.mylist.Items(x) = "Depo provera vial(168)" Then : RichTextBox1.AppendText(vbNewLine & "Depo provera (modroxyprogesterone) 150mg vial IM every 3 months") : RichTextBox1.AppendText(vbNewLine & "حقنة عضل كل 3 شهور") : End If
            ' A monthly injection comes to 12 a year.
            If Form1.mylist.Items(x) = "Mesigyna amp(169)" Then : RichTextBox1.AppendText(vbNewLine & "Mesigyna (Estradiol Smg, norethisterone 50mg) vial IM every month") : RichTextBox1.AppendText(vbNewLine & "حقنة عضل كل شهر") : End If
            ' 2 tablets of 0.75 mg is 1.5 mg in one dose. Key 171 prints one 0.75 mg tablet.
            If Form1.mylist.Items(x) = "Contraplan II tab(170)" Then : RichTextBox1.AppendText(vbNewLine & "Contraplan II (levonorgestrel 0.75mg) 2 tab once") : RichTextBox1.AppendText(vbNewLine & "قرصين عن طريق الفم لمرة واحدة") : End If
            ' This key has the same strength as key 170 but half the tablets, 1 instead of 2, and
            ' its Arabic line says one tablet.
            If Form1.mylist.Items(x) = "Blan B tab(171)" Then : RichTextBox1.AppendText(vbNewLine & "Blan B (levonorgestrel 0.75mg) 1 tab once") : RichTextBox1.AppendText(vbNewLine & "قرص واحد عن طريق الفم لمرة واحدة") : End If
            ' Keys 172 and 167 are each shared by two brands. The suffix alone does not identify
            ' an entry; the whole text does.
            If Form1.mylist.Items(x) = "EllaOne tab(172)" Then : RichTextBox1.AppendText(vbNewLine & "EllaOne (Ulipristal acetate 30mg) tab once") : RichTextBox1.AppendText(vbNewLine & "قرص واحد عن طريق الفم لمرة واحدة") : End If
            ' This prints the same single 30 mg tablet as EllaOne. The Arabic line is shared with
            ' key 171.
            If Form1.mylist.Items(x) = "NorPregna tab(172)" Then : RichTextBox1.AppendText(vbNewLine & "NorPregna (Ulipristal acetate 30mg) tab once") : RichTextBox1.AppendText(vbNewLine & "قرص واحد عن طريق الفم لمرة واحدة") : End If
            ' For as-needed use the text prints no count and no length.
            If Form1.mylist.Items(x) = "No Gravida v. supp(173)" Then : RichTextBox1.AppendText(vbNewLine & "No Gravida (Nonoxynol 100mg) vaginal supp. as needed") : RichTextBox1.AppendText(vbNewLine & "لبوس مهبلى يستخدم عند الحاجة") : End If
            ' This mirrors key 173. The "9" is part of the brand text in both the key and the
            ' output.
            If Form1.mylist.Items(x) = "Sendocin 9 v. supp(174)" Then : RichTextBox1.AppendText(vbNewLine & "Sendocin 9 (Nonoxynol 100mg) vaginal supp. as needed") : RichTextBox1.AppendText(vbNewLine & "لبوس مهبلى يستخدم عند الحاجة") : End If
            ' The English is the same as key 48, but the key text says "tab" instead of "600mg",
            ' so both list spellings print the menses course.
            If Form1.mylist.Items(x) = "Profen tab(175)" Then : RichTextBox1.AppendText(vbNewLine & "Profen (Ibuprofen) 600 mg tab PO once daily during menses") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا أثناء الدورة") : End If
            ' Keys 180 to 185 repeat six of the once-daily pills with "daily" in place of "once
            ' daily". They share the Arabic line of keys 157 to 163.
            If Form1.mylist.Items(x) = "Microcept tab(180)" Then : RichTextBox1.AppendText(vbNewLine & "Microcept tab daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Nordette tab(181)" Then : RichTextBox1.AppendText(vbNewLine & "Nordette tab daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Cilest tab(182)" Then : RichTextBox1.AppendText(vbNewLine & "Cilest tab daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Gynera tab(183)" Then : RichTextBox1.AppendText(vbNewLine & "Gynera tab daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            ' This is Yasmin's fourth key. Its English line is the shortest of the five Yasmin
            ' entries.
            If Form1.mylist.Items(x) = "Yasmin tab(184)" Then : RichTextBox1.AppendText(vbNewLine & "Yasmin tab daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Enpresse tab(185)" Then : RichTextBox1.AppendText(vbNewLine & "Enpresse tab daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            ' Monthly is 12 injections a year, 43.2 mg. That is the same yearly amount as one 10.8
            ' mg dose every 3 months under key 44.
            If Form1.mylist.Items(x) = "Zoladex amp(190)" Then : RichTextBox1.AppendText(vbNewLine & "Zoladex (Goserelin) 3.6 mg SC amp every month") : RichTextBox1.AppendText(vbNewLine & "حقنة تحت الجلد مرة واحد فى الشهر تعطى بواسطة الطبيب") : End If
            ' 150 mg once daily is 1.05 g a week. No length is printed.
            If Form1.mylist.Items(x) = "Orilissa tab(191)" Then : RichTextBox1.AppendText(vbNewLine & "Orilissa (Elagolix) 150 mg tab daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة فى اليوم") : End If
            ' The key words "Profen tab" are shared with key 175, and the suffix 192 alone
            ' switches the text from once daily to every 6 hours.
            If Form1.mylist.Items(x) = "Profen tab(192)" Then : RichTextBox1.AppendText(vbNewLine & "Profen (Ibuprofen) 600 mg tab PO every 6 hours") : RichTextBox1.AppendText(vbNewLine & "قرص كل 6 ساعات") : End If
            ' This mirrors key 192 for the "Ibuprofen tab" key text, with the same Arabic line.
            If Form1.mylist.Items(x) = "Ibuprofen tab(193)" Then : RichTextBox1.AppendText(vbNewLine & "Ibuprofen (Ibuprofen) 600 mg tab PO every 6 hours") : RichTextBox1.AppendText(vbNewLine & "قرص كل 6 ساعات") : End If
            ' This mirrors key 192 for Advil. The Arabic line gives only the 6-hour interval.
            If Form1.mylist.Items(x) = "Advil tab(194)" Then : RichTextBox1.AppendText(vbNewLine & "Advil (Ibuprofen) 600 mg tab PO every 6 hours") : RichTextBox1.AppendText(vbNewLine & "قرص كل 6 ساعات") : End If
            ' Every 4 weeks is 13 injections in a 52-week year, one more than the monthly key 190.
            If Form1.mylist.Items(x) = "Zoladex amp(202)" Then : RichTextBox1.AppendText(vbNewLine & "Zoladex (Goserelin) 3.6 mg SC amp every 4 weeks") : RichTextBox1.AppendText(vbNewLine & "حقنة تحت الجلد كل 4 أسابيع بواسطة الطبيب") : End If
            If Form1.mylist.Items(x) = "Yasmin tab(213)" Then : RichTextBox1.AppendText(vbNewLine & "Yasmin tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرصة مرة واحدة يوميا") : End If
            ' Provera appears as key 1 (10 mg for 7 days) and key 216 (100 mg daily for 6 months).
            If Form1.mylist.Items(x) = "Provera tab(216)" Then : RichTextBox1.AppendText(vbNewLine & "Provera (Medroxyprogesterone) 100mg tab once daily for 6 months") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة يوميا لمدة 6 أشهر") : End If
            ' A quarter of a 200 mg tablet is 50 mg a day.
            If Form1.mylist.Items(x) = "Mifeprix tab(217)" Then : RichTextBox1.AppendText(vbNewLine & "Mifeprix (modroxyprogesterone) 200mg tab 1/4 tab daily for 6 months") : RichTextBox1.AppendText(vbNewLine & "ربع قرص مرة يوميا لمدة 6 أشهر") : End If
            ' Letrozole and Femara print once daily under 220/221, and a 5-day course from cycle
            ' day 3-5 under 255.
            If Form1.mylist.Items(x) = "Letrozole tab(220)" Then : RichTextBox1.AppendText(vbNewLine & "Letrozole (Letrozole) 2.5 mg tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة يوميا") : End If
            ' This mirrors key 220: 2.5 mg a day with no length. The same brand under key 255
            ' prints a 5-day course.
            If Form1.mylist.Items(x) = "Femara tab(221)" Then : RichTextBox1.AppendText(vbNewLine & "Femara (Letrozole) 2.5 mg tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة يوميا") : End If
            ' Once a day with no length given; at 5 mg that is 35 mg a week.
            If Form1.mylist.Items(x) = "Steronate tab(222)" Then : RichTextBox1.AppendText(vbNewLine & "Steronate (Norethindrone acetate) 5 mg tab PO once/day") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة يوميا") : End If
            ' This key shares its words with key 73, and the suffix 223 selects once a day instead
            ' of 3 times.
            If Form1.mylist.Items(x) = "Aygestin tab(223)" Then : RichTextBox1.AppendText(vbNewLine & "Aygestin (Norethindrone acetate) 5 mg tab PO once/day") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة يوميا") : End If
            ' This is the third brand of the once-a-day group. Its text is the same as keys 222
            ' and 223 apart from the name.
            If Form1.mylist.Items(x) = "Cidolut Nor tab(224)" Then : RichTextBox1.AppendText(vbNewLine & "Cidolut Nor (Norethindrone acetate) 5 mg tab PO once/day") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة يوميا") : End If
            ' One tablet a day holds 1000 mg calcium carbonate and 400 IU vitamin D. The Arabic
            ' line is the one keys 220 to 224 use.
            If Form1.mylist.Items(x) = "Ortho cal tab(225)" Then : RichTextBox1.AppendText(vbNewLine & "Ortho cal (calcium carbonate 1000mg, vitamin D 400IU) tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة يوميا") : End If
            ' Key 226 prints 0.3 mg a day. Key 227 prints half of 0.625 mg, which is 0.3125 mg a
            ' day.
            If Form1.mylist.Items(x) = "Premarin tab(226)" Then : RichTextBox1.AppendText(vbNewLine & "Premarin (Conjugated estrogen) 0.3 mg tab once daily [continuous]") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة يوميا كل يوم") : End If
            ' Premarin appears under keys 7, 226, 227 and 231, each printing a different strength
            ' or form.
            If Form1.mylist.Items(x) = "Premarin tab(227)" Then : RichTextBox1.AppendText(vbNewLine & "Premarin (Conjugated estrogen) 0.625 mg 1/2 tab once daily [continuous]") : RichTextBox1.AppendText(vbNewLine & "نص قرص مرة يوميا كل يوم") : End If
            ' 2 capsules of 100 mg is 200 mg a day for the last 14 days of estrogen in each cycle.
            If Form1.mylist.Items(x) = "Prometrium cap(228)" Then : RichTextBox1.AppendText(vbNewLine & "Prometrium (micronized progesterone) 100 mg - 2 caps PO once daily at bedtime for the last 14 days of estrogen treatment per cycle") : RichTextBox1.AppendText(vbNewLine & "كبسولتين يوميا لمدة أسبوعبن شهريا") : End If
            ' This mirrors key 228: 14 days at 2 x 100 mg is 28 capsules, 2.8 g per cycle.
            If Form1.mylist.Items(x) = "Progest cap(229)" Then : RichTextBox1.AppendText(vbNewLine & "Progest (micronized progesterone) 100 mg cap - 2 caps PO once daily at bedtime for the last 14 days of estrogen treatment per cycle") : RichTextBox1.AppendText(vbNewLine & "كبسولتين يوميا لمدة أسبوعبن شهريا") : End If
            ' Once weekly means 4 patches over 4 weeks.
            If Form1.mylist.Items(x) = "Estracomb tts patch(230)" Then : RichTextBox1.AppendText(vbNewLine & "Estracomb tts (Estraderm 50mg, estragest 25mg) transdermal patch, once weekly") : RichTextBox1.AppendText(vbNewLine & "لزقة توضع مرة واحدة أسبوعيا") : End If
            ' The cream runs 3 weeks on and 1 week off, so each cycle is 4 weeks.
            If Form1.mylist.Items(x) = "Premarin v. cream(231)" Then : RichTextBox1.AppendText(vbNewLine & "Premarin (Conjugated estrogen) 0.625 mg vaginal cream 0.5 gram twice weekly; 3 weeks and 1 week off") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى يستخدم مقدار نص عقلة أصبع مرتين أسبوعيا لمدة 3 أسابيع ويوقف أسبوع ويكرر") : End If
            ' The clobetasol keys (237 and both 238 keys) print three 4-week stages: daily,
            ' alternate days, then twice weekly. That is 12 weeks in all.
            If Form1.mylist.Items(x) = "Clobetasol ointment(237)" Then : RichTextBox1.AppendText(vbNewLine & "Clobetasol propionate (clobetasol propionate) 0.05% ointment once daily, once-daily for 4 weeks, then alternate days for 4 weeks, and 4 weeks of twice weekly application") : RichTextBox1.AppendText(vbNewLine & "مرهم موضعى يستخدم مرة يوميا لمدة 4 أسابيع ثم يوم بعد يوم لمدة 4 أسابيع ثم مرتين فى الأسبوع لمدة 4 أسابيع") : End If
            ' Over the 12 weeks this is 28 daily, 14 alternate-day and 8 twice-weekly
            ' applications, 50 in all.
            If Form1.mylist.Items(x) = "Clobitat ointment(238)" Then : RichTextBox1.AppendText(vbNewLine & "Clobitat (clobetasol propionate) 0.05% ointment once daily, once-daily for 4 weeks, then alternate days for 4 weeks, and 4 weeks of twice weekly application") : RichTextBox1.AppendText(vbNewLine & "مرهم موضعى يستخدم مرة يوميا لمدة 4 أسابيع ثم يوم بعد يوم لمدة 4 أسابيع ثم مرتين فى الأسبوع لمدة 4 أسابيع") : End If
            ' This key shares suffix 238 with the Clobitat key. The brand word alone keeps the two
            ' keys apart.
            If Form1.mylist.Items(x) = "Clovacort ointment(238)" Then : RichTextBox1.AppendText(vbNewLine & "Clovacort (clobetasol propionate) 0.05% ointment once daily, once-daily for 4 weeks, then alternate days for 4 weeks, and 4 weeks of twice weekly application") : RichTextBox1.AppendText(vbNewLine & "مرهم موضعى يستخدم مرة يوميا لمدة 4 أسابيع ثم يوم بعد يوم لمدة 4 أسابيع ثم مرتين فى الأسبوع لمدة 4 أسابيع") : End If
            ' Tacrolimus key 239 prints 0.1% once daily and key 240 prints 0.03% twice daily. Both
            ' use the same Arabic line.
            If Form1.mylist.Items(x) = "Protopic ointment(239)" Then : RichTextBox1.AppendText(vbNewLine & "Protopic (Tacrolimus) 0.1% ointment once daily, stop after remission") : RichTextBox1.AppendText(vbNewLine & "مرهم موضعى يستخدم مرة يوميا حتى تحسن الأعراض") : End If
            ' This prints the 0.03% strength. The key spells "Tarolimus", and a list item must use
            ' that same spelling to match.
            If Form1.mylist.Items(x) = "Tarolimus ointment(240)" Then : RichTextBox1.AppendText(vbNewLine & "Tarolimus (Tacrolimus) 0.03% ointment twice daily, stop after remission") : RichTextBox1.AppendText(vbNewLine & "مرهم موضعى يستخدم مرة يوميا حتى تحسن الأعراض") : End If
            ' Keys 241-246 are once-daily bladder drugs, and their Arabic lines differ only for
            ' tablet or capsule.
            If Form1.mylist.Items(x) = "Incont LA tab(241)" Then : RichTextBox1.AppendText(vbNewLine & "Incont LA (Tolterodine Tartrate) 4mg tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة واحدة يوميا") : End If
            ' 4 mg once daily is 28 mg a week.
            If Form1.mylist.Items(x) = "Detrusitol retard cap(242)" Then : RichTextBox1.AppendText(vbNewLine & "Detrusitol retard (Tolterodine Tartrate) 4mg cap once daily") : RichTextBox1.AppendText(vbNewLine & "كبسولة واحدة مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Detrol LA cap(243)" Then : RichTextBox1.AppendText(vbNewLine & "Detrol LA (Tolterodine Tartrate) 4mg cap once daily") : RichTextBox1.AppendText(vbNewLine & "كبسولة واحدة مرة واحدة يوميا") : End If
            ' 10 mg of oxybutynin once daily. The Arabic line is the tablet wording of key 241.
            If Form1.mylist.Items(x) = "Uripan XR tab(244)" Then : RichTextBox1.AppendText(vbNewLine & "Uripan XR (Oxybutynin) 10mg tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة واحدة يوميا") : End If
            ' 50 mg once daily is 350 mg a week.
            If Form1.mylist.Items(x) = "Betmiga tab(245)" Then : RichTextBox1.AppendText(vbNewLine & "Betmiga (mirabegron) 50 mg tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة واحدة يوميا") : End If
            ' This mirrors key 245 under the other mirabegron brand, with the same Arabic line.
            If Form1.mylist.Items(x) = "Myrbetriq tab(246)" Then : RichTextBox1.AppendText(vbNewLine & "Myrbetriq (mirabegron) 50 mg tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة واحدة يوميا") : End If
            ' Twice daily for 5 days is 10 tablets, for a total of 8 g of sulphamethoxazole and
            ' 1.6 g of trimethoprim.
            If Form1.mylist.Items(x) = "Septazole forte tab(247)" Then : RichTextBox1.AppendText(vbNewLine & "Septazole forte (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعة لمدة 5 أيام") : End If
            ' This is the same 10-tablet, 5-day course as key 247 under another brand.
            If Form1.mylist.Items(x) = "Septrin DS tab(248)" Then : RichTextBox1.AppendText(vbNewLine & "Septrin DS (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعة لمدة 5 أيام") : End If
            ' This key has no "tab" word before the suffix, unlike keys 247 and 248, and the list
            ' text must match that.
            If Form1.mylist.Items(x) = "Bactrim DS(249)" Then : RichTextBox1.AppendText(vbNewLine & "Bactrim DS (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعة لمدة 5 أيام") : End If
            ' 100 mg twice daily for 5 days is 10 tablets, 1 g.
            If Form1.mylist.Items(x) = "Macrobid tab(250)" Then : RichTextBox1.AppendText(vbNewLine & "Macrobid (nitrofurantoin monohydrate/macrocrystals) 100 mg tab twice daily for 5 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعة لمدة 5 أيام") : End If
            ' This mirrors key 250. Its Arabic line is the same 5-day, every-12-hours text as keys
            ' 247 to 249.
            If Form1.mylist.Items(x) = "Macrofuran tab(251)" Then : RichTextBox1.AppendText(vbNewLine & "Macrofuran (nitrofurantoin monohydrate/macrocrystals) 100 mg tab twice daily for 5 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعة لمدة 5 أيام") : End If
            ' 250 mg twice daily for 3 days is 6 tablets, 1.5 g, half the 3 g of key 132.
            If Form1.mylist.Items(x) = "Ciprobay tab(252)" Then : RichTextBox1.AppendText(vbNewLine & "Ciprobay (ciprofloxacin) 250 mg tab twice daily for 3 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعة لمدة 3 أيام") : End If
            ' Ciprocin also has key 139 for 750 mg over 21 days. Suffix 253 prints the short 250
            ' mg course.
            If Form1.mylist.Items(x) = "Ciprocin tab(253)" Then : RichTextBox1.AppendText(vbNewLine & "Ciprocin (ciprofloxacin) 250 mg tab twice daily for 3 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعة لمدة 3 أيام") : End If
            ' 250 mg 3 times daily for 7 days is 21 doses, 5.25 g.
            If Form1.mylist.Items(x) = "Bacticlor tab(254)" Then : RichTextBox1.AppendText(vbNewLine & "Bacticlor (cefaclor) 250 mg cap 3 times daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 8 ساعة لمدة 7 أيام") : End If
            ' Key 255 is shared by five entries: Clomid, Clomifert, Letrozole, Femara and HMG amp.
            ' The text before the suffix keeps them apart.
            If Form1.mylist.Items(x) = "Clomid tab(255)" Then : RichTextBox1.AppendText(vbNewLine & "Clomid (Clomiphene citrate) 50mg tablet once daily for 5 days starting from day 3-5 of the cycle") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا لمدة 5 أيام بداية من اليوم الثالث للخامس من الدورة") : End If
            ' 50 mg for 5 days is 250 mg per cycle. Starting between day 3 and day 5 puts the last
            ' dose between day 7 and day 9.
            If Form1.mylist.Items(x) = "Clomifert tab(255)" Then : RichTextBox1.AppendText(vbNewLine & "Clomifert (Clomiphene citrate) 50mg tablet once daily for 5 days starting from day 3-5 of the cycle") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا لمدة 5 أيام بداية من اليوم الثالث للخامس من الدورة") : End If
            ' 2.5 mg for 5 days is 12.5 mg per cycle. The same key words with suffix 220 print
            ' plain once daily.
            If Form1.mylist.Items(x) = "Letrozole tab(255)" Then : RichTextBox1.AppendText(vbNewLine & "Letrozole (Letrozole) 2.5 mg tab once daily for 5 days starting from day 3-5 of the cycle") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا لمدة 5 أيام بداية من اليوم الثالث للخامس من الدورة") : End If
            ' This mirrors the Letrozole 255 key for Femara: the same 12.5 mg per cycle.
            If Form1.mylist.Items(x) = "Femara tab(255)" Then : RichTextBox1.AppendText(vbNewLine & "Femara (Letrozole) 2.5 mg tab once daily for 5 days starting from day 3-5 of the cycle") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا لمدة 5 أيام بداية من اليوم الثالث للخامس من الدورة") : End If
            ' The key is "HMG amp(255)" but the printed name is Pergonal.
            If Form1.mylist.Items(x) = "HMG amp(255)" Then : RichTextBox1.AppendText(vbNewLine & "Pergonal (HMG [75IU FSH, 75IU LH] amp starting on day 2 of the cycle") : RichTextBox1.AppendText(vbNewLine & "أمبول مرة واحدة يوميا ابتداء من اليوم التانى للدورة") : End If
            ' The Gonal F keys 256-258 share the Arabic line for one ampoule daily from cycle day
            ' 2.
            If Form1.mylist.Items(x) = "Gonal F 75 amp(256)" Then : RichTextBox1.AppendText(vbNewLine & "Gonal F 75 (75IU FSH) syringe") : RichTextBox1.AppendText(vbNewLine & "أمبول مرة واحدة يوميا ابتداء من اليوم التانى للدورة") : End If
            ' Key 256 prints "syringe", this one "amp" and key 258 "prefpen", so the form on the
            ' printout comes from the text, not from the key.
            If Form1.mylist.Items(x) = "Gonal F 150 amp(257)" Then : RichTextBox1.AppendText(vbNewLine & "Gonal F 150 (150IU FSH) amp") : RichTextBox1.AppendText(vbNewLine & "أمبول مرة واحدة يوميا ابتداء من اليوم التانى للدورة") : End If
            ' 300 IU is 4 times the 75 IU of key 256.
            If Form1.mylist.Items(x) = "Gonal F 300 amp(258)" Then : RichTextBox1.AppendText(vbNewLine & "Gonal F 300 (300IU FSH) prefpen") : RichTextBox1.AppendText(vbNewLine & "أمبول مرة واحدة يوميا ابتداء من اليوم التانى للدورة") : End If
            ' From here to key 266, several keys have a space before the parenthesis. The space is
            ' part of the match.
            If Form1.mylist.Items(x) = "Choriomon 5000 (259)" Then : RichTextBox1.AppendText(vbNewLine & "Choriomon 5000 [5000IU HCG] vial") : RichTextBox1.AppendText(vbNewLine & "أمبول للحقن مرة واحدة وفق تعليمات الطبيب") : End If
            ' This is the same 5000 IU HCG strength as key 259. Both print the single-injection
            ' Arabic line.
            If Form1.mylist.Items(x) = "Choriofactor 5000 (260)" Then : RichTextBox1.AppendText(vbNewLine & "Choriofactor 5000 (HMG [5000IU HCG] amp") : RichTextBox1.AppendText(vbNewLine & "أمبول للحقن مرة واحدة وفق تعليمات الطبيب") : End If
            ' 500 mg is increased by 500 mg each week: 500, then 1000, then 1500 mg a day. The
            ' Arabic line gives this as 1, then 2, then 3 tablets.
            If Form1.mylist.Items(x) = "Glucolight XR 500 (261)" Then : RichTextBox1.AppendText(vbNewLine & "Glucolight XR (Metformin) 500 mg PO once daily with dinner; increae by 500 mg/day every Week; targeting 1500 mg/day") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا مع العشاء وتزيد الجرعة إلى قرصين بعد أسبوع ثم 3 أقراص بعد أسبوعين") : End If
            ' 2 tablets of 25 mg twice daily is 100 mg a day.
            If Form1.mylist.Items(x) = "Aldactone 25mg (263)" Then : RichTextBox1.AppendText(vbNewLine & "Aldactone (Spironolactone) 25 mg 2 tab twice daily") : RichTextBox1.AppendText(vbNewLine & "قرصين مرتين فى اليوم صباحا ومساءا") : End If
            ' Twice daily on the face, as the Arabic line says. The 13.9% strength appears only in
            ' the English text.
            If Form1.mylist.Items(x) = "Flornith cream (264)" Then : RichTextBox1.AppendText(vbNewLine & "Flornith 13.9% (Eflornithine hcl) cream applied twice daily") : RichTextBox1.AppendText(vbNewLine & "كريم للوجه مرتين فى اليوم") : End If
            ' 120 mg with each of 3 main meals is 360 mg a day.
            If Form1.mylist.Items(x) = "Orlistat cap (266)" Then : RichTextBox1.AppendText(vbNewLine & "Orlistat (Orlistat) 120 mg cap orally 3 times a day with each main meal") : RichTextBox1.AppendText(vbNewLine & "كبسولة 3 مرات يوميا مع الوجبات") : End If
            ' From here on the keys have no numeric suffix. They still have to match the list text
            ' exactly.
            If Form1.mylist.Items(x) = "Nolvadex tab" Then : RichTextBox1.AppendText(vbNewLine & "Nolvadex (Tamoxifen) 20 mg tab once daily for 5 days starting from day 3-5 of the cycle") : RichTextBox1.AppendText(vbNewLine & "قرص واحد يوميا لمدة 5 أيام إبتداء من اليوم الثالث للخامس من الدورة") : End If
            ' Keys from here to Ovitrelle share one Arabic line for one ampoule daily as the
            ' doctor directs. Only the English line carries the product and strength.
            If Form1.mylist.Items(x) = "IVF-M 75 vial" Then : RichTextBox1.AppendText(vbNewLine & "IVF-M 75 (75 IU] vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            ' 150 IU is twice the 75 IU of the IVF-M 75 key.
            If Form1.mylist.Items(x) = "IVF-M 150 vial" Then : RichTextBox1.AppendText(vbNewLine & "IVF-M 150 (150 IU] vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Menopure 75 vial" Then : RichTextBox1.AppendText(vbNewLine & "Menopure 75 (75 IU] vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Menogone 75 vial" Then : RichTextBox1.AppendText(vbNewLine & "Menogone 75 (75 IU] vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Merional 75 vial" Then : RichTextBox1.AppendText(vbNewLine & "Merional 75 (75 IU] vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "MerioFort 75 vial" Then : RichTextBox1.AppendText(vbNewLine & "MerioFort 75 (75 IU] vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            ' MerioFort 150 prints twice the IU of MerioFort 75. Each strength needs its own key.
            If Form1.mylist.Items(x) = "MerioFort 150 vial" Then : RichTextBox1.AppendText(vbNewLine & "MerioFort 150 (150 IU] vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            ' From Fostimon on, the printed text names FSH. The keys before it print only the IU
            ' count.
            If Form1.mylist.Items(x) = "Fostimon 75 vial" Then : RichTextBox1.AppendText(vbNewLine & "Fostimon 75 (75IU FSH) vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Fostimon 150 vial" Then : RichTextBox1.AppendText(vbNewLine & "Fostimon 150 (150IU FSH) vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Bravelle 75 vial" Then : RichTextBox1.AppendText(vbNewLine & "Bravelle 75 (75IU FSH) vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            ' The Follitrope keys run 75, 150, 225 and 300 IU, in steps of 75. Each strength needs
            ' its own key because no number is read from the item text.
            If Form1.mylist.Items(x) = "Follitrope 75 syringe" Then : RichTextBox1.AppendText(vbNewLine & "Follitrope 75 (75IU FSH) pre-filled syringe") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Follitrope 150 syringe" Then : RichTextBox1.AppendText(vbNewLine & "Follitrope 150 (150IU FSH) pre-filled syringe") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Follitrope 225 syringe" Then : RichTextBox1.AppendText(vbNewLine & "Follitrope 225 (225IU FSH) pre-filled syringe") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            ' 300 IU is 4 x 75 IU, the top of the Follitrope steps.
            If Form1.mylist.Items(x) = "Follitrope 300 syringe" Then : RichTextBox1.AppendText(vbNewLine & "Follitrope 300 (300IU FSH) pre-filled syringe") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            ' Unlike the Gonal F keys 256 to 258, this one has no suffix, so the list text must
            ' end at "prefpen".
            If Form1.mylist.Items(x) = "Gonal F 900 prefpen" Then : RichTextBox1.AppendText(vbNewLine & "Gonal F 900 (900IU FSH) prefpen") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            ' 100 IU is the only FSH strength in this group that is not a multiple of 75 IU.
            If Form1.mylist.Items(x) = "Puregone 100 vial" Then : RichTextBox1.AppendText(vbNewLine & "Puregone 100 (100IU FSH) vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Gonapure 75 vial" Then : RichTextBox1.AppendText(vbNewLine & "Gonapure 75 (75IU FSH) vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Gonapure 150 vial" Then : RichTextBox1.AppendText(vbNewLine & "Gonapure 150 (150IU FSH) vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            ' Luvaris is the only entry in this group that prints LH alone.
            If Form1.mylist.Items(x) = "Luvaris 75 vial" Then : RichTextBox1.AppendText(vbNewLine & "Luvaris 75 (75IU LH) vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            ' One vial holds both hormones, 75 IU LH and 150 IU FSH.
            If Form1.mylist.Items(x) = "Pergoveris vial" Then : RichTextBox1.AppendText(vbNewLine & "Pergoveris (75IU LH & 150IU FSH) vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            ' 0.1 mg is 100 mcg. The 3.75 mg Decapeptyl key prints 37.5 times that strength.
            If Form1.mylist.Items(x) = "Decapeptyl 0.1 syringe" Then : RichTextBox1.AppendText(vbNewLine & "Decapeptyl 0.1 mg syringe") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            ' The two Decapeptyl keys are separated only by the strength word.
            If Form1.mylist.Items(x) = "Decapeptyl 3.75 syringe" Then : RichTextBox1.AppendText(vbNewLine & "Decapeptyl 3.75 mg syringe") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            ' This has the same 0.1 mg strength as Decapeptyl 0.1 under another name.
            If Form1.mylist.Items(x) = "Triptofem 0.1 syringe" Then : RichTextBox1.AppendText(vbNewLine & "Triptofem 0.1 mg syringe") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            ' The key ends in "mg" with no form word. Only the printed text adds "solvent And
            ' powder".
            If Form1.mylist.Items(x) = "Cetrotide 0.25 mg" Then : RichTextBox1.AppendText(vbNewLine & "Cetrotide 0.25 mg solvent And powder") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            ' 0.25 mg in 0.5 ml is 0.5 mg per ml.
            If Form1.mylist.Items(x) = "Orgalutran 0.25 mg" Then : RichTextBox1.AppendText(vbNewLine & "Orgalutran 0.25 mg/0.5 ml syringe") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            ' This is 5000 IU HCG, the same strength as keys 259 and 260, but with this group's
            ' daily Arabic line.
            If Form1.mylist.Items(x) = "IVF-C 5000 vial" Then : RichTextBox1.AppendText(vbNewLine & "IVF-C 5000 (HMG [5000IU HCG] vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            ' 250 micrograms is 0.25 mg. The key writes "mcg" and the text writes "microgram".
            If Form1.mylist.Items(x) = "Ovitrelle 250 mcg vial" Then : RichTextBox1.AppendText(vbNewLine & "Ovitrelle (recombinant HCG) 250 microgram vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            ' 400 mg twice daily is 800 mg a day. The Arabic line gives it as every 12 hours.
            If Form1.mylist.Items(x) = "Prontogest 400 vag supp" Then : RichTextBox1.AppendText(vbNewLine & "Prontogest 400 mg vaginal supp, twice daily") : RichTextBox1.AppendText(vbNewLine & "لبوس مهبلى كل 12 ساعة") : End If
            ' 100 mg once daily by injection is 700 mg a week. This key puts "IM" before the
            ' strength, while the vaginal key puts the strength first.
            If Form1.mylist.Items(x) = "Prontogest IM 100" Then : RichTextBox1.AppendText(vbNewLine & "Prontogest 100 mg IM, once daily") : RichTextBox1.AppendText(vbNewLine & "حقنة عن طريق العضل مرة واحدة يوميا") : End If
            ' 400 mcg is 0.4 mg a day.
            If Form1.mylist.Items(x) = "Folic acid 400 cap" Then : RichTextBox1.AppendText(vbNewLine & "Folic acid 400 mcg cap, once daily") : RichTextBox1.AppendText(vbNewLine & "كبسولة عن طريق الفم مرة واحدة يوميا") : End If
            ' The "(wt)" in the key matches the white-tablets-only note on both printed lines.
            If Form1.mylist.Items(x) = "Cycloprognova tab (wt)" Then : RichTextBox1.AppendText(vbNewLine & "Cycloprognova tab (white tabs only) once daily") : RichTextBox1.AppendText(vbNewLine & "قرص عن طريق الفم مرة واحدة يوميا - تستخدم الأقراص البيضاء فقط") : End If
            ' The key carries no strength. The 2 mg appears only in the printed text.
            If Form1.mylist.Items(x) = "Estrofem tab" Then : RichTextBox1.AppendText(vbNewLine & "Estrofem 2 mg tab, once daily") : RichTextBox1.AppendText(vbNewLine & "قرص عن طريق الفم مرة واحدة يوميا") : End If



            ' This is written for every item in the loop, matched or not, so items are separated
            ' by an empty line.
            RichTextBox1.AppendText(vbNewLine)
            ' Without this step the condition i > x never changes, Load never returns and the form
            ' cannot show. It comes after the separator, so each item's block and its empty line
            ' stay together.
            x = x + 1 'Loop Increment

        End While
        ' True only when the list has at least one item, because x has stopped at i. With an empty
        ' list i = -1 and x = 0, so nothing more is written.
        If i = x Then
            ' This table is checked against the last item only. It must hold the same keys and
            ' text as the loop table, or the last item prints differently from the same item
            ' earlier in the list.
            If Form1.mylist.Items(x) = "Provera 10 mg(1)" Then : RichTextBox1.AppendText(vbNewLine & "Provera (MPA) 10 mg PO once daily 7 days") : RichTextBox1.AppendText(vbNewLine & "قرص مرة فى اليوم لمدة أسبوع") : End If
            ' Worked path: for a two-item list i = 1. The loop prints index 0 and leaves x = 1,
            ' and this table then compares Items(1) here and in every If below.
            If Form1.mylist.Items(x) = "Steronate 5mg(2)" Then : RichTextBox1.AppendText(vbNewLine & "Steronate (Norethindrone acetate) 5 mg tab PO once daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرص مرة فى اليوم لمدة أسبوع") : End If
            ' A list holding the same text twice prints the pair twice: once from the loop and, if
            ' the copy is last, once from this table.
            If Form1.mylist.Items(x) = "Aygestin 5mg(3)" Then : RichTextBox1.AppendText(vbNewLine & "Aygestin (Norethindrone acetate) 5 mg tab PO once daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرص مرة فى اليوم لمدة أسبوع") : End If
            ' Items(x) is read again by every If in this table, as in the loop. x does not change
            ' inside the block, so every read sees the last item.
            If Form1.mylist.Items(x) = "Cidulot nor 5mg(4)" Then : RichTextBox1.AppendText(vbNewLine & "Cidolut Nor (Norethindrone acetate) 5 mg tab PO once daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرص مرة فى اليوم لمدة أسبوع") : End If
            ' This keeps the loop's "Prometrium 200mg(5)" text. 14 capsules of 200 mg over the
            ' week is 2.8 g.
            If Form1.mylist.Items(x) = "Prometrium 200mg(5)" Then : RichTextBox1.AppendText(vbNewLine & "Prometrium (Micronized Progesterone) 200 mg cap X 2 oral daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "كبسولتين مرة فى اليوم يوميا لمدة أسبوع") : End If
            If Form1.mylist.Items(x) = "Utrogestan 200mg(6)" Then : RichTextBox1.AppendText(vbNewLine & "Utrogestan (Micronized Progesterone) 200 mg cap X 2 oral daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "كبسولتين مرة فى اليوم يوميا لمدة أسبوع") : End If
            ' 1.25 mg for 21 days is 26.25 mg over the course.
            If Form1.mylist.Items(x) = "Premarin 1.25mg(7)" Then : RichTextBox1.AppendText(vbNewLine & "Premarin (Conjugated equine estrogen) tab 1.25mg PO once daily 21 days") : RichTextBox1.AppendText(vbNewLine & "قرص مرة فى اليوم يوميا لمدة 21 يوما") : End If
            If Form1.mylist.Items(x) = "Estrace 2mg(8)" Then : RichTextBox1.AppendText(vbNewLine & "Estrace (Estradiol) 2mg tab PO once daily for 21 days") : RichTextBox1.AppendText(vbNewLine & "قرص مرة فى اليوم يوميا لمدة 21 يوما") : End If
            ' 21 days at two 1 mg tablets is 42 tablets, 42 mg.
            If Form1.mylist.Items(x) = "Ovestin 2mg(9)" Then : RichTextBox1.AppendText(vbNewLine & "Ovestin (Estradiol) 1mg X 2 PO once daily for 21 days") : RichTextBox1.AppendText(vbNewLine & "قرصين مرة فى اليوم يوميا لمدة 21 يوما") : End If
            ' This is cabergoline key 10: weekly dosing with no end date, as in the loop copy.
            If Form1.mylist.Items(x) = "Dostinex 0.5mg(10)" Then : RichTextBox1.AppendText(vbNewLine & "Dostinex (Cabergoline) tab 0.5 mg PO once weekly") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة أسبوعيا") : End If
            If Form1.mylist.Items(x) = "Cabergamoun 0.5mg(11)" Then : RichTextBox1.AppendText(vbNewLine & "Cabergamoun (Cabergoline) tab 0.5 mg PO once weekly") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة أسبوعيا") : End If
            If Form1.mylist.Items(x) = "Elonda 0.5mg(12)" Then : RichTextBox1.AppendText(vbNewLine & "Elonda (Cabergoline) 0.5 mg tab PO once weekly") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة أسبوعيا") : End If
            ' Keys 13 to 15 sit here in the same order as in the loop. The order does not change
            ' the output, since no key text repeats.
            If Form1.mylist.Items(x) = "Parlodel 2.5mg(13)" Then : RichTextBox1.AppendText(vbNewLine & "Parlodel (Bromocriptine) 2.5 mg tab PO once daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة فى اليوم") : End If
            If Form1.mylist.Items(x) = "Lactodel 2.5mg(14)" Then : RichTextBox1.AppendText(vbNewLine & "Lactodel (Bromocriptine) 2.5 mg tab PO once daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة فى اليوم") : End If
            If Form1.mylist.Items(x) = "Dopagon 2.5mg(15)" Then : RichTextBox1.AppendText(vbNewLine & "Dopagon (Bromocriptine) 2.5 mg tab PO once daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة فى اليوم") : End If
            ' The space in "75 mcg" is kept here exactly as in the loop key.
            If Form1.mylist.Items(x) = "Norprolac 75 mcg(16)" Then : RichTextBox1.AppendText(vbNewLine & "Norprolac (Quinagolide) 75 mcg tab PO once daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة فى اليوم") : End If
            ' Keys 17 to 22 follow. A last item from this set prints its anti-nausea note here,
            ' and the anti-nausea drug keys 23 to 25 come a little further down.
            If Form1.mylist.Items(x) = "Microcept tab(17)" Then : RichTextBox1.AppendText(vbNewLine & "Microcept tab 3 times/day for 7 days") : RichTextBox1.AppendText(vbNewLine & "ثلاث أقراص يوميا لمدة أسبوع - يؤخد مع مضاد القىء") : End If
            If Form1.mylist.Items(x) = "Nordette tab(18)" Then : RichTextBox1.AppendText(vbNewLine & "Nordette tab 3 times/day for 7 days") : RichTextBox1.AppendText(vbNewLine & "ثلاث أقراص يوميا لمدة أسبوع - يؤخد مع مضاد القىء") : End If
            If Form1.mylist.Items(x) = "Cilest tab(19)" Then : RichTextBox1.AppendText(vbNewLine & "Cilest tab 3 times/day for 7 days") : RichTextBox1.AppendText(vbNewLine & "ثلاث أقراص يوميا لمدة أسبوع - يؤخد مع مضاد القىء") : End If
            If Form1.mylist.Items(x) = "Gynera tab(20)" Then : RichTextBox1.AppendText(vbNewLine & "Gynera tab 3 times/day for 7 days") : RichTextBox1.AppendText(vbNewLine & "ثلاث أقراص يوميا لمدة أسبوع - يؤخد مع مضاد القىء") : End If
            ' This is Yasmin's 3-a-day key. The other four Yasmin keys appear later in this table,
            ' as in the loop.
            If Form1.mylist.Items(x) = "Yasmin tab(21)" Then : RichTextBox1.AppendText(vbNewLine & "Yasmin tab 3 times/day for 7 days") : RichTextBox1.AppendText(vbNewLine & "ثلاث أقراص يوميا لمدة أسبوع - يؤخد مع مضاد القىء") : End If
            If Form1.mylist.Items(x) = "Enpresse tab(22)" Then : RichTextBox1.AppendText(vbNewLine & "Enpresse tab 3 times/day for 7 days") : RichTextBox1.AppendText(vbNewLine & "ثلاث أقراص يوميا لمدة أسبوع - يؤخد مع مضاد القىء") : End If
            ' The spelling "Primpran" is kept in this copy too, so a last item spelled "Primperan"
            ' matches neither table.
            If Form1.mylist.Items(x) = "Primpran 10mg(23)" Then : RichTextBox1.AppendText(vbNewLine & "Primperan (Metoclopramide) 10mg tab 3 times/day as needed for nausea") : RichTextBox1.AppendText(vbNewLine & "قرص واحد 3 مرات يوميا حسب الحاجة") : End If
            If Form1.mylist.Items(x) = "Motilium 10mg(24)" Then : RichTextBox1.AppendText(vbNewLine & "Motilium (domperidone) 10mg tab 3 times/day as needed for nausea") : RichTextBox1.AppendText(vbNewLine & "قرص واحد 3 مرات يوميا حسب الحاجة") : End If
            If Form1.mylist.Items(x) = "Reglan 10mg(25)" Then : RichTextBox1.AppendText(vbNewLine & "Reglan (Metoclopramide) 10mg tab up to 3 times/day as needed for nausea") : RichTextBox1.AppendText(vbNewLine & "قرص واحد 3 مرات يوميا حسب الحاجة") : End If
            ' This is the last-item copy of the 2-a-day course: 14 tablets, 70 mg.
            If Form1.mylist.Items(x) = "Steronate 5mg(26)" Then : RichTextBox1.AppendText(vbNewLine & "Steronate (Norethindrone acetate) 5 mg tab PO 2 tabs/daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرصين يوميا لمدة أسبوع") : End If
            If Form1.mylist.Items(x) = "Aygestin 5mg(27)" Then : RichTextBox1.AppendText(vbNewLine & "Aygestin (Norethindrone acetate) 5 mg tab PO 2 tabs/daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرصين يوميا لمدة أسبوع") : End If
            If Form1.mylist.Items(x) = "Cidolut Nor 5mg(28)" Then : RichTextBox1.AppendText(vbNewLine & "Cidolut Nor (Norethindrone acetate) 5 mg tab PO 2 tabs/daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرصين يوميا لمدة أسبوع") : End If
            ' 3 times a day is 1.5 g daily. The Arabic 5-day cap limits the course to 7.5 g.
            If Form1.mylist.Items(x) = "Kapron 500mg(29)" Then : RichTextBox1.AppendText(vbNewLine & "Kapron (Tranexamic acid) 500 mg tab PO 3 times daily till bleeding stops") : RichTextBox1.AppendText(vbNewLine & "قرص واحد 3 مرات يوميا حتى توقف النزف بحد أقصى 5 أيام") : End If
            If Form1.mylist.Items(x) = "Cyklokapron 500mg(30)" Then : RichTextBox1.AppendText(vbNewLine & "Cyklokapron (Tranexamic acid) 500 mg tab PO 3 times daily till bleeding stops") : RichTextBox1.AppendText(vbNewLine & "قرص واحد 3 مرات يوميا حتى توقف النزف بحد أقصى 5 أيام") : End If
            ' This is a single injection. The key writes "3.6" without "mg", and this copy keeps
            ' that form.
            If Form1.mylist.Items(x) = "Zoladex 3.6(31)" Then : RichTextBox1.AppendText(vbNewLine & "Zoladex (Goserelin) 3.6 mg SC amp once") : RichTextBox1.AppendText(vbNewLine & "حقنة تحت الجلد لمرة واحدة تعطى بمعرفة الطبيب") : End If
            ' This is the day 16 to 25 course, 20 tablets per cycle, copied for the last item.
            If Form1.mylist.Items(x) = "Steronate 5mg(38)" Then : RichTextBox1.AppendText(vbNewLine & "Steronate (Norethindrone acetate) 5 mg tab PO 2 tabs/daily from day 16 to 25 of the cycle") : RichTextBox1.AppendText(vbNewLine & "قرصين يوميا من اليوم ال16 إلى اليوم ال25 بعد بدء الدورة") : End If
            If Form1.mylist.Items(x) = "Aygestin 5mg(39)" Then : RichTextBox1.AppendText(vbNewLine & "Aygestin (Norethindrone acetate) 5 mg tab PO 2 tabs/daily from day 16 to 25 of the cycle") : RichTextBox1.AppendText(vbNewLine & "قرصين يوميا من اليوم ال16 إلى اليوم ال25 بعد بدء الدورة") : End If
            If Form1.mylist.Items(x) = "Cidolut Nor 5mg(40)" Then : RichTextBox1.AppendText(vbNewLine & "Cidolut Nor (Norethindrone acetate) 5 mg tab PO 2 tabs/daily from day 16 to 25 of the cycle") : RichTextBox1.AppendText(vbNewLine & "قرصين يوميا من اليوم ال16 إلى اليوم ال25 بعد بدء الدورة") : End If
            If Form1.mylist.Items(x) = "Kapron 500mg(41)" Then : RichTextBox1.AppendText(vbNewLine & "Kapron (Tranexamic acid) 500 mg tab PO 3 times daily during menses (maximum 5 days)") : RichTextBox1.AppendText(vbNewLine & "قرص 3 مرات يوميا أثناء الدورة بحد أقصى 5 أيام") : End If
            If Form1.mylist.Items(x) = "Cyklokapron 500mg(42)" Then : RichTextBox1.AppendText(vbNewLine & "Cyklokapron (Tranexamic acid) 500 mg tab PO 3 times daily during menses (maximum 5 days)") : RichTextBox1.AppendText(vbNewLine & "قرص 3 مرات يوميا أثناء الدورة بحد أقصى 5 أيام") : End If
            ' 10.8 mg every 3 months is three times the 3.6 mg monthly amount of key 190.
            If Form1.mylist.Items(x) = "Zoladex 10.8(44)" Then : RichTextBox1.AppendText(vbNewLine & "Zoladex (Goserelin) 10.8 mg SC amp every 3 months") : RichTextBox1.AppendText(vbNewLine & "حقنة تحت الجلد كل 3 أشهر بمعرفة الطبيب") : End If
            ' Danazol 200 mg daily for 3 months is about 90 capsules.
            If Form1.mylist.Items(x) = "Danazant 200mg(45)" Then : RichTextBox1.AppendText(vbNewLine & "Danazant (Danazol) 200 mg cap PO once daily for 3 months") : RichTextBox1.AppendText(vbNewLine & "كبسولة واحدة فى اليوم يوميا لمدة 3 أشهر") : End If
            If Form1.mylist.Items(x) = "Danazol 200mg(46)" Then : RichTextBox1.AppendText(vbNewLine & "Danazol (Danazol) 200 mg cap PO once daily for 3 months") : RichTextBox1.AppendText(vbNewLine & "كبسولة واحدة فى اليوم يوميا لمدة 3 أشهر") : End If
            If Form1.mylist.Items(x) = "Danol 200mg(47)" Then : RichTextBox1.AppendText(vbNewLine & "Danol (Danazol) 200 mg cap PO once daily for 3 months") : RichTextBox1.AppendText(vbNewLine & "كبسولة واحدة فى اليوم يوميا لمدة 3 أشهر") : End If
            ' Keys 48 to 50 here must stay word for word the same as 48 to 50 in the loop.
            If Form1.mylist.Items(x) = "Profen 600mg(48)" Then : RichTextBox1.AppendText(vbNewLine & "Profen (Ibuprofen) 600 mg tab PO once daily during menses") : RichTextBox1.AppendText(vbNewLine & "قرص واحد يوميا أثناء الدورة") : End If
            If Form1.mylist.Items(x) = "Ibuprofen 600mg(49)" Then : RichTextBox1.AppendText(vbNewLine & "Ibuprofen (Ibuprofen) 600 mg tab PO once daily during menses") : RichTextBox1.AppendText(vbNewLine & "قرص واحد يوميا أثناء الدورة") : End If
            If Form1.mylist.Items(x) = "Advil 600mg(50)" Then : RichTextBox1.AppendText(vbNewLine & "Advil (Ibuprofen) 600 mg tab PO once daily during menses") : RichTextBox1.AppendText(vbNewLine & "قرص واحد يوميا أثناء الدورة") : End If
            ' 1.5 g a day of etamsylate during menses.
            If Form1.mylist.Items(x) = "Haemostop 500mg(51)" Then : RichTextBox1.AppendText(vbNewLine & "Haemostop (Etamsylate) 500 mg tab PO 3 times daily during menses") : RichTextBox1.AppendText(vbNewLine & "قرص واحد 3 مرات يوميا أثناء الدورة") : End If
            If Form1.mylist.Items(x) = "Dicynone 500mg(52)" Then : RichTextBox1.AppendText(vbNewLine & "Dicynone (Etamsylate) 500 mg tab PO 3 times daily during menses") : RichTextBox1.AppendText(vbNewLine & "قرص واحد 3 مرات يوميا أثناء الدورة") : End If
            If Form1.mylist.Items(x) = "Profen 600mg(53)" Then : RichTextBox1.AppendText(vbNewLine & "Profen (Ibuprofen) 600 mg tab PO once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا أثناء الأعراض") : End If
            If Form1.mylist.Items(x) = "Ibuprofen 600mg(54)" Then : RichTextBox1.AppendText(vbNewLine & "Ibuprofen (Ibuprofen) 600 mg tab PO once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا أثناء الأعراض") : End If
            If Form1.mylist.Items(x) = "Advil 600mg(55)" Then : RichTextBox1.AppendText(vbNewLine & "Advil (Ibuprofen) 600 mg tab PO once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا أثناء الأعراض") : End If
            ' The key has a capital "Z" while the printed name uses "z". The match follows the
            ' key's spelling.
            If Form1.mylist.Items(x) = "No-Migrain Z 2.5mg(56)" Then : RichTextBox1.AppendText(vbNewLine & "No-Migrain z (Zolmitriptan) 2.5 mg tab PO twice daily starting 2 days before expected headache") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرتين يوميا تبدأ يومين قبل بدأ الأعراض") : End If
            If Form1.mylist.Items(x) = "Zomig 2.5mg(57)" Then : RichTextBox1.AppendText(vbNewLine & "Zomig (Zolmitriptan) 2.5 mg tab PO twice daily starting 2 days before expected headache") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرتين يوميا تبدأ يومين قبل بدأ الأعراض") : End If
            ' The first dose is 10 mg, then 5 mg a day.
            If Form1.mylist.Items(x) = "Frova 2.5mg(58)" Then : RichTextBox1.AppendText(vbNewLine & "Frova (Frovatriptan) 2.5 mg tab 4 tab then twice daily starting 2 days before expected headache") : RichTextBox1.AppendText(vbNewLine & "أربع أقراص مرة واحدة ثم قرص مرتين يوميا يومين قبل بدء الأعراض") : End If
            ' 120 mg daily from day 15. Over a 28-day cycle, days 15 to 28, that is 14 tablets,
            ' 1.68 g.
            If Form1.mylist.Items(x) = "Sandoz magnesium 120mg(59)" Then : RichTextBox1.AppendText(vbNewLine & "Sandoz magnesium (Magnesium) tab 120mg PO once daily from day 15 of the cycle") : RichTextBox1.AppendText(vbNewLine & "قرص مرة يوميا بداية من اليوم ال15 بعد الدورة وحتى الدورة التالية") : End If
            If Form1.mylist.Items(x) = "Estrace 1mg(60)" Then : RichTextBox1.AppendText(vbNewLine & "Estrace (Estradiol) 1mg tab PO once daily during mesntrual week") : RichTextBox1.AppendText(vbNewLine & "قرص واحد يوميا أثناء الدورة") : End If
            If Form1.mylist.Items(x) = "Ovestin 1mg(61)" Then : RichTextBox1.AppendText(vbNewLine & "Ovestin (Estradiol) 1mg tab PO once daily during mesntrual week") : RichTextBox1.AppendText(vbNewLine & "قرص واحد يوميا أثناء الدورة") : End If
            If Form1.mylist.Items(x) = "Deprestat 50mg(62)" Then : RichTextBox1.AppendText(vbNewLine & "Deprestat (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle") : RichTextBox1.AppendText(vbNewLine & "نص قرص يوميا من اليوم ال 14 بعد الدورة وحتى الدورة التالية") : End If
            If Form1.mylist.Items(x) = "Lustral 50mg(63)" Then : RichTextBox1.AppendText(vbNewLine & "Lustral (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle") : RichTextBox1.AppendText(vbNewLine & "نص قرص يوميا من اليوم ال 14 بعد الدورة وحتى الدورة التالية") : End If
            If Form1.mylist.Items(x) = "Zoloft 50mg(64)" Then : RichTextBox1.AppendText(vbNewLine & "Zoloft (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle") : RichTextBox1.AppendText(vbNewLine & "نص قرص يوميا من اليوم ال 14 بعد الدورة وحتى الدورة التالية") : End If
            ' This is the 10 mg capsule daily from day 14, copied for the last item.
            If Form1.mylist.Items(x) = "Prozac 10mg(65)" Then : RichTextBox1.AppendText(vbNewLine & "Prozac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle") : RichTextBox1.AppendText(vbNewLine & "كبسولة واحدة يوميا من اليوم ال 14 بعد الدورة وحتى الدورة التالية") : End If
            If Form1.mylist.Items(x) = "Alzac 10mg(66)" Then : RichTextBox1.AppendText(vbNewLine & "Alzac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle") : RichTextBox1.AppendText(vbNewLine & "كبسولة واحدة يوميا من اليوم ال 14 بعد الدورة وحتى الدورة التالية") : End If
            If Form1.mylist.Items(x) = "Philozac 10mg(67)" Then : RichTextBox1.AppendText(vbNewLine & "Philozac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle") : RichTextBox1.AppendText(vbNewLine & "كبسولة واحدة يوميا من اليوم ال 14 بعد الدورة وحتى الدورة التالية") : End If
            ' 0.25 mg twice daily is 0.5 mg a day.
            If Form1.mylist.Items(x) = "Xanax 0.25mg(68)" Then : RichTextBox1.AppendText(vbNewLine & "Xanax (Alprazolam) 0.25mg tab PO twice daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرتين يوميا") : End If
            If Form1.mylist.Items(x) = "Zolapar 0.25mg(69)" Then : RichTextBox1.AppendText(vbNewLine & "Zolapar (Alprazolam) 0.25mg tab PO twice daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرتين يوميا") : End If
            ' This is the only Yasmin key that prints the tablet contents: 0.03 mg EE and 3 mg
            ' drospirenone.
            If Form1.mylist.Items(x) = "Yasmin tab(70)" Then : RichTextBox1.AppendText(vbNewLine & "Yasmin (EE 0.03mg, drospirenone 3mg) tab once daily with a 4-day bill-free interval monthly") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة يوميا يوقف لمدة 4 أيام فقط كل شهر") : End If
            ' Every 3 months at 3.6 mg is 14.4 mg a year.
            If Form1.mylist.Items(x) = "Zoladex amp(71)" Then : RichTextBox1.AppendText(vbNewLine & "Zoladex (Goserelin) 3.6 mg SC amp every 3 months") : RichTextBox1.AppendText(vbNewLine & "حقنة واحدة كل 3 شهور تحت الجلد تعطى بمعرفة الطبيب") : End If
            ' 9 tablets over the 3 days before the period.
            If Form1.mylist.Items(x) = "Steronate tab(72)" Then : RichTextBox1.AppendText(vbNewLine & "Steronate (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period") : RichTextBox1.AppendText(vbNewLine & "قرص واحد 3 مرات يوميا 3 أيام قبل الموعد المتوقع للدورة") : End If
            If Form1.mylist.Items(x) = "Aygestin tab(73)" Then : RichTextBox1.AppendText(vbNewLine & "Aygestin (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period") : RichTextBox1.AppendText(vbNewLine & "قرص واحد 3 مرات يوميا 3 أيام قبل الموعد المتوقع للدورة") : End If
            If Form1.mylist.Items(x) = "Cidolut Nor tab(74)" Then : RichTextBox1.AppendText(vbNewLine & "Cidolut Nor (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period") : RichTextBox1.AppendText(vbNewLine & "قرص واحد 3 مرات يوميا 3 أيام قبل الموعد المتوقع للدورة") : End If
            ' 14 tablets of 500 mg, 7 g over 7 days.
            If Form1.mylist.Items(x) = "Flagyl tab(75)" Then : RichTextBox1.AppendText(vbNewLine & "Flagyl (Metronidazole) 500 mg tab PO twice daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرص واحد عن طريق الفم مرتين فى اليوم لمدة 7 أيام") : End If
            ' 5 g daily for 5 days is 25 g of cream.
            If Form1.mylist.Items(x) = "Dalacin v. cream(76)" Then : RichTextBox1.AppendText(vbNewLine & "Dalacin (Clindamycin) 2% vaginal cream 5 gms daily for 5 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى 5 جم مرة فى اليوم لمدة 5 أيام") : End If
            If Form1.mylist.Items(x) = "Vagiclind v. cream(77)" Then : RichTextBox1.AppendText(vbNewLine & "Vagiclind (Clindamycin) 2% vaginal cream 5 gms daily for 5 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى 5 جم مرة فى اليوم لمدة 5 أيام") : End If
            If Form1.mylist.Items(x) = "Metron v. gel(78)" Then : RichTextBox1.AppendText(vbNewLine & "Metron (Metronidazole) 0.75% vaginal gel 5g once daily for 5 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى 5 جم مرة فى اليوم لمدة 5 أيام") : End If
            If Form1.mylist.Items(x) = "Metronidazole v. gel(79)" Then : RichTextBox1.AppendText(vbNewLine & "Metronidazole (Metronidazole) 0.75% vaginal gel 5g once daily for 5 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى 5 جم مرة فى اليوم لمدة 5 أيام") : End If
            If Form1.mylist.Items(x) = "Metron v. gel(80)" Then : RichTextBox1.AppendText(vbNewLine & "Metron (Metronidazole) 0.75% vaginal gel twice weekly for 6 months") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى 5 جم مرتين فى الأسبوع لمدة 6 شهور") : End If
            If Form1.mylist.Items(x) = "Metronidazole v. gel(81)" Then : RichTextBox1.AppendText(vbNewLine & "Metronidazole (Metronidazole) 0.75% vaginal gel twice weekly for 6 months") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى 5 جم مرتين فى الأسبوع لمدة 6 شهور") : End If
            ' 6 capsules over 6 months, 900 mg.
            If Form1.mylist.Items(x) = "Amriflucan cap(82)" Then : RichTextBox1.AppendText(vbNewLine & "Amriflucan (Fluconazole) 150mg cap once monthly for 6 months") : RichTextBox1.AppendText(vbNewLine & "كبسولة واحدة عن طريق الفم مرة كل شهر لمدة 6 شهور") : End If
            If Form1.mylist.Items(x) = "Diflucan cap(83)" Then : RichTextBox1.AppendText(vbNewLine & "Diflucan (Fluconazole) 150mg cap once monthly for 6 months") : RichTextBox1.AppendText(vbNewLine & "كبسولة واحدة غن طريق الفم مرة كل شهر لمدة 6 شهور") : End If
            ' 21 suppositories of 600 mg.
            If Form1.mylist.Items(x) = "Boricap v. supp(84)" Then : RichTextBox1.AppendText(vbNewLine & "Boricap (Boric acid) 600mg vaginal supp once daily for 3 weeks") : RichTextBox1.AppendText(vbNewLine & "لبوسة مهبلية مرة واحدة يوميا لمدة 3 أسابيع") : End If
            If Form1.mylist.Items(x) = "Flugenil v. ovule(85)" Then : RichTextBox1.AppendText(vbNewLine & "Flugenil (Boric acid) 600mg vaginal ovule once daily for 3 weeks") : RichTextBox1.AppendText(vbNewLine & "لبوسة مهبلية مرة واحدة يوميا لمدة 3 أسابيع") : End If
            ' 4 x 500 mg is 2 g in one dose.
            If Form1.mylist.Items(x) = "Flagyl tab(87)" Then : RichTextBox1.AppendText(vbNewLine & "Flagyl (Metronidazole) 500mg 4 tabs once") : RichTextBox1.AppendText(vbNewLine & "أربعة أقراص مرة واحدة عن طريق الفم") : End If
            If Form1.mylist.Items(x) = "Flagyl tab(88)" Then : RichTextBox1.AppendText(vbNewLine & "Flagyl (Metronidazole) 500mg 2 tabs daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرتين يوميا لمدة أسبوع") : End If
            ' This is a single dose of 2 g of tinidazole.
            If Form1.mylist.Items(x) = "Fasigyn tab(89)" Then : RichTextBox1.AppendText(vbNewLine & "Fasigyn (Tinidazole) 500mg 4 tabs once") : RichTextBox1.AppendText(vbNewLine & "أربعة أقراص مرة واحدة عن طريق الفم") : End If
            If Form1.mylist.Items(x) = "Tindamax tab(90)" Then : RichTextBox1.AppendText(vbNewLine & "Tindamax (Tinidazole) 500mg 4 tabs once") : RichTextBox1.AppendText(vbNewLine & "أربعة أقراص مرة واحدة عن طريق الفم") : End If
            ' 56 tablets over 2 weeks.
            If Form1.mylist.Items(x) = "Fasigyn tab(91)" Then : RichTextBox1.AppendText(vbNewLine & "Fasigyn (Tinidazole) 500mg tab 4 times/day for 2 weeks") : RichTextBox1.AppendText(vbNewLine & "قرص واحد كل 6 ساعات لمدة أسبوعين") : End If
            If Form1.mylist.Items(x) = "Tindamax tab(92)" Then : RichTextBox1.AppendText(vbNewLine & "Tindamax (Tinidazole) 500mg tab 4 times/day for 2 weeks") : RichTextBox1.AppendText(vbNewLine & "قرص واحد كل 6 ساعات لمدة أسبوعين") : End If
            ' 35 g of cream over 7 days.
            If Form1.mylist.Items(x) = "Clotrimazole v. cream(93)" Then : RichTextBox1.AppendText(vbNewLine & "Clotrimazole (Clotrimazole) vaginal cream USP 1% 5 g 7 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى 5 جم يوميا لمدة أسبوع - حد أقصى أسبوعين") : End If
            If Form1.mylist.Items(x) = "Candistan v. tab(94)" Then : RichTextBox1.AppendText(vbNewLine & "Candistan (Clotrimazole) 200mg vaginal tablet for 3 days") : RichTextBox1.AppendText(vbNewLine & "قرص مهبلى يوميا لمدة 3 أيام") : End If
            ' 2 tablets of 100 mg a day for 3 days is 6 tablets, 600 mg.
            If Form1.mylist.Items(x) = "Canesten v. tab(95)" Then : RichTextBox1.AppendText(vbNewLine & "Canesten (Clotrimazole) 100mg vaginal tablet 2 tab daily for 3 days") : RichTextBox1.AppendText(vbNewLine & "قرص مهبلى يوميا لمدة 3 أيام") : End If
            ' Daily for 7 days is 7 applications.
            If Form1.mylist.Items(x) = "Gynozol v. cream(96)" Then : RichTextBox1.AppendText(vbNewLine & "Gynozol (Miconazole) 2% vaginal cream daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى مرة يوميا لمدة أسبوع") : End If
            If Form1.mylist.Items(x) = "Gyno daktarin v. cream(97)" Then : RichTextBox1.AppendText(vbNewLine & "Gyno daktarin (Miconazole) 2% vaginal cream daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى مرة يوميا لمدة أسبوع") : End If
            If Form1.mylist.Items(x) = "Monistat v. cream(98)" Then : RichTextBox1.AppendText(vbNewLine & "Monistat (Miconazole) 2% vaginal cream daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى مرة يوميا لمدة أسبوع") : End If
            If Form1.mylist.Items(x) = "Monicure v. supp(99)" Then : RichTextBox1.AppendText(vbNewLine & "Monicure (Miconazole) 200mg vaginal suppository daily for 3 days") : RichTextBox1.AppendText(vbNewLine & "لبوس مهبلى مرة يوميا لمدة 3 أيام") : End If
            If Form1.mylist.Items(x) = "Miconazole nitrate v. supp(100)" Then : RichTextBox1.AppendText(vbNewLine & "Miconazole nitrate (Miconazole) 200mg vaginal suppository daily for 3 days") : RichTextBox1.AppendText(vbNewLine & "لبوس مهبلى مرة يوميا لمدة 3 أيام") : End If
            ' This is a single use, as in the loop copy.
            If Form1.mylist.Items(x) = "Monistat 1 v. ointment(101)" Then : RichTextBox1.AppendText(vbNewLine & "Monistat 1 (Tioconazole) 6.5% vaginal ointment once") : RichTextBox1.AppendText(vbNewLine & "مرهم مهبلى يستخدم لمرة واحدة فقط") : End If
            ' One 150 mg capsule is the whole course.
            If Form1.mylist.Items(x) = "Fungican cap(102)" Then : RichTextBox1.AppendText(vbNewLine & "Fungican (Fluconazole) 150mg cap once") : RichTextBox1.AppendText(vbNewLine & "كبسولة عن طريق الفم لمرة واحدة") : End If
            If Form1.mylist.Items(x) = "Diflucan cap(103)" Then : RichTextBox1.AppendText(vbNewLine & "Diflucan (Fluconazole) 150mg cap once") : RichTextBox1.AppendText(vbNewLine & "كبسولة عن طريق الفم لمرة واحدة") : End If
            ' 70 g of cream over 14 days.
            If Form1.mylist.Items(x) = "Clotrimazole v. cream(104)" Then : RichTextBox1.AppendText(vbNewLine & "Clotrimazole (Clotrimazole) vaginal cream USP 1% 5 g 14 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى 5 جم مرة واحدة يوميا لمدة أسبوعين") : End If
            If Form1.mylist.Items(x) = "Gynozol v. cream(105)" Then : RichTextBox1.AppendText(vbNewLine & "Gynozol (Miconazole) 2% vaginal cream daily for 14 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى مرة واحدة يوميا لمدة أسبوعين") : End If
            If Form1.mylist.Items(x) = "Gyno daktarin v. cream(106)" Then : RichTextBox1.AppendText(vbNewLine & "Gyno daktarin (Miconazole) 2% vaginal cream daily for 14 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى مرة واحدة يوميا لمدة أسبوعين") : End If
            If Form1.mylist.Items(x) = "Monistat v. cream(107)" Then : RichTextBox1.AppendText(vbNewLine & "Monistat (Miconazole) 2% vaginal cream daily for 14 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى مرة واحدة يوميا لمدة أسبوعين") : End If
            ' About 26 capsules over 6 months.
            If Form1.mylist.Items(x) = "Fungican cap(111)" Then : RichTextBox1.AppendText(vbNewLine & "Fungican (Fluconazole) 150mg cap once weekly for 6 months") : RichTextBox1.AppendText(vbNewLine & "كبسولة واحدة عن طريق الفم مرة واحد أسبوعيا لمدة 6 شهور") : End If
            If Form1.mylist.Items(x) = "Diflucan cap(112)" Then : RichTextBox1.AppendText(vbNewLine & "Diflucan (Fluconazole) 150mg cap once weekly for 6 months") : RichTextBox1.AppendText(vbNewLine & "كبسولة واحدة عن طريق الفم مرة واحد أسبوعيا لمدة 6 شهور") : End If
            ' Two capsules, 300 mg.
            If Form1.mylist.Items(x) = "Fungican cap(113)" Then : RichTextBox1.AppendText(vbNewLine & "Fungican (Fluconazole) 150mg cap 2 capsules 3 days apart") : RichTextBox1.AppendText(vbNewLine & "كبسولة مرة واحدة عن طريق الفم ثم كبسولة ثانية بغد 3 أيام") : End If
            If Form1.mylist.Items(x) = "Diflucan cap(114)" Then : RichTextBox1.AppendText(vbNewLine & "Diflucan (Fluconazole) 150mg cap 2 capsules 3 days apart") : RichTextBox1.AppendText(vbNewLine & "كبسولة مرة واحدة عن طريق الفم ثم كبسولة ثانية بغد 3 أيام") : End If
            ' 14 suppositories over 2 weeks.
            If Form1.mylist.Items(x) = "Boricap v. supp(115)" Then : RichTextBox1.AppendText(vbNewLine & "Boricap (Boric acid) 600mg vaginal supp once daily for 2 weeks") : RichTextBox1.AppendText(vbNewLine & "كبسولة مهبلية مرة واحدة فى اليوم لمدة أسبوعين") : End If
            If Form1.mylist.Items(x) = "Flugenil v. supp(116)" Then : RichTextBox1.AppendText(vbNewLine & "Flugenil (Boric acid) 600mg vaginal ovule once daily for 2 weeks") : RichTextBox1.AppendText(vbNewLine & "كبسولة مهبلية مرة واحدة فى اليوم لمدة أسبوعين") : End If
            If Form1.mylist.Items(x) = "Dalacin v. cream(117)" Then : RichTextBox1.AppendText(vbNewLine & "Dalacin (Clindamycin) 2% vaginal cream 5 gms daily for 14 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى 5 جم مرة يوميا لمدة أسبوعين") : End If
            If Form1.mylist.Items(x) = "Vagiclind v. cream(118)" Then : RichTextBox1.AppendText(vbNewLine & "Vagiclind (Clindamycin) 2% vaginal cream 5 gms daily for 14 days") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى 5 جم مرة يوميا لمدة أسبوعين") : End If
            ' 10 tablets of 1 g, 10 g over 5 days.
            If Form1.mylist.Items(x) = "Augmentin tab(119)" Then : RichTextBox1.AppendText(vbNewLine & "Augmentin (Amoxicillin/Clavulanic acid) 1gm tab twice daily for 5 days") : RichTextBox1.AppendText(vbNewLine & "قرص واحد كل 12 ساعة لمدة 5 أيام") : End If
            ' 21 tablets of 400 mg, 8.4 g over 7 days.
            If Form1.mylist.Items(x) = "Zovirax tab(120)" Then : RichTextBox1.AppendText(vbNewLine & "Zovirax (Acyclovir) tab 400mg 3 times daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرص واحد كل 8 ساعة لمدة 7 أيام - حد أقصى 10 أيام") : End If
            If Form1.mylist.Items(x) = "Valysernex caplet(121)" Then : RichTextBox1.AppendText(vbNewLine & "Valysernex (Valacylcovir) 1g caplet twice daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرص واحد كل 12 ساعة لمدة 7 أيام - حد أقصى 10 أيام") : End If
            If Form1.mylist.Items(x) = "Zovirax tab(122)" Then : RichTextBox1.AppendText(vbNewLine & "Zovirax (Acyclovir) tab 400mg 3 times daily for 5 days") : RichTextBox1.AppendText(vbNewLine & "قرص واحد كل 8 ساعة لمدة 5 أيام ") : End If
            ' 5 caplets of 1 g, 5 g in all.
            If Form1.mylist.Items(x) = "Valysernex caplet(123)" Then : RichTextBox1.AppendText(vbNewLine & "Valysernex (Valacylcovir) 1g caplet once daily for 5 days") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة فى اليوم لمدة 5 أيام") : End If
            If Form1.mylist.Items(x) = "Zovirax tab(124)" Then : RichTextBox1.AppendText(vbNewLine & "Zovirax (Acyclovir) tab 400mg twice daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد كل 12 ساعة ") : End If
            If Form1.mylist.Items(x) = "Depo Pen amp(125)" Then : RichTextBox1.AppendText(vbNewLine & "Depo Pen (Benzathine penicillin G) 1.2 mIU vial IM once") : RichTextBox1.AppendText(vbNewLine & "حقنة عضلية لمرة واحدة") : End If
            If Form1.mylist.Items(x) = "Benzathine penicillin amp(126)" Then : RichTextBox1.AppendText(vbNewLine & "Benzathine penicillin (Benzathine penicillin G) 1.2 mIU vial IM once") : RichTextBox1.AppendText(vbNewLine & "حقنة عضلية لمرة واحدة") : End If
            ' 28 capsules over 14 days.
            If Form1.mylist.Items(x) = "Farcodoxin cap(127)" Then : RichTextBox1.AppendText(vbNewLine & "Farcodoxin (Doxycyxline) 100mg cap twice daily for 14 days") : RichTextBox1.AppendText(vbNewLine & "كبسولة كل 12 ساعة لمدة 14 يوم") : End If
            If Form1.mylist.Items(x) = "Vibramycin cap(128)" Then : RichTextBox1.AppendText(vbNewLine & "Vibramycin (Doxycyxline) 100mg cap twice daily for 14 days") : RichTextBox1.AppendText(vbNewLine & "كبسولة كل 12 ساعة لمدة 14 يوم") : End If
            ' 2 tablets of 500 mg, 1 g in one dose.
            If Form1.mylist.Items(x) = "Xithron tab(129)" Then : RichTextBox1.AppendText(vbNewLine & "Xithron (Azithromycin) 500mg 2 tablets once") : RichTextBox1.AppendText(vbNewLine & "قرصين عن طريق الفم لمرة واحدة") : End If
            If Form1.mylist.Items(x) = "Zithromax tab(130)" Then : RichTextBox1.AppendText(vbNewLine & "Zithromax (Azithromycin) 500mg 2 tablets once") : RichTextBox1.AppendText(vbNewLine & "قرصين عن طريق الفم لمرة واحدة") : End If
            ' 6 tablets, 3 g.
            If Form1.mylist.Items(x) = "Cipro tab(131)" Then : RichTextBox1.AppendText(vbNewLine & "Cipro (Ciprofloxacin) 500mg tab twice daily for 3 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعة لمدة 3 أيام") : End If
            If Form1.mylist.Items(x) = "Ciprobay tab(132)" Then : RichTextBox1.AppendText(vbNewLine & "Ciprobay (Ciprofloxacin) 500mg tab twice daily for 3 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعة لمدة 3 أيام") : End If
            ' The key is spelled "Erytrin" in this copy as well, so the list item has to use that
            ' spelling.
            If Form1.mylist.Items(x) = "Erytrin tab(133)" Then : RichTextBox1.AppendText(vbNewLine & "Erythrin (erythromycin) 500mg tab 3 times daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 8 ساعات لمدة 7 أيام") : End If
            If Form1.mylist.Items(x) = "Erythrocin tab(134)" Then : RichTextBox1.AppendText(vbNewLine & "Erythrocin (erythromycin) 500mg tab 3 times daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 8 ساعات لمدة 7 أيام") : End If
            If Form1.mylist.Items(x) = "Xithron tab(135)" Then : RichTextBox1.AppendText(vbNewLine & "Xithron (Azithromycin) 500mg 2 tablets every week for 3 weeks") : RichTextBox1.AppendText(vbNewLine & "قرصين كل أسبوع لمدة 3 أسابيع") : End If
            If Form1.mylist.Items(x) = "Zithromax tab(136)" Then : RichTextBox1.AppendText(vbNewLine & "Zithromax (Azithromycin) 500mg 2 tablets every week for 3 weeks") : RichTextBox1.AppendText(vbNewLine & "قرصين كل أسبوع لمدة 3 أسابيع") : End If
            ' 42 capsules over 21 days.
            If Form1.mylist.Items(x) = "Farcodoxin cab(137)" Then : RichTextBox1.AppendText(vbNewLine & "Farcodoxin (Doxycyxline) 100mg cap twice daily for 21 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعات لمدة 3 أسابيع") : End If
            If Form1.mylist.Items(x) = "Vibramycin cab(138)" Then : RichTextBox1.AppendText(vbNewLine & "Vibramycin (Doxycyxline) 100mg cap twice daily for 21 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعات لمدة 3 أسابيع") : End If
            If Form1.mylist.Items(x) = "Ciprocin tab(139)" Then : RichTextBox1.AppendText(vbNewLine & "Ciprocin (Ciprofloxacin) 750mg tab twice daily for 21 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعات لمدة 3 أسابيع") : End If
            If Form1.mylist.Items(x) = "Ciprobay tab(140)" Then : RichTextBox1.AppendText(vbNewLine & "Ciprobay (Ciprofloxacin) 750mg tab twice daily for 21 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعات لمدة 3 أسابيع") : End If
            ' 84 tablets over 21 days.
            If Form1.mylist.Items(x) = "Erythrin tab(141)" Then : RichTextBox1.AppendText(vbNewLine & "Erythrin (erythromycin) 500mg tab 4 times daily for 21 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 6 ساعات لمدة 3 أسابيع") : End If
            If Form1.mylist.Items(x) = "Erythrocin tab(142)" Then : RichTextBox1.AppendText(vbNewLine & "Erythrocin (erythromycin) 500mg tab 4 times daily for 21 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 6 ساعات لمدة 3 أسابيع") : End If
            ' The cream stays on for 6 to 10 hours on each of 3 nights a week.
            If Form1.mylist.Items(x) = "Aldara cream(147)" Then : RichTextBox1.AppendText(vbNewLine & "Aldara (Imiquimod) cream 5% 3 times/week for 16 weeks at bedtime - wash after 6-10 hrs") : RichTextBox1.AppendText(vbNewLine & "كريم وضع على موضع الإضابة 3 مرات فى الأسبوع وقت النوم ويغسل يعد 6-10 ساعات لمدة 16 أسبوع") : End If
            If Form1.mylist.Items(x) = "Podophyllin resin paint(148)" Then : RichTextBox1.AppendText(vbNewLine & "Podophyllin resin (Podophyllin) paint twice daily for 3 days - Repeat each week for 4 weeks") : RichTextBox1.AppendText(vbNewLine & "مسة على موضع الإضابة مرتين فى اليوم لمدة 3 أيام وتكرر كل أسبوع لمدة 4 أسابيع") : End If
            If Form1.mylist.Items(x) = "Veregen ointment(149)" Then : RichTextBox1.AppendText(vbNewLine & "Veregen (Sinecatechins) 15% ointment 3 times daily up to 16 weeks") : RichTextBox1.AppendText(vbNewLine & "مرهم موضعى 3 مرات فى اليوم بحد أقصى 16 أسبوع") : End If
            If Form1.mylist.Items(x) = "TCA 80%(150)" Then : RichTextBox1.AppendText(vbNewLine & "TCA (trichloracetic acid) 80%, repeated weekly as indicated") : RichTextBox1.AppendText(vbNewLine & "مسة مرتين أسبوعيا يتم إستخدامها عن طريق الطبيب") : End If
            ' A single 250 mg injection.
            If Form1.mylist.Items(x) = "Ceftriaxone IM(151)" Then : RichTextBox1.AppendText(vbNewLine & "Ceftriaxone (Ceftriaxone) 250mg IM once") : RichTextBox1.AppendText(vbNewLine & "حقنة عضل لمرة واحدة") : End If
            If Form1.mylist.Items(x) = "Cefaxone IM(152)" Then : RichTextBox1.AppendText(vbNewLine & "Cefaxone (Ceftriaxone) 250mg IM once") : RichTextBox1.AppendText(vbNewLine & "حقنة عضل لمرة واحدة") : End If
            If Form1.mylist.Items(x) = "Vibramycin cab(154)" Then : RichTextBox1.AppendText(vbNewLine & "Vibramycin (Doxycyxline) 100mg cap twice daily for 14 days") : RichTextBox1.AppendText(vbNewLine & "قرصين عن طريق الفم كل أسبوع لمدة أسبوعين") : End If
            If Form1.mylist.Items(x) = "Xithron tab(155)" Then : RichTextBox1.AppendText(vbNewLine & "Xithron (Azithromycin) 500mg 2 tablets every week for 2 weeks") : RichTextBox1.AppendText(vbNewLine & "قرصين عن طريق الفم كل أسبوع لمدة أسبوعين") : End If
            If Form1.mylist.Items(x) = "Zithromax tab(156)" Then : RichTextBox1.AppendText(vbNewLine & "Zithromax (Azithromycin) 500mg 2 tablets every week for 2 weeks") : RichTextBox1.AppendText(vbNewLine & "قرصين عن طريق الفم كل أسبوع لمدة أسبوعين") : End If
            ' The once-daily pill keys 157 to 163 follow in the same order as in the loop.
            If Form1.mylist.Items(x) = "Microcept tab(157)" Then : RichTextBox1.AppendText(vbNewLine & "Microcept tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Nordette tab(158)" Then : RichTextBox1.AppendText(vbNewLine & "Nordette tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Cilest tab(159)" Then : RichTextBox1.AppendText(vbNewLine & "Cilest tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Gynera tab(160)" Then : RichTextBox1.AppendText(vbNewLine & "Gynera tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Yasmin tab(161)" Then : RichTextBox1.AppendText(vbNewLine & "Yasmin tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Enpresse tab(162)" Then : RichTextBox1.AppendText(vbNewLine & "Enpresse tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Mercilon tab(163)" Then : RichTextBox1.AppendText(vbNewLine & "Mercilon tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            ' 3 patches over 3 weeks; the Arabic line adds the week off.
            If Form1.mylist.Items(x) = "Evra patch(164)" Then : RichTextBox1.AppendText(vbNewLine & "Evra transdermal patch once weekly for 3 weeks") : RichTextBox1.AppendText(vbNewLine & "لزقة جلدية مرة فى الأسبوع لمدة 3 أسابيع وتوقف أسبوع") : End If
            If Form1.mylist.Items(x) = "NuvaRing v. ring(165)" Then : RichTextBox1.AppendText(vbNewLine & "NuvaRing (ethinyl estradiol, etonogestrel) vaginal ring for 3 weeks") : RichTextBox1.AppendText(vbNewLine & "حلقة مهبلية تستخدم لمدة 3 أسابيع") : End If
            If Form1.mylist.Items(x) = "Microlut tab(166)" Then : RichTextBox1.AppendText(vbNewLine & "Microlut (levonorgestrel 0.03mg) tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Cerazette tab(167)" Then : RichTextBox1.AppendText(vbNewLine & "Cerazette (desogestrel 0.075mg) tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Ovunhipita tab(167)" Then : RichTextBox1.AppendText(vbNewLine & "Ovunhipita (desogestrel 0.075mg) tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            ' 4 injections of 150 mg a year.
            If Form1.mylist.Items(x) = "Depo provera vial(168)" Then : RichTextBox1.AppendText(vbNewLine & "Depo provera (modroxyprogesterone) 150mg vial IM every 3 months") : RichTextBox1.AppendText(vbNewLine & "حقنة عضل كل 3 شهور") : End If
            If Form1.mylist.Items(x) = "Mesigyna amp(169)" Then : RichTextBox1.AppendText(vbNewLine & "Mesigyna (Estradiol Smg, norethisterone 50mg) vial IM every month") : RichTextBox1.AppendText(vbNewLine & "حقنة عضل كل شهر") : End If
            If Form1.mylist.Items(x) = "Contraplan II tab(170)" Then : RichTextBox1.AppendText(vbNewLine & "Contraplan II (levonorgestrel 0.75mg) 2 tab once") : RichTextBox1.AppendText(vbNewLine & "قرصين عن طريق الفم لمرة واحدة") : End If
            If Form1.mylist.Items(x) = "Blan B tab(171)" Then : RichTextBox1.AppendText(vbNewLine & "Blan B (levonorgestrel 0.75mg) 1 tab once") : RichTextBox1.AppendText(vbNewLine & "قرص واحد عن طريق الفم لمرة واحدة") : End If
            If Form1.mylist.Items(x) = "EllaOne tab(172)" Then : RichTextBox1.AppendText(vbNewLine & "EllaOne (Ulipristal acetate 30mg) tab once") : RichTextBox1.AppendText(vbNewLine & "قرص واحد عن طريق الفم لمرة واحدة") : End If
            If Form1.mylist.Items(x) = "NorPregna tab(172)" Then : RichTextBox1.AppendText(vbNewLine & "NorPregna (Ulipristal acetate 30mg) tab once") : RichTextBox1.AppendText(vbNewLine & "قرص واحد عن طريق الفم لمرة واحدة") : End If
            If Form1.mylist.Items(x) = "No Gravida v. supp(173)" Then : RichTextBox1.AppendText(vbNewLine & "No Gravida (Nonoxynol 100mg) vaginal supp. as needed") : RichTextBox1.AppendText(vbNewLine & "لبوس مهبلى يستخدم عند الحاجة") : End If
            If Form1.mylist.Items(x) = "Sendocin 9 v. supp(174)" Then : RichTextBox1.AppendText(vbNewLine & "Sendocin 9 (Nonoxynol 100mg) vaginal supp. as needed") : RichTextBox1.AppendText(vbNewLine & "لبوس مهبلى يستخدم عند الحاجة") : End If
            If Form1.mylist.Items(x) = "Profen tab(175)" Then : RichTextBox1.AppendText(vbNewLine & "Profen (Ibuprofen) 600 mg tab PO once daily during menses") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا أثناء الدورة") : End If
            If Form1.mylist.Items(x) = "Microcept tab(180)" Then : RichTextBox1.AppendText(vbNewLine & "Microcept tab daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Nordette tab(181)" Then : RichTextBox1.AppendText(vbNewLine & "Nordette tab daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Cilest tab(182)" Then : RichTextBox1.AppendText(vbNewLine & "Cilest tab daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Gynera tab(183)" Then : RichTextBox1.AppendText(vbNewLine & "Gynera tab daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Yasmin tab(184)" Then : RichTextBox1.AppendText(vbNewLine & "Yasmin tab daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Enpresse tab(185)" Then : RichTextBox1.AppendText(vbNewLine & "Enpresse tab daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا") : End If
            ' 12 monthly injections a year.
            If Form1.mylist.Items(x) = "Zoladex amp(190)" Then : RichTextBox1.AppendText(vbNewLine & "Zoladex (Goserelin) 3.6 mg SC amp every month") : RichTextBox1.AppendText(vbNewLine & "حقنة تحت الجلد مرة واحد فى الشهر تعطى بواسطة الطبيب") : End If
            If Form1.mylist.Items(x) = "Orilissa tab(191)" Then : RichTextBox1.AppendText(vbNewLine & "Orilissa (Elagolix) 150 mg tab daily") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة فى اليوم") : End If
            ' 4 doses a day is 2.4 g of ibuprofen.
            If Form1.mylist.Items(x) = "Profen tab(192)" Then : RichTextBox1.AppendText(vbNewLine & "Profen (Ibuprofen) 600 mg tab PO every 6 hours") : RichTextBox1.AppendText(vbNewLine & "قرص كل 6 ساعات") : End If
            If Form1.mylist.Items(x) = "Ibuprofen tab(193)" Then : RichTextBox1.AppendText(vbNewLine & "Ibuprofen (Ibuprofen) 600 mg tab PO every 6 hours") : RichTextBox1.AppendText(vbNewLine & "قرص كل 6 ساعات") : End If
            If Form1.mylist.Items(x) = "Advil tab(194)" Then : RichTextBox1.AppendText(vbNewLine & "Advil (Ibuprofen) 600 mg tab PO every 6 hours") : RichTextBox1.AppendText(vbNewLine & "قرص كل 6 ساعات") : End If
            ' 13 injections in a 52-week year.
            If Form1.mylist.Items(x) = "Zoladex amp(202)" Then : RichTextBox1.AppendText(vbNewLine & "Zoladex (Goserelin) 3.6 mg SC amp every 4 weeks") : RichTextBox1.AppendText(vbNewLine & "حقنة تحت الجلد كل 4 أسابيع بواسطة الطبيب") : End If
            If Form1.mylist.Items(x) = "Yasmin tab(213)" Then : RichTextBox1.AppendText(vbNewLine & "Yasmin tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرصة مرة واحدة يوميا") : End If
            ' 100 mg daily for 6 months is about 18 g, taking 6 months as 180 days.
            If Form1.mylist.Items(x) = "Provera tab(216)" Then : RichTextBox1.AppendText(vbNewLine & "Provera (Medroxyprogesterone) 100mg tab once daily for 6 months") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة يوميا لمدة 6 أشهر") : End If
            ' A quarter of a 200 mg tablet for about 180 days is 45 tablets, 9 g.
            If Form1.mylist.Items(x) = "Mifeprix tab(217)" Then : RichTextBox1.AppendText(vbNewLine & "Mifeprix (modroxyprogesterone) 200mg tab 1/4 tab daily for 6 months") : RichTextBox1.AppendText(vbNewLine & "ربع قرص مرة يوميا لمدة 6 أشهر") : End If
            If Form1.mylist.Items(x) = "Letrozole tab(220)" Then : RichTextBox1.AppendText(vbNewLine & "Letrozole (Letrozole) 2.5 mg tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة يوميا") : End If
            If Form1.mylist.Items(x) = "Femara tab(221)" Then : RichTextBox1.AppendText(vbNewLine & "Femara (Letrozole) 2.5 mg tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة يوميا") : End If
            If Form1.mylist.Items(x) = "Steronate tab(222)" Then : RichTextBox1.AppendText(vbNewLine & "Steronate (Norethindrone acetate) 5 mg tab PO once/day") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة يوميا") : End If
            If Form1.mylist.Items(x) = "Aygestin tab(223)" Then : RichTextBox1.AppendText(vbNewLine & "Aygestin (Norethindrone acetate) 5 mg tab PO once/day") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة يوميا") : End If
            If Form1.mylist.Items(x) = "Cidolut Nor tab(224)" Then : RichTextBox1.AppendText(vbNewLine & "Cidolut Nor (Norethindrone acetate) 5 mg tab PO once/day") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة يوميا") : End If
            If Form1.mylist.Items(x) = "Ortho cal tab(225)" Then : RichTextBox1.AppendText(vbNewLine & "Ortho cal (calcium carbonate 1000mg, vitamin D 400IU) tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة يوميا") : End If
            ' 0.3 mg every day is 2.1 mg a week.
            If Form1.mylist.Items(x) = "Premarin tab(226)" Then : RichTextBox1.AppendText(vbNewLine & "Premarin (Conjugated estrogen) 0.3 mg tab once daily [continuous]") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة يوميا كل يوم") : End If
            If Form1.mylist.Items(x) = "Premarin tab(227)" Then : RichTextBox1.AppendText(vbNewLine & "Premarin (Conjugated estrogen) 0.625 mg 1/2 tab once daily [continuous]") : RichTextBox1.AppendText(vbNewLine & "نص قرص مرة يوميا كل يوم") : End If
            ' 28 capsules per cycle.
            If Form1.mylist.Items(x) = "Prometrium cap(228)" Then : RichTextBox1.AppendText(vbNewLine & "Prometrium (micronized progesterone) 100 mg - 2 caps PO once daily at bedtime for the last 14 days of estrogen treatment per cycle") : RichTextBox1.AppendText(vbNewLine & "كبسولتين يوميا لمدة أسبوعبن شهريا") : End If
            If Form1.mylist.Items(x) = "Progest cap(229)" Then : RichTextBox1.AppendText(vbNewLine & "Progest (micronized progesterone) 100 mg cap - 2 caps PO once daily at bedtime for the last 14 days of estrogen treatment per cycle") : RichTextBox1.AppendText(vbNewLine & "كبسولتين يوميا لمدة أسبوعبن شهريا") : End If
            If Form1.mylist.Items(x) = "Estracomb tts patch(230)" Then : RichTextBox1.AppendText(vbNewLine & "Estracomb tts (Estraderm 50mg, estragest 25mg) transdermal patch, once weekly") : RichTextBox1.AppendText(vbNewLine & "لزقة توضع مرة واحدة أسبوعيا") : End If
            ' Twice weekly for 3 weeks is 6 applications of 0.5 g, 3 g of cream per cycle.
            If Form1.mylist.Items(x) = "Premarin v. cream(231)" Then : RichTextBox1.AppendText(vbNewLine & "Premarin (Conjugated estrogen) 0.625 mg vaginal cream 0.5 gram twice weekly; 3 weeks and 1 week off") : RichTextBox1.AppendText(vbNewLine & "كريم مهبلى يستخدم مقدار نص عقلة أصبع مرتين أسبوعيا لمدة 3 أسابيع ويوقف أسبوع ويكرر") : End If
            ' 50 applications over 12 weeks.
            If Form1.mylist.Items(x) = "Clobetasol ointment(237)" Then : RichTextBox1.AppendText(vbNewLine & "Clobetasol propionate (clobetasol propionate) 0.05% ointment once daily, once-daily for 4 weeks, then alternate days for 4 weeks, and 4 weeks of twice weekly application") : RichTextBox1.AppendText(vbNewLine & "مرهم موضعى يستخدم مرة يوميا لمدة 4 أسابيع ثم يوم بعد يوم لمدة 4 أسابيع ثم مرتين فى الأسبوع لمدة 4 أسابيع") : End If
            If Form1.mylist.Items(x) = "Clobitat ointment(238)" Then : RichTextBox1.AppendText(vbNewLine & "Clobitat (clobetasol propionate) 0.05% ointment once daily, once-daily for 4 weeks, then alternate days for 4 weeks, and 4 weeks of twice weekly application") : RichTextBox1.AppendText(vbNewLine & "مرهم موضعى يستخدم مرة يوميا لمدة 4 أسابيع ثم يوم بعد يوم لمدة 4 أسابيع ثم مرتين فى الأسبوع لمدة 4 أسابيع") : End If
            If Form1.mylist.Items(x) = "Clovacort ointment(238)" Then : RichTextBox1.AppendText(vbNewLine & "Clovacort (clobetasol propionate) 0.05% ointment once daily, once-daily for 4 weeks, then alternate days for 4 weeks, and 4 weeks of twice weekly application") : RichTextBox1.AppendText(vbNewLine & "مرهم موضعى يستخدم مرة يوميا لمدة 4 أسابيع ثم يوم بعد يوم لمدة 4 أسابيع ثم مرتين فى الأسبوع لمدة 4 أسابيع") : End If
            If Form1.mylist.Items(x) = "Protopic ointment(239)" Then : RichTextBox1.AppendText(vbNewLine & "Protopic (Tacrolimus) 0.1% ointment once daily, stop after remission") : RichTextBox1.AppendText(vbNewLine & "مرهم موضعى يستخدم مرة يوميا حتى تحسن الأعراض") : End If
            If Form1.mylist.Items(x) = "Tarolimus ointment(240)" Then : RichTextBox1.AppendText(vbNewLine & "Tarolimus (Tacrolimus) 0.03% ointment twice daily, stop after remission") : RichTextBox1.AppendText(vbNewLine & "مرهم موضعى يستخدم مرة يوميا حتى تحسن الأعراض") : End If
            ' The bladder drug keys 241 to 246 follow, in the same order as in the loop.
            If Form1.mylist.Items(x) = "Incont LA tab(241)" Then : RichTextBox1.AppendText(vbNewLine & "Incont LA (Tolterodine Tartrate) 4mg tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Detrusitol retard cap(242)" Then : RichTextBox1.AppendText(vbNewLine & "Detrusitol retard (Tolterodine Tartrate) 4mg cap once daily") : RichTextBox1.AppendText(vbNewLine & "كبسولة واحدة مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Detrol LA cap(243)" Then : RichTextBox1.AppendText(vbNewLine & "Detrol LA (Tolterodine Tartrate) 4mg cap once daily") : RichTextBox1.AppendText(vbNewLine & "كبسولة واحدة مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Uripan XR tab(244)" Then : RichTextBox1.AppendText(vbNewLine & "Uripan XR (Oxybutynin) 10mg tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Betmiga tab(245)" Then : RichTextBox1.AppendText(vbNewLine & "Betmiga (mirabegron) 50 mg tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Myrbetriq tab(246)" Then : RichTextBox1.AppendText(vbNewLine & "Myrbetriq (mirabegron) 50 mg tab once daily") : RichTextBox1.AppendText(vbNewLine & "قرص واحد مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Septazole forte tab(247)" Then : RichTextBox1.AppendText(vbNewLine & "Septazole forte (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعة لمدة 5 أيام") : End If
            If Form1.mylist.Items(x) = "Septrin DS tab(248)" Then : RichTextBox1.AppendText(vbNewLine & "Septrin DS (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعة لمدة 5 أيام") : End If
            ' There is no "tab" word in this key, as in the loop copy.
            If Form1.mylist.Items(x) = "Bactrim DS(249)" Then : RichTextBox1.AppendText(vbNewLine & "Bactrim DS (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعة لمدة 5 أيام") : End If
            If Form1.mylist.Items(x) = "Macrobid tab(250)" Then : RichTextBox1.AppendText(vbNewLine & "Macrobid (nitrofurantoin monohydrate/macrocrystals) 100 mg tab twice daily for 5 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعة لمدة 5 أيام") : End If
            If Form1.mylist.Items(x) = "Macrofuran tab(251)" Then : RichTextBox1.AppendText(vbNewLine & "Macrofuran (nitrofurantoin monohydrate/macrocrystals) 100 mg tab twice daily for 5 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعة لمدة 5 أيام") : End If
            If Form1.mylist.Items(x) = "Ciprobay tab(252)" Then : RichTextBox1.AppendText(vbNewLine & "Ciprobay (ciprofloxacin) 250 mg tab twice daily for 3 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعة لمدة 3 أيام") : End If
            If Form1.mylist.Items(x) = "Ciprocin tab(253)" Then : RichTextBox1.AppendText(vbNewLine & "Ciprocin (ciprofloxacin) 250 mg tab twice daily for 3 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 12 ساعة لمدة 3 أيام") : End If
            If Form1.mylist.Items(x) = "Bacticlor tab(254)" Then : RichTextBox1.AppendText(vbNewLine & "Bacticlor (cefaclor) 250 mg cap 3 times daily for 7 days") : RichTextBox1.AppendText(vbNewLine & "قرص كل 8 ساعة لمدة 7 أيام") : End If
            ' 250 mg per cycle.
            If Form1.mylist.Items(x) = "Clomid tab(255)" Then : RichTextBox1.AppendText(vbNewLine & "Clomid (Clomiphene citrate) 50mg tablet once daily for 5 days starting from day 3-5 of the cycle") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا لمدة 5 أيام بداية من اليوم الثالث للخامس من الدورة") : End If
            If Form1.mylist.Items(x) = "Clomifert tab(255)" Then : RichTextBox1.AppendText(vbNewLine & "Clomifert (Clomiphene citrate) 50mg tablet once daily for 5 days starting from day 3-5 of the cycle") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا لمدة 5 أيام بداية من اليوم الثالث للخامس من الدورة") : End If
            If Form1.mylist.Items(x) = "Letrozole tab(255)" Then : RichTextBox1.AppendText(vbNewLine & "Letrozole (Letrozole) 2.5 mg tab once daily for 5 days starting from day 3-5 of the cycle") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا لمدة 5 أيام بداية من اليوم الثالث للخامس من الدورة") : End If
            If Form1.mylist.Items(x) = "Femara tab(255)" Then : RichTextBox1.AppendText(vbNewLine & "Femara (Letrozole) 2.5 mg tab once daily for 5 days starting from day 3-5 of the cycle") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا لمدة 5 أيام بداية من اليوم الثالث للخامس من الدورة") : End If
            ' This prints Pergonal, 75 IU FSH and 75 IU LH, from cycle day 2.
            If Form1.mylist.Items(x) = "HMG amp(255)" Then : RichTextBox1.AppendText(vbNewLine & "Pergonal (HMG [75IU FSH, 75IU LH] amp starting on day 2 of the cycle") : RichTextBox1.AppendText(vbNewLine & "أمبول مرة واحدة يوميا ابتداء من اليوم التانى للدورة") : End If
            If Form1.mylist.Items(x) = "Gonal F 75 amp(256)" Then : RichTextBox1.AppendText(vbNewLine & "Gonal F 75 (75IU FSH) syringe") : RichTextBox1.AppendText(vbNewLine & "أمبول مرة واحدة يوميا ابتداء من اليوم التانى للدورة") : End If
            If Form1.mylist.Items(x) = "Gonal F 150 amp(257)" Then : RichTextBox1.AppendText(vbNewLine & "Gonal F 150 (150IU FSH) amp") : RichTextBox1.AppendText(vbNewLine & "أمبول مرة واحدة يوميا ابتداء من اليوم التانى للدورة") : End If
            If Form1.mylist.Items(x) = "Gonal F 300 amp(258)" Then : RichTextBox1.AppendText(vbNewLine & "Gonal F 300 (300IU FSH) prefpen") : RichTextBox1.AppendText(vbNewLine & "أمبول مرة واحدة يوميا ابتداء من اليوم التانى للدورة") : End If
            ' The space before "(259)" is kept in this copy.
            If Form1.mylist.Items(x) = "Choriomon 5000 (259)" Then : RichTextBox1.AppendText(vbNewLine & "Choriomon 5000 [5000IU HCG] vial") : RichTextBox1.AppendText(vbNewLine & "أمبول للحقن مرة واحدة وفق تعليمات الطبيب") : End If
            If Form1.mylist.Items(x) = "Choriofactor 5000 (260)" Then : RichTextBox1.AppendText(vbNewLine & "Choriofactor 5000 (HMG [5000IU HCG] amp") : RichTextBox1.AppendText(vbNewLine & "أمبول للحقن مرة واحدة وفق تعليمات الطبيب") : End If
            ' The dose steps through 500, 1000 and 1500 mg a day over three weeks.
            If Form1.mylist.Items(x) = "Glucolight XR 500 (261)" Then : RichTextBox1.AppendText(vbNewLine & "Glucolight XR (Metformin) 500 mg PO once daily with dinner; increae by 500 mg/day every Week; targeting 1500 mg/day") : RichTextBox1.AppendText(vbNewLine & "قرص مرة واحدة يوميا مع العشاء وتزيد الجرعة إلى قرصين بعد أسبوع ثم 3 أقراص بعد أسبوعين") : End If
            ' 100 mg a day, given as two doses of 50 mg.
            If Form1.mylist.Items(x) = "Aldactone 25mg (263)" Then : RichTextBox1.AppendText(vbNewLine & "Aldactone (Spironolactone) 25 mg 2 tab twice daily") : RichTextBox1.AppendText(vbNewLine & "قرصين مرتين فى اليوم صباحا ومساءا") : End If
            If Form1.mylist.Items(x) = "Flornith cream (264)" Then : RichTextBox1.AppendText(vbNewLine & "Flornith 13.9% (Eflornithine hcl) cream applied twice daily") : RichTextBox1.AppendText(vbNewLine & "كريم للوجه مرتين فى اليوم") : End If
            ' 360 mg a day over three meals.
            If Form1.mylist.Items(x) = "Orlistat cap (266)" Then : RichTextBox1.AppendText(vbNewLine & "Orlistat (Orlistat) 120 mg cap orally 3 times a day with each main meal") : RichTextBox1.AppendText(vbNewLine & "كبسولة 3 مرات يوميا مع الوجبات") : End If
            ' 20 mg for 5 days is 100 mg per cycle.
            If Form1.mylist.Items(x) = "Nolvadex tab" Then : RichTextBox1.AppendText(vbNewLine & "Nolvadex (Tamoxifen) 20 mg tab once daily for 5 days starting from day 3-5 of the cycle") : RichTextBox1.AppendText(vbNewLine & "قرص واحد يوميا لمدة 5 أيام إبتداء من اليوم الثالث للخامس من الدورة") : End If
            ' The ampoule keys without a suffix follow, in the same order as in the loop.
            If Form1.mylist.Items(x) = "IVF-M 75 vial" Then : RichTextBox1.AppendText(vbNewLine & "IVF-M 75 (75 IU] vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "IVF-M 150 vial" Then : RichTextBox1.AppendText(vbNewLine & "IVF-M 150 (150 IU] vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Menopure 75 vial" Then : RichTextBox1.AppendText(vbNewLine & "Menopure 75 (75 IU] vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Menogone 75 vial" Then : RichTextBox1.AppendText(vbNewLine & "Menogone 75 (75 IU] vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Merional 75 vial" Then : RichTextBox1.AppendText(vbNewLine & "Merional 75 (75 IU] vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "MerioFort 75 vial" Then : RichTextBox1.AppendText(vbNewLine & "MerioFort 75 (75 IU] vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "MerioFort 150 vial" Then : RichTextBox1.AppendText(vbNewLine & "MerioFort 150 (150 IU] vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Fostimon 75 vial" Then : RichTextBox1.AppendText(vbNewLine & "Fostimon 75 (75IU FSH) vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Fostimon 150 vial" Then : RichTextBox1.AppendText(vbNewLine & "Fostimon 150 (150IU FSH) vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Bravelle 75 vial" Then : RichTextBox1.AppendText(vbNewLine & "Bravelle 75 (75IU FSH) vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Follitrope 75 syringe" Then : RichTextBox1.AppendText(vbNewLine & "Follitrope 75 (75IU FSH) pre-filled syringe") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Follitrope 150 syringe" Then : RichTextBox1.AppendText(vbNewLine & "Follitrope 150 (150IU FSH) pre-filled syringe") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Follitrope 225 syringe" Then : RichTextBox1.AppendText(vbNewLine & "Follitrope 225 (225IU FSH) pre-filled syringe") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Follitrope 300 syringe" Then : RichTextBox1.AppendText(vbNewLine & "Follitrope 300 (300IU FSH) pre-filled syringe") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            ' 900 IU is twelve times the 75 IU of key 256.
            If Form1.mylist.Items(x) = "Gonal F 900 prefpen" Then : RichTextBox1.AppendText(vbNewLine & "Gonal F 900 (900IU FSH) prefpen") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Puregone 100 vial" Then : RichTextBox1.AppendText(vbNewLine & "Puregone 100 (100IU FSH) vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Gonapure 75 vial" Then : RichTextBox1.AppendText(vbNewLine & "Gonapure 75 (75IU FSH) vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Gonapure 150 vial" Then : RichTextBox1.AppendText(vbNewLine & "Gonapure 150 (150IU FSH) vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Luvaris 75 vial" Then : RichTextBox1.AppendText(vbNewLine & "Luvaris 75 (75IU LH) vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            ' One vial holds 225 IU of hormone: 75 LH plus 150 FSH.
            If Form1.mylist.Items(x) = "Pergoveris vial" Then : RichTextBox1.AppendText(vbNewLine & "Pergoveris (75IU LH & 150IU FSH) vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Decapeptyl 0.1 syringe" Then : RichTextBox1.AppendText(vbNewLine & "Decapeptyl 0.1 mg syringe") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Decapeptyl 3.75 syringe" Then : RichTextBox1.AppendText(vbNewLine & "Decapeptyl 3.75 mg syringe") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Triptofem 0.1 syringe" Then : RichTextBox1.AppendText(vbNewLine & "Triptofem 0.1 mg syringe") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Cetrotide 0.25 mg" Then : RichTextBox1.AppendText(vbNewLine & "Cetrotide 0.25 mg solvent And powder") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Orgalutran 0.25 mg" Then : RichTextBox1.AppendText(vbNewLine & "Orgalutran 0.25 mg/0.5 ml syringe") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "IVF-C 5000 vial" Then : RichTextBox1.AppendText(vbNewLine & "IVF-C 5000 (HMG [5000IU HCG] vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            If Form1.mylist.Items(x) = "Ovitrelle 250 mcg vial" Then : RichTextBox1.AppendText(vbNewLine & "Ovitrelle (recombinant HCG) 250 microgram vial") : RichTextBox1.AppendText(vbNewLine & "أمبول واحد يوميا حسب إرشادات الطبيب") : End If
            ' 400 mg twice daily is 800 mg a day.
            If Form1.mylist.Items(x) = "Prontogest 400 vag supp" Then : RichTextBox1.AppendText(vbNewLine & "Prontogest 400 mg vaginal supp, twice daily") : RichTextBox1.AppendText(vbNewLine & "لبوس مهبلى كل 12 ساعة") : End If
            If Form1.mylist.Items(x) = "Prontogest IM 100" Then : RichTextBox1.AppendText(vbNewLine & "Prontogest 100 mg IM, once daily") : RichTextBox1.AppendText(vbNewLine & "حقنة عن طريق العضل مرة واحدة يوميا") : End If
            ' 0.4 mg a day.
            If Form1.mylist.Items(x) = "Folic acid 400 cap" Then : RichTextBox1.AppendText(vbNewLine & "Folic acid 400 mcg cap, once daily") : RichTextBox1.AppendText(vbNewLine & "كبسولة عن طريق الفم مرة واحدة يوميا") : End If
            If Form1.mylist.Items(x) = "Cycloprognova tab (wt)" Then : RichTextBox1.AppendText(vbNewLine & "Cycloprognova tab (white tabs only) once daily") : RichTextBox1.AppendText(vbNewLine & "قرص عن طريق الفم مرة واحدة يوميا - تستخدم الأقراص البيضاء فقط") : End If
            ' This is the last key checked. After it only the trailing empty line is written, and
            ' then the handler ends.
            If Form1.mylist.Items(x) = "Estrofem tab" Then : RichTextBox1.AppendText(vbNewLine & "Estrofem 2 mg tab, once daily") : RichTextBox1.AppendText(vbNewLine & "قرص عن طريق الفم مرة واحدة يوميا") : End If

            ' The last item gets the same trailing empty line as the others, so the output ends
            ' the same way for any list length of 1 or more.
            RichTextBox1.AppendText(vbNewLine)
        End If

    End Sub


End Class
