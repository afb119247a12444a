Imports System.Data.OleDb
Partial Public Class MDI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks tblConfig for Setting_MalmattaVarnanTIP and calls UpdateMalmattaVarnanTIPCplumn only
    ''' when CheckColumnExist returns False. The empty branch means a second run does nothing.
    ''' </summary>
    Private Sub UpdateMalmattaVarnanTIP()
        Dim dbCreated As Boolean = False
        dbCreated = CheckColumnExist("Setting_MalmattaVarnanTIP", "tblConfig")
        ' Closing any connection the check left open means the following step starts from a closed
        ' cnn.
        If cnn.State = ConnectionState.Open Then
            cnn.Close()
        End If
        If dbCreated Then

        Else
            UpdateMalmattaVarnanTIPCplumn()
        End If

    End Sub

    ''' <summary>
    ''' Despite the routine's name, the column it looks for is Const_MalmattaVarnanTIP in
    ''' tblConstDetails. UpdateMalmattaVarnanTipToApplicationNew runs only when that column is not
    ''' found.
    ''' </summary>
    Private Sub UpdateMalmattaVarnanTIPToTblApplicationNew()
        Dim dbCreated As Boolean = False
        dbCreated = CheckColumnExist("Const_MalmattaVarnanTIP", "tblConstDetails")
        If cnn.State = ConnectionState.Open Then
            cnn.Close()
        End If
        If dbCreated Then

        Else
            UpdateMalmattaVarnanTipToApplicationNew()
        End If
    End Sub

    ''' <summary>
    ''' Two columns are handled one after the other, each with its own check and close:
    ''' App_MalakImage first, then App_MapImage. Each add routine runs only for a column that is
    ''' missing.
    ''' </summary>
    Private Sub UpdateImageColumn()
        Dim dbCreated As Boolean = False
        dbCreated = CheckColumnExist("App_MalakImage", "tblApplicationNew")
        If cnn.State = ConnectionState.Open Then
            cnn.Close()
        End If
        'Add Col To tblApplicationNew if not Exists
        MakeImageDir() 'Make Image DIr when app first time runned
        If dbCreated Then

        Else
            UpdateMalakImageToTbl()
        End If
        dbCreated = CheckColumnExist("App_MapImage", "tblApplicationNew")
        If cnn.State = ConnectionState.Open Then
            cnn.Close()
        End If
        If dbCreated Then

        Else
            UpdateMapImageToTbl()
        End If
    End Sub
    ''' <summary>
    ''' MkDir raises an error when the folder already exists or cannot be made. The empty Catch
    ''' swallows any such error, so repeated calls just return.
    ''' </summary>
    Private Sub MakeImageDir()
        Try
            MkDir(My.Application.Info.DirectoryPath.ToString + "\Images")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same check-then-add pattern for App_AdharNumber in tblApplicationNew, closing the connection
    ''' between the check and the add.
    ''' </summary>
    Private Sub UpdateAdharNumber()
        Dim dbCreated As Boolean = False
        dbCreated = CheckColumnExist("App_AdharNumber", "tblApplicationNew")
        If cnn.State = ConnectionState.Open Then
            cnn.Close()
        End If
        If dbCreated Then

        Else
            UpdateAdharnumberToTbl()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for App_IsDiwakar; UpdateIsDiwakar runs only when the column is not found.
    ''' </summary>
    Private Sub UpdateApp_IsDiwakar()
        Dim dbCreated As Boolean = False
        dbCreated = CheckColumnExist("App_IsDiwakar", "tblApplicationNew")
        If cnn.State = ConnectionState.Open Then
            cnn.Close()
        End If
        If dbCreated Then

        Else
            UpdateIsDiwakar()
        End If
    End Sub
    ''' <summary>
    ''' Unlike the routines above, this one does not close cnn between CheckColumnExist and
    ''' UpdateMAgniNoticeDate.
    ''' </summary>
    Private Sub UpdateMaganiNoticeDateColumn()
        Dim dbCreated As Boolean = False
        dbCreated = CheckColumnExist("Setting_MagniNoticeDAte", "tblConfig")
        If dbCreated Then
        Else
            UpdateMAgniNoticeDate()
        End If
    End Sub

    Private Sub UpdateMalakIDColumn()
        Dim dbCreated As Boolean = False
        dbCreated = CheckColumnExist("App_MalakID", "tblApplicationNew")
        If dbCreated Then
        Else
            UpdateDBMalakID()
        End If
    End Sub

    ''' <summary>
    ''' App_FerSR serves as the single marker here: if it is found, UpdateDBOtherThanMalakID is
    ''' skipped altogether.
    ''' </summary>
    Private Sub UpdateOtherColumnsThanMalakIDColumn()
        Dim dbCreated As Boolean = False
        dbCreated = CheckColumnExist("App_FerSR", "tblApplicationNew")
        If dbCreated Then
        Else
            UpdateDBOtherThanMalakID()
        End If
    End Sub

    ''' <summary>
    ''' This check is against tblSetting rather than tblConfig.
    ''' </summary>
    Private Sub UpdateFerkarAkarniField()
        Dim dbCreated As Boolean = False
        dbCreated = CheckColumnExist("Setting_FerkarAkarniYR", "tblSetting")
        If dbCreated Then
        Else
            UpdateDBFerkarAkarniYR()
        End If
    End Sub

    ''' <summary>
    ''' Holder-entry form, docked to fill the MDI client area with no border. The master form in the
    ''' next handler is shown the same way.
    ''' </summary>
    Private Sub मलमततधरकToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles मलमततधरकToolStripMenuItem.Click
        FrmMalakMaster.MdiParent = Me
        FrmMalakMaster.FormBorderStyle = FormBorderStyle.None
        FrmMalakMaster.Dock = DockStyle.Fill
        FrmMalakMaster.Show()
    End Sub
    Private Sub मलमततधरकमसटरToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles मलमततधरकमसटरToolStripMenuItem.Click
        FrmMalakMasterMain.MdiParent = Me
        FrmMalakMasterMain.FormBorderStyle = FormBorderStyle.None
        FrmMalakMasterMain.Dock = DockStyle.Fill
        FrmMalakMasterMain.Show()
    End Sub


    ''' <summary>
    ''' Dialog-style children such as this one are centred on the parent, with the minimise and
    ''' maximise boxes removed.
    ''' </summary>
    Private Sub फरफररजसटरToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles फरफररजसटरToolStripMenuItem.Click
        frmFerfarRegister.MdiParent = Me
        frmFerfarRegister.MinimizeBox = False
        frmFerfarRegister.MaximizeBox = False
        frmFerfarRegister.StartPosition = FormStartPosition.CenterParent
        frmFerfarRegister.Show()
    End Sub

    Private Sub एसएमएसअलरटToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles एसएमएसअलरटToolStripMenuItem.Click
        frmSMSAlert.MdiParent = Me
        frmSMSAlert.MinimizeBox = False
        frmSMSAlert.MaximizeBox = False
        frmSMSAlert.StartPosition = FormStartPosition.CenterParent
        frmSMSAlert.Show()
    End Sub

    Private Sub IMPDATAFRMDBToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles IMPDATAFRMDBToolStripMenuItem.Click
        FrmDataImportFromExcel.MdiParent = Me
        FrmDataImportFromExcel.MinimizeBox = False
        FrmDataImportFromExcel.MaximizeBox = False
        FrmDataImportFromExcel.StartPosition = FormStartPosition.CenterParent
        FrmDataImportFromExcel.Show()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox2.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' The backup runs with IsAutoBackup set to False before the database is disconnected and the
    ''' application ends.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox1.Click
        IsAutoBackup = False
        BackupDB()
        Call DisconnectDatabase()
        Application.Exit()
    End Sub

    Private Sub UPDATEGPSETTINGToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UPDATEGPSETTINGToolStripMenuItem.Click
        frmUpdateGPSetting.MdiParent = Me
        frmUpdateGPSetting.MinimizeBox = False
        frmUpdateGPSetting.MaximizeBox = False
        frmUpdateGPSetting.StartPosition = FormStartPosition.CenterParent
        frmUpdateGPSetting.Show()
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem9.Click
        Dim UserCode As Double
        ' The expected code depends on the current hour and the day of the month. For example, at
        ' 14:00 on the 9th it is (14+9+99)*8 = 976. The smallest possible value is (0+1+99)*8 =
        ' 800.
        UserCode = (DateTime.Now.TimeOfDay.Hours + DateTime.Now.Day + 99) * 8

        Dim X = InputBox("कृपया समोर जाण्यासाठी संकेतांक टाका, नसल्यास संपर्क साधा !", "ई-ग्रामसेवक संगणक प्रणाली.....", "0")
        ' Any non-numeric entry, Cancel included, becomes 0. Since the expected code is never
        ' below 800, such an entry always ends in the refusal message.
        If IsNumeric(X) = False Then
            X = 0
        End If
        If UserCode = X Then
            frmModifyVillage.MdiParent = Me
            frmModifyVillage.MinimizeBox = False
            frmModifyVillage.MaximizeBox = False
            frmModifyVillage.AutoSize = False
            frmModifyVillage.StartPosition = FormStartPosition.CenterParent
            frmModifyVillage.Show()
        Else
            MsgBox("आपण चुकीचा संकेतांक टाकताय, आपण समोर जाऊ शकत नाही ", vbCritical)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the dialog-style forms, this form fills the parent with no border and no control box.
    ''' </summary>
    Private Sub ToolStripMenuItem10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem10.Click
        frmTransferEntries.MdiParent = Me
        frmTransferEntries.ControlBox = False
        frmTransferEntries.Dock = DockStyle.Fill
        frmTransferEntries.FormBorderStyle = FormBorderStyle.None
        frmTransferEntries.Show()
    End Sub

    Private Sub नमन८रपरटToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        frmNamuna7Report.MdiParent = Me
        frmNamuna7Report.ControlBox = False
        frmNamuna7Report.FormBorderStyle = FormBorderStyle.None
        frmNamuna7Report.Show()
    End Sub

    Private Sub BACKUPDATAOnlinToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BACKUPDATAOnlinToolStripMenuItem.Click
        frmUploadData.MdiParent = Me
        frmUploadData.MinimizeBox = False
        frmUploadData.MaximizeBox = False
        frmUploadData.StartPosition = FormStartPosition.CenterParent
        frmUploadData.Show()
    End Sub

    Private Sub ToolUpdateApp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolUpdateApp.Click
        CheckExeAndDownloadNew()
    End Sub

    Private Sub CheckExeAndDownloadNew()
        ' Both branches start the updater from the application's own folder: an existing copy is
        ' used as it is, and a missing one is downloaded to that same path first.
        Dim fileNAme As String = My.Application.Info.DirectoryPath + "\EgramsevakUpdateUtility.exe"
        If My.Computer.FileSystem.FileExists(fileNAme) Then
            Try
                System.Diagnostics.Process.Start(fileNAme)
                ' The application ends right after the updater process starts. If Process.Start
                ' fails, the exception text is shown and the application stays open.
                Application.Exit()
            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
        Else
            Try

                ' filpath and fileNAme name the same file, so the Process.Start below launches
                ' exactly what was just downloaded.
                Dim filpath As String = My.Application.Info.DirectoryPath + "\EgramsevakUpdateUtility.exe"
                ' The updater's address: the EGRAMSEVAK_UPDATE_URL environment variable, or the update host.
                Dim url As String = Environment.GetEnvironmentVariable("EGRAMSEVAK_UPDATE_URL")
                If url = "" Then url = "https://www.update-host.example/EgramsevakUpdateUtility.exe"
                ' No progress dialog: Mono's Visual Basic runtime builds it without its controls and
                ' throws NullReferenceException. The timeout is in milliseconds: 30 seconds.
                My.Computer.Network.DownloadFile(
                    url,
                    filpath,
                    "",
                    "",
                    False,
                    30000,
                    True,
                    FileIO.UICancelOption.ThrowException)

                ' A failure in either the download or the start lands in the Catch below: the full
                ' exception text is shown and the application keeps running.
                System.Diagnostics.Process.Start(fileNAme)
                Application.Exit()
            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
        End If
    End Sub

    Private Sub mnuAddEnglishVillages_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuAddEnglishVillages.Click
        frmSetEnglishDetails.MdiParent = Me
        frmSetEnglishDetails.MinimizeBox = False
        frmSetEnglishDetails.MaximizeBox = False
        frmSetEnglishDetails.StartPosition = FormStartPosition.CenterParent
        frmSetEnglishDetails.Show()
    End Sub


    ''' <summary>
    ''' The success message appears as soon as CreateTBLNamuna9Yr returns, without any check of what
    ''' it changed. The N9 Vasuli handler below works the same way.
    ''' </summary>
    Private Sub ToolStripMenuItem11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem11.Click
        CreateTBLNamuna9Yr()
        MsgBox("धन्यवाद, आपला डाटाबेस अपडेट करण्यात आला आहे!", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली....")
    End Sub


    Private Sub UpdateN9VasuliTableToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UpdateN9VasuliTableToolStripMenuItem.Click
        CreateTBLNamuna9Vasuli()
        MsgBox("धन्यवाद, आपला डाटाबेस अपडेट करण्यात आला आहे!", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली....")
    End Sub

    Private Sub UpdateN9TableToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UpdateN9TableToolStripMenuItem.Click
    End Sub

    Private Sub UpdateKhaliJagaIndexToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UpdateKhaliJagaIndexToolStripMenuItem.Click
        UpdateKhaliJagaIndex()
    End Sub

    ''' <summary>
    ''' The database is disconnected before and after the first check. App_KhaliJagaDarIndex and
    ''' App_WaterConnection1 are then checked and added independently.
    ''' </summary>
    Private Sub UpdateKhaliJagaIndex()
        DisconnectDatabase()
        Dim dbCreated As Boolean = False
        dbCreated = CheckColumnExist("App_KhaliJagaDarIndex", "tblApplicationNew")
        DisconnectDatabase()
        If dbCreated Then

        Else
            UpdateDBApplicationNewKhaliJagaIndexField()
        End If

        dbCreated = CheckColumnExist("App_WaterConnection1", "tblApplicationNew")
        If dbCreated Then

        Else
            UpdateDBApplicationNewSpecialWaterField()
            ' The message and the final disconnect come only when App_WaterConnection1 was added.
            ' Adding just the index column shows nothing.
            MsgBox("धन्यवाद, आपला डाटाबेस अपडेट करण्यात आला आहे!", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली....")
            DisconnectDatabase()
        End If
    End Sub

    ''' <summary>
    ''' This handler and ADDN7PAVTITBLToolStripMenuItem_Click both call CreatetblN7Receipt, so
    ''' either menu item has the same effect.
    ''' </summary>
    Private Sub ToolStripMenuItem14_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuUpdateNamuna7PavtiTBL.Click
        'tblN7Receipt
        CreatetblN7Receipt()
    End Sub

    Private Sub mnuNamuna7Pavti_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuNamuna7Pavti.Click
        FrmNamuna7Pavti.MdiParent = Me
        FrmNamuna7Pavti.MinimizeBox = False
        FrmNamuna7Pavti.MaximizeBox = False
        FrmNamuna7Pavti.StartPosition = FormStartPosition.CenterParent
        FrmNamuna7Pavti.Show()
    End Sub

    Private Sub UpdateSpecialPanikarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UpdateSpecialPanikarToolStripMenuItem.Click
        Dim dbCreated As Boolean = False
        dbCreated = CheckColumnExist("App_WaterConnection1", "tblApplicationNew")
        If dbCreated Then

        Else
            UpdateDBApplicationNewSpecialWaterField()
            MsgBox("धन्यवाद, आपला डाटाबेस अपडेट करण्यात आला आहे!", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली....")
        End If
    End Sub

    ''' <summary>
    ''' All four column checks run before any column is added, and each missing column gets its own
    ''' add routine. The cursor goes back to the arrow and the message shows only if no call raises
    ''' an exception.
    ''' </summary>
    Private Sub AddNamuna9Fields()
        Me.Cursor = Cursors.WaitCursor
        Dim dbCreated As Boolean = False
        Dim isChalu As Boolean = False
        Dim isTotal As Boolean = False
        Dim isWaterConn As Boolean = False
        dbCreated = CheckColumnExist("N9_PENDINGWaterVishesh", "tblNamuna9YrWise")
        isChalu = CheckColumnExist("N9_CHALUWaterVishesh", "tblNamuna9YrWise")
        isTotal = CheckColumnExist("N9_TOTALWaterVishesh", "tblNamuna9YrWise")
        isWaterConn = CheckColumnExist("N9_WATERCON1", "tblNamuna9YrWise")
        If dbCreated Then
        Else
            UpdateDBNamuna9YrwiseN9_PENDINGWaterVishesh()
        End If
        If isChalu Then
        Else
            UpdateDBNamuna9YrwiseN9_CHALUWaterVishesh()
        End If
        If isTotal Then
        Else
            UpdateDBNamuna9YrwiseN9_TOTALWaterVishesh()
        End If
        If isWaterConn Then
        Else
            UpdateDBNamuna9YrwiseN9_WATERCON1()
        End If

        Me.Cursor = Cursors.Arrow
        MsgBox("धन्यवाद, आपला डाटाबेस अपडेट करण्यात आला आहे!", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली....")
    End Sub

    Private Sub UpdateN9SPFieldsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UpdateN9SPFieldsToolStripMenuItem.Click
        AddNamuna9Fields()
    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As Object, ByVal e As EventArgs)
        FrmNamuna8TaxRegister.MdiParent = Me
        FrmNamuna8TaxRegister.ControlBox = False
        FrmNamuna8TaxRegister.FormBorderStyle = FormBorderStyle.None
        FrmNamuna8TaxRegister.Show()
    End Sub

    Private Sub UpdateWaterTaxNewToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UpdateWaterTaxNewToolStripMenuItem.Click
        UpdateWaterTax()
    End Sub

    ''' <summary>
    ''' Water_NormalTax1 is the marker column for UpdateDBWaterTaxNew. The message shows only when
    ''' the add routine actually ran.
    ''' </summary>
    Private Sub UpdateWaterTax()
        DisconnectDatabase()
        Dim dbCreated As Boolean = False
        dbCreated = CheckColumnExist("Water_NormalTax1", "tblWaterTax")
        DisconnectDatabase()
        ' If cnn is still open after the two DisconnectDatabase calls, it is closed and also
        ' disposed before any add runs.
        If cnn.State = ConnectionState.Open Then
            cnn.Close()
            cnn.Dispose()
        End If
        If dbCreated Then

        Else
            UpdateDBWaterTaxNew()
            MsgBox("धन्यवाद, आपला डाटाबेस अपडेट करण्यात आला आहे!", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली....")

        End If
    End Sub

    Private Sub mnuOnlineDataUpdate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuOnlineDataUpdate.Click
        frmUpdateOnlineDB.MdiParent = Me
        frmUpdateOnlineDB.Show()
    End Sub

    ''' <summary>
    ''' Each tick swaps the title colour between navy and black, and the blinking field flips so the
    ''' next tick picks the other colour.
    ''' </summary>
    Private Sub timerBlink_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timerBlink.Tick
        If blinking Then
            lblSoftwareTitle.ForeColor = Color.Navy
        Else
            lblSoftwareTitle.ForeColor = Color.Black
        End If
        blinking = Not blinking
    End Sub


    ''' <summary>
    ''' Only the reader's column metadata is read, not the row data. ExecuteReader sits outside the
    ''' Try, so a missing column raises straight to the caller, while an error in GetFieldType is
    ''' shown in a message box and the reader is still closed.
    ''' </summary>
    Private Sub CheckImageFieldDataTypeAndChangeIT()
        Dim strSql As String = ""
        Dim cmd As OleDb.OleDbCommand
        Dim dRead As OleDb.OleDbDataReader
        Dim fldType1 As System.Type
        Dim fldType2 As System.Type
        strSql = "Select App_MalakImage,App_MapImage from tblApplicationNew"
        ConnectToDatabase()
        cmd = New OleDb.OleDbCommand(strSql, cnn)
        dRead = cmd.ExecuteReader
        Try
            fldType1 = dRead.GetFieldType(0)
            fldType2 = dRead.GetFieldType(1)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        dRead.Close()
        cmd = Nothing
        dRead = Nothing
        strSql = Nothing
        DisconnectDatabase()
    End Sub
    ''' <summary>
    ''' fieldName goes straight into the ALTER statement, so it must be a bare column name of
    ''' tblApplicationNew. Any error from ExecuteNonQuery leaves this routine before
    ''' DisconnectDatabase.
    ''' </summary>
    Private Sub ChangeFieldType(ByVal fieldName As String)
        ConnectToDatabase()
        Dim query As String = String.Format("ALTER TABLE tblApplicationNew ALTER COLUMN {0} {1}", fieldName, " Memo")
        Using command As New OleDbCommand(query, cnn)
            command.ExecuteNonQuery()
        End Using
        DisconnectDatabase()
    End Sub

    Private Sub MODIFYN10PAVTIToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MODIFYN10PAVTIToolStripMenuItem.Click
        frmNamuna10VasuliPavtiEdit.MdiParent = Me
        frmNamuna10VasuliPavtiEdit.MinimizeBox = False
        frmNamuna10VasuliPavtiEdit.MaximizeBox = False
        frmNamuna10VasuliPavtiEdit.StartPosition = FormStartPosition.CenterParent
        frmNamuna10VasuliPavtiEdit.Show()
    End Sub

    ''' <summary>
    ''' An error from the ALTER itself is shown with its full text. An error from ConnectToDatabase
    ''' or from building the command is swallowed by the outer Catch with no message.
    ''' </summary>
    Private Sub ChnageAppMalakImageDataType()
        Try
            Dim query As String = "ALTER TABLE tblApplicationNew ALTER COLUMN App_MalakImage Memo"
            ConnectToDatabase()
            Dim cmd As OleDbCommand = New OleDbCommand(query, cnn)

            Try
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
            DisconnectDatabase()
        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' There is no error handling here: a failing ALTER raises to the caller and skips
    ''' DisconnectDatabase.
    ''' </summary>
    Private Sub ChnageAppMapImageDataType()
        Dim query As String = "ALTER TABLE tblApplicationNew ALTER COLUMN App_MapImage OLEOBJECT"
        ConnectToDatabase()
        Dim cmd As OleDbCommand = New OleDbCommand(query, cnn)
        cmd.ExecuteNonQuery()
        DisconnectDatabase()
    End Sub

    ''' <summary>
    ''' "DB Updated Successfully!" is shown even when ChnageAppMalakImageDataType caught and
    ''' reported an error.
    ''' </summary>
    Private Sub UpdateAppMalakErrToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UpdateAppMalakErrToolStripMenuItem.Click
        ChnageAppMalakImageDataType()
        MsgBox("DB Updated Successfully!", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली...")
    End Sub

    Private Sub AddFormulaFieldToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddFormulaFieldToolStripMenuItem.Click
        DisconnectDatabase()
        UpdateFormulaFields()
    End Sub

    Sub AddFieldAndSetting_RoundNumber()
        Dim fieldName As String = "Setting_RoundNumber" 'Your column name to check here
        Dim fieldType As String = "YesNo" 'Your datatype to check for adding column to the table with default value
        Dim fieldValue As String = "Yes" 'Default column value that will be added to the new column in table
        ConnectToDatabase()

        ' Selecting the column by name is the existence test: a query on a missing column raises
        ' an exception when it runs.
        Dim TestCmd As OleDbCommand = New OleDbCommand(String.Format("SELECT TOP 1 [{0}] FROM tblconfig", fieldName), cnn)
        Try
            ' Any exception from the probe, not only a missing column, leads to the ADD COLUMN
            ' below.
            Dim TestRead As OleDbDataReader = TestCmd.ExecuteReader()
        Catch TestEx As Exception
            'Getting error message means field is missing. Add field.
            Dim FieldCMD As OleDbCommand = New OleDbCommand(String.Format("ALTER TABLE tblconfig ADD COLUMN [{0}] {1} DEFAULT {2}", fieldName, fieldType, fieldValue), cnn)
            ' The new column is a YesNo field with DEFAULT Yes, so rows inserted afterwards get
            ' Yes.
            FieldCMD.ExecuteNonQuery()
            'Now add default field value to every row in field to prevent possible future problems
            Dim UpdateCMD As OleDbCommand = New OleDbCommand(String.Format("UPDATE tblconfig SET [{0}] = {1}", fieldName, fieldValue), cnn)
            ' The DEFAULT clause does not fill rows that already exist, so this UPDATE sets Yes on
            ' every current row of tblconfig.
            UpdateCMD.ExecuteNonQuery()
        End Try
        ' The connection is closed here whether the column already existed or was just added.
        If cnn.State = ConnectionState.Open Then
            cnn.Close()
        End If
    End Sub

    Private Sub AddToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddToolStripMenuItem.Click
        AddFieldAndSetting_RoundNumber()
    End Sub

    Private Sub ADDN7PAVTITBLToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ADDN7PAVTITBLToolStripMenuItem.Click
        'tblN7Receipt
        CreatetblN7Receipt()
    End Sub

    ''' <summary>
    ''' Opens the Namuna 7 report without a border or control box.
    ''' </summary>
    Private Sub नमन७पवतरजसटरToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles नमन७पवतरजसटरToolStripMenuItem.Click
        frmNamuna7Report.MdiParent = Me
        frmNamuna7Report.ControlBox = False
        frmNamuna7Report.FormBorderStyle = FormBorderStyle.None
        frmNamuna7Report.Show()
    End Sub

    ''' <summary>
    ''' Each of the next handlers only hands its menu click to a single routine.
    ''' </summary>
    Private Sub AddMarjinTableToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddMarjinTableToolStripMenuItem.Click
        CheckMarjinTableAndAdd()
    End Sub

    Private Sub N9DBNullErrorToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles N9DBNullErrorToolStripMenuItem.Click
        MakeNullValueZeroNamuna9()
    End Sub

    Private Sub N8DBNullErrorToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles N8DBNullErrorToolStripMenuItem.Click
        MakeNullValueZeroNamuna8()
    End Sub

    ''' <summary>
    ''' Despite the menu item's name, this handler opens frmModifyNamuna8, docked to fill the parent
    ''' with no border.
    ''' </summary>
    Private Sub ModifyBulkNamua9ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ModifyBulkNamua9ToolStripMenuItem.Click
        frmModifyNamuna8.MdiParent = Me
        frmModifyNamuna8.ControlBox = False
        frmModifyNamuna8.Dock = DockStyle.Fill
        frmModifyNamuna8.FormBorderStyle = FormBorderStyle.None
        frmModifyNamuna8.Show()
    End Sub

    ''' <summary>
    ''' FrmSyncData is given the MDI parent and shown at its own size and position, unlike the
    ''' centred dialog-style forms.
    ''' </summary>
    Private Sub SYNCHRONISEToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SYNCHRONISEToolStripMenuItem.Click
        FrmSyncData.MdiParent = Me
        FrmSyncData.Show()
    End Sub

    Private Sub lblSoftwareTitle_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblSoftwareTitle.Click

    End Sub

    Private Sub ChangeMalmtttaVarnanToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ChangeMalmtttaVarnanToolStripMenuItem.Click
        FrmChangeMalmattaVarnan.MdiParent = Me
        FrmChangeMalmattaVarnan.MinimizeBox = False
        FrmChangeMalmattaVarnan.MaximizeBox = False
        FrmChangeMalmattaVarnan.StartPosition = FormStartPosition.CenterParent
        FrmChangeMalmattaVarnan.Show()
    End Sub

    ''' <summary>
    ''' Walks every tblApplicationNew row in ascending id order and writes a running number into
    ''' idNew, one update per row, on the same connection the reader uses.
    ''' </summary>
    Private Sub SetIDToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SetIDToolStripMenuItem.Click
        Dim strSql As String = ""
        strSql = "Select * from TblApplicationNew order by id asc"
        Dim records As Integer = 0
        records = CheckTotalRecords(strSql, "TblApplicationNew")

        ConnectToDatabase()
        Dim dRead As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand = New OleDb.OleDbCommand(strSql, cnn)
        dRead = cmd.ExecuteReader
        ' Numbering starts at 335 and rises by one per row. For example, rows with ids 4, 7 and 9
        ' get idNew 335, 336 and 337, whatever gaps exist between the ids.
        Dim i As Integer = 335
        While dRead.Read
            Dim idReal As Integer = dRead.Item("id")
            Dim query As String = "Update tblApplicationNEw Set idNew=" & i & " where id=" & idReal
            Using commanD As New OleDbCommand(query, cnn)
                commanD.ExecuteNonQuery()
            End Using
            i = i + 1
        End While
        dRead.Close()
        DisconnectDatabase()
        ' The message appears only after every row has been updated and the connection is closed.
        MsgBox("ID Updated Successfully!")

    End Sub
End Class
