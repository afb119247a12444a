' Lets the user review and push one GP's contact person, mobile number, QR code image path, UPI ID
' and account details to the online tblGPMaster table. On load, if the internet check passes, the
' text boxes are filled from the existing master row, or else from the registration row; then the
' village and salutation combos are filled. The update button calls SaveDataToOnlineDatabase,
' which checks whether a master row exists for the registration ID shown on frmSplash and then
' inserts or updates it. Every query opens and closes the shared OnlineCNN through
' ConnectToOnlineDB and DisconnectToOnlineDB.
Imports System.IO
Imports QRCoder
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Partial Public Class frmUpdateOnlineDB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks an image file, previews it and records its path. Cancelling the dialog changes
    ''' nothing.
    ''' </summary>
    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Dim OFD As New OpenFileDialog
        Dim DRes As DialogResult
        DRes = OFD.ShowDialog
        If DRes <> DialogResult.OK Then Exit Sub
        Try
            Dim fs As New FileStream(OFD.FileName, FileMode.Open, FileAccess.Read)
            Try
                ' The image is copied into a new Bitmap so the preview no longer depends on the
                ' stream, which is disposed right after.
                Using img As System.Drawing.Image = System.Drawing.Image.FromStream(fs)
                    pbImage.Image = New Bitmap(img)
                End Using
            Finally
                fs.Dispose()
            End Try
            pbImage.SizeMode = PictureBoxSizeMode.StretchImage
            ' Only the file path is kept. This text, not the image bytes, is what later goes into
            ' GP_QRCODEIMAGE.
            txtQRCodePath.Text = OFD.FileName
            OFD = Nothing
            fs = Nothing
        Catch ex As Exception
            ' Any failure, such as a file that is not an image, clears both the preview and the
            ' path, so they never disagree.
            pbImage.Image = Nothing
            txtQRCodePath.Text = ""
        End Try
    End Sub
    ''' <summary>
    ''' Upserts the master row in two round trips: an existence check, then either an INSERT or an
    ''' UPDATE on a fresh connection.
    ''' </summary>
    Private Sub SaveDataToOnlineDatabase()
        Me.Cursor = Cursors.WaitCursor
        Dim objCmd As SqlClient.SqlCommand = Nothing
        Dim sqlStr As String = ""
        Dim objRead As SqlClient.SqlDataReader = Nothing
        Dim gpRegistrationID As String = ""
        Dim gpName As String = ""
        Dim gpTaluka As String = ""
        Dim gpDist As String = ""
        Dim gpContactPerson As String = ""
        Dim gpContactNumber As String = ""
        Dim gpSMSAuthKey As String = ""
        Dim gpQRImagePath As String = ""
        Dim gpUPIID As String = ""
        Dim gpACNumber As String = ""
        ' Date only, with the time of day stripped. It is stored as GP_LASTUPDATED on both insert
        ' and update.
        Dim gpLastUpdated As Date = Date.Now.Date
        Dim gpRecAvl As Boolean = False
        Dim gpIsDeleted As Boolean = False
        ' Name, taluka and district come from frmSplash labels. They are written only on insert;
        ' the UPDATE leaves those columns untouched.
        gpName = frmSplash.lblGram.Text
        gpRegistrationID = frmSplash.lblGPID.Text
        gpTaluka = frmSplash.lblTaluka.Text
        gpDist = frmSplash.lblDistrict.Text
        gpContactPerson = txtContactPersonNAme.Text
        gpContactNumber = txtMobileNumber.Text
        ' Looked up before the existence check, on its own open/close cycle. It is an empty string
        ' when no registration row matches.
        gpSMSAuthKey = CheckSMSAuthKeyFromOnlineTable(gpRegistrationID)
        gpQRImagePath = txtQRCodePath.Text
        gpUPIID = txtUPIID.Text
        gpACNumber = txtAcDetails.Text
        sqlStr = "Select * from tblGPMaster where GP_REGISTRATIONID=@GP_REGISTRATIONID"
        ConnectToOnlineDB()
        objCmd = New SqlClient.SqlCommand(sqlStr, OnlineCNN)
        objCmd.Parameters.Add(New SqlClient.SqlParameter("@GP_REGISTRATIONID", gpRegistrationID))
        objRead = objCmd.ExecuteReader
        ' Only whether a row exists matters here; none of its columns are read.
        If (objRead.Read) Then
            gpRecAvl = True
        Else
            gpRecAvl = False
        End If
        sqlStr = ""
        objCmd = Nothing
        objRead = Nothing
        DisconnectToOnlineDB()
        ' For example, the first save for an ID inserts all 12 columns with GP_ISDELETED False.
        ' Every later save updates the 8 editable columns, matched on GP_REGISTRATIONID.
        If gpRecAvl = False Then
            sqlStr = "Insert into tblGPMaster (GP_REGISTRATIONID, GP_NAME, GP_TALUKA, GP_DISTRICT, " &
                "GP_CONTACTPERSON, GP_CONTACTNO,GP_SMSAUTHKEY, GP_QRCODEIMAGE, GP_UPIID, GP_ACNUMBER, GP_LASTUPDATED, GP_ISDELETED)" &
                "values(@GP_REGISTRATIONID,@GP_NAME,@GP_TALUKA,@GP_DISTRICT,@GP_CONTACTPERSON,@GP_CONTACTNO,@GP_SMSAUTHKEY,@GP_QRCODEIMAGE,@GP_UPIID,@GP_ACNUMBER,@GP_LASTUPDATED,@GP_ISDELETED)"
        Else
            sqlStr = "Update tblGPMaster Set GP_CONTACTPERSON=@GP_CONTACTPERSON, " &
                "GP_CONTACTNO=@GP_CONTACTNO,GP_SMSAUTHKEY=@GP_SMSAUTHKEY,GP_QRCODEIMAGE=@GP_QRCODEIMAGE, " &
                "GP_UPIID=@GP_UPIID, " &
                "GP_ACNUMBER=@GP_ACNUMBER, GP_LASTUPDATED=@GP_LASTUPDATED, " &
                "GP_ISDELETED=@GP_ISDELETED where GP_REGISTRATIONID=@GP_REGISTRATIONID"
        End If
        ConnectToOnlineDB()
        objCmd = New SqlClient.SqlCommand(sqlStr, OnlineCNN)
        With objCmd.Parameters
            ' SqlClient binds parameters by name, so the ID being added last for the UPDATE does
            ' not need to match its position in the SQL text.
            If gpRecAvl = False Then
                .Add(New SqlClient.SqlParameter("@GP_REGISTRATIONID", gpRegistrationID))
                .Add(New SqlClient.SqlParameter("@GP_NAME", gpName))
                .Add(New SqlClient.SqlParameter("@GP_TALUKA", gpTaluka))
                .Add(New SqlClient.SqlParameter("@GP_DISTRICT", gpDist))
                .Add(New SqlClient.SqlParameter("@GP_CONTACTPERSON", gpContactPerson))
                .Add(New SqlClient.SqlParameter("@GP_CONTACTNO", gpContactNumber))
                .Add(New SqlClient.SqlParameter("@GP_SMSAUTHKEY", gpSMSAuthKey))
                .Add(New SqlClient.SqlParameter("@GP_QRCODEIMAGE", gpQRImagePath))
                .Add(New SqlClient.SqlParameter("@GP_UPIID", gpUPIID))
                .Add(New SqlClient.SqlParameter("@GP_ACNUMBER", gpACNumber))
                .Add(New SqlClient.SqlParameter("@GP_LASTUPDATED", gpLastUpdated))
                .Add(New SqlClient.SqlParameter("@GP_ISDELETED", gpIsDeleted))
            ElseIf gpRecAvl = True Then
                .Add(New SqlClient.SqlParameter("@GP_CONTACTPERSON", gpContactPerson))
                .Add(New SqlClient.SqlParameter("@GP_CONTACTNO", gpContactNumber))
                .Add(New SqlClient.SqlParameter("@GP_SMSAUTHKEY", gpSMSAuthKey))
                .Add(New SqlClient.SqlParameter("@GP_QRCODEIMAGE", gpQRImagePath))
                .Add(New SqlClient.SqlParameter("@GP_UPIID", gpUPIID))
                .Add(New SqlClient.SqlParameter("@GP_ACNUMBER", gpACNumber))
                .Add(New SqlClient.SqlParameter("@GP_LASTUPDATED", gpLastUpdated))
                .Add(New SqlClient.SqlParameter("@GP_ISDELETED", gpIsDeleted))
                .Add(New SqlClient.SqlParameter("@GP_REGISTRATIONID", gpRegistrationID))
            End If
        End With
        ' Only execution of the write is guarded. On failure the full exception text is shown
        ' instead of the success message, and the connection is still closed below.
        Try
            objCmd.ExecuteNonQuery()
            MsgBox("GP Updated successfully!", vbOKOnly)
        Catch ex As Exception
            MsgBox(ex.ToString, vbOKOnly)
        End Try
        DisconnectToOnlineDB()
        objRead = Nothing
        objCmd = Nothing
        sqlStr = Nothing
        Me.Cursor = Cursors.Arrow
    End Sub
    ''' <summary>
    ''' Returns the Reg_SMSAcUserID value of the first registration row for the ID, or an empty
    ''' string when none exists.
    ''' </summary>
    Private Function CheckSMSAuthKeyFromOnlineTable(ByVal gpRegID As String) As String
        Dim sqlStr As String = ""
        Dim objCMd As SqlClient.SqlCommand = Nothing
        Dim objRead As SqlClient.SqlDataReader = Nothing
        Dim SMSAuthKey As String = ""
        'First Check in GPRegistration Table
        sqlStr = "Select * from tblGPRegistrationDetails where Reg_GPID=@Reg_GPID"
        ConnectToOnlineDB()
        objCMd = New SqlClient.SqlCommand(sqlStr, OnlineCNN)
        objCMd.Parameters.Add(New SqlClient.SqlParameter("@Reg_GPID", gpRegID))
        objRead = objCMd.ExecuteReader
        If objRead.Read = True Then
            SMSAuthKey = objRead("Reg_SMSAcUserID")
        End If
        DisconnectToOnlineDB()
        Return SMSAuthKey
    End Function
    Private Sub btnUpdateData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateData.Click
        Call SaveDataToOnlineDatabase()
    End Sub

    ''' <summary>
    ''' Prefills the editable boxes. It prefers the saved master row and falls back to the
    ''' registration details, so a first-time user sees their registered contact.
    ''' </summary>
    Private Sub CheckGPDataIsOnlineUpdated()
        Me.Cursor = Cursors.WaitCursor
        Dim objCMd As SqlClient.SqlCommand = Nothing
        Dim sqlStr As String = ""
        Dim objRead As SqlClient.SqlDataReader = Nothing
        Dim gpRegistrationID As String = ""
        Dim gpName As String = ""
        Dim gpTaluka As String = ""
        Dim gpDist As String = ""
        Dim gpContactPerson As String = ""
        Dim gpContactNumber As String = ""
        Dim gpSMSAuthKey As String = ""
        Dim gpQRImagePath As String = ""
        Dim gpUPIID As String = ""
        Dim gpACNumber As String = ""
        Dim gpLastUpdated As Date = Date.Now.Date
        Dim gpRecAvl As Boolean = False
        Dim gpIsDeleted As Boolean = False
        gpRegistrationID = frmSplash.lblGPID.Text
        sqlStr = "Select * from tblGPMaster where GP_REGISTRATIONID=@GP_REGISTRATIONID"
        ConnectToOnlineDB()
        objCMd = New SqlClient.SqlCommand(sqlStr, OnlineCNN)
        objCMd.Parameters.Add(New SqlClient.SqlParameter("@GP_REGISTRATIONID", gpRegistrationID))
        Try
            ' If the query fails, the message is shown, the connection is closed, the cursor is
            ' restored and the boxes keep their current text.
            objRead = objCMd.ExecuteReader
        Catch ex As Exception
            MsgBox(ex.ToString, vbOKOnly)
            DisconnectToOnlineDB()
            Me.Cursor = Cursors.Arrow
            Exit Sub
        End Try

        ' A master row fills all five editable boxes, including the stored QR path. The image
        ' itself is not loaded into pbImage.
        If (objRead.Read = True) Then
            txtContactPersonNAme.Text = objRead("GP_CONTACTPERSON")
            txtMobileNumber.Text = objRead("GP_CONTACTNO")
            txtQRCodePath.Text = objRead("GP_QRCODEIMAGE")
            txtUPIID.Text = objRead("GP_UPIID")
            txtAcDetails.Text = objRead("GP_ACNUMBER")
            gpRecAvl = True
        Else
            gpRecAvl = False
        End If
        sqlStr = ""
        objCMd = Nothing
        objRead = Nothing
        DisconnectToOnlineDB()
        ' The fallback sets only the contact name and number, because the registration table read
        ' here supplies just those two. The UPI, account and QR boxes are left as they were.
        If gpRecAvl = False Then
            sqlStr = "Select * from tblGPRegistrationDetails where Reg_GPID=@Reg_GPID"
            ConnectToOnlineDB()
            objCMd = New SqlClient.SqlCommand(sqlStr, OnlineCNN)
            objCMd.Parameters.Add(New SqlClient.SqlParameter("@Reg_GPID", gpRegistrationID))
            objRead = objCMd.ExecuteReader
            If (objRead.Read) Then
                txtContactPersonNAme.Text = objRead("Reg_GPContactName")
                txtMobileNumber.Text = objRead("Reg_GPContactNumber")
            End If
            sqlStr = ""
            DisconnectToOnlineDB()
            objCMd = Nothing
            objRead = Nothing
        End If
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Online prefill runs first, then the village and salutation lists are built, and the form is
    ''' positioned last.
    ''' </summary>
    Private Sub frmUpdateOnlineDB_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim netFlag As Boolean = False
        Dim i As Integer = 0
        ' Offline, the online lookup is skipped entirely and the boxes keep their designer
        ' defaults.
        netFlag = CheckForInternetConnection()
        If netFlag = True Then
            CheckGPDataIsOnlineUpdated()
        End If
        Try
            varGram = varGram
            VarTaluka = VarTaluka
            VarDist = VarDist
        Catch ex As Exception
            MsgBox(ex.ToString, vbOKOnly)
        End Try
        ' The query is parameterised on @VarGram. How that value and the final True are used is
        ' decided inside AddVillageToComboBox.
        AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram", cmbVillage, "Village_Name", True)
        ' The first village is selected only when the list has items; an empty list is left with
        ' no selection.
        If cmbVillage.Items.Count < 1 Then
        Else
            cmbVillage.SelectedIndex = 0
        End If
        cmbVillage.DropDownStyle = ComboBoxStyle.DropDownList
        ' The salutation choices are copied item by item from frmSplash.ComboBox1, so both lists
        ' stay in the same order.
        For i = 0 To frmSplash.ComboBox1.Items.Count - 1
            cmbSal.Items.Add(frmSplash.ComboBox1.Items.Item(i))
        Next
        ' Selects the last salutation. With no items this becomes -1, which a ComboBox accepts as
        ' no selection.
        cmbSal.SelectedIndex = cmbSal.Items.Count - 1
        Me.CenterToScreen()
        ' CenterToScreen centres both ways, then Top is reset so the form sits at the top edge,
        ' horizontally centred.
        Me.Top = 0
    End Sub

    ''' <summary>
    ''' Closes this form only; unsaved edits are discarded without a prompt.
    ''' </summary>
    Private Sub btnCloseImg_Click(sender As Object, e As EventArgs) Handles btnCloseImg.Click
        Me.Close()
    End Sub
End Class
