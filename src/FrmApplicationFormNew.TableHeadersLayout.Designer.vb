Partial Class FrmApplicationFormNew
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmApplicationFormNew))
        Me.Label70.Location = New System.Drawing.Point(726, 204)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(24, 11)
        Me.Label70.TabIndex = 78
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblConstructionRateSqMeter.Location = New System.Drawing.Point(746, 163)
        Me.lblConstructionRateSqMeter.Name = "lblConstructionRateSqMeter"
        Me.lblConstructionRateSqMeter.Size = New System.Drawing.Size(90, 17)
        Me.lblConstructionRateSqMeter.TabIndex = 79
        Me.lblConstructionRateSqMeter.Text = "0"
        Me.lblConstructionRateSqMeter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblBuildingRateSqMeter.Location = New System.Drawing.Point(679, 163)
        Me.lblBuildingRateSqMeter.Name = "lblBuildingRateSqMeter"
        Me.lblBuildingRateSqMeter.Size = New System.Drawing.Size(63, 17)
        Me.lblBuildingRateSqMeter.TabIndex = 77
        Me.lblBuildingRateSqMeter.Text = "0"
        Me.lblBuildingRateSqMeter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblJaminSqMeter.Location = New System.Drawing.Point(581, 163)
        Me.lblJaminSqMeter.Name = "lblJaminSqMeter"
        Me.lblJaminSqMeter.Size = New System.Drawing.Size(92, 17)
        Me.lblJaminSqMeter.TabIndex = 75
        Me.lblJaminSqMeter.Text = "0"
        Me.lblJaminSqMeter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAreaSqMeterTotal.Location = New System.Drawing.Point(523, 163)
        Me.lblAreaSqMeterTotal.Name = "lblAreaSqMeterTotal"
        Me.lblAreaSqMeterTotal.Size = New System.Drawing.Size(52, 17)
        Me.lblAreaSqMeterTotal.TabIndex = 76
        Me.lblAreaSqMeterTotal.Text = "0"
        Me.lblAreaSqMeterTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel33.BackColor = System.Drawing.Color.Gray
        Me.Panel33.Location = New System.Drawing.Point(1, 180)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(838, 1)
        Me.Panel33.TabIndex = 74
        Me.Panel32.BackColor = System.Drawing.Color.Gray
        Me.Panel32.Location = New System.Drawing.Point(1, 162)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(838, 1)
        Me.Panel32.TabIndex = 73
        Me.Label69.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(48, 252)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(97, 12)
        Me.Label69.TabIndex = 72
        Me.Label69.Text = "14"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label68.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(0, 253)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(47, 11)
        Me.Label68.TabIndex = 71
        Me.Label68.Text = "13"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label67.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(746, 56)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(89, 11)
        Me.Label67.TabIndex = 71
        Me.Label67.Text = "12"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label66.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(682, 56)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(59, 11)
        Me.Label66.TabIndex = 71
        Me.Label66.Text = "11"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label65.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(581, 57)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(92, 11)
        Me.Label65.TabIndex = 71
        Me.Label65.Text = "10"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label64.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(523, 56)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(52, 11)
        Me.Label64.TabIndex = 71
        Me.Label64.Text = "9"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label63.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(467, 56)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(53, 11)
        Me.Label63.TabIndex = 71
        Me.Label63.Text = "8"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label62.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(368, 56)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(13, 11)
        Me.Label62.TabIndex = 71
        Me.Label62.Text = "7"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label61.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(292, 57)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(13, 11)
        Me.Label61.TabIndex = 71
        Me.Label61.Text = "6"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label60.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(220, 57)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(13, 11)
        Me.Label60.TabIndex = 71
        Me.Label60.Text = "5"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label59.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(162, 56)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(13, 11)
        Me.Label59.TabIndex = 71
        Me.Label59.Text = "4"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label58.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(101, 58)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(13, 11)
        Me.Label58.TabIndex = 71
        Me.Label58.Text = "3"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label57.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(45, 56)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(13, 11)
        Me.Label57.TabIndex = 71
        Me.Label57.Text = "2"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label56.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(0, 57)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(13, 11)
        Me.Label56.TabIndex = 70
        Me.Label56.Text = "1"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label55.BackColor = System.Drawing.Color.Indigo
        Me.Label55.Font = New System.Drawing.Font("Arial Unicode MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(48, 198)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(97, 51)
        Me.Label55.TabIndex = 69
        Me.Label55.Text = "इमारतीचा वापरानुसार भारांक"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label54.BackColor = System.Drawing.Color.Indigo
        Me.Label54.Font = New System.Drawing.Font("Arial Unicode MS", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(0, 198)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(47, 52)
        Me.Label54.TabIndex = 68
        Me.Label54.Text = "घसारा दर %"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label53.BackColor = System.Drawing.Color.Indigo
        Me.Label53.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(746, 32)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(89, 22)
        Me.Label53.TabIndex = 66
        Me.Label53.Text = "बांधकाम"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel29.BackColor = System.Drawing.Color.DimGray
        Me.Panel29.Location = New System.Drawing.Point(743, 27)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(1, 171)
        Me.Panel29.TabIndex = 64
        Me.Panel28.BackColor = System.Drawing.Color.DimGray
        Me.Panel28.Location = New System.Drawing.Point(676, 25)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(1, 174)
        Me.Panel28.TabIndex = 63
        Me.Label52.BackColor = System.Drawing.Color.Indigo
        Me.Label52.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(682, 31)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(59, 22)
        Me.Label52.TabIndex = 62
        Me.Label52.Text = "इमारत"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label51.BackColor = System.Drawing.Color.Indigo
        Me.Label51.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(581, 30)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(92, 22)
        Me.Label51.TabIndex = 61
        Me.Label51.Text = "जमीन"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label49.BackColor = System.Drawing.Color.Indigo
        Me.Label49.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(580, 1)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(258, 24)
        Me.Label49.TabIndex = 59
        Me.Label49.Text = "रेडीरेकनर दर प्रती चौ.मी. (रुपये)"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel27.BackColor = System.Drawing.Color.DimGray
        Me.Panel27.Location = New System.Drawing.Point(580, 25)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(257, 1)
        Me.Panel27.TabIndex = 58
        Me.Panel26.BackColor = System.Drawing.Color.Gray
        Me.Panel26.Location = New System.Drawing.Point(1, 70)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(839, 1)
        Me.Panel26.TabIndex = 57
        Me.Panel25.BackColor = System.Drawing.Color.DimGray
        Me.Panel25.Location = New System.Drawing.Point(578, -3)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(1, 202)
        Me.Panel25.TabIndex = 56
        Me.Label48.BackColor = System.Drawing.Color.Indigo
        Me.Label48.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(523, 1)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(52, 49)
        Me.Label48.TabIndex = 55
        Me.Label48.Text = "क्षेत्रफळ चौ.फु. चौ.मी."
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel22.BackColor = System.Drawing.Color.DimGray
        Me.Panel22.Location = New System.Drawing.Point(465, 1)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(1, 196)
        Me.Panel22.TabIndex = 52
        Me.Panel24.BackColor = System.Drawing.Color.DimGray
        Me.Panel24.Location = New System.Drawing.Point(520, -3)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(1, 202)
        Me.Panel24.TabIndex = 54
        Me.Label47.BackColor = System.Drawing.Color.Indigo
        Me.Label47.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(464, -2)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(55, 55)
        Me.Label47.TabIndex = 53
        Me.Label47.Text = "बांधकाम वर्ष"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label46.BackColor = System.Drawing.Color.Indigo
        Me.Label46.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(335, 1)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(80, 39)
        Me.Label46.TabIndex = 51
        Me.Label46.Text = "मालमत्तेचे वर्णन"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel17.BackColor = System.Drawing.Color.DimGray
        Me.Panel17.Location = New System.Drawing.Point(326, 1)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(1, 195)
        Me.Panel17.TabIndex = 50
        Me.Label43.BackColor = System.Drawing.Color.Indigo
        Me.Label43.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(259, 1)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(65, 54)
        Me.Label43.TabIndex = 49
        Me.Label43.Text = "भोगवट दाराचे नाव"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel16.BackColor = System.Drawing.Color.DimGray
        Me.Panel16.Location = New System.Drawing.Point(256, 1)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(1, 177)
        Me.Panel16.TabIndex = 48
        Me.Label40.BackColor = System.Drawing.Color.Indigo
        Me.Label40.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(189, 1)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(65, 39)
        Me.Label40.TabIndex = 47
        Me.Label40.Text = "मालकाचे नाव"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel11.BackColor = System.Drawing.Color.DimGray
        Me.Panel11.Location = New System.Drawing.Point(186, 1)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1, 177)
        Me.Panel11.TabIndex = 46
        Me.Label39.BackColor = System.Drawing.Color.Indigo
        Me.Label39.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(138, 1)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(50, 51)
        Me.Label39.TabIndex = 1
        Me.Label39.Text = "मा. क्रमांक"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel10.BackColor = System.Drawing.Color.DimGray
        Me.Panel10.Location = New System.Drawing.Point(137, 1)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1, 177)
        Me.Panel10.TabIndex = 44
        Me.Label38.BackColor = System.Drawing.Color.Indigo
        Me.Label38.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(79, 1)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(53, 47)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "सिटी सर्व्हे"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel9.BackColor = System.Drawing.Color.DimGray
        Me.Panel9.Location = New System.Drawing.Point(76, -2)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1, 180)
        Me.Panel9.TabIndex = 42
        Me.Label37.BackColor = System.Drawing.Color.Indigo
        Me.Label37.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(20, 1)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(52, 49)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "रस्त्याचे नाव"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel8.BackColor = System.Drawing.Color.DimGray
        Me.Panel8.Location = New System.Drawing.Point(18, 7)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1, 174)
        Me.Panel8.TabIndex = 0
        Me.Panel7.BackColor = System.Drawing.Color.Gray
        Me.Panel7.Location = New System.Drawing.Point(1, 54)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(838, 1)
        Me.Panel7.TabIndex = 28
        Me.Label13.BackColor = System.Drawing.Color.Indigo
        Me.Label13.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(1, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 49)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "अ.क्र"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label127.BackColor = System.Drawing.Color.Indigo
        Me.Label127.Location = New System.Drawing.Point(-1, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(840, 54)
        Me.Label127.TabIndex = 145
        Me.Label127.Text = "Label127"
        Me.Label137.BackColor = System.Drawing.Color.Indigo
        Me.Label137.Location = New System.Drawing.Point(146, 198)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(582, 52)
        Me.Label137.TabIndex = 146
        Me.Label137.Text = "Label137"
        Me.Panel15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel15.BackgroundImage = My.Resources.Resources.mdi_bg
        Me.Panel15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel15.Location = New System.Drawing.Point(1110, 2)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(2, 0)
        Me.Panel15.TabIndex = 117
        Me.Button15.Location = New System.Drawing.Point(1318, 687)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(75, 46)
        Me.Button15.TabIndex = 163
        Me.Button15.Text = "Update CID"
        Me.Button15.UseVisualStyleBackColor = True
        Me.Button15.Visible = False
        Me.lblQRCodePath.AutoSize = True
        Me.lblQRCodePath.Location = New System.Drawing.Point(1159, 719)
        Me.lblQRCodePath.Name = "lblQRCodePath"
        Me.lblQRCodePath.Size = New System.Drawing.Size(84, 13)
        Me.lblQRCodePath.TabIndex = 128
        Me.lblQRCodePath.Text = "LblQRCodePath"
        Me.lblQRCodePath.Visible = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Lavender
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1370, 749)
        Me.Controls.Add(Me.Label153)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.lblQRCodePath)
        Me.Controls.Add(Me.btnUpdateConstDetails)
        Me.Controls.Add(Me.lblFileName)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.pnlSearch)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lstTmpMalmattaVarnanTIP)
        Me.Controls.Add(Me.pbQRCode)
        Me.Controls.Add(Me.lstCode)
        Me.Controls.Add(Me.pnlTopButton)
        Me.Controls.Add(Me.Label147)
        Me.Controls.Add(Me.Label146)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.lblCode)
        Me.Controls.Add(Me.Label144)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.cmbDistrict1)
        Me.Controls.Add(Me.cmbTaluka1)
        Me.Controls.Add(Me.Label142)
        Me.Controls.Add(Me.cmbGram1)
        Me.Controls.Add(Me.btnAutoUpdate)
        Me.Controls.Add(Me.Label128)
        Me.Controls.Add(Me.lstTmpBharank)
        Me.Controls.Add(Me.txtConstructionYear1)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.LstYear)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lstBhMulyaAfterGhasara)
        Me.Controls.Add(Me.lstKaracheDar)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.lstBhMulya)
        Me.Controls.Add(Me.lstBhandwaliMulya)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.lstFillGhasaraRate)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.lstMajlaIndex)
        Me.Controls.Add(Me.tmpConstTypeMixed)
        Me.Controls.Add(Me.lsttmpConstType)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.lstConstID)
        Me.Controls.Add(Me.txtConstructionYear)
        Me.Controls.Add(Me.lstMajlaType)
        Me.Controls.Add(Me.lstGhasaraRate)
        Me.Controls.Add(Me.lstRAte)
        Me.Controls.Add(Me.lstkarachedar1)
        Me.Controls.Add(Me.lstConstTotalYear)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.txtTo)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.txtFrom)
        Me.Controls.Add(Me.txtConstructionTotalYear1)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txtFirstFloorSide2)
        Me.Controls.Add(Me.txtConstructionTypeCatagery)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.lstConstructionTypeCatagery)
        Me.Controls.Add(Me.btnBuildTable)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.txtConstructionTotalYear)
        Me.Controls.Add(Me.txtFirstFloorSide1)
        Me.Controls.Add(Me.txtSecondFloorSide1)
        Me.Controls.Add(Me.txtSecondFloorSide2)
        Me.Name = "FrmApplicationFormNew"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.btnRemoveItemsImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnUpdateTIPImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCalcTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAddItemsImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.pbQRCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTopButton.ResumeLayout(False)
        CType(Me.btnShowPrintPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnExitImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTransferImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDeleteImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnUpdateImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSaveImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnNewImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrintFormImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrintRangeImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrintP2Img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrintP1Img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrintImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnlSearch.ResumeLayout(False)
        Me.pnlSearch.PerformLayout()
        CType(Me.btnStopUpdateImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnStartUpdateImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSearchImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel47.ResumeLayout(False)
        Me.Panel47.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlPrintSetting.ResumeLayout(False)
        Me.pnlPrintSetting.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        CType(Me.btnPrintRangeImgVisheshPaniCad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrintCadImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrintRangeImgVisheshPani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrint1Img, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel93.ResumeLayout(False)
        Me.Panel93.PerformLayout()
        CType(Me.btnPnlPrintHide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.tbImages.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.PbAutoCad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.pbImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.btnUpdateImg1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAddRow1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlImg.ResumeLayout(False)
        Me.pnlImg.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
