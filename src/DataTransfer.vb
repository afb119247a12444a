' Copies unprocessed payment rows for one GPID from the SQL Server table tblDebitedPaymentDetails
' into the Access table tblVasuliReceipt, then flags those rows on SQL Server so later runs skip
' them. The constructor captures both connection strings and the GPID once. TransferData streams
' the matching rows through a reader. For each row it either flags an existing Access receipt or
' inserts a new one filled by AddParametersToOleDbCommand, and it reports progress after each row.
' The collected payment IDs are set to PAYMENT_IS_SHRINKED = 1 only after the reader and the
' Access connection have closed.
Imports System.Data.SqlClient
Imports System.Data.OleDb

Public Class DataTransfer
    Private sqlConnectionString As String
    Private oleDbConnectionString As String
    ''' <summary>
    ''' GPID that selects which SQL Server payment rows this instance transfers.
    ''' </summary>
    Private gpid As String
    Public Sub New()
        ' SQL Server connection string
        sqlConnectionString = CnnOnlineConnectionString

        ' MS Access OLE DB connection string
        oleDbConnectionString = CnnConnectionString
        ' The GPID is copied from the splash label's text once, at construction, so a later change
        ' to that label does not affect an existing instance.
        gpid = frmSplash.lblGPID.Text
    End Sub

    ''' <summary>
    ''' Runs synchronously and calls updateProgress(processed, total) directly on the caller's
    ''' thread after every row. For example, with three matching rows it calls (1,3), (2,3) and
    ''' (3,3). With zero rows it never calls the callback and updates nothing.
    ''' </summary>
    Public Sub TransferData(ByVal updateProgress As Action(Of Integer, Integer))

        Using sqlConnection As New SqlConnection(sqlConnectionString)
            sqlConnection.Open()

            ' Get the total records to be imported
            Dim totalRecords As Integer
            ' Uses the same filter as the select below, so the total matches the rows the reader
            ' returns when both run without intervening changes.
            Using countCommand As New SqlCommand("SELECT COUNT(*) FROM tblDebitedPaymentDetails WHERE PAYMENT_GPID = @GPID AND PAYMENT_IS_SHRINKED = 0", sqlConnection)
                countCommand.Parameters.AddWithValue("@GPID", gpid)
                totalRecords = CInt(countCommand.ExecuteScalar())
            End Using

            Dim iRecordCount As Integer = 0
            ' IDs are collected rather than flagged inside the loop because a SqlConnection cannot
            ' run another command while a data reader is open on it, unless multiple active result
            ' sets are enabled.
            Dim lstPayIDs = New List(Of Integer)
            ' SQL Server SELECT statement
            Dim selectQuery As String = "SELECT * FROM tblDebitedPaymentDetails WHERE PAYMENT_GPID = @GPID AND PAYMENT_IS_SHRINKED = 0"

            Using sqlSelectCommand As New SqlCommand(selectQuery, sqlConnection)
                sqlSelectCommand.Parameters.AddWithValue("@GPID", gpid)
                Using sqlDataReader As SqlDataReader = sqlSelectCommand.ExecuteReader()

                    ' One Access connection is opened for the whole read and reused for every row.
                    Using oleDbConnection As New OleDbConnection(oleDbConnectionString)
                        oleDbConnection.Open()
                        Dim iPaymentID As Integer
                        Dim oleDbDelQuery As String
                        Dim oleDbAddQuery As String
                        While sqlDataReader.Read()

                            ' A null PAYMENT_ID becomes 0 here, so both the Access lookup and the
                            ' final SQL update use 0 for that row.
                            iPaymentID = If(IsDBNull(sqlDataReader("PAYMENT_ID")), 0, CInt(sqlDataReader("PAYMENT_ID")))

                            oleDbDelQuery = "UPDATE tblVasuliReceipt SET Vasuli_IS_SHRINKED = True WHERE Vasuli_OnlineTblID = ?"
                            oleDbAddQuery = "INSERT INTO tblVasuliReceipt (Vasuli_ID, Vasuli_Date, Vasuli_FYR, Vasuli_N8DBID, Vasuli_PAYMENTDETAILSID, Vasuli_ThakitGhar, " &
                            "Vasuli_DandGhar, Vasuli_ChaluGhar, Vasuli_EkunGhar, Vasuli_ThakitDiwa, Vasuli_ChaluDiwa, Vasuli_EkunDiwa, Vasuli_ThakitArogy, " &
                            "Vasuli_ChaluArogy, Vasuli_EkunArogy, Vasuli_ThakitPani, Vasuli_ChaluPani, Vasuli_EkunPani, Vasuli_ThakitPaniVishesh,Vasuli_ChaluPaniVishesh, Vasuli_EkunPaniVishesh, Vasuli_ThakitSafai, Vasuli_ChaluSafai, " &
                            "Vasuli_EkunSafai, Vasuli_ThakitToilet, Vasuli_ChaluToilet,Vasuli_EkunToilet, Vasuli_AllTotal, Vasuli_IsDeleted, Vasuli_PavtiBookNumber, Vasuli_Discount, " &
                            "Vasuli_ISONLINE, Vasuli_OnlineTblID) " &
                            "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?,?,?)"

                            ' One command is reused for the existence check and then the update or
                            ' insert. The parameters are cleared before each use because OLE DB
                            ' binds ? placeholders by position, not by name, so leftover
                            ' parameters would shift the values.
                            Using oleDbCommand As New OleDbCommand
                                ' Insert data into MS Access
                                oleDbCommand.Connection = oleDbConnection

                                oleDbCommand.CommandText = "SELECT COUNT(*) FROM tblVasuliReceipt WHERE Vasuli_OnlineTblID = ?"
                                oleDbCommand.Parameters.Clear()
                                oleDbCommand.Parameters.Add(New OleDbParameter("@Vasuli_OnlineTblID", OleDbType.Integer) With {.Value = iPaymentID})
                                ' The value is a row count, not a flag: any positive number means
                                ' at least one Access receipt already carries this online ID.
                                Dim bRecordExists As Integer = CInt(oleDbCommand.ExecuteScalar())

                                ' An existing receipt only gets Vasuli_IS_SHRINKED set, and its
                                ' other columns keep their earlier values. If a run fails partway
                                ' and is repeated, the rows it inserted before the failure come
                                ' through this branch instead of being inserted twice.
                                If bRecordExists > 0 Then
                                    'update query
                                    oleDbCommand.CommandText = oleDbDelQuery
                                    oleDbCommand.Parameters.Clear()
                                    oleDbCommand.Parameters.Add(New OleDbParameter("@Vasuli_OnlineTblID", OleDbType.Integer) With {.Value = iPaymentID})
                                    oleDbCommand.ExecuteNonQuery()
                                Else
                                    'insert query
                                    oleDbCommand.CommandText = oleDbAddQuery
                                    oleDbCommand.Parameters.Clear()
                                    ' Fills every insert placeholder from the reader's current
                                    ' row.
                                    AddParametersToOleDbCommand(oleDbCommand, sqlDataReader)
                                    oleDbCommand.ExecuteNonQuery()

                                End If
                                ' The count rises for both the update and the insert branch, so
                                ' the callback tracks rows processed, not rows inserted.
                                iRecordCount += 1
                                updateProgress(iRecordCount, totalRecords)
                            End Using
                            ' An ID is recorded only after its Access write has succeeded. If an
                            ' exception escapes the loop, the Using blocks close everything and no
                            ' SQL row is flagged.
                            lstPayIDs.Add(iPaymentID)
                        End While
                    End Using
                End Using
            End Using

            'Update the Payment ID table of sql server
            Dim sqlDelQuery As String = "UPDATE tblDebitedPaymentDetails SET PAYMENT_IS_SHRINKED = 1 WHERE PAYMENT_ID = @PAYMENT_ID"
            ' Runs after the reader is disposed, on the same open connection. Each ID is a
            ' separate statement with no enclosing transaction, so a failure partway leaves the
            ' IDs before it flagged.
            Using sqlDelCmd As New SqlCommand(sqlDelQuery, sqlConnection)
                For Each iPayid In lstPayIDs
                    sqlDelCmd.Parameters.Clear()
                    sqlDelCmd.Parameters.AddWithValue("@PAYMENT_ID", iPayid)
                    ' Execute the update statement for each payid
                    sqlDelCmd.ExecuteNonQuery()
                Next
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Parameter order must follow the insert's column list exactly, because OLE DB ignores the
    ''' names and binds by position. Each source column value is passed through unchanged, with a
    ''' database null kept as DBNull.Value. Unlike the lookup in TransferData, PAYMENT_ID is passed
    ''' here as read, so a null ID stores null in Vasuli_OnlineTblID.
    ''' </summary>
    Private Sub AddParametersToOleDbCommand(command As OleDbCommand, reader As SqlDataReader)
        'Add parameters for the selected fields
        command.Parameters.Add(New OleDbParameter("@Vasuli_ID", OleDbType.Integer) With {.Value = If(IsDBNull(reader("PAYMENT_RECEIPTNO")), DBNull.Value, reader("PAYMENT_RECEIPTNO"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_Date", OleDbType.Date) With {.Value = If(IsDBNull(reader("PAYMENT_DATE")), DBNull.Value, reader("PAYMENT_DATE"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_FYR", OleDbType.VarChar, 50) With {.Value = If(IsDBNull(reader("PAYMENT_FYR")), DBNull.Value, reader("PAYMENT_FYR"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_N8DBID", OleDbType.Integer) With {.Value = If(IsDBNull(reader("PAYMENT_LOCALDBID")), DBNull.Value, reader("PAYMENT_LOCALDBID"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_PAYMENTDETAILSID", OleDbType.VarChar, 250) With {.Value = If(IsDBNull(reader("PAYMENT_PAYMENTDETAILSID")), DBNull.Value, reader("PAYMENT_PAYMENTDETAILSID"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_ThakitGhar", OleDbType.Currency) With {.Value = If(IsDBNull(reader("PAYMENT_PENDINGGHAR")), DBNull.Value, reader("PAYMENT_PENDINGGHAR"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_DandGhar", OleDbType.Currency) With {.Value = If(IsDBNull(reader("PAYMENT_DAND")), DBNull.Value, reader("PAYMENT_DAND"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_ChaluGhar", OleDbType.Currency) With {.Value = If(IsDBNull(reader("PAYMENT_CHALUGHAR")), DBNull.Value, reader("PAYMENT_CHALUGHAR"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_EkunGhar", OleDbType.Currency) With {.Value = If(IsDBNull(reader("PAYMENT_TOTAL")), DBNull.Value, reader("PAYMENT_TOTAL"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_ThakitDiwa", OleDbType.Currency) With {.Value = If(IsDBNull(reader("PAYMENT_PENDINGDIWA")), DBNull.Value, reader("PAYMENT_PENDINGDIWA"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_ChaluDiwa", OleDbType.Currency) With {.Value = If(IsDBNull(reader("PAYMENT_CHALUDIWA")), DBNull.Value, reader("PAYMENT_CHALUDIWA"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_EkunDiwa", OleDbType.Currency) With {.Value = If(IsDBNull(reader("PAYMENT_TOTALDIWA")), DBNull.Value, reader("PAYMENT_TOTALDIWA"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_ThakitArogy", OleDbType.Currency) With {.Value = If(IsDBNull(reader("PAYMENT_PENDINGHEALTH")), DBNull.Value, reader("PAYMENT_PENDINGHEALTH"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_ChaluArogy", OleDbType.Currency) With {.Value = If(IsDBNull(reader("PAYMENT_CHALUHEALTH")), DBNull.Value, reader("PAYMENT_CHALUHEALTH"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_EkunArogy", OleDbType.Currency) With {.Value = If(IsDBNull(reader("PAYMENT_TOTALHEALTH")), DBNull.Value, reader("PAYMENT_TOTALHEALTH"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_ThakitPani", OleDbType.Currency) With {.Value = If(IsDBNull(reader("PAYMENT_PENDINGWATER")), DBNull.Value, reader("PAYMENT_PENDINGWATER"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_ChaluPani", OleDbType.Currency) With {.Value = If(IsDBNull(reader("PAYMENT_CHALUWATER")), DBNull.Value, reader("PAYMENT_CHALUWATER"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_EkunPani", OleDbType.Currency) With {.Value = If(IsDBNull(reader("PAYMENT_TOTALWATER")), DBNull.Value, reader("PAYMENT_TOTALWATER"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_ThakitPaniVishesh", OleDbType.Currency) With {.Value = If(IsDBNull(reader("PAYMENT_PENDINGWATERVISHESH")), DBNull.Value, reader("PAYMENT_PENDINGWATERVISHESH"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_ChaluPaniVishesh", OleDbType.Currency) With {.Value = If(IsDBNull(reader("PAYMENT_CHALUWATERVISHESH")), DBNull.Value, reader("PAYMENT_CHALUWATERVISHESH"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_EkunPaniVishesh", OleDbType.Currency) With {.Value = If(IsDBNull(reader("PAYMENT_TOTALWATERVISHESH")), DBNull.Value, reader("PAYMENT_TOTALWATERVISHESH"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_ThakitSafai", OleDbType.Currency) With {.Value = If(IsDBNull(reader("PAYMENT_PENDINGSAFAIKAR")), DBNull.Value, reader("PAYMENT_PENDINGSAFAIKAR"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_ChaluSafai", OleDbType.Currency) With {.Value = If(IsDBNull(reader("PAYMENT_CHALUSAFAIKAR")), DBNull.Value, reader("PAYMENT_CHALUSAFAIKAR"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_EkunSafai", OleDbType.Currency) With {.Value = If(IsDBNull(reader("PAYMENT_TOTALSAFAIKAR")), DBNull.Value, reader("PAYMENT_TOTALSAFAIKAR"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_ThakitToilet", OleDbType.Currency) With {.Value = If(IsDBNull(reader("PAYMENT_PENDINGTOILETKAR")), DBNull.Value, reader("PAYMENT_PENDINGTOILETKAR"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_ChaluToilet", OleDbType.Currency) With {.Value = If(IsDBNull(reader("PAYMENT_CHALUTOILETKAR")), DBNull.Value, reader("PAYMENT_CHALUTOILETKAR"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_EkunToilet", OleDbType.Currency) With {.Value = If(IsDBNull(reader("PAYMENT_TOTALTOILETKAR")), DBNull.Value, reader("PAYMENT_TOTALTOILETKAR"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_AllTotal", OleDbType.Currency) With {.Value = If(IsDBNull(reader("PAYMENT_ALLTOTAL")), DBNull.Value, reader("PAYMENT_ALLTOTAL"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_IsDeleted", OleDbType.Boolean) With {.Value = If(IsDBNull(reader("PAYMENT_ISDELETED")), DBNull.Value, reader("PAYMENT_ISDELETED"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_PavtiBookNumber", OleDbType.VarChar, 50) With {.Value = If(IsDBNull(reader("PAYMENT_RECEIPTBOOKNO")), DBNull.Value, reader("PAYMENT_RECEIPTBOOKNO"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_Discount", OleDbType.VarChar, 50) With {.Value = If(IsDBNull(reader("PAYMENT_DISCOUNT")), DBNull.Value, reader("PAYMENT_DISCOUNT"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_ISONLINE", OleDbType.Boolean) With {.Value = If(IsDBNull(reader("PAYMENT_ISONLINE")), DBNull.Value, reader("PAYMENT_ISONLINE"))})
        command.Parameters.Add(New OleDbParameter("@Vasuli_OnlineTblID", OleDbType.Integer) With {.Value = If(IsDBNull(reader("PAYMENT_ID")), DBNull.Value, reader("PAYMENT_ID"))})

    End Sub
End Class
