Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "general symptom"
    ''' <summary>
    ''' Runs on every selection change. Each If compares the combo text with an exact string, and
    ''' none uses ElseIf, so every test runs. A text that matches two blocks runs both, in source
    ''' order, and the later block has the last word. A text that matches nothing leaves all three
    ''' lists empty.
    ''' </summary>
    Private Sub General_item_SelectedIndexChanged(sender As Object, e As EventArgs) Handles General_item.SelectedIndexChanged
        ' Label3 shows the selected text even when no branch below matches.
        Label3.Text = General_item.Text

        ' General_list is emptied on every change, so sub-items from the previous condition never
        ' remain. Only the branches that add sub-items fill it again.
        General_list.Items.Clear()
        ' Warning is not cleared here. A branch that should show no warning has to blank it
        ' itself, otherwise the text from the previous selection stays on screen.
        Local.Items.Clear()
        ' Both regimen lists are emptied together with General_list, so every block below starts
        ' from empty lists. The clears repeated inside the blocks change nothing unless another
        ' block has already added entries during this same call. A block that omits them still
        ' shows only its own entries.
        International.Items.Clear()

        ' The amenorrhea sub-items are not written out in code. They are copied from
        ' Amenorrhea_list, so editing that list's items changes what appears in General_list.
        If (General_item.Text = "Amenorrhea/infrequent menstruation") Then
            ' This branch fills only General_list and assigns no warning of its own. The empty
            ' text set here stays on screen for this selection.
            Warning.Text = ""
            ' The count is read once, before the loop starts. The loop only reads Amenorrhea_list
            ' and never adds or removes items, so this value stays a valid upper bound for every
            ' index the loop uses.
            Dim total As Integer
            total = Amenorrhea_list.Items.Count
            ' i is the index into Amenorrhea_list. Starting at 0 makes the first item of that list
            ' the first one copied.
            Dim i As Integer = 0

            ' Same as i <= total - 1, so every item from index 0 to the last is copied in order;
            ' with 3 items, i takes 0, 1 and 2. An empty list gives total = 0, the test fails at
            ' once and nothing is added. Or evaluates both sides, which does no harm here because
            ' neither side has side effects.
            While i < total - 1 Or i = total - 1
                ' Each item is read by index and appended to the end of General_list. General_list
                ' was emptied above, so its order ends up the same as Amenorrhea_list's order.
                General_list.Items.Add(Amenorrhea_list.Items(i))
                ' Without this step i stays at 0. For a non-empty list the condition would stay
                ' true forever, and the form would stop responding inside the handler.
                i += 1
            End While

        End If


        ' Fills only General_list. Local and International stay empty, and Warning is blanked.
        If (General_item.Text = "Abnormal uterine bleeding") Then
            ' This branch sets no warning of its own, so blanking here keeps text from the
            ' previous selection from showing.
            Warning.Text = ""

            ' These two entries go to General_list as sub-choices, not to the regimen lists. Local
            ' and International therefore stay empty for this text.
            General_list.Items.Add("Acute uterine bleeding")
            General_list.Items.Add("Chronic uterine bleeding")

        End If

        ' In this region, this is the only block that fills the regimen lists instead of
        ' General_list.
        If (General_item.Text = "Premenstrual syndrome") Then
            ' Warning is blanked first and set again at the end of the block. A block that never
            ' sets it still shows no leftover text from the previous selection.
            Warning.Text = ""
            ' These clears repeat the ones at the top of the handler. When only one block matches,
            ' the lists are already empty at this point.
            Local.Items.Clear()
            International.Items.Clear()
            ' Local and International are filled independently. Each list receives entries in the
            ' order of its own Add calls, so interleaving the calls here does not link entries
            ' across the two lists.
            Local.Items.Add("Deprestat (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle")
            International.Items.Add("Lustral (Sertraline) 50mg 1/2 tab PO once daily from day 14 of the cyce to the enxt cycle")
            International.Items.Add("Prozac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle")
            Local.Items.Add("Philozac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle")
            Local.Items.Add("Alzac (Fluoxetine) 10mg cap PO once daily from day 14 of the cyce to the enxt cycle")
            ' Local ends this block with four entries and International with four. The count in
            ' each list depends only on its own Add calls.
            Local.Items.Add("Zolapar (Alprazolam) 0.25mg tab PO twice daily")
            International.Items.Add("Yasmin (EE 0.03mg, drospirenone 3mg) tab once daily with a 4-day bill-free interval monthly")
            International.Items.Add("Zoladex (Goserelin) 3.6 mg SC amp every 3 months")
            ' This assignment comes after the lists are filled and replaces the blank set at the
            ' start of the block. It is the text left visible for this selection.
            Warning.Text = "The dose of Fluoxetine and Sertraline can be increased gradually till symptoms are controlled"
        End If
