<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPersonDakhla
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
        Me.txtAppName1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtAppName2 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtAdhar1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtAdhar2 = New System.Windows.Forms.TextBox()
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
        Me.Label5.Text = "अर्जदाराचे नाव :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAppName1
        '
        Me.txtAppName1.Location = New System.Drawing.Point(165, 74)
        Me.txtAppName1.Name = "txtAppName1"
        Me.txtAppName1.Size = New System.Drawing.Size(317, 26)
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label6.Location = New System.Drawing.Point(2, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(158, 26)
        Me.Label6.Text = "Name of Applicant :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAppName2
        '
        Me.txtAppName2.Location = New System.Drawing.Point(165, 106)
        Me.txtAppName2.Name = "txtAppName2"
        Me.txtAppName2.Size = New System.Drawing.Size(317, 26)
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label7.Location = New System.Drawing.Point(2, 142)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(158, 26)
        Me.Label7.Text = "आधार क्रमांक :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAdhar1
        '
        Me.txtAdhar1.Location = New System.Drawing.Point(165, 142)
        Me.txtAdhar1.Name = "txtAdhar1"
        Me.txtAdhar1.Size = New System.Drawing.Size(317, 26)
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label8.Location = New System.Drawing.Point(2, 174)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(158, 26)
        Me.Label8.Text = "Aadhaar No :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAdhar2
        '
        Me.txtAdhar2.Location = New System.Drawing.Point(165, 174)
        Me.txtAdhar2.Name = "txtAdhar2"
        Me.txtAdhar2.Size = New System.Drawing.Size(317, 26)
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
        Me.Panel1.Controls.Add(Me.txtAppName1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtAppName2)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.txtAdhar1)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txtAdhar2)
        Me.Panel1.Controls.Add(Me.lblSql)
        Me.Panel1.Controls.Add(Me.lblID)
        Me.Panel1.Location = New System.Drawing.Point(12, 30)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(500, 214)
        '
        'btnNEw
        '
        Me.btnNEw.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.btnNEw.ForeColor = System.Drawing.Color.Green
        Me.btnNEw.Location = New System.Drawing.Point(55, 252)
        Me.btnNEw.Name = "btnNEw"
        Me.btnNEw.Size = New System.Drawing.Size(97, 32)
        Me.btnNEw.Text = "नवीन दाखला"
        Me.btnNEw.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.btnSave.ForeColor = System.Drawing.Color.Green
        Me.btnSave.Location = New System.Drawing.Point(156, 252)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(97, 32)
        Me.btnSave.Text = "सेव्ह करा"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.btnPrint.ForeColor = System.Drawing.Color.Green
        Me.btnPrint.Location = New System.Drawing.Point(257, 252)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(97, 32)
        Me.btnPrint.Text = "प्रिंट करा"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.btnExit.ForeColor = System.Drawing.Color.Red
        Me.btnExit.Location = New System.Drawing.Point(358, 252)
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
        Me.Label1.Text = ""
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
        Me.lstCode.Size = New System.Drawing.Size(45, 446)
        '
        'lstName
        '
        Me.lstName.FormattingEnabled = True
        Me.lstName.Location = New System.Drawing.Point(573, 34)
        Me.lstName.Name = "lstName"
        Me.lstName.Size = New System.Drawing.Size(195, 446)
        '
        'lstID
        '
        Me.lstID.FormattingEnabled = True
        Me.lstID.Location = New System.Drawing.Point(770, 34)
        Me.lstID.Name = "lstID"
        Me.lstID.Size = New System.Drawing.Size(10, 446)
        Me.lstID.Visible = False
        '
        'frmPersonDakhla
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.bgArch7
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(780, 480)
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
        Me.Name = "frmPersonDakhla"
        Me.Text = ""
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
    Friend WithEvents txtAppName1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtAppName2 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtAdhar1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtAdhar2 As System.Windows.Forms.TextBox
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
