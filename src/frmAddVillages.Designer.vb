<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddVillages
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddVillages))
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.lstVillage = New System.Windows.Forms.ListBox()
        Me.txtVillage = New System.Windows.Forms.TextBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnShowImg = New System.Windows.Forms.PictureBox()
        Me.Panel17.SuspendLayout()
        CType(Me.btnShowImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.White
        Me.btnAdd.BackgroundImage = My.Resources.Resources.mdi_bg
        Me.btnAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAdd.ForeColor = System.Drawing.Color.Navy
        Me.btnAdd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAdd.Location = New System.Drawing.Point(280, 191)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(139, 45)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "समाविष्ठ करा"
        Me.btnAdd.UseVisualStyleBackColor = False
        Me.btnAdd.Visible = False
        '
        'lstVillage
        '
        Me.lstVillage.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstVillage.FormattingEnabled = True
        Me.lstVillage.ItemHeight = 20
        Me.lstVillage.Location = New System.Drawing.Point(6, 96)
        Me.lstVillage.Name = "lstVillage"
        Me.lstVillage.Size = New System.Drawing.Size(247, 104)
        Me.lstVillage.TabIndex = 3
        '
        'txtVillage
        '
        Me.txtVillage.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVillage.Location = New System.Drawing.Point(6, 66)
        Me.txtVillage.Name = "txtVillage"
        Me.txtVillage.Size = New System.Drawing.Size(247, 27)
        Me.txtVillage.TabIndex = 4
        '
        'Panel17
        '
        Me.Panel17.BackgroundImage = CType(resources.GetObject("Panel17.BackgroundImage"), System.Drawing.Image)
        Me.Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel17.Controls.Add(Me.Label8)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(444, 60)
        Me.Panel17.TabIndex = 105
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(7, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(301, 52)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "अंतर्गत गाव / गट  समाविष्ठ करण्यासाठी"
        '
        'btnShowImg
        '
        Me.btnShowImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShowImg.Image = CType(resources.GetObject("btnShowImg.Image"), System.Drawing.Image)
        Me.btnShowImg.Location = New System.Drawing.Point(271, 66)
        Me.btnShowImg.Name = "btnShowImg"
        Me.btnShowImg.Size = New System.Drawing.Size(98, 42)
        Me.btnShowImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnShowImg.TabIndex = 112
        Me.btnShowImg.TabStop = False
        '
        'frmAddVillages
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(444, 222)
        Me.Controls.Add(Me.btnShowImg)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.txtVillage)
        Me.Controls.Add(Me.lstVillage)
        Me.Controls.Add(Me.btnAdd)
        Me.Name = "frmAddVillages"
        Me.Text = "frmAddVillages"
        Me.Panel17.ResumeLayout(False)
        CType(Me.btnShowImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents lstVillage As System.Windows.Forms.ListBox
    Friend WithEvents txtVillage As System.Windows.Forms.TextBox
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnShowImg As System.Windows.Forms.PictureBox
End Class