#End Region

#Region "Ovulation induction"
        ' This text differs from the later "Ovulation induction" test, and the comparison is an
        ' exact string match. Selecting either item runs only its own block, never both.
        If (General_item.Text = "Oral ovulation induction") Then
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            ' Only International receives entries for this text. Local stays empty and shows
            ' nothing.
            International.Items.Add("Clomid (Clomiphene citrate) 50mg tablet once daily for 5 days starting from day 3-5 of the cycle")
            International.Items.Add("Femara (Letrozole) 2.5 mg tab once daily for 5 days starting from day 3-5 of the cycle")
            International.Items.Add("Nolvadex (Tamoxifen) 20 mg tab once daily for 5 days starting from day 3-5 of the cycle")
            ' Same text as the warning in the Ovulation induction block near the end of the
            ' handler; edit both together.
            Warning.Text = "Maximum dose of clomid is 250mg (100mg by FDA). Maximum dose of letrozole is 7.5mg. Increase the dose of ovulation is not achieved with the lower dose"
        End If

        ' This block assigns no warning after the blank on the next line, so Warning is empty for
        ' this selection.
        If (General_item.Text = "HMG") Then
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            ' All seven entries go to International, shown in the order added. Local stays empty.
            International.Items.Add("IVF-M 75 (75 IU] vial")
            International.Items.Add("IVF-M 150 (150 IU] vial")
            International.Items.Add("Menopure 75 (75 IU] vial")
            International.Items.Add("Menogone 75 (75 IU] vial")
            International.Items.Add("Merional 75 (75 IU] vial")
            International.Items.Add("MerioFort 75 (75 IU] vial")
            International.Items.Add("MerioFort 150 (150 IU] vial")
        End If

        ' Fourteen entries go to International only. They appear in Add order, not sorted by
        ' strength, so the 900 IU entry sits near the end, away from the lower-strength pens.
        If (General_item.Text = "FSH") Then
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            International.Items.Add("Gonal F 75 (75IU FSH) syringe")
            International.Items.Add("Gonal F 150 (150IU FSH) amp")
            International.Items.Add("Gonal F 300 (300IU FSH) prefpen")
            International.Items.Add("Fostimon 75 (75IU FSH) vial")
            International.Items.Add("Fostimon 150 (150IU FSH) vial")
            International.Items.Add("Bravelle 75 (75IU FSH) vial")
            International.Items.Add("Follitrope 75 (75IU FSH) pre-filled syringe")
            International.Items.Add("Follitrope 150 (150IU FSH) pre-filled syringe")
            International.Items.Add("Follitrope 225 (225IU FSH) pre-filled syringe")
            International.Items.Add("Follitrope 300 (300IU FSH) pre-filled syringe")
            ' Moving an Add call within this sequence changes that entry's index and its position
            ' in International. Nothing else in the handler depends on these positions.
            International.Items.Add("Gonal F 900 (900IU FSH) prefpen")
            International.Items.Add("Puregone 100 (100IU FSH) vial")
            International.Items.Add("Gonapure 75 (75IU FSH) vial")
            International.Items.Add("Gonapure 150 (150IU FSH) vial")
        End If

        ' Two International entries are added. Local stays empty and Warning stays blank.
        If (General_item.Text = "LH") Then
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            International.Items.Add("Luvaris 75 (75IU LH) vial")
            International.Items.Add("Pergoveris (75IU LH & 150IU FSH) vial")

        End If

        ' Three International entries are added in this order. Local stays empty and no warning is
        ' set.
        If (General_item.Text = "GnRH agonists") Then
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            International.Items.Add("Decapeptyl 0.1 mg syringe")
            International.Items.Add("Decapeptyl 3.75 mg syringe")
            International.Items.Add("Triptofem 0.1 mg syringe")
        End If

        ' Two International entries are added. Local stays empty and Warning stays blank.
        If (General_item.Text = "GnRH antagonists") Then
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            International.Items.Add("Cetrotide 0.25 mg solvent and powder")
            International.Items.Add("Orgalutran 0.25 mg/0.5 ml syringe")
        End If

        ' Four International entries are added in this order. Local stays empty and Warning is
        ' blank after this block.
        If (General_item.Text = "HCG") Then
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            International.Items.Add("Choriomon 5000 [5000IU HCG] vial")
            International.Items.Add("Choriofactor 5000 (HMG [5000IU HCG] amp")
            International.Items.Add("IVF-C 5000 (HMG [5000IU HCG] vial")
            International.Items.Add("Ovitrelle (recombinant HCG) 250 microgram vial")
        End If

        ' Three International entries are added and no warning is set. Local stays empty.
        If (General_item.Text = "Luteal phase support") Then
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            International.Items.Add("Prontogest 400 mg vaginal supp, twice daily")
            International.Items.Add("Prontogest 100 mg IM, once daily")
            International.Items.Add("Folic acid 400 mcg cap, once daily")

        End If

