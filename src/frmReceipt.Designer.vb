<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReceipt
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
        Me.lblListCode = New System.Windows.Forms.Label()
        Me.lblListName = New System.Windows.Forms.Label()
        Me.lstCode = New System.Windows.Forms.ListBox()
        Me.lstName = New System.Windows.Forms.ListBox()
        Me.lstID = New System.Windows.Forms.ListBox()
        Me.lblSql = New System.Windows.Forms.Label()
        Me.lblID = New System.Windows.Forms.Label()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblListCode
        '
        Me.lblListCode.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblListCode.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.lblListCode.Location = New System.Drawing.Point(12, 40)
        Me.lblListCode.Name = "lblListCode"
        Me.lblListCode.Size = New System.Drawing.Size(90, 19)
        Me.lblListCode.Text = "दाखला क्र."
        '
        'lblListName
        '
        Me.lblListName.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblListName.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.lblListName.Location = New System.Drawing.Point(105, 40)
        Me.lblListName.Name = "lblListName"
        Me.lblListName.Size = New System.Drawing.Size(260, 19)
        Me.lblListName.Text = "नाव"
        '
        'lstCode
        '
        Me.lstCode.FormattingEnabled = True
        Me.lstCode.Location = New System.Drawing.Point(12, 60)
        Me.lstCode.Name = "lstCode"
        Me.lstCode.Size = New System.Drawing.Size(90, 420)
        '
        'lstName
        '
        Me.lstName.FormattingEnabled = True
        Me.lstName.Location = New System.Drawing.Point(105, 60)
        Me.lstName.Name = "lstName"
        Me.lstName.Size = New System.Drawing.Size(260, 420)
        '
        'lstID
        '
        Me.lstID.FormattingEnabled = True
        Me.lstID.Location = New System.Drawing.Point(368, 60)
        Me.lstID.Name = "lstID"
        Me.lstID.Size = New System.Drawing.Size(40, 420)
        Me.lstID.Visible = False
        '
        'lblSql
        '
        Me.lblSql.AutoSize = True
        Me.lblSql.Location = New System.Drawing.Point(12, 500)
        Me.lblSql.Name = "lblSql"
        Me.lblSql.Visible = False
        '
        'lblID
        '
        Me.lblID.AutoSize = True
        Me.lblID.Location = New System.Drawing.Point(12, 520)
        Me.lblID.Name = "lblID"
        Me.lblID.Visible = False
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.btnPrint.ForeColor = System.Drawing.Color.Green
        Me.btnPrint.Location = New System.Drawing.Point(165, 492)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(97, 32)
        Me.btnPrint.Text = "प्रिंट करा"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.btnExit.ForeColor = System.Drawing.Color.Red
        Me.btnExit.Location = New System.Drawing.Point(268, 492)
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
        Me.Label1.Location = New System.Drawing.Point(140, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "दाखला पावती"
        '
        'frmReceipt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.bgArch7
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(380, 536)
        Me.Controls.Add(Me.lblListCode)
        Me.Controls.Add(Me.lblListName)
        Me.Controls.Add(Me.lstCode)
        Me.Controls.Add(Me.lstName)
        Me.Controls.Add(Me.lstID)
        Me.Controls.Add(Me.lblSql)
        Me.Controls.Add(Me.lblID)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmReceipt"
        Me.Text = "दाखला पावती"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblListCode As System.Windows.Forms.Label
    Friend WithEvents lblListName As System.Windows.Forms.Label
    Friend WithEvents lstCode As System.Windows.Forms.ListBox
    Friend WithEvents lstName As System.Windows.Forms.ListBox
    Friend WithEvents lstID As System.Windows.Forms.ListBox
    Friend WithEvents lblSql As System.Windows.Forms.Label
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
