' Copies one number from this form into a single cell of a day-by-day grid on Form52, then applies
' threshold rules to that number for certain cells. The key in Label1 is a row prefix and a day
' from 1 to 28, such as "11-1", "C-5", "ET-8", "E-4" or "P-21"; it picks the target control, and
' GAND2 supplies the number. A second stage runs rules keyed by the same Label1 text and by the
' protocol text in Form52.Label128. Those rules recolor cells, rewrite later-day dose cells, set
' marker images and show message boxes. Some rules read dose cells that earlier clicks may have
' written, so the order in which entries are made matters. The form hides itself at the end.
Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the button in two stages: first one copy of GAND2.Text into the cell chosen by
    ''' Label1.Text, then the rule blocks for the ET, E and P keys. Label1 and GAND2 must already
    ''' hold the key and value, because nothing here checks them. Every comparison is evaluated on
    ''' each click, with no early exit. The keys are distinct strings, so at most one copy line
    ''' fires, and a key that matches nothing changes nothing before the form hides. Form52 is used
    ''' through its Visual Basic default instance, so all writes land on that shared instance.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click

        ' Row 11 maps days 1 to 28 onto Form52 labels whose numbers are not sequential (191, 247,
        ' 251, 249, 276, and so on). No formula can replace this table, so moving a cell on Form52
        ' means editing the matching line here by hand. The comparison is an exact, case-sensitive
        ' string match, so "11-01" or a trailing space matches nothing.
        If Label1.Text = "11-1" Then Form52.Label191.Text = GAND2.Text
        If Label1.Text = "11-2" Then Form52.Label247.Text = GAND2.Text
        If Label1.Text = "11-3" Then Form52.Label251.Text = GAND2.Text
        If Label1.Text = "11-4" Then Form52.Label249.Text = GAND2.Text
        If Label1.Text = "11-5" Then Form52.Label276.Text = GAND2.Text
        If Label1.Text = "11-6" Then Form52.Label274.Text = GAND2.Text
        If Label1.Text = "11-7" Then Form52.Label272.Text = GAND2.Text
        If Label1.Text = "11-8" Then Form52.Label270.Text = GAND2.Text
        If Label1.Text = "11-9" Then Form52.Label309.Text = GAND2.Text
        If Label1.Text = "11-10" Then Form52.Label307.Text = GAND2.Text
        If Label1.Text = "11-11" Then Form52.Label305.Text = GAND2.Text
        If Label1.Text = "11-12" Then Form52.Label303.Text = GAND2.Text
        If Label1.Text = "11-13" Then Form52.Label292.Text = GAND2.Text
        If Label1.Text = "11-14" Then Form52.Label290.Text = GAND2.Text
        If Label1.Text = "11-15" Then Form52.Label288.Text = GAND2.Text
        If Label1.Text = "11-16" Then Form52.Label286.Text = GAND2.Text
        If Label1.Text = "11-17" Then Form52.Label357.Text = GAND2.Text
        If Label1.Text = "11-18" Then Form52.Label355.Text = GAND2.Text
        If Label1.Text = "11-19" Then Form52.Label353.Text = GAND2.Text
        If Label1.Text = "11-20" Then Form52.Label351.Text = GAND2.Text
        If Label1.Text = "11-21" Then Form52.Label341.Text = GAND2.Text
        If Label1.Text = "11-22" Then Form52.Label339.Text = GAND2.Text
        If Label1.Text = "11-23" Then Form52.Label337.Text = GAND2.Text
        If Label1.Text = "11-24" Then Form52.Label335.Text = GAND2.Text
        If Label1.Text = "11-25" Then Form52.Label325.Text = GAND2.Text
        If Label1.Text = "11-26" Then Form52.Label323.Text = GAND2.Text
        If Label1.Text = "11-27" Then Form52.Label321.Text = GAND2.Text
        If Label1.Text = "11-28" Then Form52.Label319.Text = GAND2.Text

        ' Row 12 mostly uses the label one below row 11's label for the same day. For example, day
        ' 5 is Label275 against Label276. Day 1 (Label301) and day 2 (Label193) break that
        ' pattern, so each line has to be checked on its own.
        If Label1.Text = "12-1" Then Form52.Label301.Text = GAND2.Text
        If Label1.Text = "12-2" Then Form52.Label193.Text = GAND2.Text
        If Label1.Text = "12-3" Then Form52.Label250.Text = GAND2.Text
        If Label1.Text = "12-4" Then Form52.Label248.Text = GAND2.Text
        If Label1.Text = "12-5" Then Form52.Label275.Text = GAND2.Text
        If Label1.Text = "12-6" Then Form52.Label273.Text = GAND2.Text
        If Label1.Text = "12-7" Then Form52.Label271.Text = GAND2.Text
        If Label1.Text = "12-8" Then Form52.Label269.Text = GAND2.Text
        If Label1.Text = "12-9" Then Form52.Label308.Text = GAND2.Text
        If Label1.Text = "12-10" Then Form52.Label306.Text = GAND2.Text
        If Label1.Text = "12-11" Then Form52.Label304.Text = GAND2.Text
        If Label1.Text = "12-12" Then Form52.Label302.Text = GAND2.Text
        If Label1.Text = "12-13" Then Form52.Label291.Text = GAND2.Text
        If Label1.Text = "12-14" Then Form52.Label289.Text = GAND2.Text
        If Label1.Text = "12-15" Then Form52.Label287.Text = GAND2.Text
        If Label1.Text = "12-16" Then Form52.Label285.Text = GAND2.Text
        If Label1.Text = "12-17" Then Form52.Label356.Text = GAND2.Text
        If Label1.Text = "12-18" Then Form52.Label354.Text = GAND2.Text
        If Label1.Text = "12-19" Then Form52.Label352.Text = GAND2.Text
        If Label1.Text = "12-20" Then Form52.Label350.Text = GAND2.Text
        If Label1.Text = "12-21" Then Form52.Label340.Text = GAND2.Text
        If Label1.Text = "12-22" Then Form52.Label338.Text = GAND2.Text
        If Label1.Text = "12-23" Then Form52.Label336.Text = GAND2.Text
        If Label1.Text = "12-24" Then Form52.Label334.Text = GAND2.Text
        If Label1.Text = "12-25" Then Form52.Label324.Text = GAND2.Text
        If Label1.Text = "12-26" Then Form52.Label322.Text = GAND2.Text
        If Label1.Text = "12-27" Then Form52.Label320.Text = GAND2.Text
        If Label1.Text = "12-28" Then Form52.Label318.Text = GAND2.Text

        ' Row 13 walks downward in steps of two within groups of four days, for example days 5 to
        ' 8 map to Label268, Label266, Label264 and Label262. Between groups the numbers jump to a
        ' new range.
        If Label1.Text = "13-1" Then Form52.Label260.Text = GAND2.Text
        If Label1.Text = "13-2" Then Form52.Label258.Text = GAND2.Text
        If Label1.Text = "13-3" Then Form52.Label256.Text = GAND2.Text
        If Label1.Text = "13-4" Then Form52.Label253.Text = GAND2.Text
        If Label1.Text = "13-5" Then Form52.Label268.Text = GAND2.Text
        If Label1.Text = "13-6" Then Form52.Label266.Text = GAND2.Text
        If Label1.Text = "13-7" Then Form52.Label264.Text = GAND2.Text
        If Label1.Text = "13-8" Then Form52.Label262.Text = GAND2.Text
        If Label1.Text = "13-9" Then Form52.Label300.Text = GAND2.Text
        If Label1.Text = "13-10" Then Form52.Label298.Text = GAND2.Text
        If Label1.Text = "13-11" Then Form52.Label296.Text = GAND2.Text
        If Label1.Text = "13-12" Then Form52.Label294.Text = GAND2.Text
        If Label1.Text = "13-13" Then Form52.Label284.Text = GAND2.Text
        If Label1.Text = "13-14" Then Form52.Label282.Text = GAND2.Text
        If Label1.Text = "13-15" Then Form52.Label280.Text = GAND2.Text
        If Label1.Text = "13-16" Then Form52.Label278.Text = GAND2.Text
        If Label1.Text = "13-17" Then Form52.Label349.Text = GAND2.Text
        If Label1.Text = "13-18" Then Form52.Label347.Text = GAND2.Text
        If Label1.Text = "13-19" Then Form52.Label345.Text = GAND2.Text
        If Label1.Text = "13-20" Then Form52.Label343.Text = GAND2.Text
        If Label1.Text = "13-21" Then Form52.Label333.Text = GAND2.Text
        If Label1.Text = "13-22" Then Form52.Label331.Text = GAND2.Text
        If Label1.Text = "13-23" Then Form52.Label329.Text = GAND2.Text
        If Label1.Text = "13-24" Then Form52.Label327.Text = GAND2.Text
        If Label1.Text = "13-25" Then Form52.Label317.Text = GAND2.Text
        If Label1.Text = "13-26" Then Form52.Label315.Text = GAND2.Text
        If Label1.Text = "13-27" Then Form52.Label313.Text = GAND2.Text
        If Label1.Text = "13-28" Then Form52.Label311.Text = GAND2.Text

        ' Row 14 mirrors row 13 one label lower for every day. Day 1 is Label259 against row 13's
        ' Label260, and day 28 is Label310 against Label311.
        If Label1.Text = "14-1" Then Form52.Label259.Text = GAND2.Text
        If Label1.Text = "14-2" Then Form52.Label257.Text = GAND2.Text
        If Label1.Text = "14-3" Then Form52.Label255.Text = GAND2.Text
        If Label1.Text = "14-4" Then Form52.Label252.Text = GAND2.Text
        If Label1.Text = "14-5" Then Form52.Label267.Text = GAND2.Text
        If Label1.Text = "14-6" Then Form52.Label265.Text = GAND2.Text
        If Label1.Text = "14-7" Then Form52.Label263.Text = GAND2.Text
        If Label1.Text = "14-8" Then Form52.Label261.Text = GAND2.Text
        If Label1.Text = "14-9" Then Form52.Label299.Text = GAND2.Text
        If Label1.Text = "14-10" Then Form52.Label297.Text = GAND2.Text
        If Label1.Text = "14-11" Then Form52.Label295.Text = GAND2.Text
        If Label1.Text = "14-12" Then Form52.Label293.Text = GAND2.Text
        If Label1.Text = "14-13" Then Form52.Label283.Text = GAND2.Text
        If Label1.Text = "14-14" Then Form52.Label281.Text = GAND2.Text
        If Label1.Text = "14-15" Then Form52.Label279.Text = GAND2.Text
        If Label1.Text = "14-16" Then Form52.Label277.Text = GAND2.Text
        If Label1.Text = "14-17" Then Form52.Label348.Text = GAND2.Text
        If Label1.Text = "14-18" Then Form52.Label346.Text = GAND2.Text
        If Label1.Text = "14-19" Then Form52.Label344.Text = GAND2.Text
        If Label1.Text = "14-20" Then Form52.Label342.Text = GAND2.Text
        If Label1.Text = "14-21" Then Form52.Label332.Text = GAND2.Text
        If Label1.Text = "14-22" Then Form52.Label330.Text = GAND2.Text
        If Label1.Text = "14-23" Then Form52.Label328.Text = GAND2.Text
        If Label1.Text = "14-24" Then Form52.Label326.Text = GAND2.Text
        If Label1.Text = "14-25" Then Form52.Label316.Text = GAND2.Text
        If Label1.Text = "14-26" Then Form52.Label314.Text = GAND2.Text
        If Label1.Text = "14-27" Then Form52.Label312.Text = GAND2.Text
        If Label1.Text = "14-28" Then Form52.Label310.Text = GAND2.Text

        ' Row 15 counts down by one inside each group of four days, then drops by nine between
        ' groups. Day 4 is Label438 and day 5 is Label429, and the same pattern runs down to
        ' Label366 for day 28.
        If Label1.Text = "15-1" Then Form52.Label441.Text = GAND2.Text
        If Label1.Text = "15-2" Then Form52.Label440.Text = GAND2.Text
        If Label1.Text = "15-3" Then Form52.Label439.Text = GAND2.Text
        If Label1.Text = "15-4" Then Form52.Label438.Text = GAND2.Text
        If Label1.Text = "15-5" Then Form52.Label429.Text = GAND2.Text
        If Label1.Text = "15-6" Then Form52.Label428.Text = GAND2.Text
        If Label1.Text = "15-7" Then Form52.Label427.Text = GAND2.Text
        If Label1.Text = "15-8" Then Form52.Label426.Text = GAND2.Text
        If Label1.Text = "15-9" Then Form52.Label417.Text = GAND2.Text
        If Label1.Text = "15-10" Then Form52.Label416.Text = GAND2.Text
        If Label1.Text = "15-11" Then Form52.Label415.Text = GAND2.Text
        If Label1.Text = "15-12" Then Form52.Label414.Text = GAND2.Text
        If Label1.Text = "15-13" Then Form52.Label405.Text = GAND2.Text
        If Label1.Text = "15-14" Then Form52.Label404.Text = GAND2.Text
        If Label1.Text = "15-15" Then Form52.Label403.Text = GAND2.Text
        If Label1.Text = "15-16" Then Form52.Label402.Text = GAND2.Text
        If Label1.Text = "15-17" Then Form52.Label393.Text = GAND2.Text
        If Label1.Text = "15-18" Then Form52.Label392.Text = GAND2.Text
        If Label1.Text = "15-19" Then Form52.Label391.Text = GAND2.Text
        If Label1.Text = "15-20" Then Form52.Label390.Text = GAND2.Text
        If Label1.Text = "15-21" Then Form52.Label381.Text = GAND2.Text
        If Label1.Text = "15-22" Then Form52.Label380.Text = GAND2.Text
        If Label1.Text = "15-23" Then Form52.Label379.Text = GAND2.Text
        If Label1.Text = "15-24" Then Form52.Label378.Text = GAND2.Text
        If Label1.Text = "15-25" Then Form52.Label369.Text = GAND2.Text
        If Label1.Text = "15-26" Then Form52.Label368.Text = GAND2.Text
        If Label1.Text = "15-27" Then Form52.Label367.Text = GAND2.Text
        If Label1.Text = "15-28" Then Form52.Label366.Text = GAND2.Text

        ' Row 16 uses odd label numbers stepping down by two inside each group of four days, from
        ' Label437 for day 1 to Label359 for day 28.
        If Label1.Text = "16-1" Then Form52.Label437.Text = GAND2.Text
        If Label1.Text = "16-2" Then Form52.Label435.Text = GAND2.Text
        If Label1.Text = "16-3" Then Form52.Label433.Text = GAND2.Text
        If Label1.Text = "16-4" Then Form52.Label431.Text = GAND2.Text
        If Label1.Text = "16-5" Then Form52.Label425.Text = GAND2.Text
        If Label1.Text = "16-6" Then Form52.Label423.Text = GAND2.Text
        If Label1.Text = "16-7" Then Form52.Label421.Text = GAND2.Text
        If Label1.Text = "16-8" Then Form52.Label419.Text = GAND2.Text
        If Label1.Text = "16-9" Then Form52.Label413.Text = GAND2.Text
        If Label1.Text = "16-10" Then Form52.Label411.Text = GAND2.Text
        If Label1.Text = "16-11" Then Form52.Label409.Text = GAND2.Text
        If Label1.Text = "16-12" Then Form52.Label407.Text = GAND2.Text
        If Label1.Text = "16-13" Then Form52.Label401.Text = GAND2.Text
        If Label1.Text = "16-14" Then Form52.Label399.Text = GAND2.Text
        If Label1.Text = "16-15" Then Form52.Label397.Text = GAND2.Text
        If Label1.Text = "16-16" Then Form52.Label395.Text = GAND2.Text
        If Label1.Text = "16-17" Then Form52.Label389.Text = GAND2.Text
        If Label1.Text = "16-18" Then Form52.Label387.Text = GAND2.Text
        If Label1.Text = "16-19" Then Form52.Label385.Text = GAND2.Text
        If Label1.Text = "16-20" Then Form52.Label383.Text = GAND2.Text
        If Label1.Text = "16-21" Then Form52.Label377.Text = GAND2.Text
        If Label1.Text = "16-22" Then Form52.Label375.Text = GAND2.Text
        If Label1.Text = "16-23" Then Form52.Label373.Text = GAND2.Text
        If Label1.Text = "16-24" Then Form52.Label371.Text = GAND2.Text
        If Label1.Text = "16-25" Then Form52.Label365.Text = GAND2.Text
        If Label1.Text = "16-26" Then Form52.Label363.Text = GAND2.Text
        If Label1.Text = "16-27" Then Form52.Label361.Text = GAND2.Text
        If Label1.Text = "16-28" Then Form52.Label359.Text = GAND2.Text

        ' Row 17 is row 16 shifted one label lower for every day. Day 1 is Label436 against
        ' Label437, and day 28 is Label358 against Label359.
        If Label1.Text = "17-1" Then Form52.Label436.Text = GAND2.Text
        If Label1.Text = "17-2" Then Form52.Label434.Text = GAND2.Text
        If Label1.Text = "17-3" Then Form52.Label432.Text = GAND2.Text
        If Label1.Text = "17-4" Then Form52.Label430.Text = GAND2.Text
        If Label1.Text = "17-5" Then Form52.Label424.Text = GAND2.Text
        If Label1.Text = "17-6" Then Form52.Label422.Text = GAND2.Text
        If Label1.Text = "17-7" Then Form52.Label420.Text = GAND2.Text
        If Label1.Text = "17-8" Then Form52.Label418.Text = GAND2.Text
        If Label1.Text = "17-9" Then Form52.Label412.Text = GAND2.Text
        If Label1.Text = "17-10" Then Form52.Label410.Text = GAND2.Text
        If Label1.Text = "17-11" Then Form52.Label408.Text = GAND2.Text
        If Label1.Text = "17-12" Then Form52.Label406.Text = GAND2.Text
        If Label1.Text = "17-13" Then Form52.Label400.Text = GAND2.Text
        If Label1.Text = "17-14" Then Form52.Label398.Text = GAND2.Text
        If Label1.Text = "17-15" Then Form52.Label396.Text = GAND2.Text
        If Label1.Text = "17-16" Then Form52.Label394.Text = GAND2.Text
        If Label1.Text = "17-17" Then Form52.Label388.Text = GAND2.Text
        If Label1.Text = "17-18" Then Form52.Label386.Text = GAND2.Text
        If Label1.Text = "17-19" Then Form52.Label384.Text = GAND2.Text
        If Label1.Text = "17-20" Then Form52.Label382.Text = GAND2.Text
        If Label1.Text = "17-21" Then Form52.Label376.Text = GAND2.Text
        If Label1.Text = "17-22" Then Form52.Label374.Text = GAND2.Text
        If Label1.Text = "17-23" Then Form52.Label372.Text = GAND2.Text
        If Label1.Text = "17-24" Then Form52.Label370.Text = GAND2.Text
        If Label1.Text = "17-25" Then Form52.Label364.Text = GAND2.Text
        If Label1.Text = "17-26" Then Form52.Label362.Text = GAND2.Text
        If Label1.Text = "17-27" Then Form52.Label360.Text = GAND2.Text
        If Label1.Text = "17-28" Then Form52.Label358.Text = GAND2.Text

        ' Row 18 is a single steady sequence: odd labels from Label581 down to Label527, two apart
        ' for each day. Day n therefore uses Label(583 - 2n); for example, day 3 gives 583 - 6 =
        ' 577.
        If Label1.Text = "18-1" Then Form52.Label581.Text = GAND2.Text
        If Label1.Text = "18-2" Then Form52.Label579.Text = GAND2.Text
        If Label1.Text = "18-3" Then Form52.Label577.Text = GAND2.Text
        If Label1.Text = "18-4" Then Form52.Label575.Text = GAND2.Text
        If Label1.Text = "18-5" Then Form52.Label573.Text = GAND2.Text
        If Label1.Text = "18-6" Then Form52.Label571.Text = GAND2.Text
        If Label1.Text = "18-7" Then Form52.Label569.Text = GAND2.Text
        If Label1.Text = "18-8" Then Form52.Label567.Text = GAND2.Text
        If Label1.Text = "18-9" Then Form52.Label565.Text = GAND2.Text
        If Label1.Text = "18-10" Then Form52.Label563.Text = GAND2.Text
        If Label1.Text = "18-11" Then Form52.Label561.Text = GAND2.Text
        If Label1.Text = "18-12" Then Form52.Label559.Text = GAND2.Text
        If Label1.Text = "18-13" Then Form52.Label557.Text = GAND2.Text
        If Label1.Text = "18-14" Then Form52.Label555.Text = GAND2.Text
        If Label1.Text = "18-15" Then Form52.Label553.Text = GAND2.Text
        If Label1.Text = "18-16" Then Form52.Label551.Text = GAND2.Text
        If Label1.Text = "18-17" Then Form52.Label549.Text = GAND2.Text
        If Label1.Text = "18-18" Then Form52.Label547.Text = GAND2.Text
        If Label1.Text = "18-19" Then Form52.Label545.Text = GAND2.Text
        If Label1.Text = "18-20" Then Form52.Label543.Text = GAND2.Text
        If Label1.Text = "18-21" Then Form52.Label541.Text = GAND2.Text
        If Label1.Text = "18-22" Then Form52.Label539.Text = GAND2.Text
        If Label1.Text = "18-23" Then Form52.Label537.Text = GAND2.Text
        If Label1.Text = "18-24" Then Form52.Label535.Text = GAND2.Text
        If Label1.Text = "18-25" Then Form52.Label533.Text = GAND2.Text
        If Label1.Text = "18-26" Then Form52.Label531.Text = GAND2.Text
        If Label1.Text = "18-27" Then Form52.Label529.Text = GAND2.Text
        If Label1.Text = "18-28" Then Form52.Label527.Text = GAND2.Text

        ' Row 19 is row 18 minus one for every day. Day n uses Label(582 - 2n); for example, day
        ' 28 gives 582 - 56 = 526.
        If Label1.Text = "19-1" Then Form52.Label580.Text = GAND2.Text
        If Label1.Text = "19-2" Then Form52.Label578.Text = GAND2.Text
        If Label1.Text = "19-3" Then Form52.Label576.Text = GAND2.Text
        If Label1.Text = "19-4" Then Form52.Label574.Text = GAND2.Text
        If Label1.Text = "19-5" Then Form52.Label572.Text = GAND2.Text
        If Label1.Text = "19-6" Then Form52.Label570.Text = GAND2.Text
        If Label1.Text = "19-7" Then Form52.Label568.Text = GAND2.Text
        If Label1.Text = "19-8" Then Form52.Label566.Text = GAND2.Text
        If Label1.Text = "19-9" Then Form52.Label564.Text = GAND2.Text
        If Label1.Text = "19-10" Then Form52.Label562.Text = GAND2.Text
        If Label1.Text = "19-11" Then Form52.Label560.Text = GAND2.Text
        If Label1.Text = "19-12" Then Form52.Label558.Text = GAND2.Text
        If Label1.Text = "19-13" Then Form52.Label556.Text = GAND2.Text
        If Label1.Text = "19-14" Then Form52.Label554.Text = GAND2.Text
        If Label1.Text = "19-15" Then Form52.Label552.Text = GAND2.Text
        If Label1.Text = "19-16" Then Form52.Label550.Text = GAND2.Text
        If Label1.Text = "19-17" Then Form52.Label548.Text = GAND2.Text
        If Label1.Text = "19-18" Then Form52.Label546.Text = GAND2.Text
        If Label1.Text = "19-19" Then Form52.Label544.Text = GAND2.Text
        If Label1.Text = "19-20" Then Form52.Label542.Text = GAND2.Text
        If Label1.Text = "19-21" Then Form52.Label540.Text = GAND2.Text
        If Label1.Text = "19-22" Then Form52.Label538.Text = GAND2.Text
        If Label1.Text = "19-23" Then Form52.Label536.Text = GAND2.Text
        If Label1.Text = "19-24" Then Form52.Label534.Text = GAND2.Text
        If Label1.Text = "19-25" Then Form52.Label532.Text = GAND2.Text
        If Label1.Text = "19-26" Then Form52.Label530.Text = GAND2.Text
        If Label1.Text = "19-27" Then Form52.Label528.Text = GAND2.Text
        If Label1.Text = "19-28" Then Form52.Label526.Text = GAND2.Text

        ' Row 20 uses the same grouped shape as row 15: runs of four descending labels with a drop
        ' of nine between runs. It starts at Label525 and ends at Label450.
        If Label1.Text = "20-1" Then Form52.Label525.Text = GAND2.Text
        If Label1.Text = "20-2" Then Form52.Label524.Text = GAND2.Text
        If Label1.Text = "20-3" Then Form52.Label523.Text = GAND2.Text
        If Label1.Text = "20-4" Then Form52.Label522.Text = GAND2.Text
        If Label1.Text = "20-5" Then Form52.Label513.Text = GAND2.Text
        If Label1.Text = "20-6" Then Form52.Label512.Text = GAND2.Text
        If Label1.Text = "20-7" Then Form52.Label511.Text = GAND2.Text
        If Label1.Text = "20-8" Then Form52.Label510.Text = GAND2.Text
        If Label1.Text = "20-9" Then Form52.Label501.Text = GAND2.Text
        If Label1.Text = "20-10" Then Form52.Label500.Text = GAND2.Text
        If Label1.Text = "20-11" Then Form52.Label499.Text = GAND2.Text
        If Label1.Text = "20-12" Then Form52.Label498.Text = GAND2.Text
        If Label1.Text = "20-13" Then Form52.Label489.Text = GAND2.Text
        If Label1.Text = "20-14" Then Form52.Label488.Text = GAND2.Text
        If Label1.Text = "20-15" Then Form52.Label487.Text = GAND2.Text
        If Label1.Text = "20-16" Then Form52.Label486.Text = GAND2.Text
        If Label1.Text = "20-17" Then Form52.Label477.Text = GAND2.Text
        If Label1.Text = "20-18" Then Form52.Label476.Text = GAND2.Text
        If Label1.Text = "20-19" Then Form52.Label475.Text = GAND2.Text
        If Label1.Text = "20-20" Then Form52.Label474.Text = GAND2.Text
        If Label1.Text = "20-21" Then Form52.Label465.Text = GAND2.Text
        If Label1.Text = "20-22" Then Form52.Label464.Text = GAND2.Text
        If Label1.Text = "20-23" Then Form52.Label463.Text = GAND2.Text
        If Label1.Text = "20-24" Then Form52.Label462.Text = GAND2.Text
        If Label1.Text = "20-25" Then Form52.Label453.Text = GAND2.Text
        If Label1.Text = "20-26" Then Form52.Label452.Text = GAND2.Text
        If Label1.Text = "20-27" Then Form52.Label451.Text = GAND2.Text
        If Label1.Text = "20-28" Then Form52.Label450.Text = GAND2.Text

        ' Row 21 steps down by two inside groups of four days, from Label521 for day 1 to Label443
        ' for day 28, with larger gaps between groups.
        If Label1.Text = "21-1" Then Form52.Label521.Text = GAND2.Text
        If Label1.Text = "21-2" Then Form52.Label519.Text = GAND2.Text
        If Label1.Text = "21-3" Then Form52.Label517.Text = GAND2.Text
        If Label1.Text = "21-4" Then Form52.Label515.Text = GAND2.Text
        If Label1.Text = "21-5" Then Form52.Label509.Text = GAND2.Text
        If Label1.Text = "21-6" Then Form52.Label507.Text = GAND2.Text
        If Label1.Text = "21-7" Then Form52.Label505.Text = GAND2.Text
        If Label1.Text = "21-8" Then Form52.Label503.Text = GAND2.Text
        If Label1.Text = "21-9" Then Form52.Label497.Text = GAND2.Text
        If Label1.Text = "21-10" Then Form52.Label495.Text = GAND2.Text
        If Label1.Text = "21-11" Then Form52.Label493.Text = GAND2.Text
        If Label1.Text = "21-12" Then Form52.Label491.Text = GAND2.Text
        If Label1.Text = "21-13" Then Form52.Label485.Text = GAND2.Text
        If Label1.Text = "21-14" Then Form52.Label483.Text = GAND2.Text
        If Label1.Text = "21-15" Then Form52.Label481.Text = GAND2.Text
        If Label1.Text = "21-16" Then Form52.Label479.Text = GAND2.Text
        If Label1.Text = "21-17" Then Form52.Label473.Text = GAND2.Text
        If Label1.Text = "21-18" Then Form52.Label471.Text = GAND2.Text
        If Label1.Text = "21-19" Then Form52.Label469.Text = GAND2.Text
        If Label1.Text = "21-20" Then Form52.Label467.Text = GAND2.Text
        If Label1.Text = "21-21" Then Form52.Label461.Text = GAND2.Text
        If Label1.Text = "21-22" Then Form52.Label459.Text = GAND2.Text
        If Label1.Text = "21-23" Then Form52.Label457.Text = GAND2.Text
        If Label1.Text = "21-24" Then Form52.Label455.Text = GAND2.Text
        If Label1.Text = "21-25" Then Form52.Label449.Text = GAND2.Text
        If Label1.Text = "21-26" Then Form52.Label447.Text = GAND2.Text
        If Label1.Text = "21-27" Then Form52.Label445.Text = GAND2.Text
        If Label1.Text = "21-28" Then Form52.Label443.Text = GAND2.Text

        ' Row 22 is row 21 minus one for every day. Day 1 is Label520 and day 28 is Label442.
        If Label1.Text = "22-1" Then Form52.Label520.Text = GAND2.Text
        If Label1.Text = "22-2" Then Form52.Label518.Text = GAND2.Text
        If Label1.Text = "22-3" Then Form52.Label516.Text = GAND2.Text
        If Label1.Text = "22-4" Then Form52.Label514.Text = GAND2.Text
        If Label1.Text = "22-5" Then Form52.Label508.Text = GAND2.Text
        If Label1.Text = "22-6" Then Form52.Label506.Text = GAND2.Text
        If Label1.Text = "22-7" Then Form52.Label504.Text = GAND2.Text
        If Label1.Text = "22-8" Then Form52.Label502.Text = GAND2.Text
        If Label1.Text = "22-9" Then Form52.Label496.Text = GAND2.Text
        If Label1.Text = "22-10" Then Form52.Label494.Text = GAND2.Text
        If Label1.Text = "22-11" Then Form52.Label492.Text = GAND2.Text
        If Label1.Text = "22-12" Then Form52.Label490.Text = GAND2.Text
        If Label1.Text = "22-13" Then Form52.Label484.Text = GAND2.Text
        If Label1.Text = "22-14" Then Form52.Label482.Text = GAND2.Text
        If Label1.Text = "22-15" Then Form52.Label480.Text = GAND2.Text
        If Label1.Text = "22-16" Then Form52.Label478.Text = GAND2.Text
        If Label1.Text = "22-17" Then Form52.Label472.Text = GAND2.Text
        If Label1.Text = "22-18" Then Form52.Label470.Text = GAND2.Text
        If Label1.Text = "22-19" Then Form52.Label468.Text = GAND2.Text
        If Label1.Text = "22-20" Then Form52.Label466.Text = GAND2.Text
        If Label1.Text = "22-21" Then Form52.Label460.Text = GAND2.Text
        If Label1.Text = "22-22" Then Form52.Label458.Text = GAND2.Text
        If Label1.Text = "22-23" Then Form52.Label456.Text = GAND2.Text
        If Label1.Text = "22-24" Then Form52.Label454.Text = GAND2.Text
        If Label1.Text = "22-25" Then Form52.Label448.Text = GAND2.Text
        If Label1.Text = "22-26" Then Form52.Label446.Text = GAND2.Text
        If Label1.Text = "22-27" Then Form52.Label444.Text = GAND2.Text
        If Label1.Text = "22-28" Then Form52.Label442.Text = GAND2.Text

        ' Row 23 has the same run-of-four layout as rows 15 and 20, starting at Label665 and
        ' ending at Label590.
        If Label1.Text = "23-1" Then Form52.Label665.Text = GAND2.Text
        If Label1.Text = "23-2" Then Form52.Label664.Text = GAND2.Text
        If Label1.Text = "23-3" Then Form52.Label663.Text = GAND2.Text
        If Label1.Text = "23-4" Then Form52.Label662.Text = GAND2.Text
        If Label1.Text = "23-5" Then Form52.Label653.Text = GAND2.Text
        If Label1.Text = "23-6" Then Form52.Label652.Text = GAND2.Text
        If Label1.Text = "23-7" Then Form52.Label651.Text = GAND2.Text
        If Label1.Text = "23-8" Then Form52.Label650.Text = GAND2.Text
        If Label1.Text = "23-9" Then Form52.Label641.Text = GAND2.Text
        If Label1.Text = "23-10" Then Form52.Label640.Text = GAND2.Text
        If Label1.Text = "23-11" Then Form52.Label639.Text = GAND2.Text
        If Label1.Text = "23-12" Then Form52.Label638.Text = GAND2.Text
        If Label1.Text = "23-13" Then Form52.Label629.Text = GAND2.Text
        If Label1.Text = "23-14" Then Form52.Label628.Text = GAND2.Text
        If Label1.Text = "23-15" Then Form52.Label627.Text = GAND2.Text
        If Label1.Text = "23-16" Then Form52.Label626.Text = GAND2.Text
        If Label1.Text = "23-17" Then Form52.Label617.Text = GAND2.Text
        If Label1.Text = "23-18" Then Form52.Label616.Text = GAND2.Text
        If Label1.Text = "23-19" Then Form52.Label615.Text = GAND2.Text
        If Label1.Text = "23-20" Then Form52.Label614.Text = GAND2.Text
        If Label1.Text = "23-21" Then Form52.Label605.Text = GAND2.Text
        If Label1.Text = "23-22" Then Form52.Label604.Text = GAND2.Text
        If Label1.Text = "23-23" Then Form52.Label603.Text = GAND2.Text
        If Label1.Text = "23-24" Then Form52.Label602.Text = GAND2.Text
        If Label1.Text = "23-25" Then Form52.Label593.Text = GAND2.Text
        If Label1.Text = "23-26" Then Form52.Label592.Text = GAND2.Text
        If Label1.Text = "23-27" Then Form52.Label591.Text = GAND2.Text
        If Label1.Text = "23-28" Then Form52.Label590.Text = GAND2.Text

        ' Row 24 steps down by two inside groups of four, from Label661 for day 1 to Label583 for
        ' day 28.
        If Label1.Text = "24-1" Then Form52.Label661.Text = GAND2.Text
        If Label1.Text = "24-2" Then Form52.Label659.Text = GAND2.Text
        If Label1.Text = "24-3" Then Form52.Label657.Text = GAND2.Text
        If Label1.Text = "24-4" Then Form52.Label655.Text = GAND2.Text
        If Label1.Text = "24-5" Then Form52.Label649.Text = GAND2.Text
        If Label1.Text = "24-6" Then Form52.Label647.Text = GAND2.Text
        If Label1.Text = "24-7" Then Form52.Label645.Text = GAND2.Text
        If Label1.Text = "24-8" Then Form52.Label643.Text = GAND2.Text
        If Label1.Text = "24-9" Then Form52.Label637.Text = GAND2.Text
        If Label1.Text = "24-10" Then Form52.Label635.Text = GAND2.Text
        If Label1.Text = "24-11" Then Form52.Label633.Text = GAND2.Text
        If Label1.Text = "24-12" Then Form52.Label631.Text = GAND2.Text
        If Label1.Text = "24-13" Then Form52.Label625.Text = GAND2.Text
        If Label1.Text = "24-14" Then Form52.Label623.Text = GAND2.Text
        If Label1.Text = "24-15" Then Form52.Label621.Text = GAND2.Text
        If Label1.Text = "24-16" Then Form52.Label619.Text = GAND2.Text
        If Label1.Text = "24-17" Then Form52.Label613.Text = GAND2.Text
        If Label1.Text = "24-18" Then Form52.Label611.Text = GAND2.Text
        If Label1.Text = "24-19" Then Form52.Label609.Text = GAND2.Text
        If Label1.Text = "24-20" Then Form52.Label607.Text = GAND2.Text
        If Label1.Text = "24-21" Then Form52.Label601.Text = GAND2.Text
        If Label1.Text = "24-22" Then Form52.Label599.Text = GAND2.Text
        If Label1.Text = "24-23" Then Form52.Label597.Text = GAND2.Text
        If Label1.Text = "24-24" Then Form52.Label595.Text = GAND2.Text
        If Label1.Text = "24-25" Then Form52.Label589.Text = GAND2.Text
        If Label1.Text = "24-26" Then Form52.Label587.Text = GAND2.Text
        If Label1.Text = "24-27" Then Form52.Label585.Text = GAND2.Text
        If Label1.Text = "24-28" Then Form52.Label583.Text = GAND2.Text

        ' Row 25 is row 24 minus one for every day. Day 1 is Label660 and day 28 is Label582.
        If Label1.Text = "25-1" Then Form52.Label660.Text = GAND2.Text
        If Label1.Text = "25-2" Then Form52.Label658.Text = GAND2.Text
        If Label1.Text = "25-3" Then Form52.Label656.Text = GAND2.Text
        If Label1.Text = "25-4" Then Form52.Label654.Text = GAND2.Text
        If Label1.Text = "25-5" Then Form52.Label648.Text = GAND2.Text
        If Label1.Text = "25-6" Then Form52.Label646.Text = GAND2.Text
        If Label1.Text = "25-7" Then Form52.Label644.Text = GAND2.Text
        If Label1.Text = "25-8" Then Form52.Label642.Text = GAND2.Text
        If Label1.Text = "25-9" Then Form52.Label636.Text = GAND2.Text
        If Label1.Text = "25-10" Then Form52.Label634.Text = GAND2.Text
        If Label1.Text = "25-11" Then Form52.Label632.Text = GAND2.Text
        If Label1.Text = "25-12" Then Form52.Label630.Text = GAND2.Text
        If Label1.Text = "25-13" Then Form52.Label624.Text = GAND2.Text
        If Label1.Text = "25-14" Then Form52.Label622.Text = GAND2.Text
        If Label1.Text = "25-15" Then Form52.Label620.Text = GAND2.Text
        If Label1.Text = "25-16" Then Form52.Label618.Text = GAND2.Text
        If Label1.Text = "25-17" Then Form52.Label612.Text = GAND2.Text
        If Label1.Text = "25-18" Then Form52.Label610.Text = GAND2.Text
        If Label1.Text = "25-19" Then Form52.Label608.Text = GAND2.Text
        If Label1.Text = "25-20" Then Form52.Label606.Text = GAND2.Text
        If Label1.Text = "25-21" Then Form52.Label600.Text = GAND2.Text
        If Label1.Text = "25-22" Then Form52.Label598.Text = GAND2.Text
        If Label1.Text = "25-23" Then Form52.Label596.Text = GAND2.Text
        If Label1.Text = "25-24" Then Form52.Label594.Text = GAND2.Text
        If Label1.Text = "25-25" Then Form52.Label588.Text = GAND2.Text
        If Label1.Text = "25-26" Then Form52.Label586.Text = GAND2.Text
        If Label1.Text = "25-27" Then Form52.Label584.Text = GAND2.Text
        If Label1.Text = "25-28" Then Form52.Label582.Text = GAND2.Text

        ' The C row counts straight down by one label per day. Day n uses Label(694 - n); for
        ' example, day 1 is 693 and day 28 is 666.
        If Label1.Text = "C-1" Then Form52.Label693.Text = GAND2.Text
        If Label1.Text = "C-2" Then Form52.Label692.Text = GAND2.Text
        If Label1.Text = "C-3" Then Form52.Label691.Text = GAND2.Text
        If Label1.Text = "C-4" Then Form52.Label690.Text = GAND2.Text
        If Label1.Text = "C-5" Then Form52.Label689.Text = GAND2.Text
        If Label1.Text = "C-6" Then Form52.Label688.Text = GAND2.Text
        If Label1.Text = "C-7" Then Form52.Label687.Text = GAND2.Text
        If Label1.Text = "C-8" Then Form52.Label686.Text = GAND2.Text
        If Label1.Text = "C-9" Then Form52.Label685.Text = GAND2.Text
        If Label1.Text = "C-10" Then Form52.Label684.Text = GAND2.Text
        If Label1.Text = "C-11" Then Form52.Label683.Text = GAND2.Text
        If Label1.Text = "C-12" Then Form52.Label682.Text = GAND2.Text
        If Label1.Text = "C-13" Then Form52.Label681.Text = GAND2.Text
        If Label1.Text = "C-14" Then Form52.Label680.Text = GAND2.Text
        If Label1.Text = "C-15" Then Form52.Label679.Text = GAND2.Text
        If Label1.Text = "C-16" Then Form52.Label678.Text = GAND2.Text
        If Label1.Text = "C-17" Then Form52.Label677.Text = GAND2.Text
        If Label1.Text = "C-18" Then Form52.Label676.Text = GAND2.Text
        If Label1.Text = "C-19" Then Form52.Label675.Text = GAND2.Text
        If Label1.Text = "C-20" Then Form52.Label674.Text = GAND2.Text
        If Label1.Text = "C-21" Then Form52.Label673.Text = GAND2.Text
        If Label1.Text = "C-22" Then Form52.Label672.Text = GAND2.Text
        If Label1.Text = "C-23" Then Form52.Label671.Text = GAND2.Text
        If Label1.Text = "C-24" Then Form52.Label670.Text = GAND2.Text
        If Label1.Text = "C-25" Then Form52.Label669.Text = GAND2.Text
        If Label1.Text = "C-26" Then Form52.Label668.Text = GAND2.Text
        If Label1.Text = "C-27" Then Form52.Label667.Text = GAND2.Text
        If Label1.Text = "C-28" Then Form52.Label666.Text = GAND2.Text

        ' The ET row counts down from Label721 by one per day, except days 8 to 10. Those days
        ' write to the named controls ET8, ET9 and ET10, which the ET rule blocks further down
        ' recolor. Day 11 resumes at Label711, so the label sequence skips three numbers around
        ' the named cells.
        If Label1.Text = "ET-1" Then Form52.Label721.Text = GAND2.Text
        If Label1.Text = "ET-2" Then Form52.Label720.Text = GAND2.Text
        If Label1.Text = "ET-3" Then Form52.Label719.Text = GAND2.Text
        If Label1.Text = "ET-4" Then Form52.Label718.Text = GAND2.Text
        If Label1.Text = "ET-5" Then Form52.Label717.Text = GAND2.Text
        If Label1.Text = "ET-6" Then Form52.Label716.Text = GAND2.Text
        If Label1.Text = "ET-7" Then Form52.Label715.Text = GAND2.Text
        ' ET-8 through ET-10 need named cells because their rule blocks, and the ET-8 to ET-10
        ' rules of neighbouring keys, set the BackColor of exactly these three controls.
        If Label1.Text = "ET-8" Then Form52.ET8.Text = GAND2.Text
        If Label1.Text = "ET-9" Then Form52.ET9.Text = GAND2.Text
        If Label1.Text = "ET-10" Then Form52.ET10.Text = GAND2.Text
        If Label1.Text = "ET-11" Then Form52.Label711.Text = GAND2.Text
        If Label1.Text = "ET-12" Then Form52.Label710.Text = GAND2.Text
        If Label1.Text = "ET-13" Then Form52.Label709.Text = GAND2.Text
        If Label1.Text = "ET-14" Then Form52.Label708.Text = GAND2.Text
        If Label1.Text = "ET-15" Then Form52.Label707.Text = GAND2.Text
        If Label1.Text = "ET-16" Then Form52.Label706.Text = GAND2.Text
        If Label1.Text = "ET-17" Then Form52.Label705.Text = GAND2.Text
        If Label1.Text = "ET-18" Then Form52.Label704.Text = GAND2.Text
        If Label1.Text = "ET-19" Then Form52.Label703.Text = GAND2.Text
        If Label1.Text = "ET-20" Then Form52.Label702.Text = GAND2.Text
        If Label1.Text = "ET-21" Then Form52.Label701.Text = GAND2.Text
        If Label1.Text = "ET-22" Then Form52.Label700.Text = GAND2.Text
        If Label1.Text = "ET-23" Then Form52.Label699.Text = GAND2.Text
        If Label1.Text = "ET-24" Then Form52.Label698.Text = GAND2.Text
        If Label1.Text = "ET-25" Then Form52.Label697.Text = GAND2.Text
        If Label1.Text = "ET-26" Then Form52.Label696.Text = GAND2.Text
        If Label1.Text = "ET-27" Then Form52.Label695.Text = GAND2.Text
        If Label1.Text = "ET-28" Then Form52.Label694.Text = GAND2.Text

        ' The E row writes to controls named E1 to E28 rather than to numbered labels. The rule
        ' blocks below for E-1, E-4, E-6, E-9 through E-14 and E-25 color these same controls, so
        ' renaming one breaks both the copy and its highlight.
        If Label1.Text = "E-1" Then Form52.E1.Text = GAND2.Text
        If Label1.Text = "E-2" Then Form52.E2.Text = GAND2.Text
        If Label1.Text = "E-3" Then Form52.E3.Text = GAND2.Text
        If Label1.Text = "E-4" Then Form52.E4.Text = GAND2.Text
        If Label1.Text = "E-5" Then Form52.E5.Text = GAND2.Text
        If Label1.Text = "E-6" Then Form52.E6.Text = GAND2.Text
        If Label1.Text = "E-7" Then Form52.E7.Text = GAND2.Text
        If Label1.Text = "E-8" Then Form52.E8.Text = GAND2.Text
        If Label1.Text = "E-9" Then Form52.E9.Text = GAND2.Text
        If Label1.Text = "E-10" Then Form52.E10.Text = GAND2.Text
        If Label1.Text = "E-11" Then Form52.E11.Text = GAND2.Text
        If Label1.Text = "E-12" Then Form52.E12.Text = GAND2.Text
        If Label1.Text = "E-13" Then Form52.E13.Text = GAND2.Text
        If Label1.Text = "E-14" Then Form52.E14.Text = GAND2.Text
        If Label1.Text = "E-15" Then Form52.E15.Text = GAND2.Text
        If Label1.Text = "E-16" Then Form52.E16.Text = GAND2.Text
        If Label1.Text = "E-17" Then Form52.E17.Text = GAND2.Text
        If Label1.Text = "E-18" Then Form52.E18.Text = GAND2.Text
        If Label1.Text = "E-19" Then Form52.E19.Text = GAND2.Text
        If Label1.Text = "E-20" Then Form52.E20.Text = GAND2.Text
        If Label1.Text = "E-21" Then Form52.E21.Text = GAND2.Text
        If Label1.Text = "E-22" Then Form52.E22.Text = GAND2.Text
        If Label1.Text = "E-23" Then Form52.E23.Text = GAND2.Text
        If Label1.Text = "E-24" Then Form52.E24.Text = GAND2.Text
        If Label1.Text = "E-25" Then Form52.E25.Text = GAND2.Text
        If Label1.Text = "E-26" Then Form52.E26.Text = GAND2.Text
        If Label1.Text = "E-27" Then Form52.E27.Text = GAND2.Text
        If Label1.Text = "E-28" Then Form52.E28.Text = GAND2.Text

        ' The P row writes to controls named P1 to P28. The P-21 rule block later colors P21 when
        ' the frozen protocol is active.
        If Label1.Text = "P-1" Then Form52.P1.Text = GAND2.Text
        If Label1.Text = "P-2" Then Form52.P2.Text = GAND2.Text
        If Label1.Text = "P-3" Then Form52.P3.Text = GAND2.Text
        If Label1.Text = "P-4" Then Form52.P4.Text = GAND2.Text
        If Label1.Text = "P-5" Then Form52.P5.Text = GAND2.Text
        If Label1.Text = "P-6" Then Form52.P6.Text = GAND2.Text
        If Label1.Text = "P-7" Then Form52.P7.Text = GAND2.Text
        If Label1.Text = "P-8" Then Form52.P8.Text = GAND2.Text
        If Label1.Text = "P-9" Then Form52.P9.Text = GAND2.Text
        If Label1.Text = "P-10" Then Form52.P10.Text = GAND2.Text
        If Label1.Text = "P-11" Then Form52.P11.Text = GAND2.Text
        If Label1.Text = "P-12" Then Form52.P12.Text = GAND2.Text
        If Label1.Text = "P-13" Then Form52.P13.Text = GAND2.Text
        If Label1.Text = "P-14" Then Form52.P14.Text = GAND2.Text
        If Label1.Text = "P-15" Then Form52.P15.Text = GAND2.Text
        If Label1.Text = "P-16" Then Form52.P16.Text = GAND2.Text
        If Label1.Text = "P-17" Then Form52.P17.Text = GAND2.Text
        If Label1.Text = "P-18" Then Form52.P18.Text = GAND2.Text
        If Label1.Text = "P-19" Then Form52.P19.Text = GAND2.Text
        If Label1.Text = "P-20" Then Form52.P20.Text = GAND2.Text
        If Label1.Text = "P-21" Then Form52.P21.Text = GAND2.Text
        If Label1.Text = "P-22" Then Form52.P22.Text = GAND2.Text
        If Label1.Text = "P-23" Then Form52.P23.Text = GAND2.Text
        If Label1.Text = "P-24" Then Form52.P24.Text = GAND2.Text
        If Label1.Text = "P-25" Then Form52.P25.Text = GAND2.Text
        If Label1.Text = "P-26" Then Form52.P26.Text = GAND2.Text
        If Label1.Text = "P-27" Then Form52.P27.Text = GAND2.Text
        If Label1.Text = "P-28" Then Form52.P28.Text = GAND2.Text

        ' The rule stage for ET-8 runs after the copy above, so ET8 already shows the new number
        ' when it is recolored. All effects here require Label128 to read exactly "Frozen
        ' protocol". Under any other protocol text, the ET-8 entry is only copied.
        If Label1.Text = "ET-8" Then
            ' A threshold of 8 splits the value into two complementary cases: 8 or more passes,
            ' anything below 8 fails. For example, 7.9 fails and 8.0 passes, because the decimal
            ' value is compared directly without rounding.
            If GAND2.Value >= 8 Then
                ' On a pass, ET8 turns light green and the sibling cells ET9 and ET10 are reset to
                ' white. Resetting them keeps a single highlighted cell when a later entry in this
                ' trio supersedes an earlier one. The message box is modal, so the color changes
                ' happen only after it is dismissed.
                If Form52.Label128.Text = "Frozen protocol" Then
                    Call MessageBox.Show("Schedule embryo transfer for day 22-25 and continue estradiol at 2 mg PO three times a day. Continue with confirmed pregnancy until 10 weeks gestation", "Normal endometrial strip for embryo transfer", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Form52.ET8.BackColor = Color.LightGreen
                    Form52.ET9.BackColor = Color.White
                    Form52.ET10.BackColor = Color.White
                End If
            End If
            ' On a fail, ET8 turns light pink with its siblings white, mirroring the pass case,
            ' after a warning box has been shown.
            If GAND2.Value < 8 Then
                If Form52.Label128.Text = "Frozen protocol" Then
                    Call MessageBox.Show("repeat ultrasound 1 week later and increase Estradiol to 3 mg PO three times a day", "Too thin endometrial strip for transfer", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Form52.ET8.BackColor = Color.LightPink
                    Form52.ET9.BackColor = Color.White
                    Form52.ET10.BackColor = Color.White
                End If
                ' Label707, Label706 and Label705 are the cells that the ET-15, ET-16 and ET-17
                ' keys write to. Painting them wheat marks where the repeat measurement asked for
                ' in the warning is expected. This block repeats the frozen-protocol test and only
                ' runs in the fail case.
                If Form52.Label128.Text = "Frozen protocol" Then
                    Form52.Label707.BackColor = Color.Wheat
                    Form52.Label706.BackColor = Color.Wheat
                    Form52.Label705.BackColor = Color.Wheat
                End If
            End If
        End If

        ' ET-9 applies the same rules as ET-8, with the green or pink mark placed on ET9 and the
        ' other two cells of the trio set to white.
        If Label1.Text = "ET-9" Then
            If GAND2.Value >= 8 Then
                If Form52.Label128.Text = "Frozen protocol" Then
                    Call MessageBox.Show("Schedule embryo transfer for day 22-25 and continue estradiol at 2 mg PO three times a day. Continue with confirmed pregnancy until 10 weeks gestation", "Normal endometrial strip for embryo transfer", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Form52.ET8.BackColor = Color.White
                    Form52.ET9.BackColor = Color.LightGreen
                    Form52.ET10.BackColor = Color.White
                End If
            End If
            If GAND2.Value < 8 Then
                If Form52.Label128.Text = "Frozen protocol" Then
                    Call MessageBox.Show("repeat ultrasound 1 week later and increase Estradiol to 3 mg PO three times a day", "Too thin endometrial strip for transfer", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Form52.ET8.BackColor = Color.White
                    Form52.ET9.BackColor = Color.LightPink
                    Form52.ET10.BackColor = Color.White
                End If
                If Form52.Label128.Text = "Frozen protocol" Then
                    Form52.Label707.BackColor = Color.Wheat
                    Form52.Label706.BackColor = Color.Wheat
                    Form52.Label705.BackColor = Color.Wheat
                End If
            End If
        End If

        ' ET-10 completes the trio with the same threshold of 8. On a fail it also paints the
        ' ET-15 to ET-17 cells wheat, so those cells are marked whichever of ET-8, ET-9 or ET-10
        ' failed.
        If Label1.Text = "ET-10" Then
            If GAND2.Value >= 8 Then
                If Form52.Label128.Text = "Frozen protocol" Then
                    Call MessageBox.Show("Schedule embryo transfer for day 22-25 and continue estradiol at 2 mg PO three times a day. Continue with confirmed pregnancy until 10 weeks gestation", "Normal endometrial strip for embryo transfer", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Form52.ET8.BackColor = Color.White
                    Form52.ET9.BackColor = Color.White
                    Form52.ET10.BackColor = Color.LightGreen
                End If
            End If
            If GAND2.Value < 8 Then
                If Form52.Label128.Text = "Frozen protocol" Then
                    Call MessageBox.Show("repeat ultrasound 1 week later and increase Estradiol to 3 mg PO three times a day", "Too thin endometrial strip for transfer", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Form52.ET8.BackColor = Color.White
                    Form52.ET9.BackColor = Color.White
                    Form52.ET10.BackColor = Color.LightPink
                End If
                If Form52.Label128.Text = "Frozen protocol" Then
                    Form52.Label707.BackColor = Color.Wheat
                    Form52.Label706.BackColor = Color.Wheat
                    Form52.Label705.BackColor = Color.Wheat
                End If
            End If
        End If

        ' The ET-15 to ET-17 trio is a second check on the cells painted wheat by a failed ET-8 to
        ' ET-10 entry. A pass here replaces the wheat color with green or white across all three
        ' labels.
        If Label1.Text = "ET-15" Then
            If GAND2.Value >= 8 Then
                If Form52.Label128.Text = "Frozen protocol" Then
                    Call MessageBox.Show("Schedule embryo transfer for day 22-25 and continue estradiol at 2 mg PO three times a day. Continue with confirmed pregnancy until 10 weeks gestation", "Normal endometrial strip for embryo transfer", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Form52.Label707.BackColor = Color.LightGreen
                    Form52.Label706.BackColor = Color.White
                    Form52.Label705.BackColor = Color.White
                End If
            End If
            ' Below 8 at this second check, the message advises cancellation instead of another
            ' repeat. Unlike the first trio, no further cells are marked for follow-up.
            If GAND2.Value < 8 Then
                If Form52.Label128.Text = "Frozen protocol" Then
                    Call MessageBox.Show("The endometrium is too thin for transfer. The cycle should be cancelled", "Abnormal endometrial strip", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Form52.Label707.BackColor = Color.LightPink
                    Form52.Label706.BackColor = Color.White
                    Form52.Label705.BackColor = Color.White
                End If
            End If
        End If

        ' ET-16 uses the same rule as ET-15, with Label706 as the highlighted cell and Label707
        ' and Label705 reset to white.
        If Label1.Text = "ET-16" Then
            If GAND2.Value >= 8 Then
                If Form52.Label128.Text = "Frozen protocol" Then
                    Call MessageBox.Show("Schedule embryo transfer for day 22-25 and continue estradiol at 2 mg PO three times a day. Continue with confirmed pregnancy until 10 weeks gestation", "Normal endometrial strip for embryo transfer", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Form52.Label707.BackColor = Color.White
                    Form52.Label706.BackColor = Color.LightGreen
                    Form52.Label705.BackColor = Color.White
                End If
            End If
            If GAND2.Value < 8 Then
                If Form52.Label128.Text = "Frozen protocol" Then
                    Call MessageBox.Show("The endometrium is too thin for transfer. The cycle should be cancelled", "Abnormal endometrial strip", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Form52.Label707.BackColor = Color.White
                    Form52.Label706.BackColor = Color.LightPink
                    Form52.Label705.BackColor = Color.White
                End If
            End If
        End If

        ' ET-17 uses the same rule, highlighting Label705 and clearing Label707 and Label706.
        If Label1.Text = "ET-17" Then
            If GAND2.Value >= 8 Then
                If Form52.Label128.Text = "Frozen protocol" Then
                    Call MessageBox.Show("Schedule embryo transfer for day 22-25 and continue estradiol at 2 mg PO three times a day. Continue with confirmed pregnancy until 10 weeks gestation", "Normal endometrial strip for embryo transfer", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Form52.Label707.BackColor = Color.White
                    Form52.Label706.BackColor = Color.White
                    Form52.Label705.BackColor = Color.LightGreen
                End If
            End If
            If GAND2.Value < 8 Then
                If Form52.Label128.Text = "Frozen protocol" Then
                    Call MessageBox.Show("The endometrium is too thin for transfer. The cycle should be cancelled", "Abnormal endometrial strip", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Form52.Label707.BackColor = Color.White
                    Form52.Label706.BackColor = Color.White
                    Form52.Label705.BackColor = Color.LightPink
                End If
            End If
        End If

        ' E-1 rewrites the planned values in the GAD cells of the early days. The number of cells
        ' depends on the protocol: days 1 to 8 for "Frozen protocol" and days 1 to 13 for "Fresh
        ' protocol". Any other protocol text leaves only the copied value in E1.
        If Label1.Text = "E-1" Then
            ' Each cell is first reset to "1mg" and the E1 cell to green, and only then is the
            ' low-value override applied. Because of this order, a second E-1 entry at 50 or above
            ' undoes an earlier "0.5" result instead of leaving stale values behind.
            If Form52.Label128.Text = "Frozen protocol" Then
                Form52.E1.BackColor = Color.LightGreen
                Form52.GAD1.Text = "1mg"
                Form52.GAD2.Text = "1mg"
                Form52.GAD3.Text = "1mg"
                Form52.GAD4.Text = "1mg"
                Form52.GAD5.Text = "1mg"
                Form52.GAD6.Text = "1mg"
                Form52.GAD7.Text = "1mg"
                Form52.GAD8.Text = "1mg"
                ' Below 50, the frozen branch halves every GAD cell to "0.5" and turns E1 pink.
                ' For example, 49.9 gives "0.5" and pink, while exactly 50 keeps "1mg" and green.
                ' The cells now hold "0.5" with no unit, while the default is "1mg".
                If GAND2.Value < 50 Then
                    Form52.GAD1.Text = "0.5"
                    Form52.GAD2.Text = "0.5"
                    Form52.GAD3.Text = "0.5"
                    Form52.GAD4.Text = "0.5"
                    Form52.GAD5.Text = "0.5"
                    Form52.GAD6.Text = "0.5"
                    Form52.GAD7.Text = "0.5"
                    Form52.GAD8.Text = "0.5"
                    Form52.E1.BackColor = Color.LightPink
                End If
            End If
            ' The fresh branch fills five more days than the frozen one (GAD9 to GAD13). These
            ' extra cells are written only here and in the P-21 fresh branch, so the two branches
            ' must stay in step when the day range changes.
            If Form52.Label128.Text = "Fresh protocol" Then
                Form52.E1.BackColor = Color.LightGreen
                Form52.GAD1.Text = "1mg"
                Form52.GAD2.Text = "1mg"
                Form52.GAD3.Text = "1mg"
                Form52.GAD4.Text = "1mg"
                Form52.GAD5.Text = "1mg"
                Form52.GAD6.Text = "1mg"
                Form52.GAD7.Text = "1mg"
                Form52.GAD8.Text = "1mg"
                Form52.GAD9.Text = "1mg"
                Form52.GAD10.Text = "1mg"
                Form52.GAD11.Text = "1mg"
                Form52.GAD12.Text = "1mg"
                Form52.GAD13.Text = "1mg"
                ' Below 50 under the fresh protocol, the cells drop to "0.5" but E1 stays light
                ' green, and an information box suggests a pelvic ultrasound. The frozen branch
                ' has no such message, so only fresh cycles produce the prompt.
                If GAND2.Value < 50 Then
                    Form52.GAD1.Text = "0.5"
                    Form52.GAD2.Text = "0.5"
                    Form52.GAD3.Text = "0.5"
                    Form52.GAD4.Text = "0.5"
                    Form52.GAD5.Text = "0.5"
                    Form52.GAD6.Text = "0.5"
                    Form52.GAD7.Text = "0.5"
                    Form52.GAD8.Text = "0.5"
                    Form52.GAD9.Text = "0.5"
                    Form52.GAD10.Text = "0.5"
                    Form52.GAD11.Text = "0.5"
                    Form52.GAD12.Text = "0.5"
                    Form52.GAD13.Text = "0.5"
                    Form52.E1.BackColor = Color.LightGreen
                    Call MessageBox.Show("Check pelvic ultrasound as well. If normal, continue GnRH till HCG is administered", "Next step", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        End If

        ' E-4 sorts the value into an estradiol band, writes the verdict text to Label722 and
        ' colors E4. Outside Regimen V and VI, it also sets the daily doses in FSHD5 to FSHD12
        ' from the day-4 dose in FSHD4. From the high band upward, it adds markers and "0.25"
        ' doses for days 5 to 12.
        If Label1.Text = "E-4" Then
            ' Convert hormone to Int32.
            Dim _decimal As Decimal = GAND2.Value
            ' Convert.ToInt32 on a Decimal rounds to the nearest integer and sends exact halves to
            ' the even neighbour. For example, 99.5 becomes 100 (normal), 100.5 becomes 100, 250.5
            ' becomes 250 (still normal) and 251.5 becomes 252 (high). Every band test below uses
            ' this rounded value, not the raw entry.
            Dim value7 As Integer = Convert.ToInt32(_decimal)
            ' In Visual Basic, comparison binds tighter than Not, so this reads as "Label128 is
            ' neither Regimen V nor Regimen VI". Those two regimens take the Else branch, which
            ' grades the value but never touches the FSH cells.
            If Not Form52.Label128.Text = "Regimen V" And Not Form52.Label128.Text = "Regimen VI" Then
                ' The four bands in this branch are disjoint and cover every integer: below 100,
                ' 100 to 250, 251 to 1000, and above 1000. Exactly one band fires for any entry.
                If value7 > 99 And value7 < 251 Then
                    ' In the normal band the day-4 dose is carried forward unchanged to days 5 to
                    ' 12. Only the texts "75", "150" and "225" are recognised; any other FSHD4
                    ' text leaves FSHD5 to FSHD12 as they were, while E4 and Label722 are still
                    ' updated.
                    If Form52.FSHD4.Text = "150" Then
                        Form52.FSHD5.Text = "150"
                        Form52.FSHD6.Text = "150"
                        Form52.FSHD7.Text = "150"
                        Form52.FSHD8.Text = "150"
                        Form52.FSHD9.Text = "150"
                        Form52.FSHD10.Text = "150"
                        Form52.FSHD11.Text = "150"
                        Form52.FSHD12.Text = "150"
                    End If
                    If Form52.FSHD4.Text = "75" Then
                        Form52.FSHD5.Text = "75"
                        Form52.FSHD6.Text = "75"
                        Form52.FSHD7.Text = "75"
                        Form52.FSHD8.Text = "75"
                        Form52.FSHD9.Text = "75"
                        Form52.FSHD10.Text = "75"
                        Form52.FSHD11.Text = "75"
                        Form52.FSHD12.Text = "75"
                    End If
                    If Form52.FSHD4.Text = "225" Then
                        Form52.FSHD5.Text = "225"
                        Form52.FSHD6.Text = "225"
                        Form52.FSHD7.Text = "225"
                        Form52.FSHD8.Text = "225"
                        Form52.FSHD9.Text = "225"
                        Form52.FSHD10.Text = "225"
                        Form52.FSHD11.Text = "225"
                        Form52.FSHD12.Text = "225"
                    End If
                    Form52.E4.BackColor = Color.LightGreen
                    Form52.Label722.Text = "Normal Estradiol for day 4"
                End If
                ' In the low band each recognised dose steps up one level: 75 becomes 150, 150
                ' becomes 225, and 225 becomes 300. For example, with FSHD4 at "150" and a value
                ' of 80, days 5 to 12 become "225".
                If value7 < 100 Then
                    ' The three tests all read FSHD4 and write only FSHD5 to FSHD12. One rewrite
                    ' therefore cannot trigger the next test, and the order of the checks does not
                    ' matter.
                    If Form52.FSHD4.Text = "150" Then
                        Form52.FSHD5.Text = "225"
                        Form52.FSHD6.Text = "225"
                        Form52.FSHD7.Text = "225"
                        Form52.FSHD8.Text = "225"
                        Form52.FSHD9.Text = "225"
                        Form52.FSHD10.Text = "225"
                        Form52.FSHD11.Text = "225"
                        Form52.FSHD12.Text = "225"
                    End If
                    If Form52.FSHD4.Text = "225" Then
                        Form52.FSHD5.Text = "300"
                        Form52.FSHD6.Text = "300"
                        Form52.FSHD7.Text = "300"
                        Form52.FSHD8.Text = "300"
                        Form52.FSHD9.Text = "300"
                        Form52.FSHD10.Text = "300"
                        Form52.FSHD11.Text = "300"
                        Form52.FSHD12.Text = "300"
                    End If
                    If Form52.FSHD4.Text = "75" Then
                        Form52.FSHD5.Text = "150"
                        Form52.FSHD6.Text = "150"
                        Form52.FSHD7.Text = "150"
                        Form52.FSHD8.Text = "150"
                        Form52.FSHD9.Text = "150"
                        Form52.FSHD10.Text = "150"
                        Form52.FSHD11.Text = "150"
                        Form52.FSHD12.Text = "150"
                    End If
                    Form52.E4.BackColor = Color.LightPink
                    Form52.Label722.Text = "Low Estradiol for day 4"
                End If
                ' In the high band (251 to 1000) the doses are carried forward unchanged, as in
                ' the normal band. The difference is the added marker and dose settings below,
                ' plus the pink E4 and the "High" text.
                If value7 > 250 And value7 < 1001 Then
                    If Form52.FSHD4.Text = "150" Then
                        Form52.FSHD5.Text = "150"
                        Form52.FSHD6.Text = "150"
                        Form52.FSHD7.Text = "150"
                        Form52.FSHD8.Text = "150"
                        Form52.FSHD9.Text = "150"
                        Form52.FSHD10.Text = "150"
                        Form52.FSHD11.Text = "150"
                        Form52.FSHD12.Text = "150"
                    End If
                    If Form52.FSHD4.Text = "75" Then
                        Form52.FSHD5.Text = "75"
                        Form52.FSHD6.Text = "75"
                        Form52.FSHD7.Text = "75"
                        Form52.FSHD8.Text = "75"
                        Form52.FSHD9.Text = "75"
                        Form52.FSHD10.Text = "75"
                        Form52.FSHD11.Text = "75"
                        Form52.FSHD12.Text = "75"
                    End If
                    If Form52.FSHD4.Text = "225" Then
                        Form52.FSHD5.Text = "225"
                        Form52.FSHD6.Text = "225"
                        Form52.FSHD7.Text = "225"
                        Form52.FSHD8.Text = "225"
                        Form52.FSHD9.Text = "225"
                        Form52.FSHD10.Text = "225"
                        Form52.FSHD11.Text = "225"
                        Form52.FSHD12.Text = "225"
                    End If

                    ' For days 5 to 12, each GAN cell receives the image held by Form52's "red"
                    ' control and each GAND cell gets "0.25". Nothing here clears these marks when
                    ' a later E-4 entry falls in a lower band.
                    Form52.GAN5.Image = Form52.red.Image
                    Form52.GAND5.Text = "0.25"
                    Form52.GAN6.Image = Form52.red.Image
                    Form52.GAND6.Text = "0.25"
                    Form52.GAN7.Image = Form52.red.Image
                    Form52.GAND7.Text = "0.25"
                    Form52.GAN8.Image = Form52.red.Image
                    Form52.GAND8.Text = "0.25"
                    Form52.GAN9.Image = Form52.red.Image
                    Form52.GAND9.Text = "0.25"
                    Form52.GAN10.Image = Form52.red.Image
                    Form52.GAND10.Text = "0.25"
                    Form52.GAN11.Image = Form52.red.Image
                    Form52.GAND11.Text = "0.25"
                    Form52.GAN12.Image = Form52.red.Image
                    Form52.GAND12.Text = "0.25"
                    Form52.E4.BackColor = Color.LightPink
                    Form52.Label722.Text = "High Estradiol for day 4"
                End If
                ' Above 1000, each recognised dose steps down: 150 becomes 75, 75 becomes 40, and
                ' 225 becomes 150. For example, a value of 1200 with FSHD4 at "225" sets days 5 to
                ' 12 to "150".
                If value7 > 1000 Then
                    ' Each of the 24 one-line Ifs re-reads FSHD4, which is never written here, so
                    ' the result matches the grouped form of the other bands.
                    If Form52.FSHD4.Text = "150" Then Form52.FSHD5.Text = "75"
                    If Form52.FSHD4.Text = "150" Then Form52.FSHD6.Text = "75"
                    If Form52.FSHD4.Text = "150" Then Form52.FSHD7.Text = "75"
                    If Form52.FSHD4.Text = "150" Then Form52.FSHD8.Text = "75"
                    If Form52.FSHD4.Text = "150" Then Form52.FSHD9.Text = "75"
                    If Form52.FSHD4.Text = "150" Then Form52.FSHD10.Text = "75"
                    If Form52.FSHD4.Text = "150" Then Form52.FSHD11.Text = "75"
                    If Form52.FSHD4.Text = "150" Then Form52.FSHD12.Text = "75"
                    If Form52.FSHD4.Text = "75" Then Form52.FSHD5.Text = "40"
                    If Form52.FSHD4.Text = "75" Then Form52.FSHD6.Text = "40"
                    If Form52.FSHD4.Text = "75" Then Form52.FSHD7.Text = "40"
                    If Form52.FSHD4.Text = "75" Then Form52.FSHD8.Text = "40"
                    If Form52.FSHD4.Text = "75" Then Form52.FSHD9.Text = "40"
                    If Form52.FSHD4.Text = "75" Then Form52.FSHD10.Text = "40"
                    If Form52.FSHD4.Text = "75" Then Form52.FSHD11.Text = "40"
                    If Form52.FSHD4.Text = "75" Then Form52.FSHD12.Text = "40"
                    If Form52.FSHD4.Text = "225" Then Form52.FSHD5.Text = "150"
                    If Form52.FSHD4.Text = "225" Then Form52.FSHD6.Text = "150"
                    If Form52.FSHD4.Text = "225" Then Form52.FSHD7.Text = "150"
                    If Form52.FSHD4.Text = "225" Then Form52.FSHD8.Text = "150"
                    If Form52.FSHD4.Text = "225" Then Form52.FSHD9.Text = "150"
                    If Form52.FSHD4.Text = "225" Then Form52.FSHD10.Text = "150"
                    If Form52.FSHD4.Text = "225" Then Form52.FSHD11.Text = "150"
                    If Form52.FSHD4.Text = "225" Then Form52.FSHD12.Text = "150"
                    Form52.GAN5.Image = Form52.red.Image
                    Form52.GAND5.Text = "0.25"
                    Form52.GAN6.Image = Form52.red.Image
                    Form52.GAND6.Text = "0.25"
                    Form52.GAN7.Image = Form52.red.Image
                    Form52.GAND7.Text = "0.25"
                    Form52.GAN8.Image = Form52.red.Image
                    Form52.GAND8.Text = "0.25"
                    Form52.GAN9.Image = Form52.red.Image
                    Form52.GAND9.Text = "0.25"
                    Form52.GAN10.Image = Form52.red.Image
                    Form52.GAND10.Text = "0.25"
                    Form52.GAN11.Image = Form52.red.Image
                    Form52.GAND11.Text = "0.25"
                    Form52.GAN12.Image = Form52.red.Image
                    Form52.GAND12.Text = "0.25"
                    Form52.E4.BackColor = Color.LightPink
                    Form52.Label722.Text = "Significantly high Estradiol for day 4"
                End If
            Else
                ' Regimen V and VI use three bands on the same rounded value: below 100 is low,
                ' 100 to 250 is normal, and above 250 is high. Doses in the FSH cells are left
                ' alone, so only E4, Label722 and, for the high band, the markers change.
                If value7 > 99 And value7 < 251 Then
                    Form52.E4.BackColor = Color.LightGreen
                    Form52.Label722.Text = "Normal Estradiol for day 4"
                End If
                If value7 < 100 Then
                    Form52.E4.BackColor = Color.LightPink
                    Form52.Label722.Text = "Low Estradiol for day 4"
                End If
                ' Everything above 250 counts as high here, with no separate band above 1000. A
                ' value of 1200 therefore gets the same markers and text as 300.
                If value7 > 250 Then
                    Form52.GAN5.Image = Form52.red.Image
                    Form52.GAND5.Text = "0.25"
                    Form52.GAN6.Image = Form52.red.Image
                    Form52.GAND6.Text = "0.25"
                    Form52.GAN7.Image = Form52.red.Image
                    Form52.GAND7.Text = "0.25"
                    Form52.GAN8.Image = Form52.red.Image
                    Form52.GAND8.Text = "0.25"
                    Form52.GAN9.Image = Form52.red.Image
                    Form52.GAND9.Text = "0.25"
                    Form52.GAN10.Image = Form52.red.Image
                    Form52.GAND10.Text = "0.25"
                    Form52.GAN11.Image = Form52.red.Image
                    Form52.GAND11.Text = "0.25"
                    Form52.GAN12.Image = Form52.red.Image
                    Form52.GAND12.Text = "0.25"
                    Form52.E4.BackColor = Color.LightPink
                    Form52.Label722.Text = "High Estradiol for day 4"
                End If
            End If
        End If

        ' E-6 grades the day-6 value with the same Int32 rounding as E-4. It sets the doses in
        ' HMGD7 to HMGD12 and may lower the FSH doses for days 7 to 12. Its FSH step-down reads
        ' FSHD5, which an earlier E-4 entry may have rewritten, so entering E-6 before E-4 acts on
        ' whatever FSHD5 held at that moment.
        If Label1.Text = "E-6" Then
            ' Convert hormone to Int32.
            Dim _decimal As Decimal = GAND2.Value
            Dim value7 As Integer = Convert.ToInt32(_decimal)
            ' The regimen test has the same form as in E-4: anything except Regimen V and VI takes
            ' the first branch.
            If Not Form52.Label128.Text = "Regimen V" And Not Form52.Label128.Text = "Regimen VI" Then
                ' Above 250 counts as normal at day 6. The doses in HMGD7 to HMGD12 are set to
                ' "75", and markers with "0.25" are placed on days 7 to 12. Unlike E-4, the bands
                ' here overlap: a value above 750 also satisfies this test.
                If value7 > 250 Then
                    Form52.HMGD7.Text = "75"
                    Form52.HMGD8.Text = "75"
                    Form52.HMGD9.Text = "75"
                    Form52.HMGD10.Text = "75"
                    Form52.HMGD11.Text = "75"
                    Form52.HMGD12.Text = "75"
                    Form52.GAN7.Image = Form52.red.Image
                    Form52.GAND7.Text = "0.25"
                    Form52.GAN8.Image = Form52.red.Image
                    Form52.GAND8.Text = "0.25"
                    Form52.GAN9.Image = Form52.red.Image
                    Form52.GAND9.Text = "0.25"
                    Form52.GAN10.Image = Form52.red.Image
                    Form52.GAND10.Text = "0.25"
                    Form52.GAN11.Image = Form52.red.Image
                    Form52.GAND11.Text = "0.25"
                    Form52.GAN12.Image = Form52.red.Image
                    Form52.GAND12.Text = "0.25"
                    Form52.E6.BackColor = Color.LightGreen
                    Form52.Label722.Text = "Normal Estradiol for day 6"
                End If
                ' At 250 or below, which is exactly the complement of the previous test, the doses
                ' in HMGD7 to HMGD12 become "150", E6 turns pink and the text reads "Low". For
                ' example, a rounded value of 200 gives "150" on days 7 to 12.
                If value7 < 251 Then
                    Form52.HMGD7.Text = "150"
                    Form52.HMGD8.Text = "150"
                    Form52.HMGD9.Text = "150"
                    Form52.HMGD10.Text = "150"
                    Form52.HMGD11.Text = "150"
                    Form52.HMGD12.Text = "150"
                    ' In the low case only days 9 to 12 receive markers, not days 7 and 8. Each of
                    ' these four cells is written twice with the same content, which leaves the
                    ' same end state as writing it once.
                    Form52.GAN9.Image = Form52.red.Image
                    Form52.GAND9.Text = "0.25"
                    Form52.GAN10.Image = Form52.red.Image
                    Form52.GAND10.Text = "0.25"
                    Form52.GAN11.Image = Form52.red.Image
                    Form52.GAND11.Text = "0.25"
                    Form52.GAN12.Image = Form52.red.Image
                    Form52.GAND12.Text = "0.25"
                    Form52.GAN9.Image = Form52.red.Image
                    Form52.GAND9.Text = "0.25"
                    Form52.GAN10.Image = Form52.red.Image
                    Form52.GAND10.Text = "0.25"
                    Form52.GAN11.Image = Form52.red.Image
                    Form52.GAND11.Text = "0.25"
                    Form52.GAN12.Image = Form52.red.Image
                    Form52.GAND12.Text = "0.25"
                    Form52.E6.BackColor = Color.LightPink
                    Form52.Label722.Text = "Low Estradiol for day 6"
                End If
                ' This test runs after the normal block. For a value above 750 both blocks fire,
                ' and this one wins for E6's color and Label722's text. For example, 800 first
                ' sets green and "Normal", then pink and "High", while the "75" doses and the
                ' day-7 and day-8 markers from the normal block remain.
                If value7 > 750 Then
                    Form52.HMGD7.Text = "75"
                    Form52.HMGD8.Text = "75"
                    Form52.HMGD9.Text = "75"
                    Form52.HMGD10.Text = "75"
                    Form52.HMGD11.Text = "75"
                    Form52.HMGD12.Text = "75"
                    ' The FSH step-down keys on FSHD5, halving "150" to "75" and "300" to "150"
                    ' for days 7 to 12. Any other FSHD5 text is left alone. For example, FSHD4
                    ' "225" with a low E-4 entry gives FSHD5 "300", and a later E-6 value of 800
                    ' then sets days 7 to 12 to "150".
                    If Form52.FSHD5.Text = "150" Then
                        Form52.FSHD7.Text = "75"
                        Form52.FSHD8.Text = "75"
                        Form52.FSHD9.Text = "75"
                        Form52.FSHD10.Text = "75"
                        Form52.FSHD11.Text = "75"
                        Form52.FSHD12.Text = "75"
                    End If
                    If Form52.FSHD5.Text = "300" Then
                        Form52.FSHD7.Text = "150"
                        Form52.FSHD8.Text = "150"
                        Form52.FSHD9.Text = "150"
                        Form52.FSHD10.Text = "150"
                        Form52.FSHD11.Text = "150"
                        Form52.FSHD12.Text = "150"
                    End If
                    Form52.GAN9.Image = Form52.red.Image
                    Form52.GAND9.Text = "0.25"
                    Form52.GAN10.Image = Form52.red.Image
                    Form52.GAND10.Text = "0.25"
                    Form52.GAN11.Image = Form52.red.Image
                    Form52.GAND11.Text = "0.25"
                    Form52.GAN12.Image = Form52.red.Image
                    Form52.GAND12.Text = "0.25"
                    Form52.GAN9.Image = Form52.red.Image
                    Form52.GAND9.Text = "0.25"
                    Form52.GAN10.Image = Form52.red.Image
                    Form52.GAND10.Text = "0.25"
                    Form52.GAN11.Image = Form52.red.Image
                    Form52.GAND11.Text = "0.25"
                    Form52.GAN12.Image = Form52.red.Image
                    Form52.GAND12.Text = "0.25"
                    Form52.E6.BackColor = Color.LightPink
                    Form52.Label722.Text = "High Estradiol for day 6"
                End If

            Else
                ' For Regimen V and VI, the above-250 case matches the other branch exactly: doses
                ' of "75", markers on days 7 to 12, a green E6 and the "Normal" text.
                If value7 > 250 Then
                    Form52.HMGD7.Text = "75"
                    Form52.HMGD8.Text = "75"
                    Form52.HMGD9.Text = "75"
                    Form52.HMGD10.Text = "75"
                    Form52.HMGD11.Text = "75"
                    Form52.HMGD12.Text = "75"
                    Form52.GAN7.Image = Form52.red.Image
                    Form52.GAND7.Text = "0.25"
                    Form52.GAN8.Image = Form52.red.Image
                    Form52.GAND8.Text = "0.25"
                    Form52.GAN9.Image = Form52.red.Image
                    Form52.GAND9.Text = "0.25"
                    Form52.GAN10.Image = Form52.red.Image
                    Form52.GAND10.Text = "0.25"
                    Form52.GAN11.Image = Form52.red.Image
                    Form52.GAND11.Text = "0.25"
                    Form52.GAN12.Image = Form52.red.Image
                    Form52.GAND12.Text = "0.25"
                    Form52.E6.BackColor = Color.LightGreen
                    Form52.Label722.Text = "Normal Estradiol for day 6"
                End If
                ' The low case here only rewrites Label722 with the cancellation text. E6's color,
                ' the HMG doses and the markers keep whatever earlier entries left.
                If value7 < 251 Then
                    Form52.Label722.Text = "Low Estradiol for day 6 - CANCEL CYCLE"

                End If
                ' Above 750 the normal block has already run, so this block only adds the FSH
                ' step-down and switches E6 and Label722 to the high state. The marker writes for
                ' days 9 to 12 repeat ones already made, with no change in the result.
                If value7 > 750 Then
                    ' Only FSHD5 = "300" is stepped down in this branch. A "150" day-5 dose is
                    ' kept, unlike in the non-V/VI branch.
                    If Form52.FSHD5.Text = "300" Then
                        Form52.FSHD7.Text = "150"
                        Form52.FSHD8.Text = "150"
                        Form52.FSHD9.Text = "150"
                        Form52.FSHD10.Text = "150"
                        Form52.FSHD11.Text = "150"
                        Form52.FSHD12.Text = "150"
                    End If
                    Form52.GAN7.Image = Form52.red.Image
                    Form52.GAND7.Text = "0.25"
                    Form52.GAN8.Image = Form52.red.Image
                    Form52.GAND8.Text = "0.25"
                    Form52.GAN9.Image = Form52.red.Image
                    Form52.GAND9.Text = "0.25"
                    Form52.GAN10.Image = Form52.red.Image
                    Form52.GAND10.Text = "0.25"
                    Form52.GAN11.Image = Form52.red.Image
                    Form52.GAND11.Text = "0.25"
                    Form52.GAN12.Image = Form52.red.Image
                    Form52.GAND12.Text = "0.25"
                    Form52.GAN9.Image = Form52.red.Image
                    Form52.GAND9.Text = "0.25"
                    Form52.GAN10.Image = Form52.red.Image
                    Form52.GAND10.Text = "0.25"
                    Form52.GAN11.Image = Form52.red.Image
                    Form52.GAND11.Text = "0.25"
                    Form52.GAN12.Image = Form52.red.Image
                    Form52.GAND12.Text = "0.25"
                    Form52.E6.BackColor = Color.LightPink
                    Form52.Label722.Text = "High Estradiol for day 6"

                End If
            End If
        End If

        ' The E-9 to E-14 blocks share one shape: E turns pink first, then switches to green only
        ' if the value falls in the trigger window. An out-of-range entry therefore ends pink, and
        ' nothing set by an earlier in-range entry is cleared.
        If Label1.Text = "E-9" Then
            Form52.E9.BackColor = Color.LightPink
            ' The window is strictly between 1999 and 4001 on the raw decimal, with no rounding.
            ' So 2000 and 4000 pass, 1999 fails, and 1999.5 passes.
            If GAND2.Value > 1999 And GAND2.Value < 4001 Then
                Form52.HCG10.Image = Form52.red.Image
                Form52.GA10.Image = Form52.red.Image
                Form52.E9.BackColor = Color.LightGreen
                Form52.Label722.Text = "Ready to trigger ovulation"
                ' In range, the next day's HCG cell gets "1500" and its GAD cell gets "4", along
                ' with the red markers on HCG10 and GA10. E-9 therefore schedules day 10.
                Form52.HCGD10.Text = "1500"
                Form52.GAD10.Text = "4"
            End If
        End If


        ' E-10 schedules the trigger on day 11, using HCG11, GA11, HCGD11 and GAD11.
        If Label1.Text = "E-10" Then
            Form52.E10.BackColor = Color.LightPink
            If GAND2.Value > 1999 And GAND2.Value < 4001 Then
                Form52.HCG11.Image = Form52.red.Image
                Form52.GA11.Image = Form52.red.Image
                Form52.HCGD11.Text = "1500"
                Form52.GAD11.Text = "4"
                Form52.E10.BackColor = Color.LightGreen
                Form52.Label722.Text = "Ready to trigger ovulation"

            End If
        End If


        ' E-11 writes the day-12 cells: HCG12, GA12, HCGD12 and GAD12.
        If Label1.Text = "E-11" Then
            Form52.E11.BackColor = Color.LightPink
            If GAND2.Value > 1999 And GAND2.Value < 4001 Then
                Form52.HCG12.Image = Form52.red.Image
                Form52.GA12.Image = Form52.red.Image
                Form52.HCGD12.Text = "1500"
                Form52.GAD12.Text = "4"
                Form52.E11.BackColor = Color.LightGreen
                Form52.Label722.Text = "Ready to trigger ovulation"
            End If
        End If


        ' E-12 writes the same day-12 cells as E-11 rather than those of day 13. A passing entry
        ' on either key leaves the same trigger cells set.
        If Label1.Text = "E-12" Then
            Form52.E12.BackColor = Color.LightPink
            If GAND2.Value > 1999 And GAND2.Value < 4001 Then
                Form52.E12.BackColor = Color.LightGreen
                Form52.HCG12.Image = Form52.red.Image
                Form52.GA12.Image = Form52.red.Image
                Form52.HCGD12.Text = "1500"
                Form52.GAD12.Text = "4"
                Form52.Label722.Text = "Ready to trigger ovulation"
            End If


        End If

        ' E-13 writes the day-13 cells, including GAD13, which the fresh branches of E-1 and P-21
        ' also rewrite. The last of these entries decides GAD13's final text.
        If Label1.Text = "E-13" Then
            Form52.E13.BackColor = Color.LightPink
            If GAND2.Value > 1999 And GAND2.Value < 4001 Then
                Form52.E13.BackColor = Color.LightGreen
                Form52.HCG13.Image = Form52.red.Image
                Form52.GA13.Image = Form52.red.Image
                Form52.HCGD13.Text = "1500"
                Form52.GAD13.Text = "4"
                Form52.Label722.Text = "Ready to trigger ovulation"
            End If


        End If


        ' E-14 writes the day-14 cells. HCG14, GA14, HCGD14 and GAD14 are touched by no other
        ' block in this handler.
        If Label1.Text = "E-14" Then
            Form52.E14.BackColor = Color.LightPink
            If GAND2.Value > 1999 And GAND2.Value < 4001 Then
                Form52.E14.BackColor = Color.LightGreen
                Form52.HCG14.Image = Form52.red.Image
                Form52.GA14.Image = Form52.red.Image
                Form52.HCGD14.Text = "1500"
                Form52.GAD14.Text = "4"
                Form52.Label722.Text = "Ready to trigger ovulation"
            End If

        End If

        ' E-25 acts only under "Frozen protocol". The non-short-circuit And still evaluates both
        ' comparisons, which has no side effect here. Other protocols just get the copied value.
        If Label1.Text = "E-25" And Form52.Label128.Text = "Frozen protocol" Then
            If GAND2.Value < 50 Then
                Call MessageBox.Show("Estradiol is appropriate for endometrial preparation. Start endometrial preparation for transfer next day", "Next step", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Form52.E25.BackColor = Color.LightGreen
            End If
            ' The two tests are strict on both sides, so a value of exactly 50 shows no message
            ' and leaves E25's color unchanged. For example, 49 gives the information box and
            ' green, while 51 gives the warning and pink.
            If GAND2.Value > 50 Then
                Call MessageBox.Show("High estradiol. Consider ultrasound to assess for ovarian cysts", "Next step", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Form52.E25.BackColor = Color.LightPink
            End If
        End If


        ' P-21 reads a day-21 value and, by band, fills GAD and GA cells for late days 21 to 28
        ' and for the next cycle's early days. It also sets the text of "pre" in the low band.
        ' Other protocol texts leave only the copied P21 value.
        If Label1.Text = "P-21" Then
            ' The frozen branch colors P21 green before grading. The low band below then turns E21
            ' pink, a cell that the E-21 key fills.
            If Form52.Label128.Text = "Frozen protocol" Then
                Form52.P21.BackColor = Color.LightGreen
                ' Below 3, days 27 and 28 get "1mg" with markers, days 1 to 8 get "?" with
                ' markers, and "pre" receives the progesterone instruction. Because the comparison
                ' is on the raw decimal, 2.99 qualifies and 3.0 does not.
                If GAND2.Value < 3 Then
                    Form52.GAD27.Text = "1mg"
                    Form52.GA27.Image = Form52.red.Image
                    Form52.GAD28.Text = "1mg"
                    Form52.GA28.Image = Form52.red.Image
                    ' The "?" text replaces any "1mg" or "0.5" that E-1 wrote earlier for days 1
                    ' to 8. Running P-21 after E-1 therefore erases that schedule.
                    Form52.GAD1.Text = "?"
                    Form52.GA1.Image = Form52.red.Image
                    Form52.GAD2.Text = "?"
                    Form52.GA2.Image = Form52.red.Image
                    Form52.GAD3.Text = "?"
                    Form52.GA3.Image = Form52.red.Image
                    Form52.GAD4.Text = "?"
                    Form52.GA4.Image = Form52.red.Image
                    Form52.GAD5.Text = "?"
                    Form52.GA5.Image = Form52.red.Image
                    Form52.GAD6.Text = "?"
                    Form52.GA6.Image = Form52.red.Image
                    Form52.GAD7.Text = "?"
                    Form52.GA7.Image = Form52.red.Image
                    Form52.GAD8.Text = "?"
                    Form52.GA8.Image = Form52.red.Image
                    Form52.E21.BackColor = Color.LightPink
                    Form52.pre.Text = "Prometrium 400 mg PO every evening for 12 days"
                End If
                ' CDbl converts the decimal for the comparison, so 3.91 qualifies and 3.9 does
                ' not. Values from 3 up to 3.9 inclusive fall between the two bands and change
                ' nothing beyond the color already set. When this band fires, "1mg" covers all of
                ' days 21 to 28, not only 27 and 28.
                If CDbl(GAND2.Value) > 3.9 Then
                    Form52.GAD21.Text = "1mg"
                    Form52.GA21.Image = Form52.red.Image
                    Form52.GAD22.Text = "1mg"
                    Form52.GA22.Image = Form52.red.Image
                    Form52.GAD23.Text = "1mg"
                    Form52.GA23.Image = Form52.red.Image
                    Form52.GAD24.Text = "1mg"
                    Form52.GA24.Image = Form52.red.Image
                    Form52.GAD25.Text = "1mg"
                    Form52.GA25.Image = Form52.red.Image
                    Form52.GAD26.Text = "1mg"
                    Form52.GA26.Image = Form52.red.Image
                    Form52.GAD27.Text = "1mg"
                    Form52.GA27.Image = Form52.red.Image
                    Form52.GAD28.Text = "1mg"
                    Form52.GA28.Image = Form52.red.Image
                    Form52.GAD1.Text = "?"
                    Form52.GA1.Image = Form52.red.Image
                    Form52.GAD2.Text = "?"
                    Form52.GA2.Image = Form52.red.Image
                    Form52.GAD3.Text = "?"
                    Form52.GA3.Image = Form52.red.Image
                    Form52.GAD4.Text = "?"
                    Form52.GA4.Image = Form52.red.Image
                    Form52.GAD5.Text = "?"
                    Form52.GA5.Image = Form52.red.Image
                    Form52.GAD6.Text = "?"
                    Form52.GA6.Image = Form52.red.Image
                    Form52.GAD7.Text = "?"
                    Form52.GA7.Image = Form52.red.Image
                    Form52.GAD8.Text = "?"
                    Form52.GA8.Image = Form52.red.Image
                End If
            End If
            ' The fresh branch marks E21 green rather than P21. Its low band keeps E21 green and
            ' differs from the frozen branch only in extending the "?" cells through day 13,
            ' matching the range that the fresh E-1 branch fills.
            If Form52.Label128.Text = "Fresh protocol" Then
                Form52.E21.BackColor = Color.LightGreen
                ' The same cut-off below 3 applies. It writes GAD27 and GAD28 "1mg", days 1 to 13
                ' "?", and the same instruction text in "pre".
                If GAND2.Value < 3 Then
                    Form52.GAD27.Text = "1mg"
                    Form52.GA27.Image = Form52.red.Image
                    Form52.GAD28.Text = "1mg"
                    Form52.GA28.Image = Form52.red.Image
                    Form52.GAD1.Text = "?"
                    Form52.GA1.Image = Form52.red.Image
                    Form52.GAD2.Text = "?"
                    Form52.GA2.Image = Form52.red.Image
                    Form52.GAD3.Text = "?"
                    Form52.GA3.Image = Form52.red.Image
                    Form52.GAD4.Text = "?"
                    Form52.GA4.Image = Form52.red.Image
                    Form52.GAD5.Text = "?"
                    Form52.GA5.Image = Form52.red.Image
                    Form52.GAD6.Text = "?"
                    Form52.GA6.Image = Form52.red.Image
                    Form52.GAD7.Text = "?"
                    Form52.GA7.Image = Form52.red.Image
                    Form52.GAD8.Text = "?"
                    Form52.GA8.Image = Form52.red.Image
                    Form52.GAD9.Text = "?"
                    Form52.GA9.Image = Form52.red.Image
                    Form52.GAD10.Text = "?"
                    Form52.GA10.Image = Form52.red.Image
                    Form52.GAD11.Text = "?"
                    Form52.GA11.Image = Form52.red.Image
                    Form52.GAD12.Text = "?"
                    Form52.GA12.Image = Form52.red.Image
                    Form52.GAD13.Text = "?"
                    Form52.GA13.Image = Form52.red.Image
                    Form52.E21.BackColor = Color.LightGreen
                    Form52.pre.Text = "Prometrium 400 mg PO every evening for 12 days"
                End If
                ' The same cut-off above 3.9 applies, with "1mg" on days 21 to 28 and "?" on days
                ' 1 to 13. Values from 3 to 3.9 again fall through with only the E21 color set.
                If CDbl(GAND2.Value) > 3.9 Then
                    Form52.GAD21.Text = "1mg"
                    Form52.GA21.Image = Form52.red.Image
                    Form52.GAD22.Text = "1mg"
                    Form52.GA22.Image = Form52.red.Image
                    Form52.GAD23.Text = "1mg"
                    Form52.GA23.Image = Form52.red.Image
                    Form52.GAD24.Text = "1mg"
                    Form52.GA24.Image = Form52.red.Image
                    Form52.GAD25.Text = "1mg"
                    Form52.GA25.Image = Form52.red.Image
                    Form52.GAD26.Text = "1mg"
                    Form52.GA26.Image = Form52.red.Image
                    Form52.GAD27.Text = "1mg"
                    Form52.GA27.Image = Form52.red.Image
                    Form52.GAD28.Text = "1mg"
                    Form52.GA28.Image = Form52.red.Image
                    Form52.GAD1.Text = "?"
                    Form52.GA1.Image = Form52.red.Image
                    Form52.GAD2.Text = "?"
                    Form52.GA2.Image = Form52.red.Image
                    Form52.GAD3.Text = "?"
                    Form52.GA3.Image = Form52.red.Image
                    Form52.GAD4.Text = "?"
                    Form52.GA4.Image = Form52.red.Image
                    Form52.GAD5.Text = "?"
                    Form52.GA5.Image = Form52.red.Image
                    Form52.GAD6.Text = "?"
                    Form52.GA6.Image = Form52.red.Image
                    Form52.GAD7.Text = "?"
                    Form52.GA7.Image = Form52.red.Image
                    Form52.GAD8.Text = "?"
                    Form52.GA8.Image = Form52.red.Image
                    Form52.GAD9.Text = "?"
                    Form52.GA9.Image = Form52.red.Image
                    Form52.GAD10.Text = "?"
                    Form52.GA10.Image = Form52.red.Image
                    Form52.GAD11.Text = "?"
                    Form52.GA11.Image = Form52.red.Image
                    Form52.GAD12.Text = "?"
                    Form52.GA12.Image = Form52.red.Image
                    Form52.GAD13.Text = "?"
                    Form52.GA13.Image = Form52.red.Image
                End If
            End If
        End If

        ' The form is hidden, not closed, so it stays alive with the last key and value still in
        ' Label1 and GAND2 for the next time it is shown.
        Me.Hide()

    End Sub

End Class
