<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFerfar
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblSrNo = New System.Windows.Forms.Label()
        Me.lblPropNo = New System.Windows.Forms.Label()
        Me.lblVillage = New System.Windows.Forms.Label()
        Me.lblOldName = New System.Windows.Forms.Label()
        Me.lblOldWifeName = New System.Windows.Forms.Label()
        Me.txtNewName = New System.Windows.Forms.TextBox()
        Me.txtNewWifeName = New System.Windows.Forms.TextBox()
        Me.txtReason = New System.Windows.Forms.TextBox()
        Me.dtFerfarDate = New System.Windows.Forms.DateTimePicker()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.lblID = New System.Windows.Forms.Label()
        Me.lblAppID = New System.Windows.Forms.Label()
        Me.lblSql = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(200, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "मालमत्ता फेरफार"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "अ.क्र. / मालमत्ता क्र. / गाव :"
        '
        'lblSrNo
        '
        Me.lblSrNo.AutoSize = True
        Me.lblSrNo.Location = New System.Drawing.Point(200, 50)
        Me.lblSrNo.Name = "lblSrNo"
        '
        'lblPropNo
        '
        Me.lblPropNo.AutoSize = True
        Me.lblPropNo.Location = New System.Drawing.Point(260, 50)
        Me.lblPropNo.Name = "lblPropNo"
        '
        'lblVillage
        '
        Me.lblVillage.AutoSize = True
        Me.lblVillage.Location = New System.Drawing.Point(360, 50)
        Me.lblVillage.Name = "lblVillage"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "सध्याचा धारक :"
        '
        'lblOldName
        '
        Me.lblOldName.AutoSize = True
        Me.lblOldName.Location = New System.Drawing.Point(200, 80)
        Me.lblOldName.Name = "lblOldName"
        Me.lblOldName.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "पत्नीचे नाव :"
        '
        'lblOldWifeName
        '
        Me.lblOldWifeName.AutoSize = True
        Me.lblOldWifeName.Location = New System.Drawing.Point(200, 105)
        Me.lblOldWifeName.Name = "lblOldWifeName"
        Me.lblOldWifeName.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 140)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "नवीन धारकाचे नाव :"
        '
        'txtNewName
        '
        Me.txtNewName.Location = New System.Drawing.Point(200, 137)
        Me.txtNewName.Name = "txtNewName"
        Me.txtNewName.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!)
        Me.txtNewName.Size = New System.Drawing.Size(300, 20)
        Me.txtNewName.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 180)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "नवीन पत्नीचे नाव :"
        '
        'txtNewWifeName
        '
        Me.txtNewWifeName.Location = New System.Drawing.Point(200, 172)
        Me.txtNewWifeName.Name = "txtNewWifeName"
        Me.txtNewWifeName.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!)
        Me.txtNewWifeName.Size = New System.Drawing.Size(300, 20)
        Me.txtNewWifeName.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 215)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "फेरफार दिनांक :"
        '
        'dtFerfarDate
        '
        Me.dtFerfarDate.CustomFormat = "dd/MM/yyyy"
        Me.dtFerfarDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtFerfarDate.Location = New System.Drawing.Point(200, 212)
        Me.dtFerfarDate.Name = "dtFerfarDate"
        Me.dtFerfarDate.Size = New System.Drawing.Size(119, 20)
        Me.dtFerfarDate.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 245)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "कारण / ठराव क्र. :"
        '
        'txtReason
        '
        Me.txtReason.Location = New System.Drawing.Point(200, 242)
        Me.txtReason.Name = "txtReason"
        Me.txtReason.Size = New System.Drawing.Size(300, 20)
        Me.txtReason.TabIndex = 3
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.Green
        Me.btnSave.Location = New System.Drawing.Point(200, 280)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(97, 45)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "जतन करा"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.ForeColor = System.Drawing.Color.Green
        Me.btnPrint.Location = New System.Drawing.Point(303, 280)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(97, 45)
        Me.btnPrint.TabIndex = 5
        Me.btnPrint.Text = "प्रिंट करा"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.Red
        Me.btnExit.Location = New System.Drawing.Point(406, 280)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(97, 45)
        Me.btnExit.TabIndex = 6
        Me.btnExit.Text = "बंद करा"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lblID
        '
        Me.lblID.Name = "lblID"
        Me.lblID.Visible = False
        '
        'lblAppID
        '
        Me.lblAppID.Name = "lblAppID"
        Me.lblAppID.Visible = False
        '
        'lblSql
        '
        Me.lblSql.Name = "lblSql"
        Me.lblSql.Visible = False
        '
        'frmFerfar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.bgArch7
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(530, 340)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblSrNo)
        Me.Controls.Add(Me.lblPropNo)
        Me.Controls.Add(Me.lblVillage)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblOldName)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblOldWifeName)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtNewName)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtNewWifeName)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.dtFerfarDate)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtReason)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.lblID)
        Me.Controls.Add(Me.lblAppID)
        Me.Controls.Add(Me.lblSql)
        Me.Name = "frmFerfar"
        Me.Text = "फेरफार"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblSrNo As System.Windows.Forms.Label
    Friend WithEvents lblPropNo As System.Windows.Forms.Label
    Friend WithEvents lblVillage As System.Windows.Forms.Label
    Friend WithEvents lblOldName As System.Windows.Forms.Label
    Friend WithEvents lblOldWifeName As System.Windows.Forms.Label
    Friend WithEvents txtNewName As System.Windows.Forms.TextBox
    Friend WithEvents txtNewWifeName As System.Windows.Forms.TextBox
    Friend WithEvents txtReason As System.Windows.Forms.TextBox
    Friend WithEvents dtFerfarDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents lblAppID As System.Windows.Forms.Label
    Friend WithEvents lblSql As System.Windows.Forms.Label
End Class