#End Region

#Region "polycystic ovary syndrome"
        ' Two International entries are added. Local stays empty and Warning stays blank.
        If (General_item.Text = "Estrogen") Then
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            International.Items.Add("Cycloprognova tab (white tabs only) once daily")
            International.Items.Add("Estrofem 2 mg tab, once daily")
        End If

        ' Whatever this block adds is cleared and replaced by the later block with the same test
        ' at the end of the handler.
        If (General_item.Text = "Polycystic ovary syndrome") Then
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            ' Local receives five entries and International three, each list in the order of its
            ' own Add calls.
            Local.Items.Add("Microcept (EE 0.03mg, levonorgestrel 0.15mg) tab once daily")
            International.Items.Add("Yasmin (EE 0.03mg, drospirenone 3mg) tab daily")
            Local.Items.Add("Steronate (Norethindrone acetate) 5 mg tab PO 1-2/daily from day 16 to 25 of the cycle")
            Local.Items.Add("Cidolut Nor (Norethindrone acetate) 5 mg tab PO 1-2/daily from day 16 to 25 of the cycle")
            Local.Items.Add("Glucolight XR (Metformin) 500 mg PO once daily with dinner; increae by 500 mg/day every Week; targeting 1500 mg/day")
            International.Items.Add("Aldactone (Spironolactone) 25 mg 2 tab twice daily")
            Local.Items.Add("Flornith 13.9% (Eflornithine hcl) cream applied twice daily")
            International.Items.Add("Orlistat (Orlistat) 120 mg cap orally 3 times a day with each main meal")
            ' The later block with the same test blanks Warning and then assigns this same
            ' sentence again. This assignment is therefore never the final one for this text.
            Warning.Text = "Spironolactone should be given in combination with a contraceptive because of the risk of pseudo-hermaphroditism to exposed male fetuses"

        End If


        '________________________________________________________________________________________________________________________________

        If (General_item.Text = "Menstrual migraines") Then
            ' Local receives two entries and International four. Each Local entry is paired with
            ' the International entry for the same generic drug, and the last two International
            ' entries have no Local counterpart.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            Local.Items.Add("Profen (Ibuprofen) 600 mg tab PO once daily")
            International.Items.Add("Advil (Ibuprofen) 600 mg tab PO once daily")

            Local.Items.Add("No-Migrain z (Zolmitriptan) 2.5 mg tab PO twice daily starting 2 days before expected headache")
            International.Items.Add("Zomig (Zolmitriptan) 2.5 mg tab PO twice daily starting 2 days before expected headache")

            International.Items.Add("Sandoz magnesium (Magnesium) tab 120mg PO once daily from day 15 of the cycle")
            International.Items.Add("Ovestin (Estradiol) 1mg tab PO once daily during mesntrual week")
        End If

        '________________________________________________________________________________________________________________________________
        If (General_item.Text = "Postponing menstruation") Then
            ' Both entries go to Local and International stays empty. The warning assigned at the
            ' end of the block replaces the blank and is what remains shown.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            Local.Items.Add("Steronate (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period")
            Local.Items.Add("Cidolut Nor (Norethindrone acetate) 5 mg tab PO 3 times/day starting 3 days before next period")
            Warning.Text = "Use for not more than 20 days. Menses usually occur within 2-3 days after cessation of pills"
        End If

        '_________________________________________________________________________________________________________________________________
        If (General_item.Text = "Bacterial Vaginosis") Then
            ' Warning is set here at condition level, while General_list holds only the BV
            ' sub-items and no regimen is shown yet.
            Local.Items.Clear()
            International.Items.Clear()
            ' These sub-items go to General_list, which was emptied at the top of the handler.
            ' Only the two vaginosis choices are listed.
            General_list.Items.Add("Non-recurrent BV")
            General_list.Items.Add("Recurrent BV")
            ' Warning is not blanked first in this block. Assigning a new text replaces the old
            ' one completely, so nothing from the previous selection survives.
            Warning.Text = "because of the risk of disulfiram-like effect, patient should be counseled to avoid alcohol during treatment and for 24 hours after completion of metronidazole course"

        End If
        '________________________________________________________________________________________________________________________________

        If (General_item.Text = "Trichomoniasis") Then
            ' Two sub-choices go to General_list, both regimen lists stay empty, and Warning is
            ' blanked.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            General_list.Items.Add("Trichomoniasis (primary case)")
            General_list.Items.Add("Trichomoniasis (resistant case)")

        End If
        '________________________________________________________________________________________________________________________________

        If (General_item.Text = "Candidasis") Then
            ' This block works like the previous one: two sub-choices in General_list, empty
            ' regimen lists and no warning. The test string has to equal the combo item's text
            ' character for character.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            General_list.Items.Add("Uncomplicated candidasis")
            General_list.Items.Add("Complicated candidasis")

        End If
        '________________________________________________________________________________________________________________________________

        If (General_item.Text = "Desquamative inflammatory vaginitis") Then
            ' One entry goes to each list. International's Add runs first, but because the lists
            ' are separate, each entry still lands at index 0 of its own list.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            International.Items.Add("Dalacin (Clindamycin) 2% vaginal cream 5 gms daily for 14 days")
            Local.Items.Add("Vagiclind (Clindamycin) 2% vaginal cream 5 gms daily for 14 days")
        End If
        '________________________________________________________________________________________________________________________________

        If (General_item.Text = "Bartholinitis") Then
            ' One International entry is added. The warning set at the end replaces the blank.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            International.Items.Add("Augmentin (Amoxicillin/Clavulanic acid) 1gm tab twice daily for 5-10 days")
            Warning.Text = "Exclude abscess formation. Otherwise, it should be drained."
        End If
        '________________________________________________________________________________________________________________________________

        If (General_item.Text = "Genital herpes") Then
            Warning.Text = ""
            ' Only Local is cleared here. International was already emptied at the top of the
            ' handler, so both lists start empty.
            Local.Items.Clear()
            ' Three sub-choices go to General_list. Local and International stay empty and Warning
            ' is blank for this selection.
            General_list.Items.Add("Primary herpes")
            General_list.Items.Add("Recurrent herpes")
            General_list.Items.Add("Herpes suppression treatment")

        End If
        '________________________________________________________________________________________________________________________________
        If (General_item.Text = "Syphilis (primary, secondary or early latent)") Then
            ' Local receives two entries and International one. No warning is assigned after the
            ' blank.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            Local.Items.Add("Depo Pen (Benzathine penicillin G) 1.2 mIU vial IM once")
            Local.Items.Add("Farcodoxin (Doxycyxline) 100mg cap twice daily for 14 days")
            International.Items.Add("Vibramycin (Doxycyxline) 100mg cap twice daily for 14 days")

        End If
        '________________________________________________________________________________________________________________________________

        If (General_item.Text = "Chancroid") Then
            ' The Add calls alternate between the lists, so Local and International each end with
            ' three entries. Index 0, 1 and 2 in one list hold the same generic drug as the same
            ' index in the other.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            Local.Items.Add("Xithron (Azithromycin) 500mg 2 tablets once")
            International.Items.Add("Zithromax (Azithromycin) 500mg 2 tablets once")
            Local.Items.Add("Cipro (Ciprofloxacin) 500mg tab twice daily for 3 days")
            International.Items.Add("Ciprobay (Ciprofloxacin) 500mg tab twice daily for 3 days")
            Local.Items.Add("Erythrin (erythromycin) 500mg tab 3 times daily for 7 days")
            International.Items.Add("Erythrocin (erythromycin) 500mg tab 3 times daily for 7 days")
        End If

        '________________________________________________________________________________________________________________________________

        If (General_item.Text = "Granuloma Inguinale") Then
            ' This block follows the same alternating pattern with four pairs, giving four entries
            ' in each list with matching generic drugs at matching indexes.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            Local.Items.Add("Xithron (Azithromycin) 500mg 2 tablets every week for 3 weeks")
            International.Items.Add("Zithromax (Azithromycin) 500mg 2 tablets every week for 3 weeks")
            Local.Items.Add("Farcodoxin (Doxycyxline) 100mg cap twice daily for 21 days")
            International.Items.Add("Vibramycin (Doxycyxline) 100mg cap twice daily for 21 days")
            Local.Items.Add("Ciprocin (Ciprofloxacin) 750mg tab twice daily for 21 days")
            International.Items.Add("Ciprobay (Ciprofloxacin) 750mg tab twice daily for 21 days")
            Local.Items.Add("Erythrin (erythromycin) 500mg tab 4 times daily for 21 days")
            International.Items.Add("Erythrocin (erythromycin) 500mg tab 4 times daily for 21 days")
        End If
        '________________________________________________________________________________________________________________________________

        If (General_item.Text = "Lymphogranuloma Venereum ") Then
            ' The test string ends with a space. Because the comparison is exact, this block runs
            ' only when the combo text ends with that same space. Text without it matches no
            ' block, and all three lists stay empty.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            Local.Items.Add("Farcodoxin (Doxycyxline) 100mg cap twice daily for 21 days")
            International.Items.Add("Vibramycin (Doxycyxline) 100mg cap twice daily for 21 days")
            Local.Items.Add("Erythrin (erythromycin) 500mg tab 4 times daily for 21 days")
            International.Items.Add("Erythrocin (erythromycin) 500mg tab 4 times daily for 21 days")
        End If
        '________________________________________________________________________________________________________________________________

        If (General_item.Text = "Genital warts") Then
            ' Two International entries are added and Local stays empty. The warning is assigned
            ' last, so it is the text shown.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            International.Items.Add("Aldara (Imiquimod) cream 5% 3 times/week for 16 weeks at bedtime - wash after 6-10 hrs")
            International.Items.Add("TCA (trichloracetic acid) 80%, repeated weekly as indicated")
            Warning.Text = "TCA 80% should be applied by the provider carefully to avoid damage to surrounding structures"
        End If
        '________________________________________________________________________________________________________________________________
        If (General_item.Text = "Pelvic inflammatory disease") Then
            ' Three alternating pairs give Local and International three entries each, in matching
            ' order. The closing warning replaces the blank.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            International.Items.Add("Ceftriaxone (Ceftriaxone) 250mg IM once")
            Local.Items.Add("Cefaxone (Ceftriaxone) 250mg IM once")
            Local.Items.Add("Farcodoxin (Doxycyxline) 100mg cap twice daily for 14 days")
            International.Items.Add("Vibramycin (Doxycyxline) 100mg cap twice daily for 14 days")
            Local.Items.Add("Xithron (Azithromycin) 500mg 2 tablets every week for 2 weeks")
            International.Items.Add("Zithromax (Azithromycin) 500mg 2 tablets every week for 2 weeks")
            Warning.Text = "This is treatment regimen for candidates to outpatient treatment"
        End If

