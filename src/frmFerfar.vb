Imports System.Data.OleDb

Public Class frmFerfar

    Private Sub frmFerfar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ShowEntry()
    End Sub

    ''' <summary>
    ''' Copies the entry open on Namuna 8 (the holder picked in cmbsr, its row in lstCode) into the
    ''' read-only labels.
    ''' </summary>
    Private Sub ShowEntry()
        lblAppID.Text = FrmApplicationFormNew.lstCode.Text
        lblSrNo.Text = FrmApplicationFormNew.cmbsr.Text
        lblVillage.Text = FrmApplicationFormNew.cmbVillage.Text
        lblPropNo.Text = FrmApplicationFormNew.txtPropNo.Text
        lblOldName.Text = FrmApplicationFormNew.txtNAme.Text
        lblOldWifeName.Text = FrmApplicationFormNew.txtWifeName.Text
    End Sub

    ''' <summary>
    ''' Records the transfer in tblFerfar, then makes the new holder the owner of the entry. The
    ''' previous holder and the transfer number stay on the entry in AppFerName, AppFerWifeName
    ''' and AppFerfarID.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If txtNewName.Text = "" Then
            MsgBox("कृपया नवीन मालमत्ता धारकाचे नाव टाका!")
            Exit Sub
        End If
        ShowEntry()
        If lblAppID.Text = "" Then
            MsgBox("कृपया फेरफार करण्यासाठी मालमत्ता धारक निवडा, अन्यथा समोर जाता येणार नाही!")
            Exit Sub
        End If
        lblID.Text = CheckTotalRecords("Select * from tblFerfar", "tblFerfar") + 1

        ConnectToDatabase()
        ' OleDb binds the "?" markers by position, so the values follow the column lists.
        Dim cmd As New OleDbCommand("Insert into tblFerfar(Ferfar_ID,Ferfar_Date,Ferfar_AppID,Ferfar_Village,Ferfar_SrNo,Ferfar_PropertyNo,Ferfar_OldName,Ferfar_OldWifeName,Ferfar_NewName,Ferfar_NewWifeName,Ferfar_Reason) values(?,?,?,?,?,?,?,?,?,?,?)", cnn)
        For Each v As Object In New Object() {CInt(lblID.Text), dtFerfarDate.Value.Date, CInt(lblAppID.Text), lblVillage.Text, lblSrNo.Text, lblPropNo.Text, lblOldName.Text, lblOldWifeName.Text, txtNewName.Text, txtNewWifeName.Text, txtReason.Text}
            cmd.Parameters.Add(New OleDbParameter("?", v))
        Next
        cmd.ExecuteNonQuery()

        cmd = New OleDbCommand("Update tblApplicationNew set App_Name=?,App_5=?,App_WifeName=?,AppFerfarID=?,AppFerName=?,AppFerWifeName=? where id=?", cnn)
        For Each v As Object In New Object() {txtNewName.Text, txtNewName.Text, txtNewWifeName.Text, lblID.Text, lblOldName.Text, lblOldWifeName.Text, CInt(lblAppID.Text)}
            cmd.Parameters.Add(New OleDbParameter("?", v))
        Next
        cmd.ExecuteNonQuery()
        DisconnectDatabase()

        ' Namuna 8 shows the new holder, so its next update does not write the old name back.
        FrmApplicationFormNew.txtNAme.Text = txtNewName.Text
        FrmApplicationFormNew.txtWifeName.Text = txtNewWifeName.Text
        ' The labels now show the new holder, and the boxes are ready for the next transfer.
        ShowEntry()
        txtNewName.Text = ""
        txtNewWifeName.Text = ""
        txtReason.Text = ""
        MsgBox("फेरफार क्र. " & lblID.Text & " साठविण्यात आला आहे, धन्यवाद !", vbInformation, "ई-ग्रामसेवक संगणक प्रणाली")
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        If lblID.Text = "" Then
            MsgBox("कृपया आधी फेरफार जतन करा!")
            Exit Sub
        End If
        lblSql.Text = "Select * from tblFerfar where Ferfar_ID=" & CInt(lblID.Text)
        ReportMode = "Ferfar"

        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frmReport.Show()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
End Class
