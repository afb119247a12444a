<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRep1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbDistrict = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbTaluka = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbGram = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSun1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtSun2 = New System.Windows.Forms.MaskedTextBox()
        Me.btnShow = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.tlpFigures = New System.Windows.Forms.TableLayoutPanel()
        Me.lblHead0 = New System.Windows.Forms.Label()
        Me.lblHead1 = New System.Windows.Forms.Label()
        Me.lblHead2 = New System.Windows.Forms.Label()
        Me.lblHead3 = New System.Windows.Forms.Label()
        Me.lblHead4 = New System.Windows.Forms.Label()
        Me.lblHead5 = New System.Windows.Forms.Label()
        Me.lblHead6 = New System.Windows.Forms.Label()
        Me.lblHead7 = New System.Windows.Forms.Label()
        Me.lblHead8 = New System.Windows.Forms.Label()
        Me.lblHead9 = New System.Windows.Forms.Label()
        Me.lblVillage1 = New System.Windows.Forms.Label()
        Me.lblPropertyNo1 = New System.Windows.Forms.Label()
        Me.lblCol1_1 = New System.Windows.Forms.Label()
        Me.lblCol2_1 = New System.Windows.Forms.Label()
        Me.lblCol3_1 = New System.Windows.Forms.Label()
        Me.lblCol4_1 = New System.Windows.Forms.Label()
        Me.lblCol5_1 = New System.Windows.Forms.Label()
        Me.lblCol6_1 = New System.Windows.Forms.Label()
        Me.lblEmptySpace1 = New System.Windows.Forms.Label()
        Me.lblTotal1 = New System.Windows.Forms.Label()
        Me.lblVillage2 = New System.Windows.Forms.Label()
        Me.lblPropertyNo2 = New System.Windows.Forms.Label()
        Me.lblCol1_2 = New System.Windows.Forms.Label()
        Me.lblCol2_2 = New System.Windows.Forms.Label()
        Me.lblCol3_2 = New System.Windows.Forms.Label()
        Me.lblCol4_2 = New System.Windows.Forms.Label()
        Me.lblCol5_2 = New System.Windows.Forms.Label()
        Me.lblCol5_3 = New System.Windows.Forms.Label()
        Me.lblCol3Gross = New System.Windows.Forms.Label()
        Me.lblCol4Gross = New System.Windows.Forms.Label()
        Me.lblCol6_2 = New System.Windows.Forms.Label()
        Me.lblEmptySpace2 = New System.Windows.Forms.Label()
        Me.lblTotal2 = New System.Windows.Forms.Label()
        Me.lblVillage3 = New System.Windows.Forms.Label()
        Me.lblPropertyNo3 = New System.Windows.Forms.Label()
        Me.lblCol1_3 = New System.Windows.Forms.Label()
        Me.lblCol2_3 = New System.Windows.Forms.Label()
        Me.lblCol3_3 = New System.Windows.Forms.Label()
        Me.lblCol4_3 = New System.Windows.Forms.Label()
        Me.lblCol6_3 = New System.Windows.Forms.Label()
        Me.lblEmptySpace3 = New System.Windows.Forms.Label()
        Me.lblTotal3 = New System.Windows.Forms.Label()
        Me.lblGross = New System.Windows.Forms.Label()
        Me.lblCol1Gross = New System.Windows.Forms.Label()
        Me.lblCol2Gross = New System.Windows.Forms.Label()
        Me.lblCol5Gross = New System.Windows.Forms.Label()
        Me.lblCol6Gross = New System.Windows.Forms.Label()
        Me.lblEmptySpaceGross = New System.Windows.Forms.Label()
        Me.lblTotalGross = New System.Windows.Forms.Label()
        Me.tlpFigures.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "जिल्हा :"
        '
        'cmbDistrict
        '
        Me.cmbDistrict.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!)
        Me.cmbDistrict.Size = New System.Drawing.Size(150, 25)
        Me.cmbDistrict.Location = New System.Drawing.Point(90, 12)
        Me.cmbDistrict.Name = "cmbDistrict"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(250, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "तालुका :"
        '
        'cmbTaluka
        '
        Me.cmbTaluka.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!)
        Me.cmbTaluka.Size = New System.Drawing.Size(150, 25)
        Me.cmbTaluka.Location = New System.Drawing.Point(320, 12)
        Me.cmbTaluka.Name = "cmbTaluka"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(480, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "ग्रामपंचायत :"
        '
        'cmbGram
        '
        Me.cmbGram.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!)
        Me.cmbGram.Size = New System.Drawing.Size(150, 25)
        Me.cmbGram.Location = New System.Drawing.Point(570, 12)
        Me.cmbGram.Name = "cmbGram"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "सन :"
        '
        'txtSun1
        '
        Me.txtSun1.Mask = "0000-0000"
        Me.txtSun1.Size = New System.Drawing.Size(68, 20)
        Me.txtSun1.Location = New System.Drawing.Point(90, 47)
        Me.txtSun1.Name = "txtSun1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(165, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "ते"
        '
        'txtSun2
        '
        Me.txtSun2.Mask = "0000-0000"
        Me.txtSun2.Size = New System.Drawing.Size(68, 20)
        Me.txtSun2.Location = New System.Drawing.Point(190, 47)
        Me.txtSun2.Name = "txtSun2"
        '
        'btnShow
        '
        Me.btnShow.Location = New System.Drawing.Point(480, 42)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(90, 35)
        Me.btnShow.Text = "दाखवा"
        Me.btnShow.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(580, 42)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(90, 35)
        Me.btnPrint.Text = "प्रिंट करा"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(680, 42)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(90, 35)
        Me.btnExit.Text = "बंद करा"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'tlpFigures
        '
        Me.tlpFigures.AutoSize = True
        Me.tlpFigures.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        Me.tlpFigures.ColumnCount = 10
        Me.tlpFigures.RowCount = 5
        Me.tlpFigures.Controls.Add(Me.lblHead0, 0, 0)
        Me.tlpFigures.Controls.Add(Me.lblHead1, 1, 0)
        Me.tlpFigures.Controls.Add(Me.lblHead2, 2, 0)
        Me.tlpFigures.Controls.Add(Me.lblHead3, 3, 0)
        Me.tlpFigures.Controls.Add(Me.lblHead4, 4, 0)
        Me.tlpFigures.Controls.Add(Me.lblHead5, 5, 0)
        Me.tlpFigures.Controls.Add(Me.lblHead6, 6, 0)
        Me.tlpFigures.Controls.Add(Me.lblHead7, 7, 0)
        Me.tlpFigures.Controls.Add(Me.lblHead8, 8, 0)
        Me.tlpFigures.Controls.Add(Me.lblHead9, 9, 0)
        Me.tlpFigures.Controls.Add(Me.lblVillage1, 0, 1)
        Me.tlpFigures.Controls.Add(Me.lblPropertyNo1, 1, 1)
        Me.tlpFigures.Controls.Add(Me.lblCol1_1, 2, 1)
        Me.tlpFigures.Controls.Add(Me.lblCol2_1, 3, 1)
        Me.tlpFigures.Controls.Add(Me.lblCol3_1, 4, 1)
        Me.tlpFigures.Controls.Add(Me.lblCol4_1, 5, 1)
        Me.tlpFigures.Controls.Add(Me.lblCol5_1, 6, 1)
        Me.tlpFigures.Controls.Add(Me.lblCol6_1, 7, 1)
        Me.tlpFigures.Controls.Add(Me.lblEmptySpace1, 8, 1)
        Me.tlpFigures.Controls.Add(Me.lblTotal1, 9, 1)
        Me.tlpFigures.Controls.Add(Me.lblVillage2, 0, 2)
        Me.tlpFigures.Controls.Add(Me.lblPropertyNo2, 1, 2)
        Me.tlpFigures.Controls.Add(Me.lblCol1_2, 2, 2)
        Me.tlpFigures.Controls.Add(Me.lblCol2_2, 3, 2)
        Me.tlpFigures.Controls.Add(Me.lblCol3_2, 4, 2)
        Me.tlpFigures.Controls.Add(Me.lblCol4_2, 5, 2)
        Me.tlpFigures.Controls.Add(Me.lblCol5_2, 6, 2)
        Me.tlpFigures.Controls.Add(Me.lblCol5_3, 6, 3)
        Me.tlpFigures.Controls.Add(Me.lblCol3Gross, 4, 4)
        Me.tlpFigures.Controls.Add(Me.lblCol4Gross, 5, 4)
        Me.tlpFigures.Controls.Add(Me.lblCol6_2, 7, 2)
        Me.tlpFigures.Controls.Add(Me.lblEmptySpace2, 8, 2)
        Me.tlpFigures.Controls.Add(Me.lblTotal2, 9, 2)
        Me.tlpFigures.Controls.Add(Me.lblVillage3, 0, 3)
        Me.tlpFigures.Controls.Add(Me.lblPropertyNo3, 1, 3)
        Me.tlpFigures.Controls.Add(Me.lblCol1_3, 2, 3)
        Me.tlpFigures.Controls.Add(Me.lblCol2_3, 3, 3)
        Me.tlpFigures.Controls.Add(Me.lblCol3_3, 4, 3)
        Me.tlpFigures.Controls.Add(Me.lblCol4_3, 5, 3)
        Me.tlpFigures.Controls.Add(Me.lblCol6_3, 7, 3)
        Me.tlpFigures.Controls.Add(Me.lblEmptySpace3, 8, 3)
        Me.tlpFigures.Controls.Add(Me.lblTotal3, 9, 3)
        Me.tlpFigures.Controls.Add(Me.lblGross, 0, 4)
        Me.tlpFigures.Controls.Add(Me.lblCol1Gross, 2, 4)
        Me.tlpFigures.Controls.Add(Me.lblCol2Gross, 3, 4)
        Me.tlpFigures.Controls.Add(Me.lblCol5Gross, 6, 4)
        Me.tlpFigures.Controls.Add(Me.lblCol6Gross, 7, 4)
        Me.tlpFigures.Controls.Add(Me.lblEmptySpaceGross, 8, 4)
        Me.tlpFigures.Controls.Add(Me.lblTotalGross, 9, 4)
        Me.tlpFigures.Location = New System.Drawing.Point(20, 95)
        Me.tlpFigures.Name = "tlpFigures"
        '
        'figure labels
        '
        Me.lblHead0.Name = "lblHead0"
        Me.lblHead0.Text = "गाव"
        Me.lblHead1.Name = "lblHead1"
        Me.lblHead1.Text = "मालमत्ता संख्या"
        Me.lblHead2.Name = "lblHead2"
        Me.lblHead2.Text = "घर कर"
        Me.lblHead3.Name = "lblHead3"
        Me.lblHead3.Text = "दिवा कर"
        Me.lblHead4.Name = "lblHead4"
        Me.lblHead4.Text = "आरोग्य कर"
        Me.lblHead5.Name = "lblHead5"
        Me.lblHead5.Text = "सा. पाणी कर"
        Me.lblHead6.Name = "lblHead6"
        Me.lblHead6.Text = "वि. पाणी कर"
        Me.lblHead7.Name = "lblHead7"
        Me.lblHead7.Text = "सफाई कर"
        Me.lblHead8.Name = "lblHead8"
        Me.lblHead8.Text = "खाली जागा (चौ.मी.)"
        Me.lblHead9.Name = "lblHead9"
        Me.lblHead9.Text = "एकूण कर"
        Me.lblVillage1.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!)
        Me.lblVillage1.Name = "lblVillage1"
        Me.lblPropertyNo1.Name = "lblPropertyNo1"
        Me.lblCol1_1.Name = "lblCol1_1"
        Me.lblCol2_1.Name = "lblCol2_1"
        Me.lblCol3_1.Name = "lblCol3_1"
        Me.lblCol4_1.Name = "lblCol4_1"
        Me.lblCol5_1.Name = "lblCol5_1"
        Me.lblCol6_1.Name = "lblCol6_1"
        Me.lblEmptySpace1.Name = "lblEmptySpace1"
        Me.lblTotal1.Name = "lblTotal1"
        Me.lblVillage2.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!)
        Me.lblVillage2.Name = "lblVillage2"
        Me.lblPropertyNo2.Name = "lblPropertyNo2"
        Me.lblCol1_2.Name = "lblCol1_2"
        Me.lblCol2_2.Name = "lblCol2_2"
        Me.lblCol3_2.Name = "lblCol3_2"
        Me.lblCol4_2.Name = "lblCol4_2"
        Me.lblCol5_2.Name = "lblCol5_2"
        Me.lblCol5_3.Name = "lblCol5_3"
        Me.lblCol3Gross.Name = "lblCol3Gross"
        Me.lblCol4Gross.Name = "lblCol4Gross"
        Me.lblCol6_2.Name = "lblCol6_2"
        Me.lblEmptySpace2.Name = "lblEmptySpace2"
        Me.lblTotal2.Name = "lblTotal2"
        Me.lblVillage3.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!)
        Me.lblVillage3.Name = "lblVillage3"
        Me.lblPropertyNo3.Name = "lblPropertyNo3"
        Me.lblCol1_3.Name = "lblCol1_3"
        Me.lblCol2_3.Name = "lblCol2_3"
        Me.lblCol3_3.Name = "lblCol3_3"
        Me.lblCol4_3.Name = "lblCol4_3"
        Me.lblCol6_3.Name = "lblCol6_3"
        Me.lblEmptySpace3.Name = "lblEmptySpace3"
        Me.lblTotal3.Name = "lblTotal3"
        Me.lblGross.Name = "lblGross"
        Me.lblGross.Text = "एकूण"
        Me.lblCol1Gross.Name = "lblCol1Gross"
        Me.lblCol2Gross.Name = "lblCol2Gross"
        Me.lblCol5Gross.Name = "lblCol5Gross"
        Me.lblCol6Gross.Name = "lblCol6Gross"
        Me.lblEmptySpaceGross.Name = "lblEmptySpaceGross"
        Me.lblTotalGross.Name = "lblTotalGross"
        '
        'frmRep1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(900, 300)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbDistrict)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbTaluka)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmbGram)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtSun1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtSun2)
        Me.Controls.Add(Me.btnShow)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.tlpFigures)
        Me.Name = "frmRep1"
        Me.Tag = "Report1"
        Me.Text = "Report1"
        Me.tlpFigures.ResumeLayout(False)
        Me.tlpFigures.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbDistrict As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbTaluka As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbGram As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtSun1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSun2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents tlpFigures As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblHead0 As System.Windows.Forms.Label
    Friend WithEvents lblHead1 As System.Windows.Forms.Label
    Friend WithEvents lblHead2 As System.Windows.Forms.Label
    Friend WithEvents lblHead3 As System.Windows.Forms.Label
    Friend WithEvents lblHead4 As System.Windows.Forms.Label
    Friend WithEvents lblHead5 As System.Windows.Forms.Label
    Friend WithEvents lblHead6 As System.Windows.Forms.Label
    Friend WithEvents lblHead7 As System.Windows.Forms.Label
    Friend WithEvents lblHead8 As System.Windows.Forms.Label
    Friend WithEvents lblHead9 As System.Windows.Forms.Label
    Friend WithEvents lblVillage1 As System.Windows.Forms.Label
    Friend WithEvents lblPropertyNo1 As System.Windows.Forms.Label
    Friend WithEvents lblCol1_1 As System.Windows.Forms.Label
    Friend WithEvents lblCol2_1 As System.Windows.Forms.Label
    Friend WithEvents lblCol3_1 As System.Windows.Forms.Label
    Friend WithEvents lblCol4_1 As System.Windows.Forms.Label
    Friend WithEvents lblCol5_1 As System.Windows.Forms.Label
    Friend WithEvents lblCol6_1 As System.Windows.Forms.Label
    Friend WithEvents lblEmptySpace1 As System.Windows.Forms.Label
    Friend WithEvents lblTotal1 As System.Windows.Forms.Label
    Friend WithEvents lblVillage2 As System.Windows.Forms.Label
    Friend WithEvents lblPropertyNo2 As System.Windows.Forms.Label
    Friend WithEvents lblCol1_2 As System.Windows.Forms.Label
    Friend WithEvents lblCol2_2 As System.Windows.Forms.Label
    Friend WithEvents lblCol3_2 As System.Windows.Forms.Label
    Friend WithEvents lblCol4_2 As System.Windows.Forms.Label
    Friend WithEvents lblCol5_2 As System.Windows.Forms.Label
    Friend WithEvents lblCol5_3 As System.Windows.Forms.Label
    Friend WithEvents lblCol3Gross As System.Windows.Forms.Label
    Friend WithEvents lblCol4Gross As System.Windows.Forms.Label
    Friend WithEvents lblCol6_2 As System.Windows.Forms.Label
    Friend WithEvents lblEmptySpace2 As System.Windows.Forms.Label
    Friend WithEvents lblTotal2 As System.Windows.Forms.Label
    Friend WithEvents lblVillage3 As System.Windows.Forms.Label
    Friend WithEvents lblPropertyNo3 As System.Windows.Forms.Label
    Friend WithEvents lblCol1_3 As System.Windows.Forms.Label
    Friend WithEvents lblCol2_3 As System.Windows.Forms.Label
    Friend WithEvents lblCol3_3 As System.Windows.Forms.Label
    Friend WithEvents lblCol4_3 As System.Windows.Forms.Label
    Friend WithEvents lblCol6_3 As System.Windows.Forms.Label
    Friend WithEvents lblEmptySpace3 As System.Windows.Forms.Label
    Friend WithEvents lblTotal3 As System.Windows.Forms.Label
    Friend WithEvents lblGross As System.Windows.Forms.Label
    Friend WithEvents lblCol1Gross As System.Windows.Forms.Label
    Friend WithEvents lblCol2Gross As System.Windows.Forms.Label
    Friend WithEvents lblCol5Gross As System.Windows.Forms.Label
    Friend WithEvents lblCol6Gross As System.Windows.Forms.Label
    Friend WithEvents lblEmptySpaceGross As System.Windows.Forms.Label
    Friend WithEvents lblTotalGross As System.Windows.Forms.Label
End Class
