' Lets the user add villages to tblVillageMaster and lists the stored ones. On load, Additems
' lists each row's decoded name in ID order. Adding encodes the typed name and the gram, taluka
' and district label texts on frmSplash, takes the next ID, inserts the row and appends the typed
' text to the list. Both buttons run this add path.
Imports System.Data.OleDb
Public Class frmAddVillages
    Private Sub frmAddVillages_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Additems()
    End Sub
    Private Sub Additems()
        Dim cmd As OleDbCommand = Nothing
        Dim rs As OleDbDataReader = Nothing
        Dim s As String = "Select * from tblVillageMaster order by Village_ID asc"

        ConnectToDatabase()

        cmd = New OleDbCommand(s, cnn)
        rs = cmd.ExecuteReader()
        Do While rs.Read()
            ' Names are stored encoded, so each one is decoded before display; CStr throws if a
            ' name is DBNull.
            lstVillage.Items.Add(DecodeString(CStr(rs("Village_Name"))))

        Loop

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Dim vName As String = ""
        Dim vTaluka As String = ""
        Dim vDist As String = ""
        Dim vGram As String = ""

        vName = EncodeString(txtVillage.Text)
        vTaluka = EncodeString(frmSplash.lblTaluka.Text)
        vDist = EncodeString(frmSplash.lblDistrict.Text)
        vGram = EncodeString(frmSplash.lblGram.Text)

        Dim Qry As String = ""
        Qry = "Insert into tblVillageMAster (Village_ID,Village_Name,Village_Gram,Village_Taluka,Village_District)values(?,?,?,?,?)"

        ConnectToDatabase()
        Dim idCmd As New OleDbCommand("Select Max(Village_ID) from tblVillageMaster", cnn)
        Dim maxId As Object = idCmd.ExecuteScalar()
        Dim vID As Integer = 1
        ' Max returns DBNull on an empty table, so the first village gets ID 1; otherwise a
        ' maximum of 7 gives 8.
        If maxId IsNot Nothing AndAlso Not IsDBNull(maxId) Then vID = CInt(maxId) + 1

        Dim cmd As New OleDbCommand(Qry, cnn)
        ' OLE DB binds each ? by position, not by name, so these Add calls must stay in the
        ' insert's column order: ID, Name, Gram, Taluka, District.
        cmd.Parameters.AddWithValue("@Village_ID", vID)
        cmd.Parameters.AddWithValue("@Village_Name", vName)
        cmd.Parameters.AddWithValue("@Village_Gram", vGram)
        cmd.Parameters.AddWithValue("@Village_Taluka", vTaluka)
        cmd.Parameters.AddWithValue("@Village_District", vDist)
        cmd.ExecuteNonQuery()
        ' Lists the plain typed text, not the encoded value stored.
        lstVillage.Items.Add(txtVillage.Text)

        MsgBox("गाव समाविष्ठ करण्यात आले आहे !")

    End Sub

    Private Sub btnShowImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowImg.Click
        btnAdd_Click(sender, e)
    End Sub

End Class
