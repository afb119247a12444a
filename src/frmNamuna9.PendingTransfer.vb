' Carries one amount group of a village's tblNamuna9YrWise rows (N9_PENDING*, N9_CHALU* or
' N9_TOTAL*) from the year in cmbFromSal into the N9_PENDING* columns of the rows for the year in
' cmbToSal. It also builds the query text for the Namuna 9 reports. PictureBox7_Click_1 runs
' TransferPendingAmtToNextYear, which first lists the target-year rows. For each property it then
' reads the source-year row and issues an UPDATE, opening and closing the shared cnn through
' ConnectToDatabase and DisconnectDatabase around every command.
' TransferPendingAmtToNextYear2024nOTwORKING and TransferPendingAmtToNextYear2024 are
' transaction-based variants, the latter writing through UpdateField. PrintNamuna9 turns form
' filters into SQL in lblSql.Text, sets ReportMode and shows frmReport.
Imports System.Data.OleDb
Partial Public Class frmNamuna9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the two year combos, the village and the amount-group checkbox, resetting the wait
    ''' cursor before each early exit. It then copies amounts property by property. Rows are matched
    ''' across years by N9_N8ID within the village, so a property that has only a target-year row
    ''' gets zero arrears. A property with only a source-year row is not touched.
    ''' </summary>
    Private Sub TransferPendingAmtToNextYear()
        Me.Cursor = Cursors.WaitCursor
        Dim fromYear As String = ""
        Dim toYear As String = ""

        Dim sql As String
        Dim N9Thakit As String
        Dim N9Chalu As String
        Dim N9Ekun As String
        Dim N9ThakitWater As String
        Dim N9ChaluWater As String
        Dim N9EkunWater As String
        Dim N9ThakitToilet As String

        If cmbFromSal.Text = "" Then
            MsgBox("कृपया ज्या सालामधून आकडे घ्यायचे आहे ते साल निवडा !", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली")
            cmbFromSal.Focus()
            Me.Cursor = Cursors.Arrow
            Exit Sub
        End If
        If cmbToSal.Text = "" Then
            MsgBox("कृपया ज्या सालामध्ये आकडे घ्यायचे आहे ते साल निवडा !", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली")
            cmbToSal.Focus()
            Me.Cursor = Cursors.Arrow
            Exit Sub
        End If

        If cmbN9Gao.Text = "" Then
            MsgBox("कृपया गाव निवडा !", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली")
            cmbN9Gao.Focus()
            Me.Cursor = Cursors.Arrow
            Exit Sub
        End If

        fromYear = cmbFromSal.Text
        toYear = cmbToSal.Text

        ' Lists the village's target-year rows. The loop uses only N9_VILLAGENAME, N9_FYR and
        ' N9_N8ID from this result, because the amounts are read again from the source year.
        sql = "Select N9_VILLAGENAME,N9_FYR,N9_N8ID,N9_PENDINGGHAR,N9_CHALUGHAR,N9_TOTALGHAR,N9_PENDINGDIWA,N9_CHALUDIWA,N9_TOTALDIWA," _
               & "N9_PENDINGHELTH,N9_CHALUHELTH,N9_TOTALHELTH,N9_PENDINGWater,N9_CHALUWater,N9_TOTALWater,N9_PENDINGSafai,N9_CHALUSafail,N9_TOTALSafai," _
               & "N9_PENDINGToilet,N9_CHALUToilet,N9_TOTALToilet " _
               & "from tblNamuna9YrWise where N9_VILLAGENAME=? and N9_FYR=? order by id asc"

        N9Thakit = ""
        N9Chalu = ""
        N9Ekun = ""

        N9ThakitWater = ""
        N9ChaluWater = ""
        N9EkunWater = ""

        N9ThakitToilet = ""

        ' The first checked box wins, in the order cbMagilThakit, cbMagilChalu, cbMagilEkun. The
        ' variable names do not follow the columns they hold: N9Chalu holds a DIWA column and
        ' N9EkunWater a Safai column. Each variable feeds the N9_PENDING* column of the same
        ' position in the UPDATE.
        If cbMagilThakit.Checked = True Then
            N9Thakit = "N9_PENDINGGHAR"
            N9Chalu = "N9_PENDINGDIWA"
            N9Ekun = "N9_PENDINGHELTH"

            N9ThakitWater = "N9_PENDINGWater"
            ' The WaterVishesh columns are absent from the first SELECT. They are read only
            ' through reader1, whose per-row query does include them.
            N9ChaluWater = "N9_PENDINGWaterVishesh"
            N9EkunWater = "N9_PENDINGSafai"

            N9ThakitToilet = "N9_PENDINGToilet"

        ElseIf cbMagilChalu.Checked = True Then
            N9Thakit = "N9_CHALUGHAR"
            N9Chalu = "N9_CHALUDIWA"
            N9Ekun = "N9_CHALUHELTH"

            N9ThakitWater = "N9_CHALUWater"
            N9ChaluWater = "N9_CHALUWaterVishesh"
            N9EkunWater = "N9_CHALUSafail"

            N9ThakitToilet = "N9_CHALUToilet"

        ElseIf cbMagilEkun.Checked = True Then
            N9Thakit = "N9_TOTALGHAR"
            N9Chalu = "N9_TOTALDIWA"
            N9Ekun = "N9_TOTALHELTH"

            N9ThakitWater = "N9_TOTALWater"
            N9ChaluWater = "N9_TOTALWaterVishesh"
            N9EkunWater = "N9_TOTALSafai"

            N9ThakitToilet = "N9_TOTALToilet"
        Else
            ' No box is checked, so nothing is read or written.
            MsgBox("कृपया कोणते आकडे थकीत मध्ये घ्यायचे ते निवडा !", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली...")
            Me.Cursor = Cursors.Arrow
            Exit Sub
        End If

        Dim command1 As OleDbCommand = Nothing
        Dim reader1 As OleDbDataReader = Nothing

        Dim n8Id As Integer = 0

        ' Per-row holders. They are cleared after each UPDATE so that a property with no
        ' source-year row is written as zero instead of inheriting the previous property's
        ' amounts.
        Dim totalPendingAmt1 As Double = 0
        Dim totalPendingAmt2 As Double = 0
        Dim totalPendingAmt3 As Double = 0

        Dim totalPendingAmtWater As Double = 0
        Dim totalPendingAmtWaterVishesh As Double = 0
        Dim totalPendingAmtSafai As Double = 0

        Dim totalPendingAmtToilet As Double = 0

        'connect db
        Call ConnectToDatabase()

        'fetch data for gram panchayat namuna 9 data

        command1 = New OleDbCommand(sql, cnn)
        ' OleDb binds ? placeholders by position, so the AddWithValue order must match the SQL
        ' order. The year here is the target year.
        command1.Parameters.AddWithValue("@VillageName", cmbN9Gao.Text)
        command1.Parameters.AddWithValue("@Fyr", cmbToSal.Text)
        Dim adapter As New OleDbDataAdapter(command1)
        Dim table As New DataTable()

        ' The whole target list is loaded and the connection closed before the loop, since the
        ' loop reopens cnn for every command.
        adapter.Fill(table)
        DisconnectDatabase()
        command1 = Nothing

        'change table pending amount

        sql = ""
        ' Counter used only for the pause at the end of each pass.
        Dim N9_CountForBusyWait As Integer = 0

        Try
        For Each row As DataRow In table.Rows
            ' Implicit conversion to String raises on a DBNull key value. The exception then
            ' leaves through Finally with no Catch, and rows updated so far stay updated because
            ' there is no transaction.
            Dim villageName As String = row("N9_VILLAGENAME")
            Dim yearsFYR As String = row("N9_FYR")
            Dim n8IdText As String = row("N9_N8ID")

            ' Fetches the same property's row for the source year. Its year parameter comes from
            ' cmbFromSal, not from the listed row.
            sql = "Select N9_VILLAGENAME,N9_FYR,N9_N8ID,N9_PENDINGGHAR,N9_CHALUGHAR,N9_TOTALGHAR,N9_PENDINGDIWA,N9_CHALUDIWA,N9_TOTALDIWA," _
                & "N9_PENDINGHELTH,N9_CHALUHELTH,N9_TOTALHELTH,N9_PENDINGWater,N9_CHALUWater,N9_TOTALWater,N9_PENDINGWaterVishesh,N9_CHALUWaterVishesh,N9_TOTALWaterVishesh,N9_PENDINGSafai,N9_CHALUSafail,N9_TOTALSafai," _
                & "N9_PENDINGToilet,N9_CHALUToilet,N9_TOTALToilet " _
                & "From tblNamuna9YrWise Where N9_VILLAGENAME =? and N9_FYR=? and N9_N8ID=? order by id asc"

            Call ConnectToDatabase()
            command1 = New OleDbCommand(sql, cnn)
            command1.Parameters.AddWithValue("@VillageName", villageName)
            command1.Parameters.AddWithValue("@Fyr", cmbFromSal.Text)
            command1.Parameters.AddWithValue("@N8Id", n8IdText)
            reader1 = command1.ExecuteReader

            ' If the source year has no row for this property, the amounts stay 0 from the reset
            ' below, and the target-year arrears are written as 0. A null amount in a found row
            ' is taken as 0.
            If reader1.Read Then
                ' Columns are looked up by the names chosen above, and the Object value is
                ' converted to Double. Example: with cbMagilEkun and N9_TOTALGHAR = 1250 in the
                ' source year, totalPendingAmt1 becomes 1250 and is later written to
                ' N9_PENDINGGHAR. If the query returns several rows, only the first is used.
                totalPendingAmt1 = If(IsDBNull(reader1(N9Thakit)), 0, reader1(N9Thakit))
                totalPendingAmt2 = If(IsDBNull(reader1(N9Chalu)), 0, reader1(N9Chalu))
                totalPendingAmt3 = If(IsDBNull(reader1(N9Ekun)), 0, reader1(N9Ekun))

                totalPendingAmtWater = If(IsDBNull(reader1(N9ThakitWater)), 0, reader1(N9ThakitWater))
                totalPendingAmtWaterVishesh = If(IsDBNull(reader1(N9ChaluWater)), 0, reader1(N9ChaluWater))
                totalPendingAmtSafai = If(IsDBNull(reader1(N9EkunWater)), 0, reader1(N9EkunWater))

                totalPendingAmtToilet = If(IsDBNull(reader1(N9ThakitToilet)), 0, reader1(N9ThakitToilet))

            End If

            command1 = Nothing
            ' The reader is closed before the connection is dropped and before the next command
            ' uses cnn.
            reader1.Close()
            reader1 = Nothing
            DisconnectDatabase()
            ' The amounts are concatenated into the SQL as text, while the three keys stay
            ' positional parameters in the order N8Id, village, year. Example: amounts 1250 and 0
            ' give N9_PENDINGGHAR=1250,N9_PENDINGDIWA=0.
            sql = "Update tblNamuna9YrWise set N9_PENDINGGHAR=" & totalPendingAmt1 & ",N9_PENDINGDIWA=" & totalPendingAmt2 & ",N9_PENDINGHELTH=" & totalPendingAmt3 & "," _
                   & "N9_PENDINGWater=" & totalPendingAmtWater & ",N9_PENDINGWaterVishesh=" & totalPendingAmtWaterVishesh & ",N9_PENDINGSafai=" & totalPendingAmtSafai & "," _
                   & "N9_PENDINGToilet=" & totalPendingAmtToilet _
                   & " where N9_N8ID=? And N9_VILLAGENAME=? and N9_FYR=?"

            Call ConnectToDatabase()

            command1 = New OleDbCommand(sql, cnn)
            command1.Parameters.AddWithValue("@N8Id", n8IdText)
            command1.Parameters.AddWithValue("@VillageName", villageName)
            ' This is the listed row's year, which equals cmbToSal.Text because of the first
            ' query.
            command1.Parameters.AddWithValue("@Fyr", yearsFYR)
            command1.ExecuteNonQuery()
            command1 = Nothing

            Call DisconnectDatabase()

            sql = ""
            totalPendingAmt1 = 0
            totalPendingAmt2 = 0
            totalPendingAmt3 = 0

            totalPendingAmtWater = 0
            totalPendingAmtWaterVishesh = 0
            totalPendingAmtSafai = 0

            totalPendingAmtToilet = 0

            ' The counter rises from 0 to 1 and is reset on every pass. The test therefore always
            ' holds, and each row is followed by a 10 ms pause on the UI thread.
            N9_CountForBusyWait = N9_CountForBusyWait + 1
            If Not N9_CountForBusyWait > 100 Then
                Threading.Thread.Sleep(10)
                N9_CountForBusyWait = 0
            End If
        Next
        ' Shown only when every row has been processed; an exception skips it.
        MsgBox("बदल करण्यात आला आहे, धन्यवाद !", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली...")
        Finally
        ' Runs on success and on exception alike. It closes a reader left open mid-row, closes the
        ' connection if still open, and restores the cursor.
        If reader1 IsNot Nothing Then reader1.Close()
        If cnn IsNot Nothing AndAlso cnn.State <> ConnectionState.Closed Then DisconnectDatabase()

        Me.Cursor = Cursors.Arrow
        End Try

    End Sub

    ''' <summary>
    ''' Validates the same inputs, then issues a single UPDATE on the village's target-year rows.
    ''' Each N9_PENDING* column is set from a subquery over the source-year column built from the
    ''' chosen prefix. The work runs inside a transaction that is rolled back on any exception. The
    ''' cursor is not changed here.
    ''' </summary>
    Private Sub TransferPendingAmtToNextYear2024nOTwORKING()
        Dim trans As OleDbTransaction = Nothing
        Try

            If cmbFromSal.Text = "" Then
                MsgBox("कृपया ज्या सालामधून आकडे घ्यायचे आहे ते साल निवडा !", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली")
                cmbFromSal.Focus()
                Exit Sub
            End If

            If cmbToSal.Text = "" Then
                MsgBox("कृपया ज्या सालामध्ये आकडे घ्यायचे आहे ते साल निवडा !", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली")
                cmbToSal.Focus()
                Exit Sub
            End If

            If cmbN9Gao.Text = "" Then
                MsgBox("कृपया गाव निवडा !", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली")
                cmbN9Gao.Focus()
                Exit Sub
            End If

            Dim fromYear As String = cmbFromSal.Text
            Dim toYear As String = cmbToSal.Text
            Dim villageName As String = cmbN9Gao.Text

            ' The prefix is joined to each column suffix in the interpolated query. Example:
            ' N9_TOTAL plus GHAR gives N9_TOTALGHAR.
            Dim fieldPrefix As String = ""
            If cbMagilThakit.Checked Then
                fieldPrefix = "N9_PENDING"
            ElseIf cbMagilChalu.Checked Then
                fieldPrefix = "N9_CHALU"
            ElseIf cbMagilEkun.Checked Then
                fieldPrefix = "N9_TOTAL"
            Else
                MsgBox("Please select which field to update!", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            Dim updateQuery As String = $"UPDATE tblNamuna9YrWise SET 
            N9_PENDINGGHAR = (SELECT {fieldPrefix}GHAR FROM tblNamuna9YrWise WHERE N9_VILLAGENAME = @VillageName AND N9_FYR = @FromYear),
            N9_PENDINGDIWA = (SELECT {fieldPrefix}DIWA FROM tblNamuna9YrWise WHERE N9_VILLAGENAME = @VillageName AND N9_FYR = @FromYear),
            N9_PENDINGHELTH = (SELECT {fieldPrefix}HELTH FROM tblNamuna9YrWise WHERE N9_VILLAGENAME = @VillageName AND N9_FYR = @FromYear),
            N9_PENDINGWater = (SELECT {fieldPrefix}Water FROM tblNamuna9YrWise WHERE N9_VILLAGENAME = @VillageName AND N9_FYR = @FromYear),
            N9_PENDINGWaterVishesh = (SELECT {fieldPrefix}WaterVishesh FROM tblNamuna9YrWise WHERE N9_VILLAGENAME = @VillageName AND N9_FYR = @FromYear),
            N9_PENDINGSafai = (SELECT {fieldPrefix}Safai FROM tblNamuna9YrWise WHERE N9_VILLAGENAME = @VillageName AND N9_FYR = @FromYear),
            N9_PENDINGToilet = (SELECT {fieldPrefix}Toilet FROM tblNamuna9YrWise WHERE N9_VILLAGENAME = @VillageName AND N9_FYR = @FromYear)
            WHERE N9_VILLAGENAME = @VillageName AND N9_FYR = @ToYear"

            Call ConnectToDatabase()
            trans = cnn.BeginTransaction()

            ' The command is given trans because OleDb refuses a command on a connection with a
            ' pending transaction unless the command is enlisted in it.
            Using command As New OleDbCommand(updateQuery, cnn, trans)
                command.Parameters.AddWithValue("@VillageName", villageName)
                command.Parameters.AddWithValue("@FromYear", fromYear)
                command.Parameters.AddWithValue("@ToYear", toYear)

                command.ExecuteNonQuery()
            End Using

            ' Nothing becomes permanent until this Commit.
            trans.Commit()

        Catch ex As Exception
            ' trans is still Nothing when the failure happens before BeginTransaction, for example
            ' inside ConnectToDatabase.
            If trans IsNot Nothing Then
                trans.Rollback()
            End If
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical, "Error")
        Finally
            ' Disposal runs after a Commit or a Rollback, and also on the early validation exits,
            ' when trans is still Nothing.
            If trans IsNot Nothing Then
                trans.Dispose()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Lists the village's target-year rows and, in one transaction, sets each N9_PENDING* column
    ''' through UpdateField. The value comes from the chosen group's column of that same listed row.
    ''' The checkbox precedence matches TransferPendingAmtToNextYear, but the village and year
    ''' combos are not validated here.
    ''' </summary>
    Private Sub TransferPendingAmtToNextYear2024()

        ' These hold column names, not amounts. The names pair two groups each, but every variable
        ' holds a single column.
        Dim fromPendingGharWater As String = ""
        Dim fromPendingDiwaWaterVishesh As String = ""
        Dim fromPendingHelthSafai As String = ""

        Dim fromPendingWater As String = ""
        Dim fromPendingWaterVishesh As String = ""
        Dim fromPendingSafai As String = ""

        Dim fromPendingToilet As String = ""

        If cbMagilThakit.Checked = True Then

            fromPendingGharWater = "N9_PENDINGGHAR"
            fromPendingDiwaWaterVishesh = "N9_PENDINGDIWA"
            fromPendingHelthSafai = "N9_PENDINGHELTH"

            fromPendingWater = "N9_PENDINGWater"
            fromPendingWaterVishesh = "N9_PENDINGWaterVishesh"
            fromPendingSafai = "N9_PENDINGSafai"

            fromPendingToilet = "N9_PENDINGToilet"

        ElseIf cbMagilChalu.Checked = True Then

            fromPendingGharWater = "N9_CHALUGHAR"
            fromPendingDiwaWaterVishesh = "N9_CHALUDIWA"
            fromPendingHelthSafai = "N9_CHALUHELTH"

            fromPendingWater = "N9_CHALUWater"
            fromPendingWaterVishesh = "N9_CHALUWaterVishesh"
            fromPendingSafai = "N9_CHALUSafail"

            fromPendingToilet = "N9_CHALUToilet"

        ElseIf cbMagilEkun.Checked = True Then

            fromPendingGharWater = "N9_TOTALGHAR"
            fromPendingDiwaWaterVishesh = "N9_TOTALDIWA"
            fromPendingHelthSafai = "N9_TOTALHELTH"

            fromPendingWater = "N9_TOTALWater"
            fromPendingWaterVishesh = "N9_TOTALWaterVishesh"
            fromPendingSafai = "N9_TOTALSafai"

            fromPendingToilet = "N9_TOTALToilet"

        Else
            MsgBox("कृपया कोणते आकडे थकीत मध्ये घ्यायचे ते निवडा !", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली...")
            Exit Sub
        End If

        Try
            ' Connect to database
            Call ConnectToDatabase()

            ' Create a DataTable to store the data from the SELECT query
            Dim resultTable As New DataTable()

            ' Fetch the matching rows from the database
            Dim selectQuery As String = "SELECT * FROM tblNamuna9YrWise WHERE N9_VILLAGENAME=? and N9_FYR=?"

            ' The adapter uses the cnn already opened above. Fill runs before BeginTransaction, so
            ' the read is outside the transaction.
            Using selectCommand As New OleDbDataAdapter(selectQuery, cnn)
                selectCommand.SelectCommand.Parameters.AddWithValue("@VillageName", cmbN9Gao.Text)
                selectCommand.SelectCommand.Parameters.AddWithValue("@Fyr", cmbToSal.Text)
                selectCommand.Fill(resultTable)
            End Using

            ' Update the pending fields of each row in the result DataTable
            Using transaction As OleDbTransaction = cnn.BeginTransaction()
                Try
                    For Each row As DataRow In resultTable.Rows
                        ' Each row yields seven separate UPDATEs, keyed by that row's village and
                        ' year values. A DBNull in the source column is passed through unchanged
                        ' as the parameter value.
                        UpdateField("N9_PENDINGGHAR", row(fromPendingGharWater), row("N9_VILLAGENAME"), row("N9_FYR"), cnn, transaction)
                        UpdateField("N9_PENDINGDIWA", row(fromPendingDiwaWaterVishesh), row("N9_VILLAGENAME"), row("N9_FYR"), cnn, transaction)
                        UpdateField("N9_PENDINGHELTH", row(fromPendingHelthSafai), row("N9_VILLAGENAME"), row("N9_FYR"), cnn, transaction)

                        UpdateField("N9_PENDINGWater", row(fromPendingWater), row("N9_VILLAGENAME"), row("N9_FYR"), cnn, transaction)
                        UpdateField("N9_PENDINGWaterVishesh", row(fromPendingWaterVishesh), row("N9_VILLAGENAME"), row("N9_FYR"), cnn, transaction)
                        UpdateField("N9_PENDINGSafai", row(fromPendingSafai), row("N9_VILLAGENAME"), row("N9_FYR"), cnn, transaction)

                        UpdateField("N9_PENDINGToilet", row(fromPendingToilet), row("N9_VILLAGENAME"), row("N9_FYR"), cnn, transaction)
                    Next

                    ' Commit transaction
                    transaction.Commit()
                    ' Shown only after Commit succeeds. Any failure in the loop or in Commit leads
                    ' to Rollback and the error message instead.
                    MsgBox("Data transferred successfully.", MsgBoxStyle.Information)
                Catch ex As Exception
                    ' If an error occurred, rollback transaction and show error message
                    transaction.Rollback()
                    MsgBox("Error transferring data: " & ex.Message, MsgBoxStyle.Critical)
                End Try
            End Using
        Catch ex As Exception
            ' Catches failures in connecting, filling or starting the transaction. Errors inside
            ' the loop are handled by the inner Try.
            MsgBox("Error connecting to database: " & ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Builds an UPDATE for the one column named by fieldName, which is concatenated into the SQL.
    ''' The value and keys go as positional parameters in the order value, village, year. It runs on
    ''' the caller's connection and transaction, and neither opens, commits nor closes anything.
    ''' </summary>
    Private Sub UpdateField(fieldName As String, fieldValue As Object, villageName As String, fyr As String, connection As OleDbConnection, transaction As OleDbTransaction)
        ' Update the specified field for the given row
        Dim updateQuery As String = "UPDATE tblNamuna9YrWise SET " & fieldName & " = ? WHERE N9_VILLAGENAME = ? AND N9_FYR = ?"

        Using updateCommand As New OleDbCommand(updateQuery, connection, transaction)
            updateCommand.Parameters.AddWithValue("@Value", fieldValue)
            updateCommand.Parameters.AddWithValue("@VillageName", villageName)
            updateCommand.Parameters.AddWithValue("@Fyr", fyr)
            updateCommand.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Entry point for the row-by-row transfer.
    ''' </summary>
    Private Sub PictureBox7_Click_1(sender As Object, e As EventArgs) Handles PictureBox7.Click
        'transfer pending amounts to next year's flow
        Call TransferPendingAmtToNextYear()

    End Sub

    ''' <summary>
    ''' Hides the print settings panel without changing any choice made in it.
    ''' </summary>
    Private Sub btnPnlPrintHide_Click(sender As Object, e As EventArgs) Handles btnPnlPrintHide.Click
        pnlPrintSetting.Hide()
    End Sub

    ''' <summary>
    ''' Builds the report query from the filter controls and shows frmReport inside the MDI parent.
    ''' The SQL is not executed here: it is left in lblSql.Text, and RptMode is copied to
    ''' ReportMode.
    ''' </summary>
    Private Sub PrintNamuna9(RptMode As String)

        Dim sql As String = ""
        Dim sql1 As String = ""
        Dim sql2 As String = "" '... Where Criteria
        ' Default ordering is by serial number; name sorting replaces it below.
        Dim sqlorder As String = " order by tblApplicationNew.App_SrNo asc "
        Dim sqlNoTax As String = ""
        Dim sqlNilPani As String = ""
        Dim ward As String = ""

        ' frmReport is configured as a borderless child filling the MDI parent before it is shown.
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None

        ' The chosen village is stored in VarVillage, matching the @VarVillage placeholder in the
        ' query.
        VarVillage = cmbVillage.Text

        ' When checked, rows whose N9_AllTotal is zero or less are left out.
        If cbNotaxHide.Checked = True Then
            sqlNoTax = " and tblNamuna9YrWise.N9_AllTotal >0 "
        Else
            sqlNoTax = " "
        End If

        ' When checked, rows whose N9_CHALUWater is zero or less are left out.
        If cbRemoveNilPani.Checked = True Then
            sqlNilPani = " And N9_CHALUWater>0 "
        Else
            sqlNilPani = ""
        End If

        ' SelectedIndex 4 adds no filter. Any other index, including -1 when nothing is selected,
        ' is compared as text with App_WaterConnectionIndex; for example, index 2 gives ='2'.
        If Not cmbWC.SelectedIndex = 4 Then
            ward = " and tblApplicationNew.App_WaterConnectionIndex='" & cmbWC.SelectedIndex & "' "
        Else
            ward = ""
        End If


        ' A single-property filter applies only to the listed report modes. For any other mode
        ' sql2 stays empty and every matching property is included.
        If RptMode = "Namuna9k2020" Or RptMode = "Namuna9k22020" Or RptMode = "MagniLekh2020" Or RptMode = "Namuna9k1Thete2020" Or RptMode = "Namuna9k2020Parola" Or RptMode = "Namuna9k2020Parola" Or RptMode = "Namuna9k2020ParolaSafai" Or RptMode = "Namuna9k22020VisheshPaniWithSafai" Or RptMode = "Namuna9k22020VisheshPaniWithSafaiWoSafai" Or RptMode = "Namuna9k2020Sut" Or RptMode = "MagniLekh2020Sut" Or RptMode = "Namuna9kColor" Then

            If cbSelAll.Checked = True Then
                sql2 = ""
            Else
                ' lblRowIndex.Text is converted implicitly to a grid row index, and cell 8 of that
                ' row is taken as the N8 id. A non-numeric label or an out-of-range row raises an
                ' exception here.
                Dim varN8Id As Integer = dg1.Rows(lblRowIndex.Text).Cells(8).Value
                sql2 = " And tblNamuna9YrWise.N9_N8ID=" & varN8Id
            End If

        End If


        ' The GROUP BY names every selected column, so each distinct joined row stays a separate
        ' group. Ordering switches to App_Name.
        If cbSortByName.Checked = True Then
            sql1 = " group by tblApplicationNew.App_Name,tblApplicationNew.ID,tblApplicationNew.App_srNo,tblApplicationNew.App_PropertyNo, tblApplicationNew.App_BhogwatdarName,tblNamuna9YrWise.N9_ID,tblNamuna9YrWise.N9_VILLAGENAME,tblNamuna9YrWise.N9_FYR,tblNamuna9YrWise.N9_N8ID,tblNamuna9YrWise.N9_PENDINGGHAR,tblNamuna9YrWise.N9_DANDGHAR,tblNamuna9YrWise.N9_CHALUGHAR,tblNamuna9YrWise.N9_TOTALGHAR,tblNamuna9YrWise.N9_PENDINGDIWA,tblNamuna9YrWise.N9_CHALUDIWA,tblNamuna9YrWise.N9_TOTALDIWA, tblNamuna9YrWise.N9_PENDINGHELTH,tblNamuna9YrWise.N9_CHALUHELTH,tblNamuna9YrWise.N9_TOTALHELTH, tblNamuna9YrWise.N9_PENDINGWater,tblNamuna9YrWise.N9_CHALUWater,tblNamuna9YrWise.N9_TOTALWater,tblNamuna9YrWise.N9_PENDINGWaterVishesh,tblNamuna9YrWise.N9_CHALUWaterVishesh,tblNamuna9YrWise.N9_TOTALWaterVishesh, tblNamuna9YrWise.N9_PENDINGSafai,tblNamuna9YrWise.N9_CHALUSafail,tblNamuna9YrWise.N9_TOTALSafai, tblNamuna9YrWise.N9_PENDINGToilet, tblNamuna9YrWise.N9_CHALUToilet,tblNamuna9YrWise.N9_TOTALToilet, tblNamuna9YrWise.N9_WarantFee,tblNamuna9YrWise.N9_NoticeFee, tblNamuna9YrWise.N9_AllTotal,tblNamuna9YrWise.N9_Sut "
            sqlorder = " order by tblApplicationNew.App_Name asc "
        Else
            sql1 = ""
        End If

        ' The year is embedded with single quotes doubled; the village goes through the
        ' @VarVillage placeholder. The fragments are appended in a fixed order so that all WHERE
        ' conditions come first, then the optional GROUP BY, then ORDER BY.
        sql = "Select tblApplicationNew.ID,tblApplicationNew.App_srNo,tblApplicationNew.App_PropertyNo,tblApplicationNew.App_Name,tblApplicationNew.App_BhogwatdarName,tblNamuna9YrWise.N9_ID,tblNamuna9YrWise.N9_VILLAGENAME,tblNamuna9YrWise.N9_FYR,tblNamuna9YrWise.N9_N8ID,tblNamuna9YrWise.N9_PENDINGGHAR,tblNamuna9YrWise.N9_DANDGHAR,tblNamuna9YrWise.N9_CHALUGHAR,tblNamuna9YrWise.N9_TOTALGHAR, tblNamuna9YrWise.N9_PENDINGDIWA,tblNamuna9YrWise.N9_CHALUDIWA,tblNamuna9YrWise.N9_TOTALDIWA, tblNamuna9YrWise.N9_PENDINGHELTH,tblNamuna9YrWise.N9_CHALUHELTH,tblNamuna9YrWise.N9_TOTALHELTH, tblNamuna9YrWise.N9_PENDINGWater,tblNamuna9YrWise.N9_CHALUWater,tblNamuna9YrWise.N9_TOTALWater, tblNamuna9YrWise.N9_PENDINGWaterVishesh,tblNamuna9YrWise.N9_CHALUWaterVishesh,tblNamuna9YrWise.N9_TOTALWaterVishesh, tblNamuna9YrWise.N9_PENDINGSafai,tblNamuna9YrWise.N9_CHALUSafail,tblNamuna9YrWise.N9_TOTALSafai, tblNamuna9YrWise.N9_PENDINGToilet,tblNamuna9YrWise.N9_CHALUToilet,tblNamuna9YrWise.N9_TOTALToilet, tblNamuna9YrWise.N9_WarantFee,tblNamuna9YrWise.N9_NoticeFee, tblNamuna9YrWise.N9_AllTotal,tblNamuna9YrWise.N9_Sut" _
            & " from tblApplicationNew left join tblNamuna9YrWise on tblApplicationNew.ID=tblNamuna9YrWise.N9_N8ID" _
            & " where tblApplicationNew.App_Village=@VarVillage and tblNamuna9YrWise.N9_FYR='" & cmbSal.Text.Replace("'", "''") & "'" & sqlNilPani & " " & sqlNoTax & " " & sql2 & " " & ward & sql1 & " " & sqlorder

        ' The finished SQL is kept on the form, where other code can read it.
        lblSql.Text = sql

        ReportMode = RptMode
        ' Viewer settings are applied before Show, so the report opens at 75 percent zoom without
        ' print or export buttons.
        frmReport.CrystalReportViewer1.Zoom(75)
        frmReport.CrystalReportViewer1.ShowPrintButton = False
        frmReport.CrystalReportViewer1.ShowExportButton = False
        frmReport.Show()


    End Sub

End Class
