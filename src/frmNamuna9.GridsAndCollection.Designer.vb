Partial Class frmNamuna9
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNamuna9))
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'Label51
        '
        Me.Label51.Size = New System.Drawing.Size(103, 25)
        Me.Label51.TabIndex = 205
        Me.Label51.Text = "एकूण :"
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Black
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(359, 179)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(93, 30)
        Me.Label49.TabIndex = 203
        Me.Label49.Text = "एकूण"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Black
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(265, 179)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(92, 30)
        Me.Label48.TabIndex = 202
        Me.Label48.Text = "चालू"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Black
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(200, 179)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(64, 30)
        Me.Label46.TabIndex = 201
        Me.Label46.Text = "दंड"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Black
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(105, 179)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(93, 30)
        Me.Label45.TabIndex = 200
        Me.Label45.Text = "थकीत"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Black
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(0, 179)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(105, 30)
        Me.Label44.TabIndex = 199
        Me.Label44.Text = "कराचा प्रकार "
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel57
        '
        Me.Panel57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel57.Location = New System.Drawing.Point(0, 209)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(453, 2)
        Me.Panel57.TabIndex = 198
        '
        'Panel56
        '
        Me.Panel56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel56.Location = New System.Drawing.Point(0, 430)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(453, 2)
        Me.Panel56.TabIndex = 197
        '
        'Panel55
        '
        Me.Panel55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel55.Location = New System.Drawing.Point(451, 180)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(2, 350)
        Me.Panel55.TabIndex = 196
        '
        'Panel54
        '
        Me.Panel54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel54.Location = New System.Drawing.Point(357, 179)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(2, 350)
        Me.Panel54.TabIndex = 195
        '
        'Panel53
        '
        Me.Panel53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel53.Location = New System.Drawing.Point(263, 179)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(2, 350)
        Me.Panel53.TabIndex = 194
        '
        'Panel52
        '
        Me.Panel52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel52.Location = New System.Drawing.Point(198, 181)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(2, 350)
        Me.Panel52.TabIndex = 193
        '
        'txtTotalToiletkar
        '
        Me.txtTotalToiletkar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtTotalToiletkar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalToiletkar.Location = New System.Drawing.Point(363, 402)
        Me.txtTotalToiletkar.Name = "txtTotalToiletkar"
        Me.txtTotalToiletkar.ReadOnly = True
        Me.txtTotalToiletkar.Size = New System.Drawing.Size(85, 25)
        Me.txtTotalToiletkar.TabIndex = 192
        '
        'txtChaluToiletkar
        '
        Me.txtChaluToiletkar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtChaluToiletkar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChaluToiletkar.Location = New System.Drawing.Point(268, 402)
        Me.txtChaluToiletkar.Name = "txtChaluToiletkar"
        Me.txtChaluToiletkar.Size = New System.Drawing.Size(85, 25)
        Me.txtChaluToiletkar.TabIndex = 191
        '
        'txtPendingToiletkar
        '
        Me.txtPendingToiletkar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtPendingToiletkar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPendingToiletkar.Location = New System.Drawing.Point(110, 402)
        Me.txtPendingToiletkar.Name = "txtPendingToiletkar"
        Me.txtPendingToiletkar.Size = New System.Drawing.Size(85, 25)
        Me.txtPendingToiletkar.TabIndex = 190
        '
        'txtTotalSafaikar
        '
        Me.txtTotalSafaikar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtTotalSafaikar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalSafaikar.Location = New System.Drawing.Point(363, 370)
        Me.txtTotalSafaikar.Name = "txtTotalSafaikar"
        Me.txtTotalSafaikar.ReadOnly = True
        Me.txtTotalSafaikar.Size = New System.Drawing.Size(85, 25)
        Me.txtTotalSafaikar.TabIndex = 189
        '
        'txtChaluSafaikar
        '
        Me.txtChaluSafaikar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtChaluSafaikar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChaluSafaikar.Location = New System.Drawing.Point(268, 370)
        Me.txtChaluSafaikar.Name = "txtChaluSafaikar"
        Me.txtChaluSafaikar.Size = New System.Drawing.Size(85, 25)
        Me.txtChaluSafaikar.TabIndex = 188
        '
        'txtPendingSafaikar
        '
        Me.txtPendingSafaikar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtPendingSafaikar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPendingSafaikar.Location = New System.Drawing.Point(110, 370)
        Me.txtPendingSafaikar.Name = "txtPendingSafaikar"
        Me.txtPendingSafaikar.Size = New System.Drawing.Size(85, 25)
        Me.txtPendingSafaikar.TabIndex = 187
        '
        'txtTotalVisheshPanikar
        '
        Me.txtTotalVisheshPanikar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtTotalVisheshPanikar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalVisheshPanikar.Location = New System.Drawing.Point(363, 338)
        Me.txtTotalVisheshPanikar.Name = "txtTotalVisheshPanikar"
        Me.txtTotalVisheshPanikar.ReadOnly = True
        Me.txtTotalVisheshPanikar.Size = New System.Drawing.Size(85, 25)
        Me.txtTotalVisheshPanikar.TabIndex = 186
        '
        'txtChaluVisheshPanikar
        '
        Me.txtChaluVisheshPanikar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtChaluVisheshPanikar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChaluVisheshPanikar.Location = New System.Drawing.Point(268, 338)
        Me.txtChaluVisheshPanikar.Name = "txtChaluVisheshPanikar"
        Me.txtChaluVisheshPanikar.Size = New System.Drawing.Size(85, 25)
        Me.txtChaluVisheshPanikar.TabIndex = 185
        '
        'txtPendingVisheshPanikar
        '
        Me.txtPendingVisheshPanikar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtPendingVisheshPanikar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPendingVisheshPanikar.Location = New System.Drawing.Point(110, 338)
        Me.txtPendingVisheshPanikar.Name = "txtPendingVisheshPanikar"
        Me.txtPendingVisheshPanikar.Size = New System.Drawing.Size(85, 25)
        Me.txtPendingVisheshPanikar.TabIndex = 184
        '
        'txtTotalSamanyPanikar
        '
        Me.txtTotalSamanyPanikar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtTotalSamanyPanikar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalSamanyPanikar.Location = New System.Drawing.Point(363, 306)
        Me.txtTotalSamanyPanikar.Name = "txtTotalSamanyPanikar"
        Me.txtTotalSamanyPanikar.ReadOnly = True
        Me.txtTotalSamanyPanikar.Size = New System.Drawing.Size(85, 25)
        Me.txtTotalSamanyPanikar.TabIndex = 183
        '
        'txtChaluSamanyPanikar
        '
        Me.txtChaluSamanyPanikar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtChaluSamanyPanikar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChaluSamanyPanikar.Location = New System.Drawing.Point(268, 306)
        Me.txtChaluSamanyPanikar.Name = "txtChaluSamanyPanikar"
        Me.txtChaluSamanyPanikar.Size = New System.Drawing.Size(85, 25)
        Me.txtChaluSamanyPanikar.TabIndex = 182
        '
        'txtPendingSamanyPanikar
        '
        Me.txtPendingSamanyPanikar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtPendingSamanyPanikar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPendingSamanyPanikar.Location = New System.Drawing.Point(110, 306)
        Me.txtPendingSamanyPanikar.Name = "txtPendingSamanyPanikar"
        Me.txtPendingSamanyPanikar.Size = New System.Drawing.Size(85, 25)
        Me.txtPendingSamanyPanikar.TabIndex = 181
        '
        'txtTotalArogya
        '
        Me.txtTotalArogya.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtTotalArogya.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalArogya.Location = New System.Drawing.Point(363, 274)
        Me.txtTotalArogya.Name = "txtTotalArogya"
        Me.txtTotalArogya.ReadOnly = True
        Me.txtTotalArogya.Size = New System.Drawing.Size(85, 25)
        Me.txtTotalArogya.TabIndex = 180
        '
        'txtChaluArogya
        '
        Me.txtChaluArogya.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtChaluArogya.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChaluArogya.Location = New System.Drawing.Point(268, 274)
        Me.txtChaluArogya.Name = "txtChaluArogya"
        Me.txtChaluArogya.Size = New System.Drawing.Size(85, 25)
        Me.txtChaluArogya.TabIndex = 179
        '
        'txtPendingArogya
        '
        Me.txtPendingArogya.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtPendingArogya.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPendingArogya.Location = New System.Drawing.Point(110, 274)
        Me.txtPendingArogya.Name = "txtPendingArogya"
        Me.txtPendingArogya.Size = New System.Drawing.Size(85, 25)
        Me.txtPendingArogya.TabIndex = 178
        '
        'txtTotalDiwa
        '
        Me.txtTotalDiwa.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtTotalDiwa.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txtTotalDiwa.Location = New System.Drawing.Point(363, 243)
        Me.txtTotalDiwa.Name = "txtTotalDiwa"
        Me.txtTotalDiwa.ReadOnly = True
        Me.txtTotalDiwa.Size = New System.Drawing.Size(85, 25)
        Me.txtTotalDiwa.TabIndex = 177
        '
        'txtChaluDiwa
        '
        Me.txtChaluDiwa.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtChaluDiwa.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txtChaluDiwa.Location = New System.Drawing.Point(268, 243)
        Me.txtChaluDiwa.Name = "txtChaluDiwa"
        Me.txtChaluDiwa.Size = New System.Drawing.Size(85, 25)
        Me.txtChaluDiwa.TabIndex = 176
        '
        'txtPendingDiwa
        '
        Me.txtPendingDiwa.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtPendingDiwa.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPendingDiwa.Location = New System.Drawing.Point(110, 243)
        Me.txtPendingDiwa.Name = "txtPendingDiwa"
        Me.txtPendingDiwa.Size = New System.Drawing.Size(85, 25)
        Me.txtPendingDiwa.TabIndex = 174
        '
        'Panel51
        '
        Me.Panel51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel51.Location = New System.Drawing.Point(105, 179)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(2, 350)
        Me.Panel51.TabIndex = 173
        '
        'Label43
        '
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(1, 402)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(103, 25)
        Me.Label43.TabIndex = 172
        Me.Label43.Text = "शौ. कर :"
        '
        'Label42
        '
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(1, 370)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(103, 25)
        Me.Label42.TabIndex = 171
        Me.Label42.Text = "सफाईकर :"
        '
        'Label41
        '
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(1, 338)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(103, 25)
        Me.Label41.TabIndex = 170
        Me.Label41.Text = "वि. पाणीकर :"
        '
        'Label40
        '
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(1, 306)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(103, 25)
        Me.Label40.TabIndex = 169
        Me.Label40.Text = "सा. पाणीकर :"
        '
        'Label38
        '
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(1, 274)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(103, 25)
        Me.Label38.TabIndex = 168
        Me.Label38.Text = "आरोग्यकर :"
        '
        'Label37
        '
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(1, 243)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(103, 25)
        Me.Label37.TabIndex = 167
        Me.Label37.Text = "दिवाकर :"
        '
        'txtTotalGhar
        '
        Me.txtTotalGhar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtTotalGhar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalGhar.Location = New System.Drawing.Point(363, 214)
        Me.txtTotalGhar.Name = "txtTotalGhar"
        Me.txtTotalGhar.ReadOnly = True
        Me.txtTotalGhar.Size = New System.Drawing.Size(85, 25)
        Me.txtTotalGhar.TabIndex = 166
        '
        'txtChaluGhar
        '
        Me.txtChaluGhar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtChaluGhar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChaluGhar.Location = New System.Drawing.Point(268, 214)
        Me.txtChaluGhar.Name = "txtChaluGhar"
        Me.txtChaluGhar.Size = New System.Drawing.Size(85, 25)
        Me.txtChaluGhar.TabIndex = 165
        '
        'txtDand
        '
        Me.txtDand.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtDand.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDand.Location = New System.Drawing.Point(203, 214)
        Me.txtDand.Name = "txtDand"
        Me.txtDand.Size = New System.Drawing.Size(57, 25)
        Me.txtDand.TabIndex = 164
        '
        'Label36
        '
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(1, 214)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(103, 27)
        Me.Label36.TabIndex = 163
        Me.Label36.Text = "घरकर :"
        '
        'txtPendingGhar
        '
        Me.txtPendingGhar.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtPendingGhar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPendingGhar.Location = New System.Drawing.Point(110, 214)
        Me.txtPendingGhar.Name = "txtPendingGhar"
        Me.txtPendingGhar.Size = New System.Drawing.Size(85, 25)
        Me.txtPendingGhar.TabIndex = 162
        '
        'Label60
        '
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(1, 464)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(103, 25)
        Me.Label60.TabIndex = 223
        Me.Label60.Text = "सवलत (66%) :"
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(3, 64)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(447, 23)
        Me.Label35.TabIndex = 159
        Me.Label35.Text = "मागील केलेले पेमेंट "
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel43.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel43.Location = New System.Drawing.Point(334, 2)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(1, 171)
        Me.Panel43.TabIndex = 140
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel44.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel44.Location = New System.Drawing.Point(0, 2)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(1, 171)
        Me.Panel44.TabIndex = 139
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel45.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel45.Location = New System.Drawing.Point(0, 1)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(335, 1)
        Me.Panel45.TabIndex = 146
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel47.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel47.Location = New System.Drawing.Point(0, 0)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(335, 1)
        Me.Panel47.TabIndex = 144
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel48.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel48.Location = New System.Drawing.Point(0, 173)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(335, 1)
        Me.Panel48.TabIndex = 141
        '
        'Panel49
        '
        Me.Panel49.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel49.Location = New System.Drawing.Point(0, 61)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(920, 1)
        Me.Panel49.TabIndex = 134
        '
        'Panel41
        '
        Me.Panel41.BackgroundImage = My.Resources.Resources.mdi_bg
        Me.Panel41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel41.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel41.Location = New System.Drawing.Point(0, 706)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(1627, 3)
        Me.Panel41.TabIndex = 148
        '
        'dg1
        '
        Me.dg1.AllowUserToAddRows = False
        Me.dg1.AllowUserToDeleteRows = False
        Me.dg1.AllowUserToResizeColumns = False
        Me.dg1.AllowUserToResizeRows = False
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle44.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle44.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle44
        Me.dg1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle45.BackColor = System.Drawing.Color.Indigo
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle45.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle45
        Me.dg1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dg1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColID, Me.ColSRNo, Me.ColPropNo, Me.ColName, Me.ColPendingGhar, Me.ColDand, Me.colChaluGhar, Me.colTotalGhar, Me.ColPendingDiwa, Me.colChaluDiwa, Me.colTotalDiwa, Me.colPendingHelth, Me.ColChaluHelth, Me.ColTotalHelth, Me.colPendingWater, Me.ColChaluWater, Me.colTotalPani, Me.colPendingWaterVishesh, Me.ColChaluWaterVishesh, Me.colTotalPaniVishesh, Me.colThakitSafai, Me.ColChaluSafai, Me.ColTotalSafai, Me.colPendingToilet, Me.colChaluToilet, Me.colTotalToilet, Me.colWarantFee, Me.ColNoticeFee, Me.colGross, Me.ColSelect, Me.ColEditMode})
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg1.DefaultCellStyle = DataGridViewCellStyle41
        Me.dg1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dg1.EnableHeadersVisualStyles = False
        Me.dg1.GridColor = System.Drawing.Color.Black
        Me.dg1.Location = New System.Drawing.Point(0, 0)
        Me.dg1.MultiSelect = False
        Me.dg1.Name = "dg1"
        Me.dg1.RowHeadersVisible = False
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle42.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle42.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle42.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.Color.Black
        Me.dg1.RowsDefaultCellStyle = DataGridViewCellStyle42
        Me.dg1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dg1.Size = New System.Drawing.Size(1627, 709)
        Me.dg1.TabIndex = 69
        '
        'ColID
        '
        Me.ColID.HeaderText = "ID"
        Me.ColID.Name = "ColID"
        '
        'ColSRNo
        '
        Me.ColSRNo.HeaderText = "अ. क्र."
        Me.ColSRNo.Name = "ColSRNo"
        '
        'ColPropNo
        '
        Me.ColPropNo.HeaderText = "मा. क्र."
        Me.ColPropNo.Name = "ColPropNo"
        '
        'ColName
        '
        Me.ColName.HeaderText = "मा. धारकाचे नाव "
        Me.ColName.Name = "ColName"
        '
        'ColPendingGhar
        '
        Me.ColPendingGhar.HeaderText = "थकीत घर"
        Me.ColPendingGhar.Name = "ColPendingGhar"
        '
        'ColDand
        '
        Me.ColDand.HeaderText = "दंड"
        Me.ColDand.Name = "ColDand"
        '
        'colChaluGhar
        '
        Me.colChaluGhar.HeaderText = "चालू घर"
        Me.colChaluGhar.Name = "colChaluGhar"
        '
        'colTotalGhar
        '
        Me.colTotalGhar.HeaderText = "एकूण घर"
        Me.colTotalGhar.Name = "colTotalGhar"
        '
        'ColPendingDiwa
        '
        Me.ColPendingDiwa.HeaderText = "थकीत दिवा"
        Me.ColPendingDiwa.Name = "ColPendingDiwa"
        '
        'colChaluDiwa
        '
        Me.colChaluDiwa.HeaderText = "चालू दिवा"
        Me.colChaluDiwa.Name = "colChaluDiwa"
        '
        'colTotalDiwa
        '
        Me.colTotalDiwa.HeaderText = "एकूण दिवा"
        Me.colTotalDiwa.Name = "colTotalDiwa"
        '
        'colPendingHelth
        '
        Me.colPendingHelth.HeaderText = "थकीत आ.कर"
        Me.colPendingHelth.Name = "colPendingHelth"
        '
        'ColChaluHelth
        '
        Me.ColChaluHelth.HeaderText = "चालू आ.कर"
        Me.ColChaluHelth.Name = "ColChaluHelth"
        '
        'ColTotalHelth
        '
        Me.ColTotalHelth.HeaderText = "एकूण आ.कर"
        Me.ColTotalHelth.Name = "ColTotalHelth"
        '
        'colPendingWater
        '
        Me.colPendingWater.HeaderText = "थकीत सा.पाणी"
        Me.colPendingWater.Name = "colPendingWater"
        '
        'ColChaluWater
        '
        Me.ColChaluWater.HeaderText = "चालू सा.पाणी"
        Me.ColChaluWater.Name = "ColChaluWater"
        '
        'colTotalPani
        '
        Me.colTotalPani.HeaderText = "एकूण सा.पाणी"
        Me.colTotalPani.Name = "colTotalPani"
        '
        'colPendingWaterVishesh
        '
        Me.colPendingWaterVishesh.HeaderText = "थकीत वि.पाणी"
        Me.colPendingWaterVishesh.Name = "colPendingWaterVishesh"
        '
        'ColChaluWaterVishesh
        '
        Me.ColChaluWaterVishesh.HeaderText = "चालु वि.पाणी"
        Me.ColChaluWaterVishesh.Name = "ColChaluWaterVishesh"
        '
        'colTotalPaniVishesh
        '
        Me.colTotalPaniVishesh.HeaderText = "एकूण वि.पाणी"
        Me.colTotalPaniVishesh.Name = "colTotalPaniVishesh"
        '
        'colThakitSafai
        '
        Me.colThakitSafai.HeaderText = "थकीत सफाई"
        Me.colThakitSafai.Name = "colThakitSafai"
        '
        'ColChaluSafai
        '
        Me.ColChaluSafai.HeaderText = "चालू सफाई"
        Me.ColChaluSafai.Name = "ColChaluSafai"
        '
        'ColTotalSafai
        '
        Me.ColTotalSafai.HeaderText = "एकूण सफाई"
        Me.ColTotalSafai.Name = "ColTotalSafai"
        '
        'colPendingToilet
        '
        Me.colPendingToilet.HeaderText = "थकीत शौ.कर"
        Me.colPendingToilet.Name = "colPendingToilet"
        '
        'colChaluToilet
        '
        Me.colChaluToilet.HeaderText = "चालू शौ.कर"
        Me.colChaluToilet.Name = "colChaluToilet"
        '
        'colTotalToilet
        '
        Me.colTotalToilet.HeaderText = "एकूण शौ.कर"
        Me.colTotalToilet.Name = "colTotalToilet"
        '
        'colWarantFee
        '
        Me.colWarantFee.HeaderText = "वारंट फी"
        Me.colWarantFee.Name = "colWarantFee"
        '
        'ColNoticeFee
        '
        Me.ColNoticeFee.HeaderText = "नोटीस फी"
        Me.ColNoticeFee.Name = "ColNoticeFee"
        '
        'colGross
        '
        Me.colGross.HeaderText = "एकूण"
        Me.colGross.Name = "colGross"
        '
        'ColSelect
        '
        Me.ColSelect.HeaderText = "X"
        Me.ColSelect.Name = "ColSelect"
        Me.ColSelect.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColSelect.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ColSelect.Visible = False
        '
        'ColEditMode
        '
        Me.ColEditMode.HeaderText = "Edit"
        Me.ColEditMode.Name = "ColEditMode"
        Me.ColEditMode.Visible = False
        '
        'dgNamuna9Total
        '
        Me.dgNamuna9Total.AllowUserToAddRows = False
        Me.dgNamuna9Total.AllowUserToDeleteRows = False
        Me.dgNamuna9Total.AllowUserToResizeColumns = False
        Me.dgNamuna9Total.AllowUserToResizeRows = False
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle46.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle46.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle46.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle46.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle46.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgNamuna9Total.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle46
        Me.dgNamuna9Total.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.BackColor = System.Drawing.Color.Indigo
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle47.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle47.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle47.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgNamuna9Total.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle47
        Me.dgNamuna9Total.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgNamuna9Total.ColumnHeadersVisible = False
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle48.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle48.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgNamuna9Total.DefaultCellStyle = DataGridViewCellStyle48
        Me.dgNamuna9Total.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dgNamuna9Total.EnableHeadersVisualStyles = False
        Me.dgNamuna9Total.GridColor = System.Drawing.Color.Black
        Me.dgNamuna9Total.Location = New System.Drawing.Point(0, 709)
        Me.dgNamuna9Total.MultiSelect = False
        Me.dgNamuna9Total.Name = "dgNamuna9Total"
        Me.dgNamuna9Total.ReadOnly = True
        Me.dgNamuna9Total.RowHeadersVisible = False
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle49.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle49.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle49.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle49.SelectionForeColor = System.Drawing.Color.Black
        Me.dgNamuna9Total.RowsDefaultCellStyle = DataGridViewCellStyle49
        Me.dgNamuna9Total.Size = New System.Drawing.Size(1627, 28)
        Me.dgNamuna9Total.TabIndex = 137
        '
        'pnlVasuli
        '
        Me.pnlVasuli.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlVasuli.Controls.Add(Me.dgNamuna10)
        Me.pnlVasuli.Controls.Add(Me.pnlVasuliDetails)
        Me.pnlVasuli.Controls.Add(Me.pnlButton)
        Me.pnlVasuli.Controls.Add(Me.Panel34)
        Me.pnlVasuli.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlVasuli.Location = New System.Drawing.Point(0, 737)
        Me.pnlVasuli.Name = "pnlVasuli"
        Me.pnlVasuli.Size = New System.Drawing.Size(1627, 128)
        Me.pnlVasuli.TabIndex = 136
        '
        'dgNamuna10
        '
        Me.dgNamuna10.AllowUserToAddRows = False
        Me.dgNamuna10.AllowUserToDeleteRows = False
        Me.dgNamuna10.AllowUserToResizeColumns = False
        Me.dgNamuna10.AllowUserToResizeRows = False
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle50.BackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle50.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle50.NullValue = Nothing
        DataGridViewCellStyle50.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle50.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle50.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgNamuna10.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle50
        Me.dgNamuna10.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle51.BackColor = System.Drawing.Color.Indigo
        DataGridViewCellStyle51.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle51.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle51.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle51.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle51.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgNamuna10.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle51
        Me.dgNamuna10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgNamuna10.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColDBID, Me.colVasuliSR, Me.colVasuliTitle, Me.ColVasuliThakitGhar, Me.colVasuliDand, Me.colVasuliChaluGhar, Me.colVasuliEkunGhar, Me.colVasuliThakitDiwa, Me.colVasuliChaluDiwa, Me.colVasuliEkunDiwa, Me.colVasuliThakitHelthKar, Me.colVasuliChaluHelthKar, Me.colVasuliEkunHelthKar, Me.colVasuliThakitPaniKar, Me.colVasuliChaluPaniKar, Me.colVasuliEkunPanikar, Me.colVasuliThakitPaniKarVishesh, Me.colVasuliChaluPaniKarVishesh, Me.colVasuliEkunPaniKarVishesh, Me.colVasuliThakitSafai, Me.colVasuliChaluSafai, Me.colVasuliEkunSafai, Me.ColSut, Me.colVasuliEkun})
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle52.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle52.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle52.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle52.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle52.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgNamuna10.DefaultCellStyle = DataGridViewCellStyle52
        Me.dgNamuna10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgNamuna10.EnableHeadersVisualStyles = False
        Me.dgNamuna10.GridColor = System.Drawing.Color.Black
        Me.dgNamuna10.Location = New System.Drawing.Point(0, 24)
        Me.dgNamuna10.Name = "dgNamuna10"
        Me.dgNamuna10.RowHeadersVisible = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        Me.dgNamuna10.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.dgNamuna10.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgNamuna10.Size = New System.Drawing.Size(1244, 102)
        Me.dgNamuna10.TabIndex = 157
        '
        'ColDBID
        '
        Me.ColDBID.HeaderText = "ID"
        Me.ColDBID.Name = "ColDBID"
        Me.ColDBID.Width = 30
        '
        'colVasuliSR
        '
        Me.colVasuliSR.HeaderText = "अ. क्र."
        Me.colVasuliSR.Name = "colVasuliSR"
        Me.colVasuliSR.Width = 30
        '
        'colVasuliTitle
        '
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Indigo
        Me.colVasuliTitle.DefaultCellStyle = DataGridViewCellStyle4
        Me.colVasuliTitle.HeaderText = ""
        Me.colVasuliTitle.Name = "colVasuliTitle"
        Me.colVasuliTitle.Width = 70
        '
        'ColVasuliThakitGhar
        '
        Me.ColVasuliThakitGhar.HeaderText = "थकीत घर"
        Me.ColVasuliThakitGhar.Name = "ColVasuliThakitGhar"
        Me.ColVasuliThakitGhar.Width = 40
        '
        'colVasuliDand
        '
        Me.colVasuliDand.HeaderText = "दंड"
        Me.colVasuliDand.Name = "colVasuliDand"
        Me.colVasuliDand.Width = 30
        '
        'colVasuliChaluGhar
        '
        Me.colVasuliChaluGhar.HeaderText = "चालू घर"
        Me.colVasuliChaluGhar.Name = "colVasuliChaluGhar"
        Me.colVasuliChaluGhar.Width = 40
        '
        'colVasuliEkunGhar
        '
        Me.colVasuliEkunGhar.HeaderText = "एकूण घर"
        Me.colVasuliEkunGhar.Name = "colVasuliEkunGhar"
        Me.colVasuliEkunGhar.Width = 40
        '
        'colVasuliThakitDiwa
        '
        Me.colVasuliThakitDiwa.HeaderText = "थकीत दिवा"
        Me.colVasuliThakitDiwa.Name = "colVasuliThakitDiwa"
        Me.colVasuliThakitDiwa.Width = 40
        '
        'colVasuliChaluDiwa
        '
        Me.colVasuliChaluDiwa.HeaderText = "चालू दिवा"
        Me.colVasuliChaluDiwa.Name = "colVasuliChaluDiwa"
        Me.colVasuliChaluDiwa.Width = 40
        '
        'colVasuliEkunDiwa
        '
        Me.colVasuliEkunDiwa.HeaderText = "एकूण दिवा"
        Me.colVasuliEkunDiwa.Name = "colVasuliEkunDiwa"
        Me.colVasuliEkunDiwa.Width = 40
        '
        'colVasuliThakitHelthKar
        '
        Me.colVasuliThakitHelthKar.HeaderText = "थकीत आ.कर"
        Me.colVasuliThakitHelthKar.Name = "colVasuliThakitHelthKar"
        Me.colVasuliThakitHelthKar.Width = 40
        '
        'colVasuliChaluHelthKar
        '
        Me.colVasuliChaluHelthKar.HeaderText = "चालू आ.कर"
        Me.colVasuliChaluHelthKar.Name = "colVasuliChaluHelthKar"
        Me.colVasuliChaluHelthKar.Width = 40
        '
        'colVasuliEkunHelthKar
        '
        Me.colVasuliEkunHelthKar.HeaderText = "एकूण आ.कर"
        Me.colVasuliEkunHelthKar.Name = "colVasuliEkunHelthKar"
        Me.colVasuliEkunHelthKar.Width = 40
        '
        'colVasuliThakitPaniKar
        '
        Me.colVasuliThakitPaniKar.HeaderText = "थकीत सा.पाणी"
        Me.colVasuliThakitPaniKar.Name = "colVasuliThakitPaniKar"
        Me.colVasuliThakitPaniKar.Width = 40
        '
        'colVasuliChaluPaniKar
        '
        Me.colVasuliChaluPaniKar.HeaderText = "चालू सा.पाणी"
        Me.colVasuliChaluPaniKar.Name = "colVasuliChaluPaniKar"
        Me.colVasuliChaluPaniKar.Width = 40
        '
        'colVasuliEkunPanikar
        '
        Me.colVasuliEkunPanikar.HeaderText = "एकूण सा.पाणी"
        Me.colVasuliEkunPanikar.Name = "colVasuliEkunPanikar"
        Me.colVasuliEkunPanikar.Width = 40
        '
        'colVasuliThakitPaniKarVishesh
        '
        Me.colVasuliThakitPaniKarVishesh.HeaderText = "थकीत वि.पाणी"
        Me.colVasuliThakitPaniKarVishesh.Name = "colVasuliThakitPaniKarVishesh"
        '
        'colVasuliChaluPaniKarVishesh
        '
        Me.colVasuliChaluPaniKarVishesh.HeaderText = "चालू वि.पाणी"
        Me.colVasuliChaluPaniKarVishesh.Name = "colVasuliChaluPaniKarVishesh"
        '
        'colVasuliEkunPaniKarVishesh
        '
        Me.colVasuliEkunPaniKarVishesh.HeaderText = "एकूण वि.पाणी"
        Me.colVasuliEkunPaniKarVishesh.Name = "colVasuliEkunPaniKarVishesh"
        '
        'colVasuliThakitSafai
        '
        Me.colVasuliThakitSafai.HeaderText = "थकीत सफाई"
        Me.colVasuliThakitSafai.Name = "colVasuliThakitSafai"
        Me.colVasuliThakitSafai.Width = 40
        '
        'colVasuliChaluSafai
        '
        Me.colVasuliChaluSafai.HeaderText = "चालू सफाई"
        Me.colVasuliChaluSafai.Name = "colVasuliChaluSafai"
        Me.colVasuliChaluSafai.Width = 40
        '
        'colVasuliEkunSafai
        '
        Me.colVasuliEkunSafai.HeaderText = "एकूण सफाई"
        Me.colVasuliEkunSafai.Name = "colVasuliEkunSafai"
        Me.colVasuliEkunSafai.Width = 40
        '
        'ColSut
        '
        Me.ColSut.HeaderText = "सूट"
        Me.ColSut.Name = "ColSut"
        '
        'colVasuliEkun
        '
        Me.colVasuliEkun.HeaderText = "एकूण"
        Me.colVasuliEkun.Name = "colVasuliEkun"
        Me.colVasuliEkun.Width = 60
        '
        'pnlVasuliDetails
        '
        Me.pnlVasuliDetails.Controls.Add(Me.btnPaymentHistory)
        Me.pnlVasuliDetails.Controls.Add(Me.Label34)
        Me.pnlVasuliDetails.Controls.Add(Me.txtPavtiBookNo)
        Me.pnlVasuliDetails.Controls.Add(Me.dtVasuliDate)
        Me.pnlVasuliDetails.Controls.Add(Me.Label33)
        Me.pnlVasuliDetails.Controls.Add(Me.Label32)
        Me.pnlVasuliDetails.Controls.Add(Me.txtVasuliPavtiNo)
        Me.pnlVasuliDetails.Controls.Add(Me.lblVasuliID)
        Me.pnlVasuliDetails.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlVasuliDetails.Location = New System.Drawing.Point(1244, 24)
        Me.pnlVasuliDetails.Name = "pnlVasuliDetails"
        Me.pnlVasuliDetails.Size = New System.Drawing.Size(238, 102)
        Me.pnlVasuliDetails.TabIndex = 154
        '
        'btnPaymentHistory
        '
        Me.btnPaymentHistory.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnPaymentHistory.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPaymentHistory.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPaymentHistory.Location = New System.Drawing.Point(94, 100)
        Me.btnPaymentHistory.Name = "btnPaymentHistory"
        Me.btnPaymentHistory.Size = New System.Drawing.Size(129, 41)
        Me.btnPaymentHistory.TabIndex = 162
        Me.btnPaymentHistory.Text = "मागील पावती बघा"
        Me.btnPaymentHistory.UseVisualStyleBackColor = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(5, 9)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(77, 23)
        Me.Label34.TabIndex = 161
        Me.Label34.Text = "पा.बुक क्र :"
        '
        'txtPavtiBookNo
        '
        Me.txtPavtiBookNo.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPavtiBookNo.Location = New System.Drawing.Point(83, 7)
        Me.txtPavtiBookNo.Name = "txtPavtiBookNo"
        Me.txtPavtiBookNo.Size = New System.Drawing.Size(148, 27)
        Me.txtPavtiBookNo.TabIndex = 0
        '
        'dtVasuliDate
        '
        Me.dtVasuliDate.CustomFormat = "dd/MM/yyyy"
        Me.dtVasuliDate.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtVasuliDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtVasuliDate.Location = New System.Drawing.Point(86, 70)
        Me.dtVasuliDate.Name = "dtVasuliDate"
        Me.dtVasuliDate.Size = New System.Drawing.Size(147, 28)
        Me.dtVasuliDate.TabIndex = 2
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(24, 73)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(60, 23)
        Me.Label33.TabIndex = 158
        Me.Label33.Text = "दिनांक :"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(6, 40)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(76, 23)
        Me.Label32.TabIndex = 157
        Me.Label32.Text = "पावती क्र :"
        '
        'txtVasuliPavtiNo
        '
        Me.txtVasuliPavtiNo.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVasuliPavtiNo.Location = New System.Drawing.Point(84, 38)
        Me.txtVasuliPavtiNo.Name = "txtVasuliPavtiNo"
        Me.txtVasuliPavtiNo.Size = New System.Drawing.Size(148, 27)
        Me.txtVasuliPavtiNo.TabIndex = 1
        '
        'lblVasuliID
        '
        Me.lblVasuliID.AutoSize = True
        Me.lblVasuliID.Location = New System.Drawing.Point(0, 0)
        Me.lblVasuliID.Name = "lblVasuliID"
        Me.lblVasuliID.Size = New System.Drawing.Size(13, 13)
        Me.lblVasuliID.TabIndex = 150
        Me.lblVasuliID.Text = "0"
        Me.lblVasuliID.Visible = False
        '
        'pnlButton
        '
        Me.pnlButton.Controls.Add(Me.btnSaveVasuliData)
        Me.pnlButton.Controls.Add(Me.btnPrintGharImg)
        Me.pnlButton.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlButton.Location = New System.Drawing.Point(1482, 24)
        Me.pnlButton.Name = "pnlButton"
        Me.pnlButton.Size = New System.Drawing.Size(143, 102)
        Me.pnlButton.TabIndex = 151
        '
        'btnSaveVasuliData
        '
        Me.btnSaveVasuliData.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSaveVasuliData.Image = CType(resources.GetObject("btnSaveVasuliData.Image"), System.Drawing.Image)
        Me.btnSaveVasuliData.Location = New System.Drawing.Point(11, 6)
        Me.btnSaveVasuliData.Name = "btnSaveVasuliData"
        Me.btnSaveVasuliData.Size = New System.Drawing.Size(124, 44)
        Me.btnSaveVasuliData.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnSaveVasuliData.TabIndex = 148
        Me.btnSaveVasuliData.TabStop = False
        '
        'btnPrintGharImg
        '
        Me.btnPrintGharImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrintGharImg.Image = My.Resources.Resources.PrintButtonEngish
        Me.btnPrintGharImg.Location = New System.Drawing.Point(11, 56)
        Me.btnPrintGharImg.Name = "btnPrintGharImg"
        Me.btnPrintGharImg.Size = New System.Drawing.Size(124, 46)
        Me.btnPrintGharImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrintGharImg.TabIndex = 149
        Me.btnPrintGharImg.TabStop = False
        '
        'Panel34
        '
        Me.Panel34.BackgroundImage = CType(resources.GetObject("Panel34.BackgroundImage"), System.Drawing.Image)
        Me.Panel34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel34.Controls.Add(Me.PictureBox5)
        Me.Panel34.Controls.Add(Me.pnlMinimize)
        Me.Panel34.Controls.Add(Me.PictureBox8)
        Me.Panel34.Controls.Add(Me.Label13)
        Me.Panel34.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel34.Location = New System.Drawing.Point(0, 0)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(1625, 24)
        Me.Panel34.TabIndex = 146
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox5.Image = My.Resources.Resources.DownArrow_copy
        Me.PictureBox5.Location = New System.Drawing.Point(1555, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(35, 24)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 158
        Me.PictureBox5.TabStop = False
        '
        'pnlMinimize
        '
        Me.pnlMinimize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pnlMinimize.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlMinimize.Image = My.Resources.Resources.upArrow
        Me.pnlMinimize.Location = New System.Drawing.Point(1590, 0)
        Me.pnlMinimize.Name = "pnlMinimize"
        Me.pnlMinimize.Size = New System.Drawing.Size(35, 24)
        Me.pnlMinimize.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pnlMinimize.TabIndex = 157
        Me.pnlMinimize.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(1, 0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(32, 23)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 2
        Me.PictureBox8.TabStop = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(40, 1)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(201, 21)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "नमुना १० पावती / पैसे भरणा"
        '
        'lblSql
        '
        Me.lblSql.AutoSize = True
        Me.lblSql.Location = New System.Drawing.Point(157, 48)
        Me.lblSql.Name = "lblSql"
        Me.lblSql.Size = New System.Drawing.Size(39, 13)
        Me.lblSql.TabIndex = 5
        Me.lblSql.Text = "Label8"
        Me.lblSql.Visible = False
        '
        'lblSql1
        '
        Me.lblSql1.AutoSize = True
        Me.lblSql1.Location = New System.Drawing.Point(157, 63)
        Me.lblSql1.Name = "lblSql1"
        Me.lblSql1.Size = New System.Drawing.Size(39, 13)
        Me.lblSql1.TabIndex = 6
        Me.lblSql1.Text = "Label8"
        Me.lblSql1.Visible = False
        '
        'cbDiwa1
        '
        Me.cbDiwa1.AutoSize = True
        Me.cbDiwa1.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDiwa1.ForeColor = System.Drawing.Color.Black
        Me.cbDiwa1.Location = New System.Drawing.Point(45, 121)
        Me.cbDiwa1.Name = "cbDiwa1"
        Me.cbDiwa1.Size = New System.Drawing.Size(47, 21)
        Me.cbDiwa1.TabIndex = 38
        Me.cbDiwa1.Text = "दिवा"
        Me.cbDiwa1.UseVisualStyleBackColor = True
        '
        'cbArogya1
        '
        Me.cbArogya1.AutoSize = True
        Me.cbArogya1.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbArogya1.ForeColor = System.Drawing.Color.Black
        Me.cbArogya1.Location = New System.Drawing.Point(116, 91)
        Me.cbArogya1.Name = "cbArogya1"
        Me.cbArogya1.Size = New System.Drawing.Size(60, 21)
        Me.cbArogya1.TabIndex = 39
        Me.cbArogya1.Text = "आरोग्य"
        Me.cbArogya1.UseVisualStyleBackColor = True
        '
        'cbGhar1
        '
        Me.cbGhar1.AutoSize = True
        Me.cbGhar1.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbGhar1.ForeColor = System.Drawing.Color.Black
        Me.cbGhar1.Location = New System.Drawing.Point(45, 91)
        Me.cbGhar1.Name = "cbGhar1"
        Me.cbGhar1.Size = New System.Drawing.Size(41, 21)
        Me.cbGhar1.TabIndex = 37
        Me.cbGhar1.Text = "घर"
        Me.cbGhar1.UseVisualStyleBackColor = True
        '
        'cbPani1
        '
        Me.cbPani1.AutoSize = True
        Me.cbPani1.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPani1.ForeColor = System.Drawing.Color.Black
        Me.cbPani1.Location = New System.Drawing.Point(116, 121)
        Me.cbPani1.Name = "cbPani1"
        Me.cbPani1.Size = New System.Drawing.Size(49, 21)
        Me.cbPani1.TabIndex = 40
        Me.cbPani1.Text = "पाणी"
        Me.cbPani1.UseVisualStyleBackColor = True
        '
        'btnFill1
        '
        Me.btnFill1.BackgroundImage = My.Resources.Resources.mdi_bg
        Me.btnFill1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnFill1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFill1.ForeColor = System.Drawing.Color.Navy
        Me.btnFill1.Location = New System.Drawing.Point(139, 447)
        Me.btnFill1.Name = "btnFill1"
        Me.btnFill1.Size = New System.Drawing.Size(104, 28)
        Me.btnFill1.TabIndex = 42
        Me.btnFill1.Text = "भरा"
        Me.btnFill1.UseVisualStyleBackColor = True
        Me.btnFill1.Visible = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(146, 3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 45)
        Me.Label10.TabIndex = 43
        Me.Label10.Text = "मागील बाकी चे आकडे थकीत मध्ये भरणे व दंड लावणे साठी खाली दिलेल्या पर्यायांवर म" & _
            "ार्क करा व भरा हे बटन दाबा."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnBharaImg
        '
        Me.btnBharaImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBharaImg.Image = CType(resources.GetObject("btnBharaImg.Image"), System.Drawing.Image)
        Me.btnBharaImg.Location = New System.Drawing.Point(49, 173)
        Me.btnBharaImg.Name = "btnBharaImg"
        Me.btnBharaImg.Size = New System.Drawing.Size(116, 39)
        Me.btnBharaImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnBharaImg.TabIndex = 132
        Me.btnBharaImg.TabStop = False
        '
        'btnHidePanel
        '
        Me.btnHidePanel.Location = New System.Drawing.Point(166, 97)
        Me.btnHidePanel.Name = "btnHidePanel"
        Me.btnHidePanel.Size = New System.Drawing.Size(66, 71)
        Me.btnHidePanel.TabIndex = 135
        Me.btnHidePanel.Text = ">>"
        Me.btnHidePanel.UseVisualStyleBackColor = True
        Me.btnHidePanel.Visible = False
        '
        'pnlSide
        '
        Me.pnlSide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlSide.BackColor = System.Drawing.Color.Transparent
        Me.pnlSide.Controls.Add(Me.btnHidePanel)
        Me.pnlSide.Controls.Add(Me.btnBharaImg)
        Me.pnlSide.Controls.Add(Me.btnFill1)
        Me.pnlSide.Controls.Add(Me.cbPani1)
        Me.pnlSide.Controls.Add(Me.cbGhar1)
        Me.pnlSide.Controls.Add(Me.cbArogya1)
        Me.pnlSide.Controls.Add(Me.cbDiwa1)
        Me.pnlSide.Controls.Add(Me.lblSql1)
        Me.pnlSide.Controls.Add(Me.lblSql)
        Me.pnlSide.Controls.Add(Me.Label10)
        Me.pnlSide.Location = New System.Drawing.Point(1180, 0)
        Me.pnlSide.Name = "pnlSide"
        Me.pnlSide.Size = New System.Drawing.Size(230, 0)
        Me.pnlSide.TabIndex = 135
        Me.pnlSide.Visible = False
        '
        'pnlApplyScheme
        '
        Me.pnlApplyScheme.BackColor = System.Drawing.Color.Silver
        Me.pnlApplyScheme.BackgroundImage = CType(resources.GetObject("pnlApplyScheme.BackgroundImage"), System.Drawing.Image)
        Me.pnlApplyScheme.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlApplyScheme.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlApplyScheme.Controls.Add(Me.Label76)
        Me.pnlApplyScheme.Controls.Add(Me.Panel71)
        Me.pnlApplyScheme.Controls.Add(Me.Panel70)
        Me.pnlApplyScheme.Controls.Add(Me.Panel69)
        Me.pnlApplyScheme.Controls.Add(Me.btnSearchScheme)
        Me.pnlApplyScheme.Controls.Add(Me.txtSearchScheme)
        Me.pnlApplyScheme.Controls.Add(Me.lblTotalSchemeMalmatta)
        Me.pnlApplyScheme.Location = New System.Drawing.Point(1250, 44)
        Me.pnlApplyScheme.Name = "pnlApplyScheme"
        Me.pnlApplyScheme.Size = New System.Drawing.Size(100, 102)
        Me.pnlApplyScheme.TabIndex = 183
        Me.pnlApplyScheme.Visible = False
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label76.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label76.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Location = New System.Drawing.Point(0, 31)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(0, 21)
        Me.Label76.TabIndex = 170
        Me.Label76.Text = "मालमत्ता क्र. किवा मालकाचे नाव टाका"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel71
        '
        Me.Panel71.BackColor = System.Drawing.Color.Transparent
        Me.Panel71.Controls.Add(Me.lblSutApplied)
        Me.Panel71.Controls.Add(Me.cmbSchemeID)
        Me.Panel71.Controls.Add(Me.Panel73)
        Me.Panel71.Controls.Add(Me.btnApplyScheme)
    End Sub

End Class
