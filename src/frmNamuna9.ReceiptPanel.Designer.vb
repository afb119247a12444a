Partial Class frmNamuna9
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNamuna9))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnPavtiAll.TabIndex = 234
        Me.btnPavtiAll.Text = "सर्व दाखवा"
        Me.btnPavtiAll.UseVisualStyleBackColor = False
        '
        'btnPavtiShodha
        '
        Me.btnPavtiShodha.BackColor = System.Drawing.Color.White
        Me.btnPavtiShodha.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPavtiShodha.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPavtiShodha.Location = New System.Drawing.Point(279, 50)
        Me.btnPavtiShodha.Name = "btnPavtiShodha"
        Me.btnPavtiShodha.Size = New System.Drawing.Size(92, 29)
        Me.btnPavtiShodha.TabIndex = 233
        Me.btnPavtiShodha.Text = "शोधा"
        Me.btnPavtiShodha.UseVisualStyleBackColor = False
        '
        'txtSearchPavti
        '
        Me.txtSearchPavti.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearchPavti.Location = New System.Drawing.Point(4, 50)
        Me.txtSearchPavti.Name = "txtSearchPavti"
        Me.txtSearchPavti.Size = New System.Drawing.Size(273, 33)
        Me.txtSearchPavti.TabIndex = 231
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(161, 15)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(116, 23)
        Me.Label59.TabIndex = 229
        Me.Label59.Text = "पासून ते दिनांक :"
        '
        'dtEndDate
        '
        Me.dtEndDate.CustomFormat = "dd/MM/yyyy"
        Me.dtEndDate.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtEndDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtEndDate.Location = New System.Drawing.Point(277, 12)
        Me.dtEndDate.Name = "dtEndDate"
        Me.dtEndDate.Size = New System.Drawing.Size(96, 28)
        Me.dtEndDate.TabIndex = 228
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(-1, 15)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(60, 23)
        Me.Label58.TabIndex = 227
        Me.Label58.Text = "दिनांक :"
        '
        'dtStartDate
        '
        Me.dtStartDate.CustomFormat = "dd/MM/yyyy"
        Me.dtStartDate.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtStartDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtStartDate.Location = New System.Drawing.Point(60, 12)
        Me.dtStartDate.Name = "dtStartDate"
        Me.dtStartDate.Size = New System.Drawing.Size(96, 28)
        Me.dtStartDate.TabIndex = 226
        '
        'dgPavti
        '
        Me.dgPavti.AllowUserToAddRows = False
        Me.dgPavti.AllowUserToDeleteRows = False
        Me.dgPavti.AllowUserToResizeRows = False
        Me.dgPavti.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Indigo
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPavti.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgPavti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPavti.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgPavti.EnableHeadersVisualStyles = False
        Me.dgPavti.GridColor = System.Drawing.Color.Black
        Me.dgPavti.Location = New System.Drawing.Point(3, 174)
        Me.dgPavti.MultiSelect = False
        Me.dgPavti.Name = "dgPavti"
        Me.dgPavti.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Cornsilk
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPavti.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgPavti.RowHeadersVisible = False
        Me.dgPavti.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgPavti.Size = New System.Drawing.Size(447, 443)
        Me.dgPavti.StandardTab = True
        Me.dgPavti.TabIndex = 148
        '
        'lblTotalPavtiAmount
        '
        Me.lblTotalPavtiAmount.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPavtiAmount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTotalPavtiAmount.Location = New System.Drawing.Point(319, 618)
        Me.lblTotalPavtiAmount.Name = "lblTotalPavtiAmount"
        Me.lblTotalPavtiAmount.Size = New System.Drawing.Size(131, 24)
        Me.lblTotalPavtiAmount.TabIndex = 223
        Me.lblTotalPavtiAmount.Text = "--"
        Me.lblTotalPavtiAmount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label57.Location = New System.Drawing.Point(182, 618)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(142, 23)
        Me.Label57.TabIndex = 222
        Me.Label57.Text = "एकूण भरलेली रक्कम :"
        '
        'pnlBalanceAmt
        '
        Me.pnlBalanceAmt.BackColor = System.Drawing.Color.Ivory
        Me.pnlBalanceAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBalanceAmt.Controls.Add(Me.txtBallTotalDand)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalTotalAll)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalChaluTotal)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalPendingTotal)
        Me.pnlBalanceAmt.Controls.Add(Me.Label62)
        Me.pnlBalanceAmt.Controls.Add(Me.Panel61)
        Me.pnlBalanceAmt.Controls.Add(Me.Label63)
        Me.pnlBalanceAmt.Controls.Add(Me.Label64)
        Me.pnlBalanceAmt.Controls.Add(Me.Label65)
        Me.pnlBalanceAmt.Controls.Add(Me.Label66)
        Me.pnlBalanceAmt.Controls.Add(Me.Label67)
        Me.pnlBalanceAmt.Controls.Add(Me.Panel62)
        Me.pnlBalanceAmt.Controls.Add(Me.Panel63)
        Me.pnlBalanceAmt.Controls.Add(Me.Panel64)
        Me.pnlBalanceAmt.Controls.Add(Me.Panel65)
        Me.pnlBalanceAmt.Controls.Add(Me.Panel66)
        Me.pnlBalanceAmt.Controls.Add(Me.Panel67)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalTotalSut)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalChaluSut)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalTotalToiletKar)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalPendingSut)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalChaluToiletkar)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalPendingToiletKar)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalTotalSafaikar)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalChaluSafaikar)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalPendingSafaikar)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalTotalVisheshPanikar)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalChaluVisheshPanikar)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalPendingVisheshPanikar)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalTotalSamanyPanikar)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalChaluSamanyPanikar)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalPendingSamanyPanikar)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalTotalArogykar)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalChaluArogykar)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalPendingArogya)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalTotalDiwakar)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalChaluDiwa)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalPendingDiwa)
        Me.pnlBalanceAmt.Controls.Add(Me.Label61)
        Me.pnlBalanceAmt.Controls.Add(Me.Panel68)
        Me.pnlBalanceAmt.Controls.Add(Me.Label68)
        Me.pnlBalanceAmt.Controls.Add(Me.Label69)
        Me.pnlBalanceAmt.Controls.Add(Me.Label70)
        Me.pnlBalanceAmt.Controls.Add(Me.Label71)
        Me.pnlBalanceAmt.Controls.Add(Me.Label72)
        Me.pnlBalanceAmt.Controls.Add(Me.Label73)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalTotalGhar)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalChaluGhar)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalDand)
        Me.pnlBalanceAmt.Controls.Add(Me.Label74)
        Me.pnlBalanceAmt.Controls.Add(Me.txtBalPendingGhar)
        Me.pnlBalanceAmt.Location = New System.Drawing.Point(923, 82)
        Me.pnlBalanceAmt.Name = "pnlBalanceAmt"
        Me.pnlBalanceAmt.Size = New System.Drawing.Size(461, 551)
        Me.pnlBalanceAmt.TabIndex = 162
        '
        'txtBallTotalDand
        '
        Me.txtBallTotalDand.BackColor = System.Drawing.Color.Cornsilk
        Me.txtBallTotalDand.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBallTotalDand.Location = New System.Drawing.Point(203, 495)
        Me.txtBallTotalDand.Name = "txtBallTotalDand"
        Me.txtBallTotalDand.Size = New System.Drawing.Size(57, 25)
        Me.txtBallTotalDand.TabIndex = 209
        '
        'txtBalTotalAll
        '
        Me.txtBalTotalAll.BackColor = System.Drawing.Color.Cornsilk
        Me.txtBalTotalAll.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalTotalAll.Location = New System.Drawing.Point(363, 495)
        Me.txtBalTotalAll.Name = "txtBalTotalAll"
        Me.txtBalTotalAll.Size = New System.Drawing.Size(85, 25)
        Me.txtBalTotalAll.TabIndex = 208
        '
        'txtBalChaluTotal
        '
        Me.txtBalChaluTotal.BackColor = System.Drawing.Color.Cornsilk
        Me.txtBalChaluTotal.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalChaluTotal.Location = New System.Drawing.Point(268, 495)
        Me.txtBalChaluTotal.Name = "txtBalChaluTotal"
        Me.txtBalChaluTotal.Size = New System.Drawing.Size(85, 25)
        Me.txtBalChaluTotal.TabIndex = 207
        '
        'txtBalPendingTotal
        '
        Me.txtBalPendingTotal.BackColor = System.Drawing.Color.Cornsilk
        Me.txtBalPendingTotal.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalPendingTotal.Location = New System.Drawing.Point(110, 495)
        Me.txtBalPendingTotal.Name = "txtBalPendingTotal"
        Me.txtBalPendingTotal.Size = New System.Drawing.Size(85, 25)
        Me.txtBalPendingTotal.TabIndex = 206
        '
        'Label62
        '
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(4, 495)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(99, 27)
        Me.Label62.TabIndex = 205
        Me.Label62.Text = "एकूण :"
        '
        'Panel61
        '
        Me.Panel61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel61.Location = New System.Drawing.Point(0, 533)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(453, 2)
        Me.Panel61.TabIndex = 204
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Black
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Location = New System.Drawing.Point(359, 191)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(93, 30)
        Me.Label63.TabIndex = 203
        Me.Label63.Text = "एकूण"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Black
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Location = New System.Drawing.Point(265, 191)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(92, 30)
        Me.Label64.TabIndex = 202
        Me.Label64.Text = "चालू"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Black
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label65.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(200, 191)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(64, 30)
        Me.Label65.TabIndex = 201
        Me.Label65.Text = "दंड"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Black
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(105, 191)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(93, 30)
        Me.Label66.TabIndex = 200
        Me.Label66.Text = "थकीत"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Black
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label67.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(0, 191)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(105, 30)
        Me.Label67.TabIndex = 199
        Me.Label67.Text = "कराचा प्रकार "
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel62
        '
        Me.Panel62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel62.Location = New System.Drawing.Point(0, 221)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(453, 2)
        Me.Panel62.TabIndex = 198
        '
        'Panel63
        '
        Me.Panel63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel63.Location = New System.Drawing.Point(0, 486)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(453, 2)
        Me.Panel63.TabIndex = 197
        '
        'Panel64
        '
        Me.Panel64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel64.Location = New System.Drawing.Point(451, 193)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(2, 343)
        Me.Panel64.TabIndex = 196
        '
        'Panel65
        '
        Me.Panel65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel65.Location = New System.Drawing.Point(357, 191)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(2, 343)
        Me.Panel65.TabIndex = 195
        '
        'Panel66
        '
        Me.Panel66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel66.Location = New System.Drawing.Point(263, 191)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(2, 343)
        Me.Panel66.TabIndex = 194
        '
        'Panel67
        '
        Me.Panel67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel67.Location = New System.Drawing.Point(198, 191)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(2, 343)
        Me.Panel67.TabIndex = 193
        '
        'txtBalTotalSut
        '
        Me.txtBalTotalSut.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBalTotalSut.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalTotalSut.Location = New System.Drawing.Point(363, 457)
        Me.txtBalTotalSut.Name = "txtBalTotalSut"
        Me.txtBalTotalSut.Size = New System.Drawing.Size(85, 25)
        Me.txtBalTotalSut.TabIndex = 192
        '
        'txtBalChaluSut
        '
        Me.txtBalChaluSut.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBalChaluSut.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalChaluSut.Location = New System.Drawing.Point(268, 457)
        Me.txtBalChaluSut.Name = "txtBalChaluSut"
        Me.txtBalChaluSut.Size = New System.Drawing.Size(85, 25)
        Me.txtBalChaluSut.TabIndex = 191
        '
        'txtBalTotalToiletKar
        '
        Me.txtBalTotalToiletKar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBalTotalToiletKar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalTotalToiletKar.Location = New System.Drawing.Point(363, 425)
        Me.txtBalTotalToiletKar.Name = "txtBalTotalToiletKar"
        Me.txtBalTotalToiletKar.Size = New System.Drawing.Size(85, 25)
        Me.txtBalTotalToiletKar.TabIndex = 192
        '
        'txtBalPendingSut
        '
        Me.txtBalPendingSut.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBalPendingSut.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalPendingSut.Location = New System.Drawing.Point(110, 457)
        Me.txtBalPendingSut.Name = "txtBalPendingSut"
        Me.txtBalPendingSut.Size = New System.Drawing.Size(85, 25)
        Me.txtBalPendingSut.TabIndex = 190
        '
        'txtBalChaluToiletkar
        '
        Me.txtBalChaluToiletkar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBalChaluToiletkar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalChaluToiletkar.Location = New System.Drawing.Point(268, 425)
        Me.txtBalChaluToiletkar.Name = "txtBalChaluToiletkar"
        Me.txtBalChaluToiletkar.Size = New System.Drawing.Size(85, 25)
        Me.txtBalChaluToiletkar.TabIndex = 191
        '
        'txtBalPendingToiletKar
        '
        Me.txtBalPendingToiletKar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBalPendingToiletKar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalPendingToiletKar.Location = New System.Drawing.Point(110, 425)
        Me.txtBalPendingToiletKar.Name = "txtBalPendingToiletKar"
        Me.txtBalPendingToiletKar.Size = New System.Drawing.Size(85, 25)
        Me.txtBalPendingToiletKar.TabIndex = 190
        '
        'txtBalTotalSafaikar
        '
        Me.txtBalTotalSafaikar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBalTotalSafaikar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalTotalSafaikar.Location = New System.Drawing.Point(363, 392)
        Me.txtBalTotalSafaikar.Name = "txtBalTotalSafaikar"
        Me.txtBalTotalSafaikar.Size = New System.Drawing.Size(85, 25)
        Me.txtBalTotalSafaikar.TabIndex = 189
        '
        'txtBalChaluSafaikar
        '
        Me.txtBalChaluSafaikar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBalChaluSafaikar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalChaluSafaikar.Location = New System.Drawing.Point(268, 392)
        Me.txtBalChaluSafaikar.Name = "txtBalChaluSafaikar"
        Me.txtBalChaluSafaikar.Size = New System.Drawing.Size(85, 25)
        Me.txtBalChaluSafaikar.TabIndex = 188
        '
        'txtBalPendingSafaikar
        '
        Me.txtBalPendingSafaikar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBalPendingSafaikar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalPendingSafaikar.Location = New System.Drawing.Point(110, 392)
        Me.txtBalPendingSafaikar.Name = "txtBalPendingSafaikar"
        Me.txtBalPendingSafaikar.Size = New System.Drawing.Size(85, 25)
        Me.txtBalPendingSafaikar.TabIndex = 187
        '
        'txtBalTotalVisheshPanikar
        '
        Me.txtBalTotalVisheshPanikar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBalTotalVisheshPanikar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalTotalVisheshPanikar.Location = New System.Drawing.Point(363, 360)
        Me.txtBalTotalVisheshPanikar.Name = "txtBalTotalVisheshPanikar"
        Me.txtBalTotalVisheshPanikar.Size = New System.Drawing.Size(85, 25)
        Me.txtBalTotalVisheshPanikar.TabIndex = 186
        '
        'txtBalChaluVisheshPanikar
        '
        Me.txtBalChaluVisheshPanikar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBalChaluVisheshPanikar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalChaluVisheshPanikar.Location = New System.Drawing.Point(268, 360)
        Me.txtBalChaluVisheshPanikar.Name = "txtBalChaluVisheshPanikar"
        Me.txtBalChaluVisheshPanikar.Size = New System.Drawing.Size(85, 25)
        Me.txtBalChaluVisheshPanikar.TabIndex = 185
        '
        'txtBalPendingVisheshPanikar
        '
        Me.txtBalPendingVisheshPanikar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBalPendingVisheshPanikar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalPendingVisheshPanikar.Location = New System.Drawing.Point(110, 360)
        Me.txtBalPendingVisheshPanikar.Name = "txtBalPendingVisheshPanikar"
        Me.txtBalPendingVisheshPanikar.Size = New System.Drawing.Size(85, 25)
        Me.txtBalPendingVisheshPanikar.TabIndex = 184
        '
        'txtBalTotalSamanyPanikar
        '
        Me.txtBalTotalSamanyPanikar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBalTotalSamanyPanikar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalTotalSamanyPanikar.Location = New System.Drawing.Point(363, 325)
        Me.txtBalTotalSamanyPanikar.Name = "txtBalTotalSamanyPanikar"
        Me.txtBalTotalSamanyPanikar.Size = New System.Drawing.Size(85, 25)
        Me.txtBalTotalSamanyPanikar.TabIndex = 183
        '
        'txtBalChaluSamanyPanikar
        '
        Me.txtBalChaluSamanyPanikar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBalChaluSamanyPanikar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalChaluSamanyPanikar.Location = New System.Drawing.Point(268, 325)
        Me.txtBalChaluSamanyPanikar.Name = "txtBalChaluSamanyPanikar"
        Me.txtBalChaluSamanyPanikar.Size = New System.Drawing.Size(85, 25)
        Me.txtBalChaluSamanyPanikar.TabIndex = 182
        '
        'txtBalPendingSamanyPanikar
        '
        Me.txtBalPendingSamanyPanikar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBalPendingSamanyPanikar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalPendingSamanyPanikar.Location = New System.Drawing.Point(110, 325)
        Me.txtBalPendingSamanyPanikar.Name = "txtBalPendingSamanyPanikar"
        Me.txtBalPendingSamanyPanikar.Size = New System.Drawing.Size(85, 25)
        Me.txtBalPendingSamanyPanikar.TabIndex = 181
        '
        'txtBalTotalArogykar
        '
        Me.txtBalTotalArogykar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBalTotalArogykar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalTotalArogykar.Location = New System.Drawing.Point(363, 292)
        Me.txtBalTotalArogykar.Name = "txtBalTotalArogykar"
        Me.txtBalTotalArogykar.Size = New System.Drawing.Size(85, 25)
        Me.txtBalTotalArogykar.TabIndex = 180
        '
        'txtBalChaluArogykar
        '
        Me.txtBalChaluArogykar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBalChaluArogykar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalChaluArogykar.Location = New System.Drawing.Point(268, 293)
        Me.txtBalChaluArogykar.Name = "txtBalChaluArogykar"
        Me.txtBalChaluArogykar.Size = New System.Drawing.Size(85, 25)
        Me.txtBalChaluArogykar.TabIndex = 179
        '
        'txtBalPendingArogya
        '
        Me.txtBalPendingArogya.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBalPendingArogya.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalPendingArogya.Location = New System.Drawing.Point(110, 292)
        Me.txtBalPendingArogya.Name = "txtBalPendingArogya"
        Me.txtBalPendingArogya.Size = New System.Drawing.Size(85, 25)
        Me.txtBalPendingArogya.TabIndex = 178
        '
        'txtBalTotalDiwakar
        '
        Me.txtBalTotalDiwakar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBalTotalDiwakar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txtBalTotalDiwakar.Location = New System.Drawing.Point(363, 258)
        Me.txtBalTotalDiwakar.Name = "txtBalTotalDiwakar"
        Me.txtBalTotalDiwakar.Size = New System.Drawing.Size(85, 25)
        Me.txtBalTotalDiwakar.TabIndex = 177
        '
        'txtBalChaluDiwa
        '
        Me.txtBalChaluDiwa.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBalChaluDiwa.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txtBalChaluDiwa.Location = New System.Drawing.Point(268, 258)
        Me.txtBalChaluDiwa.Name = "txtBalChaluDiwa"
        Me.txtBalChaluDiwa.Size = New System.Drawing.Size(85, 25)
        Me.txtBalChaluDiwa.TabIndex = 176
        '
        'txtBalPendingDiwa
        '
        Me.txtBalPendingDiwa.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBalPendingDiwa.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalPendingDiwa.Location = New System.Drawing.Point(110, 258)
        Me.txtBalPendingDiwa.Name = "txtBalPendingDiwa"
        Me.txtBalPendingDiwa.Size = New System.Drawing.Size(85, 25)
        Me.txtBalPendingDiwa.TabIndex = 174
        '
        'Label61
        '
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(4, 457)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(99, 27)
        Me.Label61.TabIndex = 172
        Me.Label61.Text = "सवलत / सूट :"
        '
        'Panel68
        '
        Me.Panel68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel68.Location = New System.Drawing.Point(105, 191)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(2, 343)
        Me.Panel68.TabIndex = 173
        '
        'Label68
        '
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label68.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(4, 425)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(99, 27)
        Me.Label68.TabIndex = 172
        Me.Label68.Text = "शौ. कर :"
        '
        'Label69
        '
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label69.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(4, 392)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(99, 27)
        Me.Label69.TabIndex = 171
        Me.Label69.Text = "सफाईकर :"
        '
        'Label70
        '
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label70.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(4, 360)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(99, 27)
        Me.Label70.TabIndex = 170
        Me.Label70.Text = "वि. पाणीकर :"
        '
        'Label71
        '
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label71.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(4, 325)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(99, 27)
        Me.Label71.TabIndex = 169
        Me.Label71.Text = "सा. पाणीकर :"
        '
        'Label72
        '
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label72.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(4, 292)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(99, 27)
        Me.Label72.TabIndex = 168
        Me.Label72.Text = "आरोग्यकर :"
        '
        'Label73
        '
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(4, 258)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(99, 27)
        Me.Label73.TabIndex = 167
        Me.Label73.Text = "दिवाकर :"
        '
        'txtBalTotalGhar
        '
        Me.txtBalTotalGhar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBalTotalGhar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalTotalGhar.Location = New System.Drawing.Point(363, 226)
        Me.txtBalTotalGhar.Name = "txtBalTotalGhar"
        Me.txtBalTotalGhar.Size = New System.Drawing.Size(85, 25)
        Me.txtBalTotalGhar.TabIndex = 166
        '
        'txtBalChaluGhar
        '
        Me.txtBalChaluGhar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBalChaluGhar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalChaluGhar.Location = New System.Drawing.Point(268, 226)
        Me.txtBalChaluGhar.Name = "txtBalChaluGhar"
        Me.txtBalChaluGhar.Size = New System.Drawing.Size(85, 25)
        Me.txtBalChaluGhar.TabIndex = 165
        '
        'txtBalDand
        '
        Me.txtBalDand.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBalDand.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalDand.Location = New System.Drawing.Point(203, 226)
        Me.txtBalDand.Name = "txtBalDand"
        Me.txtBalDand.Size = New System.Drawing.Size(57, 25)
        Me.txtBalDand.TabIndex = 164
        '
        'Label74
        '
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(4, 226)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(99, 27)
        Me.Label74.TabIndex = 163
        Me.Label74.Text = "घरकर :"
        '
        'txtBalPendingGhar
        '
        Me.txtBalPendingGhar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtBalPendingGhar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalPendingGhar.Location = New System.Drawing.Point(110, 226)
        Me.txtBalPendingGhar.Name = "txtBalPendingGhar"
        Me.txtBalPendingGhar.Size = New System.Drawing.Size(85, 25)
        Me.txtBalPendingGhar.TabIndex = 162
        '
        'Panel46
        '
        Me.Panel46.BackgroundImage = CType(resources.GetObject("Panel46.BackgroundImage"), System.Drawing.Image)
        Me.Panel46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel46.Controls.Add(Me.PictureBox23)
        Me.Panel46.Controls.Add(Me.Label47)
        Me.Panel46.Controls.Add(Me.imgClosePavti1)
        Me.Panel46.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel46.Location = New System.Drawing.Point(1, 2)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(333, 38)
        Me.Panel46.TabIndex = 145
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = My.Resources.Resources.ModifyVillage
        Me.PictureBox23.Location = New System.Drawing.Point(2, 1)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(43, 37)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox23.TabIndex = 2
        Me.PictureBox23.TabStop = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(49, 3)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(244, 33)
        Me.Label47.TabIndex = 1
        Me.Label47.Text = "मागील भरलेल्या पावती"
        '
        'imgClosePavti1
        '
        Me.imgClosePavti1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgClosePavti1.Dock = System.Windows.Forms.DockStyle.Right
        Me.imgClosePavti1.Image = My.Resources.Resources.Close_Box_Red
        Me.imgClosePavti1.Location = New System.Drawing.Point(290, 0)
        Me.imgClosePavti1.Name = "imgClosePavti1"
        Me.imgClosePavti1.Size = New System.Drawing.Size(43, 38)
        Me.imgClosePavti1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgClosePavti1.TabIndex = 156
        Me.imgClosePavti1.TabStop = False
        '
        'Panel50
        '
        Me.Panel50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel50.Controls.Add(Me.btnClosePavti1)
        Me.Panel50.Controls.Add(Me.btnPrintPavti1)
        Me.Panel50.Controls.Add(Me.btnDeletePavti1)
        Me.Panel50.Controls.Add(Me.btnBadalSave)
        Me.Panel50.Location = New System.Drawing.Point(452, 597)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(461, 46)
        Me.Panel50.TabIndex = 161
        '
        'btnClosePavti1
        '
        Me.btnClosePavti1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnClosePavti1.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClosePavti1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnClosePavti1.Location = New System.Drawing.Point(340, 3)
        Me.btnClosePavti1.Name = "btnClosePavti1"
        Me.btnClosePavti1.Size = New System.Drawing.Size(107, 39)
        Me.btnClosePavti1.TabIndex = 3
        Me.btnClosePavti1.Text = "बंद करा"
        Me.btnClosePavti1.UseVisualStyleBackColor = False
        '
        'btnPrintPavti1
        '
        Me.btnPrintPavti1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnPrintPavti1.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintPavti1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPrintPavti1.Location = New System.Drawing.Point(231, 3)
        Me.btnPrintPavti1.Name = "btnPrintPavti1"
        Me.btnPrintPavti1.Size = New System.Drawing.Size(107, 39)
        Me.btnPrintPavti1.TabIndex = 2
        Me.btnPrintPavti1.Text = " प्रिंट करा"
        Me.btnPrintPavti1.UseVisualStyleBackColor = False
        '
        'btnDeletePavti1
        '
        Me.btnDeletePavti1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDeletePavti1.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeletePavti1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnDeletePavti1.Location = New System.Drawing.Point(121, 3)
        Me.btnDeletePavti1.Name = "btnDeletePavti1"
        Me.btnDeletePavti1.Size = New System.Drawing.Size(107, 39)
        Me.btnDeletePavti1.TabIndex = 1
        Me.btnDeletePavti1.Text = "डिलीट करा"
        Me.btnDeletePavti1.UseVisualStyleBackColor = False
        '
        'btnBadalSave
        '
        Me.btnBadalSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBadalSave.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBadalSave.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnBadalSave.Location = New System.Drawing.Point(11, 3)
        Me.btnBadalSave.Name = "btnBadalSave"
        Me.btnBadalSave.Size = New System.Drawing.Size(107, 39)
        Me.btnBadalSave.TabIndex = 0
        Me.btnBadalSave.Text = "बदल सेव्ह करा"
        Me.btnBadalSave.UseVisualStyleBackColor = False
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel42.Controls.Add(Me.Panel58)
        Me.Panel42.Controls.Add(Me.txtTotalSut)
        Me.Panel42.Controls.Add(Me.txtChaluSut)
        Me.Panel42.Controls.Add(Me.txtPendingSut)
        Me.Panel42.Controls.Add(Me.Panel40)
        Me.Panel42.Controls.Add(Me.txtTotalDandAfterSut)
        Me.Panel42.Controls.Add(Me.txtTotalDand)
        Me.Panel42.Controls.Add(Me.txtAllTotalAfterSut)
        Me.Panel42.Controls.Add(Me.txtTotalChaluAfterSut)
        Me.Panel42.Controls.Add(Me.txtAllTotal)
        Me.Panel42.Controls.Add(Me.txtTotalThakitAfterSut)
        Me.Panel42.Controls.Add(Me.txtTotalChalu)
        Me.Panel42.Controls.Add(Me.Label75)
        Me.Panel42.Controls.Add(Me.txtTotalThakit)
        Me.Panel42.Controls.Add(Me.Label51)
        Me.Panel42.Controls.Add(Me.Label49)
        Me.Panel42.Controls.Add(Me.Label48)
        Me.Panel42.Controls.Add(Me.Label46)
        Me.Panel42.Controls.Add(Me.Label45)
        Me.Panel42.Controls.Add(Me.Label44)
        Me.Panel42.Controls.Add(Me.Panel57)
        Me.Panel42.Controls.Add(Me.Panel56)
        Me.Panel42.Controls.Add(Me.Panel55)
        Me.Panel42.Controls.Add(Me.Panel54)
        Me.Panel42.Controls.Add(Me.Panel53)
        Me.Panel42.Controls.Add(Me.Panel52)
        Me.Panel42.Controls.Add(Me.txtTotalToiletkar)
        Me.Panel42.Controls.Add(Me.txtChaluToiletkar)
        Me.Panel42.Controls.Add(Me.txtPendingToiletkar)
        Me.Panel42.Controls.Add(Me.txtTotalSafaikar)
        Me.Panel42.Controls.Add(Me.txtChaluSafaikar)
        Me.Panel42.Controls.Add(Me.txtPendingSafaikar)
        Me.Panel42.Controls.Add(Me.txtTotalVisheshPanikar)
        Me.Panel42.Controls.Add(Me.txtChaluVisheshPanikar)
        Me.Panel42.Controls.Add(Me.txtPendingVisheshPanikar)
        Me.Panel42.Controls.Add(Me.txtTotalSamanyPanikar)
        Me.Panel42.Controls.Add(Me.txtChaluSamanyPanikar)
        Me.Panel42.Controls.Add(Me.txtPendingSamanyPanikar)
        Me.Panel42.Controls.Add(Me.txtTotalArogya)
        Me.Panel42.Controls.Add(Me.txtChaluArogya)
        Me.Panel42.Controls.Add(Me.txtPendingArogya)
        Me.Panel42.Controls.Add(Me.txtTotalDiwa)
        Me.Panel42.Controls.Add(Me.txtChaluDiwa)
        Me.Panel42.Controls.Add(Me.txtPendingDiwa)
        Me.Panel42.Controls.Add(Me.Panel51)
        Me.Panel42.Controls.Add(Me.Label43)
        Me.Panel42.Controls.Add(Me.Label42)
        Me.Panel42.Controls.Add(Me.Label41)
        Me.Panel42.Controls.Add(Me.Label40)
        Me.Panel42.Controls.Add(Me.Label38)
        Me.Panel42.Controls.Add(Me.Label37)
        Me.Panel42.Controls.Add(Me.txtTotalGhar)
        Me.Panel42.Controls.Add(Me.txtChaluGhar)
        Me.Panel42.Controls.Add(Me.txtDand)
        Me.Panel42.Controls.Add(Me.Label36)
        Me.Panel42.Controls.Add(Me.txtPendingGhar)
        Me.Panel42.Controls.Add(Me.Label60)
        Me.Panel42.Location = New System.Drawing.Point(452, 64)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(461, 531)
        Me.Panel42.TabIndex = 160
        '
        'Panel58
        '
        Me.Panel58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel58.Location = New System.Drawing.Point(3, 493)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(453, 2)
        Me.Panel58.TabIndex = 227
        '
        'txtTotalSut
        '
        Me.txtTotalSut.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalSut.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalSut.Location = New System.Drawing.Point(363, 464)
        Me.txtTotalSut.Name = "txtTotalSut"
        Me.txtTotalSut.ReadOnly = True
        Me.txtTotalSut.Size = New System.Drawing.Size(85, 25)
        Me.txtTotalSut.TabIndex = 226
        '
        'txtChaluSut
        '
        Me.txtChaluSut.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChaluSut.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChaluSut.Location = New System.Drawing.Point(268, 464)
        Me.txtChaluSut.Name = "txtChaluSut"
        Me.txtChaluSut.Size = New System.Drawing.Size(85, 25)
        Me.txtChaluSut.TabIndex = 225
        '
        'txtPendingSut
        '
        Me.txtPendingSut.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPendingSut.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPendingSut.Location = New System.Drawing.Point(110, 464)
        Me.txtPendingSut.Name = "txtPendingSut"
        Me.txtPendingSut.Size = New System.Drawing.Size(85, 25)
        Me.txtPendingSut.TabIndex = 224
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.White
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel40.Controls.Add(Me.btnCalculateBalance)
        Me.Panel40.Controls.Add(Me.lblPavtiRowIndex)
        Me.Panel40.Controls.Add(Me.Label56)
        Me.Panel40.Controls.Add(Me.txtPavtiNo1)
        Me.Panel40.Controls.Add(Me.txtPavtiBookNo1)
        Me.Panel40.Controls.Add(Me.Label55)
        Me.Panel40.Controls.Add(Me.Label54)
        Me.Panel40.Controls.Add(Me.Label53)
        Me.Panel40.Controls.Add(Me.dtPavtiDate1)
        Me.Panel40.Controls.Add(Me.txtTrID)
        Me.Panel40.Controls.Add(Me.cmbPaymentMode)
        Me.Panel40.Controls.Add(Me.Label52)
        Me.Panel40.Location = New System.Drawing.Point(0, 0)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(458, 177)
        Me.Panel40.TabIndex = 222
        '
        'btnCalculateBalance
        '
        Me.btnCalculateBalance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCalculateBalance.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculateBalance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCalculateBalance.Location = New System.Drawing.Point(315, 89)
        Me.btnCalculateBalance.Name = "btnCalculateBalance"
        Me.btnCalculateBalance.Size = New System.Drawing.Size(107, 51)
        Me.btnCalculateBalance.TabIndex = 232
        Me.btnCalculateBalance.Text = "बदल सेव्ह करा"
        Me.btnCalculateBalance.UseVisualStyleBackColor = False
        Me.btnCalculateBalance.Visible = False
        '
        'lblPavtiRowIndex
        '
        Me.lblPavtiRowIndex.AutoSize = True
        Me.lblPavtiRowIndex.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPavtiRowIndex.Location = New System.Drawing.Point(350, 50)
        Me.lblPavtiRowIndex.Name = "lblPavtiRowIndex"
        Me.lblPavtiRowIndex.Size = New System.Drawing.Size(30, 23)
        Me.lblPavtiRowIndex.TabIndex = 231
        Me.lblPavtiRowIndex.Text = "...."
        Me.lblPavtiRowIndex.Visible = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(1, 147)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(85, 16)
        Me.Label56.TabIndex = 230
        Me.Label56.Text = "UTR / TR ID :"
        '
        'txtPavtiNo1
        '
        Me.txtPavtiNo1.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPavtiNo1.Location = New System.Drawing.Point(90, 6)
        Me.txtPavtiNo1.Name = "txtPavtiNo1"
        Me.txtPavtiNo1.ReadOnly = True
        Me.txtPavtiNo1.Size = New System.Drawing.Size(146, 27)
        Me.txtPavtiNo1.TabIndex = 229
        '
        'txtPavtiBookNo1
        '
        Me.txtPavtiBookNo1.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPavtiBookNo1.Location = New System.Drawing.Point(90, 80)
        Me.txtPavtiBookNo1.Name = "txtPavtiBookNo1"
        Me.txtPavtiBookNo1.Size = New System.Drawing.Size(146, 27)
        Me.txtPavtiBookNo1.TabIndex = 228
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(10, 80)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(76, 23)
        Me.Label55.TabIndex = 227
        Me.Label55.Text = "पा. बु. क्र :"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(35, 7)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(51, 23)
        Me.Label54.TabIndex = 226
        Me.Label54.Text = "पा.क्र :"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(26, 44)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(60, 23)
        Me.Label53.TabIndex = 225
        Me.Label53.Text = "दिनांक :"
        '
        'dtPavtiDate1
        '
        Me.dtPavtiDate1.CustomFormat = "dd/MM/yyyy"
        Me.dtPavtiDate1.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPavtiDate1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtPavtiDate1.Location = New System.Drawing.Point(90, 44)
        Me.dtPavtiDate1.Name = "dtPavtiDate1"
        Me.dtPavtiDate1.Size = New System.Drawing.Size(146, 28)
        Me.dtPavtiDate1.TabIndex = 224
        '
        'txtTrID
        '
        Me.txtTrID.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTrID.Location = New System.Drawing.Point(90, 143)
        Me.txtTrID.Name = "txtTrID"
        Me.txtTrID.Size = New System.Drawing.Size(361, 29)
        Me.txtTrID.TabIndex = 223
        '
        'cmbPaymentMode
        '
        Me.cmbPaymentMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPaymentMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPaymentMode.ForeColor = System.Drawing.Color.Purple
        Me.cmbPaymentMode.FormattingEnabled = True
        Me.cmbPaymentMode.ItemHeight = 16
        Me.cmbPaymentMode.Items.AddRange(New Object() {"Cash", "UPI", "Cheque", "Net Banking", "Other"})
        Me.cmbPaymentMode.Location = New System.Drawing.Point(90, 113)
        Me.cmbPaymentMode.Name = "cmbPaymentMode"
        Me.cmbPaymentMode.Size = New System.Drawing.Size(146, 24)
        Me.cmbPaymentMode.TabIndex = 222
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(5, 113)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(81, 23)
        Me.Label52.TabIndex = 221
        Me.Label52.Text = "पेमेंट मोड :"
        '
        'txtTotalDandAfterSut
        '
        Me.txtTotalDandAfterSut.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalDandAfterSut.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalDandAfterSut.Location = New System.Drawing.Point(203, 500)
        Me.txtTotalDandAfterSut.Name = "txtTotalDandAfterSut"
        Me.txtTotalDandAfterSut.ReadOnly = True
        Me.txtTotalDandAfterSut.Size = New System.Drawing.Size(57, 25)
        Me.txtTotalDandAfterSut.TabIndex = 209
        '
        'txtTotalDand
        '
        Me.txtTotalDand.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalDand.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalDand.Location = New System.Drawing.Point(203, 436)
        Me.txtTotalDand.Name = "txtTotalDand"
        Me.txtTotalDand.ReadOnly = True
        Me.txtTotalDand.Size = New System.Drawing.Size(57, 25)
        Me.txtTotalDand.TabIndex = 209
        '
        'txtAllTotalAfterSut
        '
        Me.txtAllTotalAfterSut.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAllTotalAfterSut.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAllTotalAfterSut.Location = New System.Drawing.Point(363, 500)
        Me.txtAllTotalAfterSut.Name = "txtAllTotalAfterSut"
        Me.txtAllTotalAfterSut.ReadOnly = True
        Me.txtAllTotalAfterSut.Size = New System.Drawing.Size(85, 25)
        Me.txtAllTotalAfterSut.TabIndex = 208
        '
        'txtTotalChaluAfterSut
        '
        Me.txtTotalChaluAfterSut.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalChaluAfterSut.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalChaluAfterSut.Location = New System.Drawing.Point(268, 500)
        Me.txtTotalChaluAfterSut.Name = "txtTotalChaluAfterSut"
        Me.txtTotalChaluAfterSut.ReadOnly = True
        Me.txtTotalChaluAfterSut.Size = New System.Drawing.Size(85, 25)
        Me.txtTotalChaluAfterSut.TabIndex = 207
        '
        'txtAllTotal
        '
        Me.txtAllTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAllTotal.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAllTotal.Location = New System.Drawing.Point(363, 436)
        Me.txtAllTotal.Name = "txtAllTotal"
        Me.txtAllTotal.ReadOnly = True
        Me.txtAllTotal.Size = New System.Drawing.Size(85, 25)
        Me.txtAllTotal.TabIndex = 208
        '
        'txtTotalThakitAfterSut
        '
        Me.txtTotalThakitAfterSut.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalThakitAfterSut.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalThakitAfterSut.Location = New System.Drawing.Point(110, 500)
        Me.txtTotalThakitAfterSut.Name = "txtTotalThakitAfterSut"
        Me.txtTotalThakitAfterSut.ReadOnly = True
        Me.txtTotalThakitAfterSut.Size = New System.Drawing.Size(85, 25)
        Me.txtTotalThakitAfterSut.TabIndex = 206
        '
        'txtTotalChalu
        '
        Me.txtTotalChalu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalChalu.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalChalu.Location = New System.Drawing.Point(268, 436)
        Me.txtTotalChalu.Name = "txtTotalChalu"
        Me.txtTotalChalu.ReadOnly = True
        Me.txtTotalChalu.Size = New System.Drawing.Size(85, 25)
        Me.txtTotalChalu.TabIndex = 207
        '
        'Label75
        '
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(1, 500)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(103, 25)
        Me.Label75.TabIndex = 205
        Me.Label75.Text = "एकूण :"
        '
        'txtTotalThakit
        '
        Me.txtTotalThakit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalThakit.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalThakit.Location = New System.Drawing.Point(110, 436)
        Me.txtTotalThakit.Name = "txtTotalThakit"
        Me.txtTotalThakit.ReadOnly = True
        Me.txtTotalThakit.Size = New System.Drawing.Size(85, 25)
        Me.txtTotalThakit.TabIndex = 206
        '
        'Label51
        '
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(1, 436)
        Me.Label51.Name = "Label51"
    End Sub

End Class