#End Region

#Region "contraception "
        '________________________________________________________________________________________________________________________________
        ' Contraceptive Agents 



        If (General_item.Text = "Combined Contraceptives") Then
            ' Local receives one entry and International five. The warning assigned at the end is
            ' the one left on screen.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            Local.Items.Add("Microcept (EE 0.03mg, levonorgestrel 0.15mg) tab once daily")
            International.Items.Add("Cilest (EE 0.035mg, norgestimate 0.25mg) tab once daily")
            International.Items.Add("Gynera (EE 0.03mg, gestodene 0.075mg) tab once daily")
            International.Items.Add("Yasmin (EE 0.03mg, drospirenone 3mg) tab once daily")
            International.Items.Add("Mercilon (ethinyl oestradiol 0.02mg, desogestrel 0.15mg) tab once daily")
            International.Items.Add("NuvaRing (ethinyl estradiol, etonogestrel) vaginal ring for 3 weeks")
            Warning.Text = "Check contraindications and warning signs (ACHES)"
        End If
        '________________________________________________________________________________________________________________________________

        If (General_item.Text = "Progestin Only Pills (POPs)") Then
            ' Two International entries are added and no warning is set. Local stays empty.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            International.Items.Add("Microlut (levonorgestrel 0.03mg) tab once daily")
            International.Items.Add("Ovunhipita (desogestrel 0.075mg) tab once daily")

        End If

        '________________________________________________________________________________________________________________________________
        If (General_item.Text = "Contraceptive injectables") Then
            ' Two International entries are added, Local stays empty and Warning stays blank.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            International.Items.Add("Depo provera (modroxyprogesterone) 150mg vial IM every 3 months")
            International.Items.Add("Mesigyna (Estradiol Smg, norethisterone 50mg) vial IM every month")
        End If

        '________________________________________________________________________________________________________________________________


        If (General_item.Text = "Emergency contraception") Then
            ' Local receives one entry and International two. Warning stays blank.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            Local.Items.Add("Contraplan II (levonorgestrel 0.75mg) 2 tab once")
            International.Items.Add("Blan B (levonorgestrel 0.75mg) 1 tab once")
            International.Items.Add("NorPregna (Ulipristal acetate 30mg) tab once")
        End If
        '________________________________________________________________________________________________________________________________

        If (General_item.Text = "Barrier methods") Then
            ' Only Local receives an entry here. International stays empty and no warning is set.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            Local.Items.Add("No Gravida (Nonoxynol 100mg) vaginal supp. as needed")
        End If

