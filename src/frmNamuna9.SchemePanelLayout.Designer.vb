Partial Class frmNamuna9
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNamuna9))
        Me.Panel71.Controls.Add(Me.Panel72)
        Me.Panel71.Controls.Add(Me.Label79)
        Me.Panel71.Controls.Add(Me.Label78)
        Me.Panel71.Controls.Add(Me.txtDiscount)
        Me.Panel71.Controls.Add(Me.cmbScheme)
        Me.Panel71.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel71.Location = New System.Drawing.Point(-471, 31)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(569, 69)
        Me.Panel71.TabIndex = 169
        '
        'lblSutApplied
        '
        Me.lblSutApplied.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSutApplied.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSutApplied.Location = New System.Drawing.Point(412, 44)
        Me.lblSutApplied.Name = "lblSutApplied"
        Me.lblSutApplied.Size = New System.Drawing.Size(61, 24)
        Me.lblSutApplied.TabIndex = 173
        Me.lblSutApplied.Text = "सूट (%)"
        Me.lblSutApplied.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSutApplied.Visible = False
        '
        'cmbSchemeID
        '
        Me.cmbSchemeID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSchemeID.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSchemeID.FormattingEnabled = True
        Me.cmbSchemeID.Location = New System.Drawing.Point(7, 30)
        Me.cmbSchemeID.Name = "cmbSchemeID"
        Me.cmbSchemeID.Size = New System.Drawing.Size(43, 29)
        Me.cmbSchemeID.TabIndex = 172
        '
        'Panel73
        '
        Me.Panel73.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel73.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel73.Location = New System.Drawing.Point(0, 0)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Size = New System.Drawing.Size(569, 2)
        Me.Panel73.TabIndex = 171
        '
        'btnApplyScheme
        '
        Me.btnApplyScheme.BackColor = System.Drawing.Color.LightCyan
        Me.btnApplyScheme.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnApplyScheme.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnApplyScheme.ForeColor = System.Drawing.Color.Navy
        Me.btnApplyScheme.Location = New System.Drawing.Point(415, 10)
        Me.btnApplyScheme.Name = "btnApplyScheme"
        Me.btnApplyScheme.Size = New System.Drawing.Size(144, 48)
        Me.btnApplyScheme.TabIndex = 170
        Me.btnApplyScheme.Text = "सूट लावा"
        Me.btnApplyScheme.UseVisualStyleBackColor = False
        '
        'Panel72
        '
        Me.Panel72.BackColor = System.Drawing.Color.Black
        Me.Panel72.Location = New System.Drawing.Point(400, -5)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Size = New System.Drawing.Size(2, 74)
        Me.Panel72.TabIndex = 169
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(333, 4)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(61, 24)
        Me.Label79.TabIndex = 158
        Me.Label79.Text = "सूट (%)"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(6, 4)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(324, 24)
        Me.Label78.TabIndex = 157
        Me.Label78.Text = "योजना निवडा "
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDiscount
        '
        Me.txtDiscount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDiscount.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiscount.Location = New System.Drawing.Point(332, 31)
        Me.txtDiscount.Name = "txtDiscount"
        Me.txtDiscount.ReadOnly = True
        Me.txtDiscount.Size = New System.Drawing.Size(63, 29)
        Me.txtDiscount.TabIndex = 8
        '
        'cmbScheme
        '
        Me.cmbScheme.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbScheme.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbScheme.FormattingEnabled = True
        Me.cmbScheme.Location = New System.Drawing.Point(51, 30)
        Me.cmbScheme.Name = "cmbScheme"
        Me.cmbScheme.Size = New System.Drawing.Size(280, 29)
        Me.cmbScheme.TabIndex = 7
        '
        'Panel70
        '
        Me.Panel70.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel70.Location = New System.Drawing.Point(295, 31)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New System.Drawing.Size(2, 74)
        Me.Panel70.TabIndex = 168
        '
        'Panel69
        '
        Me.Panel69.BackgroundImage = CType(resources.GetObject("Panel69.BackgroundImage"), System.Drawing.Image)
        Me.Panel69.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel69.Controls.Add(Me.btnHideSutPanel)
        Me.Panel69.Controls.Add(Me.PictureBox24)
        Me.Panel69.Controls.Add(Me.Label77)
        Me.Panel69.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel69.Location = New System.Drawing.Point(0, 0)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(98, 31)
        Me.Panel69.TabIndex = 146
        '
        'btnHideSutPanel
        '
        Me.btnHideSutPanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHideSutPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnHideSutPanel.Image = Global.EGramsevakPro.My.Resources.Resources.Close_Box_Red
        Me.btnHideSutPanel.Location = New System.Drawing.Point(55, 0)
        Me.btnHideSutPanel.Name = "btnHideSutPanel"
        Me.btnHideSutPanel.Size = New System.Drawing.Size(43, 31)
        Me.btnHideSutPanel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnHideSutPanel.TabIndex = 157
        Me.btnHideSutPanel.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.Image = Global.EGramsevakPro.My.Resources.Resources.Discount
        Me.PictureBox24.Location = New System.Drawing.Point(1, 0)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(43, 30)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox24.TabIndex = 2
        Me.PictureBox24.TabStop = False
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(48, 1)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(427, 25)
        Me.Label77.TabIndex = 1
        Me.Label77.Text = "विवीध योजने अंतर्गत करामध्ये सवलत देणेबाबत (चालू)"
        '
        'btnSearchScheme
        '
        Me.btnSearchScheme.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSearchScheme.Image = CType(resources.GetObject("btnSearchScheme.Image"), System.Drawing.Image)
        Me.btnSearchScheme.Location = New System.Drawing.Point(236, 53)
        Me.btnSearchScheme.Name = "btnSearchScheme"
        Me.btnSearchScheme.Size = New System.Drawing.Size(56, 27)
        Me.btnSearchScheme.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnSearchScheme.TabIndex = 122
        Me.btnSearchScheme.TabStop = False
        '
        'txtSearchScheme
        '
        Me.txtSearchScheme.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSearchScheme.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearchScheme.Location = New System.Drawing.Point(3, 53)
        Me.txtSearchScheme.Name = "txtSearchScheme"
        Me.txtSearchScheme.Size = New System.Drawing.Size(228, 29)
        Me.txtSearchScheme.TabIndex = 1
        '
        'lblTotalSchemeMalmatta
        '
        Me.lblTotalSchemeMalmatta.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalSchemeMalmatta.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalSchemeMalmatta.Location = New System.Drawing.Point(3, 81)
        Me.lblTotalSchemeMalmatta.Name = "lblTotalSchemeMalmatta"
        Me.lblTotalSchemeMalmatta.Size = New System.Drawing.Size(294, 21)
        Me.lblTotalSchemeMalmatta.TabIndex = 171
        Me.lblTotalSchemeMalmatta.Text = "एकूण मालमता : "
        Me.lblTotalSchemeMalmatta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTotalSchemeMalmatta.Visible = False
        '
        'frmNamuna9
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1443, 959)
        Me.Controls.Add(Me.pnlApplyScheme)
        Me.Controls.Add(Me.pnlThakit)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.pnlMainData)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.pnlSide)
        Me.Name = "frmNamuna9"
        Me.Text = "frmNamuna9"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnlThakit.ResumeLayout(False)
        Me.pnlThakit.PerformLayout()
        CType(Me.btnShowFindImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnShowImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnUpdateImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnExitImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAddNewNamuna9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOpenPrintSettingImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        CType(Me.btnUpdateChangesImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnRefreshDataImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel21.ResumeLayout(False)
        Me.pnlSearch.ResumeLayout(False)
        Me.pnlSearch.PerformLayout()
        CType(Me.btnExitSearchImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSearchImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNamuna9.ResumeLayout(False)
        Me.pnlNamuna9.PerformLayout()
        CType(Me.btnDeleteNamuna9Img, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnMakeAndSaveN9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnHidePnlNamuna9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPrintSetting.ResumeLayout(False)
        Me.pnlPrintSetting.PerformLayout()
        Me.Panel85.ResumeLayout(False)
        CType(Me.imgPrint9KColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrint9AllPagewiseTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel75.ResumeLayout(False)
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrintLekhSut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrint9KSut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrintPaniSut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrintGenSut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrint9AllSut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel20.ResumeLayout(False)
        CType(Me.btnPrint9AllParolaWithSafaiBigSpacePG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrint9AllParolaWithSafaiBigSpace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgPrint9KVishehPaniWithSafai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrint9GenVisheshPani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrint9AllParolaWithSafai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgPrint9k2VisheshPaniwoSafai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrint9kParola, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrint9PaniVisheshPG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrintPaniNew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrint9AllParola, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel35.ResumeLayout(False)
        CType(Me.btnPrintAllPG2Big, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrint9AllBigSpace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrint9PaniPG2Vasuli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrint9GenPG2Vasuli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrint9AllVasuli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLekh2Img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn9K2Img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrint9KImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrint9Pani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrint9Gen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn9AllPG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        CType(Me.btnPnlPrintHide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnNamuna10Img, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel81.ResumeLayout(False)
        Me.pnlMainData.ResumeLayout(False)
        Me.pnlMainData.PerformLayout()
        Me.pnlNamuna9ColumnSetting.ResumeLayout(False)
        CType(Me.dgColumnSetting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel86.ResumeLayout(False)
        Me.Panel86.PerformLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPavti.ResumeLayout(False)
        Me.pnlPavti.PerformLayout()
        Me.Panel60.ResumeLayout(False)
        Me.Panel60.PerformLayout()
        CType(Me.dgPavti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBalanceAmt.ResumeLayout(False)
        Me.pnlBalanceAmt.PerformLayout()
        Me.Panel46.ResumeLayout(False)
        Me.Panel46.PerformLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgClosePavti1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel50.ResumeLayout(False)
        Me.Panel42.ResumeLayout(False)
        Me.Panel42.PerformLayout()
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgNamuna9Total, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlVasuli.ResumeLayout(False)
        CType(Me.dgNamuna10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlVasuliDetails.ResumeLayout(False)
        Me.pnlVasuliDetails.PerformLayout()
        Me.pnlButton.ResumeLayout(False)
        CType(Me.btnSaveVasuliData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrintGharImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlMinimize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBharaImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSide.ResumeLayout(False)
        Me.pnlSide.PerformLayout()
        Me.pnlApplyScheme.ResumeLayout(False)
        Me.pnlApplyScheme.PerformLayout()
        Me.Panel71.ResumeLayout(False)
        Me.Panel71.PerformLayout()
        Me.Panel69.ResumeLayout(False)
        Me.Panel69.PerformLayout()
        CType(Me.btnHideSutPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSearchScheme, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
