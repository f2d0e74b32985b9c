Partial Class Form52
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form52))
        Me.Label277.BackColor = System.Drawing.Color.LightGray
        Me.Label277.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label277, "Label277")
        Me.Label277.ForeColor = System.Drawing.Color.DimGray
        Me.Label277.Name = "Label277"
        Me.Label278.BackColor = System.Drawing.Color.LightGray
        Me.Label278.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label278, "Label278")
        Me.Label278.ForeColor = System.Drawing.Color.DimGray
        Me.Label278.Name = "Label278"
        Me.Label279.BackColor = System.Drawing.Color.LightGray
        Me.Label279.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label279, "Label279")
        Me.Label279.ForeColor = System.Drawing.Color.DimGray
        Me.Label279.Name = "Label279"
        Me.Label280.BackColor = System.Drawing.Color.LightGray
        Me.Label280.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label280, "Label280")
        Me.Label280.ForeColor = System.Drawing.Color.DimGray
        Me.Label280.Name = "Label280"
        Me.Label281.BackColor = System.Drawing.Color.LightGray
        Me.Label281.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label281, "Label281")
        Me.Label281.ForeColor = System.Drawing.Color.DimGray
        Me.Label281.Name = "Label281"
        Me.Label282.BackColor = System.Drawing.Color.LightGray
        Me.Label282.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label282, "Label282")
        Me.Label282.ForeColor = System.Drawing.Color.DimGray
        Me.Label282.Name = "Label282"
        Me.Label283.BackColor = System.Drawing.Color.LightGray
        Me.Label283.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label283, "Label283")
        Me.Label283.ForeColor = System.Drawing.Color.DimGray
        Me.Label283.Name = "Label283"
        Me.Label284.BackColor = System.Drawing.Color.LightGray
        Me.Label284.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label284, "Label284")
        Me.Label284.ForeColor = System.Drawing.Color.DimGray
        Me.Label284.Name = "Label284"
        Me.Label285.BackColor = System.Drawing.Color.LightGray
        Me.Label285.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label285, "Label285")
        Me.Label285.ForeColor = System.Drawing.Color.DimGray
        Me.Label285.Name = "Label285"
        Me.Label286.BackColor = System.Drawing.Color.LightGray
        Me.Label286.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label286, "Label286")
        Me.Label286.ForeColor = System.Drawing.Color.DimGray
        Me.Label286.Name = "Label286"
        Me.Label287.BackColor = System.Drawing.Color.LightGray
        Me.Label287.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label287, "Label287")
        Me.Label287.ForeColor = System.Drawing.Color.DimGray
        Me.Label287.Name = "Label287"
        Me.Label288.BackColor = System.Drawing.Color.LightGray
        Me.Label288.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label288, "Label288")
        Me.Label288.ForeColor = System.Drawing.Color.DimGray
        Me.Label288.Name = "Label288"
        Me.Label289.BackColor = System.Drawing.Color.LightGray
        Me.Label289.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label289, "Label289")
        Me.Label289.ForeColor = System.Drawing.Color.DimGray
        Me.Label289.Name = "Label289"
        Me.Label290.BackColor = System.Drawing.Color.LightGray
        Me.Label290.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label290, "Label290")
        Me.Label290.ForeColor = System.Drawing.Color.DimGray
        Me.Label290.Name = "Label290"
        Me.Label291.BackColor = System.Drawing.Color.LightGray
        Me.Label291.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label291, "Label291")
        Me.Label291.ForeColor = System.Drawing.Color.DimGray
        Me.Label291.Name = "Label291"
        Me.Label292.BackColor = System.Drawing.Color.LightGray
        Me.Label292.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label292, "Label292")
        Me.Label292.ForeColor = System.Drawing.Color.DimGray
        Me.Label292.Name = "Label292"
        Me.Label293.BackColor = System.Drawing.Color.LightGray
        Me.Label293.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label293, "Label293")
        Me.Label293.ForeColor = System.Drawing.Color.DimGray
        Me.Label293.Name = "Label293"
        Me.Label294.BackColor = System.Drawing.Color.LightGray
        Me.Label294.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label294, "Label294")
        Me.Label294.ForeColor = System.Drawing.Color.DimGray
        Me.Label294.Name = "Label294"
        Me.Label295.BackColor = System.Drawing.Color.LightGray
        Me.Label295.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label295, "Label295")
        Me.Label295.ForeColor = System.Drawing.Color.DimGray
        Me.Label295.Name = "Label295"
        Me.Label296.BackColor = System.Drawing.Color.LightGray
        Me.Label296.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label296, "Label296")
        Me.Label296.ForeColor = System.Drawing.Color.DimGray
        Me.Label296.Name = "Label296"
        Me.Label297.BackColor = System.Drawing.Color.LightGray
        Me.Label297.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label297, "Label297")
        Me.Label297.ForeColor = System.Drawing.Color.DimGray
        Me.Label297.Name = "Label297"
        Me.Label298.BackColor = System.Drawing.Color.LightGray
        Me.Label298.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label298, "Label298")
        Me.Label298.ForeColor = System.Drawing.Color.DimGray
        Me.Label298.Name = "Label298"
        Me.Label299.BackColor = System.Drawing.Color.LightGray
        Me.Label299.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label299, "Label299")
        Me.Label299.ForeColor = System.Drawing.Color.DimGray
        Me.Label299.Name = "Label299"
        Me.Label300.BackColor = System.Drawing.Color.LightGray
        Me.Label300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label300, "Label300")
        Me.Label300.ForeColor = System.Drawing.Color.DimGray
        Me.Label300.Name = "Label300"
        Me.Label302.BackColor = System.Drawing.Color.LightGray
        Me.Label302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label302, "Label302")
        Me.Label302.ForeColor = System.Drawing.Color.DimGray
        Me.Label302.Name = "Label302"
        Me.Label303.BackColor = System.Drawing.Color.LightGray
        Me.Label303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label303, "Label303")
        Me.Label303.ForeColor = System.Drawing.Color.DimGray
        Me.Label303.Name = "Label303"
        Me.Label304.BackColor = System.Drawing.Color.LightGray
        Me.Label304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label304, "Label304")
        Me.Label304.ForeColor = System.Drawing.Color.DimGray
        Me.Label304.Name = "Label304"
        Me.Label305.BackColor = System.Drawing.Color.LightGray
        Me.Label305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label305, "Label305")
        Me.Label305.ForeColor = System.Drawing.Color.DimGray
        Me.Label305.Name = "Label305"
        Me.Label306.BackColor = System.Drawing.Color.LightGray
        Me.Label306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label306, "Label306")
        Me.Label306.ForeColor = System.Drawing.Color.DimGray
        Me.Label306.Name = "Label306"
        Me.Label307.BackColor = System.Drawing.Color.LightGray
        Me.Label307.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label307, "Label307")
        Me.Label307.ForeColor = System.Drawing.Color.DimGray
        Me.Label307.Name = "Label307"
        Me.Label308.BackColor = System.Drawing.Color.LightGray
        Me.Label308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label308, "Label308")
        Me.Label308.ForeColor = System.Drawing.Color.DimGray
        Me.Label308.Name = "Label308"
        Me.Label309.BackColor = System.Drawing.Color.LightGray
        Me.Label309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label309, "Label309")
        Me.Label309.ForeColor = System.Drawing.Color.DimGray
        Me.Label309.Name = "Label309"
        Me.Label261.BackColor = System.Drawing.Color.LightGray
        Me.Label261.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label261, "Label261")
        Me.Label261.ForeColor = System.Drawing.Color.DimGray
        Me.Label261.Name = "Label261"
        Me.Label262.BackColor = System.Drawing.Color.LightGray
        Me.Label262.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label262, "Label262")
        Me.Label262.ForeColor = System.Drawing.Color.DimGray
        Me.Label262.Name = "Label262"
        Me.Label263.BackColor = System.Drawing.Color.LightGray
        Me.Label263.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label263, "Label263")
        Me.Label263.ForeColor = System.Drawing.Color.DimGray
        Me.Label263.Name = "Label263"
        Me.Label264.BackColor = System.Drawing.Color.LightGray
        Me.Label264.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label264, "Label264")
        Me.Label264.ForeColor = System.Drawing.Color.DimGray
        Me.Label264.Name = "Label264"
        Me.Label265.BackColor = System.Drawing.Color.LightGray
        Me.Label265.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label265, "Label265")
        Me.Label265.ForeColor = System.Drawing.Color.DimGray
        Me.Label265.Name = "Label265"
        Me.Label266.BackColor = System.Drawing.Color.LightGray
        Me.Label266.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label266, "Label266")
        Me.Label266.ForeColor = System.Drawing.Color.DimGray
        Me.Label266.Name = "Label266"
        Me.Label267.BackColor = System.Drawing.Color.LightGray
        Me.Label267.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label267, "Label267")
        Me.Label267.ForeColor = System.Drawing.Color.DimGray
        Me.Label267.Name = "Label267"
        Me.Label268.BackColor = System.Drawing.Color.LightGray
        Me.Label268.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label268, "Label268")
        Me.Label268.ForeColor = System.Drawing.Color.DimGray
        Me.Label268.Name = "Label268"
        Me.Label269.BackColor = System.Drawing.Color.LightGray
        Me.Label269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label269, "Label269")
        Me.Label269.ForeColor = System.Drawing.Color.DimGray
        Me.Label269.Name = "Label269"
        Me.Label270.BackColor = System.Drawing.Color.LightGray
        Me.Label270.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label270, "Label270")
        Me.Label270.ForeColor = System.Drawing.Color.DimGray
        Me.Label270.Name = "Label270"
        Me.Label271.BackColor = System.Drawing.Color.LightGray
        Me.Label271.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label271, "Label271")
        Me.Label271.ForeColor = System.Drawing.Color.DimGray
        Me.Label271.Name = "Label271"
        Me.Label272.BackColor = System.Drawing.Color.LightGray
        Me.Label272.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label272, "Label272")
        Me.Label272.ForeColor = System.Drawing.Color.DimGray
        Me.Label272.Name = "Label272"
        Me.Label273.BackColor = System.Drawing.Color.LightGray
        Me.Label273.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label273, "Label273")
        Me.Label273.ForeColor = System.Drawing.Color.DimGray
        Me.Label273.Name = "Label273"
        Me.Label274.BackColor = System.Drawing.Color.LightGray
        Me.Label274.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label274, "Label274")
        Me.Label274.ForeColor = System.Drawing.Color.DimGray
        Me.Label274.Name = "Label274"
        Me.Label275.BackColor = System.Drawing.Color.LightGray
        Me.Label275.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label275, "Label275")
        Me.Label275.ForeColor = System.Drawing.Color.DimGray
        Me.Label275.Name = "Label275"
        Me.Label276.BackColor = System.Drawing.Color.LightGray
        Me.Label276.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label276, "Label276")
        Me.Label276.ForeColor = System.Drawing.Color.DimGray
        Me.Label276.Name = "Label276"
        Me.Label252.BackColor = System.Drawing.Color.LightGray
        Me.Label252.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label252, "Label252")
        Me.Label252.ForeColor = System.Drawing.Color.DimGray
        Me.Label252.Name = "Label252"
        Me.Label253.BackColor = System.Drawing.Color.LightGray
        Me.Label253.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label253, "Label253")
        Me.Label253.ForeColor = System.Drawing.Color.DimGray
        Me.Label253.Name = "Label253"
        Me.Label255.BackColor = System.Drawing.Color.LightGray
        Me.Label255.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label255, "Label255")
        Me.Label255.ForeColor = System.Drawing.Color.DimGray
        Me.Label255.Name = "Label255"
        Me.Label256.BackColor = System.Drawing.Color.LightGray
        Me.Label256.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label256, "Label256")
        Me.Label256.ForeColor = System.Drawing.Color.DimGray
        Me.Label256.Name = "Label256"
        Me.Label257.BackColor = System.Drawing.Color.LightGray
        Me.Label257.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label257, "Label257")
        Me.Label257.ForeColor = System.Drawing.Color.DimGray
        Me.Label257.Name = "Label257"
        Me.Label258.BackColor = System.Drawing.Color.LightGray
        Me.Label258.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label258, "Label258")
        Me.Label258.ForeColor = System.Drawing.Color.DimGray
        Me.Label258.Name = "Label258"
        Me.Label259.BackColor = System.Drawing.Color.LightGray
        Me.Label259.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label259, "Label259")
        Me.Label259.ForeColor = System.Drawing.Color.DimGray
        Me.Label259.Name = "Label259"
        Me.Label260.BackColor = System.Drawing.Color.LightGray
        Me.Label260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label260, "Label260")
        Me.Label260.ForeColor = System.Drawing.Color.DimGray
        Me.Label260.Name = "Label260"
        Me.Label248.BackColor = System.Drawing.Color.LightGray
        Me.Label248.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label248, "Label248")
        Me.Label248.ForeColor = System.Drawing.Color.DimGray
        Me.Label248.Name = "Label248"
        Me.Label249.BackColor = System.Drawing.Color.LightGray
        Me.Label249.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label249, "Label249")
        Me.Label249.ForeColor = System.Drawing.Color.DimGray
        Me.Label249.Name = "Label249"
        Me.Label250.BackColor = System.Drawing.Color.LightGray
        Me.Label250.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label250, "Label250")
        Me.Label250.ForeColor = System.Drawing.Color.DimGray
        Me.Label250.Name = "Label250"
        Me.Label251.BackColor = System.Drawing.Color.LightGray
        Me.Label251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label251, "Label251")
        Me.Label251.ForeColor = System.Drawing.Color.DimGray
        Me.Label251.Name = "Label251"
        Me.Label193.BackColor = System.Drawing.Color.LightGray
        Me.Label193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label193, "Label193")
        Me.Label193.ForeColor = System.Drawing.Color.DimGray
        Me.Label193.Name = "Label193"
        Me.Label247.BackColor = System.Drawing.Color.LightGray
        Me.Label247.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label247, "Label247")
        Me.Label247.ForeColor = System.Drawing.Color.DimGray
        Me.Label247.Name = "Label247"
        Me.Label301.BackColor = System.Drawing.Color.LightGray
        Me.Label301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label301, "Label301")
        Me.Label301.ForeColor = System.Drawing.Color.DimGray
        Me.Label301.Name = "Label301"
        Me.Label191.BackColor = System.Drawing.Color.LightGray
        Me.Label191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label191, "Label191")
        Me.Label191.ForeColor = System.Drawing.Color.DimGray
        Me.Label191.Name = "Label191"
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Name = "Label76"
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Name = "Label75"
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Name = "Label72"
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Name = "Label73"
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Name = "Label74"
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Name = "Label68"
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Name = "Label69"
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Name = "Label70"
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Name = "Label71"
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Name = "Label64"
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Name = "Label65"
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Name = "Label66"
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Name = "Label67"
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Name = "Label62"
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Name = "Label63"
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Name = "Label61"
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Name = "Label60"
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Name = "Label59"
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Name = "Label1"
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Name = "Label58"
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Name = "Label5"
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Name = "Label56"
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Name = "Label6"
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Name = "Label55"
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Name = "Label9"
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Name = "Label52"
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Name = "Label10"
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Name = "Label51"
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Name = "Label13"
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Name = "Label48"
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Name = "Label14"
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Name = "Label46"
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Name = "Label17"
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Name = "Label45"
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Name = "Label18"
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Name = "Label42"
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Name = "Label21"
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Name = "Label41"
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Name = "Label22"
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Name = "Label38"
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Name = "Label25"
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Name = "Label37"
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Name = "Label26"
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Name = "Label34"
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Name = "Label29"
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Name = "Label33"
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Name = "Label30"
        resources.ApplyResources(Me.RichTextBox477, "RichTextBox477")
        Me.RichTextBox477.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RichTextBox477.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox477.Name = "RichTextBox477"
        resources.ApplyResources(Me.RichTextBox505, "RichTextBox505")
        Me.RichTextBox505.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RichTextBox505.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox505.Name = "RichTextBox505"
        resources.ApplyResources(Me.RichTextBox141, "RichTextBox141")
        Me.RichTextBox141.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox141.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox141.Name = "RichTextBox141"
        resources.ApplyResources(Me.RichTextBox142, "RichTextBox142")
        Me.RichTextBox142.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox142.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox142.Name = "RichTextBox142"
        resources.ApplyResources(Me.RichTextBox143, "RichTextBox143")
        Me.RichTextBox143.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox143.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox143.Name = "RichTextBox143"
        resources.ApplyResources(Me.RichTextBox144, "RichTextBox144")
        Me.RichTextBox144.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox144.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox144.Name = "RichTextBox144"
        resources.ApplyResources(Me.RichTextBox145, "RichTextBox145")
        Me.RichTextBox145.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox145.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox145.Name = "RichTextBox145"
        resources.ApplyResources(Me.RichTextBox146, "RichTextBox146")
        Me.RichTextBox146.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox146.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox146.Name = "RichTextBox146"
        resources.ApplyResources(Me.RichTextBox147, "RichTextBox147")
        Me.RichTextBox147.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox147.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox147.Name = "RichTextBox147"
        resources.ApplyResources(Me.RichTextBox148, "RichTextBox148")
        Me.RichTextBox148.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox148.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox148.Name = "RichTextBox148"
        resources.ApplyResources(Me.RichTextBox149, "RichTextBox149")
        Me.RichTextBox149.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox149.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox149.Name = "RichTextBox149"
        resources.ApplyResources(Me.RichTextBox169, "RichTextBox169")
        Me.RichTextBox169.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox169.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox169.Name = "RichTextBox169"
        resources.ApplyResources(Me.RichTextBox170, "RichTextBox170")
        Me.RichTextBox170.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox170.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox170.Name = "RichTextBox170"
        resources.ApplyResources(Me.RichTextBox171, "RichTextBox171")
        Me.RichTextBox171.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox171.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox171.Name = "RichTextBox171"
        resources.ApplyResources(Me.RichTextBox172, "RichTextBox172")
        Me.RichTextBox172.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox172.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox172.Name = "RichTextBox172"
        resources.ApplyResources(Me.RichTextBox173, "RichTextBox173")
        Me.RichTextBox173.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox173.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox173.Name = "RichTextBox173"
        resources.ApplyResources(Me.RichTextBox174, "RichTextBox174")
        Me.RichTextBox174.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox174.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox174.Name = "RichTextBox174"
        resources.ApplyResources(Me.RichTextBox175, "RichTextBox175")
        Me.RichTextBox175.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox175.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox175.Name = "RichTextBox175"
        resources.ApplyResources(Me.RichTextBox176, "RichTextBox176")
        Me.RichTextBox176.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox176.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox176.Name = "RichTextBox176"
        resources.ApplyResources(Me.RichTextBox177, "RichTextBox177")
        Me.RichTextBox177.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox177.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox177.Name = "RichTextBox177"
        resources.ApplyResources(Me.RichTextBox197, "RichTextBox197")
        Me.RichTextBox197.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox197.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox197.Name = "RichTextBox197"
        resources.ApplyResources(Me.RichTextBox198, "RichTextBox198")
        Me.RichTextBox198.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox198.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox198.Name = "RichTextBox198"
        resources.ApplyResources(Me.RichTextBox199, "RichTextBox199")
        Me.RichTextBox199.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox199.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox199.Name = "RichTextBox199"
        resources.ApplyResources(Me.RichTextBox200, "RichTextBox200")
        Me.RichTextBox200.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox200.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox200.Name = "RichTextBox200"
        resources.ApplyResources(Me.RichTextBox201, "RichTextBox201")
        Me.RichTextBox201.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox201.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox201.Name = "RichTextBox201"
        resources.ApplyResources(Me.RichTextBox202, "RichTextBox202")
        Me.RichTextBox202.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox202.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox202.Name = "RichTextBox202"
        resources.ApplyResources(Me.RichTextBox203, "RichTextBox203")
        Me.RichTextBox203.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox203.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox203.Name = "RichTextBox203"
        resources.ApplyResources(Me.RichTextBox204, "RichTextBox204")
        Me.RichTextBox204.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox204.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox204.Name = "RichTextBox204"
        resources.ApplyResources(Me.RichTextBox205, "RichTextBox205")
        Me.RichTextBox205.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox205.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox205.Name = "RichTextBox205"
        resources.ApplyResources(Me.RichTextBox206, "RichTextBox206")
        Me.RichTextBox206.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox206.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox206.Name = "RichTextBox206"
        resources.ApplyResources(Me.RichTextBox207, "RichTextBox207")
        Me.RichTextBox207.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox207.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox207.Name = "RichTextBox207"
        resources.ApplyResources(Me.RichTextBox208, "RichTextBox208")
        Me.RichTextBox208.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox208.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox208.Name = "RichTextBox208"
        resources.ApplyResources(Me.RichTextBox209, "RichTextBox209")
        Me.RichTextBox209.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox209.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox209.Name = "RichTextBox209"
        resources.ApplyResources(Me.RichTextBox210, "RichTextBox210")
        Me.RichTextBox210.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox210.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox210.Name = "RichTextBox210"
        resources.ApplyResources(Me.RichTextBox211, "RichTextBox211")
        Me.RichTextBox211.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox211.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox211.Name = "RichTextBox211"
        resources.ApplyResources(Me.RichTextBox212, "RichTextBox212")
        Me.RichTextBox212.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox212.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox212.Name = "RichTextBox212"
        resources.ApplyResources(Me.RichTextBox213, "RichTextBox213")
        Me.RichTextBox213.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox213.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox213.Name = "RichTextBox213"
        resources.ApplyResources(Me.RichTextBox214, "RichTextBox214")
        Me.RichTextBox214.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox214.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox214.Name = "RichTextBox214"
        resources.ApplyResources(Me.RichTextBox215, "RichTextBox215")
        Me.RichTextBox215.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox215.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox215.Name = "RichTextBox215"
        resources.ApplyResources(Me.RichTextBox216, "RichTextBox216")
        Me.RichTextBox216.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox216.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox216.Name = "RichTextBox216"
        resources.ApplyResources(Me.RichTextBox217, "RichTextBox217")
        Me.RichTextBox217.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox217.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox217.Name = "RichTextBox217"
        resources.ApplyResources(Me.RichTextBox218, "RichTextBox218")
        Me.RichTextBox218.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox218.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox218.Name = "RichTextBox218"
        resources.ApplyResources(Me.RichTextBox219, "RichTextBox219")
        Me.RichTextBox219.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox219.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox219.Name = "RichTextBox219"
        resources.ApplyResources(Me.RichTextBox220, "RichTextBox220")
        Me.RichTextBox220.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox220.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox220.Name = "RichTextBox220"
        resources.ApplyResources(Me.RichTextBox221, "RichTextBox221")
        Me.RichTextBox221.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox221.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox221.Name = "RichTextBox221"
        resources.ApplyResources(Me.RichTextBox222, "RichTextBox222")
        Me.RichTextBox222.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox222.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox222.Name = "RichTextBox222"
        resources.ApplyResources(Me.RichTextBox225, "RichTextBox225")
        Me.RichTextBox225.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox225.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox225.Name = "RichTextBox225"
        resources.ApplyResources(Me.RichTextBox226, "RichTextBox226")
        Me.RichTextBox226.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox226.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox226.Name = "RichTextBox226"
        resources.ApplyResources(Me.RichTextBox227, "RichTextBox227")
        Me.RichTextBox227.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox227.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox227.Name = "RichTextBox227"
        resources.ApplyResources(Me.RichTextBox228, "RichTextBox228")
        Me.RichTextBox228.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox228.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox228.Name = "RichTextBox228"
        resources.ApplyResources(Me.RichTextBox229, "RichTextBox229")
        Me.RichTextBox229.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox229.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox229.Name = "RichTextBox229"
        resources.ApplyResources(Me.RichTextBox230, "RichTextBox230")
        Me.RichTextBox230.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox230.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox230.Name = "RichTextBox230"
        resources.ApplyResources(Me.RichTextBox231, "RichTextBox231")
        Me.RichTextBox231.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox231.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox231.Name = "RichTextBox231"
        resources.ApplyResources(Me.RichTextBox232, "RichTextBox232")
        Me.RichTextBox232.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox232.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox232.Name = "RichTextBox232"
        resources.ApplyResources(Me.RichTextBox233, "RichTextBox233")
        Me.RichTextBox233.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox233.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox233.Name = "RichTextBox233"
        resources.ApplyResources(Me.RichTextBox234, "RichTextBox234")
        Me.RichTextBox234.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox234.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox234.Name = "RichTextBox234"
        resources.ApplyResources(Me.RichTextBox235, "RichTextBox235")
        Me.RichTextBox235.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox235.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox235.Name = "RichTextBox235"
        resources.ApplyResources(Me.RichTextBox236, "RichTextBox236")
        Me.RichTextBox236.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox236.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox236.Name = "RichTextBox236"
        resources.ApplyResources(Me.RichTextBox237, "RichTextBox237")
        Me.RichTextBox237.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox237.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox237.Name = "RichTextBox237"
        resources.ApplyResources(Me.RichTextBox238, "RichTextBox238")
        Me.RichTextBox238.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox238.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox238.Name = "RichTextBox238"
        resources.ApplyResources(Me.RichTextBox239, "RichTextBox239")
        Me.RichTextBox239.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox239.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox239.Name = "RichTextBox239"
        resources.ApplyResources(Me.RichTextBox240, "RichTextBox240")
        Me.RichTextBox240.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox240.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox240.Name = "RichTextBox240"
        resources.ApplyResources(Me.RichTextBox241, "RichTextBox241")
        Me.RichTextBox241.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox241.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox241.Name = "RichTextBox241"
        resources.ApplyResources(Me.RichTextBox242, "RichTextBox242")
        Me.RichTextBox242.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox242.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox242.Name = "RichTextBox242"
        resources.ApplyResources(Me.RichTextBox243, "RichTextBox243")
        Me.RichTextBox243.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox243.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox243.Name = "RichTextBox243"
        resources.ApplyResources(Me.RichTextBox244, "RichTextBox244")
        Me.RichTextBox244.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox244.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox244.Name = "RichTextBox244"
        resources.ApplyResources(Me.RichTextBox245, "RichTextBox245")
        Me.RichTextBox245.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox245.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox245.Name = "RichTextBox245"
        resources.ApplyResources(Me.RichTextBox246, "RichTextBox246")
        Me.RichTextBox246.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox246.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox246.Name = "RichTextBox246"
        resources.ApplyResources(Me.RichTextBox247, "RichTextBox247")
        Me.RichTextBox247.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox247.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox247.Name = "RichTextBox247"
        resources.ApplyResources(Me.RichTextBox248, "RichTextBox248")
        Me.RichTextBox248.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox248.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox248.Name = "RichTextBox248"
        resources.ApplyResources(Me.RichTextBox249, "RichTextBox249")
        Me.RichTextBox249.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox249.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox249.Name = "RichTextBox249"
        resources.ApplyResources(Me.RichTextBox250, "RichTextBox250")
        Me.RichTextBox250.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox250.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox250.Name = "RichTextBox250"
        resources.ApplyResources(Me.RichTextBox253, "RichTextBox253")
        Me.RichTextBox253.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox253.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox253.Name = "RichTextBox253"
        resources.ApplyResources(Me.RichTextBox254, "RichTextBox254")
        Me.RichTextBox254.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox254.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox254.Name = "RichTextBox254"
        resources.ApplyResources(Me.RichTextBox255, "RichTextBox255")
        Me.RichTextBox255.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox255.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox255.Name = "RichTextBox255"
        resources.ApplyResources(Me.RichTextBox256, "RichTextBox256")
        Me.RichTextBox256.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox256.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox256.Name = "RichTextBox256"
        resources.ApplyResources(Me.RichTextBox257, "RichTextBox257")
        Me.RichTextBox257.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox257.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox257.Name = "RichTextBox257"
        resources.ApplyResources(Me.RichTextBox258, "RichTextBox258")
        Me.RichTextBox258.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox258.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox258.Name = "RichTextBox258"
        resources.ApplyResources(Me.RichTextBox259, "RichTextBox259")
        Me.RichTextBox259.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox259.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox259.Name = "RichTextBox259"
        resources.ApplyResources(Me.RichTextBox260, "RichTextBox260")
        Me.RichTextBox260.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox260.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox260.Name = "RichTextBox260"
        resources.ApplyResources(Me.RichTextBox261, "RichTextBox261")
        Me.RichTextBox261.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox261.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox261.Name = "RichTextBox261"
        resources.ApplyResources(Me.RichTextBox262, "RichTextBox262")
        Me.RichTextBox262.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox262.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox262.Name = "RichTextBox262"
        resources.ApplyResources(Me.RichTextBox263, "RichTextBox263")
        Me.RichTextBox263.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox263.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox263.Name = "RichTextBox263"
        resources.ApplyResources(Me.RichTextBox264, "RichTextBox264")
        Me.RichTextBox264.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox264.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox264.Name = "RichTextBox264"
        resources.ApplyResources(Me.RichTextBox265, "RichTextBox265")
        Me.RichTextBox265.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox265.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox265.Name = "RichTextBox265"
        resources.ApplyResources(Me.RichTextBox266, "RichTextBox266")
        Me.RichTextBox266.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox266.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox266.Name = "RichTextBox266"
        resources.ApplyResources(Me.RichTextBox267, "RichTextBox267")
        Me.RichTextBox267.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox267.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox267.Name = "RichTextBox267"
        resources.ApplyResources(Me.RichTextBox268, "RichTextBox268")
        Me.RichTextBox268.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox268.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox268.Name = "RichTextBox268"
        resources.ApplyResources(Me.RichTextBox269, "RichTextBox269")
        Me.RichTextBox269.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox269.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox269.Name = "RichTextBox269"
        resources.ApplyResources(Me.RichTextBox270, "RichTextBox270")
        Me.RichTextBox270.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox270.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox270.Name = "RichTextBox270"
        resources.ApplyResources(Me.RichTextBox271, "RichTextBox271")
        Me.RichTextBox271.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox271.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox271.Name = "RichTextBox271"
        resources.ApplyResources(Me.RichTextBox272, "RichTextBox272")
        Me.RichTextBox272.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox272.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox272.Name = "RichTextBox272"
        resources.ApplyResources(Me.RichTextBox273, "RichTextBox273")
        Me.RichTextBox273.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox273.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox273.Name = "RichTextBox273"
        resources.ApplyResources(Me.RichTextBox274, "RichTextBox274")
        Me.RichTextBox274.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox274.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox274.Name = "RichTextBox274"
        resources.ApplyResources(Me.RichTextBox275, "RichTextBox275")
        Me.RichTextBox275.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox275.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox275.Name = "RichTextBox275"
        resources.ApplyResources(Me.RichTextBox276, "RichTextBox276")
        Me.RichTextBox276.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox276.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox276.Name = "RichTextBox276"
        resources.ApplyResources(Me.RichTextBox277, "RichTextBox277")
        Me.RichTextBox277.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox277.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox277.Name = "RichTextBox277"
        resources.ApplyResources(Me.RichTextBox278, "RichTextBox278")
        Me.RichTextBox278.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox278.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox278.Name = "RichTextBox278"
        resources.ApplyResources(Me.RichTextBox279, "RichTextBox279")
        Me.RichTextBox279.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox279.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox279.Name = "RichTextBox279"
        resources.ApplyResources(Me.RichTextBox280, "RichTextBox280")
        Me.RichTextBox280.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox280.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox280.Name = "RichTextBox280"
        resources.ApplyResources(Me.f28a, "f28a")
        Me.f28a.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f28a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f28a.Name = "f28a"
        resources.ApplyResources(Me.f27a, "f27a")
        Me.f27a.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f27a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f27a.Name = "f27a"
        resources.ApplyResources(Me.f26a, "f26a")
        Me.f26a.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f26a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f26a.Name = "f26a"
        resources.ApplyResources(Me.f25a, "f25a")
        Me.f25a.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f25a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f25a.Name = "f25a"
        resources.ApplyResources(Me.f24a, "f24a")
        Me.f24a.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f24a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f24a.Name = "f24a"
        resources.ApplyResources(Me.f28b, "f28b")
        Me.f28b.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f28b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f28b.Name = "f28b"
        resources.ApplyResources(Me.f27b, "f27b")
        Me.f27b.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f27b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f27b.Name = "f27b"
        resources.ApplyResources(Me.f26b, "f26b")
        Me.f26b.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f26b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f26b.Name = "f26b"
        resources.ApplyResources(Me.f25b, "f25b")
        Me.f25b.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f25b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f25b.Name = "f25b"
        resources.ApplyResources(Me.f24b, "f24b")
        Me.f24b.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f24b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f24b.Name = "f24b"
        resources.ApplyResources(Me.f28c, "f28c")
        Me.f28c.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f28c.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f28c.Name = "f28c"
        resources.ApplyResources(Me.f27c, "f27c")
        Me.f27c.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f27c.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f27c.Name = "f27c"
        resources.ApplyResources(Me.f26c, "f26c")
        Me.f26c.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f26c.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f26c.Name = "f26c"
        resources.ApplyResources(Me.f25c, "f25c")
        Me.f25c.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f25c.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f25c.Name = "f25c"
        resources.ApplyResources(Me.f24c, "f24c")
        Me.f24c.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f24c.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f24c.Name = "f24c"
        resources.ApplyResources(Me.f28d, "f28d")
        Me.f28d.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f28d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f28d.Name = "f28d"
        resources.ApplyResources(Me.f27d, "f27d")
        Me.f27d.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f27d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f27d.Name = "f27d"
        resources.ApplyResources(Me.f26d, "f26d")
        Me.f26d.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f26d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f26d.Name = "f26d"
        resources.ApplyResources(Me.f25d, "f25d")
        Me.f25d.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f25d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f25d.Name = "f25d"
        resources.ApplyResources(Me.f24d, "f24d")
        Me.f24d.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f24d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f24d.Name = "f24d"
        resources.ApplyResources(Me.f28e, "f28e")
        Me.f28e.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f28e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f28e.Name = "f28e"
        resources.ApplyResources(Me.f27e, "f27e")
        Me.f27e.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f27e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f27e.Name = "f27e"
        resources.ApplyResources(Me.f26e, "f26e")
        Me.f26e.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f26e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f26e.Name = "f26e"
        resources.ApplyResources(Me.f25e, "f25e")
        Me.f25e.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f25e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f25e.Name = "f25e"
        resources.ApplyResources(Me.f24e, "f24e")
        Me.f24e.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f24e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f24e.Name = "f24e"
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Name = "Label77"
        Me.TabControl1.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.TabControl1.AllowDrop = True
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage16)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabPage3.Controls.Add(Me.PictureBox12)
        Me.TabPage3.Controls.Add(Me.CheckBox9)
        Me.TabPage3.Controls.Add(Me.CheckBox8)
        Me.TabPage3.Controls.Add(Me.hyst)
        Me.TabPage3.Controls.Add(Me.Label192)
        Me.TabPage3.Controls.Add(Me.lap)
        Me.TabPage3.Controls.Add(Me.Label194)
        Me.TabPage3.Controls.Add(Me.Button3)
        Me.TabPage3.Controls.Add(Me.CheckBox1)
        Me.TabPage3.Controls.Add(Me.Reserve)
        Me.TabPage3.Controls.Add(Me.Label150)
        Me.TabPage3.Controls.Add(Me.MLP)
        Me.TabPage3.Controls.Add(Me.Label148)
        Me.TabPage3.Controls.Add(Me.HSG)
        Me.TabPage3.Controls.Add(Me.Label146)
        Me.TabPage3.Controls.Add(Me.SA)
        Me.TabPage3.Controls.Add(Me.Label144)
        Me.TabPage3.Controls.Add(Me.diagnosis2)
        Me.TabPage3.Controls.Add(Me.diagnosis)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.PictureBox12, "PictureBox12")
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.TabStop = False
        resources.ApplyResources(Me.CheckBox9, "CheckBox9")
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox8, "CheckBox8")
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.hyst, "hyst")
        Me.hyst.ForeColor = System.Drawing.Color.SeaGreen
        Me.hyst.Name = "hyst"
        resources.ApplyResources(Me.Label192, "Label192")
        Me.Label192.ForeColor = System.Drawing.Color.Black
        Me.Label192.Name = "Label192"
        resources.ApplyResources(Me.lap, "lap")
        Me.lap.ForeColor = System.Drawing.Color.SeaGreen
        Me.lap.Name = "lap"
        resources.ApplyResources(Me.Label194, "Label194")
        Me.Label194.ForeColor = System.Drawing.Color.Black
        Me.Label194.Name = "Label194"
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
    End Sub

End Class