#End Region

#Region "chronic pelvic pain"
        '____________________________________________________________________________________________________________________________
        ' Chronic Pelvic Pain 
        If (General_item.Text = "Dysmenorrhea") Then
            ' Local receives two entries and International nine, in Add order. The warning is set
            ' last and replaces the blank.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            Local.Items.Add("Profen (Ibuprofen) 600 mg tab PO every 6 hours")
            International.Items.Add("Advil (Ibuprofen) 600 mg tab PO every 6 hours")
            International.Items.Add("Cilest (EE 0.035mg, norgestimate 0.25mg) tab once daily")
            International.Items.Add("Gynera (EE 0.03mg, gestodene 0.075mg) tab once daily")
            International.Items.Add("Yasmin (EE 0.03mg, drospirenone 3mg) tab once daily")
            International.Items.Add("Mercilon (ethinyl oestradiol 0.02mg, desogestrel 0.15mg) tab once daily")
            International.Items.Add("Depo provera (modroxyprogesterone) 150mg vial IM every 3 months")
            International.Items.Add("Zoladex (Goserelin) 3.6 mg SC amp every 4 weeks")
            International.Items.Add("Zoladex (Goserelin) 10.8 mg SC amp every 3 months")
            Local.Items.Add("Danazant (Danazol) 200 mg cap PO once daily for 3 months")
            International.Items.Add("Danol (Danazol) 200 mg cap PO once daily for 3 months")
            Warning.Text = "COCs can be tried cyclic first. Extended or continuous regimen may be considered if cyclic regimen does not control pain"
        End If
        '________________________________________________________________________________________________________________________________
        If (General_item.Text = "Chronic pelvic pain/endometriosis") Then
            ' This block starts like the previous one but is shorter: two Local entries, seven
            ' International entries and no warning.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            Local.Items.Add("Profen (Ibuprofen) 600 mg tab PO every 6 hours")
            International.Items.Add("Advil (Ibuprofen) 600 mg tab PO every 6 hours")
            International.Items.Add("Cilest (EE 0.035mg, norgestimate 0.25mg) tab once daily")
            International.Items.Add("Gynera (EE 0.03mg, gestodene 0.075mg) tab once daily")
            International.Items.Add("Yasmin (EE 0.03mg, drospirenone 3mg) tab once daily")
            International.Items.Add("Mercilon (ethinyl oestradiol 0.02mg, desogestrel 0.15mg) tab once daily")
            International.Items.Add("Zoladex (Goserelin) 3.6 mg SC amp every 4 weeks")
            Local.Items.Add("Letrozole (Letrozole) 2.5 mg tab once daily")
            International.Items.Add("Femara (Letrozole) 2.5 mg tab once daily")


        End If

        '________________________________________________________________________________________________________________________________
        If (General_item.Text = "Add-back therapy") Then
            ' Three entries go to Local and International stays empty. The warning set at the end
            ' is what remains shown.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            Local.Items.Add("Steronate (Norethindrone acetate) 5 mg tab PO once/day")
            Local.Items.Add("Cidolut Nor (Norethindrone acetate) 5 mg tab PO once/day")
            Local.Items.Add("Ortho cal (calcium carbonate 1000mg, vitamin D 400IU) tab once daily")
            Warning.Text = "It may be started with initiation of GnRH treatment"
        End If

