Partial Class Form52
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form52))
        Me.Label505.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label505.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label505, "Label505")
        Me.Label505.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label505.Name = "Label505"
        Me.Label506.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label506.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label506, "Label506")
        Me.Label506.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label506.Name = "Label506"
        Me.Label507.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label507.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label507, "Label507")
        Me.Label507.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label507.Name = "Label507"
        Me.Label508.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label508.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label508, "Label508")
        Me.Label508.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label508.Name = "Label508"
        Me.Label509.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label509.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label509, "Label509")
        Me.Label509.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label509.Name = "Label509"
        Me.Label510.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label510.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label510, "Label510")
        Me.Label510.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label510.Name = "Label510"
        Me.Label511.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label511.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label511, "Label511")
        Me.Label511.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label511.Name = "Label511"
        Me.Label512.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label512.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label512, "Label512")
        Me.Label512.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label512.Name = "Label512"
        Me.Label513.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label513.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label513, "Label513")
        Me.Label513.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label513.Name = "Label513"
        Me.Label514.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label514.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label514, "Label514")
        Me.Label514.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label514.Name = "Label514"
        Me.Label515.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label515.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label515, "Label515")
        Me.Label515.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label515.Name = "Label515"
        Me.Label516.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label516.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label516, "Label516")
        Me.Label516.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label516.Name = "Label516"
        Me.Label517.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label517.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label517, "Label517")
        Me.Label517.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label517.Name = "Label517"
        Me.Label518.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label518.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label518, "Label518")
        Me.Label518.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label518.Name = "Label518"
        Me.Label519.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label519.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label519, "Label519")
        Me.Label519.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label519.Name = "Label519"
        Me.Label520.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label520.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label520, "Label520")
        Me.Label520.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label520.Name = "Label520"
        Me.Label521.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label521.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label521, "Label521")
        Me.Label521.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label521.Name = "Label521"
        Me.Label522.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label522.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label522, "Label522")
        Me.Label522.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label522.Name = "Label522"
        Me.Label523.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label523.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label523, "Label523")
        Me.Label523.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label523.Name = "Label523"
        Me.Label524.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label524.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label524, "Label524")
        Me.Label524.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label524.Name = "Label524"
        Me.Label525.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label525.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label525, "Label525")
        Me.Label525.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label525.Name = "Label525"
        Me.Label526.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label526.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label526, "Label526")
        Me.Label526.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label526.Name = "Label526"
        Me.Label527.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label527.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label527, "Label527")
        Me.Label527.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label527.Name = "Label527"
        Me.Label528.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label528.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label528, "Label528")
        Me.Label528.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label528.Name = "Label528"
        Me.Label529.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label529.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label529, "Label529")
        Me.Label529.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label529.Name = "Label529"
        Me.Label530.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label530.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label530, "Label530")
        Me.Label530.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label530.Name = "Label530"
        Me.Label531.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label531.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label531, "Label531")
        Me.Label531.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label531.Name = "Label531"
        Me.Label532.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label532.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label532, "Label532")
        Me.Label532.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label532.Name = "Label532"
        Me.Label533.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label533.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label533, "Label533")
        Me.Label533.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label533.Name = "Label533"
        Me.Label534.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label534.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label534, "Label534")
        Me.Label534.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label534.Name = "Label534"
        Me.Label535.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label535.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label535, "Label535")
        Me.Label535.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label535.Name = "Label535"
        Me.Label536.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label536.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label536, "Label536")
        Me.Label536.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label536.Name = "Label536"
        Me.Label537.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label537.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label537, "Label537")
        Me.Label537.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label537.Name = "Label537"
        Me.Label538.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label538.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label538, "Label538")
        Me.Label538.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label538.Name = "Label538"
        Me.Label539.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label539.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label539, "Label539")
        Me.Label539.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label539.Name = "Label539"
        Me.Label540.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label540.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label540, "Label540")
        Me.Label540.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label540.Name = "Label540"
        Me.Label541.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label541.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label541, "Label541")
        Me.Label541.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label541.Name = "Label541"
        Me.Label542.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label542.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label542, "Label542")
        Me.Label542.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label542.Name = "Label542"
        Me.Label543.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label543.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label543, "Label543")
        Me.Label543.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label543.Name = "Label543"
        Me.Label544.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label544.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label544, "Label544")
        Me.Label544.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label544.Name = "Label544"
        Me.Label545.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label545.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label545, "Label545")
        Me.Label545.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label545.Name = "Label545"
        Me.Label546.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label546.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label546, "Label546")
        Me.Label546.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label546.Name = "Label546"
        Me.Label547.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label547.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label547, "Label547")
        Me.Label547.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label547.Name = "Label547"
        Me.Label548.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label548.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label548, "Label548")
        Me.Label548.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label548.Name = "Label548"
        Me.Label549.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label549.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label549, "Label549")
        Me.Label549.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label549.Name = "Label549"
        Me.Label550.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label550.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label550, "Label550")
        Me.Label550.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label550.Name = "Label550"
        Me.Label551.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label551.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label551, "Label551")
        Me.Label551.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label551.Name = "Label551"
        Me.Label552.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label552.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label552, "Label552")
        Me.Label552.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label552.Name = "Label552"
        Me.Label553.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label553.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label553, "Label553")
        Me.Label553.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label553.Name = "Label553"
        Me.Label554.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label554.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label554, "Label554")
        Me.Label554.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label554.Name = "Label554"
        Me.Label555.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label555.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label555, "Label555")
        Me.Label555.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label555.Name = "Label555"
        Me.Label556.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label556.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label556, "Label556")
        Me.Label556.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label556.Name = "Label556"
        Me.Label557.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label557.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label557, "Label557")
        Me.Label557.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label557.Name = "Label557"
        Me.Label558.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label558.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label558, "Label558")
        Me.Label558.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label558.Name = "Label558"
        Me.Label559.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label559.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label559, "Label559")
        Me.Label559.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label559.Name = "Label559"
        Me.Label560.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label560.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label560, "Label560")
        Me.Label560.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label560.Name = "Label560"
        Me.Label561.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label561.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label561, "Label561")
        Me.Label561.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label561.Name = "Label561"
        Me.Label562.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label562.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label562, "Label562")
        Me.Label562.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label562.Name = "Label562"
        Me.Label563.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label563.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label563, "Label563")
        Me.Label563.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label563.Name = "Label563"
        Me.Label564.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label564.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label564, "Label564")
        Me.Label564.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label564.Name = "Label564"
        Me.Label565.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label565.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label565, "Label565")
        Me.Label565.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label565.Name = "Label565"
        Me.Label566.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label566.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label566, "Label566")
        Me.Label566.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label566.Name = "Label566"
        Me.Label567.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label567.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label567, "Label567")
        Me.Label567.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label567.Name = "Label567"
        Me.Label568.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label568.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label568, "Label568")
        Me.Label568.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label568.Name = "Label568"
        Me.Label569.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label569.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label569, "Label569")
        Me.Label569.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label569.Name = "Label569"
        Me.Label570.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label570.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label570, "Label570")
        Me.Label570.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label570.Name = "Label570"
        Me.Label571.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label571.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label571, "Label571")
        Me.Label571.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label571.Name = "Label571"
        Me.Label572.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label572.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label572, "Label572")
        Me.Label572.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label572.Name = "Label572"
        Me.Label573.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label573.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label573, "Label573")
        Me.Label573.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label573.Name = "Label573"
        Me.Label574.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label574.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label574, "Label574")
        Me.Label574.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label574.Name = "Label574"
        Me.Label575.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label575.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label575, "Label575")
        Me.Label575.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label575.Name = "Label575"
        Me.Label576.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label576.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label576, "Label576")
        Me.Label576.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label576.Name = "Label576"
        Me.Label577.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label577.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label577, "Label577")
        Me.Label577.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label577.Name = "Label577"
        Me.Label578.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label578.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label578, "Label578")
        Me.Label578.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label578.Name = "Label578"
        Me.Label579.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label579.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label579, "Label579")
        Me.Label579.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label579.Name = "Label579"
        Me.Label580.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label580.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label580, "Label580")
        Me.Label580.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label580.Name = "Label580"
        Me.Label581.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label581.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label581, "Label581")
        Me.Label581.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label581.Name = "Label581"
        'Label358
        Me.Label358.BackColor = System.Drawing.Color.LightGray
        Me.Label358.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label358, "Label358")
        Me.Label358.ForeColor = System.Drawing.Color.DimGray
        Me.Label358.Name = "Label358"
        'Label359
        Me.Label359.BackColor = System.Drawing.Color.LightGray
        Me.Label359.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label359, "Label359")
        Me.Label359.ForeColor = System.Drawing.Color.DimGray
        Me.Label359.Name = "Label359"
        'Label360
        Me.Label360.BackColor = System.Drawing.Color.LightGray
        Me.Label360.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label360, "Label360")
        Me.Label360.ForeColor = System.Drawing.Color.DimGray
        Me.Label360.Name = "Label360"
        'Label361
        Me.Label361.BackColor = System.Drawing.Color.LightGray
        Me.Label361.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label361, "Label361")
        Me.Label361.ForeColor = System.Drawing.Color.DimGray
        Me.Label361.Name = "Label361"
        'Label362
        Me.Label362.BackColor = System.Drawing.Color.LightGray
        Me.Label362.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label362, "Label362")
        Me.Label362.ForeColor = System.Drawing.Color.DimGray
        Me.Label362.Name = "Label362"
        'Label363
        Me.Label363.BackColor = System.Drawing.Color.LightGray
        Me.Label363.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label363, "Label363")
        Me.Label363.ForeColor = System.Drawing.Color.DimGray
        Me.Label363.Name = "Label363"
        'Label364
        Me.Label364.BackColor = System.Drawing.Color.LightGray
        Me.Label364.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label364, "Label364")
        Me.Label364.ForeColor = System.Drawing.Color.DimGray
        Me.Label364.Name = "Label364"
        'Label365
        Me.Label365.BackColor = System.Drawing.Color.LightGray
        Me.Label365.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label365, "Label365")
        Me.Label365.ForeColor = System.Drawing.Color.DimGray
        Me.Label365.Name = "Label365"
        'Label366
        Me.Label366.BackColor = System.Drawing.Color.LightGray
        Me.Label366.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label366, "Label366")
        Me.Label366.ForeColor = System.Drawing.Color.DimGray
        Me.Label366.Name = "Label366"
        'Label367
        Me.Label367.BackColor = System.Drawing.Color.LightGray
        Me.Label367.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label367, "Label367")
        Me.Label367.ForeColor = System.Drawing.Color.DimGray
        Me.Label367.Name = "Label367"
        'Label368
        Me.Label368.BackColor = System.Drawing.Color.LightGray
        Me.Label368.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label368, "Label368")
        Me.Label368.ForeColor = System.Drawing.Color.DimGray
        Me.Label368.Name = "Label368"
        'Label369
        Me.Label369.BackColor = System.Drawing.Color.LightGray
        Me.Label369.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label369, "Label369")
        Me.Label369.ForeColor = System.Drawing.Color.DimGray
        Me.Label369.Name = "Label369"
        'Label370
        Me.Label370.BackColor = System.Drawing.Color.LightGray
        Me.Label370.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label370, "Label370")
        Me.Label370.ForeColor = System.Drawing.Color.DimGray
        Me.Label370.Name = "Label370"
        'Label371
        Me.Label371.BackColor = System.Drawing.Color.LightGray
        Me.Label371.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label371, "Label371")
        Me.Label371.ForeColor = System.Drawing.Color.DimGray
        Me.Label371.Name = "Label371"
        'Label372
        Me.Label372.BackColor = System.Drawing.Color.LightGray
        Me.Label372.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label372, "Label372")
        Me.Label372.ForeColor = System.Drawing.Color.DimGray
        Me.Label372.Name = "Label372"
        'Label373
        Me.Label373.BackColor = System.Drawing.Color.LightGray
        Me.Label373.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label373, "Label373")
        Me.Label373.ForeColor = System.Drawing.Color.DimGray
        Me.Label373.Name = "Label373"
        'Label374
        Me.Label374.BackColor = System.Drawing.Color.LightGray
        Me.Label374.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label374, "Label374")
        Me.Label374.ForeColor = System.Drawing.Color.DimGray
        Me.Label374.Name = "Label374"
        'Label375
        Me.Label375.BackColor = System.Drawing.Color.LightGray
        Me.Label375.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label375, "Label375")
        Me.Label375.ForeColor = System.Drawing.Color.DimGray
        Me.Label375.Name = "Label375"
        'Label376
        Me.Label376.BackColor = System.Drawing.Color.LightGray
        Me.Label376.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label376, "Label376")
        Me.Label376.ForeColor = System.Drawing.Color.DimGray
        Me.Label376.Name = "Label376"
        'Label377
        Me.Label377.BackColor = System.Drawing.Color.LightGray
        Me.Label377.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label377, "Label377")
        Me.Label377.ForeColor = System.Drawing.Color.DimGray
        Me.Label377.Name = "Label377"
        'Label378
        Me.Label378.BackColor = System.Drawing.Color.LightGray
        Me.Label378.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label378, "Label378")
        Me.Label378.ForeColor = System.Drawing.Color.DimGray
        Me.Label378.Name = "Label378"
        'Label379
        Me.Label379.BackColor = System.Drawing.Color.LightGray
        Me.Label379.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label379, "Label379")
        Me.Label379.ForeColor = System.Drawing.Color.DimGray
        Me.Label379.Name = "Label379"
        'Label380
        Me.Label380.BackColor = System.Drawing.Color.LightGray
        Me.Label380.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label380, "Label380")
        Me.Label380.ForeColor = System.Drawing.Color.DimGray
        Me.Label380.Name = "Label380"
        'Label381
        Me.Label381.BackColor = System.Drawing.Color.LightGray
        Me.Label381.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label381, "Label381")
        Me.Label381.ForeColor = System.Drawing.Color.DimGray
        Me.Label381.Name = "Label381"
        'Label382
        Me.Label382.BackColor = System.Drawing.Color.LightGray
        Me.Label382.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label382, "Label382")
        Me.Label382.ForeColor = System.Drawing.Color.DimGray
        Me.Label382.Name = "Label382"
        'Label383
        Me.Label383.BackColor = System.Drawing.Color.LightGray
        Me.Label383.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label383, "Label383")
        Me.Label383.ForeColor = System.Drawing.Color.DimGray
        Me.Label383.Name = "Label383"
        'Label384
        Me.Label384.BackColor = System.Drawing.Color.LightGray
        Me.Label384.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label384, "Label384")
        Me.Label384.ForeColor = System.Drawing.Color.DimGray
        Me.Label384.Name = "Label384"
        'Label385
        Me.Label385.BackColor = System.Drawing.Color.LightGray
        Me.Label385.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label385, "Label385")
        Me.Label385.ForeColor = System.Drawing.Color.DimGray
        Me.Label385.Name = "Label385"
        'Label386
        Me.Label386.BackColor = System.Drawing.Color.LightGray
        Me.Label386.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label386, "Label386")
        Me.Label386.ForeColor = System.Drawing.Color.DimGray
        Me.Label386.Name = "Label386"
        'Label387
        Me.Label387.BackColor = System.Drawing.Color.LightGray
        Me.Label387.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label387, "Label387")
        Me.Label387.ForeColor = System.Drawing.Color.DimGray
        Me.Label387.Name = "Label387"
        'Label388
        Me.Label388.BackColor = System.Drawing.Color.LightGray
        Me.Label388.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label388, "Label388")
        Me.Label388.ForeColor = System.Drawing.Color.DimGray
        Me.Label388.Name = "Label388"
        'Label389
        Me.Label389.BackColor = System.Drawing.Color.LightGray
        Me.Label389.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label389, "Label389")
        Me.Label389.ForeColor = System.Drawing.Color.DimGray
        Me.Label389.Name = "Label389"
        'Label390
        Me.Label390.BackColor = System.Drawing.Color.LightGray
        Me.Label390.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label390, "Label390")
        Me.Label390.ForeColor = System.Drawing.Color.DimGray
        Me.Label390.Name = "Label390"
        'Label391
        Me.Label391.BackColor = System.Drawing.Color.LightGray
        Me.Label391.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label391, "Label391")
        Me.Label391.ForeColor = System.Drawing.Color.DimGray
        Me.Label391.Name = "Label391"
        'Label392
        Me.Label392.BackColor = System.Drawing.Color.LightGray
        Me.Label392.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label392, "Label392")
        Me.Label392.ForeColor = System.Drawing.Color.DimGray
        Me.Label392.Name = "Label392"
        'Label393
        Me.Label393.BackColor = System.Drawing.Color.LightGray
        Me.Label393.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label393, "Label393")
        Me.Label393.ForeColor = System.Drawing.Color.DimGray
        Me.Label393.Name = "Label393"
        'Label394
        Me.Label394.BackColor = System.Drawing.Color.LightGray
        Me.Label394.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label394, "Label394")
        Me.Label394.ForeColor = System.Drawing.Color.DimGray
        Me.Label394.Name = "Label394"
        'Label395
        Me.Label395.BackColor = System.Drawing.Color.LightGray
        Me.Label395.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label395, "Label395")
        Me.Label395.ForeColor = System.Drawing.Color.DimGray
        Me.Label395.Name = "Label395"
        'Label396
        Me.Label396.BackColor = System.Drawing.Color.LightGray
        Me.Label396.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label396, "Label396")
        Me.Label396.ForeColor = System.Drawing.Color.DimGray
        Me.Label396.Name = "Label396"
        'Label397
        Me.Label397.BackColor = System.Drawing.Color.LightGray
        Me.Label397.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label397, "Label397")
        Me.Label397.ForeColor = System.Drawing.Color.DimGray
        Me.Label397.Name = "Label397"
        'Label398
        Me.Label398.BackColor = System.Drawing.Color.LightGray
        Me.Label398.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label398, "Label398")
        Me.Label398.ForeColor = System.Drawing.Color.DimGray
        Me.Label398.Name = "Label398"
        'Label399
        Me.Label399.BackColor = System.Drawing.Color.LightGray
        Me.Label399.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label399, "Label399")
        Me.Label399.ForeColor = System.Drawing.Color.DimGray
        Me.Label399.Name = "Label399"
        'Label400
        Me.Label400.BackColor = System.Drawing.Color.LightGray
        Me.Label400.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label400, "Label400")
        Me.Label400.ForeColor = System.Drawing.Color.DimGray
        Me.Label400.Name = "Label400"
        'Label401
        Me.Label401.BackColor = System.Drawing.Color.LightGray
        Me.Label401.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label401, "Label401")
        Me.Label401.ForeColor = System.Drawing.Color.DimGray
        Me.Label401.Name = "Label401"
        'Label402
        Me.Label402.BackColor = System.Drawing.Color.LightGray
        Me.Label402.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label402, "Label402")
        Me.Label402.ForeColor = System.Drawing.Color.DimGray
        Me.Label402.Name = "Label402"
        'Label403
        Me.Label403.BackColor = System.Drawing.Color.LightGray
        Me.Label403.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label403, "Label403")
        Me.Label403.ForeColor = System.Drawing.Color.DimGray
        Me.Label403.Name = "Label403"
        'Label404
        Me.Label404.BackColor = System.Drawing.Color.LightGray
        Me.Label404.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label404, "Label404")
        Me.Label404.ForeColor = System.Drawing.Color.DimGray
        Me.Label404.Name = "Label404"
        'Label405
        Me.Label405.BackColor = System.Drawing.Color.LightGray
        Me.Label405.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label405, "Label405")
        Me.Label405.ForeColor = System.Drawing.Color.DimGray
        Me.Label405.Name = "Label405"
        'Label406
        Me.Label406.BackColor = System.Drawing.Color.LightGray
        Me.Label406.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label406, "Label406")
        Me.Label406.ForeColor = System.Drawing.Color.DimGray
        Me.Label406.Name = "Label406"
        'Label407
        Me.Label407.BackColor = System.Drawing.Color.LightGray
        Me.Label407.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label407, "Label407")
        Me.Label407.ForeColor = System.Drawing.Color.DimGray
        Me.Label407.Name = "Label407"
        'Label408
        Me.Label408.BackColor = System.Drawing.Color.LightGray
        Me.Label408.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label408, "Label408")
        Me.Label408.ForeColor = System.Drawing.Color.DimGray
        Me.Label408.Name = "Label408"
        'Label409
        Me.Label409.BackColor = System.Drawing.Color.LightGray
        Me.Label409.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label409, "Label409")
        Me.Label409.ForeColor = System.Drawing.Color.DimGray
        Me.Label409.Name = "Label409"
        'Label410
        Me.Label410.BackColor = System.Drawing.Color.LightGray
        Me.Label410.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label410, "Label410")
        Me.Label410.ForeColor = System.Drawing.Color.DimGray
        Me.Label410.Name = "Label410"
        'Label411
        Me.Label411.BackColor = System.Drawing.Color.LightGray
        Me.Label411.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label411, "Label411")
        Me.Label411.ForeColor = System.Drawing.Color.DimGray
        Me.Label411.Name = "Label411"
        'Label412
        Me.Label412.BackColor = System.Drawing.Color.LightGray
        Me.Label412.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label412, "Label412")
        Me.Label412.ForeColor = System.Drawing.Color.DimGray
        Me.Label412.Name = "Label412"
        'Label413
        Me.Label413.BackColor = System.Drawing.Color.LightGray
        Me.Label413.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label413, "Label413")
        Me.Label413.ForeColor = System.Drawing.Color.DimGray
        Me.Label413.Name = "Label413"
        'Label414
        Me.Label414.BackColor = System.Drawing.Color.LightGray
        Me.Label414.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label414, "Label414")
        Me.Label414.ForeColor = System.Drawing.Color.DimGray
        Me.Label414.Name = "Label414"
        'Label415
        Me.Label415.BackColor = System.Drawing.Color.LightGray
        Me.Label415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label415, "Label415")
        Me.Label415.ForeColor = System.Drawing.Color.DimGray
        Me.Label415.Name = "Label415"
        'Label416
        Me.Label416.BackColor = System.Drawing.Color.LightGray
        Me.Label416.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label416, "Label416")
        Me.Label416.ForeColor = System.Drawing.Color.DimGray
        Me.Label416.Name = "Label416"
        'Label417
        Me.Label417.BackColor = System.Drawing.Color.LightGray
        Me.Label417.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label417, "Label417")
        Me.Label417.ForeColor = System.Drawing.Color.DimGray
        Me.Label417.Name = "Label417"
        'Label418
        Me.Label418.BackColor = System.Drawing.Color.LightGray
        Me.Label418.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label418, "Label418")
        Me.Label418.ForeColor = System.Drawing.Color.DimGray
        Me.Label418.Name = "Label418"
        'Label419
        Me.Label419.BackColor = System.Drawing.Color.LightGray
        Me.Label419.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label419, "Label419")
        Me.Label419.ForeColor = System.Drawing.Color.DimGray
        Me.Label419.Name = "Label419"
        'Label420
        Me.Label420.BackColor = System.Drawing.Color.LightGray
        Me.Label420.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label420, "Label420")
        Me.Label420.ForeColor = System.Drawing.Color.DimGray
        Me.Label420.Name = "Label420"
        'Label421
        Me.Label421.BackColor = System.Drawing.Color.LightGray
        Me.Label421.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label421, "Label421")
        Me.Label421.ForeColor = System.Drawing.Color.DimGray
        Me.Label421.Name = "Label421"
        'Label422
        Me.Label422.BackColor = System.Drawing.Color.LightGray
        Me.Label422.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label422, "Label422")
        Me.Label422.ForeColor = System.Drawing.Color.DimGray
        Me.Label422.Name = "Label422"
        'Label423
        Me.Label423.BackColor = System.Drawing.Color.LightGray
        Me.Label423.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label423, "Label423")
        Me.Label423.ForeColor = System.Drawing.Color.DimGray
        Me.Label423.Name = "Label423"
        'Label424
        Me.Label424.BackColor = System.Drawing.Color.LightGray
        Me.Label424.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label424, "Label424")
        Me.Label424.ForeColor = System.Drawing.Color.DimGray
        Me.Label424.Name = "Label424"
        'Label425
        Me.Label425.BackColor = System.Drawing.Color.LightGray
        Me.Label425.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label425, "Label425")
        Me.Label425.ForeColor = System.Drawing.Color.DimGray
        Me.Label425.Name = "Label425"
        'Label426
        Me.Label426.BackColor = System.Drawing.Color.LightGray
        Me.Label426.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label426, "Label426")
        Me.Label426.ForeColor = System.Drawing.Color.DimGray
        Me.Label426.Name = "Label426"
        'Label427
        Me.Label427.BackColor = System.Drawing.Color.LightGray
        Me.Label427.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label427, "Label427")
        Me.Label427.ForeColor = System.Drawing.Color.DimGray
        Me.Label427.Name = "Label427"
        'Label428
        Me.Label428.BackColor = System.Drawing.Color.LightGray
        Me.Label428.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label428, "Label428")
        Me.Label428.ForeColor = System.Drawing.Color.DimGray
        Me.Label428.Name = "Label428"
        'Label429
        Me.Label429.BackColor = System.Drawing.Color.LightGray
        Me.Label429.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label429, "Label429")
        Me.Label429.ForeColor = System.Drawing.Color.DimGray
        Me.Label429.Name = "Label429"
        'Label430
        Me.Label430.BackColor = System.Drawing.Color.LightGray
        Me.Label430.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label430, "Label430")
        Me.Label430.ForeColor = System.Drawing.Color.DimGray
        Me.Label430.Name = "Label430"
        'Label431
        Me.Label431.BackColor = System.Drawing.Color.LightGray
        Me.Label431.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label431, "Label431")
        Me.Label431.ForeColor = System.Drawing.Color.DimGray
        Me.Label431.Name = "Label431"
        'Label432
        Me.Label432.BackColor = System.Drawing.Color.LightGray
        Me.Label432.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label432, "Label432")
        Me.Label432.ForeColor = System.Drawing.Color.DimGray
        Me.Label432.Name = "Label432"
        'Label433
        Me.Label433.BackColor = System.Drawing.Color.LightGray
        Me.Label433.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label433, "Label433")
        Me.Label433.ForeColor = System.Drawing.Color.DimGray
        Me.Label433.Name = "Label433"
        'Label434
        Me.Label434.BackColor = System.Drawing.Color.LightGray
        Me.Label434.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label434, "Label434")
        Me.Label434.ForeColor = System.Drawing.Color.DimGray
        Me.Label434.Name = "Label434"
        'Label435
        Me.Label435.BackColor = System.Drawing.Color.LightGray
        Me.Label435.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label435, "Label435")
        Me.Label435.ForeColor = System.Drawing.Color.DimGray
        Me.Label435.Name = "Label435"
        'Label436
        Me.Label436.BackColor = System.Drawing.Color.LightGray
        Me.Label436.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label436, "Label436")
        Me.Label436.ForeColor = System.Drawing.Color.DimGray
        Me.Label436.Name = "Label436"
        'Label437
        Me.Label437.BackColor = System.Drawing.Color.LightGray
        Me.Label437.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label437, "Label437")
        Me.Label437.ForeColor = System.Drawing.Color.DimGray
        Me.Label437.Name = "Label437"
        'Label438
        Me.Label438.BackColor = System.Drawing.Color.LightGray
        Me.Label438.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label438, "Label438")
        Me.Label438.ForeColor = System.Drawing.Color.DimGray
        Me.Label438.Name = "Label438"
        'Label439
        Me.Label439.BackColor = System.Drawing.Color.LightGray
        Me.Label439.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label439, "Label439")
        Me.Label439.ForeColor = System.Drawing.Color.DimGray
        Me.Label439.Name = "Label439"
        'Label440
        Me.Label440.BackColor = System.Drawing.Color.LightGray
        Me.Label440.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label440, "Label440")
        Me.Label440.ForeColor = System.Drawing.Color.DimGray
        Me.Label440.Name = "Label440"
        'Label441
        Me.Label441.BackColor = System.Drawing.Color.LightGray
        Me.Label441.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label441, "Label441")
        Me.Label441.ForeColor = System.Drawing.Color.DimGray
        Me.Label441.Name = "Label441"
        'Label310
        Me.Label310.BackColor = System.Drawing.Color.LightGray
        Me.Label310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label310, "Label310")
        Me.Label310.ForeColor = System.Drawing.Color.DimGray
        Me.Label310.Name = "Label310"
        'Label311
        Me.Label311.BackColor = System.Drawing.Color.LightGray
        Me.Label311.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label311, "Label311")
        Me.Label311.ForeColor = System.Drawing.Color.DimGray
        Me.Label311.Name = "Label311"
        'Label312
        Me.Label312.BackColor = System.Drawing.Color.LightGray
        Me.Label312.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label312, "Label312")
        Me.Label312.ForeColor = System.Drawing.Color.DimGray
        Me.Label312.Name = "Label312"
        'Label313
        Me.Label313.BackColor = System.Drawing.Color.LightGray
        Me.Label313.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label313, "Label313")
        Me.Label313.ForeColor = System.Drawing.Color.DimGray
        Me.Label313.Name = "Label313"
        'Label314
        Me.Label314.BackColor = System.Drawing.Color.LightGray
        Me.Label314.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label314, "Label314")
        Me.Label314.ForeColor = System.Drawing.Color.DimGray
        Me.Label314.Name = "Label314"
        'Label315
        Me.Label315.BackColor = System.Drawing.Color.LightGray
        Me.Label315.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label315, "Label315")
        Me.Label315.ForeColor = System.Drawing.Color.DimGray
        Me.Label315.Name = "Label315"
        'Label316
        Me.Label316.BackColor = System.Drawing.Color.LightGray
        Me.Label316.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label316, "Label316")
        Me.Label316.ForeColor = System.Drawing.Color.DimGray
        Me.Label316.Name = "Label316"
        'Label317
        Me.Label317.BackColor = System.Drawing.Color.LightGray
        Me.Label317.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label317, "Label317")
        Me.Label317.ForeColor = System.Drawing.Color.DimGray
        Me.Label317.Name = "Label317"
        'Label318
        Me.Label318.BackColor = System.Drawing.Color.LightGray
        Me.Label318.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label318, "Label318")
        Me.Label318.ForeColor = System.Drawing.Color.DimGray
        Me.Label318.Name = "Label318"
        'Label319
        Me.Label319.BackColor = System.Drawing.Color.LightGray
        Me.Label319.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label319, "Label319")
        Me.Label319.ForeColor = System.Drawing.Color.DimGray
        Me.Label319.Name = "Label319"
        'Label320
        Me.Label320.BackColor = System.Drawing.Color.LightGray
        Me.Label320.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label320, "Label320")
        Me.Label320.ForeColor = System.Drawing.Color.DimGray
        Me.Label320.Name = "Label320"
        'Label321
        Me.Label321.BackColor = System.Drawing.Color.LightGray
        Me.Label321.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label321, "Label321")
        Me.Label321.ForeColor = System.Drawing.Color.DimGray
        Me.Label321.Name = "Label321"
        'Label322
        Me.Label322.BackColor = System.Drawing.Color.LightGray
        Me.Label322.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label322, "Label322")
        Me.Label322.ForeColor = System.Drawing.Color.DimGray
        Me.Label322.Name = "Label322"
        'Label323
        Me.Label323.BackColor = System.Drawing.Color.LightGray
        Me.Label323.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label323, "Label323")
        Me.Label323.ForeColor = System.Drawing.Color.DimGray
        Me.Label323.Name = "Label323"
        'Label324
        Me.Label324.BackColor = System.Drawing.Color.LightGray
        Me.Label324.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label324, "Label324")
        Me.Label324.ForeColor = System.Drawing.Color.DimGray
        Me.Label324.Name = "Label324"
        'Label325
        Me.Label325.BackColor = System.Drawing.Color.LightGray
        Me.Label325.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label325, "Label325")
        Me.Label325.ForeColor = System.Drawing.Color.DimGray
        Me.Label325.Name = "Label325"
        'Label326
        Me.Label326.BackColor = System.Drawing.Color.LightGray
        Me.Label326.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label326, "Label326")
        Me.Label326.ForeColor = System.Drawing.Color.DimGray
        Me.Label326.Name = "Label326"
        'Label327
        Me.Label327.BackColor = System.Drawing.Color.LightGray
        Me.Label327.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label327, "Label327")
        Me.Label327.ForeColor = System.Drawing.Color.DimGray
        Me.Label327.Name = "Label327"
        'Label328
        Me.Label328.BackColor = System.Drawing.Color.LightGray
        Me.Label328.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label328, "Label328")
        Me.Label328.ForeColor = System.Drawing.Color.DimGray
        Me.Label328.Name = "Label328"
        'Label329
        Me.Label329.BackColor = System.Drawing.Color.LightGray
        Me.Label329.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label329, "Label329")
        Me.Label329.ForeColor = System.Drawing.Color.DimGray
        Me.Label329.Name = "Label329"
        'Label330
        Me.Label330.BackColor = System.Drawing.Color.LightGray
        Me.Label330.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label330, "Label330")
        Me.Label330.ForeColor = System.Drawing.Color.DimGray
        Me.Label330.Name = "Label330"
        'Label331
        Me.Label331.BackColor = System.Drawing.Color.LightGray
        Me.Label331.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label331, "Label331")
        Me.Label331.ForeColor = System.Drawing.Color.DimGray
        Me.Label331.Name = "Label331"
        'Label332
        Me.Label332.BackColor = System.Drawing.Color.LightGray
        Me.Label332.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label332, "Label332")
        Me.Label332.ForeColor = System.Drawing.Color.DimGray
        Me.Label332.Name = "Label332"
        'Label333
        Me.Label333.BackColor = System.Drawing.Color.LightGray
        Me.Label333.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label333, "Label333")
        Me.Label333.ForeColor = System.Drawing.Color.DimGray
        Me.Label333.Name = "Label333"
        'Label334
        Me.Label334.BackColor = System.Drawing.Color.LightGray
        Me.Label334.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label334, "Label334")
        Me.Label334.ForeColor = System.Drawing.Color.DimGray
        Me.Label334.Name = "Label334"
        'Label335
        Me.Label335.BackColor = System.Drawing.Color.LightGray
        Me.Label335.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label335, "Label335")
        Me.Label335.ForeColor = System.Drawing.Color.DimGray
        Me.Label335.Name = "Label335"
        'Label336
        Me.Label336.BackColor = System.Drawing.Color.LightGray
        Me.Label336.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label336, "Label336")
        Me.Label336.ForeColor = System.Drawing.Color.DimGray
        Me.Label336.Name = "Label336"
        'Label337
        Me.Label337.BackColor = System.Drawing.Color.LightGray
        Me.Label337.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label337, "Label337")
        Me.Label337.ForeColor = System.Drawing.Color.DimGray
        Me.Label337.Name = "Label337"
        'Label338
        Me.Label338.BackColor = System.Drawing.Color.LightGray
        Me.Label338.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label338, "Label338")
        Me.Label338.ForeColor = System.Drawing.Color.DimGray
        Me.Label338.Name = "Label338"
        'Label339
        Me.Label339.BackColor = System.Drawing.Color.LightGray
        Me.Label339.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label339, "Label339")
        Me.Label339.ForeColor = System.Drawing.Color.DimGray
        Me.Label339.Name = "Label339"
        'Label340
        Me.Label340.BackColor = System.Drawing.Color.LightGray
        Me.Label340.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label340, "Label340")
        Me.Label340.ForeColor = System.Drawing.Color.DimGray
        Me.Label340.Name = "Label340"
        'Label341
        Me.Label341.BackColor = System.Drawing.Color.LightGray
        Me.Label341.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label341, "Label341")
        Me.Label341.ForeColor = System.Drawing.Color.DimGray
        Me.Label341.Name = "Label341"
        'Label342
        Me.Label342.BackColor = System.Drawing.Color.LightGray
        Me.Label342.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label342, "Label342")
        Me.Label342.ForeColor = System.Drawing.Color.DimGray
        Me.Label342.Name = "Label342"
        'Label343
        Me.Label343.BackColor = System.Drawing.Color.LightGray
        Me.Label343.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label343, "Label343")
        Me.Label343.ForeColor = System.Drawing.Color.DimGray
        Me.Label343.Name = "Label343"
        'Label344
        Me.Label344.BackColor = System.Drawing.Color.LightGray
        Me.Label344.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label344, "Label344")
        Me.Label344.ForeColor = System.Drawing.Color.DimGray
        Me.Label344.Name = "Label344"
        'Label345
        Me.Label345.BackColor = System.Drawing.Color.LightGray
        Me.Label345.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label345, "Label345")
        Me.Label345.ForeColor = System.Drawing.Color.DimGray
        Me.Label345.Name = "Label345"
        'Label346
        Me.Label346.BackColor = System.Drawing.Color.LightGray
        Me.Label346.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label346, "Label346")
        Me.Label346.ForeColor = System.Drawing.Color.DimGray
        Me.Label346.Name = "Label346"
        'Label347
        Me.Label347.BackColor = System.Drawing.Color.LightGray
        Me.Label347.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label347, "Label347")
        Me.Label347.ForeColor = System.Drawing.Color.DimGray
        Me.Label347.Name = "Label347"
        'Label348
        Me.Label348.BackColor = System.Drawing.Color.LightGray
        Me.Label348.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label348, "Label348")
        Me.Label348.ForeColor = System.Drawing.Color.DimGray
        Me.Label348.Name = "Label348"
        'Label349
        Me.Label349.BackColor = System.Drawing.Color.LightGray
        Me.Label349.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label349, "Label349")
        Me.Label349.ForeColor = System.Drawing.Color.DimGray
        Me.Label349.Name = "Label349"
        'Label350
        Me.Label350.BackColor = System.Drawing.Color.LightGray
        Me.Label350.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label350, "Label350")
        Me.Label350.ForeColor = System.Drawing.Color.DimGray
        Me.Label350.Name = "Label350"
        'Label351
        Me.Label351.BackColor = System.Drawing.Color.LightGray
        Me.Label351.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label351, "Label351")
        Me.Label351.ForeColor = System.Drawing.Color.DimGray
        Me.Label351.Name = "Label351"
        'Label352
        Me.Label352.BackColor = System.Drawing.Color.LightGray
        Me.Label352.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label352, "Label352")
        Me.Label352.ForeColor = System.Drawing.Color.DimGray
        Me.Label352.Name = "Label352"
        'Label353
        Me.Label353.BackColor = System.Drawing.Color.LightGray
        Me.Label353.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label353, "Label353")
        Me.Label353.ForeColor = System.Drawing.Color.DimGray
        Me.Label353.Name = "Label353"
        'Label354
        Me.Label354.BackColor = System.Drawing.Color.LightGray
        Me.Label354.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label354, "Label354")
        Me.Label354.ForeColor = System.Drawing.Color.DimGray
        Me.Label354.Name = "Label354"
        'Label355
        Me.Label355.BackColor = System.Drawing.Color.LightGray
        Me.Label355.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label355, "Label355")
        Me.Label355.ForeColor = System.Drawing.Color.DimGray
        Me.Label355.Name = "Label355"
        'Label356
        Me.Label356.BackColor = System.Drawing.Color.LightGray
        Me.Label356.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label356, "Label356")
        Me.Label356.ForeColor = System.Drawing.Color.DimGray
        Me.Label356.Name = "Label356"
        'Label357
        Me.Label357.BackColor = System.Drawing.Color.LightGray
        Me.Label357.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label357, "Label357")
        Me.Label357.ForeColor = System.Drawing.Color.DimGray
        Me.Label357.Name = "Label357"
    End Sub

End Class
