<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVivah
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtRegDAte = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbPlace1 = New System.Windows.Forms.ComboBox()
        Me.cmbPlace2 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPatiName1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtPatiName2 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtPatiAdhar1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtPatiAdhar2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtPatiAddress1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtPatiAddress2 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtPatniName1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtPatniName2 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtPatniAdhar1 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtPatniAdhar2 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtPatniAddress1 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtPatniAddress2 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.dtVivahDate = New System.Windows.Forms.DateTimePicker()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtKhandNo = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtSrNo = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtPlace1 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtPlace2 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtShera1 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtShera2 = New System.Windows.Forms.TextBox()
        Me.lblSql = New System.Windows.Forms.Label()
        Me.lblID = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnNEw = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblListCode = New System.Windows.Forms.Label()
        Me.lblListName = New System.Windows.Forms.Label()
        Me.lstCode = New System.Windows.Forms.ListBox()
        Me.lstName = New System.Windows.Forms.ListBox()
        Me.lstID = New System.Windows.Forms.ListBox()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label2.Location = New System.Drawing.Point(2, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(158, 26)
        Me.Label2.Text = "नोंदणी दिनांक :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtRegDAte
        '
        Me.dtRegDAte.CustomFormat = "dd/MM/yyyy"
        Me.dtRegDAte.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtRegDAte.Location = New System.Drawing.Point(165, 8)
        Me.dtRegDAte.Name = "dtRegDAte"
        Me.dtRegDAte.Size = New System.Drawing.Size(119, 26)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label3.Location = New System.Drawing.Point(330, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "ID :"
        '
        'txtID
        '
        Me.txtID.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.txtID.Location = New System.Drawing.Point(364, 8)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(118, 26)
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label4.Location = New System.Drawing.Point(2, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(158, 26)
        Me.Label4.Text = "गाव :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbPlace1
        '
        Me.cmbPlace1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPlace1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbPlace1.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!)
        Me.cmbPlace1.ForeColor = System.Drawing.Color.Navy
        Me.cmbPlace1.FormattingEnabled = True
        Me.cmbPlace1.Location = New System.Drawing.Point(165, 40)
        Me.cmbPlace1.Name = "cmbPlace1"
        Me.cmbPlace1.Size = New System.Drawing.Size(154, 28)
        '
        'cmbPlace2
        '
        Me.cmbPlace2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPlace2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbPlace2.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!)
        Me.cmbPlace2.ForeColor = System.Drawing.Color.Navy
        Me.cmbPlace2.FormattingEnabled = True
        Me.cmbPlace2.Location = New System.Drawing.Point(328, 40)
        Me.cmbPlace2.Name = "cmbPlace2"
        Me.cmbPlace2.Size = New System.Drawing.Size(154, 28)
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label5.Location = New System.Drawing.Point(2, 74)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(158, 26)
        Me.Label5.Text = "पतीचे नाव :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPatiName1
        '
        Me.txtPatiName1.Location = New System.Drawing.Point(165, 74)
        Me.txtPatiName1.Name = "txtPatiName1"
        Me.txtPatiName1.Size = New System.Drawing.Size(317, 26)
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label6.Location = New System.Drawing.Point(2, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(158, 26)
        Me.Label6.Text = "Name of Husband :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPatiName2
        '
        Me.txtPatiName2.Location = New System.Drawing.Point(165, 106)
        Me.txtPatiName2.Name = "txtPatiName2"
        Me.txtPatiName2.Size = New System.Drawing.Size(317, 26)
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label7.Location = New System.Drawing.Point(2, 142)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(158, 26)
        Me.Label7.Text = "पतीचा आधार क्रमांक :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPatiAdhar1
        '
        Me.txtPatiAdhar1.Location = New System.Drawing.Point(165, 142)
        Me.txtPatiAdhar1.Name = "txtPatiAdhar1"
        Me.txtPatiAdhar1.Size = New System.Drawing.Size(317, 26)
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label8.Location = New System.Drawing.Point(2, 174)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(158, 26)
        Me.Label8.Text = "Husband's Aadhaar :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPatiAdhar2
        '
        Me.txtPatiAdhar2.Location = New System.Drawing.Point(165, 174)
        Me.txtPatiAdhar2.Name = "txtPatiAdhar2"
        Me.txtPatiAdhar2.Size = New System.Drawing.Size(317, 26)
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label9.Location = New System.Drawing.Point(2, 210)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(158, 26)
        Me.Label9.Text = "पतीचा पत्ता :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPatiAddress1
        '
        Me.txtPatiAddress1.Location = New System.Drawing.Point(165, 210)
        Me.txtPatiAddress1.Name = "txtPatiAddress1"
        Me.txtPatiAddress1.Size = New System.Drawing.Size(317, 26)
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label10.Location = New System.Drawing.Point(2, 242)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(158, 26)
        Me.Label10.Text = "Husband's Address :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPatiAddress2
        '
        Me.txtPatiAddress2.Location = New System.Drawing.Point(165, 242)
        Me.txtPatiAddress2.Name = "txtPatiAddress2"
        Me.txtPatiAddress2.Size = New System.Drawing.Size(317, 26)
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label11.Location = New System.Drawing.Point(2, 278)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(158, 26)
        Me.Label11.Text = "पत्नीचे नाव :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPatniName1
        '
        Me.txtPatniName1.Location = New System.Drawing.Point(165, 278)
        Me.txtPatniName1.Name = "txtPatniName1"
        Me.txtPatniName1.Size = New System.Drawing.Size(317, 26)
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label12.Location = New System.Drawing.Point(2, 310)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(158, 26)
        Me.Label12.Text = "Name of Wife :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPatniName2
        '
        Me.txtPatniName2.Location = New System.Drawing.Point(165, 310)
        Me.txtPatniName2.Name = "txtPatniName2"
        Me.txtPatniName2.Size = New System.Drawing.Size(317, 26)
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label13.Location = New System.Drawing.Point(2, 346)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(158, 26)
        Me.Label13.Text = "पत्नीचा आधार क्रमांक :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPatniAdhar1
        '
        Me.txtPatniAdhar1.Location = New System.Drawing.Point(165, 346)
        Me.txtPatniAdhar1.Name = "txtPatniAdhar1"
        Me.txtPatniAdhar1.Size = New System.Drawing.Size(317, 26)
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label14.Location = New System.Drawing.Point(2, 378)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(158, 26)
        Me.Label14.Text = "Wife's Aadhaar :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPatniAdhar2
        '
        Me.txtPatniAdhar2.Location = New System.Drawing.Point(165, 378)
        Me.txtPatniAdhar2.Name = "txtPatniAdhar2"
        Me.txtPatniAdhar2.Size = New System.Drawing.Size(317, 26)
        '
        'Label15
        '
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label15.Location = New System.Drawing.Point(2, 414)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(158, 26)
        Me.Label15.Text = "पत्नीचा पत्ता :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPatniAddress1
        '
        Me.txtPatniAddress1.Location = New System.Drawing.Point(165, 414)
        Me.txtPatniAddress1.Name = "txtPatniAddress1"
        Me.txtPatniAddress1.Size = New System.Drawing.Size(317, 26)
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label16.Location = New System.Drawing.Point(2, 446)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(158, 26)
        Me.Label16.Text = "Wife's Address :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPatniAddress2
        '
        Me.txtPatniAddress2.Location = New System.Drawing.Point(165, 446)
        Me.txtPatniAddress2.Name = "txtPatniAddress2"
        Me.txtPatniAddress2.Size = New System.Drawing.Size(317, 26)
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label17.Location = New System.Drawing.Point(2, 482)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(158, 26)
        Me.Label17.Text = "विवाह दिनांक :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtVivahDate
        '
        Me.dtVivahDate.CustomFormat = "dd/MM/yyyy"
        Me.dtVivahDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtVivahDate.Location = New System.Drawing.Point(165, 482)
        Me.dtVivahDate.Name = "dtVivahDate"
        Me.dtVivahDate.Size = New System.Drawing.Size(119, 26)
        '
        'Label18
        '
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label18.Location = New System.Drawing.Point(2, 516)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(158, 26)
        Me.Label18.Text = "खंड क्रमांक :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtKhandNo
        '
        Me.txtKhandNo.Location = New System.Drawing.Point(165, 516)
        Me.txtKhandNo.Name = "txtKhandNo"
        Me.txtKhandNo.Size = New System.Drawing.Size(151, 26)
        '
        'Label19
        '
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label19.Location = New System.Drawing.Point(2, 550)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(158, 26)
        Me.Label19.Text = "अनुक्रमांक :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSrNo
        '
        Me.txtSrNo.Location = New System.Drawing.Point(165, 550)
        Me.txtSrNo.Name = "txtSrNo"
        Me.txtSrNo.Size = New System.Drawing.Size(151, 26)
        '
        'Label20
        '
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label20.Location = New System.Drawing.Point(2, 584)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(158, 26)
        Me.Label20.Text = "विवाहाचे ठिकाण :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPlace1
        '
        Me.txtPlace1.Location = New System.Drawing.Point(165, 584)
        Me.txtPlace1.Name = "txtPlace1"
        Me.txtPlace1.Size = New System.Drawing.Size(317, 26)
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label21.Location = New System.Drawing.Point(2, 616)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(158, 26)
        Me.Label21.Text = "Place of Marriage :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPlace2
        '
        Me.txtPlace2.Location = New System.Drawing.Point(165, 616)
        Me.txtPlace2.Name = "txtPlace2"
        Me.txtPlace2.Size = New System.Drawing.Size(317, 26)
        '
        'Label22
        '
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label22.Location = New System.Drawing.Point(2, 652)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(158, 26)
        Me.Label22.Text = "शेरा :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtShera1
        '
        Me.txtShera1.Location = New System.Drawing.Point(165, 652)
        Me.txtShera1.Name = "txtShera1"
        Me.txtShera1.Size = New System.Drawing.Size(317, 26)
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label23.Location = New System.Drawing.Point(2, 684)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(158, 26)
        Me.Label23.Text = "Remark :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtShera2
        '
        Me.txtShera2.Location = New System.Drawing.Point(165, 684)
        Me.txtShera2.Name = "txtShera2"
        Me.txtShera2.Size = New System.Drawing.Size(317, 26)
        '
        'lblSql
        '
        Me.lblSql.AutoSize = True
        Me.lblSql.Location = New System.Drawing.Point(420, 44)
        Me.lblSql.Name = "lblSql"
        Me.lblSql.Visible = False
        '
        'lblID
        '
        Me.lblID.AutoSize = True
        Me.lblID.Location = New System.Drawing.Point(460, 44)
        Me.lblID.Name = "lblID"
        Me.lblID.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.dtRegDAte)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtID)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.cmbPlace1)
        Me.Panel1.Controls.Add(Me.cmbPlace2)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtPatiName1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtPatiName2)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.txtPatiAdhar1)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txtPatiAdhar2)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.txtPatiAddress1)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.txtPatiAddress2)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.txtPatniName1)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.txtPatniName2)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.txtPatniAdhar1)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.txtPatniAdhar2)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.txtPatniAddress1)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.txtPatniAddress2)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.dtVivahDate)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.txtKhandNo)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.txtSrNo)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.txtPlace1)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.txtPlace2)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.txtShera1)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.txtShera2)
        Me.Panel1.Controls.Add(Me.lblSql)
        Me.Panel1.Controls.Add(Me.lblID)
        Me.Panel1.Location = New System.Drawing.Point(12, 30)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(500, 724)
        '
        'btnNEw
        '
        Me.btnNEw.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.btnNEw.ForeColor = System.Drawing.Color.Green
        Me.btnNEw.Location = New System.Drawing.Point(55, 762)
        Me.btnNEw.Name = "btnNEw"
        Me.btnNEw.Size = New System.Drawing.Size(97, 32)
        Me.btnNEw.Text = "नवीन दाखला"
        Me.btnNEw.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.btnSave.ForeColor = System.Drawing.Color.Green
        Me.btnSave.Location = New System.Drawing.Point(156, 762)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(97, 32)
        Me.btnSave.Text = "सेव्ह करा"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.btnPrint.ForeColor = System.Drawing.Color.Green
        Me.btnPrint.Location = New System.Drawing.Point(257, 762)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(97, 32)
        Me.btnPrint.Text = "प्रिंट करा"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.btnExit.ForeColor = System.Drawing.Color.Red
        Me.btnExit.Location = New System.Drawing.Point(358, 762)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(97, 32)
        Me.btnExit.Text = "बंद करा"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(170, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "विवाहाचा दाखला"
        '
        'lblListCode
        '
        Me.lblListCode.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblListCode.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.lblListCode.Location = New System.Drawing.Point(525, 14)
        Me.lblListCode.Name = "lblListCode"
        Me.lblListCode.Size = New System.Drawing.Size(45, 19)
        Me.lblListCode.Text = "अ.क्र."
        '
        'lblListName
        '
        Me.lblListName.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblListName.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.lblListName.Location = New System.Drawing.Point(573, 14)
        Me.lblListName.Name = "lblListName"
        Me.lblListName.Size = New System.Drawing.Size(195, 19)
        Me.lblListName.Text = "नाव"
        '
        'lstCode
        '
        Me.lstCode.FormattingEnabled = True
        Me.lstCode.Location = New System.Drawing.Point(525, 34)
        Me.lstCode.Name = "lstCode"
        Me.lstCode.Size = New System.Drawing.Size(45, 760)
        '
        'lstName
        '
        Me.lstName.FormattingEnabled = True
        Me.lstName.Location = New System.Drawing.Point(573, 34)
        Me.lstName.Name = "lstName"
        Me.lstName.Size = New System.Drawing.Size(195, 760)
        '
        'lstID
        '
        Me.lstID.FormattingEnabled = True
        Me.lstID.Location = New System.Drawing.Point(770, 34)
        Me.lstID.Name = "lstID"
        Me.lstID.Size = New System.Drawing.Size(10, 760)
        Me.lstID.Visible = False
        '
        'frmVivah
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.bgArch7
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(780, 802)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnNEw)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblListCode)
        Me.Controls.Add(Me.lblListName)
        Me.Controls.Add(Me.lstCode)
        Me.Controls.Add(Me.lstName)
        Me.Controls.Add(Me.lstID)
        Me.Name = "frmVivah"
        Me.Text = "विवाहाचा दाखला"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtRegDAte As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbPlace1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPlace2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPatiName1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtPatiName2 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtPatiAdhar1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtPatiAdhar2 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtPatiAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtPatiAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtPatniName1 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtPatniName2 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtPatniAdhar1 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtPatniAdhar2 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtPatniAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtPatniAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents dtVivahDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtKhandNo As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtSrNo As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtPlace1 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtPlace2 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtShera1 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtShera2 As System.Windows.Forms.TextBox
    Friend WithEvents lblSql As System.Windows.Forms.Label
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnNEw As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblListCode As System.Windows.Forms.Label
    Friend WithEvents lblListName As System.Windows.Forms.Label
    Friend WithEvents lstCode As System.Windows.Forms.ListBox
    Friend WithEvents lstName As System.Windows.Forms.ListBox
    Friend WithEvents lstID As System.Windows.Forms.ListBox
End Class