#End Region

#Region "menopause"
        '________________________________________________________________________________________________________________________________
        ' Menopausal Symptoms 
        If (General_item.Text = "General menopausal symptoms") Then
            ' Four International entries and a warning are set. Local stays empty.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            International.Items.Add("Premarin (Conjugated estrogen) 0.3 mg tab once daily [continuous or cyclic 25/5]")
            International.Items.Add("Premarin (Conjugated estrogen) 0.625 mg 1/2 tab once daily [continuous or cyclic 25/5]")
            International.Items.Add("Progest (micronized progesterone) 100 mg cap - 2 caps PO once daily at bedtime for the last 14 days of estrogen treatment per cycle")
            International.Items.Add("Estracomb tts (Estraderm 50mg, estragest 25mg) transdermal patch, once weekly")
            Warning.Text = "Hormonal therapy initiated before the age of 60 years or within 10 years of last menstrual period provides the best benefits and is not associated with increased risk of cardiovascular disease or mortality"
        End If
        '________________________________________________________________________________________________________________________________
        If (General_item.Text = "Vaginal dryness and irritation") Then
            ' One International entry is added, and the warning replaces the blank.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            International.Items.Add("Premarin (Conjugated estrogen) 0.625 mg vaginal cream 0.5 gram twice weekly; 3 weeks and 1 week off")
            Warning.Text = "Follow-up at 3-6 months after treatment initiation. Duration of treatment should be limited"
        End If

        '________________________________________________________________________________________________________________________________
        If (General_item.Text = "Prevention of osteoporosis") Then
            ' International receives three entries and Local one. No warning is assigned, so
            ' Warning stays blank.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            International.Items.Add("Premarin (Conjugated estrogen) 0.3 mg tab once daily [continuous or cyclic 25/5]")
            International.Items.Add("Premarin (Conjugated estrogen) 0.625 mg 1/2 tab once daily [continuous or cyclic 25/5]")
            International.Items.Add("Progest (micronized progesterone) 100 mg cap - 2 caps PO once daily at bedtime for the last 14 days of estrogen treatment per cycle")
            Local.Items.Add("Ortho cal (calcium carbonate 1000mg, vitamin D 400IU) tab once daily")
        End If

