Partial Public Class Form52
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every Timer4 tick and reloads the whole screen for the chosen cycle. The order is
    ''' ultrasound, hormones, hormone colours, the Form6 range checks, labs, nurse, sums and
    ''' summary. Each record file is read by fixed line index, so the line order of the file is the
    ''' contract. Adding or removing one line in a writer shifts every later field on this screen.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As EventArgs)

        ' Any runtime error jumps to "there", which names it in a message and ends the tick.
        ' Typical causes are a missing file, a file with too few lines, a failed CDbl/CDec/CDate,
        ' or a value outside a control's Minimum/Maximum. Everything assigned before the error
        ' keeps its new value, and everything after keeps the previous tick's value. A bad
        ' ultrasound file therefore also stops the hormone, lab and summary loads.
        On Error GoTo there
        ' Clearing first means that if LoadFile fails, the control shows nothing rather than the
        ' record loaded on an earlier tick.
        ultrasound.Text = ""


        ' The path is built from the cycle value and CN.Text. For cycle 2 it is
        ' "C:\IVF_us\cycle2\" & CN.Text. LoadFile with only a path reads the file as RTF, so a
        ' plain-text file raises an error and the tick ends here.
        ultrasound.LoadFile(DataFolder.Root & "IVF_us\cycle" & cycle.Value & "\" & CN.Text)

        Label191.Text = ultrasound.Lines(0)
        ' Lines holds one entry per hard line break, not per wrapped display row. The width of the
        ' ultrasound control therefore has no effect on which index a value comes from.
        Label247.Text = ultrasound.Lines(1)
        Label251.Text = ultrasound.Lines(2)
        Label249.Text = ultrasound.Lines(3)
        Label276.Text = ultrasound.Lines(4)
        Label274.Text = ultrasound.Lines(5)
        Label272.Text = ultrasound.Lines(6)
        Label270.Text = ultrasound.Lines(7)
        Label309.Text = ultrasound.Lines(8)
        Label307.Text = ultrasound.Lines(9)
        Label305.Text = ultrasound.Lines(10)
        Label303.Text = ultrasound.Lines(11)
        Label292.Text = ultrasound.Lines(12)
        Label290.Text = ultrasound.Lines(13)
        Label288.Text = ultrasound.Lines(14)
        Label286.Text = ultrasound.Lines(15)
        ' This group runs in blocks of four labels whose numbers fall by two, such as Label357,
        ' 355, 353 and 351. The block order still jumps between number ranges, so neighbouring
        ' indexes need not sit in neighbouring labels.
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
        ' Index 28 closes a 29-entry group. The next group starts at index 29 with no gap, even
        ' though the source has blank lines between them.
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


        Label260.Text = ultrasound.Lines(56)
        Label258.Text = ultrasound.Lines(57)
        Label256.Text = ultrasound.Lines(58)
        Label253.Text = ultrasound.Lines(59)
        Label268.Text = ultrasound.Lines(60)
        Label266.Text = ultrasound.Lines(61)
        Label264.Text = ultrasound.Lines(62)
        Label262.Text = ultrasound.Lines(63)
        Label300.Text = ultrasound.Lines(64)
        Label298.Text = ultrasound.Lines(65)
        Label296.Text = ultrasound.Lines(66)
        Label294.Text = ultrasound.Lines(67)
        Label284.Text = ultrasound.Lines(68)
        Label282.Text = ultrasound.Lines(69)
        Label280.Text = ultrasound.Lines(70)
        ' Label349 to Label343 continue the four-label pattern at indexes 72 to 75. An extra line
        ' inserted anywhere before this point shifts these and every later label by one.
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


        ' Indexes 112 to 167 form a 56-entry group. For the first 28 entries, label numbers fall
        ' by one inside blocks of four, such as Label441 to Label438. From index 140, starting at
        ' Label437, they fall by two.
        Label441.Text = ultrasound.Lines(112)
        Label440.Text = ultrasound.Lines(113)
        Label439.Text = ultrasound.Lines(114)
        Label438.Text = ultrasound.Lines(115)
        Label429.Text = ultrasound.Lines(116)
        Label428.Text = ultrasound.Lines(117)
        Label427.Text = ultrasound.Lines(118)
        Label426.Text = ultrasound.Lines(119)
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


        ' Indexes 196 to 223 go to the odd labels Label581 down to Label527, stepping by two. The
        ' even partners follow in the next group, starting at index 224.
        Label581.Text = ultrasound.Lines(196)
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


        ' This group is 32 entries long, indexes 224 to 255. The even labels Label580 to Label526
        ' take the first 28. Label525 to Label522 then take indexes 252 to 255, stepping by one.
        ' The next group therefore starts at 256, not 252.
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
        ' Label525 to Label522 are the four extra entries that make this group 32 lines long
        ' instead of 28.
        Label525.Text = ultrasound.Lines(252)
        Label524.Text = ultrasound.Lines(253)
        Label523.Text = ultrasound.Lines(254)
        Label522.Text = ultrasound.Lines(255)

        ' Indexes 256 to 307 form a 52-entry group. It opens with six blocks of four labels whose
        ' numbers fall by one, such as Label513 to Label510. From index 280 it continues with odd
        ' labels falling by two.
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


        ' Indexes 336 to 344 go to nine labels. The short runs that follow continue at 345 and 348
        ' with no skipped line. The blank source lines between them do not stand for gaps in the
        ' file.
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

        ' Indexes 348 to 351 go to Label629 down to Label626.
        Label629.Text = ultrasound.Lines(348)
        Label628.Text = ultrasound.Lines(349)
        Label627.Text = ultrasound.Lines(350)
        Label626.Text = ultrasound.Lines(351)


        ' Indexes 352 to 363 finish the labels whose numbers fall by one in blocks of four, ending
        ' at Label590.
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


        ' From Label661 at index 364, odd labels take indexes 364 to 391. The block at 423
        ' continues this run without a gap.
        Label661.Text = ultrasound.Lines(364)
        Label659.Text = ultrasound.Lines(365)
        Label657.Text = ultrasound.Lines(366)
        Label655.Text = ultrasound.Lines(367)

        ' This is the same odd-label run as the four lines above, covering indexes 368 to 391 and
        ' ending at Label583.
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


        ' Indexes 420 to 447 go to Label693 down to Label666, stepping by one in a single unbroken
        ' run.
        Label693.Text = ultrasound.Lines(420)
        Label692.Text = ultrasound.Lines(421)
        Label691.Text = ultrasound.Lines(422)
        Label690.Text = ultrasound.Lines(423)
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

        ' The last ultrasound group covers indexes 448 to 475, so the file needs at least 476
        ' lines. A line appended after index 475 is never read by this method.
        Label721.Text = ultrasound.Lines(448)
        Label720.Text = ultrasound.Lines(449)
        Label719.Text = ultrasound.Lines(450)
        Label718.Text = ultrasound.Lines(451)
        Label717.Text = ultrasound.Lines(452)
        Label716.Text = ultrasound.Lines(453)
        Label715.Text = ultrasound.Lines(454)
        ET8.Text = ultrasound.Lines(455)
        ET9.Text = ultrasound.Lines(456)
        ET10.Text = ultrasound.Lines(457)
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
        Label695.Text = ultrasound.Lines(474)
        ' Index 475 is the highest ultrasound index read. When the method gets past this line,
        ' every ultrasound field on the screen holds this tick's file content.
        Label694.Text = ultrasound.Lines(475)

        ' Cleared for the same reason as ultrasound, so that a failed load leaves the control
        ' blank rather than stale.
        hormones.Text = ""
        ' The hormone file sits in the same cycle folder layout and is also read as RTF. It needs
        ' at least 100 lines: 0–71 for values and 72–99 for colour flags.
        hormones.LoadFile(DataFolder.Root & "IVF_hormones\cycle" & cycle.Value & "\" & CN.Text)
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


        If CDbl(hormones.Lines(72)) = 0 Then
            E1.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(72)) = 1 Then
            E1.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(72)) = 2 Then
            E1.BackColor = Color.LightGreen
        End If

        ' Each flag is parsed again for every branch it reaches. A value matching none of 0, 1 or
        ' 2 is therefore converted three times, with the same result each time.
        If CDbl(hormones.Lines(73)) = 0 Then
            E2.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(73)) = 1 Then
            E2.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(73)) = 2 Then
            E2.BackColor = Color.LightGreen
        End If
        If CDbl(hormones.Lines(74)) = 0 Then
            E3.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(74)) = 1 Then
            E3.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(74)) = 2 Then
            E3.BackColor = Color.LightGreen
        End If

        If CDbl(hormones.Lines(75)) = 0 Then
            E4.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(75)) = 1 Then
            E4.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(75)) = 2 Then
            E4.BackColor = Color.LightGreen
        End If

        If CDbl(hormones.Lines(76)) = 0 Then
            E5.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(76)) = 1 Then
            E5.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(76)) = 2 Then
            E5.BackColor = Color.LightGreen
        End If
        If CDbl(hormones.Lines(77)) = 0 Then
            E6.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(77)) = 1 Then
            E6.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(77)) = 2 Then
            E6.BackColor = Color.LightGreen
        End If
        If CDbl(hormones.Lines(78)) = 0 Then
            E7.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(78)) = 1 Then
            E7.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(78)) = 2 Then
            E7.BackColor = Color.LightGreen
        End If
        If CDbl(hormones.Lines(79)) = 0 Then
            E8.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(79)) = 1 Then
            E8.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(79)) = 2 Then
            E8.BackColor = Color.LightGreen
        End If
        If CDbl(hormones.Lines(80)) = 0 Then
            E9.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(80)) = 1 Then
            E9.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(80)) = 2 Then
            E9.BackColor = Color.LightGreen
        End If
        If CDbl(hormones.Lines(81)) = 0 Then
            E10.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(81)) = 1 Then
            E10.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(81)) = 2 Then
            E10.BackColor = Color.LightGreen
        End If

        If CDbl(hormones.Lines(82)) = 0 Then
            E11.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(82)) = 1 Then
            E11.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(82)) = 2 Then
            E11.BackColor = Color.LightGreen
        End If
        If CDbl(hormones.Lines(83)) = 0 Then
            E12.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(83)) = 1 Then
            E12.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(83)) = 2 Then
            E12.BackColor = Color.LightGreen
        End If

        If CDbl(hormones.Lines(84)) = 0 Then
            E13.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(84)) = 1 Then
            E13.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(84)) = 2 Then
            E13.BackColor = Color.LightGreen
        End If

        If CDbl(hormones.Lines(85)) = 0 Then
            E14.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(85)) = 1 Then
            E14.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(85)) = 2 Then
            E14.BackColor = Color.LightGreen
        End If
        If CDbl(hormones.Lines(86)) = 0 Then
            E15.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(86)) = 1 Then
            E15.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(86)) = 2 Then
            E15.BackColor = Color.LightGreen
        End If
        If CDbl(hormones.Lines(87)) = 0 Then
            E16.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(87)) = 1 Then
            E16.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(87)) = 2 Then
            E16.BackColor = Color.LightGreen
        End If
        If CDbl(hormones.Lines(88)) = 0 Then
            E17.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(88)) = 1 Then
            E17.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(88)) = 2 Then
            E17.BackColor = Color.LightGreen
        End If
        If CDbl(hormones.Lines(89)) = 0 Then
            E18.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(89)) = 1 Then
            E18.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(89)) = 2 Then
            E18.BackColor = Color.LightGreen
        End If
        If CDbl(hormones.Lines(90)) = 0 Then
            E19.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(90)) = 1 Then
            E19.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(90)) = 2 Then
            E19.BackColor = Color.LightGreen
        End If
        If CDbl(hormones.Lines(91)) = 0 Then
            E20.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(91)) = 1 Then
            E20.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(91)) = 2 Then
            E20.BackColor = Color.LightGreen
        End If
        If CDbl(hormones.Lines(92)) = 0 Then
            E21.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(92)) = 1 Then
            E21.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(92)) = 2 Then
            E21.BackColor = Color.LightGreen
        End If

        If CDbl(hormones.Lines(93)) = 0 Then
            E22.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(93)) = 1 Then
            E22.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(93)) = 2 Then
            E22.BackColor = Color.LightGreen
        End If

        If CDbl(hormones.Lines(94)) = 0 Then
            E23.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(94)) = 1 Then
            E23.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(94)) = 2 Then
            E23.BackColor = Color.LightGreen
        End If

        If CDbl(hormones.Lines(95)) = 0 Then
            E24.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(95)) = 1 Then
            E24.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(95)) = 2 Then
            E24.BackColor = Color.LightGreen
        End If

        If CDbl(hormones.Lines(96)) = 0 Then
            E25.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(96)) = 1 Then
            E25.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(96)) = 2 Then
            E25.BackColor = Color.LightGreen
        End If
        If CDbl(hormones.Lines(97)) = 0 Then
            E26.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(97)) = 1 Then
            E26.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(97)) = 2 Then
            E26.BackColor = Color.LightGreen
        End If

        If CDbl(hormones.Lines(98)) = 0 Then
            E27.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(98)) = 1 Then
            E27.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(98)) = 2 Then
            E27.BackColor = Color.LightGreen
        End If
        If CDbl(hormones.Lines(99)) = 0 Then
            E28.BackColor = Color.White
        ElseIf CDbl(hormones.Lines(99)) = 1 Then
            E28.BackColor = Color.LightPink
        ElseIf CDbl(hormones.Lines(99)) = 2 Then
            E28.BackColor = Color.LightGreen
        End If

        ' "N/A" and empty text skip this check, as for Label84 below; any other text reaches CDec.
        If Label82.Text <> "" And Label82.Text <> "N/A" Then
            ' This writes into NumericUpDown3 on Form6 rather than on this form. A value outside
            ' that control's Minimum/Maximum raises an error and stops the tick.
            Form6.NumericUpDown3.Value = CDec(Label82.Text)
            ' Green is the default, and the two tests below override it. The bounds are strict.
            ' For example, 3.9 gives orange, 9.0 gives maroon, and exactly 4.1 or 8.8 stays green.
            Label82.ForeColor = Color.Green
            ' Both tests always run, but the two ranges do not overlap, so at most one of them
            ' changes the colour set just above.
            If (Form6.NumericUpDown3.Value < 4.1) Then Label82.ForeColor = Color.Orange
            If (Form6.NumericUpDown3.Value > 8.8) Then Label82.ForeColor = Color.Maroon
            ' Label84 is copied only when it holds real text. Empty and "N/A" leave Form6's
            ' NumericUpDown1 at its previous value.
            If ((Label84.Text <> "" And Label84.Text <> "N/A")) Then
                ' Label84 sits inside the Label82 guard. If Label82 is empty or "N/A", Label84 is
                ' not copied even when it holds a number such as "6.0". Label84 gets no colour and
                ' keeps its text.
                Form6.NumericUpDown1.Value = CDec(Label84.Text)
            End If


        End If
        ' Same guard as Label82: "N/A" and empty text skip the check.
        If Label91.Text <> "" And Label91.Text <> "N/A" Then
            ' The value goes to Form6.NumericUpDown4. Its Minimum and Maximum decide whether the
            ' label text is accepted, and a value outside them ends the tick before any lab data
            ' loads.
            Form6.NumericUpDown4.Value = CDec(Label91.Text)
            ' Here low values are maroon and high values orange, the reverse of the Label82
            ' colouring. For example, 3.0 gives maroon, 16.0 gives orange, and 4.1 to 15.9
            ' inclusive stays green.
            Label91.ForeColor = Color.Green
            ' The two ranges do not overlap, so at most one of these tests changes the green set
            ' above.
            If (Form6.NumericUpDown4.Value < 4.1) Then Label91.ForeColor = Color.Maroon
            If (Form6.NumericUpDown4.Value > 15.9) Then Label91.ForeColor = Color.Orange
            ' The Decimal is turned back into text with the current culture. CDec keeps the
            ' decimal places it parsed, so "5.20" comes back as "5.20".
            If (Label91.Text <> "" And Label91.Text <> "N/A") Then
                ' This replaces the label text with the value as stored in Form6.NumericUpDown4,
                ' so later ticks read back that rendering.
                Label91.Text = Form6.NumericUpDown4.Value
            End If

            ' Label89 is checked only inside the Label91 guard. If Label91 is empty or "N/A",
            ' Label89 is not sent to Form6.NumericUpDown2, whatever it holds. Label89 gets no
            ' colour.
            If (Label89.Text <> "" And Label89.Text <> "N/A") Then
                Form6.NumericUpDown2.Value = CDec(Label89.Text)
                Label89.Text = Form6.NumericUpDown2.Value
            End If

        End If

        ' The Label97 check runs only while CheckBox3 is ticked, and, as for Label82 and Label91,
        ' only when Label97 holds neither "N/A" nor empty text.
        If (CheckBox3.Checked = True And Label97.Text <> "" And Label97.Text <> "N/A") Then

            'AMh
            Form6.NumericUpDown5.Value = CDec(Label97.Text)
            ' Bounds are strict. For example, 0.8 gives maroon, 3.5 gives orange, and exactly 1 or
            ' 3 stays green.
            Label97.ForeColor = Color.Green
            ' CheckBox3 is not set from any file in this method, so its current on-screen state
            ' decides whether this check runs. While it is unticked, Label97 keeps the colour from
            ' the last run.
            If (Form6.NumericUpDown5.Value > 3) Then
                Label97.ForeColor = Color.Orange
            End If
            ' The two ranges do not overlap, so at most one of these two tests overrides the
            ' green.
            If (Form6.NumericUpDown5.Value < 1) Then
                Label97.ForeColor = Color.Maroon
            End If

            If (Label97.Text <> "" And Label97.Text <> "N/A") Then
                Label97.Text = Form6.NumericUpDown5.Value
            End If
        End If


        ' Cleared first so that a failed lab load leaves the control blank rather than stale.
        labs.Text = ""

        ' The lab file needs at least 208 lines (indexes 0–207). Every field below depends on its
        ' exact line position.
        labs.LoadFile(DataFolder.Root & "IVF_labs\cycle" & cycle.Value & "\" & CN.Text)
        ' CDate parses with the current regional settings. The same saved date can read
        ' differently, or fail, on a machine with another date format. An empty line ends the
        ' tick, and so does a date outside the picker's MinDate/MaxDate.
        DateTimePicker2.Value = CDate(labs.Lines(0))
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

        ' CDec also uses the current regional decimal separator. Each assignment must fall inside
        ' that control's Minimum/Maximum, or the tick stops and the remaining lab, nurse and sums
        ' fields keep their old values.
        NumericUpDown130.Value = CDec(labs.Lines(11))
        NumericUpDown129.Value = CDec(labs.Lines(12))
        NumericUpDown132.Value = CDec(labs.Lines(13))
        NumericUpDown131.Value = CDec(labs.Lines(14))
        NumericUpDown133.Value = CDec(labs.Lines(15))
        NumericUpDown134.Value = CDec(labs.Lines(16))
        NumericUpDown135.Value = CDec(labs.Lines(17))
        NumericUpDown136.Value = CDec(labs.Lines(18))
        NumericUpDown139.Value = CDec(labs.Lines(19))
        NumericUpDown138.Value = CDec(labs.Lines(20))
        NumericUpDown137.Value = CDec(labs.Lines(21))
        NumericUpDown140.Value = CDec(labs.Lines(22))
        ' Only the exact text "1" ticks the box. "0", "", " 1" or "True" all leave it unticked.
        If labs.Lines(23) = "1" Then CheckBox6.Checked = True Else CheckBox6.Checked = False
        NumericUpDown8.Value = CDec(labs.Lines(24))
        NumericUpDown9.Value = CDec(labs.Lines(25))
        NumericUpDown24.Value = CDec(labs.Lines(26))
        NumericUpDown28.Value = CDec(labs.Lines(27))
        NumericUpDown36.Value = CDec(labs.Lines(28))
        NumericUpDown32.Value = CDec(labs.Lines(29))
        NumericUpDown10.Value = CDec(labs.Lines(30))
        NumericUpDown15.Value = CDec(labs.Lines(31))
        NumericUpDown27.Value = CDec(labs.Lines(32))
        NumericUpDown35.Value = CDec(labs.Lines(33))
        NumericUpDown31.Value = CDec(labs.Lines(34))

        NumericUpDown165.Value = CDec(labs.Lines(35))
        NumericUpDown164.Value = CDec(labs.Lines(36))
        NumericUpDown163.Value = CDec(labs.Lines(37))
        NumericUpDown162.Value = CDec(labs.Lines(38))
        NumericUpDown161.Value = CDec(labs.Lines(39))
        NumericUpDown11.Value = CDec(labs.Lines(40))
        NumericUpDown14.Value = CDec(labs.Lines(41))
        NumericUpDown26.Value = CDec(labs.Lines(42))
        NumericUpDown34.Value = CDec(labs.Lines(43))
        NumericUpDown30.Value = CDec(labs.Lines(44))
        NumericUpDown160.Value = CDec(labs.Lines(45))
        NumericUpDown159.Value = CDec(labs.Lines(46))
        NumericUpDown158.Value = CDec(labs.Lines(47))
        NumericUpDown157.Value = CDec(labs.Lines(48))
        NumericUpDown156.Value = CDec(labs.Lines(49))
        NumericUpDown155.Value = CDec(labs.Lines(50))
        NumericUpDown154.Value = CDec(labs.Lines(51))
        NumericUpDown153.Value = CDec(labs.Lines(52))
        NumericUpDown152.Value = CDec(labs.Lines(53))
        NumericUpDown151.Value = CDec(labs.Lines(54))
        NumericUpDown150.Value = CDec(labs.Lines(55))
        NumericUpDown149.Value = CDec(labs.Lines(56))
        NumericUpDown148.Value = CDec(labs.Lines(57))
        NumericUpDown147.Value = CDec(labs.Lines(58))
        NumericUpDown146.Value = CDec(labs.Lines(59))
        NumericUpDown145.Value = CDec(labs.Lines(60))
        NumericUpDown144.Value = CDec(labs.Lines(61))
        NumericUpDown143.Value = CDec(labs.Lines(62))
        NumericUpDown142.Value = CDec(labs.Lines(63))
        NumericUpDown141.Value = CDec(labs.Lines(64))
        NumericUpDown12.Value = CDec(labs.Lines(65))
        NumericUpDown13.Value = CDec(labs.Lines(66))
        NumericUpDown25.Value = CDec(labs.Lines(67))
        NumericUpDown33.Value = CDec(labs.Lines(68))
        NumericUpDown29.Value = CDec(labs.Lines(69))

        NumericUpDown197.Value = CDec(labs.Lines(70))
        NumericUpDown196.Value = CDec(labs.Lines(71))
        NumericUpDown194.Value = CDec(labs.Lines(72))
        NumericUpDown192.Value = CDec(labs.Lines(73))
        NumericUpDown190.Value = CDec(labs.Lines(74))
        NumericUpDown117.Value = CDec(labs.Lines(75))
        NumericUpDown116.Value = CDec(labs.Lines(76))
        NumericUpDown115.Value = CDec(labs.Lines(77))
        NumericUpDown114.Value = CDec(labs.Lines(78))
        NumericUpDown121.Value = CDec(labs.Lines(79))
        NumericUpDown120.Value = CDec(labs.Lines(80))
        NumericUpDown119.Value = CDec(labs.Lines(81))
        NumericUpDown118.Value = CDec(labs.Lines(82))
        NumericUpDown184.Value = CDec(labs.Lines(83))
        NumericUpDown183.Value = CDec(labs.Lines(84))
        NumericUpDown182.Value = CDec(labs.Lines(85))
        NumericUpDown122.Value = CDec(labs.Lines(86))
        NumericUpDown188.Value = CDec(labs.Lines(87))
        NumericUpDown187.Value = CDec(labs.Lines(88))
        NumericUpDown186.Value = CDec(labs.Lines(89))
        NumericUpDown185.Value = CDec(labs.Lines(90))
        NumericUpDown195.Value = CDec(labs.Lines(91))
        NumericUpDown193.Value = CDec(labs.Lines(92))
        NumericUpDown191.Value = CDec(labs.Lines(93))
        NumericUpDown189.Value = CDec(labs.Lines(94))
        NumericUpDown65.Value = CDec(labs.Lines(95))
        NumericUpDown62.Value = CDec(labs.Lines(96))
        NumericUpDown58.Value = CDec(labs.Lines(97))
        NumericUpDown54.Value = CDec(labs.Lines(98))
        NumericUpDown50.Value = CDec(labs.Lines(99))
        NumericUpDown181.Value = CDec(labs.Lines(100))
        NumericUpDown180.Value = CDec(labs.Lines(101))
        NumericUpDown179.Value = CDec(labs.Lines(102))
        NumericUpDown178.Value = CDec(labs.Lines(103))
        NumericUpDown177.Value = CDec(labs.Lines(104))
        NumericUpDown176.Value = CDec(labs.Lines(105))
        NumericUpDown175.Value = CDec(labs.Lines(106))
        NumericUpDown174.Value = CDec(labs.Lines(107))
        NumericUpDown173.Value = CDec(labs.Lines(108))
        NumericUpDown172.Value = CDec(labs.Lines(109))
        NumericUpDown171.Value = CDec(labs.Lines(110))
        NumericUpDown170.Value = CDec(labs.Lines(111))
        NumericUpDown169.Value = CDec(labs.Lines(112))
        NumericUpDown168.Value = CDec(labs.Lines(113))
        NumericUpDown167.Value = CDec(labs.Lines(114))
        NumericUpDown166.Value = CDec(labs.Lines(115))
        NumericUpDown61.Value = CDec(labs.Lines(116))
        NumericUpDown57.Value = CDec(labs.Lines(117))
        NumericUpDown53.Value = CDec(labs.Lines(118))
        NumericUpDown49.Value = CDec(labs.Lines(119))
        NumericUpDown44.Value = CDec(labs.Lines(120))
        NumericUpDown42.Value = CDec(labs.Lines(121))
        NumericUpDown40.Value = CDec(labs.Lines(122))
        NumericUpDown38.Value = CDec(labs.Lines(123))
        NumericUpDown23.Value = CDec(labs.Lines(124))
        NumericUpDown21.Value = CDec(labs.Lines(125))
        NumericUpDown19.Value = CDec(labs.Lines(126))
        NumericUpDown128.Value = CDec(labs.Lines(127))
        NumericUpDown126.Value = CDec(labs.Lines(128))
        NumericUpDown124.Value = CDec(labs.Lines(129))

        If labs.Lines(130) = "1" Then CheckBox13.Checked = True Else CheckBox13.Checked = False
        If labs.Lines(131) = "1" Then CheckBox14.Checked = True Else CheckBox14.Checked = False
        If labs.Lines(132) = "1" Then CheckBox15.Checked = True Else CheckBox15.Checked = False
        If labs.Lines(133) = "1" Then CheckBox16.Checked = True Else CheckBox16.Checked = False
        If labs.Lines(134) = "1" Then CheckBox17.Checked = True Else CheckBox17.Checked = False
        If labs.Lines(135) = "1" Then CheckBox18.Checked = True Else CheckBox18.Checked = False
        If labs.Lines(136) = "1" Then CheckBox19.Checked = True Else CheckBox19.Checked = False
        If labs.Lines(137) = "1" Then CheckBox20.Checked = True Else CheckBox20.Checked = False

        NumericUpDown237.Value = CDec(labs.Lines(138))
        NumericUpDown234.Value = CDec(labs.Lines(139))
        NumericUpDown231.Value = CDec(labs.Lines(140))
        NumericUpDown228.Value = CDec(labs.Lines(141))
        NumericUpDown225.Value = CDec(labs.Lines(142))
        ' Same rule as the other flags: only "1" ticks the box.
        If labs.Lines(143) = "1" Then CheckBox21.Checked = True Else CheckBox21.Checked = False
        If labs.Lines(144) = "1" Then CheckBox22.Checked = True Else CheckBox22.Checked = False
        If labs.Lines(145) = "1" Then CheckBox23.Checked = True Else CheckBox23.Checked = False

        NumericUpDown202.Value = CDec(labs.Lines(146))
        NumericUpDown201.Value = CDec(labs.Lines(147))
        NumericUpDown200.Value = CDec(labs.Lines(148))
        NumericUpDown199.Value = CDec(labs.Lines(149))
        NumericUpDown198.Value = CDec(labs.Lines(150))
        If labs.Lines(151) = "1" Then CheckBox26.Checked = True Else CheckBox26.Checked = False
        If labs.Lines(152) = "1" Then CheckBox25.Checked = True Else CheckBox25.Checked = False
        If labs.Lines(153) = "1" Then CheckBox24.Checked = True Else CheckBox24.Checked = False

        NumericUpDown236.Value = CDec(labs.Lines(154))
        NumericUpDown233.Value = CDec(labs.Lines(155))
        NumericUpDown230.Value = CDec(labs.Lines(156))
        NumericUpDown227.Value = CDec(labs.Lines(157))
        NumericUpDown224.Value = CDec(labs.Lines(158))
        If labs.Lines(159) = "1" Then CheckBox32.Checked = True Else CheckBox32.Checked = False
        If labs.Lines(160) = "1" Then CheckBox31.Checked = True Else CheckBox31.Checked = False
        If labs.Lines(161) = "1" Then CheckBox30.Checked = True Else CheckBox30.Checked = False

        NumericUpDown207.Value = CDec(labs.Lines(162))
        NumericUpDown206.Value = CDec(labs.Lines(163))
        NumericUpDown205.Value = CDec(labs.Lines(164))
        NumericUpDown204.Value = CDec(labs.Lines(165))
        NumericUpDown203.Value = CDec(labs.Lines(166))
        If labs.Lines(167) = "1" Then CheckBox29.Checked = True Else CheckBox29.Checked = False
        If labs.Lines(168) = "1" Then CheckBox28.Checked = True Else CheckBox28.Checked = False
        If labs.Lines(169) = "1" Then CheckBox27.Checked = True Else CheckBox27.Checked = False

        NumericUpDown212.Value = CDec(labs.Lines(170))
        NumericUpDown211.Value = CDec(labs.Lines(171))
        NumericUpDown210.Value = CDec(labs.Lines(172))
        NumericUpDown209.Value = CDec(labs.Lines(173))
        NumericUpDown208.Value = CDec(labs.Lines(174))
        If labs.Lines(175) = "1" Then CheckBox38.Checked = True Else CheckBox38.Checked = False
        If labs.Lines(176) = "1" Then CheckBox37.Checked = True Else CheckBox37.Checked = False
        If labs.Lines(177) = "1" Then CheckBox36.Checked = True Else CheckBox36.Checked = False

        NumericUpDown217.Value = CDec(labs.Lines(178))
        NumericUpDown216.Value = CDec(labs.Lines(179))
        NumericUpDown215.Value = CDec(labs.Lines(180))
        NumericUpDown214.Value = CDec(labs.Lines(181))
        NumericUpDown213.Value = CDec(labs.Lines(182))

        ' The flags of the 178–185 unit go to CheckBox35, 34 and 33.
        If labs.Lines(183) = "1" Then CheckBox35.Checked = True Else CheckBox35.Checked = False
        If labs.Lines(184) = "1" Then CheckBox34.Checked = True Else CheckBox34.Checked = False
        If labs.Lines(185) = "1" Then CheckBox33.Checked = True Else CheckBox33.Checked = False

        NumericUpDown222.Value = CDec(labs.Lines(186))
        NumericUpDown221.Value = CDec(labs.Lines(187))
        NumericUpDown220.Value = CDec(labs.Lines(188))
        NumericUpDown219.Value = CDec(labs.Lines(189))
        NumericUpDown218.Value = CDec(labs.Lines(190))
        If labs.Lines(191) = "1" Then CheckBox44.Checked = True Else CheckBox44.Checked = False
        If labs.Lines(192) = "1" Then CheckBox43.Checked = True Else CheckBox43.Checked = False
        If labs.Lines(193) = "1" Then CheckBox42.Checked = True Else CheckBox42.Checked = False
        NumericUpDown235.Value = CDec(labs.Lines(194))
        NumericUpDown232.Value = CDec(labs.Lines(195))
        NumericUpDown229.Value = CDec(labs.Lines(196))
        NumericUpDown226.Value = CDec(labs.Lines(197))
        NumericUpDown223.Value = CDec(labs.Lines(198))

        If labs.Lines(199) = "1" Then CheckBox41.Checked = True Else CheckBox41.Checked = False
        If labs.Lines(200) = "1" Then CheckBox40.Checked = True Else CheckBox40.Checked = False
        If labs.Lines(201) = "1" Then CheckBox39.Checked = True Else CheckBox39.Checked = False
        If labs.Lines(202) = "1" Then CheckBox45.Checked = True Else CheckBox45.Checked = False
        RichTextBox30.Text = labs.Lines(203)
        RichTextBox32.Text = labs.Lines(204)
        RichTextBox33.Text = labs.Lines(205)
        RichTextBox34.Text = labs.Lines(206)
        If labs.Lines(207) = "1" Then CheckBox46.Checked = True Else CheckBox46.Checked = False

        ' Cleared first so that a failed nurse load leaves nurse blank. As with the other files,
        ' an error here skips the sums reads below.
        nurse.Text = ""

        ' The nurse record is shown as loaded and not read by index, so the number of lines in it
        ' places no requirement on this method.
        nurse.LoadFile(DataFolder.Root & "IVF_nurse\cycle" & cycle.Value & "\" & CN.Text)
        ' This call runs on nurse right after the load and before the sums file. An exception
        ' raised inside it ends the tick in the same way, because On Error here also catches
        ' errors from called methods.
        KeepOneClosingLineBreak(nurse)


        ' This clears sums, but the next load goes into labs.
        sums.Text = ""

        ' The sums file is loaded into labs and replaces the lab record that labs held. All lab
        ' fields must be read before this load, because after it labs.Lines indexes the sums file.
        ' The file needs at least 7 lines (indexes 0–6).
        labs.LoadFile(DataFolder.Root & "IVF_sums\cycle" & cycle.Value & "\" & CN.Text)
        RichTextBox28.Text = labs.Lines(0)
        ' Like the lab date, this CDate follows the machine's regional date format. An empty or
        ' unparsable line ends the tick.
        DateTimePicker3.Value = CDate(labs.Lines(1))
        ' Both values must parse with the current decimal separator and fit the controls'
        ' Minimum/Maximum.
        NumericUpDown17.Value = CDec(labs.Lines(2))
        NumericUpDown16.Value = CDec(labs.Lines(3))
        DateTimePicker4.Value = CDate(labs.Lines(4))
        ComboBox1.Text = labs.Lines(5)
        ComboBox2.Text = labs.Lines(6)


        ' No file is loaded into sums in this method, so it is empty after any tick that reaches
        ' this point.
        sums.Text = ""

        ' The summary file is also loaded into labs, replacing the sums content. Nothing below
        ' reads it, so after a full tick labs holds this file's content. Only Button19 writes it,
        ' so a cycle saved without a letter skips it, as Button46 does.
        Dim summary As String = DataFolder.Root & "IVF_summary\cycle" & cycle.Value & "\" & CN.Text
        ' File.Exists returns False rather than raising an error for a missing or unreachable
        ' path, so a cycle with no summary file finishes without a message. A summary file that
        ' exists but is not RTF still jumps to there.
        If System.IO.File.Exists(summary) Then labs.LoadFile(summary)


        ' Needed so that a successful run does not fall into the error label and its message.
        Exit Sub
' Errors arrive here and are named in a message, so a partly loaded screen is not taken for the
' saved cycle. Timer4 is not touched, so the next tick tries the full load again from the start.
there:
        ' Err.Description carries the message of whatever raised the error. For example, it can be
        ' an index error when a file has too few lines, or a conversion error from CDbl, CDec or
        ' CDate. The box has a title of "Warning" and the default OK button.
        MsgBox("The saved cycle could not be opened in full: " & Err.Description, , "Warning")
    End Sub
End Class
