<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSplash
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblGram = New System.Windows.Forms.Label()
        Me.lblTaluka = New System.Windows.Forms.Label()
        Me.lblDistrict = New System.Windows.Forms.Label()
        Me.lblGPID = New System.Windows.Forms.Label()
        Me.lblIsAdmin = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSun1 = New System.Windows.Forms.MaskedTextBox()
        Me.txtSun2 = New System.Windows.Forms.MaskedTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbGao = New System.Windows.Forms.ComboBox()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(20, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "ई-ग्रामसेवक प्रो"
        '
        'lblGram
        '
        Me.lblGram.AutoSize = True
        Me.lblGram.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGram.Location = New System.Drawing.Point(22, 60)
        Me.lblGram.Name = "lblGram"
        '
        'lblTaluka
        '
        Me.lblTaluka.AutoSize = True
        Me.lblTaluka.Location = New System.Drawing.Point(24, 92)
        Me.lblTaluka.Name = "lblTaluka"
        '
        'lblDistrict
        '
        Me.lblDistrict.AutoSize = True
        Me.lblDistrict.Location = New System.Drawing.Point(200, 92)
        Me.lblDistrict.Name = "lblDistrict"
        '
        'lblGPID
        '
        Me.lblGPID.AutoSize = True
        Me.lblGPID.Location = New System.Drawing.Point(24, 116)
        Me.lblGPID.Name = "lblGPID"
        '
        'lblIsAdmin
        '
        Me.lblIsAdmin.Location = New System.Drawing.Point(200, 116)
        Me.lblIsAdmin.Name = "lblIsAdmin"
        Me.lblIsAdmin.Text = "True"
        Me.lblIsAdmin.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 148)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "आर्थिक वर्ष"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Location = New System.Drawing.Point(140, 145)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(24, 180)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "आकारणी सन"
        '
        'txtSun1
        '
        Me.txtSun1.Location = New System.Drawing.Point(140, 177)
        Me.txtSun1.Mask = "0000-0000"
        Me.txtSun1.Name = "txtSun1"
        Me.txtSun1.Size = New System.Drawing.Size(70, 20)
        Me.txtSun1.TabIndex = 1
        '
        'txtSun2
        '
        Me.txtSun2.Location = New System.Drawing.Point(220, 177)
        Me.txtSun2.Mask = "0000-0000"
        Me.txtSun2.Name = "txtSun2"
        Me.txtSun2.Size = New System.Drawing.Size(70, 20)
        Me.txtSun2.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(24, 212)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "गाव"
        '
        'cmbGao
        '
        Me.cmbGao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGao.Location = New System.Drawing.Point(140, 209)
        Me.cmbGao.Name = "cmbGao"
        Me.cmbGao.Size = New System.Drawing.Size(150, 21)
        Me.cmbGao.TabIndex = 3
        '
        'btnStart
        '
        Me.btnStart.ForeColor = System.Drawing.Color.Green
        Me.btnStart.Location = New System.Drawing.Point(140, 250)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(75, 30)
        Me.btnStart.TabIndex = 4
        Me.btnStart.Text = "पुढे"
        '
        'btnExit
        '
        Me.btnExit.ForeColor = System.Drawing.Color.Red
        Me.btnExit.Location = New System.Drawing.Point(225, 250)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(65, 30)
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "बाहेर"
        '
        'frmSplash
        '
        Me.AcceptButton = Me.btnStart
        Me.ClientSize = New System.Drawing.Size(320, 300)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblGram)
        Me.Controls.Add(Me.lblTaluka)
        Me.Controls.Add(Me.lblDistrict)
        Me.Controls.Add(Me.lblGPID)
        Me.Controls.Add(Me.lblIsAdmin)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtSun1)
        Me.Controls.Add(Me.txtSun2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmbGao)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.btnExit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmSplash"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EGramsevakPro"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblGram As System.Windows.Forms.Label
    Friend WithEvents lblTaluka As System.Windows.Forms.Label
    Friend WithEvents lblDistrict As System.Windows.Forms.Label
    Friend WithEvents lblGPID As System.Windows.Forms.Label
    Friend WithEvents lblIsAdmin As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtSun1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtSun2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbGao As System.Windows.Forms.ComboBox
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
