<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDataImportFromExcel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDataImportFromExcel))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dgDataNames = New System.Windows.Forms.DataGridView()
        Me.lblTotalRecords = New System.Windows.Forms.Label()
        Me.btnOpenDB = New System.Windows.Forms.Button()
        Me.btnTransferData = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.cmbVillage = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.dgMalmattaVarnan = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblTotalMalmatta = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.rtfLog = New System.Windows.Forms.RichTextBox()
        Me.lblUpdatedRecords = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtRecordToTrf = New System.Windows.Forms.TextBox()
        Me.Panel17.SuspendLayout()
        CType(Me.dgDataNames, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgMalmattaVarnan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel17
        '
        Me.Panel17.BackgroundImage = CType(resources.GetObject("Panel17.BackgroundImage"), System.Drawing.Image)
        Me.Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel17.Controls.Add(Me.Label1)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(1349, 55)
        Me.Panel17.TabIndex = 101
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial Unicode MS", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(9, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(349, 36)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Excel मधून डाटा इम्पोर्ट करणे"
        '
        'dgDataNames
        '
        Me.dgDataNames.AllowUserToAddRows = False
        Me.dgDataNames.AllowUserToDeleteRows = False
        Me.dgDataNames.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Indigo
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDataNames.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgDataNames.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDataNames.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgDataNames.EnableHeadersVisualStyles = False
        Me.dgDataNames.Location = New System.Drawing.Point(12, 61)
        Me.dgDataNames.Name = "dgDataNames"
        Me.dgDataNames.RowHeadersVisible = False
        Me.dgDataNames.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgDataNames.Size = New System.Drawing.Size(369, 739)
        Me.dgDataNames.TabIndex = 102
        '
        'lblTotalRecords
        '
        Me.lblTotalRecords.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalRecords.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalRecords.ForeColor = System.Drawing.Color.White
        Me.lblTotalRecords.Location = New System.Drawing.Point(12, 804)
        Me.lblTotalRecords.Name = "lblTotalRecords"
        Me.lblTotalRecords.Size = New System.Drawing.Size(369, 23)
        Me.lblTotalRecords.TabIndex = 103
        Me.lblTotalRecords.Text = "Total Records :"
        Me.lblTotalRecords.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnOpenDB
        '
        Me.btnOpenDB.BackgroundImage = My.Resources.Resources.bgArch7
        Me.btnOpenDB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOpenDB.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOpenDB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnOpenDB.Location = New System.Drawing.Point(388, 97)
        Me.btnOpenDB.Name = "btnOpenDB"
        Me.btnOpenDB.Size = New System.Drawing.Size(114, 39)
        Me.btnOpenDB.TabIndex = 104
        Me.btnOpenDB.Text = "Show Data"
        Me.btnOpenDB.UseVisualStyleBackColor = True
        '
        'btnTransferData
        '
        Me.btnTransferData.BackgroundImage = My.Resources.Resources.bgArch7
        Me.btnTransferData.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnTransferData.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransferData.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTransferData.Location = New System.Drawing.Point(805, 97)
        Me.btnTransferData.Name = "btnTransferData"
        Me.btnTransferData.Size = New System.Drawing.Size(131, 39)
        Me.btnTransferData.TabIndex = 105
        Me.btnTransferData.Text = "Transfer Data"
        Me.btnTransferData.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.BackgroundImage = My.Resources.Resources.mdi_bg1
        Me.btnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnExit.Location = New System.Drawing.Point(942, 97)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(131, 39)
        Me.btnExit.TabIndex = 106
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'cmbVillage
        '
        Me.cmbVillage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVillage.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbVillage.FormattingEnabled = True
        Me.cmbVillage.Location = New System.Drawing.Point(509, 65)
        Me.cmbVillage.Name = "cmbVillage"
        Me.cmbVillage.Size = New System.Drawing.Size(267, 28)
        Me.cmbVillage.TabIndex = 107
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(387, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 28)
        Me.Label4.TabIndex = 108
        Me.Label4.Text = "गाव / मोहोल्ला :"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Location = New System.Drawing.Point(388, 137)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(820, 4)
        Me.Panel1.TabIndex = 109
        '
        'dgMalmattaVarnan
        '
        Me.dgMalmattaVarnan.AllowUserToAddRows = False
        Me.dgMalmattaVarnan.AllowUserToDeleteRows = False
        Me.dgMalmattaVarnan.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Indigo
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgMalmattaVarnan.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgMalmattaVarnan.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgMalmattaVarnan.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgMalmattaVarnan.EnableHeadersVisualStyles = False
        Me.dgMalmattaVarnan.Location = New System.Drawing.Point(388, 175)
        Me.dgMalmattaVarnan.Name = "dgMalmattaVarnan"
        Me.dgMalmattaVarnan.RowHeadersVisible = False
        Me.dgMalmattaVarnan.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgMalmattaVarnan.Size = New System.Drawing.Size(818, 206)
        Me.dgMalmattaVarnan.TabIndex = 110
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(387, 144)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(819, 28)
        Me.Label2.TabIndex = 111
        Me.Label2.Text = "उपलब्ध मालमत्ता "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalMalmatta
        '
        Me.lblTotalMalmatta.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalMalmatta.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalMalmatta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTotalMalmatta.Location = New System.Drawing.Point(388, 384)
        Me.lblTotalMalmatta.Name = "lblTotalMalmatta"
        Me.lblTotalMalmatta.Size = New System.Drawing.Size(818, 23)
        Me.lblTotalMalmatta.TabIndex = 112
        Me.lblTotalMalmatta.Text = "Total Records :"
        Me.lblTotalMalmatta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Location = New System.Drawing.Point(387, 410)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(820, 4)
        Me.Panel2.TabIndex = 113
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.Location = New System.Drawing.Point(383, 137)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(4, 274)
        Me.Panel3.TabIndex = 114
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.Location = New System.Drawing.Point(1207, 141)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(4, 274)
        Me.Panel4.TabIndex = 115
        '
        'rtfLog
        '
        Me.rtfLog.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtfLog.Location = New System.Drawing.Point(423, 437)
        Me.rtfLog.Name = "rtfLog"
        Me.rtfLog.Size = New System.Drawing.Size(675, 220)
        Me.rtfLog.TabIndex = 116
        Me.rtfLog.Text = ""
        '
        'lblUpdatedRecords
        '
        Me.lblUpdatedRecords.BackColor = System.Drawing.Color.Transparent
        Me.lblUpdatedRecords.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpdatedRecords.ForeColor = System.Drawing.Color.White
        Me.lblUpdatedRecords.Location = New System.Drawing.Point(12, 827)
        Me.lblUpdatedRecords.Name = "lblUpdatedRecords"
        Me.lblUpdatedRecords.Size = New System.Drawing.Size(369, 23)
        Me.lblUpdatedRecords.TabIndex = 117
        Me.lblUpdatedRecords.Text = "Total Records :"
        Me.lblUpdatedRecords.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(506, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(176, 23)
        Me.Label3.TabIndex = 118
        Me.Label3.Text = "Records To Transfer :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRecordToTrf
        '
        Me.txtRecordToTrf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecordToTrf.Location = New System.Drawing.Point(689, 107)
        Me.txtRecordToTrf.Name = "txtRecordToTrf"
        Me.txtRecordToTrf.Size = New System.Drawing.Size(100, 22)
        Me.txtRecordToTrf.TabIndex = 119
        '
        'FrmDataImportFromExcel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.bgArch7
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1349, 919)
        Me.Controls.Add(Me.txtRecordToTrf)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblUpdatedRecords)
        Me.Controls.Add(Me.rtfLog)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.lblTotalMalmatta)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dgMalmattaVarnan)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmbVillage)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnTransferData)
        Me.Controls.Add(Me.btnOpenDB)
        Me.Controls.Add(Me.lblTotalRecords)
        Me.Controls.Add(Me.dgDataNames)
        Me.Controls.Add(Me.Panel17)
        Me.Name = "FrmDataImportFromExcel"
        Me.Text = "Import Data From Excel"
        Me.TopMost = True
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        CType(Me.dgDataNames, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgMalmattaVarnan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel17 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents dgDataNames As DataGridView
    Friend WithEvents lblTotalRecords As Label
    Friend WithEvents btnOpenDB As Button
    Friend WithEvents btnTransferData As Button
    Friend WithEvents btnExit As Button
    Friend WithEvents cmbVillage As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents dgMalmattaVarnan As DataGridView
    Friend WithEvents Label2 As Label
    Friend WithEvents lblTotalMalmatta As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents rtfLog As RichTextBox
    Friend WithEvents lblUpdatedRecords As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents txtRecordToTrf As TextBox
End Class
