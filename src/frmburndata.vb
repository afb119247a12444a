' Lets the user pick a district, taluka and gram through cascading combo boxes, then copies the
' program's database into a burn folder. Each selection stores its text in the shared VarDist or
' VarTaluka before running the query that names that parameter. The district list fills on load,
' the taluka list on each district change, and the gram list on each taluka change.
Imports System.IO

Public Class frmburndata

    Private Sub cmbDistrict_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDistrict.SelectedIndexChanged
        VarDist = cmbDistrict.Text

        AddItemsToComboBox("Select * from tblTalukaMaster where Taluka_District=@VarDist", cmbTaluka, "Taluka_Name")

    End Sub

    Private Sub frmSerilizeData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddItemsToComboBox("Select * from tblDistrictMaster", cmbDistrict, "District_Name")
    End Sub

    Private Sub cmbTaluka_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTaluka.SelectedIndexChanged
        VarTaluka = cmbTaluka.Text
        ' VarDist is read again so the gram query gets both district and taluka.
        VarDist = cmbDistrict.Text
        AddGramToComboBox("Select * from tblGram where (Gram_Taluka=@VarTaluka and Gram_District=@varDist)", cmbGram, "Gram_Name")
    End Sub

    Private Sub cmbGram_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGram.SelectedIndexChanged

    End Sub

    Private Sub BTNSTART_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSTART.Click
        Dim CDNAme1 As String
        CDNAme1 = txtCDName.Text
        If CDNAme1 = "" Then
            ' Day, month and year are joined without separators or padding, followed by the
            ' seconds part of the current time.
            CDNAme1 = DateTime.Now.Day & DateTime.Now.Month & DateTime.Now.Year & " " & DateTime.Now.TimeOfDay.Seconds.ToString
        End If
        ' The data goes to the folder EGRAMSEVAK_BURN_DIR names on this machine, or else to
        ' DataBurning\<name> beside the program; an existing folder is left as is.
        Dim BurnDir As String = Environment.GetEnvironmentVariable("EGRAMSEVAK_BURN_DIR")
        ' An unset variable returns Nothing, which VB treats as equal to "", so the default path
        ' applies.
        If BurnDir = "" Then BurnDir = Path.Combine(Application.StartupPath, "DataBurning", CDNAme1)
        ' Any missing parent folders are created too.
        Directory.CreateDirectory(BurnDir)

        ' The database is copied closed, from where the program keeps it (|DataDirectory|).
        DisconnectDatabase()
        Dim DataDir As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
        ' CStr(Nothing) stays Nothing, so an unset DataDirectory falls back here as well.
        If DataDir = "" Then DataDir = Application.StartupPath
        ' The copy is renamed abc.accdb in the burn folder.
        FileCopy(Path.Combine(DataDir, "AppData.accdb"), Path.Combine(BurnDir, "abc.accdb"))


        MsgBox(" ")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