#End Region

#Region "vulvar dystrophy"
        '________________________________________________________________________________________________________________________________
        If (General_item.Text = "Vulvar dystrophy") Then
            ' Three Local entries and a warning are set. International stays empty.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            Local.Items.Add("Clobitat (clobetasol propionate) 0.05% ointment once daily, once-daily for 4 weeks, then alternate days for 4 weeks, and 4 weeks of twice weekly application")
            Local.Items.Add("Clovacort (clobetasol propionate) 0.05% ointment once daily, once-daily for 4 weeks, then alternate days for 4 weeks, and 4 weeks of twice weekly application")
            Local.Items.Add("Tarolimus (Tacrolimus) 0.03% ointment twice daily, stop after remission")
            Warning.Text = "Diagnosis should be made via biopsy. Risk of malignancy with lichen scleorsus and lichen planus are 5 and 1%, respectively. Annual examination is necessary"
        End If
#End Region

#Region "recurrent urinary tract infection"

        '________________________________________________________________________________________________________________________________
        ' recurrent  Urinary Tract Infection
        If (General_item.Text = "Urge incontinence") Then
            ' Each list receives two entries, in the order of its own Add calls. The warning
            ' assignment comes last.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            Local.Items.Add("Incont LA (Tolterodine Tartrate) 4mg tab once daily")
            International.Items.Add("Detrusitol retard (Tolterodine Tartrate) 4mg cap once daily")
            Local.Items.Add("Uripan XR (Oxybutynin) 10mg tab once daily")
            International.Items.Add("Betmiga (mirabegron) 50 mg tab once daily")

            Warning.Text = "A lower dose (2 mg instead of 4 mg of Tolterodine may be recommended in older patients)"

        End If
        '________________________________________________________________________________________________________________________________
        If (General_item.Text = "Urinary tract infection") Then
            ' Local receives three entries and International two. The warning then replaces the
            ' blank.
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            Local.Items.Add("Septazole forte (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5-7 days")
            International.Items.Add("Septrin DS (sulphamethoxazole 800mg, trimethoprim 160mg) 1 tablet twice daily for 5-7 days")
            International.Items.Add("Ciprobay (ciprofloxacin) 250 mg tab twice daily for 3 days")
            Local.Items.Add("Ciprocin (ciprofloxacin) 250 mg tab twice daily for 3 days")
            Local.Items.Add("Bacticlor (cefaclor) 250 mg cap three times daily for 7 days")
            Warning.Text = "Rule out sulfa allergy before prescribing a sulfa drug. Avoid sulfa drugs in elderly as it may affect renal function"
        End If

