<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRepTax
    Inherits frmRep1

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'frmRepTax
        '
        Me.Name = "frmRepTax"
        Me.Tag = "RepTax"
        Me.Text = "Tax Report"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
