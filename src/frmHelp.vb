''' <summary>
''' On load, lblVersion shows the application assembly's version. OK closes the form.
''' </summary>
Public Class frmHelp
    ' Help › About: the program's name and version.

    Private Sub frmHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