#End Region

        ' This block sits after the regions, but no other block tests this exact text. Its
        ' position therefore does not change what the lists show for this selection.
        If (General_item.Text = "Ovulation induction") Then
            Warning.Text = ""
            Local.Items.Clear()
            International.Items.Clear()
            ' International ends with eight entries and Local with two. Several International
            ' strings repeat entries from the separate ovulation blocks; each block has its own
            ' copy, so a change in one does not carry over to the other.
            International.Items.Add("Clomid (Clomiphene citrate) 50mg tablet once daily for 5 days starting from day 3-5 of the cycle")
            Local.Items.Add("Clomifert (Clomiphene citrate) 50mg tablet once daily for 5 days starting from day 3-5 of the cycle")
            Local.Items.Add("Letrozole (Letrozole) 2.5 mg tab once daily for 5 days starting from day 3-5 of the cycle")
            International.Items.Add("Femara (Letrozole) 2.5 mg tab once daily for 5 days starting from day 3-5 of the cycle")
            International.Items.Add("Pergonal (HMG [75IU FSH, 75IU LH] amp starting on day 2 of the cycle")
            International.Items.Add("Gonal F 75 (75IU FSH) syringe")
            International.Items.Add("Gonal F 150 (150IU FSH) amp")
            International.Items.Add("Gonal F 300 (300IU FSH) prefpen")
            International.Items.Add("Choriomon 5000 [5000IU HCG] vial")
            International.Items.Add("Choriofactor 5000 (HMG [5000IU HCG] amp")
            ' Duplicates the warning of the Oral ovulation induction block.
            Warning.Text = "Maximum dose of clomid is 250mg (100mg by FDA). Maximum dose of letrozole is 7.5mg. Increase the dose of ovulation is not achieved with the lower dose"
        End If

        ' Same test as the block in the polycystic ovary syndrome region, which has already run by
        ' now. This block clears what that one added and adds the same entries and warning again,
        ' so the lists end up as set here. An edit made only in the earlier block never shows;
        ' keep the two in step.
        If (General_item.Text = "Polycystic ovary syndrome") Then
            Warning.Text = ""
            ' Unlike in the other branches, these clears change something: the earlier block for
            ' the same text has already filled both lists.
            Local.Items.Clear()
            International.Items.Clear()
            Local.Items.Add("Microcept (EE 0.03mg, levonorgestrel 0.15mg) tab once daily")
            International.Items.Add("Yasmin (EE 0.03mg, drospirenone 3mg) tab daily")
            Local.Items.Add("Steronate (Norethindrone acetate) 5 mg tab PO 1-2/daily from day 16 to 25 of the cycle")
            Local.Items.Add("Cidolut Nor (Norethindrone acetate) 5 mg tab PO 1-2/daily from day 16 to 25 of the cycle")
            Local.Items.Add("Glucolight XR (Metformin) 500 mg PO once daily with dinner; increae by 500 mg/day every Week; targeting 1500 mg/day")
            International.Items.Add("Aldactone (Spironolactone) 25 mg 2 tab twice daily")
            Local.Items.Add("Flornith 13.9% (Eflornithine hcl) cream applied twice daily")
            International.Items.Add("Orlistat (Orlistat) 120 mg cap orally 3 times a day with each main meal")
            ' This is the last statement in the handler that writes Warning for this text, so this
            ' assignment is the one the user sees.
            Warning.Text = "Spironolactone should be given in combination with a contraceptive because of the risk of pseudo-hermaphroditism to exposed male fetuses"
        End If


    End Sub

End Class
