Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a click on the add-favourite picture. It compares the favourite text in fav with a
    ''' fixed list and adds the matching short label to mylist. Three passes run in order and
    ''' independently of each other: the first Select, the menstrual-migraine block, and the second
    ''' Select. A text listed in more than one pass would add one entry per pass. Each click adds a
    ''' new item, and nothing checks whether the label is already in mylist, so clicking twice lists
    ''' the medicine twice.
    ''' </summary>
    Private Sub PictureBox35_Click(sender As Object, e As EventArgs) Handles PictureBox35.Click
        ' This runs before any match is tried and is not undone here. The button is therefore
        ' enabled even when fav.Text matches nothing and no entry is added, for example when fav
        ' is empty.
        PictureBox30.Enabled = True 'Enable adding to Rx pad button

        ' Select Case True runs only the first Case whose comparison is True and skips the rest.
        ' If two Cases carried the same text, only the earlier one would ever run. Matching is
        ' whole-string equality with no trimming, so an extra space, changed punctuation or
        ' reworded dose in fav.Text adds no entry.
        Select Case True

            'GYNECOLOGY

            Case fav.Text = "Provera (MPA) 10 mg PO once daily 7 days"
                ' For example, fav.Text "Dostinex (Cabergoline) tab 0.5 mg PO once weekly" adds
                ' "Dostinex 0.5mg(10)". The rest of this Select is skipped, but the two later
                ' passes still test the same text.
                mylist.Items.Add("Provera 10 mg(1)")
            ' The norethindrone acetate regimens come as groups of three brands with consecutive
            ' label numbers: (2)-(4), (26)-(28), (38)-(40), (72)-(74) and (222)-(224). Each group
            ' has its own exact dosing text, so adding a new regimen for this medicine means
            ' adding three Cases. Changing the wording of one of them leaves the other two
            ' unchanged.
            Case fav.Text = "Steronate (Norethindrone acetate) 5 mg tab PO once daily for 7 days"
                mylist.Items.Add("Steronate 5mg(2)")
            Case fav.Text = "Aygestin (Norethindrone acetate) 5 mg tab PO once daily for 7 days"
                mylist.Items.Add("Aygestin 5mg(3)")
            ' The label string is typed separately from the favourite text and is not built from
            ' it. Editing the brand spelling in one of the two strings does not change the other,
            ' so the text that matches and the label that appears in mylist can differ.
            Case fav.Text = "Cidolut Nor (Norethindrone acetate) 5 mg tab PO once daily for 7 days"
                mylist.Items.Add("Cidulot nor 5mg(4)")
            ' The favourite text says two capsules are taken, but the label keeps only the brand,
            ' the strength and the number, (5) here and (6) for the next brand. Anything reading
            ' mylist therefore cannot recover the capsule count or the duration from the label.
            Case fav.Text = "Prometrium (Micronized Progesterone) 200 mg cap X 2 oral daily for 7 days"
                mylist.Items.Add("Prometrium 200mg(5)")
            Case fav.Text = "Utrogestan (Micronized Progesterone) 200 mg cap X 2 oral daily for 7 days"
                mylist.Items.Add("Utrogestan 200mg(6)")
            ' Conjugated estrogen appears again in the second Select as (226), (227) and (231).
            ' Each has different wording and a different number. Only this 21-day oral text
            ' produces (7).
            Case fav.Text = "Premarin (Conjugated equine estrogen) tab 1.25mg PO once daily 21 days"
                mylist.Items.Add("Premarin 1.25mg(7)")
            ' Estradiol at 2 mg gives (8) here in every case. The 1 mg estradiol text gives (60)
            ' only inside the block gated by General_item, so the two strengths depend on
            ' different conditions.
            Case fav.Text = "Estrace (Estradiol) 2mg tab PO once daily for 21 days"
                mylist.Items.Add("Estrace 2mg(8)")
            Case fav.Text = "Ovestin (Estradiol) 2mg tab (or 1mg X 2) PO once daily for 21 days"
                mylist.Items.Add("Ovestin 2mg(9)")
            ' The three cabergoline brands, (10) to (12), share dose and frequency but differ in
            ' word order: two put "tab" after the name and one puts it after the strength. Each
            ' text must therefore be matched exactly as written.
            Case fav.Text = "Dostinex (Cabergoline) tab 0.5 mg PO once weekly"
                mylist.Items.Add("Dostinex 0.5mg(10)")
            Case fav.Text = "Cabergamoun (Cabergoline) tab 0.5 mg PO once weekly"
                mylist.Items.Add("Cabergamoun 0.5mg(11)")
            Case fav.Text = "Elonda (Cabergoline) 0.5 mg tab PO once weekly"
                mylist.Items.Add("Elonda 0.5mg(12)")
            ' The bromocriptine brands (13) to (15) and the quinagolide entry (16) follow the
            ' usual pattern. Each Case adds exactly one item, made of the brand, the strength and
            ' the running number.
            Case fav.Text = "Parlodel (Bromocriptine) 2.5 mg tab PO once daily"
                mylist.Items.Add("Parlodel 2.5mg(13)")
            Case fav.Text = "Lactodel (Bromocriptine) 2.5 mg tab PO once daily"
                mylist.Items.Add("Lactodel 2.5mg(14)")
            Case fav.Text = "Dopagon (Bromocriptine) 2.5 mg tab PO once daily"
                mylist.Items.Add("Dopagon 2.5mg(15)")
            Case fav.Text = "Norprolac (Quinagolide) 75 mcg tab PO once daily"
                mylist.Items.Add("Norprolac 75 mcg(16)")
            ' These combined-pill texts, (17) to (22), are for three tablets a day over 7 days.
            ' The same brands come back in the second Select with "tab once daily", (157) to
            ' (162), and with "tab daily", (180) to (185). All of them use the brand plus "tab",
            ' so only the number shows which regimen was chosen.
            Case fav.Text = "Microcept (EE 0.03mg, levonorgestrel 0.15mg) tab 3 times/day for 7 days"
                mylist.Items.Add("Microcept tab(17)")
            Case fav.Text = "Nordette (EE 0.03mg, levonorgestrel 0.15mg) tab 3 times/day for 7 days"
                mylist.Items.Add("Nordette tab(18)")
            Case fav.Text = "Cilest (EE 0.035mg, norgestimate 0.25mg) tab 3 times/day for 7 days"
                mylist.Items.Add("Cilest tab(19)")
            Case fav.Text = "Gynera (EE 0.03mg, gestodene 0.075mg) tab 3 times/day for 7 days"
                mylist.Items.Add("Gynera tab(20)")
            Case fav.Text = "Yasmin (EE 0.03mg, drospirenone 3mg) tab 3 times/day for 7 days"
                mylist.Items.Add("Yasmin tab(21)")
            Case fav.Text = "Enpresse (ethinyl estradiol 0.03 mg, levonorgestrel 0.05 mg) tab 3 times/day for 7 days"
                mylist.Items.Add("Enpresse tab(22)")
            ' The three anti-nausea entries, (23) to (25), use the same "up to 3 times/day as
            ' needed" wording. A favourite that words the frequency differently falls through
            ' every Case in this pass.
            Case fav.Text = "Primperan (Metoclopramide) 10mg tab up to 3 times/day as needed for nausea"
                mylist.Items.Add("Primpran 10mg(23)")
            Case fav.Text = "Motilium (domperidone) 10mg tab up to 3 times/day as needed for nausea"
                mylist.Items.Add("Motilium 10mg(24)")
            Case fav.Text = "Reglan (Metoclopramide) 10mg tab up to 3 times/day as needed for nausea"
                mylist.Items.Add("Reglan 10mg(25)")
            ' This is the same medicine and strength as the 7-day Steronate entry above, under a
            ' different text, so each matches its own favourite. In mylist the two differ only by
            ' the number in parentheses: (2) versus (26).
            Case fav.Text = "Steronate (Norethindrone acetate) 5 mg tab PO 1-2/daily for 7 days"
                mylist.Items.Add("Steronate 5mg(26)")
            ' This is the second member of the 1-2/daily norethindrone group. It is matched on its
            ' own and adds (27) whatever the first member did.
            Case fav.Text = "Aygestin (Norethindrone acetate) 5 mg tab PO 1-2/daily for 7 days"
                mylist.Items.Add("Aygestin 5mg(27)")
            ' This Case closes the (26) to (28) group. After a match here, the rest of the first
            ' Select is skipped, and the migraine block and the second Select still run.
            Case fav.Text = "Cidolut Nor (Norethindrone acetate) 5 mg tab PO 1-2/daily for 7 days"
                mylist.Items.Add("Cidolut Nor 5mg(28)")
            ' Tranexamic acid has two regimens per brand: "till bleeding stops" gives (29) and
            ' (30), and "during menses (maximum 5 days)" gives (41) and (42). The label wording is
            ' identical within each brand, so only the number separates the regimens.
            Case fav.Text = "Kapron (Tranexamic acid) 500 mg tab PO 3 times daily till bleeding stops"
                mylist.Items.Add("Kapron 500mg(29)")
            Case fav.Text = "Cyklokapron (Tranexamic acid) 500 mg tab PO 3 times daily till bleeding stops"
                mylist.Items.Add("Cyklokapron 500mg(30)")
            ' Goserelin 3.6 mg appears with several intervals: once here (31), every 3 months
            ' (71), every month (190) and every 4 weeks (202). The texts differ only in their
            ' closing words, so each interval needs its own Case, and the later three are in the
            ' second Select.
            Case fav.Text = "Zoladex (Goserelin) 3.6 mg SC amp once"
                mylist.Items.Add("Zoladex 3.6(31)")
            ' This is the cycle-day 16 to 25 group, (38) to (40). Its texts share the "1-2/daily"
            ' wording with the (26) group and differ only after that, so they are separate exact
            ' matches.
            Case fav.Text = "Steronate (Norethindrone acetate) 5 mg tab PO 1-2/daily from day 16 to 25 of the cycle"
                mylist.Items.Add("Steronate 5mg(38)")
            Case fav.Text = "Aygestin (Norethindrone acetate) 5 mg tab PO 1-2/daily from day 16 to 25 of the cycle"
                mylist.Items.Add("Aygestin 5mg(39)")
            Case fav.Text = "Cidolut Nor (Norethindrone acetate) 5 mg tab PO 1-2/daily from day 16 to 25 of the cycle"
                mylist.Items.Add("Cidolut Nor 5mg(40)")
            ' The "during menses" tranexamic acid text adds (41). It cannot also trigger (29),
            ' because Select Case True stops at the first true comparison.
            Case fav.Text = "Kapron (Tranexamic acid) 500 mg tab PO 3 times daily during menses (maximum 5 days)"
                mylist.Items.Add("Kapron 500mg(41)")
            ' With (42), this tranexamic acid brand's second regimen completes the pair that
            ' starts at (30).
            Case fav.Text = "Cyklokapron (Tranexamic acid) 500 mg tab PO 3 times daily during menses (maximum 5 days)"
                mylist.Items.Add("Cyklokapron 500mg(42)")

            ' Unlike the goserelin labels in the second Select, which use the word "amp", this
            ' label keeps the strength 10.8 without a unit. Code that parses labels cannot rely on
            ' one format for the same medicine.
            Case fav.Text = "Zoladex (Goserelin) 10.8 mg SC amp every 3 months"
                mylist.Items.Add("Zoladex 10.8(44)")
            ' The danazol entries (45) to (47) share one dosing text apart from the brand. The
            ' generic name appears in brackets in each of them.
            Case fav.Text = "Danazant (Danazol) 200 mg cap PO once daily for 3 months"
                mylist.Items.Add("Danazant 200mg(45)")
            Case fav.Text = "Danazol (Danazol) 200 mg cap PO once daily for 3 months"
                mylist.Items.Add("Danazol 200mg(46)")
            Case fav.Text = "Danol (Danazol) 200 mg cap PO once daily for 3 months"
                mylist.Items.Add("Danol 200mg(47)")
            ' The ibuprofen regimens are spread over all three passes: "during menses" here, (48)
            ' to (50); "once daily" in the migraine block, (53) to (55); "during menses" again in
            ' the second Select (175); and "every 6 hours" there too, (192) to (194).
            Case fav.Text = " Profen (Ibuprofen) 600 mg tab PO once daily during menses"
                mylist.Items.Add("Profen 600mg(48)")
            ' This text and its label both start with the generic name. Matching still depends
            ' only on the full string.
            Case fav.Text = "Ibuprofen (Ibuprofen) 600 mg tab PO once daily during menses"
                mylist.Items.Add("Ibuprofen 600mg(49)")
            Case fav.Text = "Advil (Ibuprofen) 600 mg tab PO once daily during menses"
                mylist.Items.Add("Advil 600mg(50)")
            ' The etamsylate pair, (51) and (52), ends the first Select. This Select has no Case
            ' Else, so an unmatched text leaves it silently, with no item added and no error
            ' raised.
            Case fav.Text = "Haemostop (Etamsylate) 500 mg tab PO 3 times daily during menses"
                mylist.Items.Add("Haemostop 500mg(51)")
            ' This is the last test of the first pass. Control then moves to the General_item
            ' check whether or not any Case matched.
            Case fav.Text = "Dicynone (Etamsylate) 500 mg tab PO 3 times daily during menses"
                mylist.Items.Add("Dicynone 500mg(52)")
        End Select

        ' The exact text "Menstrual migraines" gates this whole block. None of these favourite
        ' texts appears in either Select. With any other General_item text they add nothing, yet
        ' the Rx pad button has already been enabled above.
        If General_item.Text = "Menstrual migraines" Then
            ' These are separate Ifs, not ElseIf, so every test runs even after one matches. The
            ' texts all differ, so at most one entry is added. Repeating a text here would add
            ' that medicine twice.
            If fav.Text = "Profen (Ibuprofen) 600 mg tab PO once daily" Then
                ' The labels in this block run from (53) to (61) in the order of the tests. Each
                ' If can add only its own label.
                mylist.Items.Add("Profen 600mg(53)")
            End If
            If fav.Text = "Ibuprofen (Ibuprofen) 600 mg tab PO once daily" Then
                mylist.Items.Add("Ibuprofen 600mg(54)")
            End If
            If fav.Text = "Advil (Ibuprofen) 600 mg tab PO once daily" Then
                mylist.Items.Add("Advil 600mg(55)")
            End If
            ' Zolmitriptan is listed under two brands, (56) and (57), with the same dosing
            ' wording. The capital letter in the (56) label is written independently of the
            ' lower-case letter in the favourite text.
            If fav.Text = "No-Migrain z (Zolmitriptan) 2.5 mg tab PO twice daily starting 2 days before expected headache" Then
                mylist.Items.Add("No-Migrain Z 2.5mg(56)")
            End If
            If fav.Text = "Zomig (Zolmitriptan) 2.5 mg tab PO twice daily starting 2 days before expected headache" Then
                mylist.Items.Add("Zomig 2.5mg(57)")
            End If
            ' The frovatriptan text has its own dosing wording. It is tested in the same way as
            ' the others, and a match adds (58).
            If fav.Text = "Frova (Frovatriptan) 2.5 mg tab 4 tab then twice daily starting 2 days before expected headache" Then
                mylist.Items.Add("Frova 2.5mg(58)")
            End If
            ' The magnesium entry (59) is the only non-hormonal, non-analgesic item in this block.
            ' It depends on the General_item gate in the same way as the rest.
            If fav.Text = "Sandoz magnesium (Magnesium) tab 120mg PO once daily from day 15 of the cycle" Then
                mylist.Items.Add("Sandoz magnesium 120mg(59)")
            End If
            ' These texts must stay character for character identical to the favourite text,
            ' spelling included. Editing the wording here alone stops the match.
            If fav.Text = "Estrace (Estradiol) 1mg tab PO once daily during mesntrual week" Then
                mylist.Items.Add("Estrace 1mg(60)")
            End If
            If fav.Text = "Ovestin (Estradiol) 1mg tab PO once daily during mesntrual week" Then
                mylist.Items.Add("Ovestin 1mg(61)")
            End If
        End If

        ' This pass runs after the two above, whether or not they added anything and whatever
        ' General_item holds.
        Select Case True
            ' The wording of these five texts, spelling included, is part of the match and must
            ' equal fav.Text exactly.
            Case fav.Text = "Deprestat (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle"
                ' The five sertraline and fluoxetine texts, (62) to (67), share the closing words
                ' "from day 14". A new brand must copy that wording exactly, including the
                ' spelling, to match the same favourites.
                mylist.Items.Add("Deprestat 50mg(62)")
            Case fav.Text = "Lustral (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle"
                mylist.Items.Add("Lustral 50mg(63)")
            Case fav.Text = "Zoloft (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle"
                mylist.Items.Add("Zoloft 50mg(64)")
            Case fav.Text = "Prozac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle"
                mylist.Items.Add("Prozac 10mg(65)")
            Case fav.Text = "Alzac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle"
                mylist.Items.Add("Alzac 10mg(66)")
            Case fav.Text = "Philozac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle"
                mylist.Items.Add("Philozac 10mg(67)")
            ' The alprazolam pair, (68) and (69), is tested in the same way. Being in this Select
            ' means General_item has no effect on it.
            Case fav.Text = "Xanax (Alprazolam) 0.25mg tab PO twice daily"
                mylist.Items.Add("Xanax 0.25mg(68)")
            Case fav.Text = "Zolapar (Alprazolam) 0.25mg tab PO twice daily"
                mylist.Items.Add("Zolapar 0.25mg(69)")
            ' This Yasmin text, with the 4-day break, adds (70). The same brand also gives (21),
            ' (161) and (184) under other dosing texts, all labelled with the brand plus "tab".
            Case fav.Text = "Yasmin (EE 0.03mg, drospirenone 3mg) tab once daily with a 4-day bill-free interval monthly"
                mylist.Items.Add("Yasmin tab(70)")
            ' The label "Zoladex amp" is shared with (190) and (202). The amp labels do not show
            ' the interval, so the number is the only thing that tells these regimens apart.
            Case fav.Text = "Zoladex (Goserelin) 3.6 mg SC amp every 3 months"
                mylist.Items.Add("Zoladex amp(71)")
            ' The third norethindrone group, (72) to (74), starts here. Its texts all end with
            ' "starting 3 days before next period".
            Case fav.Text = "Steronate (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period"
                mylist.Items.Add("Steronate tab(72)")
            Case fav.Text = "Aygestin (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period"
                mylist.Items.Add("Aygestin tab(73)")
            Case fav.Text = "Cidolut Nor (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period"
                mylist.Items.Add("Cidolut Nor tab(74)")
            Case fav.Text = "Flagyl (Metronidazole) 500 mg tab PO twice daily for 7 days"
                mylist.Items.Add("Flagyl tab(75)")
            ' The clindamycin vaginal cream has a 5-day pair, (76) and (77), and a 14-day pair,
            ' (117) and (118). The texts differ only in the day count.
            Case fav.Text = "Dalacin (Clindamycin) 2% vaginal cream 5 gms daily for 5 days"
                mylist.Items.Add("Dalacin v. cream(76)")
            Case fav.Text = "Vagiclind (Clindamycin) 2% vaginal cream 5 gms daily for 5 days"
                mylist.Items.Add("Vagiclind v. cream(77)")
            Case fav.Text = "Metron (Metronidazole) 0.75% vaginal gel 5g once daily for 5 days"
                mylist.Items.Add("Metron v. gel(78)")
            ' The 5-day and 6-month metronidazole gel texts make two pairs: (78) and (79), then
            ' (80) and (81). Each brand's two labels differ only in the number.
            Case fav.Text = "Metronidazole (Metronidazole) 0.75% vaginal gel 5g once daily for 5 days"
                mylist.Items.Add("Metronidazole v. gel(79)")
            Case fav.Text = "Metron (Metronidazole) 0.75% vaginal gel twice weekly for 6 months"
                ' The label text matches the 5-day gel entry except for the number. In mylist only
                ' (78) versus (80) separates the two regimens.
                mylist.Items.Add("Metron v. gel(80)")
            Case fav.Text = "Metronidazole (Metronidazole) 0.75% vaginal gel twice weekly for 6 months"
                mylist.Items.Add("Metronidazole v. gel(81)")
            ' For oral fluconazole the labels use the brand plus "cap" in four regimens: monthly
            ' (82) and (83), once (102) and (103), weekly (111) and (112), and two capsules (113)
            ' and (114).
            Case fav.Text = "Amriflucan (Fluconazole) 150mg cap once monthly for 6 months"
                mylist.Items.Add("Amriflucan cap(82)")
            Case fav.Text = "Diflucan (Fluconazole) 150mg cap once monthly for 6 months"
                mylist.Items.Add("Diflucan cap(83)")
            ' Boric acid appears with a 3-week pair, (84) and (85), and a 2-week pair, (115) and
            ' (116). In each pair the second text says "ovule" while the first says "supp".
            Case fav.Text = "Boricap (Boric acid) 600mg vaginal supp once daily for 3 weeks"
                mylist.Items.Add("Boricap v. supp(84)")
            Case fav.Text = "Flugenil (Boric acid) 600mg vaginal ovule once daily for 3 weeks"
                mylist.Items.Add("Flugenil v. ovule(85)")
            Case fav.Text = "Flagyl (Metronidazole) 500mg 4 tabs once"
                ' "Flagyl tab" is also the label for (75) and (88), so only the number tells the
                ' three Flagyl regimens apart.
                mylist.Items.Add("Flagyl tab(87)")
            Case fav.Text = "Flagyl (Metronidazole) 500mg 2 tabs daily for 7 days"
                mylist.Items.Add("Flagyl tab(88)")
            ' The tinidazole texts come in two pairs: four tablets once, (89) and (90), and four
            ' times a day for 2 weeks, (91) and (92). The labels repeat the brand plus "tab"
            ' across both pairs.
            Case fav.Text = "Fasigyn (Tinidazole) 500mg 4 tabs once"
                mylist.Items.Add("Fasigyn tab(89)")
            Case fav.Text = "Tindamax (Tinidazole) 500mg 4 tabs once"
                mylist.Items.Add("Tindamax tab(90)")
            Case fav.Text = "Fasigyn (Tinidazole) 500mg tab 4 times/day for 2 weeks"
                mylist.Items.Add("Fasigyn tab(91)")
            Case fav.Text = "Tindamax (Tinidazole) 500mg tab 4 times/day for 2 weeks"
                mylist.Items.Add("Tindamax tab(92)")
            ' The clotrimazole cream text here says "7-14 days" and (104) says "14 days". Apart
            ' from that the strings are the same, so each matches only its own favourite.
            Case fav.Text = "Clotrimazole (Clotrimazole) vaginal cream USP 1% 5 g 7-14 days"
                mylist.Items.Add("Clotrimazole v. cream(93)")
            Case fav.Text = "Candistan (Clotrimazole) 200mg vaginal tablet for 3 days"
                mylist.Items.Add("Candistan v. tab(94)")
            Case fav.Text = "Canesten (Clotrimazole) 100mg vaginal tablet 2 tab daily for 3 days"
                mylist.Items.Add("Canesten v. tab(95)")
            ' The miconazole creams have a 7-day group, (96) to (98), and a 14-day group, (105) to
            ' (107). Each group has three brands with matching day counts.
            Case fav.Text = "Gynozol (Miconazole) 2% vaginal cream daily for 7 days"
                mylist.Items.Add("Gynozol v. cream(96)")
            Case fav.Text = "Gyno daktarin (Miconazole) 2% vaginal cream daily for 7 days"
                mylist.Items.Add("Gyno daktarin v. cream(97)")
            Case fav.Text = "Monistat (Miconazole) 2% vaginal cream daily for 7 days"
                mylist.Items.Add("Monistat v. cream(98)")
            ' The vaginal suppositories (99) and (100) and the single-dose ointment (101) follow
            ' the usual pattern of brand plus form.
            Case fav.Text = "Monicure (Miconazole) 200mg vaginal suppository daily for 3 days"
                mylist.Items.Add("Monicure v. supp(99)")
            Case fav.Text = "Miconazole nitrate (Miconazole) 200mg vaginal suppository daily for 3 days"
                mylist.Items.Add("Miconazole nitrate v. supp(100)")
            Case fav.Text = "Monistat 1 (Tioconazole) 6.5% vaginal ointment once"
                mylist.Items.Add("Monistat 1 v. ointment(101)")
            Case fav.Text = "Fungican (Fluconazole) 150mg cap once"
                mylist.Items.Add("Fungican cap(102)")
            Case fav.Text = "Diflucan (Fluconazole) 150mg cap once"
                mylist.Items.Add("Diflucan cap(103)")
            Case fav.Text = "Clotrimazole (Clotrimazole) vaginal cream USP 1% 5 g 14 days"
                mylist.Items.Add("Clotrimazole v. cream(104)")
            Case fav.Text = "Gynozol (Miconazole) 2% vaginal cream daily for 14 days"
                mylist.Items.Add("Gynozol v. cream(105)")
            Case fav.Text = "Gyno daktarin (Miconazole) 2% vaginal cream daily for 14 days"
                mylist.Items.Add("Gyno daktarin v. cream(106)")
            Case fav.Text = "Monistat (Miconazole) 2% vaginal cream daily for 14 days"
                mylist.Items.Add("Monistat v. cream(107)")
            Case fav.Text = "Fungican (Fluconazole) 150mg cap once weekly for 6 months"
                mylist.Items.Add("Fungican cap(111)")
            Case fav.Text = "Diflucan (Fluconazole) 150mg cap once weekly for 6 months"
                mylist.Items.Add("Diflucan cap(112)")
            Case fav.Text = "Fungican (Fluconazole) 150mg cap 2 capsules 3 days apart"
                mylist.Items.Add("Fungican cap(113)")
            Case fav.Text = "Diflucan (Fluconazole) 150mg cap 2 capsules 3 days apart"
                mylist.Items.Add("Diflucan cap(114)")
            Case fav.Text = "Boricap (Boric acid) 600mg vaginal supp once daily for 2 weeks"
                mylist.Items.Add("Boricap v. supp(115)")
            Case fav.Text = "Flugenil (Boric acid) 600mg vaginal ovule once daily for 2 weeks"
                mylist.Items.Add("Flugenil v. supp(116)")
            Case fav.Text = "Dalacin (Clindamycin) 2% vaginal cream 5 gms daily for 14 days"
                mylist.Items.Add("Dalacin v. cream(117)")
            Case fav.Text = "Vagiclind (Clindamycin) 2% vaginal cream 5 gms daily for 14 days"
                mylist.Items.Add("Vagiclind v. cream(118)")
            ' This antibiotic entry (119) stands alone. The antiviral entries that follow
            ' interleave acyclovir (120, 122, 124) with valacyclovir (121, 123) by regimen.
            Case fav.Text = "Augmentin (Amoxicillin/Clavulanic acid) 1gm tab twice daily for 5-10 days"
                mylist.Items.Add("Augmentin tab(119)")
            Case fav.Text = "Zovirax (Acyclovir) tab 400mg 3 times daily for 7-10 days"
                mylist.Items.Add("Zovirax tab(120)")
            Case fav.Text = "Valysernex (Valacylcovir) 1g caplet twice daily for 7-10 days"
                mylist.Items.Add("Valysernex caplet(121)")
            Case fav.Text = "Zovirax (Acyclovir) tab 400mg 3 times daily for 5 days"
                mylist.Items.Add("Zovirax tab(122)")
            Case fav.Text = "Valysernex (Valacylcovir) 1g caplet once daily for 5 days"
                mylist.Items.Add("Valysernex caplet(123)")
            Case fav.Text = "Zovirax (Acyclovir) tab 400mg twice daily"
                mylist.Items.Add("Zovirax tab(124)")
            ' The benzathine penicillin texts say "vial" but both labels end in "amp". The form
            ' word in a label is chosen separately from the text.
            Case fav.Text = "Depo Pen (Benzathine penicillin G) 1.2 mIU vial IM once"
                mylist.Items.Add("Depo Pen amp(125)")
            Case fav.Text = "Benzathine penicillin (Benzathine penicillin G) 1.2 mIU vial IM once"
                mylist.Items.Add("Benzathine penicillin amp(126)")
            ' The doxycycline regimens are listed twice: 14 days, (127) and (128), and 21 days,
            ' (137) and (138). The 21-day labels use "cab" where the 14-day labels use "cap".
            Case fav.Text = "Farcodoxin (Doxycyxline) 100mg cap twice daily for 14 days"
                mylist.Items.Add("Farcodoxin cap(127)")
            Case fav.Text = "Vibramycin (Doxycyxline) 100mg cap twice daily for 14 days"
                mylist.Items.Add("Vibramycin cap(128)")
            ' Azithromycin has three pairs: 2 tablets once, (129) and (130); weekly for 3 weeks,
            ' (135) and (136); and weekly for 2 weeks, (155) and (156). All of them use the brand
            ' plus "tab".
            Case fav.Text = "Xithron (Azithromycin) 500mg 2 tablets once"
                mylist.Items.Add("Xithron tab(129)")
            Case fav.Text = "Zithromax (Azithromycin) 500mg 2 tablets once"
                mylist.Items.Add("Zithromax tab(130)")
            ' Ciprofloxacin labels appear at 500 mg for 3 days, (131) and (132), at 750 mg for 21
            ' days, (139) and (140), and at 250 mg for 3 days, (252) and (253). The strength is
            ' not in the label.
            Case fav.Text = "Cipro (Ciprofloxacin) 500mg tab twice daily for 3 days"
                mylist.Items.Add("Cipro tab(131)")
            Case fav.Text = "Ciprobay (Ciprofloxacin) 500mg tab twice daily for 3 days"
                mylist.Items.Add("Ciprobay tab(132)")
            ' The erythromycin 7-day pair is (133) and (134), and the 21-day pair is (141) and
            ' (142). The text's lower-case generic name is part of the exact match.
            Case fav.Text = "Erythrin (erythromycin) 500mg tab 3 times daily for 7 days"
                mylist.Items.Add("Erytrin tab(133)")
            Case fav.Text = "Erythrocin (erythromycin) 500mg tab 3 times daily for 7 days"
                mylist.Items.Add("Erythrocin tab(134)")
            Case fav.Text = "Xithron (Azithromycin) 500mg 2 tablets every week for 3 weeks"
                mylist.Items.Add("Xithron tab(135)")
            Case fav.Text = "Zithromax (Azithromycin) 500mg 2 tablets every week for 3 weeks"
                mylist.Items.Add("Zithromax tab(136)")
            Case fav.Text = "Farcodoxin (Doxycyxline) 100mg cap twice daily for 21 days"
                mylist.Items.Add("Farcodoxin cab(137)")
            Case fav.Text = "Vibramycin (Doxycyxline) 100mg cap twice daily for 21 days"
                mylist.Items.Add("Vibramycin cab(138)")
            Case fav.Text = "Ciprocin (Ciprofloxacin) 750mg tab twice daily for 21 days"
                mylist.Items.Add("Ciprocin tab(139)")
            Case fav.Text = "Ciprobay (Ciprofloxacin) 750mg tab twice daily for 21 days"
                mylist.Items.Add("Ciprobay tab(140)")
            Case fav.Text = "Erythrin (erythromycin) 500mg tab 4 times daily for 21 days"
                mylist.Items.Add("Erythrin tab(141)")
            Case fav.Text = "Erythrocin (erythromycin) 500mg tab 4 times daily for 21 days"
                mylist.Items.Add("Erythrocin tab(142)")
            ' The four topical entries, (147) to (150), are long instruction strings. Every
            ' character up to the end, including the dashes and the hour range, must match.
            Case fav.Text = "Aldara (Imiquimod) cream 5% 3 times/week for 16 weeks at bedtime - wash after 6-10 hrs"
                mylist.Items.Add("Aldara cream(147)")
            Case fav.Text = "Podophyllin resin (Podophyllin) paint twice daily for 3 days - Repeat each week for 4 weeks"
                mylist.Items.Add("Podophyllin resin paint(148)")
            Case fav.Text = "Veregen (Sinecatechins) 15% ointment 3 times daily up to 16 weeks"
                mylist.Items.Add("Veregen ointment(149)")
            Case fav.Text = "TCA (trichloracetic acid) 80%, repeated weekly as indicated"
                mylist.Items.Add("TCA 80%(150)")
            Case fav.Text = "Ceftriaxone (Ceftriaxone) 250mg IM once"
                mylist.Items.Add("Ceftriaxone IM(151)")
            Case fav.Text = "Cefaxone (Ceftriaxone) 250mg IM once"
                mylist.Items.Add("Cefaxone IM(152)")
            Case fav.Text = "Xithron (Azithromycin) 500mg 2 tablets every week for 2 weeks"
                mylist.Items.Add("Xithron tab(155)")
            Case fav.Text = "Zithromax (Azithromycin) 500mg 2 tablets every week for 2 weeks"
                mylist.Items.Add("Zithromax tab(156)")
            ' This "tab once daily" set, (157) to (163), includes one brand that has no "3
            ' times/day" or "tab daily" counterpart.
            Case fav.Text = "Microcept (EE 0.03mg, levonorgestrel 0.15mg) tab once daily"
                mylist.Items.Add("Microcept tab(157)")
            Case fav.Text = "Nordette (EE 0.03mg, levonorgestrel 0.15mg) tab once daily"
                mylist.Items.Add("Nordette tab(158)")
            Case fav.Text = "Cilest (EE 0.035mg, norgestimate 0.25mg) tab once daily"
                mylist.Items.Add("Cilest tab(159)")
            Case fav.Text = "Gynera (EE 0.03mg, gestodene 0.075mg) tab once daily"
                mylist.Items.Add("Gynera tab(160)")
            Case fav.Text = "Yasmin (EE 0.03mg, drospirenone 3mg) tab once daily"
                mylist.Items.Add("Yasmin tab(161)")
            Case fav.Text = "Enpresse (ethinyl estradiol 0.03 mg, levonorgestrel 0.05 mg) tab once daily"
                mylist.Items.Add("Enpresse tab(162)")
            Case fav.Text = "Mercilon (ethinyl oestradiol 0.02mg, desogestrel 0.15mg) tab once daily"
                mylist.Items.Add("Mercilon tab(163)")
            ' The patch (164) and the ring (165) are the only non-oral contraceptive methods in
            ' this run. They are followed by progestin-only tablets, (166) and (167), and
            ' injectables, (168) and (169).
            Case fav.Text = "Evra (ethinyl estradiol, norelgestromin) transdermal patch once weekly for 3 weeks"
                mylist.Items.Add("Evra patch(164)")
            Case fav.Text = "NuvaRing (ethinyl estradiol, etonogestrel) vaginal ring for 3 weeks"
                mylist.Items.Add("NuvaRing v. ring(165)")
            Case fav.Text = "Microlut (levonorgestrel 0.03mg) tab once daily"
                mylist.Items.Add("Microlut tab(166)")
            Case fav.Text = "Ovunhipita (desogestrel 0.075mg) tab once daily"
                mylist.Items.Add("Ovunhipita tab(167)")
            Case fav.Text = "Depo provera (modroxyprogesterone) 150mg vial IM every 3 months"
                mylist.Items.Add("Depo provera vial(168)")
            Case fav.Text = "Mesigyna (Estradiol Smg, norethisterone 50mg) vial IM every month"
                mylist.Items.Add("Mesigyna amp(169)")
            ' The emergency-contraception texts, (170) to (174), specify the tablet count in the
            ' text, for example "2 tab once", but the labels show only the brand and the form.
            Case fav.Text = "Contraplan II (levonorgestrel 0.75mg) 2 tab once"
                mylist.Items.Add("Contraplan II tab(170)")
            Case fav.Text = "Blan B (levonorgestrel 0.75mg) 1 tab once"
                mylist.Items.Add("Blan B tab(171)")
            Case fav.Text = "EllaOne (Ulipristal acetate 30mg) tab once"
                mylist.Items.Add("EllaOne tab(172)")
            Case fav.Text = "NorPregna (Ulipristal acetate 30mg) tab once"
                ' This label shares (172) with the EllaOne label above, so the number alone does
                ' not tell these two apart.
                mylist.Items.Add("NorPregna tab(172)")
            Case fav.Text = "No Gravida (Nonoxynol 100mg) vaginal supp. as needed"
                mylist.Items.Add("No Gravida v. supp(173)")
            Case fav.Text = "Sendocin 9 (Nonoxynol 100mg) vaginal supp. as needed"
                mylist.Items.Add("Sendocin 9 v. supp(174)")
            ' The (175) label is added by this second pass. The first pass tests its own texts
            ' separately, and a text listed in both passes would add one item from each.
            Case fav.Text = "Profen (Ibuprofen) 600 mg tab PO once daily during menses"
                mylist.Items.Add("Profen tab(175)")
            ' These texts differ from the "tab once daily" ones above only by the word "once".
            ' Both sets are matched separately, and the resulting labels differ only in their
            ' number, for example Microcept tab(157) versus (180).
            Case fav.Text = "Microcept (EE 0.03mg, levonorgestrel 0.15mg) tab daily"
                mylist.Items.Add("Microcept tab(180)")
            Case fav.Text = "Nordette (EE 0.03mg, levonorgestrel 0.15mg) tab daily"
                mylist.Items.Add("Nordette tab(181)")
            Case fav.Text = "Cilest (EE 0.035mg, norgestimate 0.25mg) tab daily"
                mylist.Items.Add("Cilest tab(182)")
            Case fav.Text = "Gynera (EE 0.03mg, gestodene 0.075mg) tab daily"
                mylist.Items.Add("Gynera tab(183)")
            Case fav.Text = "Yasmin (EE 0.03mg, drospirenone 3mg) tab daily"
                mylist.Items.Add("Yasmin tab(184)")
            Case fav.Text = "Enpresse (ethinyl estradiol 0.03 mg, levonorgestrel 0.05 mg) tab daily"
                mylist.Items.Add("Enpresse tab(185)")
            ' The goserelin 3.6 mg "every month" text adds (190). The "every 4 weeks" text further
            ' down adds (202) under the same label wording.
            Case fav.Text = "Zoladex (Goserelin) 3.6 mg SC amp every month"
                mylist.Items.Add("Zoladex amp(190)")
            Case fav.Text = "Orilissa (Elagolix) 150 mg tab daily, up to 200 mg twice daily"
                mylist.Items.Add("Orilissa tab(191)")
            ' Ibuprofen every 6 hours, (192) to (194), uses the brand plus "tab". The first pass
            ' uses the brand plus "600mg" for its ibuprofen entries.
            Case fav.Text = "Profen (Ibuprofen) 600 mg tab PO every 6 hours"
                mylist.Items.Add("Profen tab(192)")
            Case fav.Text = "Ibuprofen (Ibuprofen) 600 mg tab PO every 6 hours"
                mylist.Items.Add("Ibuprofen tab(193)")
            Case fav.Text = "Advil (Ibuprofen) 600 mg tab PO every 6 hours"
                mylist.Items.Add("Advil tab(194)")
            Case fav.Text = "Zoladex (Goserelin) 3.6 mg SC amp every 4 weeks"
                mylist.Items.Add("Zoladex amp(202)")
            ' These two texts give (216) and (217). Both describe a 6-month course, but only the
            ' text shows this. The labels keep just the brand and "tab".
            Case fav.Text = "Provera (Medroxyprogesterone) 100mg tab once daily for 6 months"
                mylist.Items.Add("Provera tab(216)")
            Case fav.Text = "Mifeprix (modroxyprogesterone) 200mg tab 1/4 tab daily for 6 months"
                mylist.Items.Add("Mifeprix tab(217)")
            ' Letrozole once daily without a day limit gives (220) and (221). The 5-day cycle text
            ' for the same brands gives (255) further down.
            Case fav.Text = "Letrozole (Letrozole) 2.5 mg tab once daily"
                mylist.Items.Add("Letrozole tab(220)")
            Case fav.Text = "Femara (Letrozole) 2.5 mg tab once daily"
                mylist.Items.Add("Femara tab(221)")
            Case fav.Text = "Steronate (Norethindrone acetate) 5 mg tab PO once/day"
                mylist.Items.Add("Steronate tab(222)")
            Case fav.Text = "Aygestin (Norethindrone acetate) 5 mg tab PO once/day"
                mylist.Items.Add("Aygestin tab(223)")
            Case fav.Text = "Cidolut Nor (Norethindrone acetate) 5 mg tab PO once/day"
                mylist.Items.Add("Cidolut Nor tab(224)")
            ' The calcium and vitamin D entry (225) is a single Case. No other brand of it is
            ' listed.
            Case fav.Text = "Ortho cal (calcium carbonate 1000mg, vitamin D 400IU) tab once daily"
                mylist.Items.Add("Ortho cal tab(225)")
            ' The two conjugated estrogen tablet texts, 0.3 mg (226) and 0.625 mg half tablet
            ' (227), both produce the brand plus "tab". Only the number shows the strength.
            Case fav.Text = "Premarin (Conjugated estrogen) 0.3 mg tab once daily [continuous or cyclic 25/5]"
                mylist.Items.Add("Premarin tab(226)")
            Case fav.Text = "Premarin (Conjugated estrogen) 0.625 mg 1/2 tab once daily [continuous or cyclic 25/5]"
                mylist.Items.Add("Premarin tab(227)")
            ' The micronized progesterone texts (228) and (229) differ slightly in wording around
            ' "cap". A favourite must reproduce its own brand's version exactly.
            Case fav.Text = "Prometrium (micronized progesterone) 100 mg - 2 caps PO once daily at bedtime for the last 14 days of estrogen treatment per cycle"
                mylist.Items.Add("Prometrium cap(228)")
            Case fav.Text = "Progest (micronized progesterone) 100 mg cap - 2 caps PO once daily at bedtime for the last 14 days of estrogen treatment per cycle"
                mylist.Items.Add("Progest cap(229)")
            Case fav.Text = "Estracomb tts (Estraderm 50mg, estragest 25mg) transdermal patch, once weekly"
                mylist.Items.Add("Estracomb tts patch(230)")
            Case fav.Text = "Premarin (Conjugated estrogen) 0.625 mg vaginal cream 0.5 gram twice weekly; 3 weeks and 1 week off"
                mylist.Items.Add("Premarin v. cream(231)")

            ' The three clobetasol texts repeat the long tapering schedule word for word and
            ' differ only in the brand at the start.
            Case fav.Text = "Clobetasol propionate (clobetasol propionate) 0.05% ointment once daily, once-daily for 4 weeks, then alternate days for 4 weeks, and 4 weeks of twice weekly application"
                mylist.Items.Add("Clobetasol ointment(237)")
            Case fav.Text = "Clobitat (clobetasol propionate) 0.05% ointment once daily, once-daily for 4 weeks, then alternate days for 4 weeks, and 4 weeks of twice weekly application"
                mylist.Items.Add("Clobitat ointment(238)")
            Case fav.Text = "Clovacort (clobetasol propionate) 0.05% ointment once daily, once-daily for 4 weeks, then alternate days for 4 weeks, and 4 weeks of twice weekly application"
                ' This label shares (238) with the Clobitat label above.
                mylist.Items.Add("Clovacort ointment(238)")
            Case fav.Text = "Protopic (Tacrolimus) 0.1% ointment once daily, stop after remission"
                mylist.Items.Add("Protopic ointment(239)")
            Case fav.Text = "Tarolimus (Tacrolimus) 0.03% ointment twice daily, stop after remission"
                mylist.Items.Add("Tarolimus ointment(240)")


            ' The bladder entries run from (241) to (246): three tolterodine brands, one
            ' oxybutynin and two mirabegron. Each is its own once-daily Case.
            Case fav.Text = "Incont LA (Tolterodine Tartrate) 4mg tab once daily"
                mylist.Items.Add("Incont LA tab(241)")
            Case fav.Text = "Detrusitol retard (Tolterodine Tartrate) 4mg cap once daily"
                mylist.Items.Add("Detrusitol retard cap(242)")
            Case fav.Text = "Detrol LA (Tolterodine Tartrate) 4mg cap once daily"
                mylist.Items.Add("Detrol LA cap(243)")
            Case fav.Text = "Uripan XR (Oxybutynin) 10mg tab once daily"
                mylist.Items.Add("Uripan XR tab(244)")
            Case fav.Text = "Betmiga (mirabegron) 50 mg tab once daily"
                mylist.Items.Add("Betmiga tab(245)")
            Case fav.Text = "Myrbetriq (mirabegron) 50 mg tab once daily"
                mylist.Items.Add("Myrbetriq tab(246)")


            ' The trimethoprim-sulfamethoxazole labels (247) and (248) end with "tab", while (249)
            ' has no form word, so label formats are not uniform even within one group.
            Case fav.Text = "Septazole forte (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5-7 days"
                mylist.Items.Add("Septazole forte tab(247)")
            Case fav.Text = "Septrin DS (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5-7 days"
                mylist.Items.Add("Septrin DS tab(248)")
            Case fav.Text = "Bactrim DS (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5-7 days"
                mylist.Items.Add("Bactrim DS(249)")
            ' The nitrofurantoin pair (250) and (251) shares the 5 to 7 day wording with the sulfa
            ' group above.
            Case fav.Text = "Macrobid (nitrofurantoin monohydrate/macrocrystals) 100 mg tab twice daily for 5-7 days"
                mylist.Items.Add("Macrobid tab(250)")
            Case fav.Text = "Macrofuran (nitrofurantoin monohydrate/macrocrystals) 100 mg tab twice daily for 5-7 days"
                mylist.Items.Add("Macrofuran tab(251)")
            Case fav.Text = "Ciprobay (ciprofloxacin) 250 mg tab twice daily for 3 days"
                mylist.Items.Add("Ciprobay tab(252)")
            Case fav.Text = "Ciprocin (ciprofloxacin) 250 mg tab twice daily for 3 days"
                mylist.Items.Add("Ciprocin tab(253)")
            ' The cefaclor text says "cap", and the label ends in "tab" with (254).
            Case fav.Text = "Bacticlor (cefaclor) 250 mg cap three times daily for 7 days"
                mylist.Items.Add("Bacticlor tab(254)")


            Case fav.Text = "Clomid (Clomiphene citrate) 50mg tablet once daily for 5 days starting from day 3-5 of the cycle"
                ' Clomid, Clomifert, Letrozole, Femara and the HMG entry below all end in (255),
                ' so the number does not identify the medicine.
                mylist.Items.Add("Clomid tab(255)")
            Case fav.Text = "Clomifert (Clomiphene citrate) 50mg tablet once daily for 5 days starting from day 3-5 of the cycle"
                mylist.Items.Add("Clomifert tab(255)")
            Case fav.Text = "Letrozole (Letrozole) 2.5 mg tab once daily for 5 days starting from day 3-5 of the cycle"
                mylist.Items.Add("Letrozole tab(255)")
            Case fav.Text = "Femara (Letrozole) 2.5 mg tab once daily for 5 days starting from day 3-5 of the cycle"
                mylist.Items.Add("Femara tab(255)")


            Case fav.Text = "Pergonal (HMG [75IU FSH, 75IU LH] amp starting on day 2 of the cycle"
                mylist.Items.Add("HMG amp(255)")
            ' The FSH labels (256) to (258) all end in "amp", even though the texts say syringe,
            ' amp or prefpen. The container in the label does not follow the text.
            Case fav.Text = "Gonal F 75 (75IU FSH) syringe"
                mylist.Items.Add("Gonal F 75 amp(256)")
            Case fav.Text = "Gonal F 150 (150IU FSH) amp"
                mylist.Items.Add("Gonal F 150 amp(257)")
            Case fav.Text = "Gonal F 300 (300IU FSH) prefpen"
                mylist.Items.Add("Gonal F 300 amp(258)")

            Case fav.Text = "Choriomon 5000 [5000IU HCG] vial"
                ' From here a space comes before the parenthesised number, unlike the labels
                ' above. Anything splitting the number off a label must allow for both forms.
                mylist.Items.Add("Choriomon 5000 (259)")
            ' This HCG label is (260), the second entry that has a space before its number.
            Case fav.Text = "Choriofactor 5000 (HMG [5000IU HCG] amp"
                mylist.Items.Add("Choriofactor 5000 (260)")


            ' The metformin titration text is matched as one exact string, including its
            ' semicolons, and adds (261).
            Case fav.Text = "Glucolight XR (Metformin) 500 mg PO once daily with dinner; increae by 500 mg/day every Week; targeting 1500 mg/day"
                mylist.Items.Add("Glucolight XR 500 (261)")


            ' The spironolactone label carries the strength and then (263) after a space.
            Case fav.Text = "Aldactone (Spironolactone) 25 mg 2 tab twice daily"
                mylist.Items.Add("Aldactone 25mg (263)")


            ' The eflornithine cream text includes its percentage in the brand part of the string,
            ' and the label drops it.
            Case fav.Text = "Flornith 13.9% (Eflornithine hcl) cream applied twice daily"
                mylist.Items.Add("Flornith cream (264)")


            ' The orlistat entry (266) is the last label with a parenthesised number.
            Case fav.Text = "Orlistat (Orlistat) 120 mg cap orally 3 times a day with each main meal"
                mylist.Items.Add("Orlistat cap (266)")
            Case fav.Text = "Nolvadex (Tamoxifen) 20 mg tab once daily for 5 days starting from day 3-5 of the cycle"
                ' From here to the end the labels carry no parenthesised number, so anything
                ' reading one from mylist finds none for these entries.
                mylist.Items.Add("Nolvadex tab")


            ' The menotropin texts open with "(" and close with "]". Matching treats these
            ' characters like any others, so the favourite text must contain the same pair.
            Case fav.Text = "IVF-M 75 (75 IU] vial"
                mylist.Items.Add("IVF-M 75 vial")
            Case fav.Text = "IVF-M 150 (150 IU] vial"
                mylist.Items.Add("IVF-M 150 vial")
            Case fav.Text = "Menopure 75 (75 IU] vial"
                mylist.Items.Add("Menopure 75 vial")
            Case fav.Text = "Menogone 75 (75 IU] vial"
                mylist.Items.Add("Menogone 75 vial")
            Case fav.Text = "Merional 75 (75 IU] vial"
                mylist.Items.Add("Merional 75 vial")
            Case fav.Text = "MerioFort 75 (75 IU] vial"
                mylist.Items.Add("MerioFort 75 vial")
            Case fav.Text = "MerioFort 150 (150 IU] vial"
                mylist.Items.Add("MerioFort 150 vial")
            ' The FSH vial labels here keep the strength number as part of the brand, for example
            ' 75 versus 150. This is the only way these labels separate strengths, since they have
            ' no running number.
            Case fav.Text = "Fostimon 75 (75IU FSH) vial"
                mylist.Items.Add("Fostimon 75 vial")
            Case fav.Text = "Fostimon 150 (150IU FSH) vial"
                mylist.Items.Add("Fostimon 150 vial")
            Case fav.Text = "Bravelle 75 (75IU FSH) vial"
                mylist.Items.Add("Bravelle 75 vial")
            Case fav.Text = "Follitrope 75 (75IU FSH) pre-filled syringe"
                mylist.Items.Add("Follitrope 75 syringe")
            Case fav.Text = "Follitrope 150 (150IU FSH) pre-filled syringe"
                mylist.Items.Add("Follitrope 150 syringe")
            Case fav.Text = "Follitrope 225 (225IU FSH) pre-filled syringe"
                mylist.Items.Add("Follitrope 225 syringe")
            Case fav.Text = "Follitrope 300 (300IU FSH) pre-filled syringe"
                mylist.Items.Add("Follitrope 300 syringe")
            ' This pen's label ends with "prefpen". The earlier 300 IU pen, by contrast, is
            ' labelled "amp(258)".
            Case fav.Text = "Gonal F 900 (900IU FSH) prefpen"
                mylist.Items.Add("Gonal F 900 prefpen")
            Case fav.Text = "Puregone 100 (100IU FSH) vial"
                mylist.Items.Add("Puregone 100 vial")
            Case fav.Text = "Gonapure 75 (75IU FSH) vial"
                mylist.Items.Add("Gonapure 75 vial")
            Case fav.Text = "Gonapure 150 (150IU FSH) vial"
                mylist.Items.Add("Gonapure 150 vial")
            Case fav.Text = "Luvaris 75 (75IU LH) vial"
                mylist.Items.Add("Luvaris 75 vial")
            Case fav.Text = "Pergoveris (75IU LH & 150IU FSH) vial"
                mylist.Items.Add("Pergoveris vial")
            ' The three GnRH-analogue syringes and the two antagonists that follow keep the
            ' strength in the label but drop the unit in the syringe labels.
            Case fav.Text = "Decapeptyl 0.1 mg syringe"
                mylist.Items.Add("Decapeptyl 0.1 syringe")
            Case fav.Text = "Decapeptyl 3.75 mg syringe"
                mylist.Items.Add("Decapeptyl 3.75 syringe")
            Case fav.Text = "Triptofem 0.1 mg syringe"
                mylist.Items.Add("Triptofem 0.1 syringe")
            Case fav.Text = "Cetrotide 0.25 mg solvent and powder"
                mylist.Items.Add("Cetrotide 0.25 mg")
            Case fav.Text = "Orgalutran 0.25 mg/0.5 ml syringe"
                mylist.Items.Add("Orgalutran 0.25 mg")
            Case fav.Text = "IVF-C 5000 (HMG [5000IU HCG] vial"
                mylist.Items.Add("IVF-C 5000 vial")
            ' The recombinant HCG label keeps "250 mcg" and the container word, unlike the HCG
            ' labels above, which carry a number.
            Case fav.Text = "Ovitrelle (recombinant HCG) 250 microgram vial"
                mylist.Items.Add("Ovitrelle 250 mcg vial")

            ' The two progesterone entries are told apart by route: the vaginal supplement label
            ' and the IM label each contain the route word.
            Case fav.Text = "Prontogest 400 mg vaginal supp, twice daily"
                mylist.Items.Add("Prontogest 400 vag supp")
            Case fav.Text = "Prontogest 100 mg IM, once daily"
                mylist.Items.Add("Prontogest IM 100")
            Case fav.Text = "Folic acid 400 mcg cap, once daily"
                mylist.Items.Add("Folic acid 400 cap")
            Case fav.Text = "Cycloprognova tab (white tabs only) once daily"
                mylist.Items.Add("Cycloprognova tab (wt)")
            ' This is the last Case. With no Case Else, a fav.Text matched by none of the three
            ' passes leaves mylist unchanged, while PictureBox30 stays enabled from the start of
            ' the handler.
            Case fav.Text = "Estrofem 2 mg tab, once daily"
                mylist.Items.Add("Estrofem tab")
        End Select
    End Sub
End Class
