Partial Class FrmApplicationFormNew
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmApplicationFormNew))
        '
        'lblConstructionAreaSideA2
        '
        Me.lblConstructionAreaSideA2.Location = New System.Drawing.Point(294, 94)
        Me.lblConstructionAreaSideA2.Name = "lblConstructionAreaSideA2"
        Me.lblConstructionAreaSideA2.Size = New System.Drawing.Size(30, 13)
        Me.lblConstructionAreaSideA2.TabIndex = 102
        Me.lblConstructionAreaSideA2.Text = "00"
        '
        'lblConstructionAreaSideB1
        '
        Me.lblConstructionAreaSideB1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSideB1.Location = New System.Drawing.Point(331, 76)
        Me.lblConstructionAreaSideB1.Name = "lblConstructionAreaSideB1"
        Me.lblConstructionAreaSideB1.Size = New System.Drawing.Size(31, 13)
        Me.lblConstructionAreaSideB1.TabIndex = 101
        Me.lblConstructionAreaSideB1.Text = "00"
        '
        'lblConstructionAreaSideA1
        '
        Me.lblConstructionAreaSideA1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSideA1.Location = New System.Drawing.Point(294, 75)
        Me.lblConstructionAreaSideA1.Name = "lblConstructionAreaSideA1"
        Me.lblConstructionAreaSideA1.Size = New System.Drawing.Size(30, 13)
        Me.lblConstructionAreaSideA1.TabIndex = 100
        Me.lblConstructionAreaSideA1.Text = "00"
        '
        'lblTotalPlotAreaSideb3
        '
        Me.lblTotalPlotAreaSideb3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPlotAreaSideb3.Location = New System.Drawing.Point(257, 114)
        Me.lblTotalPlotAreaSideb3.Name = "lblTotalPlotAreaSideb3"
        Me.lblTotalPlotAreaSideb3.Size = New System.Drawing.Size(31, 13)
        Me.lblTotalPlotAreaSideb3.TabIndex = 99
        Me.lblTotalPlotAreaSideb3.Text = "00"
        '
        'lblTotalPlotAreaSideA3
        '
        Me.lblTotalPlotAreaSideA3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPlotAreaSideA3.Location = New System.Drawing.Point(220, 113)
        Me.lblTotalPlotAreaSideA3.Name = "lblTotalPlotAreaSideA3"
        Me.lblTotalPlotAreaSideA3.Size = New System.Drawing.Size(30, 13)
        Me.lblTotalPlotAreaSideA3.TabIndex = 98
        Me.lblTotalPlotAreaSideA3.Text = "00"
        '
        'lblTotalPlotAreaSideb2
        '
        Me.lblTotalPlotAreaSideb2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPlotAreaSideb2.Location = New System.Drawing.Point(257, 95)
        Me.lblTotalPlotAreaSideb2.Name = "lblTotalPlotAreaSideb2"
        Me.lblTotalPlotAreaSideb2.Size = New System.Drawing.Size(31, 13)
        Me.lblTotalPlotAreaSideb2.TabIndex = 97
        Me.lblTotalPlotAreaSideb2.Text = "00"
        '
        'lblTotalPlotAreaSideA2
        '
        Me.lblTotalPlotAreaSideA2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPlotAreaSideA2.Location = New System.Drawing.Point(220, 94)
        Me.lblTotalPlotAreaSideA2.Name = "lblTotalPlotAreaSideA2"
        Me.lblTotalPlotAreaSideA2.Size = New System.Drawing.Size(30, 13)
        Me.lblTotalPlotAreaSideA2.TabIndex = 96
        Me.lblTotalPlotAreaSideA2.Text = "00"
        '
        'lblTotalPlotAreaSideb1
        '
        Me.lblTotalPlotAreaSideb1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPlotAreaSideb1.Location = New System.Drawing.Point(257, 76)
        Me.lblTotalPlotAreaSideb1.Name = "lblTotalPlotAreaSideb1"
        Me.lblTotalPlotAreaSideb1.Size = New System.Drawing.Size(31, 13)
        Me.lblTotalPlotAreaSideb1.TabIndex = 95
        Me.lblTotalPlotAreaSideb1.Text = "00"
        '
        'lblTotalPlotAreaSideA1
        '
        Me.lblTotalPlotAreaSideA1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPlotAreaSideA1.Location = New System.Drawing.Point(220, 75)
        Me.lblTotalPlotAreaSideA1.Name = "lblTotalPlotAreaSideA1"
        Me.lblTotalPlotAreaSideA1.Size = New System.Drawing.Size(30, 13)
        Me.lblTotalPlotAreaSideA1.TabIndex = 94
        Me.lblTotalPlotAreaSideA1.Text = "00"
        '
        'Panel59
        '
        Me.Panel59.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel59.BackColor = System.Drawing.Color.DimGray
        Me.Panel59.Location = New System.Drawing.Point(18, 74)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(1, 60128)
        Me.Panel59.TabIndex = 41
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(894, 56)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(26, 13)
        Me.Label113.TabIndex = 92
        Me.Label113.Text = "#-iS-"
        '
        'Panel78
        '
        Me.Panel78.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel78.BackColor = System.Drawing.Color.DimGray
        Me.Panel78.Location = New System.Drawing.Point(930, -9)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(1, 60128)
        Me.Panel78.TabIndex = 91
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(887, 3)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(40, 52)
        Me.Label114.TabIndex = 90
        Me.Label114.Text = "vihy QsjQkj uarjps dj"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(848, 58)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(26, 13)
        Me.Label112.TabIndex = 89
        Me.Label112.Text = "#-iS-"
        '
        'Panel77
        '
        Me.Panel77.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel77.BackColor = System.Drawing.Color.DimGray
        Me.Panel77.Location = New System.Drawing.Point(884, -7)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(1, 60128)
        Me.Panel77.TabIndex = 88
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(841, 5)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(40, 48)
        Me.Label111.TabIndex = 87
        Me.Label111.Text = ",dq.k dj jDde"
        '
        'Panel76
        '
        Me.Panel76.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel76.BackColor = System.Drawing.Color.DimGray
        Me.Panel76.Location = New System.Drawing.Point(838, 0)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(1, 60128)
        Me.Panel76.TabIndex = 86
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(783, 59)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(52, 13)
        Me.Label110.TabIndex = 85
        Me.Label110.Text = "fo-ik.khdj"
        '
        'Panel75
        '
        Me.Panel75.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel75.BackColor = System.Drawing.Color.DimGray
        Me.Panel75.Location = New System.Drawing.Point(780, 54)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(1, 60128)
        Me.Panel75.TabIndex = 84
        '
        'Panel70
        '
        Me.Panel70.BackColor = System.Drawing.Color.DimGray
        Me.Panel70.Location = New System.Drawing.Point(-1, 55)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New System.Drawing.Size(988, 1)
        Me.Panel70.TabIndex = 32
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(725, 58)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(53, 13)
        Me.Label108.TabIndex = 82
        Me.Label108.Text = "lk-ik.khdj"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(670, 58)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(49, 13)
        Me.Label107.TabIndex = 80
        Me.Label107.Text = "vkjksX;dj"
        '
        'Panel50
        '
        Me.Panel50.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel50.BackColor = System.Drawing.Color.DimGray
        Me.Panel50.Location = New System.Drawing.Point(723, 55)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(1, 60128)
        Me.Panel50.TabIndex = 79
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(629, 59)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(37, 13)
        Me.Label106.TabIndex = 78
        Me.Label106.Text = "fotdj"
        '
        'Panel74
        '
        Me.Panel74.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel74.BackColor = System.Drawing.Color.DimGray
        Me.Panel74.Location = New System.Drawing.Point(668, 55)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(1, 60128)
        Me.Panel74.TabIndex = 77
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(588, 59)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(36, 13)
        Me.Label71.TabIndex = 76
        Me.Label71.Text = "Hkqehdj"
        '
        'Panel48
        '
        Me.Panel48.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel48.BackColor = System.Drawing.Color.DimGray
        Me.Panel48.Location = New System.Drawing.Point(627, 54)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(1, 60128)
        Me.Panel48.TabIndex = 75
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(549, 57)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(33, 13)
        Me.Label72.TabIndex = 74
        Me.Label72.Text = "x`gdj"
        '
        'Panel49
        '
        Me.Panel49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel49.BackColor = System.Drawing.Color.DimGray
        Me.Panel49.Location = New System.Drawing.Point(586, 55)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(1, 60128)
        Me.Panel49.TabIndex = 73
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(549, 27)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(141, 13)
        Me.Label73.TabIndex = 71
        Me.Label73.Text = "vkdkj.kh dsysY;k djkph jDde"
        '
        'lblConstructionType3
        '
        Me.lblConstructionType3.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionType3.Location = New System.Drawing.Point(88, 114)
        Me.lblConstructionType3.Name = "lblConstructionType3"
        Me.lblConstructionType3.Size = New System.Drawing.Size(129, 13)
        Me.lblConstructionType3.TabIndex = 70
        Me.lblConstructionType3.Text = "--"
        '
        'lblConstructionType2
        '
        Me.lblConstructionType2.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionType2.Location = New System.Drawing.Point(86, 95)
        Me.lblConstructionType2.Name = "lblConstructionType2"
        Me.lblConstructionType2.Size = New System.Drawing.Size(129, 13)
        Me.lblConstructionType2.TabIndex = 69
        Me.lblConstructionType2.Text = "--"
        '
        'lblConstructionType1
        '
        Me.lblConstructionType1.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionType1.Location = New System.Drawing.Point(86, 77)
        Me.lblConstructionType1.Name = "lblConstructionType1"
        Me.lblConstructionType1.Size = New System.Drawing.Size(129, 13)
        Me.lblConstructionType1.TabIndex = 68
        Me.lblConstructionType1.Text = "--"
        '
        'Panel51
        '
        Me.Panel51.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel51.BackColor = System.Drawing.Color.DimGray
        Me.Panel51.Location = New System.Drawing.Point(545, 0)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(1, 60128)
        Me.Panel51.TabIndex = 67
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(497, 57)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(26, 13)
        Me.Label77.TabIndex = 66
        Me.Label77.Text = "#-iS-"
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(486, 3)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(59, 55)
        Me.Label78.TabIndex = 65
        Me.Label78.Text = "[kkyh tkxsps {k- pkS- QqV ykoysys nj "
        '
        'Panel52
        '
        Me.Panel52.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel52.BackColor = System.Drawing.Color.DimGray
        Me.Panel52.Location = New System.Drawing.Point(484, 0)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(1, 60128)
        Me.Panel52.TabIndex = 64
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(423, 6)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(65, 47)
        Me.Label79.TabIndex = 63
        Me.Label79.Text = "[kkyh tkxsps {ks=QG pkS- QqVkr"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(376, 58)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(26, 13)
        Me.Label80.TabIndex = 62
        Me.Label80.Text = "#-iS-"
        '
        'Panel53
        '
        Me.Panel53.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel53.BackColor = System.Drawing.Color.DimGray
        Me.Panel53.Location = New System.Drawing.Point(422, 0)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(1, 60128)
        Me.Panel53.TabIndex = 61
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(365, 3)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(59, 52)
        Me.Label81.TabIndex = 60
        Me.Label81.Text = "cka/kdkekps {ks=QG pkS- QqV ykoysys nj"
        '
        'Panel54
        '
        Me.Panel54.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel54.BackColor = System.Drawing.Color.DimGray
        Me.Panel54.Location = New System.Drawing.Point(363, 0)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(1, 60128)
        Me.Panel54.TabIndex = 59
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(331, 57)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(31, 13)
        Me.Label82.TabIndex = 58
        Me.Label82.Text = "m- n-"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(294, 57)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(30, 13)
        Me.Label83.TabIndex = 57
        Me.Label83.Text = "iq- i-"
        '
        'Panel55
        '
        Me.Panel55.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel55.BackColor = System.Drawing.Color.DimGray
        Me.Panel55.Location = New System.Drawing.Point(326, 55)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(1, 60128)
        Me.Panel55.TabIndex = 56
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(298, 7)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(68, 45)
        Me.Label84.TabIndex = 55
        Me.Label84.Text = "cka/kdkekps {ks=QG pkS- QqVkr"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(258, 57)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(31, 13)
        Me.Label85.TabIndex = 54
        Me.Label85.Text = "m- n-"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(221, 57)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(30, 13)
        Me.Label86.TabIndex = 53
        Me.Label86.Text = "iq- i-"
        '
        'Panel56
        '
        Me.Panel56.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel56.BackColor = System.Drawing.Color.DimGray
        Me.Panel56.Location = New System.Drawing.Point(292, 0)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(1, 60128)
        Me.Panel56.TabIndex = 52
        '
        'Panel57
        '
        Me.Panel57.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel57.BackColor = System.Drawing.Color.DimGray
        Me.Panel57.Location = New System.Drawing.Point(253, 55)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(1, 60128)
        Me.Panel57.TabIndex = 51
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(225, 7)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(68, 45)
        Me.Label87.TabIndex = 50
        Me.Label87.Text = ",dq.k tkxsps {ks=QG pkS- QqVkr"
        '
        'Panel58
        '
        Me.Panel58.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel58.BackColor = System.Drawing.Color.DimGray
        Me.Panel58.Location = New System.Drawing.Point(217, 2)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(1, 60128)
        Me.Panel58.TabIndex = 47
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(92, 7)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(72, 13)
        Me.Label88.TabIndex = 46
        Me.Label88.Text = "ekyeRrsps o.kZu"
        '
        'lblPlotSide4
        '
        Me.lblPlotSide4.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlotSide4.Location = New System.Drawing.Point(21, 131)
        Me.lblPlotSide4.Name = "lblPlotSide4"
        Me.lblPlotSide4.Size = New System.Drawing.Size(61, 13)
        Me.lblPlotSide4.TabIndex = 45
        Me.lblPlotSide4.Text = "---"
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(21, 131)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(61, 13)
        Me.Label90.TabIndex = 45
        Me.Label90.Text = "---"
        '
        'lblPlotSide3
        '
        Me.lblPlotSide3.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlotSide3.Location = New System.Drawing.Point(21, 114)
        Me.lblPlotSide3.Name = "lblPlotSide3"
        Me.lblPlotSide3.Size = New System.Drawing.Size(61, 13)
        Me.lblPlotSide3.TabIndex = 44
        Me.lblPlotSide3.Text = "---"
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(21, 114)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(61, 13)
        Me.Label92.TabIndex = 44
        Me.Label92.Text = "---"
        '
        'lblPlotSide2
        '
        Me.lblPlotSide2.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlotSide2.Location = New System.Drawing.Point(21, 95)
        Me.lblPlotSide2.Name = "lblPlotSide2"
        Me.lblPlotSide2.Size = New System.Drawing.Size(61, 13)
        Me.lblPlotSide2.TabIndex = 43
        Me.lblPlotSide2.Text = "---"
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(21, 95)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(61, 13)
        Me.Label94.TabIndex = 43
        Me.Label94.Text = "---"
        '
        'lblPlotSide1
        '
        Me.lblPlotSide1.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlotSide1.Location = New System.Drawing.Point(21, 75)
        Me.lblPlotSide1.Name = "lblPlotSide1"
        Me.lblPlotSide1.Size = New System.Drawing.Size(62, 13)
        Me.lblPlotSide1.TabIndex = 42
        Me.lblPlotSide1.Text = "---"
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(21, 75)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(62, 13)
        Me.Label96.TabIndex = 42
        Me.Label96.Text = "---"
        '
        'Panel60
        '
        Me.Panel60.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel60.BackColor = System.Drawing.Color.DimGray
        Me.Panel60.Location = New System.Drawing.Point(18, 74)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(1, 60128)
        Me.Panel60.TabIndex = 41
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.Color.DimGray
        Me.Panel61.Location = New System.Drawing.Point(-1, 144)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(994, 1)
        Me.Panel61.TabIndex = 40
        '
        'Panel62
        '
        Me.Panel62.BackColor = System.Drawing.Color.DimGray
        Me.Panel62.Location = New System.Drawing.Point(-1, 144)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(980, 1)
        Me.Panel62.TabIndex = 40
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(3, 131)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(16, 13)
        Me.Label97.TabIndex = 38
        Me.Label97.Text = "n-"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(3, 131)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(21, 16)
        Me.Label98.TabIndex = 38
        Me.Label98.Text = "n-"
        '
        'Panel63
        '
        Me.Panel63.BackColor = System.Drawing.Color.DimGray
        Me.Panel63.Location = New System.Drawing.Point(-1, 127)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(994, 1)
        Me.Panel63.TabIndex = 37
        '
        'Panel64
        '
        Me.Panel64.BackColor = System.Drawing.Color.DimGray
        Me.Panel64.Location = New System.Drawing.Point(-1, 127)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(980, 1)
        Me.Panel64.TabIndex = 37
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(2, 115)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(17, 13)
        Me.Label99.TabIndex = 36
        Me.Label99.Text = "m-"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(2, 115)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(25, 16)
        Me.Label100.TabIndex = 36
        Me.Label100.Text = "m-"
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.Color.DimGray
        Me.Panel65.Location = New System.Drawing.Point(-1, 111)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(989, 1)
        Me.Panel65.TabIndex = 35
        '
        'Panel66
        '
        Me.Panel66.BackColor = System.Drawing.Color.DimGray
        Me.Panel66.Location = New System.Drawing.Point(-1, 111)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(980, 1)
        Me.Panel66.TabIndex = 35
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(3, 95)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(16, 13)
        Me.Label101.TabIndex = 34
        Me.Label101.Text = "i-"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(3, 95)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(17, 16)
        Me.Label102.TabIndex = 34
        Me.Label102.Text = "i-"
        '
        'Panel67
        '
        Me.Panel67.BackColor = System.Drawing.Color.DimGray
        Me.Panel67.Location = New System.Drawing.Point(-1, 91)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(991, 1)
        Me.Panel67.TabIndex = 33
        '
        'Panel68
        '
        Me.Panel68.BackColor = System.Drawing.Color.DimGray
        Me.Panel68.Location = New System.Drawing.Point(-1, 91)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(980, 1)
        Me.Panel68.TabIndex = 33
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.Color.DimGray
        Me.Panel69.Location = New System.Drawing.Point(-1, 73)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(989, 1)
        Me.Panel69.TabIndex = 32
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(3, 77)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(16, 13)
        Me.Label103.TabIndex = 31
        Me.Label103.Text = "iq-"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(3, 77)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(26, 16)
        Me.Label104.TabIndex = 31
        Me.Label104.Text = "iq-"
        '
        'Panel71
        '
        Me.Panel71.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel71.BackColor = System.Drawing.Color.DimGray
        Me.Panel71.Location = New System.Drawing.Point(85, 2)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(1, 60128)
        Me.Panel71.TabIndex = 30
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(5, 7)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(72, 13)
        Me.Label105.TabIndex = 29
        Me.Label105.Text = "tkxsps prq%flek"
        '
        'Panel73
        '
        Me.Panel73.BackColor = System.Drawing.Color.DimGray
        Me.Panel73.Location = New System.Drawing.Point(-1, 2)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Size = New System.Drawing.Size(991, 1)
        Me.Panel73.TabIndex = 28
        '
        'lstCode
        '
        Me.lstCode.Font = New System.Drawing.Font("Kruti Dev 016", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstCode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lstCode.FormattingEnabled = True
        Me.lstCode.ItemHeight = 16
        Me.lstCode.Location = New System.Drawing.Point(1118, 150)
        Me.lstCode.Name = "lstCode"
        Me.lstCode.Size = New System.Drawing.Size(34, 468)
        Me.lstCode.TabIndex = 123
        Me.lstCode.Visible = False
        '
        'cmbDistrict1
        '
        Me.cmbDistrict1.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDistrict1.FormattingEnabled = True
        Me.cmbDistrict1.Location = New System.Drawing.Point(1209, 76)
        Me.cmbDistrict1.Name = "cmbDistrict1"
        Me.cmbDistrict1.Size = New System.Drawing.Size(93, 25)
        Me.cmbDistrict1.TabIndex = 0
        Me.cmbDistrict1.Visible = False
        '
        'cmbTaluka1
        '
        Me.cmbTaluka1.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTaluka1.FormattingEnabled = True
        Me.cmbTaluka1.Location = New System.Drawing.Point(1209, 105)
        Me.cmbTaluka1.Name = "cmbTaluka1"
        Me.cmbTaluka1.Size = New System.Drawing.Size(93, 25)
        Me.cmbTaluka1.TabIndex = 1
        Me.cmbTaluka1.Visible = False
        '
        'cmbGram1
        '
        Me.cmbGram1.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGram1.FormattingEnabled = True
        Me.cmbGram1.Location = New System.Drawing.Point(1209, 135)
        Me.cmbGram1.Name = "cmbGram1"
        Me.cmbGram1.Size = New System.Drawing.Size(93, 25)
        Me.cmbGram1.TabIndex = 2
        Me.cmbGram1.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(1116, 139)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(82, 20)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "xzkeiapk;r %"
        Me.Label23.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(1143, 108)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(59, 20)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "rkyqdk %"
        Me.Label24.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(1148, 79)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(54, 20)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "ftYgk %"
        Me.Label25.Visible = False
        '
        'LstYear
        '
        Me.LstYear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstYear.FormattingEnabled = True
        Me.LstYear.ItemHeight = 15
        Me.LstYear.Location = New System.Drawing.Point(1118, 589)
        Me.LstYear.Name = "LstYear"
        Me.LstYear.Size = New System.Drawing.Size(34, 4)
        Me.LstYear.TabIndex = 96
        Me.LstYear.Visible = False
        '
        'lstKaracheDar
        '
        Me.lstKaracheDar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstKaracheDar.FormattingEnabled = True
        Me.lstKaracheDar.ItemHeight = 15
        Me.lstKaracheDar.Location = New System.Drawing.Point(1154, 590)
        Me.lstKaracheDar.Name = "lstKaracheDar"
        Me.lstKaracheDar.Size = New System.Drawing.Size(34, 34)
        Me.lstKaracheDar.TabIndex = 95
        Me.lstKaracheDar.Visible = False
        '
        'lstBhandwaliMulya
        '
        Me.lstBhandwaliMulya.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBhandwaliMulya.FormattingEnabled = True
        Me.lstBhandwaliMulya.ItemHeight = 15
        Me.lstBhandwaliMulya.Location = New System.Drawing.Point(1190, 593)
        Me.lstBhandwaliMulya.Name = "lstBhandwaliMulya"
        Me.lstBhandwaliMulya.Size = New System.Drawing.Size(34, 4)
        Me.lstBhandwaliMulya.TabIndex = 94
        Me.lstBhandwaliMulya.Visible = False
        '
        'lstFillGhasaraRate
        '
        Me.lstFillGhasaraRate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstFillGhasaraRate.FormattingEnabled = True
        Me.lstFillGhasaraRate.ItemHeight = 15
        Me.lstFillGhasaraRate.Location = New System.Drawing.Point(1230, 593)
        Me.lstFillGhasaraRate.Name = "lstFillGhasaraRate"
        Me.lstFillGhasaraRate.Size = New System.Drawing.Size(34, 4)
        Me.lstFillGhasaraRate.TabIndex = 93
        Me.lstFillGhasaraRate.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Timer2
        '
        Me.Timer2.Interval = 6000
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(1126, 396)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'lstConstTotalYear
        '
        Me.lstConstTotalYear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstConstTotalYear.FormattingEnabled = True
        Me.lstConstTotalYear.ItemHeight = 15
        Me.lstConstTotalYear.Location = New System.Drawing.Point(1142, 170)
        Me.lstConstTotalYear.Name = "lstConstTotalYear"
        Me.lstConstTotalYear.Size = New System.Drawing.Size(38, 4)
        Me.lstConstTotalYear.TabIndex = 106
        Me.lstConstTotalYear.Visible = False
        '
        'lstkarachedar1
        '
        Me.lstkarachedar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lstkarachedar1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstkarachedar1.FormattingEnabled = True
        Me.lstkarachedar1.ItemHeight = 15
        Me.lstkarachedar1.Location = New System.Drawing.Point(1182, 171)
        Me.lstkarachedar1.Name = "lstkarachedar1"
        Me.lstkarachedar1.Size = New System.Drawing.Size(38, 4)
        Me.lstkarachedar1.TabIndex = 107
        Me.lstkarachedar1.Visible = False
        '
        'lstRAte
        '
        Me.lstRAte.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRAte.FormattingEnabled = True
        Me.lstRAte.ItemHeight = 15
        Me.lstRAte.Location = New System.Drawing.Point(1270, 588)
        Me.lstRAte.Name = "lstRAte"
        Me.lstRAte.Size = New System.Drawing.Size(55, 49)
        Me.lstRAte.TabIndex = 108
        Me.lstRAte.Visible = False
        '
        'lstGhasaraRate
        '
        Me.lstGhasaraRate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstGhasaraRate.FormattingEnabled = True
        Me.lstGhasaraRate.ItemHeight = 15
        Me.lstGhasaraRate.Location = New System.Drawing.Point(1182, 173)
        Me.lstGhasaraRate.Name = "lstGhasaraRate"
        Me.lstGhasaraRate.Size = New System.Drawing.Size(34, 4)
        Me.lstGhasaraRate.TabIndex = 109
        Me.lstGhasaraRate.Visible = False
        '
        'lstMajlaType
        '
        Me.lstMajlaType.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstMajlaType.FormattingEnabled = True
        Me.lstMajlaType.ItemHeight = 15
        Me.lstMajlaType.Location = New System.Drawing.Point(1219, 173)
        Me.lstMajlaType.Name = "lstMajlaType"
        Me.lstMajlaType.Size = New System.Drawing.Size(34, 4)
        Me.lstMajlaType.TabIndex = 110
        Me.lstMajlaType.Visible = False
        '
        'lstConstID
        '
        Me.lstConstID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstConstID.FormattingEnabled = True
        Me.lstConstID.ItemHeight = 15
        Me.lstConstID.Location = New System.Drawing.Point(1255, 173)
        Me.lstConstID.Name = "lstConstID"
        Me.lstConstID.Size = New System.Drawing.Size(34, 4)
        Me.lstConstID.TabIndex = 111
        Me.lstConstID.Visible = False
        '
        'lsttmpConstType
        '
        Me.lsttmpConstType.Font = New System.Drawing.Font("Kruti Dev 016", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lsttmpConstType.FormattingEnabled = True
        Me.lsttmpConstType.Location = New System.Drawing.Point(1181, 505)
        Me.lsttmpConstType.Name = "lsttmpConstType"
        Me.lsttmpConstType.Size = New System.Drawing.Size(144, 82)
        Me.lsttmpConstType.TabIndex = 112
        Me.lsttmpConstType.Visible = False
        '
        'tmpConstTypeMixed
        '
        Me.tmpConstTypeMixed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tmpConstTypeMixed.FormattingEnabled = True
        Me.tmpConstTypeMixed.ItemHeight = 15
        Me.tmpConstTypeMixed.Location = New System.Drawing.Point(1171, 223)
        Me.tmpConstTypeMixed.Name = "tmpConstTypeMixed"
        Me.tmpConstTypeMixed.Size = New System.Drawing.Size(66, 19)
        Me.tmpConstTypeMixed.TabIndex = 113
        Me.tmpConstTypeMixed.Visible = False
        '
        'lstMajlaIndex
        '
        Me.lstMajlaIndex.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstMajlaIndex.FormattingEnabled = True
        Me.lstMajlaIndex.ItemHeight = 15
        Me.lstMajlaIndex.Location = New System.Drawing.Point(1238, 223)
        Me.lstMajlaIndex.Name = "lstMajlaIndex"
        Me.lstMajlaIndex.Size = New System.Drawing.Size(24, 19)
        Me.lstMajlaIndex.TabIndex = 114
        Me.lstMajlaIndex.Visible = False
        '
        'lstBhMulya
        '
        Me.lstBhMulya.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBhMulya.FormattingEnabled = True
        Me.lstBhMulya.ItemHeight = 15
        Me.lstBhMulya.Location = New System.Drawing.Point(1263, 223)
        Me.lstBhMulya.Name = "lstBhMulya"
        Me.lstBhMulya.Size = New System.Drawing.Size(68, 19)
        Me.lstBhMulya.TabIndex = 115
        Me.lstBhMulya.Visible = False
        '
        'lstBhMulyaAfterGhasara
        '
        Me.lstBhMulyaAfterGhasara.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBhMulyaAfterGhasara.FormattingEnabled = True
        Me.lstBhMulyaAfterGhasara.ItemHeight = 15
        Me.lstBhMulyaAfterGhasara.Location = New System.Drawing.Point(1175, 292)
        Me.lstBhMulyaAfterGhasara.Name = "lstBhMulyaAfterGhasara"
        Me.lstBhMulyaAfterGhasara.Size = New System.Drawing.Size(60, 19)
        Me.lstBhMulyaAfterGhasara.TabIndex = 116
        Me.lstBhMulyaAfterGhasara.Visible = False
        '
        'lstTmpBharank
        '
        Me.lstTmpBharank.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstTmpBharank.FormattingEnabled = True
        Me.lstTmpBharank.ItemHeight = 15
        Me.lstTmpBharank.Location = New System.Drawing.Point(1241, 292)
        Me.lstTmpBharank.Name = "lstTmpBharank"
        Me.lstTmpBharank.Size = New System.Drawing.Size(35, 19)
        Me.lstTmpBharank.TabIndex = 121
        Me.lstTmpBharank.Visible = False
        '
        'btnAutoUpdate
        '
        Me.btnAutoUpdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAutoUpdate.Location = New System.Drawing.Point(1184, 319)
        Me.btnAutoUpdate.Name = "btnAutoUpdate"
        Me.btnAutoUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnAutoUpdate.TabIndex = 122
        Me.btnAutoUpdate.Text = "&DELETE"
        Me.btnAutoUpdate.UseVisualStyleBackColor = False
        Me.btnAutoUpdate.Visible = False
        '
        'lblCode
        '
        Me.lblCode.AutoSize = True
        Me.lblCode.Location = New System.Drawing.Point(782, 85)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(51, 13)
        Me.lblCode.TabIndex = 124
        Me.lblCode.Text = "Label135"
        Me.lblCode.Visible = False
        '
        'lstTmpMalmattaVarnanTIP
        '
        Me.lstTmpMalmattaVarnanTIP.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstTmpMalmattaVarnanTIP.FormattingEnabled = True
        Me.lstTmpMalmattaVarnanTIP.ItemHeight = 15
        Me.lstTmpMalmattaVarnanTIP.Location = New System.Drawing.Point(1180, 379)
        Me.lstTmpMalmattaVarnanTIP.Name = "lstTmpMalmattaVarnanTIP"
        Me.lstTmpMalmattaVarnanTIP.Size = New System.Drawing.Size(73, 19)
        Me.lstTmpMalmattaVarnanTIP.TabIndex = 125
        Me.lstTmpMalmattaVarnanTIP.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.pnlPrintSetting)
        Me.pnlMain.Controls.Add(Me.TabControl1)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMain.Location = New System.Drawing.Point(0, 43)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(850, 690)
        Me.pnlMain.TabIndex = 126
        '
        'pnlPrintSetting
        '
        Me.pnlPrintSetting.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlPrintSetting.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPrintSetting.Controls.Add(Me.Label161)
        Me.pnlPrintSetting.Controls.Add(Me.Panel31)
        Me.pnlPrintSetting.Controls.Add(Me.Panel92)
        Me.pnlPrintSetting.Controls.Add(Me.Panel93)
        Me.pnlPrintSetting.Controls.Add(Me.Panel94)
        Me.pnlPrintSetting.Controls.Add(Me.Panel96)
        Me.pnlPrintSetting.Controls.Add(Me.Panel97)
        Me.pnlPrintSetting.Controls.Add(Me.Panel98)
        Me.pnlPrintSetting.Controls.Add(Me.cbWaterConnection)
        Me.pnlPrintSetting.Controls.Add(Me.ComboBox2)
        Me.pnlPrintSetting.Location = New System.Drawing.Point(215, 295)
        Me.pnlPrintSetting.Name = "pnlPrintSetting"
        Me.pnlPrintSetting.Size = New System.Drawing.Size(86, 77)
        Me.pnlPrintSetting.TabIndex = 127
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.Transparent
        Me.Label161.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.Navy
        Me.Label161.Location = New System.Drawing.Point(3, 117)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(82, 20)
        Me.Label161.TabIndex = 155
        Me.Label161.Text = "विशेष पाणी :"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel31
        '
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.btnPrintRangeImgVisheshPaniCad)
        Me.Panel31.Controls.Add(Me.btnPrintCadImg)
        Me.Panel31.Controls.Add(Me.Label131)
        Me.Panel31.Controls.Add(Me.btnPrintRangeImgVisheshPani)
        Me.Panel31.Controls.Add(Me.btnPrint1Img)
        Me.Panel31.Controls.Add(Me.Panel83)
        Me.Panel31.Controls.Add(Me.btnPrintFormImg)
        Me.Panel31.Controls.Add(Me.Panel86)
        Me.Panel31.Controls.Add(Me.Panel88)
        Me.Panel31.Controls.Add(Me.Panel91)
        Me.Panel31.Controls.Add(Me.btnPrintRangeImg)
        Me.Panel31.Controls.Add(Me.btnPrintP2Img)
        Me.Panel31.Controls.Add(Me.btnPrintImg)
        Me.Panel31.Controls.Add(Me.btnPrintP1Img)
        Me.Panel31.Location = New System.Drawing.Point(85, 47)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(496, 106)
        Me.Panel31.TabIndex = 150
        '
        'btnPrintRangeImgVisheshPaniCad
        '
        Me.btnPrintRangeImgVisheshPaniCad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrintRangeImgVisheshPaniCad.Image = CType(resources.GetObject("btnPrintRangeImgVisheshPaniCad.Image"), System.Drawing.Image)
        Me.btnPrintRangeImgVisheshPaniCad.Location = New System.Drawing.Point(398, 63)
        Me.btnPrintRangeImgVisheshPaniCad.Name = "btnPrintRangeImgVisheshPaniCad"
        Me.btnPrintRangeImgVisheshPaniCad.Size = New System.Drawing.Size(93, 35)
        Me.btnPrintRangeImgVisheshPaniCad.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrintRangeImgVisheshPaniCad.TabIndex = 159
        Me.btnPrintRangeImgVisheshPaniCad.TabStop = False
        '
        'btnPrintCadImg
        '
        Me.btnPrintCadImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrintCadImg.Image = CType(resources.GetObject("btnPrintCadImg.Image"), System.Drawing.Image)
        Me.btnPrintCadImg.Location = New System.Drawing.Point(300, 63)
        Me.btnPrintCadImg.Name = "btnPrintCadImg"
        Me.btnPrintCadImg.Size = New System.Drawing.Size(93, 35)
        Me.btnPrintCadImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrintCadImg.TabIndex = 158
        Me.btnPrintCadImg.TabStop = False
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.Color.Transparent
        Me.Label131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label131.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.Navy
        Me.Label131.Location = New System.Drawing.Point(203, 63)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(93, 40)
        Me.Label131.TabIndex = 157
        Me.Label131.Text = "मालमत्ता फोटो सह"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPrintRangeImgVisheshPani
        '
        Me.btnPrintRangeImgVisheshPani.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrintRangeImgVisheshPani.Image = CType(resources.GetObject("btnPrintRangeImgVisheshPani.Image"), System.Drawing.Image)
        Me.btnPrintRangeImgVisheshPani.Location = New System.Drawing.Point(105, 63)
        Me.btnPrintRangeImgVisheshPani.Name = "btnPrintRangeImgVisheshPani"
        Me.btnPrintRangeImgVisheshPani.Size = New System.Drawing.Size(93, 35)
        Me.btnPrintRangeImgVisheshPani.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrintRangeImgVisheshPani.TabIndex = 156
        Me.btnPrintRangeImgVisheshPani.TabStop = False
        '
        'btnPrint1Img
        '
        Me.btnPrint1Img.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint1Img.Image = CType(resources.GetObject("btnPrint1Img.Image"), System.Drawing.Image)
        Me.btnPrint1Img.Location = New System.Drawing.Point(3, 63)
        Me.btnPrint1Img.Name = "btnPrint1Img"
        Me.btnPrint1Img.Size = New System.Drawing.Size(93, 35)
        Me.btnPrint1Img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrint1Img.TabIndex = 154
        Me.btnPrint1Img.TabStop = False
        '
        'Panel83
        '
        Me.Panel83.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel83.Location = New System.Drawing.Point(100, -4)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New System.Drawing.Size(1, 113)
        Me.Panel83.TabIndex = 153
        '
        'Panel86
        '
        Me.Panel86.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel86.Location = New System.Drawing.Point(200, -4)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(1, 113)
        Me.Panel86.TabIndex = 152
        '
        'Panel88
        '
        Me.Panel88.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel88.Location = New System.Drawing.Point(297, -4)
        Me.Panel88.Name = "Panel88"
        Me.Panel88.Size = New System.Drawing.Size(1, 113)
        Me.Panel88.TabIndex = 151
        '
        'Panel91
        '
        Me.Panel91.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel91.Location = New System.Drawing.Point(395, -8)
        Me.Panel91.Name = "Panel91"
        Me.Panel91.Size = New System.Drawing.Size(1, 113)
        Me.Panel91.TabIndex = 150
        '
        'Panel92
        '
        Me.Panel92.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel92.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel92.Location = New System.Drawing.Point(1, 39)
        Me.Panel92.Name = "Panel92"
        Me.Panel92.Size = New System.Drawing.Size(82, 1)
        Me.Panel92.TabIndex = 146
        '
        'Panel93
        '
        Me.Panel93.BackgroundImage = CType(resources.GetObject("Panel93.BackgroundImage"), System.Drawing.Image)
        Me.Panel93.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel93.Controls.Add(Me.btnPnlPrintHide)
        Me.Panel93.Controls.Add(Me.PictureBox3)
        Me.Panel93.Controls.Add(Me.Label159)
        Me.Panel93.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel93.Location = New System.Drawing.Point(1, 1)
        Me.Panel93.Name = "Panel93"
        Me.Panel93.Size = New System.Drawing.Size(82, 38)
        Me.Panel93.TabIndex = 145
        '
        'btnPnlPrintHide
        '
        Me.btnPnlPrintHide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPnlPrintHide.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnPnlPrintHide.Image = My.Resources.Resources.Close_Box_Red
        Me.btnPnlPrintHide.Location = New System.Drawing.Point(39, 0)
        Me.btnPnlPrintHide.Name = "btnPnlPrintHide"
        Me.btnPnlPrintHide.Size = New System.Drawing.Size(43, 38)
        Me.btnPnlPrintHide.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPnlPrintHide.TabIndex = 157
        Me.btnPnlPrintHide.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.Printer_Settings_512
        Me.PictureBox3.Location = New System.Drawing.Point(1, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(60, 37)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.Color.Transparent
        Me.Label159.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.White
        Me.Label159.Location = New System.Drawing.Point(64, 3)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(126, 33)
        Me.Label159.TabIndex = 1
        Me.Label159.Text = "प्रिंट सेटिंग्ज"
        '
        'Panel94
        '
        Me.Panel94.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel94.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel94.Location = New System.Drawing.Point(1, 0)
        Me.Panel94.Name = "Panel94"
        Me.Panel94.Size = New System.Drawing.Size(82, 1)
        Me.Panel94.TabIndex = 144
        '
        'Panel96
        '
        Me.Panel96.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel96.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel96.Location = New System.Drawing.Point(1, 74)
        Me.Panel96.Name = "Panel96"
        Me.Panel96.Size = New System.Drawing.Size(82, 1)
        Me.Panel96.TabIndex = 141
        '
        'Panel97
        '
        Me.Panel97.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel97.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel97.Location = New System.Drawing.Point(83, 0)
        Me.Panel97.Name = "Panel97"
        Me.Panel97.Size = New System.Drawing.Size(1, 75)
        Me.Panel97.TabIndex = 140
        '
        'Panel98
        '
        Me.Panel98.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel98.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel98.Location = New System.Drawing.Point(0, 0)
        Me.Panel98.Name = "Panel98"
        Me.Panel98.Size = New System.Drawing.Size(1, 75)
        Me.Panel98.TabIndex = 139
        '
        'cbWaterConnection
        '
        Me.cbWaterConnection.BackColor = System.Drawing.Color.Transparent
        Me.cbWaterConnection.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!)
        Me.cbWaterConnection.ForeColor = System.Drawing.Color.Black
        Me.cbWaterConnection.Location = New System.Drawing.Point(4, 163)
        Me.cbWaterConnection.Name = "cbWaterConnection"
        Me.cbWaterConnection.Size = New System.Drawing.Size(16, 27)
        Me.cbWaterConnection.TabIndex = 134
        Me.cbWaterConnection.Text = "फक्त खालील पाणीकराच्या नोंदी दाखवा (नमुना ९ पाणी साठी)"
        Me.cbWaterConnection.UseVisualStyleBackColor = False
        Me.cbWaterConnection.Visible = False
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Kruti Dev 016", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"सामान्य पणीकर", "घरघुती नळ", "व्यावसायिक नळ", "कारस पात्र नसलेली इमारत"})
        Me.ComboBox2.Location = New System.Drawing.Point(22, 193)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(10, 24)
        Me.ComboBox2.TabIndex = 133
        Me.ComboBox2.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.tbImages)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(850, 690)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabPage1.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
    End Sub
End Class
