' Uploads a village's property records and one year's tax figures from the local OleDb database to
' an online SQL Server database. btnShowImg fills dgData with the village's tblApplicationNew rows
' through AttachDataGridWithParameter. The upload then reads those grid cells by position, so the
' column order of that query and the cell indices used later must stay in step. For each row, the
' property is written online, its tblNamuna9YrWise figures for the year in cmbSal are inserted
' online as a tax row inside the same transaction, and the local rows are then flagged as
' uploaded.
Imports System.Data.OleDb
Imports System.Data.SqlClient

Partial Public Class frmUpdateOnlineDB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once per click of btnUpload and walks every row currently in dgData. Each row gets its
    ''' own SqlTransaction, so rows already committed stay online if a later row throws. Leaving the
    ''' Using block disposes the connection, which rolls back any transaction that was begun but not
    ''' committed.
    ''' </summary>
    Public Sub InsertWithTransactionAndRetrievePrimaryKey()
        ' The cursor is restored only after the success message, so an exception leaves the wait
        ' cursor showing.
        Me.Cursor = Cursors.WaitCursor


        Dim CNNString As String = "onlinedb.example"
        ' This connection carries the transactional property and tax writes and lives for the
        ' whole loop. The ID lookup for existing properties goes through OnlineCNN instead.
        Dim connectionString As String = "Data Source=" & CNNString & ";Initial Catalog=dalriLin;Persist Security Info=True;User ID=<DB_USER>;Password=<DB_PASSWORD>"


        Dim tran As SqlTransaction = Nothing ' Initialize transaction variable
        Dim PROP_GPREGID As String = ""
        Dim PROP_LOCALDBID As Integer = 0
        Dim PROP_LOCALDBSRNO As Integer = 0
        ' Depends on btnShowImg having filled lblVillageID. If that label is empty because the
        ' village was not found, CInt throws before anything is uploaded.
        Dim PROP_VILLAGEID As Integer = CInt(Me.lblVillageID.Text)
        Dim PROP_PROPNO As String = ""
        Dim PROP_OWNERNAME As String = ""
        Dim PROP_MOBNO As String = ""
        Dim PROP_EMAILID As String = "-"
        Dim PROP_PHOTO As String = ""
        Dim PROP_ADHARNUMBER As String = ""
        Dim PROP_WIFENAME As String = ""
        Dim PROP_BHOGWATDARNAME As String = ""
        Dim PROP_LASTUPDATED As Date = Date.Now.Date
        Dim PROP_ISDELETED As Boolean = False
        Dim UPDATEDONLINE As Boolean = False


        Using connection As New SqlConnection(connectionString)
            connection.Open()


            ' Both are called before the loop because it uses cnn for local OleDb reads and writes
            ' and OnlineCNN for the ID lookup. They pair with the Disconnect calls after the Using
            ' block.
            ConnectToDatabase()
            ConnectToOnlineDB()


            'Upload Property Information

            For Each row As DataGridViewRow In Me.dgData.Rows
                ' The GP registration ID comes from the splash form and is the same for every row.
                ' Together with PROP_LOCALDBID it identifies a property online.
                PROP_GPREGID = frmSplash.lblGPID.Text
                ' Cell indices follow the SELECT list in btnShowImg: 0 is ID, 1 is App_SrNo, 2 is
                ' App_PropertyNo, 3 is App_Name, 4 is App_MobileNumber, 5 is the literal '-', 8 is
                ' App_WifeName, 9 is App_BhogwatdarName and 10 is App_UpdatedOnline. Hidden grid
                ' columns are still read here.
                PROP_LOCALDBID = row.Cells(0).Value
                PROP_LOCALDBSRNO = row.Cells(1).Value
                ' A NULL property number is sent as "-" rather than as DBNull. The mobile number,
                ' email, wife name and Bhogwatdar name below follow the same pattern.
                If IsDBNull(row.Cells(2).Value) Then
                    PROP_PROPNO = "-"
                Else
                    PROP_PROPNO = row.Cells(2).Value
                End If
                PROP_OWNERNAME = row.Cells(3).Value
                If IsDBNull(row.Cells(4).Value) Then
                    PROP_MOBNO = "-"
                Else
                    PROP_MOBNO = row.Cells(4).Value
                End If
                ' Cell 5 comes from the literal '-' in the grid query, so in practice this branch
                ' takes that text.
                If IsDBNull(row.Cells(5).Value) Then
                    PROP_EMAILID = "-"
                Else
                    PROP_EMAILID = row.Cells(5).Value
                End If
                ' The photo and Adhar number are never read from the grid (cells 6 and 7) and are
                ' always uploaded as "-".
                PROP_PHOTO = "-"
                PROP_ADHARNUMBER = "-"
                If IsDBNull(row.Cells(8).Value) Then
                    PROP_WIFENAME = "-"
                Else
                    PROP_WIFENAME = row.Cells(8).Value
                End If
                If IsDBNull(row.Cells(9).Value) Then
                    PROP_BHOGWATDARNAME = "-"
                Else
                    PROP_BHOGWATDARNAME = row.Cells(9).Value
                End If
                PROP_LASTUPDATED = Date.Now.Date
                PROP_ISDELETED = False
                ' The local App_UpdatedOnline flag picks the statement: False means the property
                ' was never uploaded and is inserted, True means it already exists online and is
                ' updated.
                UPDATEDONLINE = row.Cells(10).Value

                tran = connection.BeginTransaction()
                ' The same command object is reused below for the tax insert. Its Parameters
                ' collection therefore still holds the @PROP_ parameters when the tax statement
                ' runs, and that statement refers only to @TAX_ names.
                Dim command As SqlCommand = connection.CreateCommand()
                command.Transaction = tran
                If UPDATEDONLINE = False Then
                    ' Insert Property Data into the first table and retrieve the primary key
                    command.CommandText = "INSERT INTO TblPropertyMaster (PROP_GPREGID, PROP_LOCALDBID,PROP_LOCALDBSRNO,PROP_VILLAGEID,PROP_PROPNO,PROP_OWNERNAME,PROP_MOBNO,PROP_EMAILID,PROP_PHOTO,PROP_ADHARNUMBER,PROP_WIFENAME,PROP_BHOGWATDARNAME,PROP_LASTUPDATED,PROP_ISDELETED)OUTPUT INSERTED.ID VALUES (@PROP_GPREGID, @PROP_LOCALDBID,@PROP_LOCALDBSRNO,@PROP_VILLAGEID,@PROP_PROPNO,@PROP_OWNERNAME,@PROP_MOBNO,@PROP_EMAILID,@PROP_PHOTO,@PROP_ADHARNUMBER,@PROP_WIFENAME,@PROP_BHOGWATDARNAME,@PROP_LASTUPDATED,@PROP_ISDELETED)"
                    command.Parameters.AddWithValue("@PROP_GPREGID", PROP_GPREGID)
                    command.Parameters.AddWithValue("@PROP_LOCALDBID", PROP_LOCALDBID)
                    command.Parameters.AddWithValue("@PROP_LOCALDBSRNO", PROP_LOCALDBSRNO)
                    command.Parameters.AddWithValue("@PROP_VILLAGEID", PROP_VILLAGEID)
                    command.Parameters.AddWithValue("@PROP_PROPNO", PROP_PROPNO)
                    command.Parameters.AddWithValue("@PROP_OWNERNAME", PROP_OWNERNAME)
                    command.Parameters.AddWithValue("@PROP_MOBNO", PROP_MOBNO)
                    command.Parameters.AddWithValue("@PROP_EMAILID", PROP_EMAILID)
                    command.Parameters.AddWithValue("@PROP_PHOTO", PROP_PHOTO)
                    command.Parameters.AddWithValue("@PROP_ADHARNUMBER", PROP_ADHARNUMBER)
                    command.Parameters.AddWithValue("@PROP_WIFENAME", PROP_WIFENAME)
                    command.Parameters.AddWithValue("@PROP_BHOGWATDARNAME", PROP_BHOGWATDARNAME)
                    command.Parameters.AddWithValue("@PROP_LASTUPDATED", PROP_LASTUPDATED)
                    command.Parameters.AddWithValue("@PROP_ISDELETED", PROP_ISDELETED)
                ElseIf UPDATEDONLINE = True Then
                    ' The update matches on the GP ID plus the local ID and leaves PROP_VILLAGEID
                    ' and PROP_ISDELETED unchanged.
                    command.CommandText = "Update TblPropertyMaster Set PROP_LOCALDBSRNO=@PROP_LOCALDBSRNO,PROP_PROPNO=@PROP_PROPNO,PROP_OWNERNAME=@PROP_OWNERNAME,PROP_MOBNO=@PROP_MOBNO,PROP_EMAILID=@PROP_EMAILID,PROP_PHOTO=@PROP_PHOTO,PROP_ADHARNUMBER=@PROP_ADHARNUMBER,PROP_WIFENAME=@PROP_WIFENAME,PROP_BHOGWATDARNAME=@PROP_BHOGWATDARNAME,PROP_LASTUPDATED=@PROP_LASTUPDATED where PROP_GPREGID=@PROP_GPREGID and PROP_LOCALDBID=@PROP_LOCALDBID "
                    command.Parameters.AddWithValue("@PROP_LOCALDBSRNO", PROP_LOCALDBSRNO)
                    command.Parameters.AddWithValue("@PROP_PROPNO", PROP_PROPNO)
                    command.Parameters.AddWithValue("@PROP_OWNERNAME", PROP_OWNERNAME)
                    command.Parameters.AddWithValue("@PROP_MOBNO", PROP_MOBNO)
                    command.Parameters.AddWithValue("@PROP_EMAILID", PROP_EMAILID)
                    command.Parameters.AddWithValue("@PROP_PHOTO", PROP_PHOTO)
                    command.Parameters.AddWithValue("@PROP_ADHARNUMBER", PROP_ADHARNUMBER)
                    command.Parameters.AddWithValue("@PROP_WIFENAME", PROP_WIFENAME)
                    command.Parameters.AddWithValue("@PROP_BHOGWATDARNAME", PROP_BHOGWATDARNAME)
                    command.Parameters.AddWithValue("@PROP_LASTUPDATED", PROP_LASTUPDATED)
                    command.Parameters.AddWithValue("@PROP_GPREGID", PROP_GPREGID)
                    command.Parameters.AddWithValue("@PROP_LOCALDBID", PROP_LOCALDBID)
                End If

                Dim insertedId As Integer = 0

                If UPDATEDONLINE = False Then
                    ' For example, if the insert creates online row 57, insertedId becomes 57, and
                    ' the tax row below is written with TAX_PROPERTYID = 57.
                    insertedId = command.ExecuteScalar() ' Retrieve the inserted ID
                Else
                    ' Retrieve the existing ID for an update operation
                    Dim cmd As New SqlCommand("Select id from TblPropertyMaster where PROP_GPREGID=@PROP_GPREGID and PROP_LOCALDBID=@PROP_LOCALDBID", OnlineCNN)
                    ' The lookup uses the same GP ID and local ID pair as the update's WHERE
                    ' clause, so it finds the row that the update changes.
                    cmd.Parameters.AddWithValue("@PROP_GPREGID", PROP_GPREGID)
                    cmd.Parameters.AddWithValue("@PROP_LOCALDBID", PROP_LOCALDBID)
                    Dim onlinerdr As SqlDataReader
                    onlinerdr = cmd.ExecuteReader()
                    If onlinerdr.Read Then
                        ' If no online row matches, insertedId stays 0 and the tax insert below is
                        ' tied to property ID 0.
                        insertedId = onlinerdr("ID")
                    End If
                    onlinerdr.Close()
                    cmd.Dispose()
                    ' The property update set up above, run once its ID has been read.
                    command.ExecuteNonQuery()
                End If

                Dim rdr As OleDbCommand = Nothing
                Dim strSql As String = ""
                Dim Namuna9YrWiserdr As OleDbDataReader = Nothing

                Dim PRIMARYKEYOFPROERTY As Integer = 0
                Dim N9_N8ID As Integer = 0
                ' The local property ID is also the key into tblNamuna9YrWise (N9_N8ID).
                Dim TAX_LOCALDBID As Integer = PROP_LOCALDBID
                Dim TAX_REGID As String = ""
                ' Defaults to the year chosen in cmbSal. It is replaced by N9_FYR only when a
                ' matching tax row exists, which has the same value because the query filters on
                ' it.
                Dim TAX_YEAR As String = Me.cmbSal.Text
                Dim TAX_THAKITGHAR As Double = 0
                Dim TAX_DANDGHAR As Double = 0
                Dim TAX_CHALUGHAR As Double = 0
                Dim TAX_EKUNGHAR As Double = 0

                Dim TAX_THAKITDIWA As Double = 0
                Dim TAX_CHALUDIWA As Double = 0
                Dim TAX_EKUNDIWA As Double = 0

                Dim TAX_THAKITAROGY As Double = 0
                Dim TAX_CHALUAROGY As Double = 0
                Dim TAX_EKUNAROGY As Double = 0

                Dim TAX_THAKITSAFAI As Double = 0
                Dim TAX_CHALUSAFAI As Double = 0
                Dim TAX_EKUNSAFAI As Double = 0

                Dim TAX_THAKIWATER As Double = 0
                Dim TAX_CHALUWATER As Double = 0
                Dim TAX_EKUNWATER As Double = 0

                Dim TAX_THAKISPWATER As Double = 0
                Dim TAX_CHALUSPWATER As Double = 0
                Dim TAX_EKUNSPWATER As Double = 0

                Dim TAX_NOTICEFEE As Double = 0
                Dim TAX_WARANTFEE As Double = 0
                Dim TAX_ALLTAXTOTAL As Double = 0
                Dim TAX_SUT As Double = 0


                ' Stays False when no tblNamuna9YrWise row exists for the property and year. In
                ' that case the tax insert below still runs, with every amount at 0.
                Dim TAXUPDATEDONLINE As Boolean = False
                Dim TAX_LASTUPDATED As Date = Date.Now.Date
                Dim TAX_ISDELETED As Boolean = False
                Dim SchemeID As Integer = 0

                ' The local ID is concatenated into the SQL as an integer, while the year goes
                ' through the parameter. The query reads at most the first matching row.
                strSql = "Select ID,N9_FYR,N9_PENDINGGHAR,N9_DANDGHAR,N9_CHALUGHAR,N9_TOTALGHAR,N9_PENDINGDIWA,N9_CHALUDIWA,N9_TOTALDIWA,N9_PENDINGHELTH,N9_CHALUHELTH,N9_TOTALHELTH,N9_PENDINGWater,N9_CHALUWater,N9_TOTALWater,N9_PENDINGWaterVishesh,N9_CHALUWaterVishesh,N9_TOTALWaterVishesh,N9_PENDINGSafai,N9_CHALUSafail,N9_TOTALSafai,N9_WarantFee,N9_NoticeFee,N9_AllTotal,N9_UpdatedOnline,N9_Sut,N9_SchemeID  from tblNamuna9YrWise where N9_N8ID=" & PROP_LOCALDBID & " And N9_FYR=@N9_FYR"
                rdr = New OleDbCommand(strSql, cnn)
                rdr.Parameters.AddWithValue("@N9_FYR", Me.cmbSal.Text)
                Namuna9YrWiserdr = rdr.ExecuteReader()
                If Namuna9YrWiserdr.Read() Then
                    N9_N8ID = PROP_GPREGID
                    TAX_REGID = insertedId
                    TAX_YEAR = Namuna9YrWiserdr!N9_FYR

                    ' Each nullable amount column becomes 0 when NULL. Each N9_ value lands in the
                    ' TAX_ variable that is bound to the matching column of the online insert.
                    If Not IsDBNull(Namuna9YrWiserdr!N9_PENDINGGHAR) Then TAX_THAKITGHAR = Namuna9YrWiserdr!N9_PENDINGGHAR Else TAX_THAKITGHAR = 0
                    If Not IsDBNull(Namuna9YrWiserdr!N9_DANDGHAR) Then TAX_DANDGHAR = Namuna9YrWiserdr!N9_DANDGHAR Else TAX_DANDGHAR = 0
                    If Not IsDBNull(Namuna9YrWiserdr!N9_CHALUGHAR) Then TAX_CHALUGHAR = Namuna9YrWiserdr!N9_CHALUGHAR Else TAX_CHALUGHAR = 0
                    If Not IsDBNull(Namuna9YrWiserdr!N9_TOTALGHAR) Then TAX_EKUNGHAR = Namuna9YrWiserdr!N9_TOTALGHAR Else TAX_EKUNGHAR = 0

                    If Not IsDBNull(Namuna9YrWiserdr!N9_PENDINGDIWA) Then TAX_THAKITDIWA = Namuna9YrWiserdr!N9_PENDINGDIWA Else TAX_THAKITDIWA = 0
                    If Not IsDBNull(Namuna9YrWiserdr!N9_CHALUDIWA) Then TAX_CHALUDIWA = Namuna9YrWiserdr!N9_CHALUDIWA Else TAX_CHALUDIWA = 0
                    If Not IsDBNull(Namuna9YrWiserdr!N9_TOTALDIWA) Then TAX_EKUNDIWA = Namuna9YrWiserdr!N9_TOTALDIWA Else TAX_EKUNDIWA = 0

                    If Not IsDBNull(Namuna9YrWiserdr!N9_PENDINGHELTH) Then TAX_THAKITAROGY = Namuna9YrWiserdr!N9_PENDINGHELTH Else TAX_THAKITAROGY = 0
                    If Not IsDBNull(Namuna9YrWiserdr!N9_CHALUHELTH) Then TAX_CHALUAROGY = Namuna9YrWiserdr!N9_CHALUHELTH Else TAX_CHALUAROGY = 0
                    If Not IsDBNull(Namuna9YrWiserdr!N9_TOTALHELTH) Then TAX_EKUNAROGY = Namuna9YrWiserdr!N9_TOTALHELTH Else TAX_EKUNAROGY = 0

                    If Not IsDBNull(Namuna9YrWiserdr!N9_PENDINGSafai) Then TAX_THAKITSAFAI = Namuna9YrWiserdr!N9_PENDINGSafai Else TAX_THAKITSAFAI = 0
                    If Not IsDBNull(Namuna9YrWiserdr!N9_CHALUSafail) Then TAX_CHALUSAFAI = Namuna9YrWiserdr!N9_CHALUSafail Else TAX_CHALUSAFAI = 0
                    If Not IsDBNull(Namuna9YrWiserdr!N9_TOTALSafai) Then TAX_EKUNSAFAI = Namuna9YrWiserdr!N9_TOTALSafai Else TAX_EKUNSAFAI = 0

                    If Not IsDBNull(Namuna9YrWiserdr!N9_PENDINGWater) Then TAX_THAKIWATER = Namuna9YrWiserdr!N9_PENDINGWater Else TAX_THAKIWATER = 0
                    If Not IsDBNull(Namuna9YrWiserdr!N9_CHALUWater) Then TAX_CHALUWATER = Namuna9YrWiserdr!N9_CHALUWater Else TAX_CHALUWATER = 0
                    If Not IsDBNull(Namuna9YrWiserdr!N9_TOTALWater) Then TAX_EKUNWATER = Namuna9YrWiserdr!N9_TOTALWater Else TAX_EKUNWATER = 0

                    If Not IsDBNull(Namuna9YrWiserdr!N9_PENDINGWaterVishesh) Then TAX_THAKISPWATER = Namuna9YrWiserdr!N9_PENDINGWaterVishesh Else TAX_THAKISPWATER = 0
                    If Not IsDBNull(Namuna9YrWiserdr!N9_CHALUWaterVishesh) Then TAX_CHALUSPWATER = Namuna9YrWiserdr!N9_CHALUWaterVishesh Else TAX_CHALUSPWATER = 0
                    If Not IsDBNull(Namuna9YrWiserdr!N9_TOTALWaterVishesh) Then TAX_EKUNSPWATER = Namuna9YrWiserdr!N9_TOTALWaterVishesh Else TAX_EKUNSPWATER = 0

                    If Not IsDBNull(Namuna9YrWiserdr!N9_NoticeFee) Then TAX_NOTICEFEE = Namuna9YrWiserdr!N9_NoticeFee Else TAX_NOTICEFEE = 0
                    If Not IsDBNull(Namuna9YrWiserdr!N9_WarantFee) Then TAX_WARANTFEE = Namuna9YrWiserdr!N9_WarantFee Else TAX_WARANTFEE = 0

                    If Not IsDBNull(Namuna9YrWiserdr!N9_AllTotal) Then TAX_ALLTAXTOTAL = Namuna9YrWiserdr!N9_AllTotal Else TAX_ALLTAXTOTAL = 0
                    ' This flag has no DBNull check. It alone decides below whether a tax row is
                    ' inserted online.
                    TAXUPDATEDONLINE = Namuna9YrWiserdr!N9_UpdatedOnline
                    If Not IsDBNull(Namuna9YrWiserdr!N9_Sut) Then TAX_SUT = Namuna9YrWiserdr!N9_Sut Else TAX_SUT = 0
                    If Not IsDBNull(Namuna9YrWiserdr!N9_SchemeID) Then SchemeID = Namuna9YrWiserdr!N9_SchemeID Else SchemeID = 0

                    TAX_LASTUPDATED = Date.Now.Date
                    TAX_ISDELETED = False


                End If

                ' A tax row is inserted only when the local year row has not been uploaded yet (or
                ' does not exist). This avoids a second online tax row for the same year.
                If TAXUPDATEDONLINE = False Then
                    command.CommandText = "INSERT INTO tblTaxInformationDetails(TAX_GPREGID,TAX_LOCALDBID,TAX_PROPERTYID,TAX_YEAR,TAX_THAKITGHAR,TAX_DANDGHAR,TAX_CHALUGHAR,TAX_EKUNGHAR,TAX_THAKITDIWA,TAX_CHALUDIWA,TAX_EKUNDIWA,TAX_THAKITAROGY,TAX_CHALUAROGY,TAX_EKUNAROGY,TAX_THAKITSAFAI,TAX_CHALUSAFAI,TAX_EKUNSAFAI,TAX_THAKIWATER,TAX_CHALUWATER,TAX_EKUNWATER,TAX_THAKISPWATER,TAX_CHALUSPWATER,TAX_EKUNSPWATER,TAX_NOTICEFEE,TAX_WARANTFEE,TAX_ALLTAXTOTAL,TAX_LASTUPDATED,TAX_ISDELETED,TAX_SUT,TAX_SCHEMEID) VALUES(@TAX_REGID, @TAX_LOCALDBID,@TAX_PROPERTYID,@TAX_YEAR,@TAX_THAKITGHAR,@TAX_DANDGHAR,@TAX_CHALUGHAR,@TAX_EKUNGHAR,@TAX_THAKITDIWA,@TAX_CHALUDIWA,@TAX_EKUNDIWA,@TAX_THAKITAROGY,@TAX_CHALUAROGY,@TAX_EKUNAROGY,@TAX_THAKITSAFAI,@TAX_CHALUSAFAI,@TAX_EKUNSAFAI,@TAX_THAKIWATER,@TAX_CHALUWATER,@TAX_EKUNWATER,@TAX_THAKISPWATER,@TAX_CHALUSPWATER,@TAX_EKUNSPWATER,@TAX_NOTICEFEE,@TAX_WARANTFEE,@TAX_ALLTAXTOTAL,@TAX_LASTUPDATED,@TAX_ISDELETED,@TAX_SUT,@TAX_SCHEMEID)"
                    ' TAX_GPREGID is filled from the GP ID, and TAX_PROPERTYID from insertedId.
                    ' This links the tax row to the online property row written above in this
                    ' transaction.
                    command.Parameters.AddWithValue("@TAX_REGID", PROP_GPREGID)
                    command.Parameters.AddWithValue("@TAX_LOCALDBID", TAX_LOCALDBID)
                    command.Parameters.AddWithValue("@TAX_PROPERTYID", insertedId)
                    command.Parameters.AddWithValue("@TAX_YEAR", TAX_YEAR)
                    command.Parameters.AddWithValue("@TAX_THAKITGHAR", TAX_THAKITGHAR)
                    command.Parameters.AddWithValue("@TAX_DANDGHAR", TAX_DANDGHAR)
                    command.Parameters.AddWithValue("@TAX_CHALUGHAR", TAX_CHALUGHAR)
                    command.Parameters.AddWithValue("@TAX_EKUNGHAR", TAX_EKUNGHAR)
                    command.Parameters.AddWithValue("@TAX_THAKITDIWA", TAX_THAKITDIWA)
                    command.Parameters.AddWithValue("@TAX_CHALUDIWA", TAX_CHALUDIWA)
                    command.Parameters.AddWithValue("@TAX_EKUNDIWA", TAX_EKUNDIWA)
                    command.Parameters.AddWithValue("@TAX_THAKITAROGY", TAX_THAKITAROGY)
                    command.Parameters.AddWithValue("@TAX_CHALUAROGY", TAX_CHALUAROGY)
                    command.Parameters.AddWithValue("@TAX_EKUNAROGY", TAX_EKUNAROGY)
                    command.Parameters.AddWithValue("@TAX_THAKITSAFAI", TAX_THAKITSAFAI)
                    command.Parameters.AddWithValue("@TAX_CHALUSAFAI", TAX_CHALUSAFAI)
                    command.Parameters.AddWithValue("@TAX_EKUNSAFAI", TAX_EKUNSAFAI)
                    command.Parameters.AddWithValue("@TAX_THAKIWATER", TAX_THAKIWATER)
                    command.Parameters.AddWithValue("@TAX_CHALUWATER", TAX_CHALUWATER)
                    command.Parameters.AddWithValue("@TAX_EKUNWATER", TAX_EKUNWATER)
                    command.Parameters.AddWithValue("@TAX_THAKISPWATER", TAX_THAKISPWATER)
                    command.Parameters.AddWithValue("@TAX_CHALUSPWATER", TAX_CHALUSPWATER)
                    command.Parameters.AddWithValue("@TAX_EKUNSPWATER", TAX_EKUNSPWATER)
                    command.Parameters.AddWithValue("@TAX_NOTICEFEE", TAX_NOTICEFEE)
                    command.Parameters.AddWithValue("@TAX_WARANTFEE", TAX_WARANTFEE)
                    command.Parameters.AddWithValue("@TAX_ALLTAXTOTAL", TAX_ALLTAXTOTAL)
                    command.Parameters.AddWithValue("@TAX_LASTUPDATED", TAX_LASTUPDATED)
                    command.Parameters.AddWithValue("@TAX_ISDELETED", TAX_ISDELETED)
                    command.Parameters.AddWithValue("@TAX_SUT", TAX_SUT)
                    command.Parameters.AddWithValue("@TAX_SCHEMEID", SchemeID)

                    command.ExecuteNonQuery()

                    ' Commits the property write and the tax insert together. An exception before
                    ' this point means neither is kept for this row.
                    tran.Commit()

                    Dim myCmd As OleDbCommand = Nothing
                    Dim IsUpdateOK As Boolean = True
                    ' The local flags are written only after the online commit, so a row is never
                    ' marked uploaded locally without its online data. Concatenating the Boolean
                    ' gives the text True, and the date is wrapped in # as an Access date literal.
                    Dim strUpdateQuery As String = "Update tblApplicationNew set App_UpdatedOnline=" & IsUpdateOK & ", App_UpdatedOnlineDate=#" & Format(TAX_LASTUPDATED, "yyyy-MM-dd") & "# where id=" & PROP_LOCALDBID & ""
                    myCmd = New OleDbCommand(strUpdateQuery, cnn)
                    myCmd.ExecuteNonQuery()
                    myCmd.Dispose()

                    ' Marks every tblNamuna9YrWise row of this property as uploaded, not only the
                    ' row for the selected year.
                    strUpdateQuery = "Update tblNamuna9YrWise set N9_UpdatedOnline=" & IsUpdateOK & ", N9_UpdatedOnlineDate=#" & Format(TAX_LASTUPDATED, "yyyy-MM-dd") & "# where N9_N8ID=" & PROP_LOCALDBID & ""
                    myCmd = New OleDbCommand(strUpdateQuery, cnn)
                    myCmd.ExecuteNonQuery()
                    myCmd.Dispose()
                    ' Resets the per-row values after an upload. Each of them is reassigned at the
                    ' top of the loop for the next row.
                    PROP_GPREGID = frmSplash.lblGPID.Text
                    PROP_LOCALDBID = 0
                    PROP_LOCALDBSRNO = 0
                    PROP_PROPNO = ""
                    PROP_OWNERNAME = ""
                    PROP_MOBNO = ""
                    PROP_EMAILID = ""
                    PROP_PHOTO = ""
                    PROP_ADHARNUMBER = ""
                    PROP_WIFENAME = ""
                    PROP_BHOGWATDARNAME = ""
                    PROP_LASTUPDATED = Date.Now.Date
                    PROP_ISDELETED = False
                ElseIf TAXUPDATEDONLINE = True Then
                    ' The tax year was already uploaded, so only the property insert or update is
                    ' committed, and the local flags are left as they are.
                    tran.Commit()
                End If

            Next
        End Using

        ' Runs only after the Using block ends normally. An exception skips these calls and the
        ' message below.
        DisconnectToOnlineDB()
        DisconnectDatabase()

        ' Shows the completion message even when dgData had no rows.
        MsgBox("माहिती अपलोड करण्यात आली आहे, धन्यवाद!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ई-ग्रामसेवक संगणक प्रणाली...")
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub btnShowImg_Click(sender As Object, e As EventArgs) Handles btnShowImg.Click
        Dim strSql As String = ""
        Dim rdr As OleDbCommand = Nothing
        Dim Villagerdr As OleDbDataReader = Nothing
        ' The village name is encoded before matching Village_Name. The grid query below filters
        ' App_Village with the plain combo text.
        Dim varVill As String = EncodeString(Me.cmbVillage.Text)
        strSql = "Select * from tblVillageMaster where Village_Name=@Village_Name"
        ConnectToDatabase()
        rdr = New OleDbCommand(strSql, cnn)
        rdr.Parameters.AddWithValue("@Village_Name", varVill)
        ' The reader supplies the Village_ID that InsertWithTransactionAndRetrievePrimaryKey later
        ' parses from lblVillageID.
        Villagerdr = rdr.ExecuteReader()

        If Villagerdr.Read() Then

            lblVillageID.Text = Villagerdr!Village_ID
        Else
            ' Clearing the label makes a later upload fail at CInt instead of sending a wrong
            ' village ID.
            lblVillageID.Text = ""

        End If

        Dim newQuery As String = ""

        Dim strText1 As String = ""

        ' These shared values are set from the splash form and the current combo selection before
        ' the grid is loaded.
        tmpTaluka = frmSplash.lblTaluka.Text
        tmpGram = frmSplash.lblGram.Text
        tmpVillage = cmbVillage.Text

        ' Called before the SELECT below, which reads App_UpdatedOnline.
        CheckOnlineDataUpdateFieldExist()

        ' The order of this SELECT list defines the cell indices that the upload reads. The
        ' literal '-' stands in for the email column at index 5. Only @tmpVillage appears here.
        newQuery = "Select ID,App_SrNo,App_PropertyNo,App_Name,App_MobileNumber,'-',App_MalakImage,App_AdharNumber,App_WifeName,App_BhogwatdarName,App_UpdatedOnline  from tblApplicationNew where App_Village=@tmpVillage order by app_SrNo asc"

        ' Clearing the columns first means the header and visibility settings below apply to the
        ' freshly bound columns, in query order.
        dgData.Columns.Clear()

        AttachDataGridWithParameter(dgData, newQuery, "tblApplication")

        With dgData
            .Columns(0).HeaderText = "ID"
            ' Hidden columns (ID, PropNo, Image) remain in the row cells, and the upload still
            ' reads cells 0 and 2.
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "SRNO"

            .Columns(2).HeaderText = "PropNo"
            .Columns(2).Visible = False
            .Columns(3).HeaderText = "Name"

            .Columns(4).HeaderText = "Mobile No"
            .Columns(5).HeaderText = "email ID"

            .Columns(6).HeaderText = "Image"
            .Columns(6).Visible = False
            .Columns(7).HeaderText = "Adhar Number"
            .Columns(8).HeaderText = "Wife Name"
            .Columns(9).HeaderText = "Bhogwatdar"
            .Columns(10).HeaderText = "Uploded"


        End With

    End Sub

    ''' <summary>
    ''' Fills DataGrid with the result of SqlString, run against the local connection cnn. The query
    ''' is bound to the village combo text and the decoded gram and taluka values.
    ''' </summary>
    Public Sub AttachDataGridWithParameter(DataGrid As DataGridView, SqlString As String, tableName As String)
        Dim dbtmpGram As String = ""
        Dim dbtmpTaluka As String = ""

        ' The gram and taluka values are decoded before being passed as the second and third
        ' parameters.
        dbtmpGram = DecodeString(varGram)
        dbtmpTaluka = DecodeString(VarTaluka)

        ConnectToDatabase()


        Dim cmdDb As OleDbCommand = New OleDbCommand(SqlString, cnn)
        ' The adapter is built from the command text alone, so cmdDb is never executed. The
        ' parameters go on the adapter's own SelectCommand.
        Dim dad As OleDbDataAdapter = New OleDbDataAdapter(cmdDb.CommandText, cnn)

        ' OleDb binds parameters by position, not by name. The order of these Add calls must
        ' therefore match the order of the placeholders in SqlString. The village placeholder must
        ' come first.
        With dad.SelectCommand.Parameters
            .Add(New OleDbParameter("@tmpVillage", Me.cmbVillage.Text))
            .Add(New OleDbParameter("@tmpGram", dbtmpGram))
            .Add(New OleDbParameter("@tmpTaluka", dbtmpTaluka))


        End With

        Dim ds As DataSet = New DataSet("ds")

        ' Fill runs the query and stores the rows in a DataSet table named tableName. The inner
        ' BindingSource below binds to that same table name.
        dad.Fill(ds, tableName)

        Dim bs As BindingSource

        bs = New BindingSource()

        ' The grid is given the inner BindingSource over ds and tableName. The outer bs only
        ' carries it to the grid.
        bs.DataSource = New BindingSource(ds, tableName)

        DataGrid.DataSource = bs.DataSource
    End Sub

    Private Sub btnUpload_Click(sender As Object, e As EventArgs) Handles btnUpload.Click
        ' The upload reads whatever rows dgData holds, so btnShowImg must have loaded a village
        ' first.
        InsertWithTransactionAndRetrievePrimaryKey()
    End Sub

    Private Sub btnDownloadData_Click(sender As Object, e As EventArgs) Handles btnDownloadData.Click
        ' The wait cursor covers the whole download. Like the upload, it stays on if
        ' DownloadReceiptData throws.
        Me.Cursor = Cursors.WaitCursor

        DownloadReceiptData()

        Me.Cursor = Cursors.Arrow
    End Sub

End Class
