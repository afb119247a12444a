' Reads imported property records from an Access database and re-enters them one owner at a time
' into the Namuna 8 form. The user picks a village, loads its names into dgDataNames, and can
' click a row to see that owner's construction items in dgMalmattaVarnan. TransferData goes
' through the rows not yet marked as transferred. For each one it loads the items, fills the
' Namuna 8 fields, saves, and collects the row id. After the loop, one UPDATE flags all collected
' ids as transferred. The columns are read by index, so the column order of both queries has to
' stay as it is.
Imports System.Data.OleDb

Public Class FrmDataImportFromExcel
    Private Sub DisplayDataFromDB()
        Dim cnnString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\dbImportData.accdb"

        Dim cnn As New OleDbConnection(cnnString)
        Dim villageName As String = cmbVillage.Text


        ' Keeps only rows of the chosen village that have a property number. Column 4 of the
        ' result is treated as the transferred flag both here and in TransferData.
        Dim sql = "Select * From QueryFinalGroupNames where not PropNo='' and Village_WardNo=@VillageName "

        Dim da As New OleDbDataAdapter(sql, cnn)
        da.SelectCommand.Parameters.AddWithValue("@VillageName", villageName)
        Dim dtDBData As New DataTable
        ' Fill opens a closed connection itself and closes it again afterwards, so the check below
        ' normally finds it already closed.
        da.Fill(dtDBData)

        dgDataNames.DataSource = dtDBData
        If cnn.State = ConnectionState.Open Then
            cnn.Close()
        End If

        cnn = Nothing

        'Total RecordsCount
        lblTotalRecords.Text = dgDataNames.Rows.Count

        'Total Records Transfer 
        Dim count As Integer = 0
        For Each dataGridViewRow As DataGridViewRow In dgDataNames.Rows
            ' Counts rows whose flag cell reads "True". TransferData writes exactly that value
            ' back into the cell, so rows transferred in this session are counted too.
            If dataGridViewRow.Cells(4).Value = "True" Then
                count += 1
            End If
        Next
        lblUpdatedRecords.Text = count

    End Sub

    Private Sub DisplayMalmattaFromDB(MalmattaNo As String, MalakName As String, VillageName As String, RastaName As String)
        Dim cnnString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\dbImportData.accdb"

        Dim cnn As New OleDbConnection(cnnString)
        Dim selectedVillageName As String = cmbVillage.Text


        ' Column positions matter: MakeNamuna8Entry reads items(1) to items(6) by index, and
        ' TotalSqrft arrives as text because of Format.
        Dim sql = "Select PropNo,Malmatta_Prakar,Majla,Year,Lambi,Rundi,Format(TotalSqrft,'0.00') From tblApplicationDataImport  where PropNo=@MalmattaNo And App_Name=@MalakName and Village_WardNo=@VillageName and App_Bhogvatdar=@RastaName order by id asc"
        Dim cmd0 As New OleDbCommand(sql, cnn)

        ' OleDb binds parameters by position, not by name, so the AddWithValue calls must follow
        ' the order of the ? placeholders in the WHERE clause.
        cmd0.Parameters.AddWithValue("@MalmattaNo", MalmattaNo)
        cmd0.Parameters.AddWithValue("@MalakName", MalakName)

        cmd0.Parameters.AddWithValue("@VillageName ", VillageName)

        cmd0.Parameters.AddWithValue("@RastaName ", RastaName)


        Dim da As New OleDbDataAdapter
        da.SelectCommand = cmd0
        Dim dtDBData As New DataTable
        da.Fill(dtDBData)

        dgMalmattaVarnan.DataSource = dtDBData
        If cnn.State = ConnectionState.Open Then
            cnn.Close()
        End If

        cnn = Nothing

        'Total RecordsCount
        lblTotalMalmatta.Text = dgMalmattaVarnan.Rows.Count
        dgMalmattaVarnan.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells

    End Sub


    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnOpenDB_Click(sender As Object, e As EventArgs) Handles btnOpenDB.Click
        Me.Cursor = Cursors.WaitCursor
        DisplayDataFromDB()
        ' Pre-fills the batch size with the rows still pending, for example 120 loaded minus 45
        ' flagged gives 75. TransferData stops after this many entries, so the user can lower it
        ' to transfer a smaller batch.
        txtRecordToTrf.Text = CInt(lblTotalRecords.Text) - CInt(lblUpdatedRecords.Text)
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub LoadComboBoxData()
        Dim cnnString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\dbImportData.accdb"

        Dim cnn As New OleDbConnection(cnnString)

        Dim sql = "Select * From QueryVillageNames"
        Dim da As New OleDbDataAdapter(sql, cnn)
        Dim dtVillageNames As New DataTable
        da.Fill(dtVillageNames)

        ' cmbVillage.Text becomes the village filter in DisplayDataFromDB, so the displayed
        ' Village_WardNo must match the query's Village_WardNo values.
        cmbVillage.DataSource = dtVillageNames
        cmbVillage.DisplayMember = "Village_WardNo"

    End Sub


    Private Sub FrmDataImportFromExcel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadComboBoxData()
    End Sub

    Private Sub dgDataNames_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgDataNames.CellContentClick
        ' RowIndex is -1 for a header click. Cells 1, 2, 3 and 5 are the same keys TransferData
        ' passes to DisplayMalmattaFromDB.
        If e.RowIndex >= 0 Then
            Dim row As DataGridViewRow = Me.dgDataNames.Rows(e.RowIndex)
            Dim mlNo As String = row.Cells(1).Value
            Dim mlName As String = row.Cells(2).Value
            Dim vgName As String = row.Cells(3).Value
            Dim rsName As String = row.Cells(5).Value
            DisplayMalmattaFromDB(mlNo, mlName, vgName, rsName)

        End If
    End Sub

    Private Sub btnTransferData_Click(sender As Object, e As EventArgs) Handles btnTransferData.Click
        TransferData()

        ' Shown once TransferData returns, whether it transferred any rows or none.
        MsgBox("Data Transfered Successfully!")
    End Sub

    Private Sub TransferData()

        Dim tmpPropNo As String = ""
        Dim tmpAppName As String = ""
        Dim tmpAppBhogvatdar As String = ""
        Dim RowID As Integer = 0
        Dim tmpVarnanName As String = ""
        Dim Shera As String = ""

        Dim NewIDs As New List(Of Integer)

        Dim transfercount As Integer = 0

        For Each dataGridViewRow As DataGridViewRow In dgDataNames.Rows

            Dim EntryTransfered As Boolean = False
            ' Rows already flagged are skipped, so running the transfer again does not re-enter
            ' owners flagged earlier.
            EntryTransfered = CType(dataGridViewRow.Cells(4).Value, Boolean)


            If EntryTransfered Then
                ' Already transferred
            Else

                ' DBNull cells become empty strings before they are used as query parameters and
                ' form text.
                If Not IsDBNull(dataGridViewRow.Cells(1).Value) Then
                    tmpPropNo = dataGridViewRow.Cells(1).Value
                Else
                    tmpPropNo = ""
                End If

                If Not IsDBNull(dataGridViewRow.Cells(2).Value) Then
                    tmpAppName = dataGridViewRow.Cells(2).Value
                Else
                    tmpAppName = ""
                End If

                If Not IsDBNull(dataGridViewRow.Cells(3).Value) Then
                    tmpVillage = dataGridViewRow.Cells(3).Value
                Else
                    tmpVillage = ""
                End If


                If Not IsDBNull(dataGridViewRow.Cells(5).Value) Then
                    tmpAppBhogvatdar = dataGridViewRow.Cells(5).Value
                Else
                    tmpAppBhogvatdar = ""
                End If


                If Not IsDBNull(dataGridViewRow.Cells(6).Value) Then
                    Shera = dataGridViewRow.Cells(6).Value
                Else
                    Shera = ""
                End If


                ' This id is the key the final UPDATE uses in its NewID IN list.
                RowID = dataGridViewRow.Cells(0).Value ' Cells(0) contains the NewID


                'Call Malmatta Function ..gathered in mlvarnan datagrdview
                DisplayMalmattaFromDB(tmpPropNo, tmpAppName, tmpVillage, tmpAppBhogvatdar)

                ' Call Function to Make Namuna 8 Entry
                MakeNamuna8Entry(tmpPropNo, tmpAppName, tmpVillage, transfercount, tmpAppBhogvatdar, Shera, dgMalmattaVarnan.DataSource)
                ' Order matters: the item query fills dgMalmattaVarnan, its DataTable is passed as
                ' items, the form is filled, and only then saved. Each owner is saved before the
                ' next row starts.
                FrmApplicationFormNew.SaveButtonFunction2023()

                ' Data to be added in th list ;items in the list

                NewIDs.Add(RowID)

                ' Set EntryTransfer in DataGridView to True
                dataGridViewRow.Cells(4).Value = "True"

                ' The count is compared after the increment, so a limit of N exits after the N-th
                ' entry.
                transfercount += 1


                ' Stop TransferData
                If (transfercount = txtRecordToTrf.Text) Then

                    Exit For
                End If


            End If
        Next


        Dim cmd As OleDbCommand = Nothing
        Dim sql As String = ""
        Dim connectionString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\dbImportData.accdb"
        Dim connection As New OleDbConnection(connectionString)

        If cnn.State = ConnectionState.Open Then cnn.Close()
        connection.Open()
        Try

        ' The database flag is written once, after the loop, for every saved row. The grid cells
        ' were already set to "True" row by row, so the counts on screen agree without reloading.
        If NewIDs.Count > 0 Then
            sql = "Update tblApplicationDataImport set EntryTransfered=True where NewID in (" & _
            GetInClause(NewIDs) & ")"
            cmd = New OleDbCommand(sql, connection)
            cmd.ExecuteNonQuery()
        End If

        Finally
            If connection.State = ConnectionState.Open Then connection.Close()
        End Try

        '------------------------------------------------
        connection = Nothing
        cmd = Nothing
        '------------------------------------------------

    End Sub


    ''' <summary>
    ''' Types one owner into Namuna 8 as a user does: New, the owner's fields and one construction
    ''' row per item; the caller saves. Items has the columns of DisplayMalmattaFromDB's query
    ''' (PropNo, kind, Majla, Year, Lambi, Rundi, TotalSqrft). frmImportOldData makes its entries
    ''' here too.
    ''' </summary>
    Friend Sub MakeNamuna8Entry(tmpPropertyNo As String, tmpAppName As String, tmpVillage As String, entrynumber As Integer, tmpRastaName As String, Shera As String, items As DataTable)

        Dim tmpVarnaName = ""
        Dim tmpMajla As Integer = 0
        Dim tmpYear = ""
        Dim tmpLambi As Double = 0
        Dim tmpRundi As Double = 0
        Dim tmpArea As Double = 0
        Dim tmpVarnaName_indexnum As Integer = 0

        ' Namuna 8 is open (and loaded) while the entries are typed into it.
        If Not FrmApplicationFormNew.Visible Then
            ' Namuna 8 is opened as an MDI child only when it is not already visible, so repeated
            ' entries reuse the same open form.
            FrmApplicationFormNew.MdiParent = MDI
            FrmApplicationFormNew.Show()
        End If

        ' New proposes the next serial of the village Namuna 8 shows, so the village is set first.
        FrmApplicationFormNew.cmbVillage.Text = tmpVillage
        FrmApplicationFormNew.Button1.PerformClick() 'Function in frmNamuna8

        FrmApplicationFormNew.txtPropNo.Text = tmpPropertyNo
        FrmApplicationFormNew.txtNAme.Text = tmpAppName
        FrmApplicationFormNew.txtTotalArea.Text = 0
        ' Every entry gets the same fixed water-connection choice, the fourth item in the list.
        FrmApplicationFormNew.cmbWaterConnection.SelectedIndex = 3
        FrmApplicationFormNew.txtBhogwatdar.Text = tmpRastaName
        FrmApplicationFormNew.txtShera.Text = Shera

        ' Each item becomes one construction row: the fields are filled, then added and totalled,
        ' before the next item overwrites them.
        For Each item As DataRow In items.Rows
            tmpVarnaName = item(1)
            tmpMajla = item(2)
            tmpYear = item(3)

            If Not IsDBNull(item(4)) Then
                tmpLambi = item(4)
            Else
                'If it's NULL, store a default value of 0.0
                tmpLambi = 0.0
            End If

            If Not IsDBNull(item(5)) Then
                tmpRundi = item(5)
            Else
                'If it's NULL, store a default value of 0.0
                tmpRundi = 0.0
            End If

            ' Area from the measured sides, rounded to two places. For example, Lambi 12.5 and
            ' Rundi 10 give 125.00. A null side counts as 0, which makes the product 0.
            Dim varnanarea As Double = FormatNumber(tmpRundi * tmpLambi, 2)


            FrmApplicationFormNew.cmbConstructionType.Text = Trim(tmpVarnaName) ' Namunaa8
            ' Namuna 8 takes the kind's category when a user picks the kind from its list; set in code,
            ' the kind gets it here.
            FrmApplicationFormNew.txtConstructionTypeCatagery.Text = CheckFieldData("tblConstructionRate", "Rate_Type", " where Rate_PropertyDescription='" & Replace(Trim(tmpVarnaName), "'", "''") & "'")

            ' With no usable sides, the sides become 1 × TotalSqrft so that their product still
            ' equals the recorded area. For example, TotalSqrft "350.50" gives sides 1 and 350.5.
            If varnanarea <= 0 Then
                ' Item(6) is the Format(TotalSqrft,'0.00') column of the item query.
                tmpArea = FormatNumber(item(6), 2) ' JaminVaparAnusar
                FrmApplicationFormNew.txtConstructionTypeSide1.Text = 1 ' Namunaa8
                FrmApplicationFormNew.txtConstructionTypeSide2.Text = tmpArea ' Namunaa8


            Else
                tmpArea = varnanarea
                FrmApplicationFormNew.txtConstructionTypeSide1.Text = tmpLambi ' Namunaa8
                FrmApplicationFormNew.txtConstructionTypeSide2.Text = tmpRundi ' Namunaa8


            End If

            ' These area fields get the raw sides in both branches, so they show 0 when a side was
            ' null.
            FrmApplicationFormNew.txtConstructionArea1.Text = tmpLambi ' JaminVaparAnusar
            FrmApplicationFormNew.txtConstArea_1.Text = tmpLambi ' JaminVaparAnusar
            FrmApplicationFormNew.txtConstructionArea2.Text = tmpRundi ' JaminVaparAnusar
            FrmApplicationFormNew.txtConstructionArea_2.Text = tmpRundi ' JaminVaparAnusar

            FrmApplicationFormNew.txtConYear.Text = tmpYear

            ' The Majla value is used directly as the list position in cmbMajla.
            FrmApplicationFormNew.cmbMajla.SelectedIndex = tmpMajla

            FrmApplicationFormNew.BtnAdditems2023() 'Function in frmNamuna8
            ' Totals are recalculated after every added item, so the running total is up to date
            ' before the caller saves.
            FrmApplicationFormNew.btnCalcTotal2023()
        Next

        ' Logs the zero-based transfer number followed by the owner's name, then scrolls to the
        ' end.
        rtfLog.AppendText(entrynumber & vbCrLf & tmpAppName)
        rtfLog.SelectionStart = rtfLog.Text.Length
        rtfLog.ScrollToCaret()

    End Sub

    ''' <summary>
    ''' Joins ids with ", ", for example {7, 12, 30} gives "7, 12, 30". An empty list gives "",
    ''' which is why the caller checks Count first.
    ''' </summary>
    Private Function GetInClause(items As List(Of Integer)) As String
        Dim inClause As String = ""
        For i As Integer = 0 To items.Count - 1
            inClause += items(i) & ""
            If i < items.Count - 1 Then inClause += ", "
        Next
        Return inClause
    End Function

    Private Sub cmbVillage_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbVillage.SelectedIndexChanged

    End Sub
End Class
