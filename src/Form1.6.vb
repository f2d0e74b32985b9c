Partial Public Class Form1
    Inherits Form


    ''' <summary>
    ''' Handles a click on PictureBox26 by appending short labels to mylist for the selected
    ''' regimen. Each check compares the whole text of one control with one fixed regimen text and,
    ''' if they are equal, appends one fixed label. A text that matches no check appends nothing,
    ''' and no message is shown.
    ''' </summary>
    Private Sub PictureBox26_Click_1(sender As Object, e As EventArgs) Handles PictureBox26.Click
        ' This runs before any text is checked, so PictureBox30 becomes enabled even when the
        ' click adds nothing to mylist.
        PictureBox30.Enabled = True


        ' Only an empty fav selects this branch. Any other fav text skips International and Local
        ' completely, even a text that equals no entry in the Else part, and then the click may
        ' append nothing at all.
        If fav.Text = "" Then

            ' The checks below are separate If blocks, not an ElseIf chain, so every one of them
            ' runs on each click. International and Local are read independently, so if both hold
            ' a matching text, one click appends two labels. Those labels appear in the order of
            ' these checks, not the order the user picked them. For example, Provera in
            ' International and the once-daily Steronate text in Local append "Provera 10 mg(1)"
            ' and then "Steronate 5mg(2)". Nothing reads mylist before appending, so clicking
            ' again with the same selection appends the same labels again.
            If International.Text = "Provera (MPA) 10 mg PO once daily 7 days" Then

                ' The number in parentheses is what tells regimens of one drug apart in mylist.
                ' Steronate, for example, is appended as (2), (26), (38), (72) and (222) for five
                ' different schedules, and (72) and (222) both read "Steronate tab".
                mylist.Items.Add("Provera 10 mg(1)")

            End If

            ' Each check reads only the control it names. This Steronate text is looked for in
            ' Local only, so the same text held by International appends nothing. Texts must equal
            ' the entry character for character, spacing and punctuation included. Rewording a
            ' text here, or in the list it comes from, without changing the other makes the check
            ' silently stop matching.
            If Local.Text = "Steronate (Norethindrone acetate) 5 mg tab PO once daily for 7 days" Then

                ' Steronate is read only from Local, while the Aygestin check just below reads
                ' International. With both set, one click appends (2) and then (3), in that order.
                mylist.Items.Add("Steronate 5mg(2)")

            End If
            ' This text differs from the Steronate and Cidolut Nor texts only by brand name. Each
            ' is 5 mg once daily for 7 days, which is 7 tablets and 35 mg over the course.
            If International.Text = "Aygestin (Norethindrone acetate) 5 mg tab PO once daily for 7 days" Then

                ' Only the number separates this label from "Aygestin 5mg(27)" and "Aygestin
                ' 5mg(39)". The once/day and before-period Aygestin schedules are appended as
                ' "Aygestin tab(223)" and "Aygestin tab(73)".
                mylist.Items.Add("Aygestin 5mg(3)")

            End If
            ' Local holds one text at a time, and the texts checked against it here all differ
            ' from one another. So at most one of the Steronate and Cidolut Nor labels (2) and (4)
            ' is appended per click.
            If Local.Text = "Cidolut Nor (Norethindrone acetate) 5 mg tab PO once daily for 7 days" Then

                ' The fav branch appends this same label for the same text, so mylist shows the
                ' same entry whichever path chose the regimen.
                mylist.Items.Add("Cidulot nor 5mg(4)")

            End If

            ' Two 200 mg capsules daily is 400 mg a day, 2800 mg over the 7 days. The label's
            ' "200mg" is the capsule strength.
            If International.Text = "Prometrium (Micronized Progesterone) 200 mg cap X 2 oral daily for 7 days" Then

                ' Prometrium also appears as (228), two 100 mg capsules at bedtime for 14 days.
                ' That is 200 mg a day and again 2800 mg in total, yet the two labels read "200mg"
                ' and "cap".
                mylist.Items.Add("Prometrium 200mg(5)")

            End If

            ' Utrogestan is the Local counterpart of the Prometrium text above, with identical
            ' wording after the brand. Because the controls are read independently, one click can
            ' append both (5) and (6).
            If Local.Text = "Utrogestan (Micronized Progesterone) 200 mg cap X 2 oral daily for 7 days" Then

                mylist.Items.Add("Utrogestan 200mg(6)")

            End If

            ' 1.25 mg once daily for 21 days is 26.25 mg over the course.
            If International.Text = "Premarin (Conjugated equine estrogen) tab 1.25mg PO once daily 21 days" Then

                ' Premarin also appears as 0.3 mg (226), half of 0.625 mg (227) and a vaginal
                ' cream (231). Of these labels only (7) carries a strength; the others read
                ' "Premarin tab" or "Premarin v. cream".
                mylist.Items.Add("Premarin 1.25mg(7)")

            End If

            ' 2 mg once daily for 21 days is 42 mg over the course. The 1 mg Estrace text for the
            ' menstrual week appends "Estrace 1mg(60)", so the strength in the label keeps the two
            ' apart.
            If International.Text = "Estrace (Estradiol) 2mg tab PO once daily for 21 days" Then

                mylist.Items.Add("Estrace 2mg(8)")

            End If
            ' The text allows one 2 mg tablet or two 1 mg tablets. Either way the dose is 2 mg a
            ' day, 42 mg over 21 days, and the label shows only "2mg".
            If International.Text = "Ovestin (Estradiol) 2mg tab (or 1mg X 2) PO once daily for 21 days" Then

                mylist.Items.Add("Ovestin 2mg(9)")

            End If
            ' Dostinex is checked against International, while Cabergamoun and Elonda are checked
            ' against Local. All three are 0.5 mg once weekly and differ only in brand and number.
            If International.Text = "Dostinex (Cabergoline) tab 0.5 mg PO once weekly" Then

                ' Dostinex is the only cabergoline text read from International. A cabergoline
                ' regimen picked in Local can therefore only be Cabergamoun or Elonda.
                mylist.Items.Add("Dostinex 0.5mg(10)")

            End If
            ' The Cabergamoun text reads "tab 0.5 mg" while Elonda reads "0.5 mg tab". Because the
            ' comparison is exact, copying one wording onto the other brand would stop it
            ' matching.
            If Local.Text = "Cabergamoun (Cabergoline) tab 0.5 mg PO once weekly" Then

                mylist.Items.Add("Cabergamoun 0.5mg(11)")

            End If
            If Local.Text = "Elonda (Cabergoline) 0.5 mg tab PO once weekly" Then

                mylist.Items.Add("Elonda 0.5mg(12)")

            End If

            ' Parlodel and Lactodel are both read from International and Dopagon from Local, all
            ' 2.5 mg once daily. International can match only one of Parlodel and Lactodel per
            ' click.
            If International.Text = "Parlodel (Bromocriptine) 2.5 mg tab PO once daily" Then

                mylist.Items.Add("Parlodel 2.5mg(13)")

            End If

            If International.Text = "Lactodel (Bromocriptine) 2.5 mg tab PO once daily" Then

                mylist.Items.Add("Lactodel 2.5mg(14)")

            End If

            ' Dopagon is the only bromocriptine text checked against Local, so a Local
            ' bromocriptine choice appends (15) and nothing else.
            If Local.Text = "Dopagon (Bromocriptine) 2.5 mg tab PO once daily" Then

                mylist.Items.Add("Dopagon 2.5mg(15)")

            End If

            ' Norprolac is the only quinagolide text. 75 mcg is 0.075 mg a day, and the label
            ' keeps the microgram unit as written.
            If International.Text = "Norprolac (Quinagolide) 75 mcg tab PO once daily" Then

                mylist.Items.Add("Norprolac 75 mcg(16)")

            End If

            ' Three tablets a day for 7 days is 21 tablets. That is the same count a once-daily
            ' pack would last three weeks, and only the label number separates the two schedules.
            If Local.Text = "Microcept (EE 0.03mg, levonorgestrel 0.15mg) tab 3 times/day for 7 days" Then

                mylist.Items.Add("Microcept tab(17)")

            End If

            ' Nordette, Cilest, Gynera, Yasmin and Enpresse are checked against International and
            ' only Microcept against Local. A Local combined pill on this schedule can therefore
            ' only be Microcept (17).
            If International.Text = "Nordette (EE 0.03mg, levonorgestrel 0.15mg) tab 3 times/day for 7 days" Then

                mylist.Items.Add("Nordette tab(18)")

            End If
            If International.Text = "Cilest (EE 0.035mg, norgestimate 0.25mg) tab 3 times/day for 7 days" Then

                mylist.Items.Add("Cilest tab(19)")

            End If
            If International.Text = "Gynera (EE 0.03mg, gestodene 0.075mg) tab 3 times/day for 7 days" Then

                mylist.Items.Add("Gynera tab(20)")

            End If
            If International.Text = "Yasmin (EE 0.03mg, drospirenone 3mg) tab 3 times/day for 7 days" Then

                mylist.Items.Add("Yasmin tab(21)")

            End If
            ' Enpresse spells out "ethinyl estradiol 0.03 mg" where the other pill texts use "EE".
            ' It matches only its own full wording, never the EE pattern of its neighbours.
            If International.Text = "Enpresse (ethinyl estradiol 0.03 mg, levonorgestrel 0.05 mg) tab 3 times/day for 7 days" Then

                mylist.Items.Add("Enpresse tab(22)")

            End If

            ' Up to three 10 mg tablets a day is at most 30 mg. The text gives no duration, so no
            ' course total follows from it, and the label keeps only the tablet strength.
            If Local.Text = "Primperan (Metoclopramide) 10mg tab up to 3 times/day as needed for nausea" Then

                mylist.Items.Add("Primpran 10mg(23)")

            End If

            ' Motilium and Reglan are both read from International, so at most one of (24) and
            ' (25) is appended per click. Primperan (23) comes from Local and can be added
            ' alongside.
            If International.Text = "Motilium (domperidone) 10mg tab up to 3 times/day as needed for nausea" Then

                mylist.Items.Add("Motilium 10mg(24)")

            End If

            ' Reglan shares the metoclopramide ingredient with Primperan but is a separate entry
            ' read from a different control, with its own label and number.
            If International.Text = "Reglan (Metoclopramide) 10mg tab up to 3 times/day as needed for nausea" Then

                mylist.Items.Add("Reglan 10mg(25)")

            End If
            ' These are the same three norethindrone brands as (2) to (4), with a 1-2/daily
            ' schedule. Only the trailing number, 26 to 28, separates these labels from the
            ' once-daily ones.
            If Local.Text = "Steronate (Norethindrone acetate) 5 mg tab PO 1-2/daily for 7 days" Then

                mylist.Items.Add("Steronate 5mg(26)")

            End If
            ' One to two 5 mg tablets daily for 7 days is 7 to 14 tablets, 35 to 70 mg. The label
            ' shows only the 5 mg tablet strength.
            If International.Text = "Aygestin (Norethindrone acetate) 5 mg tab PO 1-2/daily for 7 days" Then

                mylist.Items.Add("Aygestin 5mg(27)")

            End If
            ' The Cidolut Nor 1-2/daily text is read from Local, like Steronate (26). A single
            ' Local text can therefore match only one of (26) and (28).
            If Local.Text = "Cidolut Nor (Norethindrone acetate) 5 mg tab PO 1-2/daily for 7 days" Then

                mylist.Items.Add("Cidolut Nor 5mg(28)")

            End If
            ' "Till bleeding stops" sets no fixed length, so no course total follows from the
            ' text. Three 500 mg tablets a day is 1.5 g a day.
            If Local.Text = "Kapron (Tranexamic acid) 500 mg tab PO 3 times daily till bleeding stops" Then

                mylist.Items.Add("Kapron 500mg(29)")

            End If
            ' Cyklokapron is the International counterpart of Kapron (Local) with the same
            ' wording. Choosing both in one click appends (29) and (30).
            If International.Text = "Cyklokapron (Tranexamic acid) 500 mg tab PO 3 times daily till bleeding stops" Then

                mylist.Items.Add("Cyklokapron 500mg(30)")

            End If
            ' Zoladex appears with several schedules: 3.6 mg once (31), 10.8 mg every 3 months
            ' (44), 3.6 mg every 3 months (71), every month (190) and every 4 weeks (202). Only
            ' the (31) and (44) labels show the strength; the others read "Zoladex amp".
            If International.Text = "Zoladex (Goserelin) 3.6 mg SC amp once" Then

                ' Three 3.6 mg monthly doses add up to 10.8 mg, the amount of the single
                ' three-monthly (44) amp. The labels "Zoladex 3.6" and "Zoladex 10.8" keep the
                ' strengths apart.
                mylist.Items.Add("Zoladex 3.6(31)")

            End If
            ' This differs from the (26) to (28) texts only by "from day 16 to 25 of the cycle".
            ' Day 16 to 25 inclusive is 10 days, and labels (38) to (40) carry no trace of that
            ' window.
            If Local.Text = "Steronate (Norethindrone acetate) 5 mg tab PO 1-2/daily from day 16 to 25 of the cycle" Then

                mylist.Items.Add("Steronate 5mg(38)")

            End If
            If International.Text = "Aygestin (Norethindrone acetate) 5 mg tab PO 1-2/daily from day 16 to 25 of the cycle" Then

                mylist.Items.Add("Aygestin 5mg(39)")

            End If
            ' Over the 10-day window, one to two 5 mg tablets a day is 50 to 100 mg. This applies
            ' equally to (38), (39) and (40).
            If Local.Text = "Cidolut Nor (Norethindrone acetate) 5 mg tab PO 1-2/daily from day 16 to 25 of the cycle" Then

                mylist.Items.Add("Cidolut Nor 5mg(40)")

            End If
            ' Three 500 mg tablets daily for at most 5 days is at most 15 tablets, 7.5 g in total.
            ' The label matches the "till bleeding stops" label (29) except for its number.
            If Local.Text = "Kapron (Tranexamic acid) 500 mg tab PO 3 times daily during menses (maximum 5 days)" Then

                mylist.Items.Add("Kapron 500mg(41)")

            End If
            ' Cyklokapron here has the same three-times-daily, at most 5-day limit as Kapron (41).
            ' International and Local together can append both (41) and (42) in one click.
            If International.Text = "Cyklokapron (Tranexamic acid) 500 mg tab PO 3 times daily during menses (maximum 5 days)" Then

                mylist.Items.Add("Cyklokapron 500mg(42)")

            End If
            ' 10.8 mg every 3 months gives 43.2 mg over four doses a year. The (71) text has the
            ' same three-month interval at 3.6 mg, and only the label separates them in mylist.
            If International.Text = "Zoladex (Goserelin) 10.8 mg SC amp every 3 months" Then

                mylist.Items.Add("Zoladex 10.8(44)")

            End If
            ' Three months is about 90 days, so about 90 capsules of 200 mg, roughly 18 g in all.
            ' Danazant is read from Local, Danazol and Danol from International.
            If Local.Text = "Danazant (Danazol) 200 mg cap PO once daily for 3 months" Then

                mylist.Items.Add("Danazant 200mg(45)")

            End If
            ' Danazol and Danol are both checked against International, so a single click can
            ' append only one of (46) and (47).
            If International.Text = "Danazol (Danazol) 200 mg cap PO once daily for 3 months" Then

                mylist.Items.Add("Danazol 200mg(46)")

            End If
            If International.Text = "Danol (Danazol) 200 mg cap PO once daily for 3 months" Then

                mylist.Items.Add("Danol 200mg(47)")

            End If
            ' This text begins with a space, so only a Local text holding that leading space
            ' matches and appends (48). The same text without it matches further down and appends
            ' "Profen tab(175)".
            If Local.Text = " Profen (Ibuprofen) 600 mg tab PO once daily during menses" Then

                mylist.Items.Add("Profen 600mg(48)")

            End If
            ' Ibuprofen (49) and Advil (50) differ only by brand. The every-6-hours texts for the
            ' same brands append "tab" labels (193) and (194), without the 600mg strength.
            If International.Text = "Ibuprofen (Ibuprofen) 600 mg tab PO once daily during menses" Then

                mylist.Items.Add("Ibuprofen 600mg(49)")

            End If
            If International.Text = "Advil (Ibuprofen) 600 mg tab PO once daily during menses" Then

                mylist.Items.Add("Advil 600mg(50)")

            End If
            ' Three 500 mg tablets a day is 1.5 g of etamsylate a day. "During menses" gives no
            ' fixed length, so the text yields no course total.
            If Local.Text = "Haemostop (Etamsylate) 500 mg tab PO 3 times daily during menses" Then

                mylist.Items.Add("Haemostop 500mg(51)")

            End If
            ' Dicynone is the International etamsylate text and Haemostop the Local one. The two
            ' checks are independent, so one click can append both (51) and (52).
            If International.Text = "Dicynone (Etamsylate) 500 mg tab PO 3 times daily during menses" Then

                mylist.Items.Add("Dicynone 500mg(52)")

            End If


            ' Labels (53) to (61) are appended only while General_item.Text is exactly "Menstrual
            ' migraines". Because the whole text is compared, "Ibuprofen (Ibuprofen) 600 mg tab PO
            ' once daily" here never matches the "... during menses" text of (49) or the "every 6
            ' hours" text of (193), even though all three begin the same way.
            If General_item.Text = "Menstrual migraines" Then
                ' Inside the migraine gate the Profen text has no leading space and no "during
                ' menses". Only an exact "Profen (Ibuprofen) 600 mg tab PO once daily" in Local
                ' appends (53).
                If Local.Text = "Profen (Ibuprofen) 600 mg tab PO once daily" Then

                    mylist.Items.Add("Profen 600mg(53)")

                End If
                ' Ibuprofen (54) and Advil (55) come from International, so at most one of them is
                ' appended per click. Profen (53) comes from Local and can be appended alongside.
                If International.Text = "Ibuprofen (Ibuprofen) 600 mg tab PO once daily" Then

                    mylist.Items.Add("Ibuprofen 600mg(54)")

                End If

                If International.Text = "Advil (Ibuprofen) 600 mg tab PO once daily" Then

                    mylist.Items.Add("Advil 600mg(55)")

                End If
                ' Two 2.5 mg tablets a day is 5 mg of zolmitriptan a day. The text ties the start
                ' to the expected headache, and the label keeps only the tablet strength.
                If Local.Text = "No-Migrain z (Zolmitriptan) 2.5 mg tab PO twice daily starting 2 days before expected headache" Then

                    mylist.Items.Add("No-Migrain Z 2.5mg(56)")

                End If
                ' Zomig is the International counterpart of No-Migrain z. Both carry the same
                ' "starting 2 days before expected headache" wording, and each needs the migraine
                ' gate above.
                If International.Text = "Zomig (Zolmitriptan) 2.5 mg tab PO twice daily starting 2 days before expected headache" Then

                    mylist.Items.Add("Zomig 2.5mg(57)")

                End If
                ' The Frova text describes a first dose of 4 tablets and then twice daily. The
                ' label keeps only "2.5mg", so the loading step is not visible in mylist.
                If International.Text = "Frova (Frovatriptan) 2.5 mg tab 4 tab then twice daily starting 2 days before expected headache" Then

                    mylist.Items.Add("Frova 2.5mg(58)")

                End If
                ' Magnesium from day 15 of the cycle is appended only under the gate. Chosen under
                ' any other General_item text, this regimen appends nothing.
                If International.Text = "Sandoz magnesium (Magnesium) tab 120mg PO once daily from day 15 of the cycle" Then

                    mylist.Items.Add("Sandoz magnesium 120mg(59)")

                End If

                If International.Text = "Estrace (Estradiol) 1mg tab PO once daily during mesntrual week" Then

                    mylist.Items.Add("Estrace 1mg(60)")

                End If

                ' Ovestin appears as "Ovestin 1mg(61)" here and "Ovestin 2mg(9)" above. The
                ' strength in the label keeps the two apart, as with Estrace.
                If International.Text = "Ovestin (Estradiol) 1mg tab PO once daily during mesntrual week" Then

                    mylist.Items.Add("Ovestin 1mg(61)")

                End If

            End If

            ' Labels here give the tablet strength, not the dose taken. Half of a 50 mg tablet is
            ' 25 mg a day, yet the label reads "50mg".
            If Local.Text = "Deprestat (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle" Then

                mylist.Items.Add("Deprestat 50mg(62)")

            End If

            ' Lustral and Zoloft are checked against International and Deprestat against Local. A
            ' Local sertraline choice can therefore only be Deprestat (62).
            If International.Text = "Lustral (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle" Then

                mylist.Items.Add("Lustral 50mg(63)")

            End If
            If International.Text = "Zoloft (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle" Then

                mylist.Items.Add("Zoloft 50mg(64)")

            End If
            ' Prozac is the only fluoxetine text read from International. Alzac and Philozac below
            ' are both Local, so at most one of those two is appended per click.
            If International.Text = "Prozac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle" Then

                mylist.Items.Add("Prozac 10mg(65)")

            End If
            ' 10 mg once daily from day 14 to the next cycle has no fixed number of days in the
            ' text, so the label shows only the capsule strength.
            If Local.Text = "Alzac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle" Then

                mylist.Items.Add("Alzac 10mg(66)")

            End If
            If Local.Text = "Philozac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle" Then

                mylist.Items.Add("Philozac 10mg(67)")

            End If
            ' 0.25 mg twice daily is 0.5 mg a day. The label keeps only the 0.25 mg tablet
            ' strength.
            If International.Text = "Xanax (Alprazolam) 0.25mg tab PO twice daily" Then

                mylist.Items.Add("Xanax 0.25mg(68)")

            End If

            ' Zolapar is the Local alprazolam text and Xanax the International one. Both are 0.25
            ' mg twice daily and differ only in brand and label number.
            If Local.Text = "Zolapar (Alprazolam) 0.25mg tab PO twice daily" Then

                mylist.Items.Add("Zolapar 0.25mg(69)")

            End If

            ' Yasmin is appended as "Yasmin tab" with (21), (70), (161) or (184). The four
            ' schedules differ in mylist only by that number.
            If International.Text = "Yasmin (EE 0.03mg, drospirenone 3mg) tab once daily with a 4-day bill-free interval monthly" Then

                mylist.Items.Add("Yasmin tab(70)")

            End If
            If International.Text = "Zoladex (Goserelin) 3.6 mg SC amp every 3 months" Then

                mylist.Items.Add("Zoladex amp(71)")

            End If
            ' Three 5 mg tablets a day is 15 mg a day. The text sets a start three days before the
            ' next period but no end, so no total follows.
            If Local.Text = "Steronate (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period" Then

                mylist.Items.Add("Steronate tab(72)")

            End If
            ' Aygestin (73) is read from International, while Steronate (72) and Cidolut Nor (74)
            ' are read from Local. At most one of the two Local labels is appended per click.
            If International.Text = "Aygestin (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period" Then

                mylist.Items.Add("Aygestin tab(73)")

            End If
            If Local.Text = "Cidolut Nor (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period" Then

                mylist.Items.Add("Cidolut Nor tab(74)")

            End If
            ' Two 500 mg tablets daily for 7 days is 14 tablets, 7 g of metronidazole. The label
            ' "Flagyl tab(75)" carries neither the count nor the total.
            If International.Text = "Flagyl (Metronidazole) 500 mg tab PO twice daily for 7 days" Then

                mylist.Items.Add("Flagyl tab(75)")

            End If
            ' 5 g of cream daily for 5 days is 25 g. The 14-day Dalacin text (117) is 70 g, and
            ' the labels differ only by their number.
            If International.Text = "Dalacin (Clindamycin) 2% vaginal cream 5 gms daily for 5 days" Then

                mylist.Items.Add("Dalacin v. cream(76)")

            End If
            ' Vagiclind is the Local clindamycin cream text with the same 5-day wording as
            ' Dalacin. Both can be appended in one click when International and Local each hold
            ' one.
            If Local.Text = "Vagiclind (Clindamycin) 2% vaginal cream 5 gms daily for 5 days" Then

                mylist.Items.Add("Vagiclind v. cream(77)")

            End If
            ' 5 g of 0.75% gel once daily for 5 days is 25 g of gel. Metron is read from Local and
            ' Metronidazole from International.
            If Local.Text = "Metron (Metronidazole) 0.75% vaginal gel 5g once daily for 5 days" Then

                mylist.Items.Add("Metron v. gel(78)")

            End If
            If International.Text = "Metronidazole (Metronidazole) 0.75% vaginal gel 5g once daily for 5 days" Then

                mylist.Items.Add("Metronidazole v. gel(79)")

            End If
            ' Twice weekly for 6 months is about 52 applications, against 5 for the once-daily
            ' 5-day gel above. The labels differ only by 78/79 versus 80/81.
            If Local.Text = "Metron (Metronidazole) 0.75% vaginal gel twice weekly for 6 months" Then

                mylist.Items.Add("Metron v. gel(80)")

            End If
            If International.Text = "Metronidazole (Metronidazole) 0.75% vaginal gel twice weekly for 6 months" Then

                mylist.Items.Add("Metronidazole v. gel(81)")

            End If
            ' Fluconazole 150 mg appears in several schedules. It is given once (102/103), as two
            ' capsules 3 days apart (113/114), once weekly for 6 months (111/112, about 26
            ' capsules) and once monthly for 6 months (82/83, 6 capsules). Each schedule is a
            ' separate exact text.
            If Local.Text = "Amriflucan (Fluconazole) 150mg cap once monthly for 6 months" Then

                ' Amriflucan is the only Local fluconazole brand with the monthly schedule;
                ' Fungican covers the other Local schedules. Six monthly 150 mg capsules is 900 mg
                ' over 6 months.
                mylist.Items.Add("Amriflucan cap(82)")

            End If

            If International.Text = "Diflucan (Fluconazole) 150mg cap once monthly for 6 months" Then

                mylist.Items.Add("Diflucan cap(83)")

            End If
            ' One 600 mg suppository daily for 3 weeks is 21 suppositories, 12.6 g. The 2-week
            ' text (115) is 14 suppositories, 8.4 g.
            If International.Text = "Boricap (Boric acid) 600mg vaginal supp once daily for 3 weeks" Then

                mylist.Items.Add("Boricap v. supp(84)")

            End If
            ' Flugenil is the Local boric acid text with the same dose and length as Boricap. The
            ' two checks read different controls and can both append in one click.
            If Local.Text = "Flugenil (Boric acid) 600mg vaginal ovule once daily for 3 weeks" Then

                mylist.Items.Add("Flugenil v. ovule(85)")

            End If

            ' Flagyl is appended as "Flagyl tab" with (75), (87) or (88). Four 500 mg tablets once
            ' is 2 g in one dose, and 2 tablets daily is 1 g a day, but only the number separates
            ' them in mylist.
            If International.Text = "Flagyl (Metronidazole) 500mg 4 tabs once" Then

                mylist.Items.Add("Flagyl tab(87)")

            End If

            If International.Text = "Flagyl (Metronidazole) 500mg 2 tabs daily for 7 days" Then

                mylist.Items.Add("Flagyl tab(88)")

            End If
            ' Four 500 mg tablets once is a single 2 g dose. Fasigyn and Tindamax are both read
            ' from International, so at most one is appended per click.
            If International.Text = "Fasigyn (Tinidazole) 500mg 4 tabs once" Then

                mylist.Items.Add("Fasigyn tab(89)")

            End If
            If International.Text = "Tindamax (Tinidazole) 500mg 4 tabs once" Then

                mylist.Items.Add("Tindamax tab(90)")

            End If
            ' 500 mg four times a day for 2 weeks is 56 tablets, 28 g in total, against 4 tablets
            ' for the single-dose texts above. Labels (89)/(90) and (91)/(92) differ only by their
            ' number.
            If International.Text = "Fasigyn (Tinidazole) 500mg tab 4 times/day for 2 weeks" Then

                mylist.Items.Add("Fasigyn tab(91)")

            End If
            If International.Text = "Tindamax (Tinidazole) 500mg tab 4 times/day for 2 weeks" Then

                mylist.Items.Add("Tindamax tab(92)")

            End If
            ' 5 g of cream for 7 to 14 days is 35 to 70 g. The fixed 14-day text (104) is 70 g,
            ' and "7-14 days" versus "14 days" is the only difference in wording.
            If International.Text = "Clotrimazole (Clotrimazole) vaginal cream USP 1% 5 g 7-14 days" Then

                mylist.Items.Add("Clotrimazole v. cream(93)")

            End If
            ' One 200 mg tablet for 3 days is 600 mg, the same total as two 100 mg Canesten
            ' tablets a day for 3 days.
            If Local.Text = "Candistan (Clotrimazole) 200mg vaginal tablet for 3 days" Then

                mylist.Items.Add("Candistan v. tab(94)")

            End If

            ' Two 100 mg vaginal tablets a day is 200 mg a day, the same daily amount as the
            ' single 200 mg Candistan tablet above.
            If International.Text = "Canesten (Clotrimazole) 100mg vaginal tablet 2 tab daily for 3 days" Then

                mylist.Items.Add("Canesten v. tab(95)")

            End If
            ' Gynozol is read from Local, Gyno daktarin and Monistat from International. The 7-day
            ' texts (96 to 98) and 14-day texts (105 to 107) differ only in "7" versus "14".
            If Local.Text = "Gynozol (Miconazole) 2% vaginal cream daily for 7 days" Then

                mylist.Items.Add("Gynozol v. cream(96)")

            End If
            If International.Text = "Gyno daktarin (Miconazole) 2% vaginal cream daily for 7 days" Then

                mylist.Items.Add("Gyno daktarin v. cream(97)")

            End If
            If International.Text = "Monistat (Miconazole) 2% vaginal cream daily for 7 days" Then

                mylist.Items.Add("Monistat v. cream(98)")

            End If
            ' One 200 mg suppository a day for 3 days is 600 mg of miconazole. Monicure is read
            ' from Local and Miconazole nitrate from International.
            If Local.Text = "Monicure (Miconazole) 200mg vaginal suppository daily for 3 days" Then

                mylist.Items.Add("Monicure v. supp(99)")

            End If
            If International.Text = "Miconazole nitrate (Miconazole) 200mg vaginal suppository daily for 3 days" Then

                mylist.Items.Add("Miconazole nitrate v. supp(100)")

            End If
            ' The "1" in "Monistat 1" is part of both the text and the label. It keeps this
            ' tioconazole entry apart from the Monistat miconazole creams (98) and (107).
            If International.Text = "Monistat 1 (Tioconazole) 6.5% vaginal ointment once" Then

                mylist.Items.Add("Monistat 1 v. ointment(101)")

            End If
            ' A single 150 mg capsule. Fungican is read from Local and Diflucan from
            ' International, so one click can append both (102) and (103).
            If Local.Text = "Fungican (Fluconazole) 150mg cap once" Then

                mylist.Items.Add("Fungican cap(102)")

            End If
            If International.Text = "Diflucan (Fluconazole) 150mg cap once" Then

                mylist.Items.Add("Diflucan cap(103)")

            End If
            ' This 14-day clotrimazole text is a separate string from the "7-14 days" text (93). A
            ' regimen holding one never matches the other.
            If International.Text = "Clotrimazole (Clotrimazole) vaginal cream USP 1% 5 g 14 days" Then

                mylist.Items.Add("Clotrimazole v. cream(104)")

            End If
            ' Daily cream for 14 days is twice the 7-day course above. Gynozol (105) is the Local
            ' text, while (106) and (107) are International.
            If Local.Text = "Gynozol (Miconazole) 2% vaginal cream daily for 14 days" Then

                mylist.Items.Add("Gynozol v. cream(105)")

            End If
            If International.Text = "Gyno daktarin (Miconazole) 2% vaginal cream daily for 14 days" Then

                mylist.Items.Add("Gyno daktarin v. cream(106)")

            End If
            If International.Text = "Monistat (Miconazole) 2% vaginal cream daily for 14 days" Then

                mylist.Items.Add("Monistat v. cream(107)")

            End If

            ' Once weekly for 6 months is about 26 capsules, 3.9 g of fluconazole. The label
            ' "Fungican cap(111)" carries neither figure.
            If Local.Text = "Fungican (Fluconazole) 150mg cap once weekly for 6 months" Then

                mylist.Items.Add("Fungican cap(111)")

            End If

            If International.Text = "Diflucan (Fluconazole) 150mg cap once weekly for 6 months" Then

                mylist.Items.Add("Diflucan cap(112)")

            End If

            ' Two 150 mg capsules 3 days apart is 300 mg in total. The labels (113) and (114)
            ' differ from the single-dose (102) and (103) only by number.
            If Local.Text = "Fungican (Fluconazole) 150mg cap 2 capsules 3 days apart" Then

                mylist.Items.Add("Fungican cap(113)")

            End If

            If International.Text = "Diflucan (Fluconazole) 150mg cap 2 capsules 3 days apart" Then

                mylist.Items.Add("Diflucan cap(114)")

            End If

            If International.Text = "Boricap (Boric acid) 600mg vaginal supp once daily for 2 weeks" Then

                mylist.Items.Add("Boricap v. supp(115)")

            End If
            If Local.Text = "Flugenil (Boric acid) 600mg vaginal ovule once daily for 2 weeks" Then

                mylist.Items.Add("Flugenil v. supp(116)")

            End If

            ' 5 g daily for 14 days is 70 g of cream, against 25 g for the 5-day Dalacin text
            ' (76).
            If International.Text = "Dalacin (Clindamycin) 2% vaginal cream 5 gms daily for 14 days" Then

                mylist.Items.Add("Dalacin v. cream(117)")

            End If
            If Local.Text = "Vagiclind (Clindamycin) 2% vaginal cream 5 gms daily for 14 days" Then

                mylist.Items.Add("Vagiclind v. cream(118)")

            End If

            ' One 1 g tablet twice daily for 5 to 10 days is 10 to 20 tablets. The label does not
            ' carry the range.
            If International.Text = "Augmentin (Amoxicillin/Clavulanic acid) 1gm tab twice daily for 5-10 days" Then

                mylist.Items.Add("Augmentin tab(119)")

            End If
            ' 400 mg three times daily is 1.2 g a day. For 7 to 10 days that is 21 to 30 tablets,
            ' 8.4 to 12 g.
            If International.Text = "Zovirax (Acyclovir) tab 400mg 3 times daily for 7-10 days" Then

                mylist.Items.Add("Zovirax tab(120)")

            End If
            ' One 1 g caplet twice daily for 7 to 10 days is 14 to 20 caplets. The once-daily
            ' 5-day text (123) is 5 caplets.
            If International.Text = "Valysernex (Valacylcovir) 1g caplet twice daily for 7-10 days" Then

                mylist.Items.Add("Valysernex caplet(121)")

            End If
            ' Three 400 mg tablets daily for 5 days is 15 tablets, 6 g. Zovirax is appended as
            ' "Zovirax tab" with (120), (122) or (124), told apart only by the number.
            If International.Text = "Zovirax (Acyclovir) tab 400mg 3 times daily for 5 days" Then

                mylist.Items.Add("Zovirax tab(122)")

            End If

            If International.Text = "Valysernex (Valacylcovir) 1g caplet once daily for 5 days" Then

                mylist.Items.Add("Valysernex caplet(123)")

            End If
            ' 400 mg twice daily is 800 mg a day. With no duration in the text, this schedule
            ' gives no course total.
            If International.Text = "Zovirax (Acyclovir) tab 400mg twice daily" Then

                mylist.Items.Add("Zovirax tab(124)")

            End If
            ' A single IM dose. Depo Pen is read from Local and Benzathine penicillin from
            ' International, both with the same "1.2 mIU vial IM once" wording.
            If Local.Text = "Depo Pen (Benzathine penicillin G) 1.2 mIU vial IM once" Then

                mylist.Items.Add("Depo Pen amp(125)")

            End If

            If International.Text = "Benzathine penicillin (Benzathine penicillin G) 1.2 mIU vial IM once" Then

                mylist.Items.Add("Benzathine penicillin amp(126)")

            End If

            ' One 100 mg capsule twice daily for 14 days is 28 capsules, 2.8 g. The 21-day text
            ' (137) is 42 capsules, 4.2 g.
            If Local.Text = "Farcodoxin (Doxycyxline) 100mg cap twice daily for 14 days" Then

                mylist.Items.Add("Farcodoxin cap(127)")

            End If
            If International.Text = "Vibramycin (Doxycyxline) 100mg cap twice daily for 14 days" Then

                mylist.Items.Add("Vibramycin cap(128)")

            End If
            ' Two 500 mg tablets is 1 g per dose. The once (129/130), weekly for 3 weeks (135/136)
            ' and weekly for 2 weeks (155/156) texts all append "Xithron tab" or "Zithromax tab",
            ' told apart only by the number.
            If Local.Text = "Xithron (Azithromycin) 500mg 2 tablets once" Then

                mylist.Items.Add("Xithron tab(129)")

            End If
            If International.Text = "Zithromax (Azithromycin) 500mg 2 tablets once" Then

                mylist.Items.Add("Zithromax tab(130)")

            End If
            ' Two 500 mg tablets a day for 3 days is 6 tablets, 3 g. Cipro is checked against
            ' Local here, while the 750 mg and 250 mg Local texts use Ciprocin.
            If Local.Text = "Cipro (Ciprofloxacin) 500mg tab twice daily for 3 days" Then

                mylist.Items.Add("Cipro tab(131)")

            End If
            If International.Text = "Ciprobay (Ciprofloxacin) 500mg tab twice daily for 3 days" Then

                mylist.Items.Add("Ciprobay tab(132)")

            End If
            ' Three 500 mg tablets a day for 7 days is 21 tablets, 10.5 g of erythromycin.
            If Local.Text = "Erythrin (erythromycin) 500mg tab 3 times daily for 7 days" Then

                mylist.Items.Add("Erytrin tab(133)")

            End If
            If International.Text = "Erythrocin (erythromycin) 500mg tab 3 times daily for 7 days" Then

                mylist.Items.Add("Erythrocin tab(134)")

            End If
            ' Two 500 mg tablets weekly for 3 weeks is 6 tablets, 3 g. The 2-week text (155) is 4
            ' tablets, 2 g.
            If Local.Text = "Xithron (Azithromycin) 500mg 2 tablets every week for 3 weeks" Then

                mylist.Items.Add("Xithron tab(135)")

            End If
            If International.Text = "Zithromax (Azithromycin) 500mg 2 tablets every week for 3 weeks" Then

                mylist.Items.Add("Zithromax tab(136)")

            End If
            ' Twice daily for 21 days is 42 capsules. This text differs from the 14-day (127) text
            ' only in "21" versus "14".
            If Local.Text = "Farcodoxin (Doxycyxline) 100mg cap twice daily for 21 days" Then

                mylist.Items.Add("Farcodoxin cab(137)")

            End If
            If International.Text = "Vibramycin (Doxycyxline) 100mg cap twice daily for 21 days" Then

                mylist.Items.Add("Vibramycin cab(138)")

            End If
            ' 750 mg twice daily for 21 days is 42 tablets, 31.5 g. Ciprocin is read from Local
            ' and Ciprobay from International.
            If Local.Text = "Ciprocin (Ciprofloxacin) 750mg tab twice daily for 21 days" Then

                mylist.Items.Add("Ciprocin tab(139)")

            End If
            If International.Text = "Ciprobay (Ciprofloxacin) 750mg tab twice daily for 21 days" Then

                mylist.Items.Add("Ciprobay tab(140)")

            End If
            ' Four 500 mg tablets a day for 21 days is 84 tablets, 42 g, against 21 tablets for
            ' the 7-day text (133).
            If Local.Text = "Erythrin (erythromycin) 500mg tab 4 times daily for 21 days" Then

                mylist.Items.Add("Erythrin tab(141)")

            End If
            If International.Text = "Erythrocin (erythromycin) 500mg tab 4 times daily for 21 days" Then

                mylist.Items.Add("Erythrocin tab(142)")

            End If
            ' Three times a week for 16 weeks is 48 applications.
            If International.Text = "Aldara (Imiquimod) cream 5% 3 times/week for 16 weeks at bedtime - wash after 6-10 hrs" Then

                mylist.Items.Add("Aldara cream(147)")

            End If
            ' Twice daily for 3 days each week, for 4 weeks, is 24 applications.
            If International.Text = "Podophyllin resin (Podophyllin) paint twice daily for 3 days - Repeat each week for 4 weeks" Then

                mylist.Items.Add("Podophyllin resin paint(148)")

            End If
            ' Three times daily for up to 16 weeks (112 days) is at most 336 applications. The
            ' label keeps neither figure.
            If International.Text = "Veregen (Sinecatechins) 15% ointment 3 times daily up to 16 weeks" Then

                mylist.Items.Add("Veregen ointment(149)")

            End If
            ' "Repeated weekly as indicated" sets no count, and the label keeps only the 80%
            ' strength.
            If International.Text = "TCA (trichloracetic acid) 80%, repeated weekly as indicated" Then

                mylist.Items.Add("TCA 80%(150)")

            End If
            ' A single 250 mg IM dose. The labels put "IM" in place of the strength, with
            ' Ceftriaxone from International and Cefaxone from Local.
            If International.Text = "Ceftriaxone (Ceftriaxone) 250mg IM once" Then

                mylist.Items.Add("Ceftriaxone IM(151)")

            End If
            If Local.Text = "Cefaxone (Ceftriaxone) 250mg IM once" Then

                mylist.Items.Add("Cefaxone IM(152)")

            End If

            If Local.Text = "Xithron (Azithromycin) 500mg 2 tablets every week for 2 weeks" Then

                mylist.Items.Add("Xithron tab(155)")

            End If
            If International.Text = "Zithromax (Azithromycin) 500mg 2 tablets every week for 2 weeks" Then

                mylist.Items.Add("Zithromax tab(156)")

            End If


            ' Combined pill texts come in three schedules that differ by a few words: "tab 3
            ' times/day for 7 days" (17 to 22), "tab once daily" (157 to 163) and "tab daily" (180
            ' to 185). The exact comparison keeps them apart, so moving one word changes which
            ' label is appended.
            If Local.Text = "Microcept (EE 0.03mg, levonorgestrel 0.15mg) tab once daily" Then

                mylist.Items.Add("Microcept tab(157)")

            End If

            If International.Text = "Nordette (EE 0.03mg, levonorgestrel 0.15mg) tab once daily" Then

                mylist.Items.Add("Nordette tab(158)")

            End If
            If International.Text = "Cilest (EE 0.035mg, norgestimate 0.25mg) tab once daily" Then

                mylist.Items.Add("Cilest tab(159)")

            End If
            If International.Text = "Gynera (EE 0.03mg, gestodene 0.075mg) tab once daily" Then

                mylist.Items.Add("Gynera tab(160)")

            End If
            If International.Text = "Yasmin (EE 0.03mg, drospirenone 3mg) tab once daily" Then

                mylist.Items.Add("Yasmin tab(161)")

            End If
            If International.Text = "Enpresse (ethinyl estradiol 0.03 mg, levonorgestrel 0.05 mg) tab once daily" Then

                mylist.Items.Add("Enpresse tab(162)")

            End If
            If International.Text = "Mercilon (ethinyl oestradiol 0.02mg, desogestrel 0.15mg) tab once daily" Then

                mylist.Items.Add("Mercilon tab(163)")

            End If
            ' Once weekly for 3 weeks is 3 patches per cycle.
            If International.Text = "Evra (ethinyl estradiol, norelgestromin) transdermal patch once weekly for 3 weeks" Then

                mylist.Items.Add("Evra patch(164)")

            End If
            ' A single ring kept for 3 weeks. The label "NuvaRing v. ring" carries no duration.
            If International.Text = "NuvaRing (ethinyl estradiol, etonogestrel) vaginal ring for 3 weeks" Then

                mylist.Items.Add("NuvaRing v. ring(165)")

            End If
            ' Microlut and Ovunhipita are single-hormone texts, both read from International and
            ' appended as "tab" labels.
            If International.Text = "Microlut (levonorgestrel 0.03mg) tab once daily" Then

                mylist.Items.Add("Microlut tab(166)")

            End If
            If International.Text = "Ovunhipita (desogestrel 0.075mg) tab once daily" Then

                mylist.Items.Add("Ovunhipita tab(167)")

            End If
            ' Every 3 months is 4 vials of 150 mg a year.
            If International.Text = "Depo provera (modroxyprogesterone) 150mg vial IM every 3 months" Then

                mylist.Items.Add("Depo provera vial(168)")

            End If

            If International.Text = "Mesigyna (Estradiol Smg, norethisterone 50mg) vial IM every month" Then

                mylist.Items.Add("Mesigyna amp(169)")

            End If

            ' Two 0.75 mg tablets once is 1.5 mg in one dose. The Blan B text below is one tablet,
            ' 0.75 mg.
            If Local.Text = "Contraplan II (levonorgestrel 0.75mg) 2 tab once" Then

                mylist.Items.Add("Contraplan II tab(170)")

            End If
            If International.Text = "Blan B (levonorgestrel 0.75mg) 1 tab once" Then

                mylist.Items.Add("Blan B tab(171)")

            End If
            ' In this branch only NorPregna is looked for as the ulipristal text. The fav branch
            ' also looks for EllaOne with the same (172) number.
            If International.Text = "NorPregna (Ulipristal acetate 30mg) tab once" Then

                mylist.Items.Add("NorPregna tab(172)")

            End If
            ' No Gravida is read from Local and Sendocin 9 from International, both "as needed",
            ' so no count follows from the text.
            If Local.Text = "No Gravida (Nonoxynol 100mg) vaginal supp. as needed" Then

                mylist.Items.Add("No Gravida v. supp(173)")

            End If
            If International.Text = "Sendocin 9 (Nonoxynol 100mg) vaginal supp. as needed" Then

                mylist.Items.Add("Sendocin 9 v. supp(174)")

            End If
            ' This text has no leading space, unlike the (48) check above. A Local text with the
            ' space appends "Profen 600mg(48)", and one without it appends "Profen tab(175)".
            If Local.Text = "Profen (Ibuprofen) 600 mg tab PO once daily during menses" Then

                mylist.Items.Add("Profen tab(175)")

            End If


            ' The "tab daily" texts (180 to 185) cover the same six brands as (17) to (22).
            ' Mercilon appears only with "tab once daily" (163).
            If Local.Text = "Microcept (EE 0.03mg, levonorgestrel 0.15mg) tab daily" Then

                mylist.Items.Add("Microcept tab(180)")

            End If
            If International.Text = "Nordette (EE 0.03mg, levonorgestrel 0.15mg) tab daily" Then

                mylist.Items.Add("Nordette tab(181)")

            End If
            If International.Text = "Cilest (EE 0.035mg, norgestimate 0.25mg) tab daily" Then

                mylist.Items.Add("Cilest tab(182)")

            End If
            If International.Text = "Gynera (EE 0.03mg, gestodene 0.075mg) tab daily" Then

                mylist.Items.Add("Gynera tab(183)")

            End If
            If International.Text = "Yasmin (EE 0.03mg, drospirenone 3mg) tab daily" Then

                mylist.Items.Add("Yasmin tab(184)")

            End If
            If International.Text = "Enpresse (ethinyl estradiol 0.03 mg, levonorgestrel 0.05 mg) tab daily" Then

                mylist.Items.Add("Enpresse tab(185)")

            End If
            ' Every month is 12 amps a year, while every 4 weeks (202) is 52 / 4 = 13. The two
            ' texts append "Zoladex amp" with only the number differing.
            If International.Text = "Zoladex (Goserelin) 3.6 mg SC amp every month" Then

                mylist.Items.Add("Zoladex amp(190)")

            End If
            ' 150 mg daily up to 200 mg twice daily is a range of 150 to 400 mg a day. The label
            ' keeps neither end.
            If International.Text = "Orilissa (Elagolix) 150 mg tab daily, up to 200 mg twice daily" Then

                mylist.Items.Add("Orilissa tab(191)")

            End If
            ' Every 6 hours is four doses a day, 2400 mg of ibuprofen. The label "Profen tab(192)"
            ' carries neither the strength nor the interval.
            If Local.Text = "Profen (Ibuprofen) 600 mg tab PO every 6 hours" Then

                mylist.Items.Add("Profen tab(192)")

            End If

            ' Ibuprofen and Advil are both read from International, so at most one of (193) and
            ' (194) is appended per click. Profen (192) comes from Local.
            If International.Text = "Ibuprofen (Ibuprofen) 600 mg tab PO every 6 hours" Then

                mylist.Items.Add("Ibuprofen tab(193)")

            End If

            If International.Text = "Advil (Ibuprofen) 600 mg tab PO every 6 hours" Then

                mylist.Items.Add("Advil tab(194)")

            End If

            If International.Text = "Zoladex (Goserelin) 3.6 mg SC amp every 4 weeks" Then

                mylist.Items.Add("Zoladex amp(202)")

            End If


            ' Provera here is 100 mg once daily for 6 months, about 180 tablets and 18 g. The
            ' label "Provera tab(216)" has no strength, unlike "Provera 10 mg(1)".
            If International.Text = "Provera (Medroxyprogesterone) 100mg tab once daily for 6 months" Then

                mylist.Items.Add("Provera tab(216)")

            End If

            ' A quarter of a 200 mg tablet is 50 mg a day, and the label keeps neither figure.
            If International.Text = "Mifeprix (modroxyprogesterone) 200mg tab 1/4 tab daily for 6 months" Then

                mylist.Items.Add("Mifeprix tab(217)")

            End If

            ' "Letrozole (Letrozole) 2.5 mg tab once daily" matches only this exact text. The
            ' longer "... for 5 days starting from day 3-5 of the cycle" text further down is a
            ' different string and appends a different label.
            If Local.Text = "Letrozole (Letrozole) 2.5 mg tab once daily" Then

                mylist.Items.Add("Letrozole tab(220)")

            End If
            ' Femara is the International letrozole text and Letrozole the Local one, both 2.5 mg
            ' once daily with no duration.
            If International.Text = "Femara (Letrozole) 2.5 mg tab once daily" Then

                mylist.Items.Add("Femara tab(221)")

            End If

            ' "once/day" with no duration is a separate string from "once daily for 7 days" (2).
            ' So this text appends "Steronate tab(222)", never "Steronate 5mg(2)".
            If Local.Text = "Steronate (Norethindrone acetate) 5 mg tab PO once/day" Then

                mylist.Items.Add("Steronate tab(222)")

            End If
            If International.Text = "Aygestin (Norethindrone acetate) 5 mg tab PO once/day" Then

                mylist.Items.Add("Aygestin tab(223)")

            End If
            If Local.Text = "Cidolut Nor (Norethindrone acetate) 5 mg tab PO once/day" Then

                mylist.Items.Add("Cidolut Nor tab(224)")

            End If
            ' Ortho cal is read from Local only. A calcium regimen picked in International appends
            ' nothing here.
            If Local.Text = "Ortho cal (calcium carbonate 1000mg, vitamin D 400IU) tab once daily" Then

                mylist.Items.Add("Ortho cal tab(225)")

            End If
            If International.Text = "Premarin (Conjugated estrogen) 0.3 mg tab once daily [continuous or cyclic 25/5]" Then

                mylist.Items.Add("Premarin tab(226)")

            End If
            ' Half of a 0.625 mg tablet is about 0.31 mg a day, close to the 0.3 mg of the text
            ' above. Both append "Premarin tab", so 226 or 227 is the only difference in mylist.
            If International.Text = "Premarin (Conjugated estrogen) 0.625 mg 1/2 tab once daily [continuous or cyclic 25/5]" Then

                mylist.Items.Add("Premarin tab(227)")

            End If
            ' Prometrium (228) and Progest (229) are both International texts of the same regimen,
            ' 200 mg a day for 14 days, 2800 mg per cycle.
            If International.Text = "Prometrium (micronized progesterone) 100 mg - 2 caps PO once daily at bedtime for the last 14 days of estrogen treatment per cycle" Then

                mylist.Items.Add("Prometrium cap(228)")

            End If

            ' The Progest text places "cap" after "100 mg" while the Prometrium text has "100 mg -
            ' 2 caps". Each matches only its own wording.
            If International.Text = "Progest (micronized progesterone) 100 mg cap - 2 caps PO once daily at bedtime for the last 14 days of estrogen treatment per cycle" Then

                mylist.Items.Add("Progest cap(229)")

            End If

            ' One patch a week. The label carries neither the 50 or 25 figures from the text.
            If International.Text = "Estracomb tts (Estraderm 50mg, estragest 25mg) transdermal patch, once weekly" Then

                mylist.Items.Add("Estracomb tts patch(230)")

            End If

            ' 0.5 g twice weekly for 3 weeks is 3 g of cream per cycle, followed by the week off.
            If International.Text = "Premarin (Conjugated estrogen) 0.625 mg vaginal cream 0.5 gram twice weekly; 3 weeks and 1 week off" Then

                mylist.Items.Add("Premarin v. cream(231)")

            End If

            ' Three four-week phases make 12 weeks: daily, then alternate days, then twice weekly.
            ' That is about 28 + 14 + 8 = 50 applications.
            If International.Text = "Clobetasol propionate (clobetasol propionate) 0.05% ointment once daily, once-daily for 4 weeks, then alternate days for 4 weeks, and 4 weeks of twice weekly application" Then

                mylist.Items.Add("Clobetasol ointment(237)")

            End If

            ' Clobitat and Clovacort are both read from Local, and both append a label ending in
            ' (238). In mylist only the brand in the label tells them apart.
            If Local.Text = "Clobitat (clobetasol propionate) 0.05% ointment once daily, once-daily for 4 weeks, then alternate days for 4 weeks, and 4 weeks of twice weekly application" Then

                mylist.Items.Add("Clobitat ointment(238)")

            End If

            If Local.Text = "Clovacort (clobetasol propionate) 0.05% ointment once daily, once-daily for 4 weeks, then alternate days for 4 weeks, and 4 weeks of twice weekly application" Then

                mylist.Items.Add("Clovacort ointment(238)")

            End If

            ' Protopic is 0.1% once daily and Tarolimus 0.03% twice daily. Both append "ointment"
            ' labels with no strength or frequency.
            If International.Text = "Protopic (Tacrolimus) 0.1% ointment once daily, stop after remission" Then

                mylist.Items.Add("Protopic ointment(239)")

            End If

            If Local.Text = "Tarolimus (Tacrolimus) 0.03% ointment twice daily, stop after remission" Then

                mylist.Items.Add("Tarolimus ointment(240)")

            End If

            ' Incont LA is the Local tolterodine text, appended as a "tab". The two International
            ' texts below append "cap" labels.
            If Local.Text = "Incont LA (Tolterodine Tartrate) 4mg tab once daily" Then

                mylist.Items.Add("Incont LA tab(241)")

            End If

            If International.Text = "Detrusitol retard (Tolterodine Tartrate) 4mg cap once daily" Then

                mylist.Items.Add("Detrusitol retard cap(242)")

            End If

            If International.Text = "Detrol LA (Tolterodine Tartrate) 4mg cap once daily" Then

                mylist.Items.Add("Detrol LA cap(243)")

            End If

            ' Uripan XR is the only oxybutynin text and is read from Local.
            If Local.Text = "Uripan XR (Oxybutynin) 10mg tab once daily" Then

                mylist.Items.Add("Uripan XR tab(244)")

            End If


            ' Betmiga and Myrbetriq are both International mirabegron texts with identical wording
            ' after the brand, so at most one is appended per click.
            If International.Text = "Betmiga (mirabegron) 50 mg tab once daily" Then

                mylist.Items.Add("Betmiga tab(245)")

            End If

            If International.Text = "Myrbetriq (mirabegron) 50 mg tab once daily" Then

                mylist.Items.Add("Myrbetriq tab(246)")

            End If

            ' One tablet twice daily for 5 to 7 days is 10 to 14 tablets, 1.6 g of
            ' sulphamethoxazole a day.
            If Local.Text = "Septazole forte (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5-7 days" Then

                mylist.Items.Add("Septazole forte tab(247)")

            End If
            If International.Text = "Septrin DS (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5-7 days" Then

                mylist.Items.Add("Septrin DS tab(248)")

            End If
            If International.Text = "Bactrim DS (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5-7 days" Then

                mylist.Items.Add("Bactrim DS(249)")

            End If

            ' One 100 mg tablet twice daily for 5 to 7 days is 10 to 14 tablets, 1 to 1.4 g.
            ' Macrobid is read from Local and Macrofuran from International.
            If Local.Text = "Macrobid (nitrofurantoin monohydrate/macrocrystals) 100 mg tab twice daily for 5-7 days" Then

                mylist.Items.Add("Macrobid tab(250)")

            End If
            If International.Text = "Macrofuran (nitrofurantoin monohydrate/macrocrystals) 100 mg tab twice daily for 5-7 days" Then

                mylist.Items.Add("Macrofuran tab(251)")

            End If
            ' 250 mg twice daily for 3 days is 6 tablets, 1.5 g. Apart from the number, only the
            ' tablet strength in the text separates this from the 500 mg (132) entry.
            If International.Text = "Ciprobay (ciprofloxacin) 250 mg tab twice daily for 3 days" Then

                mylist.Items.Add("Ciprobay tab(252)")

            End If
            If Local.Text = "Ciprocin (ciprofloxacin) 250 mg tab twice daily for 3 days" Then

                mylist.Items.Add("Ciprocin tab(253)")

            End If
            ' Three 250 mg capsules a day for 7 days is 21 capsules, 5.25 g of cefaclor.
            If Local.Text = "Bacticlor (cefaclor) 250 mg cap three times daily for 7 days" Then

                mylist.Items.Add("Bacticlor tab(254)")

            End If
            ' Five different texts (Clomid, Clomifert, Letrozole, Femara and the HMG amp) all
            ' append labels ending in (255). In mylist only the name part tells them apart.
            If International.Text = "Clomid (Clomiphene citrate) 50mg tablet once daily for 5 days starting from day 3-5 of the cycle" Then

                mylist.Items.Add("Clomid tab(255)")

            End If
            If Local.Text = "Clomifert (Clomiphene citrate) 50mg tablet once daily for 5 days starting from day 3-5 of the cycle" Then

                mylist.Items.Add("Clomifert tab(255)")

            End If
            ' Five 2.5 mg tablets is 12.5 mg. Starting on day 3 to 5, the last dose falls on day 7
            ' to 9 of the cycle.
            If Local.Text = "Letrozole (Letrozole) 2.5 mg tab once daily for 5 days starting from day 3-5 of the cycle" Then


                mylist.Items.Add("Letrozole tab(255)")

            End If
            If International.Text = "Femara (Letrozole) 2.5 mg tab once daily for 5 days starting from day 3-5 of the cycle" Then

                mylist.Items.Add("Femara tab(255)")

            End If

            ' The label drops the brand and uses "HMG", which appears inside the text, so the
            ' entry reads "HMG amp(255)".
            If International.Text = "Pergonal (HMG [75IU FSH, 75IU LH] amp starting on day 2 of the cycle" Then


                mylist.Items.Add("HMG amp(255)")

            End If
            ' From here the IU or mg figure from the brand name is copied into the label, so the
            ' strength stays visible in mylist, unlike most earlier labels.
            If International.Text = "Gonal F 75 (75IU FSH) syringe" Then


                mylist.Items.Add("Gonal F 75 amp(256)")

            End If
            ' Gonal F 75, 150 and 300 are appended with numbers (256) to (258). Gonal F 900
            ' further down is appended without a number.
            If International.Text = "Gonal F 150 (150IU FSH) amp" Then


                mylist.Items.Add("Gonal F 150 amp(257)")

            End If
            If International.Text = "Gonal F 300 (300IU FSH) prefpen" Then


                mylist.Items.Add("Gonal F 300 amp(258)")

            End If
            ' Labels from (259) on put a space before the parenthesised number, for example
            ' "Choriomon 5000 (259)" against "Gonal F 300 amp(258)".
            If International.Text = "Choriomon 5000 [5000IU HCG] vial" Then


                mylist.Items.Add("Choriomon 5000 (259)")

            End If
            If International.Text = "Choriofactor 5000 (HMG [5000IU HCG] amp" Then


                mylist.Items.Add("Choriofactor 5000 (260)")

            End If
            ' The label keeps only the 500 mg starting dose. The stepped plan in the text, 500,
            ' then 1000, then 1500 mg a day after two weekly increases, is not carried into
            ' mylist.
            If Local.Text = "Glucolight XR (Metformin) 500 mg PO once daily with dinner; increae by 500 mg/day every Week; targeting 1500 mg/day" Then


                mylist.Items.Add("Glucolight XR 500 (261)")

            End If
            ' Two 25 mg tablets twice daily is 100 mg a day, yet the label reads "25mg", which is
            ' the tablet strength.
            If International.Text = "Aldactone (Spironolactone) 25 mg 2 tab twice daily" Then


                mylist.Items.Add("Aldactone 25mg (263)")

            End If
            ' Flornith is read from Local only. The label keeps the cream form but not the
            ' twice-daily frequency.
            If Local.Text = "Flornith 13.9% (Eflornithine hcl) cream applied twice daily" Then


                mylist.Items.Add("Flornith cream (264)")

            End If
            ' 120 mg three times a day is 360 mg a day.
            If International.Text = "Orlistat (Orlistat) 120 mg cap orally 3 times a day with each main meal" Then


                mylist.Items.Add("Orlistat cap (266)")

            End If
            If International.Text = "Nolvadex (Tamoxifen) 20 mg tab once daily for 5 days starting from day 3-5 of the cycle" Then


                ' From here to the end of the branch, labels carry no number in parentheses. The
                ' label text alone identifies these items in mylist.
                mylist.Items.Add("Nolvadex tab")

            End If
            ' IVF-M 75 and IVF-M 150 differ only in the IU figure, which is carried into each
            ' label.
            If International.Text = "IVF-M 75 (75 IU] vial" Then


                mylist.Items.Add("IVF-M 75 vial")

            End If
            If International.Text = "IVF-M 150 (150 IU] vial" Then


                mylist.Items.Add("IVF-M 150 vial")

            End If
            ' Menopure, Menogone and Merional 75 share the same "(75 IU] vial" wording after the
            ' brand. Each matches only its own brand name.
            If International.Text = "Menopure 75 (75 IU] vial" Then


                mylist.Items.Add("Menopure 75 vial")

            End If
            If International.Text = "Menogone 75 (75 IU] vial" Then


                mylist.Items.Add("Menogone 75 vial")

            End If
            If International.Text = "Merional 75 (75 IU] vial" Then


                mylist.Items.Add("Merional 75 vial")

            End If
            If International.Text = "MerioFort 75 (75 IU] vial" Then


                mylist.Items.Add("MerioFort 75 vial")

            End If
            If International.Text = "MerioFort 150 (150 IU] vial" Then


                mylist.Items.Add("MerioFort 150 vial")

            End If
            ' Fostimon 75 and 150 carry their IU figure in both text and label. Bravelle below has
            ' only a 75 IU entry.
            If International.Text = "Fostimon 75 (75IU FSH) vial" Then


                mylist.Items.Add("Fostimon 75 vial")

            End If
            If International.Text = "Fostimon 150 (150IU FSH) vial" Then


                mylist.Items.Add("Fostimon 150 vial")

            End If
            If International.Text = "Bravelle 75 (75IU FSH) vial" Then


                mylist.Items.Add("Bravelle 75 vial")

            End If
            ' Follitrope comes in 75, 150, 225 and 300 IU, and each strength is a separate exact
            ' text with its own label. A further strength needs its own check here and in the fav
            ' branch.
            If International.Text = "Follitrope 75 (75IU FSH) pre-filled syringe" Then


                mylist.Items.Add("Follitrope 75 syringe")

            End If
            If International.Text = "Follitrope 150 (150IU FSH) pre-filled syringe" Then


                mylist.Items.Add("Follitrope 150 syringe")

            End If
            If International.Text = "Follitrope 225 (225IU FSH) pre-filled syringe" Then


                mylist.Items.Add("Follitrope 225 syringe")

            End If
            If International.Text = "Follitrope 300 (300IU FSH) pre-filled syringe" Then


                mylist.Items.Add("Follitrope 300 syringe")

            End If
            ' This is the only Gonal F label without a number or "amp". The strength 900 stays
            ' visible in "Gonal F 900 prefpen".
            If International.Text = "Gonal F 900 (900IU FSH) prefpen" Then


                mylist.Items.Add("Gonal F 900 prefpen")

            End If
            ' Puregone is the only 100 IU FSH text.
            If International.Text = "Puregone 100 (100IU FSH) vial" Then


                mylist.Items.Add("Puregone 100 vial")

            End If
            ' Gonapure 75 and 150 differ only in strength, which each label keeps.
            If International.Text = "Gonapure 75 (75IU FSH) vial" Then


                mylist.Items.Add("Gonapure 75 vial")

            End If
            If International.Text = "Gonapure 150 (150IU FSH) vial" Then


                mylist.Items.Add("Gonapure 150 vial")

            End If
            ' Luvaris is the only LH-only text. Pergoveris below combines LH and FSH.
            If International.Text = "Luvaris 75 (75IU LH) vial" Then


                mylist.Items.Add("Luvaris 75 vial")

            End If
            ' 75 IU LH plus 150 IU FSH is 225 IU per vial, and the label names neither figure.
            If International.Text = "Pergoveris (75IU LH & 150IU FSH) vial" Then


                mylist.Items.Add("Pergoveris vial")

            End If
            ' Decapeptyl 3.75 mg is 37.5 times the 0.1 mg amount. The strength in each label is
            ' the only thing that separates the two.
            If International.Text = "Decapeptyl 0.1 mg syringe" Then


                mylist.Items.Add("Decapeptyl 0.1 syringe")

            End If
            If International.Text = "Decapeptyl 3.75 mg syringe" Then


                mylist.Items.Add("Decapeptyl 3.75 syringe")

            End If
            ' Triptofem 0.1 mg matches the smaller Decapeptyl strength, but it is a separate brand
            ' with its own label.
            If International.Text = "Triptofem 0.1 mg syringe" Then


                mylist.Items.Add("Triptofem 0.1 syringe")

            End If
            ' Cetrotide and Orgalutran are both 0.25 mg, and both labels end in "0.25 mg". The
            ' brand is what tells them apart in mylist.
            If International.Text = "Cetrotide 0.25 mg solvent and powder" Then


                mylist.Items.Add("Cetrotide 0.25 mg")

            End If
            If International.Text = "Orgalutran 0.25 mg/0.5 ml syringe" Then


                mylist.Items.Add("Orgalutran 0.25 mg")

            End If
            ' IVF-C 5000 has the same 5000 IU figure as Choriomon and Choriofactor, but its label
            ' has no number.
            If International.Text = "IVF-C 5000 (HMG [5000IU HCG] vial" Then


                mylist.Items.Add("IVF-C 5000 vial")

            End If
            ' The text says "microgram" and the label abbreviates it as "mcg".
            If International.Text = "Ovitrelle (recombinant HCG) 250 microgram vial" Then


                mylist.Items.Add("Ovitrelle 250 mcg vial")

            End If
            ' 400 mg twice daily is 800 mg a day. The vaginal and IM Prontogest labels place the
            ' form and strength in different orders.
            If International.Text = "Prontogest 400 mg vaginal supp, twice daily" Then


                mylist.Items.Add("Prontogest 400 vag supp")

            End If
            If International.Text = "Prontogest 100 mg IM, once daily" Then


                mylist.Items.Add("Prontogest IM 100")

            End If
            ' 400 mcg once daily is 0.4 mg of folic acid a day.
            If International.Text = "Folic acid 400 mcg cap, once daily" Then


                mylist.Items.Add("Folic acid 400 cap")

            End If
            ' Only the white tablets of the pack are meant, and the label marks this with "(wt)".
            If International.Text = "Cycloprognova tab (white tabs only) once daily" Then


                mylist.Items.Add("Cycloprognova tab (wt)")

            End If
            ' This is the last check. A text that matched nothing above leaves mylist unchanged.
            If International.Text = "Estrofem 2 mg tab, once daily" Then

                ' Estrofem 2 mg is read from International only.
                mylist.Items.Add("Estrofem tab")
            End If

        Else


            ' In this branch fav alone decides, and International and Local are not read. fav is
            ' compared with texts that the first branch looks for in either control, so one
            ' favourite can stand for a regimen from either list. Most checks repeat a text and
            ' label from the first branch. If a label is edited in one branch but not in its
            ' counterpart, the same regimen is printed differently depending on whether it was
            ' chosen as a favourite.
            If fav.Text = "Provera (MPA) 10 mg PO once daily 7 days" Then

                ' The fav path appends the same "Provera 10 mg(1)" label as the International
                ' path, so mylist cannot show which path chose it.
                mylist.Items.Add("Provera 10 mg(1)")

            End If

            ' The first branch reads Steronate only from Local, but here the Local and
            ' International brands are all compared against fav, the same single control.
            If fav.Text = "Steronate (Norethindrone acetate) 5 mg tab PO once daily for 7 days" Then

                mylist.Items.Add("Steronate 5mg(2)")

            End If
            If fav.Text = "Aygestin (Norethindrone acetate) 5 mg tab PO once daily for 7 days" Then

                mylist.Items.Add("Aygestin 5mg(3)")

            End If
            If fav.Text = "Cidolut Nor (Norethindrone acetate) 5 mg tab PO once daily for 7 days" Then

                mylist.Items.Add("Cidulot nor 5mg(4)")

            End If

            If fav.Text = "Prometrium (Micronized Progesterone) 200 mg cap X 2 oral daily for 7 days" Then

                mylist.Items.Add("Prometrium 200mg(5)")

            End If

            If fav.Text = "Utrogestan (Micronized Progesterone) 200 mg cap X 2 oral daily for 7 days" Then

                mylist.Items.Add("Utrogestan 200mg(6)")

            End If

            If fav.Text = "Premarin (Conjugated equine estrogen) tab 1.25mg PO once daily 21 days" Then

                mylist.Items.Add("Premarin 1.25mg(7)")

            End If

            If fav.Text = "Estrace (Estradiol) 2mg tab PO once daily for 21 days" Then

                mylist.Items.Add("Estrace 2mg(8)")

            End If
            If fav.Text = "Ovestin (Estradiol) 2mg tab (or 1mg X 2) PO once daily for 21 days" Then

                mylist.Items.Add("Ovestin 2mg(9)")

            End If
            ' Because fav holds a single text and the texts in this branch differ from one
            ' another, one click here appends at most one label. With cabergoline that is one of
            ' (10), (11) or (12).
            If fav.Text = "Dostinex (Cabergoline) tab 0.5 mg PO once weekly" Then

                mylist.Items.Add("Dostinex 0.5mg(10)")

            End If
            If fav.Text = "Cabergamoun (Cabergoline) tab 0.5 mg PO once weekly" Then

                mylist.Items.Add("Cabergamoun 0.5mg(11)")

            End If
            If fav.Text = "Elonda (Cabergoline) 0.5 mg tab PO once weekly" Then

                mylist.Items.Add("Elonda 0.5mg(12)")

            End If

            If fav.Text = "Parlodel (Bromocriptine) 2.5 mg tab PO once daily" Then

                mylist.Items.Add("Parlodel 2.5mg(13)")

            End If

            If fav.Text = "Lactodel (Bromocriptine) 2.5 mg tab PO once daily" Then

                mylist.Items.Add("Lactodel 2.5mg(14)")

            End If

            If fav.Text = "Dopagon (Bromocriptine) 2.5 mg tab PO once daily" Then

                mylist.Items.Add("Dopagon 2.5mg(15)")

            End If

            If fav.Text = "Norprolac (Quinagolide) 75 mcg tab PO once daily" Then

                mylist.Items.Add("Norprolac 75 mcg(16)")

            End If

            ' The pill schedule is the same as in the first branch: three tablets a day for 7
            ' days, 21 tablets.
            If fav.Text = "Microcept (EE 0.03mg, levonorgestrel 0.15mg) tab 3 times/day for 7 days" Then

                mylist.Items.Add("Microcept tab(17)")

            End If

            If fav.Text = "Nordette (EE 0.03mg, levonorgestrel 0.15mg) tab 3 times/day for 7 days" Then

                mylist.Items.Add("Nordette tab(18)")

            End If
            If fav.Text = "Cilest (EE 0.035mg, norgestimate 0.25mg) tab 3 times/day for 7 days" Then

                mylist.Items.Add("Cilest tab(19)")

            End If
            If fav.Text = "Gynera (EE 0.03mg, gestodene 0.075mg) tab 3 times/day for 7 days" Then

                mylist.Items.Add("Gynera tab(20)")

            End If
            If fav.Text = "Yasmin (EE 0.03mg, drospirenone 3mg) tab 3 times/day for 7 days" Then

                mylist.Items.Add("Yasmin tab(21)")

            End If
            If fav.Text = "Enpresse (ethinyl estradiol 0.03 mg, levonorgestrel 0.05 mg) tab 3 times/day for 7 days" Then

                mylist.Items.Add("Enpresse tab(22)")

            End If

            ' Up to three 10 mg tablets a day is at most 30 mg, with the label showing the tablet
            ' strength only.
            If fav.Text = "Primperan (Metoclopramide) 10mg tab up to 3 times/day as needed for nausea" Then

                mylist.Items.Add("Primpran 10mg(23)")

            End If

            If fav.Text = "Motilium (domperidone) 10mg tab up to 3 times/day as needed for nausea" Then

                mylist.Items.Add("Motilium 10mg(24)")

            End If

            If fav.Text = "Reglan (Metoclopramide) 10mg tab up to 3 times/day as needed for nausea" Then

                mylist.Items.Add("Reglan 10mg(25)")

            End If

            ' One to two 5 mg tablets daily for 7 days is 35 to 70 mg.
            If fav.Text = "Steronate (Norethindrone acetate) 5 mg tab PO 1-2/daily for 7 days" Then

                mylist.Items.Add("Steronate 5mg(26)")

            End If
            If fav.Text = "Aygestin (Norethindrone acetate) 5 mg tab PO 1-2/daily for 7 days" Then

                mylist.Items.Add("Aygestin 5mg(27)")

            End If
            If fav.Text = "Cidolut Nor (Norethindrone acetate) 5 mg tab PO 1-2/daily for 7 days" Then

                mylist.Items.Add("Cidolut Nor 5mg(28)")

            End If
            ' Three 500 mg tablets daily is 1.5 g a day, with no fixed end in the text.
            If fav.Text = "Kapron (Tranexamic acid) 500 mg tab PO 3 times daily till bleeding stops" Then

                mylist.Items.Add("Kapron 500mg(29)")

            End If
            If fav.Text = "Cyklokapron (Tranexamic acid) 500 mg tab PO 3 times daily till bleeding stops" Then

                mylist.Items.Add("Cyklokapron 500mg(30)")

            End If
            ' A single 3.6 mg amp, the same strength as the monthly and every-4-weeks texts, which
            ' append "Zoladex amp".
            If fav.Text = "Zoladex (Goserelin) 3.6 mg SC amp once" Then

                mylist.Items.Add("Zoladex 3.6(31)")

            End If


            ' Day 16 to 25 is 10 days. One to two 5 mg tablets a day gives 50 to 100 mg.
            If fav.Text = "Steronate (Norethindrone acetate) 5 mg tab PO 1-2/daily from day 16 to 25 of the cycle" Then

                mylist.Items.Add("Steronate 5mg(38)")

            End If
            If fav.Text = "Aygestin (Norethindrone acetate) 5 mg tab PO 1-2/daily from day 16 to 25 of the cycle" Then

                mylist.Items.Add("Aygestin 5mg(39)")

            End If
            If fav.Text = "Cidolut Nor (Norethindrone acetate) 5 mg tab PO 1-2/daily from day 16 to 25 of the cycle" Then

                mylist.Items.Add("Cidolut Nor 5mg(40)")

            End If
            ' Three 500 mg tablets a day for at most 5 days is at most 7.5 g.
            If fav.Text = "Kapron (Tranexamic acid) 500 mg tab PO 3 times daily during menses (maximum 5 days)" Then

                mylist.Items.Add("Kapron 500mg(41)")

            End If
            If fav.Text = "Cyklokapron (Tranexamic acid) 500 mg tab PO 3 times daily during menses (maximum 5 days)" Then

                mylist.Items.Add("Cyklokapron 500mg(42)")

            End If
            ' 10.8 mg every 3 months equals three 3.6 mg monthly doses over the same period.
            If fav.Text = "Zoladex (Goserelin) 10.8 mg SC amp every 3 months" Then

                mylist.Items.Add("Zoladex 10.8(44)")

            End If
            ' About 90 capsules of 200 mg over 3 months, roughly 18 g.
            If fav.Text = "Danazant (Danazol) 200 mg cap PO once daily for 3 months" Then

                mylist.Items.Add("Danazant 200mg(45)")

            End If
            If fav.Text = "Danazol (Danazol) 200 mg cap PO once daily for 3 months" Then

                mylist.Items.Add("Danazol 200mg(46)")

            End If
            If fav.Text = "Danol (Danazol) 200 mg cap PO once daily for 3 months" Then

                mylist.Items.Add("Danol 200mg(47)")

            End If
            ' The fav text must also begin with a space to append (48). Without it, the check
            ' further down appends "Profen tab(175)".
            If fav.Text = " Profen (Ibuprofen) 600 mg tab PO once daily during menses" Then

                mylist.Items.Add("Profen 600mg(48)")

            End If
            If fav.Text = "Ibuprofen (Ibuprofen) 600 mg tab PO once daily during menses" Then

                mylist.Items.Add("Ibuprofen 600mg(49)")

            End If
            If fav.Text = "Advil (Ibuprofen) 600 mg tab PO once daily during menses" Then

                mylist.Items.Add("Advil 600mg(50)")

            End If
            ' 1.5 g of etamsylate a day during menses.
            If fav.Text = "Haemostop (Etamsylate) 500 mg tab PO 3 times daily during menses" Then

                mylist.Items.Add("Haemostop 500mg(51)")

            End If
            If fav.Text = "Dicynone (Etamsylate) 500 mg tab PO 3 times daily during menses" Then

                mylist.Items.Add("Dicynone 500mg(52)")

            End If


            ' This is the same gate as in the first branch. A favourite migraine regimen appends
            ' nothing unless General_item.Text is "Menstrual migraines", even though fav is set.
            If General_item.Text = "Menstrual migraines" Then
                ' Inside the gate, the once-daily Profen text without "during menses" appends
                ' (53). The "during menses" wording is checked outside the gate.
                If fav.Text = "Profen (Ibuprofen) 600 mg tab PO once daily" Then

                    mylist.Items.Add("Profen 600mg(53)")

                End If
                If fav.Text = "Ibuprofen (Ibuprofen) 600 mg tab PO once daily" Then

                    mylist.Items.Add("Ibuprofen 600mg(54)")

                End If

                If fav.Text = "Advil (Ibuprofen) 600 mg tab PO once daily" Then

                    mylist.Items.Add("Advil 600mg(55)")

                End If
                ' Twice-daily 2.5 mg is 5 mg of zolmitriptan a day.
                If fav.Text = "No-Migrain z (Zolmitriptan) 2.5 mg tab PO twice daily starting 2 days before expected headache" Then

                    mylist.Items.Add("No-Migrain Z 2.5mg(56)")

                End If
                If fav.Text = "Zomig (Zolmitriptan) 2.5 mg tab PO twice daily starting 2 days before expected headache" Then

                    mylist.Items.Add("Zomig 2.5mg(57)")

                End If
                ' The 4-tablet first dose in the text is not carried into the label.
                If fav.Text = "Frova (Frovatriptan) 2.5 mg tab 4 tab then twice daily starting 2 days before expected headache" Then

                    mylist.Items.Add("Frova 2.5mg(58)")

                End If
                ' This is appended only when General_item.Text is "Menstrual migraines", even with
                ' fav set to it.
                If fav.Text = "Sandoz magnesium (Magnesium) tab 120mg PO once daily from day 15 of the cycle" Then

                    mylist.Items.Add("Sandoz magnesium 120mg(59)")

                End If

                If fav.Text = "Estrace (Estradiol) 1mg tab PO once daily during mesntrual week" Then

                    mylist.Items.Add("Estrace 1mg(60)")

                End If

                If fav.Text = "Ovestin (Estradiol) 1mg tab PO once daily during mesntrual week" Then

                    mylist.Items.Add("Ovestin 1mg(61)")

                End If



            End If

            ' As in the first branch, half of a 50 mg tablet is 25 mg a day, while the label keeps
            ' the 50 mg tablet strength.
            If fav.Text = "Deprestat (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle" Then

                mylist.Items.Add("Deprestat 50mg(62)")

            End If

            ' Lustral, Zoloft and Deprestat share the same schedule wording after the brand, each
            ' appended with its own number.
            If fav.Text = "Lustral (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle" Then

                mylist.Items.Add("Lustral 50mg(63)")

            End If
            If fav.Text = "Zoloft (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle" Then

                mylist.Items.Add("Zoloft 50mg(64)")

            End If
            ' Fluoxetine 10 mg once daily from day 14, appended under Prozac, Alzac or Philozac.
            If fav.Text = "Prozac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle" Then

                mylist.Items.Add("Prozac 10mg(65)")

            End If

            If fav.Text = "Alzac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle" Then

                mylist.Items.Add("Alzac 10mg(66)")

            End If

            If fav.Text = "Philozac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle" Then

                mylist.Items.Add("Philozac 10mg(67)")

            End If


            ' 0.25 mg twice daily is 0.5 mg a day.
            If fav.Text = "Xanax (Alprazolam) 0.25mg tab PO twice daily" Then

                mylist.Items.Add("Xanax 0.25mg(68)")

            End If

            If fav.Text = "Zolapar (Alprazolam) 0.25mg tab PO twice daily" Then

                mylist.Items.Add("Zolapar 0.25mg(69)")

            End If

            ' "Yasmin tab(70)" differs from the other Yasmin labels (21), (161) and (184) only in
            ' its number.
            If fav.Text = "Yasmin (EE 0.03mg, drospirenone 3mg) tab once daily with a 4-day bill-free interval monthly" Then

                mylist.Items.Add("Yasmin tab(70)")

            End If
            ' The three-monthly 3.6 mg Zoladex is appended as "Zoladex amp(71)", without strength.
            If fav.Text = "Zoladex (Goserelin) 3.6 mg SC amp every 3 months" Then

                mylist.Items.Add("Zoladex amp(71)")

            End If
            ' Three 5 mg tablets a day is 15 mg a day from three days before the next period.
            If fav.Text = "Steronate (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period" Then

                mylist.Items.Add("Steronate tab(72)")

            End If
            If fav.Text = "Aygestin (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period" Then

                mylist.Items.Add("Aygestin tab(73)")

            End If
            If fav.Text = "Cidolut Nor (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period" Then

                mylist.Items.Add("Cidolut Nor tab(74)")

            End If
            ' Two 500 mg tablets daily for 7 days is 14 tablets, 7 g.
            If fav.Text = "Flagyl (Metronidazole) 500 mg tab PO twice daily for 7 days" Then

                mylist.Items.Add("Flagyl tab(75)")

            End If
            ' 5 g daily for 5 days is 25 g of cream.
            If fav.Text = "Dalacin (Clindamycin) 2% vaginal cream 5 gms daily for 5 days" Then

                mylist.Items.Add("Dalacin v. cream(76)")

            End If
            If fav.Text = "Vagiclind (Clindamycin) 2% vaginal cream 5 gms daily for 5 days" Then

                mylist.Items.Add("Vagiclind v. cream(77)")

            End If
            ' 5 g of gel once daily for 5 days is 25 g.
            If fav.Text = "Metron (Metronidazole) 0.75% vaginal gel 5g once daily for 5 days" Then

                mylist.Items.Add("Metron v. gel(78)")

            End If
            If fav.Text = "Metronidazole (Metronidazole) 0.75% vaginal gel 5g once daily for 5 days" Then

                mylist.Items.Add("Metronidazole v. gel(79)")

            End If
            If fav.Text = "Metron (Metronidazole) 0.75% vaginal gel twice weekly for 6 months" Then

                mylist.Items.Add("Metron v. gel(80)")

            End If
            If fav.Text = "Metronidazole (Metronidazole) 0.75% vaginal gel twice weekly for 6 months" Then

                mylist.Items.Add("Metronidazole v. gel(81)")

            End If
            ' Six monthly 150 mg capsules is 900 mg over 6 months.
            If fav.Text = "Amriflucan (Fluconazole) 150mg cap once monthly for 6 months" Then

                mylist.Items.Add("Amriflucan cap(82)")

            End If

            If fav.Text = "Diflucan (Fluconazole) 150mg cap once monthly for 6 months" Then

                mylist.Items.Add("Diflucan cap(83)")

            End If
            ' 21 suppositories of 600 mg is 12.6 g over 3 weeks.
            If fav.Text = "Boricap (Boric acid) 600mg vaginal supp once daily for 3 weeks" Then

                mylist.Items.Add("Boricap v. supp(84)")

            End If
            If fav.Text = "Flugenil (Boric acid) 600mg vaginal ovule once daily for 3 weeks" Then

                mylist.Items.Add("Flugenil v. ovule(85)")

            End If

            ' Four 500 mg tablets once is 2 g in a single dose.
            If fav.Text = "Flagyl (Metronidazole) 500mg 4 tabs once" Then

                mylist.Items.Add("Flagyl tab(87)")

            End If

            ' Two 500 mg tablets daily for 7 days is 14 tablets, 7 g, the same total as the
            ' twice-daily text (75). Only the number separates their labels.
            If fav.Text = "Flagyl (Metronidazole) 500mg 2 tabs daily for 7 days" Then

                mylist.Items.Add("Flagyl tab(88)")

            End If
            ' Four 500 mg tablets once is 2 g, as for Tindamax (90).
            If fav.Text = "Fasigyn (Tinidazole) 500mg 4 tabs once" Then

                mylist.Items.Add("Fasigyn tab(89)")

            End If
            If fav.Text = "Tindamax (Tinidazole) 500mg 4 tabs once" Then

                mylist.Items.Add("Tindamax tab(90)")

            End If
            If fav.Text = "Fasigyn (Tinidazole) 500mg tab 4 times/day for 2 weeks" Then

                mylist.Items.Add("Fasigyn tab(91)")

            End If
            If fav.Text = "Tindamax (Tinidazole) 500mg tab 4 times/day for 2 weeks" Then

                mylist.Items.Add("Tindamax tab(92)")

            End If
            ' 5 g for 7 to 14 days is 35 to 70 g of cream.
            If fav.Text = "Clotrimazole (Clotrimazole) vaginal cream USP 1% 5 g 7-14 days" Then

                mylist.Items.Add("Clotrimazole v. cream(93)")

            End If
            ' One 200 mg tablet for 3 days is 600 mg.
            If fav.Text = "Candistan (Clotrimazole) 200mg vaginal tablet for 3 days" Then

                mylist.Items.Add("Candistan v. tab(94)")

            End If

            ' Two 100 mg tablets a day for 3 days is 600 mg, the same total as Candistan (94).
            If fav.Text = "Canesten (Clotrimazole) 100mg vaginal tablet 2 tab daily for 3 days" Then

                mylist.Items.Add("Canesten v. tab(95)")

            End If
            If fav.Text = "Gynozol (Miconazole) 2% vaginal cream daily for 7 days" Then

                mylist.Items.Add("Gynozol v. cream(96)")

            End If
            If fav.Text = "Gyno daktarin (Miconazole) 2% vaginal cream daily for 7 days" Then

                mylist.Items.Add("Gyno daktarin v. cream(97)")

            End If
            If fav.Text = "Monistat (Miconazole) 2% vaginal cream daily for 7 days" Then

                mylist.Items.Add("Monistat v. cream(98)")

            End If
            ' 200 mg daily for 3 days is 600 mg of miconazole.
            If fav.Text = "Monicure (Miconazole) 200mg vaginal suppository daily for 3 days" Then

                mylist.Items.Add("Monicure v. supp(99)")

            End If
            If fav.Text = "Miconazole nitrate (Miconazole) 200mg vaginal suppository daily for 3 days" Then

                mylist.Items.Add("Miconazole nitrate v. supp(100)")

            End If
            ' A single application, with the "1" in both text and label.
            If fav.Text = "Monistat 1 (Tioconazole) 6.5% vaginal ointment once" Then

                mylist.Items.Add("Monistat 1 v. ointment(101)")

            End If
            ' A single 150 mg capsule.
            If fav.Text = "Fungican (Fluconazole) 150mg cap once" Then

                mylist.Items.Add("Fungican cap(102)")

            End If
            If fav.Text = "Diflucan (Fluconazole) 150mg cap once" Then

                mylist.Items.Add("Diflucan cap(103)")

            End If
            If fav.Text = "Clotrimazole (Clotrimazole) vaginal cream USP 1% 5 g 14 days" Then

                mylist.Items.Add("Clotrimazole v. cream(104)")

            End If
            If fav.Text = "Gynozol (Miconazole) 2% vaginal cream daily for 14 days" Then

                mylist.Items.Add("Gynozol v. cream(105)")

            End If
            If fav.Text = "Gyno daktarin (Miconazole) 2% vaginal cream daily for 14 days" Then

                mylist.Items.Add("Gyno daktarin v. cream(106)")

            End If
            If fav.Text = "Monistat (Miconazole) 2% vaginal cream daily for 14 days" Then

                mylist.Items.Add("Monistat v. cream(107)")

            End If



            ' Once weekly for 6 months is about 26 capsules, 3.9 g.
            If fav.Text = "Fungican (Fluconazole) 150mg cap once weekly for 6 months" Then

                mylist.Items.Add("Fungican cap(111)")

            End If

            If fav.Text = "Diflucan (Fluconazole) 150mg cap once weekly for 6 months" Then

                mylist.Items.Add("Diflucan cap(112)")

            End If

            ' Two 150 mg capsules is 300 mg in total.
            If fav.Text = "Fungican (Fluconazole) 150mg cap 2 capsules 3 days apart" Then

                mylist.Items.Add("Fungican cap(113)")

            End If

            If fav.Text = "Diflucan (Fluconazole) 150mg cap 2 capsules 3 days apart" Then

                mylist.Items.Add("Diflucan cap(114)")

            End If

            ' 14 suppositories of 600 mg is 8.4 g over 2 weeks.
            If fav.Text = "Boricap (Boric acid) 600mg vaginal supp once daily for 2 weeks" Then

                mylist.Items.Add("Boricap v. supp(115)")

            End If
            If fav.Text = "Flugenil (Boric acid) 600mg vaginal ovule once daily for 2 weeks" Then

                mylist.Items.Add("Flugenil v. supp(116)")

            End If

            ' 5 g daily for 14 days is 70 g of cream.
            If fav.Text = "Dalacin (Clindamycin) 2% vaginal cream 5 gms daily for 14 days" Then

                mylist.Items.Add("Dalacin v. cream(117)")

            End If
            If fav.Text = "Vagiclind (Clindamycin) 2% vaginal cream 5 gms daily for 14 days" Then

                mylist.Items.Add("Vagiclind v. cream(118)")

            End If
            ' Twice daily for 5 to 10 days is 10 to 20 tablets.
            If fav.Text = "Augmentin (Amoxicillin/Clavulanic acid) 1gm tab twice daily for 5-10 days" Then

                mylist.Items.Add("Augmentin tab(119)")

            End If
            ' 400 mg three times a day for 7 to 10 days is 21 to 30 tablets, 8.4 to 12 g.
            If fav.Text = "Zovirax (Acyclovir) tab 400mg 3 times daily for 7-10 days" Then

                mylist.Items.Add("Zovirax tab(120)")

            End If
            ' 1 g twice daily for 7 to 10 days is 14 to 20 caplets.
            If fav.Text = "Valysernex (Valacylcovir) 1g caplet twice daily for 7-10 days" Then

                mylist.Items.Add("Valysernex caplet(121)")

            End If
            ' 15 tablets, 6 g over 5 days.
            If fav.Text = "Zovirax (Acyclovir) tab 400mg 3 times daily for 5 days" Then

                mylist.Items.Add("Zovirax tab(122)")

            End If

            ' One 1 g caplet a day for 5 days is 5 caplets.
            If fav.Text = "Valysernex (Valacylcovir) 1g caplet once daily for 5 days" Then

                mylist.Items.Add("Valysernex caplet(123)")

            End If
            ' 800 mg a day, with no duration in the text.
            If fav.Text = "Zovirax (Acyclovir) tab 400mg twice daily" Then

                mylist.Items.Add("Zovirax tab(124)")

            End If
            ' A single IM vial, labelled as "amp".
            If fav.Text = "Depo Pen (Benzathine penicillin G) 1.2 mIU vial IM once" Then

                mylist.Items.Add("Depo Pen amp(125)")

            End If

            If fav.Text = "Benzathine penicillin (Benzathine penicillin G) 1.2 mIU vial IM once" Then

                mylist.Items.Add("Benzathine penicillin amp(126)")

            End If

            ' 28 capsules of 100 mg, 2.8 g over 14 days.
            If fav.Text = "Farcodoxin (Doxycyxline) 100mg cap twice daily for 14 days" Then

                mylist.Items.Add("Farcodoxin cap(127)")

            End If
            If fav.Text = "Vibramycin (Doxycyxline) 100mg cap twice daily for 14 days" Then

                mylist.Items.Add("Vibramycin cap(128)")

            End If
            ' Two 500 mg tablets once is 1 g.
            If fav.Text = "Xithron (Azithromycin) 500mg 2 tablets once" Then

                mylist.Items.Add("Xithron tab(129)")

            End If
            If fav.Text = "Zithromax (Azithromycin) 500mg 2 tablets once" Then

                mylist.Items.Add("Zithromax tab(130)")

            End If
            ' 6 tablets, 3 g over 3 days.
            If fav.Text = "Cipro (Ciprofloxacin) 500mg tab twice daily for 3 days" Then

                mylist.Items.Add("Cipro tab(131)")

            End If
            If fav.Text = "Ciprobay (Ciprofloxacin) 500mg tab twice daily for 3 days" Then

                mylist.Items.Add("Ciprobay tab(132)")

            End If
            ' 21 tablets, 10.5 g over 7 days.
            If fav.Text = "Erythrin (erythromycin) 500mg tab 3 times daily for 7 days" Then

                mylist.Items.Add("Erytrin tab(133)")

            End If
            If fav.Text = "Erythrocin (erythromycin) 500mg tab 3 times daily for 7 days" Then

                mylist.Items.Add("Erythrocin tab(134)")

            End If
            ' 6 tablets, 3 g over 3 weeks.
            If fav.Text = "Xithron (Azithromycin) 500mg 2 tablets every week for 3 weeks" Then

                mylist.Items.Add("Xithron tab(135)")

            End If
            If fav.Text = "Zithromax (Azithromycin) 500mg 2 tablets every week for 3 weeks" Then

                mylist.Items.Add("Zithromax tab(136)")

            End If
            ' 42 capsules, 4.2 g over 21 days.
            If fav.Text = "Farcodoxin (Doxycyxline) 100mg cap twice daily for 21 days" Then

                mylist.Items.Add("Farcodoxin cab(137)")

            End If
            If fav.Text = "Vibramycin (Doxycyxline) 100mg cap twice daily for 21 days" Then

                mylist.Items.Add("Vibramycin cab(138)")

            End If
            ' 42 tablets of 750 mg, 31.5 g over 21 days.
            If fav.Text = "Ciprocin (Ciprofloxacin) 750mg tab twice daily for 21 days" Then

                mylist.Items.Add("Ciprocin tab(139)")

            End If
            If fav.Text = "Ciprobay (Ciprofloxacin) 750mg tab twice daily for 21 days" Then

                mylist.Items.Add("Ciprobay tab(140)")

            End If
            ' 84 tablets of 500 mg, 42 g over 21 days.
            If fav.Text = "Erythrin (erythromycin) 500mg tab 4 times daily for 21 days" Then

                mylist.Items.Add("Erythrin tab(141)")

            End If
            If fav.Text = "Erythrocin (erythromycin) 500mg tab 4 times daily for 21 days" Then

                mylist.Items.Add("Erythrocin tab(142)")

            End If
            ' Three times a week for 16 weeks is 48 applications.
            If fav.Text = "Aldara (Imiquimod) cream 5% 3 times/week for 16 weeks at bedtime - wash after 6-10 hrs" Then

                mylist.Items.Add("Aldara cream(147)")

            End If
            ' Twice daily for 3 days, repeated for 4 weeks, is 24 applications.
            If fav.Text = "Podophyllin resin (Podophyllin) paint twice daily for 3 days - Repeat each week for 4 weeks" Then

                mylist.Items.Add("Podophyllin resin paint(148)")

            End If
            ' At most 336 applications over 16 weeks.
            If fav.Text = "Veregen (Sinecatechins) 15% ointment 3 times daily up to 16 weeks" Then

                mylist.Items.Add("Veregen ointment(149)")

            End If
            If fav.Text = "TCA (trichloracetic acid) 80%, repeated weekly as indicated" Then

                mylist.Items.Add("TCA 80%(150)")

            End If
            ' A single 250 mg IM dose, labelled with "IM" in place of the strength.
            If fav.Text = "Ceftriaxone (Ceftriaxone) 250mg IM once" Then

                mylist.Items.Add("Ceftriaxone IM(151)")

            End If
            If fav.Text = "Cefaxone (Ceftriaxone) 250mg IM once" Then

                mylist.Items.Add("Cefaxone IM(152)")

            End If

            ' 4 tablets, 2 g over 2 weeks.
            If fav.Text = "Xithron (Azithromycin) 500mg 2 tablets every week for 2 weeks" Then

                mylist.Items.Add("Xithron tab(155)")

            End If
            If fav.Text = "Zithromax (Azithromycin) 500mg 2 tablets every week for 2 weeks" Then

                mylist.Items.Add("Zithromax tab(156)")

            End If

            ' These are the same three combined-pill schedules as in the first branch. Exact
            ' comparison separates "tab once daily" here from "tab daily" and "tab 3 times/day for
            ' 7 days".
            If fav.Text = "Microcept (EE 0.03mg, levonorgestrel 0.15mg) tab once daily" Then

                ' The "tab once daily" pill texts here are separate strings from "tab daily" (180
                ' to 185) and "tab 3 times/day for 7 days" (17 to 22).
                mylist.Items.Add("Microcept tab(157)")

            End If
            If fav.Text = "Nordette (EE 0.03mg, levonorgestrel 0.15mg) tab once daily" Then

                mylist.Items.Add("Nordette tab(158)")

            End If
            If fav.Text = "Cilest (EE 0.035mg, norgestimate 0.25mg) tab once daily" Then

                mylist.Items.Add("Cilest tab(159)")

            End If
            If fav.Text = "Gynera (EE 0.03mg, gestodene 0.075mg) tab once daily" Then

                mylist.Items.Add("Gynera tab(160)")

            End If
            If fav.Text = "Yasmin (EE 0.03mg, drospirenone 3mg) tab once daily" Then

                mylist.Items.Add("Yasmin tab(161)")

            End If
            If fav.Text = "Enpresse (ethinyl estradiol 0.03 mg, levonorgestrel 0.05 mg) tab once daily" Then

                mylist.Items.Add("Enpresse tab(162)")

            End If
            If fav.Text = "Mercilon (ethinyl oestradiol 0.02mg, desogestrel 0.15mg) tab once daily" Then

                mylist.Items.Add("Mercilon tab(163)")

            End If
            ' Once weekly for 3 weeks is 3 patches.
            If fav.Text = "Evra (ethinyl estradiol, norelgestromin) transdermal patch once weekly for 3 weeks" Then

                mylist.Items.Add("Evra patch(164)")

            End If
            If fav.Text = "NuvaRing (ethinyl estradiol, etonogestrel) vaginal ring for 3 weeks" Then

                mylist.Items.Add("NuvaRing v. ring(165)")

            End If
            If fav.Text = "Microlut (levonorgestrel 0.03mg) tab once daily" Then

                mylist.Items.Add("Microlut tab(166)")

            End If
            If fav.Text = "Ovunhipita (desogestrel 0.075mg) tab once daily" Then

                mylist.Items.Add("Ovunhipita tab(167)")

            End If
            ' Every 3 months is 4 vials a year.
            If fav.Text = "Depo provera (modroxyprogesterone) 150mg vial IM every 3 months" Then

                mylist.Items.Add("Depo provera vial(168)")

            End If

            If fav.Text = "Mesigyna (Estradiol Smg, norethisterone 50mg) vial IM every month" Then

                mylist.Items.Add("Mesigyna amp(169)")

            End If

            ' Two 0.75 mg tablets once is 1.5 mg, against 0.75 mg for Blan B.
            If fav.Text = "Contraplan II (levonorgestrel 0.75mg) 2 tab once" Then

                mylist.Items.Add("Contraplan II tab(170)")

            End If
            If fav.Text = "Blan B (levonorgestrel 0.75mg) 1 tab once" Then

                mylist.Items.Add("Blan B tab(171)")

            End If
            ' Only this branch looks for the EllaOne text. International and Local are never
            ' compared with it, so it can be appended only as a favourite.
            If fav.Text = "EllaOne (Ulipristal acetate 30mg) tab once" Then

                mylist.Items.Add("EllaOne tab(172)")

            End If
            ' EllaOne and NorPregna are both ulipristal 30 mg once, and both labels end in (172).
            If fav.Text = "NorPregna (Ulipristal acetate 30mg) tab once" Then

                mylist.Items.Add("NorPregna tab(172)")

            End If
            If fav.Text = "No Gravida (Nonoxynol 100mg) vaginal supp. as needed" Then

                mylist.Items.Add("No Gravida v. supp(173)")

            End If
            If fav.Text = "Sendocin 9 (Nonoxynol 100mg) vaginal supp. as needed" Then

                mylist.Items.Add("Sendocin 9 v. supp(174)")

            End If
            ' Without a leading space this text appends "Profen tab(175)", while the spaced text
            ' above appends (48).
            If fav.Text = "Profen (Ibuprofen) 600 mg tab PO once daily during menses" Then

                mylist.Items.Add("Profen tab(175)")

            End If


            ' These "tab daily" texts append (180) to (185), one label per brand.
            If fav.Text = "Microcept (EE 0.03mg, levonorgestrel 0.15mg) tab daily" Then

                mylist.Items.Add("Microcept tab(180)")

            End If
            If fav.Text = "Nordette (EE 0.03mg, levonorgestrel 0.15mg) tab daily" Then

                mylist.Items.Add("Nordette tab(181)")

            End If
            If fav.Text = "Cilest (EE 0.035mg, norgestimate 0.25mg) tab daily" Then

                mylist.Items.Add("Cilest tab(182)")

            End If
            If fav.Text = "Gynera (EE 0.03mg, gestodene 0.075mg) tab daily" Then

                mylist.Items.Add("Gynera tab(183)")

            End If
            If fav.Text = "Yasmin (EE 0.03mg, drospirenone 3mg) tab daily" Then

                mylist.Items.Add("Yasmin tab(184)")

            End If
            If fav.Text = "Enpresse (ethinyl estradiol 0.03 mg, levonorgestrel 0.05 mg) tab daily" Then

                mylist.Items.Add("Enpresse tab(185)")

            End If
            ' Monthly is 12 amps a year, against 13 for every 4 weeks (202).
            If fav.Text = "Zoladex (Goserelin) 3.6 mg SC amp every month" Then

                mylist.Items.Add("Zoladex amp(190)")

            End If
            ' 150 mg daily up to 200 mg twice daily is 150 to 400 mg a day.
            If fav.Text = "Orilissa (Elagolix) 150 mg tab daily, up to 200 mg twice daily" Then

                mylist.Items.Add("Orilissa tab(191)")

            End If
            ' Here too, every 6 hours means four 600 mg doses, 2400 mg a day, with neither figure
            ' in the label.
            If fav.Text = "Profen (Ibuprofen) 600 mg tab PO every 6 hours" Then

                mylist.Items.Add("Profen tab(192)")

            End If

            ' Four 600 mg doses a day is 2400 mg, appended as "Ibuprofen tab(193)".
            If fav.Text = "Ibuprofen (Ibuprofen) 600 mg tab PO every 6 hours" Then

                mylist.Items.Add("Ibuprofen tab(193)")

            End If

            If fav.Text = "Advil (Ibuprofen) 600 mg tab PO every 6 hours" Then

                mylist.Items.Add("Advil tab(194)")

            End If

            ' Every 4 weeks is 52 / 4 = 13 amps a year.
            If fav.Text = "Zoladex (Goserelin) 3.6 mg SC amp every 4 weeks" Then

                mylist.Items.Add("Zoladex amp(202)")

            End If

            ' About 180 tablets of 100 mg, roughly 18 g over 6 months.
            If fav.Text = "Provera (Medroxyprogesterone) 100mg tab once daily for 6 months" Then

                mylist.Items.Add("Provera tab(216)")

            End If

            ' A quarter of a 200 mg tablet is 50 mg a day, about 9 g over 6 months.
            If fav.Text = "Mifeprix (modroxyprogesterone) 200mg tab 1/4 tab daily for 6 months" Then

                mylist.Items.Add("Mifeprix tab(217)")

            End If

            ' As above, this text matches only the plain once-daily letrozole regimen, not the
            ' 5-day cycle text further down.
            If fav.Text = "Letrozole (Letrozole) 2.5 mg tab once daily" Then

                mylist.Items.Add("Letrozole tab(220)")

            End If
            If fav.Text = "Femara (Letrozole) 2.5 mg tab once daily" Then

                mylist.Items.Add("Femara tab(221)")

            End If

            ' "once/day" with no duration appends "Steronate tab(222)", never the (2) label.
            If fav.Text = "Steronate (Norethindrone acetate) 5 mg tab PO once/day" Then

                mylist.Items.Add("Steronate tab(222)")

            End If
            If fav.Text = "Aygestin (Norethindrone acetate) 5 mg tab PO once/day" Then

                mylist.Items.Add("Aygestin tab(223)")

            End If
            If fav.Text = "Cidolut Nor (Norethindrone acetate) 5 mg tab PO once/day" Then

                mylist.Items.Add("Cidolut Nor tab(224)")

            End If
            If fav.Text = "Ortho cal (calcium carbonate 1000mg, vitamin D 400IU) tab once daily" Then

                mylist.Items.Add("Ortho cal tab(225)")

            End If
            ' 0.3 mg once daily, appended as "Premarin tab(226)".
            If fav.Text = "Premarin (Conjugated estrogen) 0.3 mg tab once daily [continuous or cyclic 25/5]" Then

                mylist.Items.Add("Premarin tab(226)")

            End If
            ' Half of 0.625 mg is 0.3125 mg a day, appended as "Premarin tab(227)".
            If fav.Text = "Premarin (Conjugated estrogen) 0.625 mg 1/2 tab once daily [continuous or cyclic 25/5]" Then

                mylist.Items.Add("Premarin tab(227)")

            End If
            ' Two 100 mg capsules a day for 14 days is 2800 mg per cycle.
            If fav.Text = "Prometrium (micronized progesterone) 100 mg - 2 caps PO once daily at bedtime for the last 14 days of estrogen treatment per cycle" Then

                mylist.Items.Add("Prometrium cap(228)")

            End If

            ' The same 2800 mg per cycle as Prometrium (228), under the Progest brand.
            If fav.Text = "Progest (micronized progesterone) 100 mg cap - 2 caps PO once daily at bedtime for the last 14 days of estrogen treatment per cycle" Then

                mylist.Items.Add("Progest cap(229)")

            End If

            If fav.Text = "Estracomb tts (Estraderm 50mg, estragest 25mg) transdermal patch, once weekly" Then

                mylist.Items.Add("Estracomb tts patch(230)")

            End If

            ' 0.5 g twice weekly for 3 weeks is 3 g of cream per cycle.
            If fav.Text = "Premarin (Conjugated estrogen) 0.625 mg vaginal cream 0.5 gram twice weekly; 3 weeks and 1 week off" Then

                mylist.Items.Add("Premarin v. cream(231)")

            End If

            ' Four weeks each of daily, alternate-day and twice-weekly use is about 50
            ' applications.
            If fav.Text = "Clobetasol propionate (clobetasol propionate) 0.05% ointment once daily, once-daily for 4 weeks, then alternate days for 4 weeks, and 4 weeks of twice weekly application" Then

                mylist.Items.Add("Clobetasol ointment(237)")

            End If

            ' Clobitat and Clovacort below both append a label ending in (238).
            If fav.Text = "Clobitat (clobetasol propionate) 0.05% ointment once daily, once-daily for 4 weeks, then alternate days for 4 weeks, and 4 weeks of twice weekly application" Then

                mylist.Items.Add("Clobitat ointment(238)")

            End If

            If fav.Text = "Clovacort (clobetasol propionate) 0.05% ointment once daily, once-daily for 4 weeks, then alternate days for 4 weeks, and 4 weeks of twice weekly application" Then

                mylist.Items.Add("Clovacort ointment(238)")

            End If

            ' Protopic is 0.1% once daily and Tarolimus 0.03% twice daily.
            If fav.Text = "Protopic (Tacrolimus) 0.1% ointment once daily, stop after remission" Then

                mylist.Items.Add("Protopic ointment(239)")

            End If

            If fav.Text = "Tarolimus (Tacrolimus) 0.03% ointment twice daily, stop after remission" Then

                mylist.Items.Add("Tarolimus ointment(240)")

            End If

            ' Tolterodine 4 mg once daily, labelled "tab" for Incont LA and "cap" for the two
            ' brands after it.
            If fav.Text = "Incont LA (Tolterodine Tartrate) 4mg tab once daily" Then

                mylist.Items.Add("Incont LA tab(241)")

            End If

            If fav.Text = "Detrusitol retard (Tolterodine Tartrate) 4mg cap once daily" Then

                mylist.Items.Add("Detrusitol retard cap(242)")

            End If

            If fav.Text = "Detrol LA (Tolterodine Tartrate) 4mg cap once daily" Then

                mylist.Items.Add("Detrol LA cap(243)")

            End If

            If fav.Text = "Uripan XR (Oxybutynin) 10mg tab once daily" Then

                mylist.Items.Add("Uripan XR tab(244)")

            End If


            If fav.Text = "Betmiga (mirabegron) 50 mg tab once daily" Then

                mylist.Items.Add("Betmiga tab(245)")

            End If

            If fav.Text = "Myrbetriq (mirabegron) 50 mg tab once daily" Then

                mylist.Items.Add("Myrbetriq tab(246)")

            End If

            ' 10 to 14 tablets over 5 to 7 days.
            If fav.Text = "Septazole forte (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5-7 days" Then

                mylist.Items.Add("Septazole forte tab(247)")

            End If
            If fav.Text = "Septrin DS (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5-7 days" Then

                mylist.Items.Add("Septrin DS tab(248)")

            End If
            If fav.Text = "Bactrim DS (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5-7 days" Then

                mylist.Items.Add("Bactrim DS(249)")

            End If

            ' 10 to 14 tablets of 100 mg, 1 to 1.4 g.
            If fav.Text = "Macrobid (nitrofurantoin monohydrate/macrocrystals) 100 mg tab twice daily for 5-7 days" Then

                mylist.Items.Add("Macrobid tab(250)")

            End If
            If fav.Text = "Macrofuran (nitrofurantoin monohydrate/macrocrystals) 100 mg tab twice daily for 5-7 days" Then

                mylist.Items.Add("Macrofuran tab(251)")

            End If
            ' 6 tablets of 250 mg, 1.5 g over 3 days.
            If fav.Text = "Ciprobay (ciprofloxacin) 250 mg tab twice daily for 3 days" Then

                mylist.Items.Add("Ciprobay tab(252)")

            End If
            If fav.Text = "Ciprocin (ciprofloxacin) 250 mg tab twice daily for 3 days" Then

                mylist.Items.Add("Ciprocin tab(253)")

            End If
            ' 21 capsules of 250 mg, 5.25 g over 7 days.
            If fav.Text = "Bacticlor (cefaclor) 250 mg cap three times daily for 7 days" Then

                mylist.Items.Add("Bacticlor tab(254)")

            End If
            ' Clomid, Clomifert, Letrozole, Femara and HMG all append labels ending in (255).
            If fav.Text = "Clomid (Clomiphene citrate) 50mg tablet once daily for 5 days starting from day 3-5 of the cycle" Then

                mylist.Items.Add("Clomid tab(255)")

            End If
            If fav.Text = "Clomifert (Clomiphene citrate) 50mg tablet once daily for 5 days starting from day 3-5 of the cycle" Then

                mylist.Items.Add("Clomifert tab(255)")

            End If
            ' Five 2.5 mg tablets is 12.5 mg, ending on day 7 to 9 of the cycle.
            If fav.Text = "Letrozole (Letrozole) 2.5 mg tab once daily for 5 days starting from day 3-5 of the cycle" Then


                mylist.Items.Add("Letrozole tab(255)")

            End If
            If fav.Text = "Femara (Letrozole) 2.5 mg tab once daily for 5 days starting from day 3-5 of the cycle" Then

                mylist.Items.Add("Femara tab(255)")

            End If

            ' From the gonadotropin entries onward, this branch checks the same texts in the same
            ' order as the first branch. Adding a product to one branch and not the other makes it
            ' selectable by only one path.
            If fav.Text = "Pergonal (HMG [75IU FSH, 75IU LH] amp starting on day 2 of the cycle" Then


                ' The label uses "HMG" instead of the Pergonal brand.
                mylist.Items.Add("HMG amp(255)")

            End If
            If fav.Text = "Gonal F 75 (75IU FSH) syringe" Then


                ' Gonal F 75, 150 and 300 append (256) to (258). The 900 pen is appended without a
                ' number.
                mylist.Items.Add("Gonal F 75 amp(256)")

            End If
            If fav.Text = "Gonal F 150 (150IU FSH) amp" Then


                mylist.Items.Add("Gonal F 150 amp(257)")

            End If
            If fav.Text = "Gonal F 300 (300IU FSH) prefpen" Then


                mylist.Items.Add("Gonal F 300 amp(258)")

            End If
            ' Labels from (259) on have a space before the parenthesised number.
            If fav.Text = "Choriomon 5000 [5000IU HCG] vial" Then


                mylist.Items.Add("Choriomon 5000 (259)")

            End If
            If fav.Text = "Choriofactor 5000 (HMG [5000IU HCG] amp" Then


                mylist.Items.Add("Choriofactor 5000 (260)")

            End If
            ' As in the first branch, only the 500 mg start reaches the label. The weekly steps up
            ' to 1500 mg a day stay in the regimen text.
            If fav.Text = "Glucolight XR (Metformin) 500 mg PO once daily with dinner; increae by 500 mg/day every Week; targeting 1500 mg/day" Then


                mylist.Items.Add("Glucolight XR 500 (261)")

            End If
            ' The same figures apply here: 2 × 25 mg twice daily is 100 mg a day, labelled "25mg".
            If fav.Text = "Aldactone (Spironolactone) 25 mg 2 tab twice daily" Then


                mylist.Items.Add("Aldactone 25mg (263)")

            End If
            If fav.Text = "Flornith 13.9% (Eflornithine hcl) cream applied twice daily" Then


                mylist.Items.Add("Flornith cream (264)")

            End If
            ' 120 mg three times a day is 360 mg a day.
            If fav.Text = "Orlistat (Orlistat) 120 mg cap orally 3 times a day with each main meal" Then


                mylist.Items.Add("Orlistat cap (266)")

            End If
            ' As in the first branch, labels from here on carry no number in parentheses.
            If fav.Text = "Nolvadex (Tamoxifen) 20 mg tab once daily for 5 days starting from day 3-5 of the cycle" Then


                mylist.Items.Add("Nolvadex tab")

            End If
            ' IVF-M 75 and 150 carry the IU figure in both text and label.
            If fav.Text = "IVF-M 75 (75 IU] vial" Then


                mylist.Items.Add("IVF-M 75 vial")

            End If
            If fav.Text = "IVF-M 150 (150 IU] vial" Then


                mylist.Items.Add("IVF-M 150 vial")

            End If
            If fav.Text = "Menopure 75 (75 IU] vial" Then


                mylist.Items.Add("Menopure 75 vial")

            End If
            If fav.Text = "Menogone 75 (75 IU] vial" Then


                mylist.Items.Add("Menogone 75 vial")

            End If
            If fav.Text = "Merional 75 (75 IU] vial" Then


                mylist.Items.Add("Merional 75 vial")

            End If
            If fav.Text = "MerioFort 75 (75 IU] vial" Then


                mylist.Items.Add("MerioFort 75 vial")

            End If
            If fav.Text = "MerioFort 150 (150 IU] vial" Then


                mylist.Items.Add("MerioFort 150 vial")

            End If
            ' Fostimon 75 and 150 differ only in strength.
            If fav.Text = "Fostimon 75 (75IU FSH) vial" Then


                mylist.Items.Add("Fostimon 75 vial")

            End If
            If fav.Text = "Fostimon 150 (150IU FSH) vial" Then


                mylist.Items.Add("Fostimon 150 vial")

            End If
            If fav.Text = "Bravelle 75 (75IU FSH) vial" Then


                mylist.Items.Add("Bravelle 75 vial")

            End If
            ' Each Follitrope strength is its own exact text and label, from 75 to 300.
            If fav.Text = "Follitrope 75 (75IU FSH) pre-filled syringe" Then


                mylist.Items.Add("Follitrope 75 syringe")

            End If
            If fav.Text = "Follitrope 150 (150IU FSH) pre-filled syringe" Then


                mylist.Items.Add("Follitrope 150 syringe")

            End If
            If fav.Text = "Follitrope 225 (225IU FSH) pre-filled syringe" Then


                mylist.Items.Add("Follitrope 225 syringe")

            End If
            If fav.Text = "Follitrope 300 (300IU FSH) pre-filled syringe" Then


                mylist.Items.Add("Follitrope 300 syringe")

            End If
            ' The 900 IU pen is the largest Gonal F strength, and its label has no number.
            If fav.Text = "Gonal F 900 (900IU FSH) prefpen" Then


                mylist.Items.Add("Gonal F 900 prefpen")

            End If
            If fav.Text = "Puregone 100 (100IU FSH) vial" Then


                mylist.Items.Add("Puregone 100 vial")

            End If
            If fav.Text = "Gonapure 75 (75IU FSH) vial" Then


                mylist.Items.Add("Gonapure 75 vial")

            End If
            If fav.Text = "Gonapure 150 (150IU FSH) vial" Then


                mylist.Items.Add("Gonapure 150 vial")

            End If
            If fav.Text = "Luvaris 75 (75IU LH) vial" Then


                mylist.Items.Add("Luvaris 75 vial")

            End If
            ' 75 IU LH plus 150 IU FSH is 225 IU per vial.
            If fav.Text = "Pergoveris (75IU LH & 150IU FSH) vial" Then


                mylist.Items.Add("Pergoveris vial")

            End If
            ' 3.75 mg is 37.5 times the 0.1 mg Decapeptyl strength.
            If fav.Text = "Decapeptyl 0.1 mg syringe" Then


                mylist.Items.Add("Decapeptyl 0.1 syringe")

            End If
            If fav.Text = "Decapeptyl 3.75 mg syringe" Then


                mylist.Items.Add("Decapeptyl 3.75 syringe")

            End If
            If fav.Text = "Triptofem 0.1 mg syringe" Then


                mylist.Items.Add("Triptofem 0.1 syringe")

            End If
            ' Cetrotide and Orgalutran are both 0.25 mg, told apart by brand.
            If fav.Text = "Cetrotide 0.25 mg solvent and powder" Then


                mylist.Items.Add("Cetrotide 0.25 mg")

            End If
            If fav.Text = "Orgalutran 0.25 mg/0.5 ml syringe" Then


                mylist.Items.Add("Orgalutran 0.25 mg")

            End If
            If fav.Text = "IVF-C 5000 (HMG [5000IU HCG] vial" Then


                mylist.Items.Add("IVF-C 5000 vial")

            End If
            If fav.Text = "Ovitrelle (recombinant HCG) 250 microgram vial" Then


                mylist.Items.Add("Ovitrelle 250 mcg vial")

            End If
            ' 400 mg twice daily is 800 mg a day vaginally.
            If fav.Text = "Prontogest 400 mg vaginal supp, twice daily" Then


                mylist.Items.Add("Prontogest 400 vag supp")

            End If
            If fav.Text = "Prontogest 100 mg IM, once daily" Then


                mylist.Items.Add("Prontogest IM 100")

            End If
            ' 0.4 mg of folic acid a day.
            If fav.Text = "Folic acid 400 mcg cap, once daily" Then


                mylist.Items.Add("Folic acid 400 cap")

            End If
            If fav.Text = "Cycloprognova tab (white tabs only) once daily" Then


                mylist.Items.Add("Cycloprognova tab (wt)")

            End If
            ' This is the last favourite check. A fav text that matched nothing above leaves
            ' mylist unchanged, and International and Local are never consulted as a fallback.
            If fav.Text = "Estrofem 2 mg tab, once daily" Then

                ' Estrofem 2 mg once daily, appended as "Estrofem tab".
                mylist.Items.Add("Estrofem tab")
            End If

        End If

    End Sub
End Class
