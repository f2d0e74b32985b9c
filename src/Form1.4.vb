' Turns the regimens picked in the Local and International lists into short drug labels that are
' appended to mylist when Button1 is clicked. The handler compares each control's Text with a
' fixed table of full regimen strings. On an exact match it adds the label paired with that
' string. Local and International tests are interleaved, so one click can add an entry from each
' control. Only the "Menstrual migraines" topic in General_item changes the flow: it gates its own
' rows, empties Warning, and clears both regimen lists before the remaining rows are tested.
' mylist only grows in this code; nothing here removes an entry from it.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Click handler for the add button. Each test below is a separate If rather than ElseIf, so
    ''' every click runs through the whole table and checks both lists. A Local match and an
    ''' International match on the same click add two entries. Each regimen text is tested once in
    ''' its list, so a regimen listed under several topics adds one entry. Nothing is ever removed
    ''' from mylist here, so clicking again with the same selection appends the same labels again.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Each row pairs one regimen string with a short label. The test is equality on the whole
        ' Text, so a regimen worded differently by even one character, such as a leading or
        ' trailing space, adds nothing. The label is a separate literal rather than being taken
        ' from the regimen text. Rewording a regimen in its list therefore means editing only the
        ' condition here, and the label stays as written.
        If International.Text = "Provera (MPA) 10 mg PO once daily 7 days" Then mylist.Items.Add("Provera 10 mg")
        ' Different regimens can share one label. This row and the "1-2/daily" Steronate row
        ' further down both add "Steronate 5mg". mylist records the product and strength but not
        ' which schedule was chosen.
        If Local.Text = "Steronate (Norethindrone acetate) 5 mg tab PO once daily for 7 days" Then mylist.Items.Add("Steronate 5mg")
        If Local.Text = "Cidolut Nor (Norethindrone acetate) 5 mg tab PO once daily for 7 days" Then mylist.Items.Add("Cidulot nor 5mg")
        If Local.Text = "Utrogestan (Micronized Progesterone) 200 mg cap X 2 oral daily for 7 days" Then mylist.Items.Add("Utrogestan 200mg")
        If International.Text = "Premarin (Conjugated equine estrogen) tab 1.25mg PO once daily 21 days" Then mylist.Items.Add("Premarin 1.25mg")
        If International.Text = "Ovestin (Estradiol) 2mg tab (or 1mg X 2) PO once daily for 21 days" Then mylist.Items.Add("Ovestin 2mg")
        ' Cabergoline rows are split by control: Dostinex is tested against International, while
        ' Cabergamoun and Elonda are tested against Local. Picking Elonda and Dostinex adds two
        ' labels. Cabergamoun and Elonda can never both add on one click, because Local.Text holds
        ' a single string.
        If International.Text = "Dostinex (Cabergoline) tab 0.5 mg PO once weekly" Then mylist.Items.Add("Dostinex 0.5mg")
        If Local.Text = "Cabergamoun (Cabergoline) tab 0.5 mg PO once weekly" Then mylist.Items.Add("Cabergamoun 0.5mg")
        If Local.Text = "Elonda (Cabergoline) 0.5 mg tab PO once weekly" Then mylist.Items.Add("Elonda 0.5mg")
        If International.Text = "Parlodel (Bromocriptine) 2.5 mg tab PO once daily" Then mylist.Items.Add("Parlodel 2.5mg")
        If International.Text = "Lactodel (Bromocriptine) 2.5 mg tab PO once daily" Then mylist.Items.Add("Lactodel 2.5mg")
        If Local.Text = "Dopagon (Bromocriptine) 2.5 mg tab PO once daily" Then mylist.Items.Add("Dopagon 2.5mg")
        If International.Text = "Norprolac (Quinagolide) 75 mcg tab PO once daily" Then mylist.Items.Add("Norprolac 75 mcg")
        If Local.Text = "Microcept (EE 0.03mg, levonorgestrel 0.15mg) tab 3 times/day for 7 days" Then mylist.Items.Add("Microcept tab")
        If International.Text = "Cilest (EE 0.035mg, norgestimate 0.25mg) tab 3 times/day for 7 days" Then mylist.Items.Add("Cilest tab")
        If International.Text = "Gynera (EE 0.03mg, gestodene 0.075mg) tab 3 times/day for 7 days" Then mylist.Items.Add("Gynera tab")
        If International.Text = "Yasmin (EE 0.03mg, drospirenone 3mg) tab 3 times/day for 7 days" Then mylist.Items.Add("Yasmin tab")
        If Local.Text = "Primperan (Metoclopramide) 10mg tab up to 3 times/day as needed for nausea" Then mylist.Items.Add("Primpran 10mg")
        If International.Text = "Motilium (domperidone) 10mg tab up to 3 times/day as needed for nausea" Then mylist.Items.Add("Motilium 10mg")
        If Local.Text = "Steronate (Norethindrone acetate) 5 mg tab PO 1-2/daily for 7 days" Then mylist.Items.Add("Steronate 5mg")
        If Local.Text = "Cidolut Nor (Norethindrone acetate) 5 mg tab PO 1-2/daily for 7 days" Then mylist.Items.Add("Cidolut Nor 5mg")
        ' Entries land in mylist in line order, not grouped by control. With Local.Text equal to
        ' this Kapron string and International.Text equal to the Cyklokapron string on the next
        ' line, one click appends "Kapron 500mg" and then "Cyklokapron 500mg". Where an
        ' International row comes before a Local row, as with Provera and Steronate at the top,
        ' the International label is appended first.
        If Local.Text = "Kapron (Tranexamic acid) 500 mg tab PO 3 times daily till bleeding stops" Then mylist.Items.Add("Kapron 500mg")
        If International.Text = "Cyklokapron (Tranexamic acid) 500 mg tab PO 3 times daily till bleeding stops" Then mylist.Items.Add("Cyklokapron 500mg")
        ' The goserelin rows across the handler are separate strings, each matched on its own: 3.6
        ' mg once, 10.8 mg every 3 months, 3.6 mg every 3 months, every month and every 4 weeks.
        ' All of them append the same "Zoladex amp" label.
        If International.Text = "Zoladex (Goserelin) 3.6 mg SC amp once" Then mylist.Items.Add("Zoladex amp")
        If International.Text = "Nordette (EE 0.03mg, levonorgestrel 0.15mg) tab 3 times/day for 7 days" Then mylist.Items.Add("Nordette tab")
        If International.Text = "Enpresse (ethinyl estradiol 0.03 mg, levonorgestrel 0.05 mg) tab 3 times/day for 7 days" Then mylist.Items.Add("Enpresse tab")
        If Local.Text = "Steronate (Norethindrone acetate) 5 mg tab PO 1-2/daily from day 16 to 25 of the cycle" Then mylist.Items.Add("Steronate 5mg")
        If International.Text = "Aygestin (Norethindrone acetate) 5 mg tab PO 1-2/daily from day 16 to 25 of the cycle" Then mylist.Items.Add("Aygestin 5mg")
        If Local.Text = "Cidolut Nor (Norethindrone acetate) 5 mg tab PO 1-2/daily from day 16 to 25 of the cycle" Then mylist.Items.Add("Cidolut Nor 5mg")
        If Local.Text = "Kapron (Tranexamic acid) 500 mg tab PO 3 times daily during menses (maximum 5 days)" Then mylist.Items.Add("Kapron 500mg")
        If International.Text = "Cyklokapron (Tranexamic acid) 500 mg tab PO 3 times daily during menses (maximum 5 days)" Then mylist.Items.Add("Cyklokapron 500mg")
        If International.Text = "Zoladex (Goserelin) 10.8 mg SC amp every 3 months" Then mylist.Items.Add("Zoladex amp")
        If Local.Text = "Danazant (Danazol) 200 mg cap PO once daily for 3 months" Then mylist.Items.Add("Danazant 200mg")
        If International.Text = "Danazol (Danazol) 200 mg cap PO once daily for 3 months" Then mylist.Items.Add("Danazol 200mg")
        If International.Text = "Danol (Danazol) 200 mg cap PO once daily for 3 months" Then mylist.Items.Add("Danol 200mg")
        ' This condition begins with a space, so it matches only a Local.Text that also begins
        ' with one. If the list holds the same words without the space, this row is skipped. The
        ' later Profen "during menses" row then matches instead and appends "Profen tab" rather
        ' than "Profen 600mg".
        If Local.Text = " Profen (Ibuprofen) 600 mg tab PO once daily during menses" Then mylist.Items.Add("Profen 600mg")
        If International.Text = "Ibuprofen (Ibuprofen) 600 mg tab PO once daily during menses" Then mylist.Items.Add("Ibuprofen 600mg")
        If International.Text = "Advil (Ibuprofen) 600 mg tab PO once daily during menses" Then mylist.Items.Add("Advil 600mg")
        If Local.Text = "Haemostop (Etamsylate) 500 mg tab PO 3 times daily during menses" Then mylist.Items.Add("Haemostop 500mg")
        If International.Text = "Dicynone (Etamsylate) 500 mg tab PO 3 times daily during menses" Then mylist.Items.Add("Dicynone 500mg")
        ' The rows inside this block are tested only when the topic text equals "Menstrual
        ' migraines" exactly. Every row outside the block is tested whatever General_item shows.
        ' Local and International may therefore hold regimens from different topics and still both
        ' add labels.
        If General_item.Text = "Menstrual migraines" Then
            ' Warning is emptied whenever this topic is selected, even when neither list matches
            ' any row in the block.
            Warning.Text = ""
            ' These ibuprofen strings end at "once daily", unlike the "during menses" and "every 6
            ' hours" rows elsewhere. A given Text therefore matches only one of the ibuprofen
            ' rows.
            If Local.Text = "Profen (Ibuprofen) 600 mg tab PO once daily" Then mylist.Items.Add("Profen 600mg")
            If International.Text = "Ibuprofen (Ibuprofen) 600 mg tab PO once daily" Then mylist.Items.Add("Ibuprofen 600mg")
            If International.Text = "Advil (Ibuprofen) 600 mg tab PO once daily" Then mylist.Items.Add("Advil 600mg")
            If Local.Text = "No-Migrain z (Zolmitriptan) 2.5 mg tab PO twice daily starting 2 days before expected headache" Then mylist.Items.Add("No-Migrain Z 2.5mg")
            If International.Text = "Zomig (Zolmitriptan) 2.5 mg tab PO twice daily starting 2 days before expected headache" Then mylist.Items.Add("Zomig 2.5mg")
            If International.Text = "Frova (Frovatriptan) 2.5 mg tab 4 tab then twice daily starting 2 days before expected headache" Then mylist.Items.Add("Frova 2.5mg")
            If International.Text = "Sandoz magnesium (Magnesium) tab 120mg PO once daily from day 15 of the cycle" Then mylist.Items.Add("Sandoz magnesium 120mg")
            If International.Text = "Estrace (Estradiol) 1mg tab PO once daily during mesntrual week" Then mylist.Items.Add("Estrace 1mg")
            If International.Text = "Ovestin (Estradiol) 1mg tab PO once daily during mesntrual week" Then mylist.Items.Add("Ovestin 1mg")
            ' Both regimen lists are emptied only after the tests above have read their Text.
            Local.Items.Clear()
            ' The clear runs on every click with this topic, whether or not anything matched. A
            ' further click on the same topic finds both lists holding no items.
            International.Items.Clear()
        End If
        ' These rows run after the migraine block. For that topic they test whatever Text the two
        ' controls report once their items have been cleared. For every other topic they test the
        ' selection as shown.
        If Local.Text = "Deprestat (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle" Then mylist.Items.Add("Deprestat 50mg")
        If International.Text = "Lustral (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle" Then mylist.Items.Add("Lustral 50mg")
        If International.Text = "Zoloft (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle" Then mylist.Items.Add("Zoloft 50mg")
        If International.Text = "Prozac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle" Then mylist.Items.Add("Prozac 10mg")
        If Local.Text = "Alzac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle" Then mylist.Items.Add("Alzac 10mg")
        If Local.Text = "Philozac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle" Then mylist.Items.Add("Philozac 10mg")
        If International.Text = "Xanax (Alprazolam) 0.25mg tab PO twice daily" Then mylist.Items.Add("Xanax 0.25mg")
        If Local.Text = "Zolapar (Alprazolam) 0.25mg tab PO twice daily" Then mylist.Items.Add("Zolapar 0.25mg")
        ' This Yasmin string differs from the "3 times/day", "once daily" and "daily" Yasmin rows
        ' only in its schedule words. All four append "Yasmin tab".
        If International.Text = "Yasmin (EE 0.03mg, drospirenone 3mg) tab once daily with a 4-day bill-free interval monthly" Then mylist.Items.Add("Yasmin tab")
        If International.Text = "Zoladex (Goserelin) 3.6 mg SC amp every 3 months" Then mylist.Items.Add("Zoladex amp")
        If Local.Text = "Steronate (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period" Then mylist.Items.Add("Steronate tab")
        If International.Text = "Aygestin (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period" Then mylist.Items.Add("Aygestin tab")
        If Local.Text = "Cidolut Nor (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period" Then mylist.Items.Add("Cidolut Nor tab")
        ' Three Flagyl regimens append "Flagyl tab": this one, the "4 tabs once" row and the "2
        ' tabs daily" row below. mylist cannot tell them apart.
        If International.Text = "Flagyl (Metronidazole) 500 mg tab PO twice daily for 7 days" Then mylist.Items.Add("Flagyl tab")
        If International.Text = "Dalacin (Clindamycin) 2% vaginal cream 5 gms daily for 5 days" Then mylist.Items.Add("Dalacin v. cream")
        If Local.Text = "Vagiclind (Clindamycin) 2% vaginal cream 5 gms daily for 5 days" Then mylist.Items.Add("Vagiclind v. cream")
        ' Metron appears in two Local rows, one for 5 days and one for 6 months, and both add
        ' "Metron v. gel". The Metronidazole gel is tested against Local for the 5-day schedule
        ' but against International for the 6-month one. Which control holds that string decides
        ' whether it adds anything.
        If Local.Text = "Metron (Metronidazole) 0.75% vaginal gel 5g once daily for 5 days" Then mylist.Items.Add("Metron v. gel")
        If Local.Text = "Metronidazole (Metronidazole) 0.75% vaginal gel 5g once daily for 5 days" Then mylist.Items.Add("Metronidazole v. gel")
        If Local.Text = "Metron (Metronidazole) 0.75% vaginal gel twice weekly for 6 months" Then mylist.Items.Add("Metron v. gel")
        If International.Text = "Metronidazole (Metronidazole) 0.75% vaginal gel twice weekly for 6 months" Then mylist.Items.Add("Metronidazole v. gel")
        If Local.Text = "Amriflucan (Fluconazole) 150mg cap once monthly for 6 months" Then mylist.Items.Add("Amriflucan cap")
        If International.Text = "Diflucan (Fluconazole) 150mg cap once monthly for 6 months" Then mylist.Items.Add("Diflucan cap")
        If International.Text = "Boricap (Boric acid) 600mg vaginal supp once daily for 3 weeks" Then mylist.Items.Add("Boricap v. supp")
        If Local.Text = "Flugenil (Boric acid) 600mg vaginal ovule once daily for 3 weeks" Then mylist.Items.Add("Flugenil v. ovule")
        If International.Text = "Flagyl (Metronidazole) 500mg 4 tabs once" Then mylist.Items.Add("Flagyl tab")
        If International.Text = "Flagyl (Metronidazole) 500mg 2 tabs daily for 7 days" Then mylist.Items.Add("Flagyl tab")
        If International.Text = "Fasigyn (Tinidazole) 500mg 4 tabs once" Then mylist.Items.Add("Fasigyn tab")
        If International.Text = "Tindamax (Tinidazole) 500mg 4 tabs once" Then mylist.Items.Add("Tindamax tab")
        If International.Text = "Fasigyn (Tinidazole) 500mg tab 4 times/day for 2 weeks" Then mylist.Items.Add("Fasigyn tab")
        If International.Text = "Tindamax (Tinidazole) 500mg tab 4 times/day for 2 weeks" Then mylist.Items.Add("Tindamax tab")
        ' Exact matching covers units and punctuation inside the string too, such as "USP 1% 5 g".
        ' The "7-14 days" and "14 days" clotrimazole creams are separate rows with the same label.
        If International.Text = "Clotrimazole (Clotrimazole) vaginal cream USP 1% 5 g 7-14 days" Then mylist.Items.Add("Clotrimazole v. cream")
        If Local.Text = "Candistan (Clotrimazole) 200mg vaginal tablet for 3 days" Then mylist.Items.Add("Candistan v. tab")
        If International.Text = "Canesten (Clotrimazole) 100mg vaginal tablet 2 tab daily for 3 days" Then mylist.Items.Add("Canesten v. tab")
        If Local.Text = "Gynozol (Miconazole) 2% vaginal cream daily for 7 days" Then mylist.Items.Add("Gynozol v. cream")
        If International.Text = "Gyno daktarin (Miconazole) 2% vaginal cream daily for 7 days" Then mylist.Items.Add("Gyno daktarin v. cream")
        If International.Text = "Monistat (Miconazole) 2% vaginal cream daily for 7 days" Then mylist.Items.Add("Monistat v. cream")
        If Local.Text = "Monicure (Miconazole) 200mg vaginal suppository daily for 3 days" Then mylist.Items.Add("Monicure v. supp")
        If International.Text = "Miconazole nitrate (Miconazole) 200mg vaginal suppository daily for 3 days" Then mylist.Items.Add("Miconazole nitrate v. supp")
        If International.Text = "Monistat 1 (Tioconazole) 6.5% vaginal ointment once" Then mylist.Items.Add("Monistat 1 v. ointment")
        ' Fungican and Diflucan each have rows for several schedules across the handler. Every
        ' Fungican row adds "Fungican cap" and every Diflucan row adds "Diflucan cap", whatever
        ' the schedule.
        If Local.Text = "Fungican (Fluconazole) 150mg cap once" Then mylist.Items.Add("Fungican cap")
        If International.Text = "Diflucan (Fluconazole) 150mg cap once" Then mylist.Items.Add("Diflucan cap")
        If International.Text = "Clotrimazole (Clotrimazole) vaginal cream USP 1% 5 g 14 days" Then mylist.Items.Add("Clotrimazole v. cream")
        If Local.Text = "Gynozol (Miconazole) 2% vaginal cream daily for 14 days" Then mylist.Items.Add("Gynozol v. cream")
        If International.Text = "Gyno daktarin (Miconazole) 2% vaginal cream daily for 14 days" Then mylist.Items.Add("Gyno daktarin v. cream")
        If International.Text = "Monistat (Miconazole) 2% vaginal cream daily for 14 days" Then mylist.Items.Add("Monistat v. cream")
        If Local.Text = "Fungican (Fluconazole) 150mg cap once weekly for 6 months" Then mylist.Items.Add("Fungican cap")
        If International.Text = "Diflucan (Fluconazole) 150mg cap once weekly for 6 months" Then mylist.Items.Add("Diflucan cap")
        If Local.Text = "Fungican (Fluconazole) 150mg cap 2 capsules 3 days apart" Then mylist.Items.Add("Fungican cap")
        If International.Text = "Diflucan (Fluconazole) 150mg cap 2 capsules 3 days apart" Then mylist.Items.Add("Diflucan cap")
        If International.Text = "Boricap (Boric acid) 600mg vaginal supp once daily for 2 weeks" Then mylist.Items.Add("Boricap v. supp")
        If Local.Text = "Flugenil (Boric acid) 600mg vaginal ovule once daily for 2 weeks" Then mylist.Items.Add("Flugenil v. supp")
        If International.Text = "Dalacin (Clindamycin) 2% vaginal cream 5 gms daily for 14 days" Then mylist.Items.Add("Dalacin v. cream")
        If Local.Text = "Vagiclind (Clindamycin) 2% vaginal cream 5 gms daily for 14 days" Then mylist.Items.Add("Vagiclind v. cream")
        If International.Text = "Augmentin (Amoxicillin/Clavulanic acid) 1gm tab twice daily for 5-10 days" Then mylist.Items.Add("Augmentin tab")
        If International.Text = "Zovirax (Acyclovir) tab 400mg 3 times daily for 7-10 days" Then mylist.Items.Add("Zovirax tab")
        If International.Text = "Valysernex (Valacylcovir) 1g caplet twice daily for 7-10 days" Then mylist.Items.Add("Valysernex caplet")
        If International.Text = "Zovirax (Acyclovir) tab 400mg 3 times daily for 5 days" Then mylist.Items.Add("Zovirax tab")
        If International.Text = "Valysernex (Valacylcovir) 1g caplet once daily for 5 days" Then mylist.Items.Add("Valysernex caplet")
        If International.Text = "Zovirax (Acyclovir) tab 400mg twice daily" Then mylist.Items.Add("Zovirax tab")
        ' Many rows come in pairs with the same ingredient and schedule, one brand tested per
        ' control. Choosing both brands of such a pair on one click appends both labels; in this
        ' pair the Local label comes first.
        If Local.Text = "Depo Pen (Benzathine penicillin G) 1.2 mIU vial IM once" Then mylist.Items.Add("Depo Pen amp")
        If International.Text = "Benzathine penicillin (Benzathine penicillin G) 1.2 mIU vial IM once" Then mylist.Items.Add("Benzathine penicillin amp")
        If Local.Text = "Farcodoxin (Doxycyxline) 100mg cap twice daily for 14 days" Then mylist.Items.Add("Farcodoxin cap")
        If International.Text = "Vibramycin (Doxycyxline) 100mg cap twice daily for 14 days" Then mylist.Items.Add("Vibramycin cap")
        ' Xithron and Zithromax each appear with three schedules: once, every week for 3 weeks,
        ' and every week for 2 weeks. Every one of them adds the plain "tab" label.
        If Local.Text = "Xithron (Azithromycin) 500mg 2 tablets once" Then mylist.Items.Add("Xithron tab")
        If International.Text = "Zithromax (Azithromycin) 500mg 2 tablets once" Then mylist.Items.Add("Zithromax tab")
        If Local.Text = "Cipro (Ciprofloxacin) 500mg tab twice daily for 3 days" Then mylist.Items.Add("Cipro tab")
        If International.Text = "Ciprobay (Ciprofloxacin) 500mg tab twice daily for 3 days" Then mylist.Items.Add("Ciprobay tab")
        If Local.Text = "Erythrin (erythromycin) 500mg tab 3 times daily for 7 days" Then mylist.Items.Add("Erytrin tab")
        If International.Text = "Erythrocin (erythromycin) 500mg tab 3 times daily for 7 days" Then mylist.Items.Add("Erythrocin tab")
        If Local.Text = "Xithron (Azithromycin) 500mg 2 tablets every week for 3 weeks" Then mylist.Items.Add("Xithron tab")
        If International.Text = "Zithromax (Azithromycin) 500mg 2 tablets every week for 3 weeks" Then mylist.Items.Add("Zithromax tab")
        If Local.Text = "Farcodoxin (Doxycyxline) 100mg cap twice daily for 21 days" Then mylist.Items.Add("Farcodoxin cab")
        If International.Text = "Vibramycin (Doxycyxline) 100mg cap twice daily for 21 days" Then mylist.Items.Add("Vibramycin cab")
        If Local.Text = "Ciprocin (Ciprofloxacin) 750mg tab twice daily for 21 days" Then mylist.Items.Add("Ciprocin tab")
        If International.Text = "Ciprobay (Ciprofloxacin) 750mg tab twice daily for 21 days" Then mylist.Items.Add("Ciprobay tab")
        If Local.Text = "Erythrin (erythromycin) 500mg tab 4 times daily for 21 days" Then mylist.Items.Add("Erythrin tab")
        If International.Text = "Erythrocin (erythromycin) 500mg tab 4 times daily for 21 days" Then mylist.Items.Add("Erythrocin tab")
        ' These topical rows are tested only against International. For these regimens only the
        ' International selection can add an entry, though Local may still match some other row on
        ' the same click.
        If International.Text = "Aldara (Imiquimod) cream 5% 3 times/week for 16 weeks at bedtime - wash after 6-10 hrs" Then mylist.Items.Add("Aldara cream")
        If International.Text = "Podophyllin resin (Podophyllin) paint twice daily for 3 days - Repeat each week for 4 weeks" Then mylist.Items.Add("Podophyllin resin paint")
        If International.Text = "Veregen (Sinecatechins) 15% ointment 3 times daily up to 16 weeks" Then mylist.Items.Add("Veregen ointment")
        If International.Text = "TCA (trichloracetic acid) 80%, repeated weekly as indicated" Then mylist.Items.Add("TCA 80%")
        If International.Text = "Ceftriaxone (Ceftriaxone) 250mg IM once" Then mylist.Items.Add("Ceftriaxone IM")
        If Local.Text = "Cefaxone (Ceftriaxone) 250mg IM once" Then mylist.Items.Add("Cefaxone IM")

        ' The blank lines only separate groups. The tests keep running one after another with no
        ' branching between them.
        If Local.Text = "Xithron (Azithromycin) 500mg 2 tablets every week for 2 weeks" Then mylist.Items.Add("Xithron tab")
        If International.Text = "Zithromax (Azithromycin) 500mg 2 tablets every week for 2 weeks" Then mylist.Items.Add("Zithromax tab")


        ' The contraceptive "once daily" strings and the "daily" strings further down are distinct
        ' texts that map to the same labels. Either wording in the list adds the same entry; for
        ' example, both Microcept rows add "Microcept tab".
        If Local.Text = "Microcept (EE 0.03mg, levonorgestrel 0.15mg) tab once daily" Then mylist.Items.Add("Microcept tab")
        If International.Text = "Nordette (EE 0.03mg, levonorgestrel 0.15mg) tab once daily" Then mylist.Items.Add("Nordette tab")
        If International.Text = "Cilest (EE 0.035mg, norgestimate 0.25mg) tab once daily" Then mylist.Items.Add("Cilest tab")
        If International.Text = "Gynera (EE 0.03mg, gestodene 0.075mg) tab once daily" Then mylist.Items.Add("Gynera tab")
        If International.Text = "Yasmin (EE 0.03mg, drospirenone 3mg) tab once daily" Then mylist.Items.Add("Yasmin tab")
        If International.Text = "Enpresse (ethinyl estradiol 0.03 mg, levonorgestrel 0.05 mg) tab once daily" Then mylist.Items.Add("Enpresse tab")
        If International.Text = "Mercilon (ethinyl oestradiol 0.02mg, desogestrel 0.15mg) tab once daily" Then mylist.Items.Add("Mercilon tab")
        If International.Text = "Evra (ethinyl estradiol, norelgestromin) transdermal patch once weekly for 3 weeks" Then mylist.Items.Add("Evra patch")
        If International.Text = "NuvaRing (ethinyl estradiol, etonogestrel) vaginal ring for 3 weeks" Then mylist.Items.Add("NuvaRing v. ring")
        If International.Text = "Microlut (levonorgestrel 0.03mg) tab once daily" Then mylist.Items.Add("Microlut tab")
        If International.Text = "Cerazette (desogestrel 0.075mg) tab once daily" Then mylist.Items.Add("Cerazette tab")
        If International.Text = "Depo provera (modroxyprogesterone) 150mg vial IM every 3 months" Then mylist.Items.Add("Depo provera vial")
        If International.Text = "Mesigyna (Estradiol Smg, norethisterone 50mg) vial IM every month" Then mylist.Items.Add("Mesigyna amp")
        If Local.Text = "Contraplan II (levonorgestrel 0.75mg) 2 tab once" Then mylist.Items.Add("Contraplan II tab")
        If International.Text = "Blan B (levonorgestrel 0.75mg) 1 tab once" Then mylist.Items.Add("Blan B tab")
        If International.Text = "EllaOne (Ulipristal acetate 30mg) tab once" Then mylist.Items.Add("EllaOne tab")
        If International.Text = "NorPregna (Ulipristal acetate 30mg) tab once" Then mylist.Items.Add("NorPregna tab")
        If Local.Text = "No Gravida (Nonoxynol 100mg) vaginal supp. as needed" Then mylist.Items.Add("No Gravida v. supp")
        If International.Text = "Sendocin 9 (Nonoxynol 100mg) vaginal supp. as needed" Then mylist.Items.Add("Sendocin 9 v. supp")
        If Local.Text = "Profen (Ibuprofen) 600 mg tab PO once daily during menses" Then mylist.Items.Add("Profen tab")
        If Local.Text = "Microcept (EE 0.03mg, levonorgestrel 0.15mg) tab daily" Then mylist.Items.Add("Microcept tab")
        If International.Text = "Nordette (EE 0.03mg, levonorgestrel 0.15mg) tab daily" Then mylist.Items.Add("Nordette tab")
        If International.Text = "Cilest (EE 0.035mg, norgestimate 0.25mg) tab daily" Then mylist.Items.Add("Cilest tab")
        If International.Text = "Gynera (EE 0.03mg, gestodene 0.075mg) tab daily" Then mylist.Items.Add("Gynera tab")
        If International.Text = "Yasmin (EE 0.03mg, drospirenone 3mg) tab daily" Then mylist.Items.Add("Yasmin tab")
        If International.Text = "Enpresse (ethinyl estradiol 0.03 mg, levonorgestrel 0.05 mg) tab daily" Then mylist.Items.Add("Enpresse tab")
        If International.Text = "Zoladex (Goserelin) 3.6 mg SC amp every month" Then mylist.Items.Add("Zoladex amp")
        If International.Text = "Orilissa (Elagolix) 150 mg tab daily, up to 200 mg twice daily" Then mylist.Items.Add("Orilissa tab")
        ' The ibuprofen "every 6 hours" rows use "tab" labels, while the "during menses" and
        ' migraine rows use "600mg" labels. The same product can appear in mylist under two labels
        ' depending on the regimen chosen.
        If Local.Text = "Profen (Ibuprofen) 600 mg tab PO every 6 hours" Then mylist.Items.Add("Profen tab")
        If International.Text = "Ibuprofen (Ibuprofen) 600 mg tab PO every 6 hours" Then mylist.Items.Add("Ibuprofen tab")
        If International.Text = "Advil (Ibuprofen) 600 mg tab PO every 6 hours" Then mylist.Items.Add("Advil tab")

        If International.Text = "Zoladex (Goserelin) 3.6 mg SC amp every 4 weeks" Then mylist.Items.Add("Zoladex amp")
        ' This Provera string and the 10 mg Provera row at the top are both International rows but
        ' add different labels: "Provera tab" here and "Provera 10 mg" there.
        If International.Text = "Provera (Medroxyprogesterone) 100mg tab once daily for 6 months" Then mylist.Items.Add("Provera tab")
        If International.Text = "Mifeprix (modroxyprogesterone) 200mg tab 1/4 tab daily for 6 months" Then mylist.Items.Add("Mifeprix tab")

        ' Letrozole is tested against Local, using the generic name in the brand position, and
        ' Femara against International. Both can match on the same click.
        If Local.Text = "Letrozole (Letrozole) 2.5 mg tab once daily" Then mylist.Items.Add("Letrozole tab")
        If International.Text = "Femara (Letrozole) 2.5 mg tab once daily" Then mylist.Items.Add("Femara tab")
        If Local.Text = "Steronate (Norethindrone acetate) 5 mg tab PO once/day" Then mylist.Items.Add("Steronate tab")
        If International.Text = "Aygestin (Norethindrone acetate) 5 mg tab PO once/day" Then mylist.Items.Add("Aygestin tab")
        If Local.Text = "Cidolut Nor (Norethindrone acetate) 5 mg tab PO once/day" Then mylist.Items.Add("Cidolut Nor tab")
        If Local.Text = "Ortho cal (calcium carbonate 1000mg, vitamin D 400IU) tab once daily" Then mylist.Items.Add("Ortho cal tab")
        ' The two Premarin strings differ only in strength and tablet fraction, and both add
        ' "Premarin tab". The bracketed "[continuous or cyclic 25/5]" must be present exactly for
        ' either row to match.
        If International.Text = "Premarin (Conjugated estrogen) 0.3 mg tab once daily [continuous or cyclic 25/5]" Then mylist.Items.Add("Premarin tab")
        If International.Text = "Premarin (Conjugated estrogen) 0.625 mg 1/2 tab once daily [continuous or cyclic 25/5]" Then mylist.Items.Add("Premarin tab")
        If International.Text = "Prometrium (micronized progesterone) 100 mg - 2 caps PO once daily at bedtime for the last 14 days of estrogen treatment per cycle" Then mylist.Items.Add("Prometrium cap")
        If International.Text = "Progest (micronized progesterone) 100 mg cap - 2 caps PO once daily at bedtime for the last 14 days of estrogen treatment per cycle" Then mylist.Items.Add("Progest cap")
        If International.Text = "Estracomb tts (Estraderm 50mg, estragest 25mg) transdermal patch, once weekly" Then mylist.Items.Add("Estracomb tts patch")
        If International.Text = "Premarin (Conjugated estrogen) 0.625 mg vaginal cream 0.5 gram twice weekly; 3 weeks and 1 week off" Then mylist.Items.Add("Premarin v. cream")
        ' Even the longest strings, like this one, need the whole Text to match character for
        ' character. Its Local counterpart on the next line differs only in the brand name.
        If International.Text = "Clobetasol propionate (clobetasol propionate) 0.05% ointment once daily, once-daily for 4 weeks, then alternate days for 4 weeks, and 4 weeks of twice weekly application" Then mylist.Items.Add("Clobetasol ointment")
        If Local.Text = "Clobitat (clobetasol propionate) 0.05% ointment once daily, once-daily for 4 weeks, then alternate days for 4 weeks, and 4 weeks of twice weekly application" Then mylist.Items.Add("Clobitat ointment")
        If International.Text = "Protopic (Tacrolimus) 0.1% ointment once daily, stop after remission" Then mylist.Items.Add("Protopic ointment")
        If Local.Text = "Tarolimus (Tacrolimus) 0.03% ointment twice daily, stop after remission" Then mylist.Items.Add("Tarolimus ointment")

        ' The tolterodine rows mix forms: the Local row says tab and the two International rows
        ' say cap. Each label uses the same form word as its condition.
        If Local.Text = "Incont LA (Tolterodine Tartrate) 4mg tab once daily" Then mylist.Items.Add("Incont LA tab")
        If International.Text = "Detrusitol retard (Tolterodine Tartrate) 4mg cap once daily" Then mylist.Items.Add("Detrusitol retard cap")
        If International.Text = "Detrol LA (Tolterodine Tartrate) 4mg cap once daily" Then mylist.Items.Add("Detrol LA cap")
        If Local.Text = "Uripan XR (Oxybutynin) 10mg tab once daily" Then mylist.Items.Add("Uripan XR tab")
        If International.Text = "Betmiga (mirabegron) 50 mg tab once daily" Then mylist.Items.Add("Betmiga tab")
        If International.Text = "Myrbetriq (mirabegron) 50 mg tab once daily" Then mylist.Items.Add("Myrbetriq tab")

        ' This is the last group. Apart from the migraine block, the handler only reads Local,
        ' International and General_item. When it ends, mylist holds this click's labels after
        ' those left by earlier clicks.
        If Local.Text = "Septazole forte (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5-7 days" Then mylist.Items.Add("Septazole forte tab")
        If International.Text = "Septrin DS (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5-7 days" Then mylist.Items.Add("Septrin DS tab")
        If International.Text = "Bactrim DS (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5-7 days" Then mylist.Items.Add("Bactrim DS")
        If Local.Text = "Macrobid (nitrofurantoin monohydrate/macrocrystals) 100 mg tab twice daily for 5-7 days" Then mylist.Items.Add("Macrobid tab")
        If International.Text = "Macrofuran (nitrofurantoin monohydrate/macrocrystals) 100 mg tab twice daily for 5-7 days" Then mylist.Items.Add("Macrofuran tab")
        ' Ciprobay and Ciprocin each have rows at more than one strength. The 250 mg pair here and
        ' the 500 mg and 750 mg rows earlier are separate strings. Every Ciprobay row adds
        ' "Ciprobay tab".
        If International.Text = "Ciprobay (ciprofloxacin) 250 mg tab twice daily for 3 days" Then mylist.Items.Add("Ciprobay tab")
        If Local.Text = "Ciprocin (ciprofloxacin) 250 mg tab twice daily for 3 days" Then mylist.Items.Add("Ciprocin tab")
        If Local.Text = "Bacticlor (cefaclor) 250 mg cap three times daily for 7 days" Then mylist.Items.Add("Bacticlor tab")

    End Sub

End Class
