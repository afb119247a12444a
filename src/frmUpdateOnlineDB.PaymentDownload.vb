' Reviews payments held in the online SQL Server table tblPaymentTransactionDetails and settles
' them against the local OleDb database. DownloadReceiptData fills dgDownloadData with this GP's
' payments that are neither confirmed nor deleted. Clicking a row puts its payment ID, local
' property ID and tax year into labels, and DisplayDataFRomDG fills the dues labels from
' tblApplicationNew and tblNamuna9YrWise. On the update button, confirm copies that year's dues
' into tblVasuliReceipt and then zeroes them, and either action writes the online row's flags and
' narration. The labels lblLocalDBID, lblSal, lblReceiptNo and lblSrNo carry state from the click
' to the update, so a row must be clicked first.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Math
Imports ClosedXML.Excel
Partial Public Class frmUpdateOnlineDB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads only rows whose PAYMENT_GPREGID equals the ID on frmSplash and whose confirmed and
    ''' deleted flags are both False, so a payment leaves the grid once UpdateOnlineReceiptData sets
    ''' either flag. Grid column indexes here and in dgDownloadData_CellContentClick follow the
    ''' SELECT list order: 0 is the payment ID, 2 the owner name, 6 the amount paid, 16 the payment
    ''' year and 18 PROP_LOCALDBID. Reordering the query shifts all of them.
    ''' </summary>
    Private Sub DownloadReceiptData()

        Dim tmpOwnerName As String = ""
        ' The GP ID shown on the splash form decides which payments are downloaded.
        Dim tmpGPID As String = frmSplash.lblGPID.Text
        Dim tmpCount As Integer = 0
        Dim tmpPropID As Double = 0
        Dim tmpPaymentMode As Double = 0
        Dim tmpTotalAmtPayable As Double = 0
        Dim tmpTaxAmtPaid As String = ""
        Dim tmpChequeNo As String = ""
        Dim tmpBankName As String = ""
        Dim tmpArogya As String = ""

        Dim tmpPaymentDate As Date = Date.Now.Date
        Dim tmpPaymentConfirm As Boolean = False
        Dim tmpPaymentIsDeleted As Boolean = False

        Dim tmpServer As String = "sql.example"
        ' The payments are read from the online database the confirm below writes to (OnlineCNN),
        ' where the uploaded TblPropertyMaster rows they join are.
        Dim ConString As String = CnnOnlineConnectionString

        Dim strQuery As String = ""
        strQuery = "SELECT tblPaymentTransactionDetails.ID, tblPaymentTransactionDetails.PAYMENT_RECEIPTNO,TblPropertyMaster.PROP_OWNERNAME, tblPaymentTransactionDetails.PAYMENT_GPREGID, tblPaymentTransactionDetails.PAYMENT_PROPID, tblPaymentTransactionDetails.PAYMENT_TOTALAMTPAYBLE, tblPaymentTransactionDetails.PAYMENT_AMOUNTPAID, tblPaymentTransactionDetails.PAYMENT_BALANCEAMT, tblPaymentTransactionDetails.PAYMENT_NARRATION, tblPaymentTransactionDetails.PAYMENT_MODE,tblPaymentTransactionDetails.PAYMENT_SCREENSHORT, tblPaymentTransactionDetails.PAYMENT_TRID,tblPaymentTransactionDetails.PAYMENT_DATE, tblPaymentTransactionDetails.PAYMENT_ISCONFIRMED, tblPaymentTransactionDetails.PAYMENT_CONARRATION, tblPaymentTransactionDetails.PAYMENT_ISDELETED,tblPaymentTransactionDetails.PAYMENT_YEAR,TblPropertyMaster.ID, TblPropertyMaster.PROP_LOCALDBID  FROM tblPaymentTransactionDetails INNER JOIN TblPropertyMaster ON tblPaymentTransactionDetails.PAYMENT_PROPID = TblPropertyMaster.ID WHERE (PAYMENT_GPREGID=@PAYMENT_GPREGID and tblPaymentTransactionDetails.PAYMENT_ISCONFIRMED=@PAYMENT_ISCONFIRMED and  tblPaymentTransactionDetails.PAYMENT_ISDELETED=@PAYMENT_ISDELETED) ORDER BY tblPaymentTransactionDetails.ID"

        ' The Using block closes the connection even when the query fails. On failure the message
        ' box is shown and the grid keeps its previous data, because the DataSource is assigned
        ' only after a successful load.
        Using con As New SqlConnection(ConString)
            Dim cmd As New SqlCommand(strQuery, con)
            cmd.Parameters.AddWithValue("@PAYMENT_GPREGID", tmpGPID)
            cmd.Parameters.AddWithValue("@PAYMENT_ISCONFIRMED", tmpPaymentConfirm)
            cmd.Parameters.AddWithValue("@PAYMENT_ISDELETED", tmpPaymentIsDeleted)
            Try
                con.Open()
                Dim dt As New DataTable()
                ' Load reads the whole result before the grid is bound, so the grid works from the
                ' in-memory table rather than the open reader.
                dt.Load(cmd.ExecuteReader())
                dgDownloadData.DataSource = dt
                ' Columns are hidden rather than removed, so their values can still be read from
                ' the cells when a row is clicked.
                With dgDownloadData
                    .Columns(0).Visible = False
                    .Columns(1).HeaderText = "R_NO"
                    .Columns(1).Width = 20
                    .Columns(3).Visible = False
                    .Columns(2).HeaderText = "Owner_Name"
                    .Columns(4).Visible = False
                    .Columns(5).Visible = False
                    .Columns(6).HeaderText = "AMOUNT_PAID"
                    .Columns(6).Width = 40
                    .Columns(7).Visible = False
                    .Columns(8).HeaderText = "NARRATNION"
                    .Columns(9).HeaderText = "P_MODE"
                    .Columns(10).Visible = False
                    .Columns(11).HeaderText = "TRANS_NO"
                    .Columns(12).HeaderText = "TR_DATE"
                    .Columns(13).Visible = False
                    .Columns(14).Visible = False
                    .Columns(15).Visible = False
                    .Columns(16).HeaderText = "YEAR"
                    .Columns(17).Visible = False
                    .Columns(18).Visible = False
                    ' ColumnHeader auto-size fits each column to its header text.
                    .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.ColumnHeader
                End With
            Catch ex As Exception
                MessageBox.Show("Error: " & ex.Message)
            End Try
        End Using
    End Sub

    Private Sub tblDownloadData_Click(sender As Object, e As EventArgs) Handles tblDownloadData.Click

    End Sub

    ''' <summary>
    ''' Only sets the colour: index 0 green, index 1 red, and any other index dark blue, including
    ''' -1 when nothing is selected. What each index does is decided in the update methods.
    ''' </summary>
    Private Sub cmbAction_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbAction.SelectedIndexChanged
        If cmbAction.SelectedIndex = 0 Then
            cmbAction.ForeColor = Color.Green
        ElseIf cmbAction.SelectedIndex = 1 Then
            cmbAction.ForeColor = Color.Red
        Else
            cmbAction.ForeColor = Color.DarkBlue
        End If
    End Sub

    Private Sub dgDownloadData_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgDownloadData.CellContentClick
        ' A click on the header row gives RowIndex -1, which has no cells to read.
        If e.RowIndex < 0 Then Exit Sub
        Dim LOCALDBIDN8 As Integer = 0
        Dim TAX_YR As String = ""
        Dim MalakName As String = ""
        Dim TaxPaid As String = ""
        ' Cell values are converted implicitly. Column 18 must hold a whole number, and column 6
        ' must hold text that later converts to Double in DisplayDataFRomDG. A DBNull in any of
        ' these cells makes the conversion throw.
        LOCALDBIDN8 = dgDownloadData.Rows(e.RowIndex).Cells(18).Value
        TAX_YR = dgDownloadData.Rows(e.RowIndex).Cells(16).Value

        MalakName = dgDownloadData.Rows(e.RowIndex).Cells(2).Value
        TaxPaid = dgDownloadData.Rows(e.RowIndex).Cells(6).Value
        ' lblReceiptNo receives the payment row's ID from column 0, not column 1.
        ' UpdateOnlineReceiptData uses this value as the ID in its WHERE clause.
        lblReceiptNo.Text = dgDownloadData.Rows(e.RowIndex).Cells(0).Value
        ' Preselects confirm for each newly clicked payment, and fires
        ' cmbAction_SelectedIndexChanged when the index actually changes.
        cmbAction.SelectedIndex = 0
        DisplayDataFRomDG(LOCALDBIDN8, TAX_YR, MalakName, TaxPaid)
    End Sub

    ''' <summary>
    ''' Arguments are converted on entry: the Integer ID becomes a String and the amount-paid text
    ''' becomes a Double. The ID and year are written to lblLocalDBID and lblSal, where
    ''' UpdatePavtiToNAmuna9 and SaveVasuliDataToTable later read them.
    ''' </summary>
    Private Sub DisplayDataFRomDG(LOCALDBIDN8 As String, ByVal TAX_YR As String, ByVal MalakName As String, ByVal TaxPaid As Double)

        Dim cmd As OleDbCommand = Nothing
        Dim strCondition As String = ""
        Dim RsData As OleDbDataReader = Nothing

        Dim tmpLOCALDBIDNo As Integer = LOCALDBIDN8
        lblLocalDBID.Text = LOCALDBIDN8
        lblSal.Text = TAX_YR

        Dim tmpSrNo As String = ""
        Dim tmpPropnNO As String = ""
        Dim tmpBhogwatdarName As String = ""
        Dim tmpOwnerName As String = ""
        Dim tmpGhar As Double = 0
        Dim tmpDiwa As Double = 0
        Dim tmpArogy As Double = 0
        Dim tmpSafai As Double = 0
        Dim tmpNormalPani As Double = 0
        Dim tmpPaniVishesh As Double = 0
        Dim tmpPendingTax As Double = 0
        Dim tmpPggotparyant As Double = 0

        ' OleDb binds parameters by position, not by name. The AddWithValue order below therefore
        ' has to follow the order of the placeholders in this text.
        strCondition = "Select  tblApplicationNew.App_SrNo,tblApplicationNew.App_PropertyNo,tblApplicationNew.App_BhogwatdarName,tblNamuna9YrWise.N9_TOTALGHAR,tblNamuna9YrWise.N9_TOTALDIWA,tblNamuna9YrWise.N9_TOTALHELTH,tblNamuna9YrWise.N9_TOTALWater,tblNamuna9YrWise.N9_TOTALSafai,tblNamuna9YrWise.N9_AllTotal,tblNamuna9YrWise.N9_TOTALWaterVishesh from tblApplicationNew  INNER JOIN tblNamuna9YrWise ON tblApplicationNew.id=tblNamuna9YrWise.N9_N8ID where tblApplicationNew.id=@LOCALDBID and tblNamuna9YrWise.N9_FYR=@TAX_YR"

        ConnectToDatabase()
        cmd = New OleDbCommand(strCondition, cnn)
        With cmd.Parameters
            .AddWithValue("@LOCALDBID", tmpLOCALDBIDNo)
            .AddWithValue("@TAX_YR", TAX_YR)
        End With
        RsData = cmd.ExecuteReader
        ' Only the first matching row is read. When no tblNamuna9YrWise row exists for that year,
        ' every figure stays 0 and the text labels stay empty.
        If RsData.Read Then
            tmpSrNo = RsData("App_SrNo")
            tmpPropnNO = RsData("App_PropertyNo")
            tmpBhogwatdarName = RsData("App_BhogwatdarName")
            ' Numeric fields go straight into Doubles, so a DBNull in any of them makes the
            ' conversion throw.
            tmpGhar = RsData("N9_TOTALGHAR")
            tmpDiwa = RsData("N9_TOTALDIWA")
            tmpArogy = RsData("N9_TOTALHELTH")
            tmpSafai = RsData("N9_TOTALSafai")
            tmpNormalPani = RsData("N9_TOTALWater")
            tmpPaniVishesh = RsData("N9_TOTALWaterVishesh")
            tmpPendingTax = RsData("N9_AllTotal")
        End If

        lblSrNo.Text = tmpSrNo
        lblPropNo.Text = tmpPropnNO
        lblPropName.Text = MalakName
        lblBhogvatdarName.Text = tmpBhogwatdarName
        lblGhar.Text = tmpGhar
        lblDiwa.Text = tmpDiwa
        lblArogy.Text = tmpArogy
        lblSafai.Text = tmpSafai
        lblNormalPani.Text = tmpNormalPani
        lblSpecialPani.Text = tmpPaniVishesh
        lblTotalPendingTax.Text = tmpPendingTax
        lblPaidTax.Text = TaxPaid
        ' Balance is the year's N9_AllTotal minus the online amount paid; for example, 1500 - 1000
        ' shows 500. With no matching row, it shows the negative of the amount paid.
        lblBalance.Text = tmpPendingTax - TaxPaid

        cmd = Nothing
        RsData.Close()
        RsData = Nothing
    End Sub

    ''' <summary>
    ''' Sets every dues column to 0 in the tblNamuna9YrWise row for the property in lblLocalDBID and
    ''' the year in lblSal. Rows for other years of the same property are untouched.
    ''' </summary>
    Private Sub UpdatePavtiToNAmuna9()
        Dim strCondition As String = ""
        Dim cmd As OleDbCommand = Nothing
        Dim tmpLOCALDBIDNo As Integer = CInt(lblLocalDBID.Text)
        Dim tmpTaxYr As String = lblSal.Text

        strCondition = "Update tblNamuna9YrWise set N9_PENDINGGHAR=0,N9_DANDGHAR=0,N9_CHALUGHAR=0,N9_TOTALGHAR=0,N9_PENDINGDIWA=0,N9_CHALUDIWA=0,N9_TOTALDIWA=0,N9_PENDINGHELTH=0,N9_CHALUHELTH=0,N9_TOTALHELTH=0,N9_PENDINGWater=0,N9_CHALUWater=0,N9_TOTALWater=0,N9_PENDINGSafai=0,N9_CHALUSafail=0,N9_TOTALSafai=0,N9_PENDINGToilet=0,N9_CHALUToilet=0,N9_TOTALToilet=0,N9_WarantFee=0,N9_NoticeFee=0,N9_AllTotal=0,N9_PENDINGWaterVishesh=0,N9_CHALUWaterVishesh=0,N9_TOTALWaterVishesh=0 where N9_N8ID=@tmpN8ID and N9_FYR=@tmpSal"

        ConnectToDatabase()
        cmd = New OleDbCommand(strCondition, cnn)
        With cmd.Parameters
            .AddWithValue("@tmpN8ID", tmpLOCALDBIDNo)
            .AddWithValue("@tmpSal", tmpTaxYr)
        End With
        ' The affected-row count is not checked, so when no row matches, nothing is updated and no
        ' error is raised.
        cmd.ExecuteNonQuery()
        DisconnectDatabase()

    End Sub

    ''' <summary>
    ''' Copies the current dues of one property and year from tblNamuna9YrWise into a new
    ''' tblVasuliReceipt row, dated today and with Vasuli_IsDeleted False.
    ''' </summary>
    Private Sub SaveVasuliDataToTable()

        Dim cmd As OleDbCommand = Nothing
        Dim strCondition As String = ""
        Dim RsData As OleDbDataReader = Nothing

        Dim tmpThakitGhar As Double = 0
        Dim tmpDandGhar As Double = 0
        Dim tmpChaluGhar As Double = 0
        Dim tmpEkunGhar As Double = 0

        Dim tmpThakitDiwa As Double = 0
        Dim tmpChaluDiwa As Double = 0
        Dim tmpEkunDiwa As Double = 0

        Dim tmpThakitArogya As Double = 0
        Dim tmpChaluArogya As Double = 0
        Dim tmpEkunArogya As Double = 0

        Dim tmpThakitPani As Double = 0
        Dim tmpChaluPani As Double = 0
        Dim tmpEkunPani As Double = 0

        Dim tmpThakitPaniVishesh As Double = 0
        Dim tmpChaluPaniVishesh As Double = 0
        Dim tmpEkunPaniVishesh As Double = 0

        Dim tmpThakitSafai As Double = 0
        Dim tmpChaluSafai As Double = 0
        Dim tmpEkunSafai As Double = 0

        Dim tmpThakitToilet As Double = 0
        Dim tmpChaluToilet As Double = 0
        Dim tmpEkunToilet As Double = 0

        Dim tmpWarantFee As Double = 0
        Dim tmpNoticeFee As Double = 0
        Dim tmpAllTotal As Double = 0

        Dim tmpLastupdateDate As Date = Date.Now.Date
        Dim tmpLOCALDBIDNo As Integer = CInt(lblLocalDBID.Text)
        Dim tmpN9_ID As Integer = 0

        Dim tmpTaxYr As String = lblSal.Text
        Dim tmpIsDeleted As Boolean = False
        'Pavti atta vasud names navnav record insert kara
        strCondition = "Select * from tblNamuna9YrWise where N9_FYR=@tmpSal and N9_N8ID=@N9_N8ID"

        ConnectToDatabase()
        cmd = New OleDbCommand(strCondition, cnn)
        With cmd.Parameters
            .AddWithValue("@tmpSal", tmpTaxYr)
            .AddWithValue("@N9_N8ID", tmpLOCALDBIDNo)
        End With
        RsData = cmd.ExecuteReader
        ' If no row matches, tmpN9_ID and every amount stay 0, and the insert below still runs
        ' with those zeros.
        If RsData.Read Then
            tmpN9_ID = RsData("id")

            tmpThakitGhar = RsData("N9_PENDINGGHAR")
            tmpDandGhar = RsData("N9_DANDGHAR")
            tmpChaluGhar = RsData("N9_CHALUGHAR")
            tmpEkunGhar = RsData("N9_TOTALGHAR")

            tmpThakitDiwa = RsData("N9_PENDINGDIWA")
            tmpChaluDiwa = RsData("N9_CHALUDIWA")
            tmpEkunDiwa = RsData("N9_TOTALDIWA")

            tmpThakitArogya = RsData("N9_PENDINGHELTH")
            tmpChaluArogya = RsData("N9_CHALUHELTH")
            tmpEkunArogya = RsData("N9_TOTALHELTH")

            tmpThakitPani = RsData("N9_PENDINGWater")
            tmpChaluPani = RsData("N9_CHALUWater")
            tmpEkunPani = RsData("N9_TOTALWater")

            tmpThakitPaniVishesh = RsData("N9_PENDINGWaterVishesh")
            tmpChaluPaniVishesh = RsData("N9_CHALUWaterVishesh")
            tmpEkunPaniVishesh = RsData("N9_TOTALWaterVishesh")

            tmpThakitSafai = RsData("N9_PENDINGSafai")
            tmpChaluSafai = RsData("N9_CHALUSafail")
            tmpEkunSafai = RsData("N9_TOTALSafai")

            tmpThakitToilet = RsData("N9_PENDINGToilet")
            tmpChaluToilet = RsData("N9_CHALUToilet")
            tmpEkunToilet = RsData("N9_TOTALToilet")

            tmpWarantFee = RsData("N9_WarantFee")
            tmpNoticeFee = RsData("N9_NoticeFee")
            tmpAllTotal = RsData("N9_AllTotal")

        End If
        ' The reader is closed and DisconnectDatabase called before the insert connects again
        ' through ConnectToDatabase.
        RsData.Close()
        cmd = Nothing
        DisconnectDatabase()

        ' Vasuli_ID is one more than the value CheckTotalRecords returns for the tblVasuliReceipt
        ' query. It is computed here, not by the database.
        Dim tmpRecord As Integer = CheckTotalRecords("Select * From tblVasuliReceipt", "tblVasuliReceipt") + 1

        ' The amounts and both IDs are written into the text as literals. The date, year, serial
        ' number and deleted flag are parameters bound by position, so they are added below in the
        ' order they appear in the values list.
        strCondition = "Insert into tblVasuliReceipt (Vasuli_ID," & _
                     "Vasuli_Date," & _
                     "Vasuli_FYR," & _
                     "Vasuli_N8DBID," & _
                     "Vasuli_N9DBID," & _
                     "Vasuli_AppSRNo," & _
                     "Vasuli_ThakitGhar," & _
                     "Vasuli_DandGhar," & _
                     "Vasuli_ChaluGhar," & _
                     "Vasuli_EkunGhar," & _
                     "Vasuli_ThakitDiwa," & _
                     "Vasuli_ChaluDiwa," & _
                     "Vasuli_EkunDiwa," & _
                     "Vasuli_ThakitArogy," & _
                     "Vasuli_ChaluArogy," & _
                     "Vasuli_EkunArogy," & _
                     "Vasuli_ThakitPani," & _
                     "Vasuli_ChaluPani," & _
                     "Vasuli_EkunPani," & _
                     "Vasuli_ThakitSafai," & _
                     "Vasuli_ChaluSafai," & _
                     "Vasuli_EkunSafai," & _
                     "Vasuli_ThakitToilet," & _
                     "Vasuli_ChaluToilet," & _
                     "Vasuli_EkunToilet," & _
                     "Vasuli_AllTotal," & _
                     "Vasuli_IsDeleted," & _
                     "Vasuli_ThakitPaniVishesh," & _
                     "Vasuli_ChaluPaniVishesh," & _
                     "Vasuli_EkunPaniVishesh)" & _
                     "values(" & tmpRecord & ",@N9_ISLastUpdated,@Vasuli_FYR," & tmpLOCALDBIDNo & "," & tmpN9_ID & ",@Vasuli_AppSRNo," & tmpThakitGhar & "," & tmpDandGhar & "," & tmpChaluGhar & "," & tmpEkunGhar & "," & tmpThakitDiwa & "," & tmpChaluDiwa & "," & tmpEkunDiwa & "," & tmpThakitArogya & "," & tmpChaluArogya & "," & tmpEkunArogya & "," & tmpThakitPani & "," & tmpChaluPani & "," & tmpEkunPani & "," & tmpThakitSafai & "," & tmpChaluSafai & "," & tmpEkunSafai & "," & tmpThakitToilet & "," & tmpChaluToilet & "," & tmpEkunToilet & "," & tmpAllTotal & ",@Vasuli_IsDeleted," & tmpThakitPaniVishesh & "," & tmpChaluPaniVishesh & "," & tmpEkunPaniVishesh & ")"

        ConnectToDatabase()
        cmd = New OleDbCommand(strCondition, cnn)
        With cmd.Parameters
            .AddWithValue("@N9_ISLastUpdated", tmpLastupdateDate)
            .AddWithValue("@Vasuli_FYR", tmpTaxYr)
            ' The serial number comes from lblSrNo, which DisplayDataFRomDG filled for the clicked
            ' row.
            .AddWithValue("@Vasuli_AppSRNo", lblSrNo.Text)
            .AddWithValue("@Vasuli_IsDeleted", tmpIsDeleted)
        End With
        cmd.ExecuteNonQuery()
        cmd = Nothing
        DisconnectDatabase()
    End Sub

    ''' <summary>
    ''' The order matters: the receipt is saved from the dues before they are zeroed. The
    ''' receipt and the zeroing run only for confirm; the online flags are written for either action.
    ''' </summary>
    Private Sub btnUpdateTransaction_Click(sender As Object, e As EventArgs) Handles btnUpdateTransaction.Click
        ' An action must be chosen first. Then lblLocalDBID and lblReceiptNo must hold numbers,
        ' which they get when a grid row is clicked.
        If cmbAction.Text = "" Then
            MsgBox("Please select any Action about payment!", MsgBoxStyle.Critical, "Egramsevak Application..")
            Exit Sub
        End If
        If Not IsNumeric(lblLocalDBID.Text) OrElse Not IsNumeric(lblReceiptNo.Text) Then
            MsgBox("Please select any payment from the list!", MsgBoxStyle.Critical, "Egramsevak Application..")
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        ' Index 0 is the confirm action. Any other index only updates the online row.
        If cmbAction.SelectedIndex = 0 Then
            SaveVasuliDataToTable()
        End If

        UpdateOnlineReceiptData()

        If cmbAction.SelectedIndex = 0 Then
            UpdatePavtiToNAmuna9()
        End If

        Me.Cursor = Cursors.Arrow

        MsgBox("माहिती साठविण्यात आली आहे, धन्यवाद !", vbInformation, "ई-ग्रामसेवक संगणक प्रणाली...")
    End Sub

    ''' <summary>
    ''' Index 0 writes confirmed True and deleted False; every other index writes confirmed False
    ''' and deleted True. Either way, the row no longer passes the both-False filter in
    ''' DownloadReceiptData. The narration text box is stored as PAYMENT_CONARRATION in both cases.
    ''' </summary>
    Private Sub UpdateOnlineReceiptData()
        Dim cmd As SqlCommand = Nothing
        Dim strCondition As String = ""
        Dim tmpPaymentConfirm As Boolean = False
        Dim tmpNarrationConfirm As String = ""
        Dim tmpPaymentIsDeleted As Boolean = False

        ' The label text is converted to Integer implicitly; btnUpdateTransaction_Click has
        ' already checked that it is numeric.
        Dim tmpReceiptNo As Integer = lblReceiptNo.Text

        If cmbAction.SelectedIndex = 0 Then
            tmpPaymentConfirm = True
            tmpPaymentIsDeleted = False
        Else
            tmpPaymentConfirm = False
            tmpPaymentIsDeleted = True
        End If

        tmpNarrationConfirm = txtNArration.Text

        ' SqlClient matches parameters by name, so unlike the OleDb commands in this class, the
        ' AddWithValue order here does not matter.
        strCondition = "Update tblPaymentTransactionDetails set PAYMENT_ISCONFIRMED=@PAYMENT_ISCONFIRMED, PAYMENT_CONARRATION=@PAYMENT_CONARRATION,PAYMENT_ISDELETED=@PAYMENT_ISDELETED where ID=@PaymentID"
        ConnectToOnlineDB()
        cmd = New SqlCommand(strCondition, OnlineCNN)
        With cmd.Parameters
            .AddWithValue("@PAYMENT_ISCONFIRMED", tmpPaymentConfirm)
            .AddWithValue("@PAYMENT_CONARRATION", tmpNarrationConfirm)
            .AddWithValue("@PAYMENT_ISDELETED", tmpPaymentIsDeleted)
            .AddWithValue("@PaymentID", tmpReceiptNo)
        End With
        cmd.ExecuteNonQuery()
        cmd = Nothing

        DisconnectToOnlineDB()
    End Sub

    ''' <summary>
    ''' Either picture box closes the form.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Makes sure the online-update columns exist in both local tables. For each table, if
    ''' CheckColumnExist reports the flag column missing, the matching Add method runs. The empty
    ''' Then branches mean nothing happens when the column is already there.
    ''' </summary>
    Private Sub CheckOnlineDataUpdateFieldExist()
        Dim IsColPresent As Boolean = False

        DisconnectDatabase()
        IsColPresent = False
        IsColPresent = CheckColumnExist("App_UpdatedOnline", "tblApplicationNew")
        DisconnectDatabase()
        If IsColPresent = True Then
        Else
            AddOnlineEntryUpdateField()
        End If

        DisconnectDatabase()
        IsColPresent = False
        IsColPresent = CheckColumnExist("N9_UpdatedOnline", "tblNamuna9YrWise")
        DisconnectDatabase()
        If IsColPresent = True Then
        Else
            AddOnlineEntryUpdateFieldN9()
        End If
    End Sub

    ''' <summary>
    ''' Adds App_UpdatedOnline as a yes/no column and App_UpdatedOnlineDate as datetime in one ALTER
    ''' TABLE. It uses a separate connection built from cnn's connection string, read after
    ''' ConnectToDatabase. Any error from the statement is swallowed, so a repeat run when the
    ''' columns exist shows nothing.
    ''' </summary>
    Private Sub AddOnlineEntryUpdateField()
        Dim strQuery As String = "ALTER TABLE tblApplicationNew ADD COLUMN App_UpdatedOnline YesNo, App_UpdatedOnlineDate datetime"
        ConnectToDatabase()
        Using connection As Data.OleDb.OleDbConnection = New Data.OleDb.OleDbConnection(cnn.ConnectionString)
            Using cmd As OleDbCommand = New OleDbCommand(strQuery, connection)
                connection.Open()
                Try
                    cmd.ExecuteNonQuery()
                Catch ex As Exception
                End Try
            End Using
        End Using
        DisconnectDatabase()
    End Sub

    ''' <summary>
    ''' Does the same for tblNamuna9YrWise with N9_UpdatedOnline and N9_UpdatedOnlineDate.
    ''' </summary>
    Private Sub AddOnlineEntryUpdateFieldN9()
        Dim strQuery As String = "ALTER TABLE tblNamuna9YrWise ADD COLUMN N9_UpdatedOnline YesNo, N9_UpdatedOnlineDate datetime"
        ConnectToDatabase()
        Using connection As Data.OleDb.OleDbConnection = New Data.OleDb.OleDbConnection(cnn.ConnectionString)
            Using cmd As OleDbCommand = New OleDbCommand(strQuery, connection)
                connection.Open()
                Try
                    cmd.ExecuteNonQuery()
                Catch ex As Exception
                End Try
            End Using
        End Using
        DisconnectDatabase()
    End Sub

    ''' <summary>
    ''' Looks up the chosen village's ID. The name goes through EncodeString before matching, so
    ''' Village_Name must hold names in that same form. With no match, lblVillageID is cleared.
    ''' </summary>
    Private Sub cmbVillage_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbVillage.SelectedIndexChanged
        Dim strCondition As String = ""
        Dim cmd As OleDbCommand = Nothing
        Dim RsData As OleDbDataReader

        Dim tmpVillageName As String = EncodeString(cmbVillage.Text)

        strCondition = "Select * from tblVillageMaster where Village_Name=@Village_Name"

        ConnectToDatabase()
        cmd = New OleDbCommand(strCondition, cnn)
        cmd.Parameters.AddWithValue("@Village_Name", tmpVillageName)
        RsData = cmd.ExecuteReader
        If RsData.Read Then
            lblVillageID.Text = RsData("Village_ID")
        Else
            lblVillageID.Text = ""
        End If
    End Sub
End Class
