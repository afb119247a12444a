' Writes the edited Namuna 9 grid back to tblNamuna9YrWise and handles the side panel, print and
' search buttons on the same form. Every save variant works the same way: it takes the DataTable
' behind dg1, copies its rows into fixed-size batches, and pushes each batch through an
' OleDbDataAdapter whose UpdateCommand sets eighteen Double columns by row id, all inside one
' transaction on the shared cnn connection. The two newer variants also require the row's N9_FYR
' to equal the year in cmbSal. The remaining handlers forward to other handlers or to
' PrintNamuna9, reset panel inputs, and fill the year combos with the years already prepared for a
' chosen village.
Imports System.Data.OleDb
Imports ClosedXML
Imports ClosedXML.Excel
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Imports System.Drawing.Printing

Partial Public Class frmNamuna9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Has no year filter and binds N9_ID as VarChar. Exceptions from Open, Update or Commit reach
    ''' the caller, and the connection stays open afterwards.
    ''' </summary>
    Private Sub SaveNamuna92023WithAutoTotalColumnOld()
        If cnn.State = ConnectionState.Closed Then
            cnn.Open()
        End If

        Dim command As OleDbCommand = Nothing
        Dim adapter As OleDbDataAdapter = Nothing
        ' Update never runs this SELECT. The adapter is only the carrier for UpdateCommand.
        adapter = New OleDbDataAdapter("SELECT * FROM tblNamuna9YrWise", cnn)

        ' OleDb ignores parameter names and binds them by position, so the eighteen SET
        ' placeholders and the final N9_ID placeholder must match the order of the Parameters.Add
        ' calls below. Reordering either side silently writes values into the wrong columns.
        Dim strSQL As String = "UPDATE tblNamuna9YrWise " & _
                 "SET N9_PENDINGGHAR= ?," & _
                 "N9_DANDGHAR= ?," & _
                 "N9_CHALUGHAR= ?, " & _
                 "N9_PENDINGDIWA=?, " & _
                 "N9_CHALUDIWA=?, " & _
                 "N9_PENDINGHELTH=?, " & _
                 "N9_CHALUHELTH=?, " & _
                 "N9_PENDINGWater=?, " & _
                 " N9_CHALUWater=?, " & _
                 "N9_PENDINGWaterVishesh=?, " & _
                 "N9_CHALUWaterVishesh=?, " & _
                 "N9_PENDINGSafai=?, " & _
                 " N9_CHALUSafail=?, " & _
                 "N9_PENDINGToilet=?, " & _
                 "N9_CHALUToilet=?, " & _
                 "N9_WarantFee=?, " & _
                 "N9_NoticeFee=? ," & _
                 "N9_Sut=? " & _
                 " WHERE N9_ID = ? "

        command = New OleDbCommand(strSQL, cnn)

        With command.Parameters
            ' The fourth argument is the source column. For each row, the adapter copies that
            ' row's current value from the named DataTable column into the parameter.
            .Add("@N9_PENDINGGHAR", OleDbType.Double, 4, "N9_PENDINGGHAR")
            .Add("@N9_DANDGHAR", OleDbType.Double, 4, "N9_DANDGHAR")
            .Add("@N9_CHALUGHAR", OleDbType.Double, 4, "N9_CHALUGHAR")

            .Add("@N9_PENDINGDIWA", OleDbType.Double, 4, "N9_PENDINGDIWA")
            .Add("@N9_CHALUDIWA", OleDbType.Double, 4, "N9_CHALUDIWA")
            .Add("@N9_PENDINGHELTH", OleDbType.Double, 4, "N9_PENDINGHELTH")
            .Add("@N9_CHALUHELTH", OleDbType.Double, 4, "N9_CHALUHELTH")
            .Add("@N9_PENDINGWater", OleDbType.Double, 4, "N9_PENDINGWater")
            .Add("@N9_CHALUWater", OleDbType.Double, 4, "N9_CHALUWater")

            .Add("@N9_PENDINGWaterVishesh", OleDbType.Double, 4, "N9_PENDINGWaterVishesh")
            .Add("@N9_CHALUWaterVishesh", OleDbType.Double, 4, "N9_CHALUWaterVishesh")

            .Add("@N9_PENDINGSafai", OleDbType.Double, 4, "N9_PENDINGSafai")
            .Add("@N9_CHALUSafail", OleDbType.Double, 4, "N9_CHALUSafail")
            .Add("@N9_PENDINGToilet", OleDbType.Double, 4, "N9_PENDINGToilet")
            .Add("@N9_CHALUToilet", OleDbType.Double, 4, "N9_CHALUToilet")
            .Add("@N9_WarantFee", OleDbType.Double, 4, "N9_WarantFee")
            .Add("@N9_NoticeFee", OleDbType.Double, 4, "N9_NoticeFee")
            .Add("@N9_Sut", OleDbType.Double, 4, "N9_Sut")
            .Add("@N9_ID", OleDbType.VarChar, 4, "N9_ID")
        End With

        ' Only rows whose RowState is Modified go through this command. No Insert or Delete
        ' command is set, so the grid table must contain only modified or unchanged rows, or
        ' Update throws.
        adapter.UpdateCommand = command
        ' This cast requires dg1 to be bound directly to a DataTable. A DataView or BindingSource
        ' as DataSource makes DirectCast throw.
        Dim dataTable As DataTable = DirectCast(dg1.DataSource, DataTable)
        ' Set the batch size (number of rows to update in each batch)
        Const batchSize As Integer = 100
        ' Set the total number of rows in the DataTable
        Dim totalRows As Integer = dataTable.Rows.Count
        ' Use a transaction to ensure all updates are successful
        Using transaction As OleDbTransaction = cnn.BeginTransaction()
            ' OleDb refuses to run a command on a connection with a pending transaction unless the
            ' command is enlisted in it.
            adapter.UpdateCommand.Transaction = transaction
            ' Loop through the DataTable and update the database in batches
            For i As Integer = 0 To totalRows - 1 Step batchSize
                ' Create a DataTable for the current batch by cloning the original table
                ' and importing the rows that need to be updated
                Dim batchDataTable As DataTable = dataTable.Clone()
                ' This is the batch's row count, not an end index. With 250 rows and batch size
                ' 100, i takes 0, 100 and 200, and the last pass gives Min(100, 50) = 50,
                ' importing rows 200 through 249. With zero rows the loop never runs and an empty
                ' transaction is committed.
                Dim batchEndIndex As Integer = Math.Min(batchSize, totalRows - i)
                For j As Integer = i To i + batchEndIndex - 1
                    ' ImportRow keeps the row's RowState and original values. That is what makes
                    ' the copy still count as Modified, so Update sends it while unchanged rows
                    ' are skipped. Update then accepts changes only on these copies, not on the
                    ' rows of dataTable.
                    batchDataTable.ImportRow(dataTable.Rows(j))
                Next
                ' Update the current batch in the database
                adapter.Update(batchDataTable)
                ' Clean up the current batch DataTable
                batchDataTable.Clear()
            Next
            ' Commit the transaction
            transaction.Commit()
            ' This runs only after Commit succeeds. If any batch throws, the Using block disposes
            ' the uncommitted transaction, which rolls back every earlier batch too.
            MessageBox.Show("Changes saved successfully.")

        End Using
    End Sub

    ''' <summary>
    ''' Same batched save, but each UPDATE also matches N9_FYR against the year shown in cmbSal, and
    ''' N9_ID is bound as Integer. It shows no message and leaves exceptions and the open connection
    ''' to the caller.
    ''' </summary>
    Private Sub SaveNamuna92023WithAutoTotalColumn()
        If cnn.State = ConnectionState.Closed Then
            cnn.Open()
        End If

        Dim command As OleDbCommand = Nothing
        Dim adapter As OleDbDataAdapter = Nothing
        adapter = New OleDbDataAdapter("SELECT * FROM tblNamuna9YrWise where N9_FYR=?", cnn)
        ' This parameter belongs only to the unused SELECT. The UPDATE gets its own year parameter
        ' below.
        adapter.SelectCommand.Parameters.AddWithValue("@N9_FYR", cmbSal.Text)

        Dim strSQL As String = "UPDATE tblNamuna9YrWise " & _
     "SET N9_PENDINGGHAR= ?," & _
     "N9_DANDGHAR= ?," & _
     "N9_CHALUGHAR= ?, " & _
     "N9_PENDINGDIWA=?, " & _
     "N9_CHALUDIWA=?, " & _
     "N9_PENDINGHELTH=?, " & _
     "N9_CHALUHELTH=?, " & _
     "N9_PENDINGWater=?, " & _
     " N9_CHALUWater=?, " & _
     "N9_PENDINGWaterVishesh=?, " & _
     "N9_CHALUWaterVishesh=?, " & _
     "N9_PENDINGSafai=?, " & _
     " N9_CHALUSafail=?, " & _
     "N9_PENDINGToilet=?, " & _
     "N9_CHALUToilet=?, " & _
     "N9_WarantFee=?, " & _
     "N9_NoticeFee=? ," & _
    "N9_Sut=? " & _
     " WHERE N9_ID = ? AND N9_FYR=?"

        command = New OleDbCommand(strSQL, cnn)

        With command.Parameters
            .Add("@N9_PENDINGGHAR", OleDbType.Double, 4, "N9_PENDINGGHAR")
            .Add("@N9_DANDGHAR", OleDbType.Double, 4, "N9_DANDGHAR")
            .Add("@N9_CHALUGHAR", OleDbType.Double, 4, "N9_CHALUGHAR")

            .Add("@N9_PENDINGDIWA", OleDbType.Double, 4, "N9_PENDINGDIWA")
            .Add("@N9_CHALUDIWA", OleDbType.Double, 4, "N9_CHALUDIWA")
            .Add("@N9_PENDINGHELTH", OleDbType.Double, 4, "N9_PENDINGHELTH")
            .Add("@N9_CHALUHELTH", OleDbType.Double, 4, "N9_CHALUHELTH")
            .Add("@N9_PENDINGWater", OleDbType.Double, 4, "N9_PENDINGWater")
            .Add("@N9_CHALUWater", OleDbType.Double, 4, "N9_CHALUWater")

            .Add("@N9_PENDINGWaterVishesh", OleDbType.Double, 4, "N9_PENDINGWaterVishesh")
            .Add("@N9_CHALUWaterVishesh", OleDbType.Double, 4, "N9_CHALUWaterVishesh")

            .Add("@N9_PENDINGSafai", OleDbType.Double, 4, "N9_PENDINGSafai")
            .Add("@N9_CHALUSafail", OleDbType.Double, 4, "N9_CHALUSafail")
            .Add("@N9_PENDINGToilet", OleDbType.Double, 4, "N9_PENDINGToilet")
            .Add("@N9_CHALUToilet", OleDbType.Double, 4, "N9_CHALUToilet")
            .Add("@N9_WarantFee", OleDbType.Double, 4, "N9_WarantFee")
            .Add("@N9_NoticeFee", OleDbType.Double, 4, "N9_NoticeFee")
            .Add("@N9_Sut", OleDbType.Double, 4, "N9_Sut")
            ' N9_ID must stay second to last and N9_FYR last, matching the two placeholders in the
            ' WHERE clause.
            .Add("@N9_ID", OleDbType.Integer, 4, "N9_ID")

            ' This parameter has no source column, so its value is fixed once. Every row in every
            ' batch is matched against the cmbSal text as it was when the command was built, and a
            ' row whose stored year differs matches nothing.
            .Add("@N9_FYR", OleDbType.VarChar).Value = cmbSal.Text
        End With

        adapter.UpdateCommand = command
        Dim dataTable As DataTable = DirectCast(dg1.DataSource, DataTable)
        ' Set the batch size (number of rows to update in each batch)
        Const batchSize As Integer = 1000
        ' Set the total number of rows in the DataTable
        Dim totalRows As Integer = dataTable.Rows.Count
        ' Use a transaction to ensure all updates are successful
        Using transaction As OleDbTransaction = cnn.BeginTransaction()
            adapter.UpdateCommand.Transaction = transaction
            ' Loop through the DataTable and update the database in batches
            For i As Integer = 0 To totalRows - 1 Step batchSize
                ' Create a DataTable for the current batch by cloning the original table
                ' and importing the rows that need to be updated
                Dim batchDataTable As DataTable = dataTable.Clone()
                ' Same batch sizing as above with 1000 per batch. For example, 2500 rows give
                ' batches of 1000, 1000 and 500.
                Dim batchEndIndex As Integer = Math.Min(batchSize, totalRows - i)
                For j As Integer = i To i + batchEndIndex - 1
                    batchDataTable.ImportRow(dataTable.Rows(j))
                Next
                ' Update the current batch in the database
                adapter.Update(batchDataTable)
                ' Clean up the current batch DataTable
                batchDataTable.Clear()
            Next
            ' Commit the transaction
            transaction.Commit()

        End Using
    End Sub

    ''' <summary>
    ''' Same year-filtered batched save, wrapped so that any failure is shown to the user instead of
    ''' being thrown. The connection is closed afterwards whether the save succeeded or not.
    ''' </summary>
    Private Sub SaveNamuna92023WithAutoTotalColumn2024()
        Try
            ' Open the database connection if it's closed
            If cnn.State = ConnectionState.Closed Then
                cnn.Open()
            End If

            ' Fetch data specifically for the selected year before saving
            Dim adapter As New OleDbDataAdapter("SELECT * FROM tblNamuna9YrWise WHERE N9_FYR = ?", cnn)
            ' As in the other variants, this SELECT is never executed by Update.
            adapter.SelectCommand.Parameters.AddWithValue("@N9_FYR", cmbSal.Text)

            ' Define the update SQL command with parameters for the updated record
            Dim updateSQL As String = "UPDATE tblNamuna9YrWise " _
            & "SET N9_PENDINGGHAR = ?, N9_DANDGHAR = ?, N9_CHALUGHAR = ?, " _
            & "N9_PENDINGDIWA = ?, N9_CHALUDIWA = ?, N9_PENDINGHELTH = ?, " _
            & "N9_CHALUHELTH = ?, N9_PENDINGWater = ?, N9_CHALUWater = ?, " _
            & "N9_PENDINGWaterVishesh = ?, N9_CHALUWaterVishesh = ?, N9_PENDINGSafai = ?, " _
            & "N9_CHALUSafail = ?, N9_PENDINGToilet = ?, N9_CHALUToilet = ?, " _
            & "N9_WarantFee = ?, N9_NoticeFee = ?, N9_Sut = ? " _
            & "WHERE N9_ID = ? AND N9_FYR = ?"

            Dim updateCommand As New OleDbCommand(updateSQL, cnn)
            With updateCommand.Parameters
                .Add("@N9_PENDINGGHAR", OleDbType.Double, 4, "N9_PENDINGGHAR")
                .Add("@N9_DANDGHAR", OleDbType.Double, 4, "N9_DANDGHAR")
                .Add("@N9_CHALUGHAR", OleDbType.Double, 4, "N9_CHALUGHAR")
                .Add("@N9_PENDINGDIWA", OleDbType.Double, 4, "N9_PENDINGDIWA")
                .Add("@N9_CHALUDIWA", OleDbType.Double, 4, "N9_CHALUDIWA")
                .Add("@N9_PENDINGHELTH", OleDbType.Double, 4, "N9_PENDINGHELTH")
                .Add("@N9_CHALUHELTH", OleDbType.Double, 4, "N9_CHALUHELTH")
                .Add("@N9_PENDINGWater", OleDbType.Double, 4, "N9_PENDINGWater")
                .Add("@N9_CHALUWater", OleDbType.Double, 4, "N9_CHALUWater")
                .Add("@N9_PENDINGWaterVishesh", OleDbType.Double, 4, "N9_PENDINGWaterVishesh")
                .Add("@N9_CHALUWaterVishesh", OleDbType.Double, 4, "N9_CHALUWaterVishesh")
                .Add("@N9_PENDINGSafai", OleDbType.Double, 4, "N9_PENDINGSafai")
                .Add("@N9_CHALUSafail", OleDbType.Double, 4, "N9_CHALUSafail")
                .Add("@N9_PENDINGToilet", OleDbType.Double, 4, "N9_PENDINGToilet")
                .Add("@N9_CHALUToilet", OleDbType.Double, 4, "N9_CHALUToilet")
                .Add("@N9_WarantFee", OleDbType.Double, 4, "N9_WarantFee")
                .Add("@N9_NoticeFee", OleDbType.Double, 4, "N9_NoticeFee")
                .Add("@N9_Sut", OleDbType.Double, 4, "N9_Sut")
                ' Positional binding again: the eighteen SET values come first, then N9_ID, then
                ' the fixed year value for the last placeholder.
                .Add("@N9_ID", OleDbType.Integer, 4, "N9_ID")
                .Add("@N9_FYR", OleDbType.VarChar).Value = cmbSal.Text
            End With

            adapter.UpdateCommand = updateCommand
            ' If dg1 is not bound to a DataTable, this throws inside the Try. The error is
            ' reported by the Catch below and nothing is written.
            Dim dataTable As DataTable = DirectCast(dg1.DataSource, DataTable)
            Const batchSize As Integer = 1000
            Dim totalRows As Integer = dataTable.Rows.Count

            ' Begin transaction to ensure data integrity
            Using transaction As OleDbTransaction = cnn.BeginTransaction()
                ' Enlistment is required before any batch runs, as in the other variants.
                adapter.UpdateCommand.Transaction = transaction

                For i As Integer = 0 To totalRows - 1 Step batchSize
                    Dim batchDataTable As DataTable = dataTable.Clone()
                    ' A final partial batch holds the remainder. For example, 1500 rows give 1000
                    ' and then Min(1000, 500) = 500.
                    Dim batchEndIndex As Integer = Math.Min(batchSize, totalRows - i)
                    For j As Integer = i To i + batchEndIndex - 1
                        batchDataTable.ImportRow(dataTable.Rows(j))
                    Next
                    ' A failure here skips Commit, and disposing the transaction rolls back all
                    ' earlier batches before the Catch shows the message.
                    adapter.Update(batchDataTable)
                    batchDataTable.Clear()
                Next

                ' Commit the transaction
                transaction.Commit()
            End Using
        Catch ex As Exception
            ' Only ex.Message is shown, so nothing tells the user which batch or row failed.
            ' Either way, none of the batches were kept.
            MessageBox.Show("Error saving changes: " & ex.Message)
        Finally
            ' Runs after both success and failure. Callers that need cnn afterwards must reopen
            ' it.
            If cnn.State = ConnectionState.Open Then
                cnn.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Toolbar images and buttons below reuse existing handlers with the same sender and arguments,
    ''' so each behaves exactly like its counterpart.
    ''' </summary>
    Private Sub btn9AllPG_Click(sender As System.Object, e As System.EventArgs) Handles btn9AllPG.Click
        Button4_Click(sender, e)
    End Sub

    Private Sub PictureBox4_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox4.Click
        btnPrint9Genp2_Click(sender, e)
    End Sub

    Private Sub btnPrint9Pani_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint9Pani.Click
        ' Printing goes through PrintNamuna9 with a name string chosen by the button.
        PrintNamuna9("Namuna9W2020")
    End Sub

    Private Sub PictureBox6_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox6.Click
        btnPrintPaniP2_Click(sender, e)
    End Sub

    Private Sub btn9K2Img_Click(sender As System.Object, e As System.EventArgs) Handles btn9K2Img.Click
        PrintNamuna9("Namuna9k22020")
    End Sub

    Private Sub btnLekh2Img_Click(sender As System.Object, e As System.EventArgs) Handles btnLekh2Img.Click
        PrintNamuna9("Namuna9k1Thete2020")
    End Sub

    Private Sub btnNamuna10Img_Click(sender As System.Object, e As System.EventArgs) Handles btnNamuna10Img.Click
        btnNamuna10_Click(sender, e)
    End Sub

    Private Sub cbWaterConnection_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbWaterConnection.CheckedChanged
        ' The connection combo is usable only while the checkbox is ticked.
        If cbWaterConnection.Checked = True Then
            cmbWaterConnection.Enabled = True
        Else
            cmbWaterConnection.Enabled = False
        End If
    End Sub

    Private Sub btnHidePanel_Click(sender As System.Object, e As System.EventArgs) Handles btnHidePanel.Click
        ' Toggles between exactly two widths, 285 and 70, and moves the button to match. Any other
        ' width, for example from a designer change, leaves the click doing nothing.
        If pnlSide.Width = 285 Then
            pnlSide.Width = 70
            btnHidePanel.Left = 2
        ElseIf pnlSide.Width = 70 Then
            pnlSide.Width = 285
            btnHidePanel.Left = 216
        End If
    End Sub

    Private Sub btnExitSearchImg_Click_1(sender As System.Object, e As System.EventArgs) Handles btnExitSearchImg.Click
        btnExitSearch_Click(sender, e)
    End Sub

    Private Sub btnOpenPrintSettingImg_Click(sender As System.Object, e As System.EventArgs) Handles btnOpenPrintSettingImg.Click
        ' Index 4 is the fifth item, so cmbWC must hold at least five items or this throws before
        ' the panel appears.
        cmbWC.SelectedIndex = 4

        pnlPrintSetting.Show()
    End Sub

    Private Sub btnSearchImg_Click(sender As System.Object, e As System.EventArgs) Handles btnSearchImg.Click
        ' The False argument is passed straight into the shared load routine.
        LoadNamuna92023_WithSqlCalculationTotalSearch(False)
    End Sub

    Private Sub btnHidePnlNamuna9_Click(sender As System.Object, e As System.EventArgs) Handles btnHidePnlNamuna9.Click
        ' Clearing the index raises cmbN9Gao_SelectedIndexChanged if a village was selected, which
        ' runs AddPreparedNamuna9Sal against the database. The year combos are then cleared again
        ' further down.
        cmbN9Gao.SelectedIndex = -1
        cmbN9Gao.Text = ""
        cmbSalAdd.SelectedIndex = -1
        cmbSalAdd.Text = ""
        ' Clearing this index raises cmbDataSource_SelectedIndexChanged, which sets the tip to
        ' "--". The lblTip assignment after it must stay below so the tip ends up empty.
        cmbDataSource.SelectedIndex = -1
        cmbDataSource.Text = ""
        lblTip.Text = ""
        pb1.Value = 0
        cmbFromSal.SelectedIndex = -1
        cmbFromSal.Text = ""
        cmbToSal.SelectedIndex = -1
        cmbToSal.Text = ""
        cmbDelVillage.SelectedIndex = -1
        cmbDelVillage.Text = ""
        cmbDelSal.SelectedIndex = -1
        cmbDelSal.Text = ""
        cbMagilThakit.Checked = False
        cbMagilChalu.Checked = False
        cbMagilEkun.Checked = False
        pnlNamuna9.Hide()
    End Sub

    Private Sub cmbDataSource_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbDataSource.SelectedIndexChanged
        ' Each data source option gets a Marathi explanation. Index 0 copies an earlier Namuna 9
        ' as it is, index 1 builds a new Namuna 9 from the current tax in Namuna 8, and index 2
        ' adds newly entered Namuna 8 records into an existing Namuna 9. Any other index shows a
        ' generic problem message.
        If cmbDataSource.SelectedIndex = -1 Then
            lblTip.Text = "--"
        ElseIf cmbDataSource.SelectedIndex = 0 Then
            lblTip.Text = "सदर ऑप्शन घेतल्यास आपण बनवलेला जुना नमुना ९ मधून आहे तशी माहिती या नमुना ९ मध्ये घेतली जाईल. व या नमुना ९ मध्ये सेव्ह होईल"
        ElseIf cmbDataSource.SelectedIndex = 1 Then
            lblTip.Text = "सदर ऑप्शन घेतल्यास नमुना ८ मधील चालू कर घेतला जाईल व नवीन नमुना ९ तयार होईल."
        ElseIf cmbDataSource.SelectedIndex = 2 Then
            lblTip.Text = "सदर ऑप्शन घेतल्यास आधी बनविलेल्या नमुना ९ मधे नवीन समाविष्ट केलेल्या नमुना ८ च्या नोंदी समाविष्ट करता येतील."
        Else
            lblTip.Text = "काहीतरी प्रोब्लेम आहे......."
        End If
    End Sub

    ''' <summary>
    ''' Fills the from and to year combos with the years already saved for the village in cmbN9Gao,
    ''' then enables the make-and-save button even when no years were found.
    ''' </summary>
    Private Sub AddPreparedNamuna9Sal()
        Dim sSQL As String = ""
        Dim cmd As OleDbCommand = Nothing
        Dim dr As OleDbDataReader = Nothing
        Dim tmpVillageName As String = cmbN9Gao.Text

        ' The WHERE clause fixes the village, so DISTINCT yields one row per stored year. The
        ' parameter is bound by position, not by its name.
        sSQL = "SELECT DISTINCT N9_FYR,N9_VILLAGENAME from tblNamuna9YrWise where N9_VILLAGENAME=@tmpVillageName"
        ConnectToDatabase()
        cmd = New OleDbCommand(sSQL, cnn)
        With cmd.Parameters
            .Add(New OleDbParameter("@tmpVillageName", tmpVillageName))
        End With
        dr = cmd.ExecuteReader()
        cmbFromSal.Items.Clear()
        cmbToSal.Items.Clear()
        ' cmbDelSal is emptied here but only refilled by AddPreparedNamuna9SalForDelete.
        cmbDelSal.Items.Clear()
        While dr.Read
            cmbFromSal.Items.Add(dr("N9_FYR"))
            cmbToSal.Items.Add(dr("N9_FYR"))
        End While

        If cnn.State = ConnectionState.Open Then
            ' The reader is never closed on its own. Closing the connection ends it.
            cnn.Close()
        End If
        cmd = Nothing
        dr = Nothing
        tmpVillageName = Nothing
        btnMakeAndSaveN9.Enabled = True
    End Sub

    ''' <summary>
    ''' Delete-side counterpart: lists the stored years for the village in cmbDelVillage into
    ''' cmbDelSal only, then enables the delete button.
    ''' </summary>
    Private Sub AddPreparedNamuna9SalForDelete()
        Dim sSQL As String = ""
        Dim cmd As OleDbCommand = Nothing
        Dim dr As OleDbDataReader = Nothing
        Dim tmpVillageName As String = cmbDelVillage.Text
        sSQL = "SELECT DISTINCT N9_FYR,N9_VILLAGENAME from tblNamuna9YrWise where N9_VILLAGENAME=@tmpVillageName"
        ConnectToDatabase()
        cmd = New OleDbCommand(sSQL, cnn)
        With cmd.Parameters
            .Add(New OleDbParameter("@tmpVillageName", tmpVillageName))
        End With
        dr = cmd.ExecuteReader()
        cmbDelSal.Items.Clear()
        While dr.Read
            cmbDelSal.Items.Add(dr("N9_FYR"))
        End While

        If cnn.State = ConnectionState.Open Then
            cnn.Close()
        End If
        cmd = Nothing
        dr = Nothing
        tmpVillageName = Nothing
        btnDeleteNamuna9Img.Enabled = True
    End Sub

    Private Sub cmbN9Gao_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbN9Gao.SelectedIndexChanged
        ' Every change of village, including clearing it to -1, reloads the year lists from the
        ' database.
        AddPreparedNamuna9Sal()
    End Sub

End Class
