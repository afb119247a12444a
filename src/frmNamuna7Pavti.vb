' Records receipts in tblN7Receipt through an OleDb connection, and lists, edits, soft-deletes and
' prints them. A village choice fills three parallel owner combos, which are the name, serial
' number and ID combos. Choosing an entry in the name or serial combo pulls that owner's property
' number and second name. SavePavti inserts or updates depending on EditMode. A grid click loads a
' stored receipt and switches EditMode to True. NewPavti resets every input, suggests the next
' receipt number and switches EditMode back to False. Each database step calls ConnectToDatabase
' before it uses the shared cnn.
Imports System.Data.OleDb

Public Class FrmNamuna7Pavti
    Dim tmpTxtBox As New TextBox
    ''' <summary>
    ''' False makes SavePavti insert a new row. True makes it update the row whose N7_ID is in
    ''' lblID. Only a grid click sets it to True; NewPavti and a completed save set it back to
    ''' False.
    ''' </summary>
    Dim EditMode As Boolean = False

    Private Sub btnExit_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub SaveGeneralTaxReceipt()
    End Sub


    ''' <summary>
    ''' Clears the owner combos and copies every village entry from frmSplash.cmbGao into
    ''' cmbVillage. It then calls NewPavti, so the form opens blank with a suggested receipt number.
    ''' </summary>
    Private Sub frmNamuna10Receipt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer

        dtDate.Value = Date.Now
        txtName.Items.Clear()
        txtSrNo.Items.Clear()
        txtID.Items.Clear()
        For i = 0 To frmSplash.cmbGao.Items.Count - 1

            cmbVillage.Items.Add(frmSplash.cmbGao.Items(i))
        Next
        NewPavti()
    End Sub

    Private Sub btnPrintPani_Click(sender As Object, e As EventArgs)
        ReportMode = "Namuna7Pavti"

        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frmReport.Show()
    End Sub

    Private Sub btnExitImg_Click(sender As Object, e As EventArgs) Handles btnExitImg.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills txtName, txtSrNo and txtID from the same reader rows, in App_SrNo order. The same
    ''' index therefore points to the same owner in all three lists, which the SelectedIndexChanged
    ''' handlers rely on.
    ''' </summary>
    Private Sub AddMalakDetailsToCMB()
        txtName.Items.Clear()
        txtSrNo.Items.Clear()
        txtID.Items.Clear()

        Dim strSql As String = ""
        Dim tmpVillage As String = cmbVillage.Text
        Dim cmdGharData As OleDbCommand
        Dim GharDataReader As OleDbDataReader = Nothing

        strSql = "Select * from tblApplicationNew where App_Village=@tmpVillage order by App_SrNo Asc"
        ConnectToDatabase()
        cmdGharData = New OleDbCommand(strSql, cnn)

        With cmdGharData.Parameters
            .Add(New OleDbParameter("tmpVillage", tmpVillage))


        End With

        Dim ReccountDataReader As Integer
        GharDataReader = cmdGharData.ExecuteReader()
        Dim tmpStr As String = ""
        ReccountDataReader = 0

        ' ReccountDataReader and tmpStr are only counted or set here; the lists themselves hold
        ' the result.
        While GharDataReader.Read()
            ReccountDataReader = ReccountDataReader + 1


            txtName.Items.Add(GharDataReader("App_Name"))
            txtSrNo.Items.Add(GharDataReader("App_srno"))
            txtID.Items.Add(GharDataReader("ID"))

        End While
        GharDataReader.Close()
    End Sub

    Private Sub cmbVillage_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbVillage.SelectedIndexChanged
        AddMalakDetailsToCMB()
    End Sub


    ''' <summary>
    ''' Moves the other two combos to the same index, which is valid because AddMalakDetailsToCMB
    ''' filled all three lists in step. SearchRecord then reads the ID from txtID.
    ''' </summary>
    Private Sub txtName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtName.SelectedIndexChanged
        txtSrNo.SelectedIndex = txtName.SelectedIndex
        txtID.SelectedIndex = txtName.SelectedIndex
        SearchRecord()
    End Sub

    Private Sub txtSrNo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtSrNo.SelectedIndexChanged
        txtName.SelectedIndex = txtSrNo.SelectedIndex
        txtID.SelectedIndex = txtSrNo.SelectedIndex
        SearchRecord()
    End Sub
    ''' <summary>
    ''' Clears the owner-dependent fields, then reloads the property number, name and second name
    ''' for the selected ID, village and name. If no row matches, the fields stay cleared and the
    ''' amount stays 0.
    ''' </summary>
    Private Sub SearchRecord()
        lblBhogwatdarName.Text = ""
        txtPropNo.Text = ""
        cmbPaymentReason.Text = ""
        cmbPaymentReason.SelectedIndex = -1
        txtAmount.Text = 0


        Dim strSql As String = ""
        Dim cmdApplication As OleDbCommand = Nothing
        Dim DataReader As OleDbDataReader = Nothing
        Dim tmpVillage As String = cmbVillage.Text
        Dim tmpName As String = txtName.Text
        Dim tmpSrNo As String = txtID.Text
        strSql = "Select * from tblApplicationNew where ID=@tmpID and " & "App_Village=@tmpVillage and App_Name=@tmpName"
        ConnectToDatabase()
        cmdApplication = New OleDbCommand(strSql, cnn)
        With cmdApplication.Parameters
            ' OleDb binds parameters by position, not by name. The three values must therefore be
            ' added in the order ID, village, name, as they appear in the SQL. Val turns an empty
            ' ID into 0.
            .Add(New OleDbParameter("@tmpID", Val(tmpSrNo)))
            .Add(New OleDbParameter("@tmpVillage", cmbVillage.Text))
            .Add(New OleDbParameter("@tmpName", txtName.Text))

        End With
        DataReader = cmdApplication.ExecuteReader()
        ' If more than one row matched, the values from the last row read remain in the fields.
        While DataReader.Read()
            txtPropNo.Text = DataReader("App_PropertyNo")
            txtName.Text = DataReader("App_Name")
            lblBhogwatdarName.Text = DataReader("App_BhogwatdarName")
        End While

        strSql = ""
        cmdApplication = Nothing
        DataReader = Nothing

        ' Closes the shared connection and then calls ConnectToDatabase again. Later handlers can
        ' then find cnn in the state that helper leaves it in.
        If cnn.State = ConnectionState.Open Then
            cnn.Close()
        End If
        ConnectToDatabase()
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub btnSaveGharImg_Click(sender As Object, e As EventArgs) Handles btnSaveGharImg.Click
        SavePavti()
    End Sub
    ''' <summary>
    ''' Validates the form in a fixed order and stops at the first missing required value: village,
    ''' a whole-number receipt number, owner name, then a non-zero amount. Optional fields get
    ''' fallback values. The receipt is then written as an insert or as an update of lblID's row.
    ''' </summary>
    Private Sub SavePavti()
        Dim strSql As String = ""
        Dim PavtiDate As Date = Date.Now.Date
        Dim CurrentDate As Date = Date.Now.Date
        Dim PavtiVillage As String = ""
        Dim PavtiNumber As Integer = 0
        Dim PavtiBookNumber As String = ""
        Dim BhogvatdarPropertyID As Integer = 0
        Dim SRNO As Integer = 0
        Dim BhogvatdarPropertyNumber As String = "-"
        Dim AppName As String = ""
        Dim BhogvatdarName As String = ""
        Dim PavtiReason As String = ""
        Dim PavtiAmount As Double = 0
        Dim tmpIsDeleted As Boolean = False
        Dim tmpID As Integer = 0

        PavtiDate = dtDate.Value.Date
        If cmbVillage.Text = "" Then
            MsgBox("कृपया गाव/मोहोल्ला निवडा...", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली")
            cmbVillage.Select()
            Exit Sub
        Else
            PavtiVillage = cmbVillage.Text

        End If
        ' TryParse rejects blanks and non-integers, for example "12a" or "3.5". The receipt number
        ' is selected so the user can retype it.
        If Not Integer.TryParse(txtReceiptNo.Text, PavtiNumber) Then
            MsgBox("कृपया पावती क्रमांक टाका.", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली")
            txtReceiptNo.SelectAll()
            Exit Sub
        End If
        ' A blank book number is stored as "--" and is also shown that way in the box.
        If txtBookNo.Text = "" Then
            txtBookNo.Text = "--"
        End If
        PavtiBookNumber = txtBookNo.Text
        BhogvatdarPropertyNumber = txtPropNo.Text

        If txtName.Text = "" Then
            MsgBox("कृपया मालमता धारकाचे नाव निवडा.", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली")
            txtName.Select()
            Exit Sub
        Else
            AppName = txtName.Text
        End If

        ' A blank serial number means no owner was picked from the list. It is saved as serial 0
        ' with property ID 0. Otherwise the ID comes from txtID, which was kept in step with
        ' txtSrNo.
        If txtSrNo.Text = "" Then
            txtSrNo.Text = "0"
            SRNO = txtSrNo.Text
            BhogvatdarPropertyID = 0
        Else
            SRNO = txtSrNo.Text
            BhogvatdarPropertyID = txtID.Text
        End If

        BhogvatdarName = lblBhogwatdarName.Text

        If cmbPaymentReason.Text = "" Then
            PavtiReason = "-"
        Else
            PavtiReason = cmbPaymentReason.Text
        End If

        ' Non-numeric text is reset to 0 first, so the zero check below also catches it. For
        ' example, "abc" becomes 0, the message appears, and nothing is saved.
        If (txtAmount.Text = "") Or (Not IsNumeric(txtAmount.Text)) Then
            txtAmount.Text = 0
        End If

        If CDbl(txtAmount.Text) = 0 Then
            MsgBox("कृपया पावती रक्कम टाका.", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली")
            txtAmount.SelectAll()
            Exit Sub
        End If

        PavtiAmount = txtAmount.Text
        ConnectToDatabase()

        ' The insert and the update use the same 13 positional placeholders in the same column
        ' order, so one list of parameters serves both.
        If EditMode = False Then
            strSql = "Insert into tblN7Receipt(N7_DATE,N7_NO,N7_BOOKNO,N7_VILLAGE,N7_N8DBID,N7_SRNO,N7_PROPNO,N7_NAME,N7_BHOGVATDAR," & _
                                     "N7_REASON,N7_AMT,N7_ISDELETED,N7_LASTUPDATED" & ")values(?,?,?,?,?,?,?,?,?,?,?,?,?)"


        ElseIf EditMode = True Then
            ' The last placeholder, N7_ID, is filled by the 14th value, which is added only in
            ' edit mode.
            strSql = "Update tblN7Receipt Set N7_DATE=?,N7_NO=?,N7_BOOKNO=?,N7_VILLAGE=?,N7_N8DBID=?,N7_SRNO=?,N7_PROPNO=?,N7_NAME=?,N7_BHOGVATDAR=?," & _
                "N7_REASON=?,N7_AMT=?,N7_ISDELETED=?,N7_LASTUPDATED=? where N7_ID=@tmpID"

        End If

        ' The values must stay in the column order of the SQL because OleDb ignores the parameter
        ' names. N7_LASTUPDATED gets today's date without a time, and PavtiDate takes only the
        ' date part of the picker.
        Using cmd As New OleDbCommand(strSql, cnn)
            With cmd.Parameters
                .AddWithValue("@PavtiDate", PavtiDate)
                .AddWithValue("@PavtiNumber", PavtiNumber)
                .AddWithValue("@PavtiBookNumber", PavtiBookNumber)
                .AddWithValue("@tmpVillageName", PavtiVillage)
                .AddWithValue("@N8DBID", BhogvatdarPropertyID)
                .AddWithValue("@SRNo", SRNO)
                .AddWithValue("@PropertyNumber", BhogvatdarPropertyNumber)
                .AddWithValue("@AppName", AppName)
                .AddWithValue("@BhogvatdarName", BhogvatdarName)
                .AddWithValue("@PavtiReason", PavtiReason)
                .AddWithValue("@PavtiAmount", PavtiAmount)
                .AddWithValue("@tmpIsDeleted", tmpIsDeleted)
                .AddWithValue("@CurrentDate", CurrentDate)
                ' The row key comes from lblID, which the grid click filled with N7_ID.
                If EditMode = True Then
                    .AddWithValue("@tmpID", lblID.Text)
                End If

            End With
            cmd.ExecuteNonQuery()
            MsgBox("पावती साठविण्यात आली आहे, धन्यवाद !", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली..")
            ' Saving is disabled after success. It is enabled again by NewPavti or by loading a
            ' receipt from the grid.
            btnSaveGharImg.Enabled = False

        End Using

        DisconnectDatabase()
        EditMode = False
    End Sub
    ''' <summary>
    ''' Suggests the next receipt number and reloads the list of reasons used before. It then clears
    ''' every input and leaves the form in insert mode with Delete disabled.
    ''' </summary>
    Private Sub NewPavti()
        Dim cmdGrantha As OleDbCommand = Nothing
        Dim GranthaDataReader As OleDbDataReader
        Dim strSql As String = ""
        Dim ReceiptNo As Integer = 0

        txtPropNo.Text = "-"

        ' The count covers every row, including soft-deleted ones. With 25 rows stored, the
        ' suggested number is 26.
        strSql = "Select Count(*) from tblN7Receipt"
        ConnectToDatabase()
        cmdGrantha = New OleDbCommand(strSql, cnn)
        Using cmdGrantha

            ReceiptNo = cmdGrantha.ExecuteScalar()
        End Using
        DisconnectDatabase()

        ' Grouping returns each stored N7_REASON once, so the reason combo offers distinct earlier
        ' reasons while still allowing free text.
        strSql = "SELECT N7_REASON FROM tblN7Receipt GROUP BY N7_REASON HAVING COUNT(*) > 0"
        ConnectToDatabase()

        cmdGrantha = New OleDbCommand(strSql, cnn)
        Using cmdGrantha
            GranthaDataReader = cmdGrantha.ExecuteReader()

            cmbPaymentReason.Items.Clear()
            Do While GranthaDataReader.Read()
                cmbPaymentReason.Items.Add(GranthaDataReader(0))
            Loop
        End Using

        DisconnectDatabase()

        ' ReceiptNo is the row count, so adding 1 gives the suggestion. A user can still overwrite
        ' it before saving.
        txtReceiptNo.Text = ReceiptNo + 1
        dtDate.Value = Date.Now.Date
        cmbVillage.SelectedIndex = -1
        txtName.SelectedIndex = -1
        txtSrNo.SelectedIndex = -1
        txtID.SelectedIndex = -1
        txtName.Text = ""
        txtSrNo.Text = ""
        txtID.Text = ""
        lblBhogwatdarName.Text = ""
        txtPropNo.Text = "-"
        cmbPaymentReason.SelectedIndex = -1
        cmbPaymentReason.Text = ""
        txtAmount.Text = 0
        btnSaveGharImg.Enabled = True
        lblID.Text = 0
        txtBookNo.Text = ""
        lblRowIndex.Text = ""
        btnDeleteImg.Enabled = False
        EditMode = False
    End Sub

    Private Sub btnNewImg_Click(sender As Object, e As EventArgs) Handles btnNewImg.Click
        NewPavti()
    End Sub

    Private Sub Panel4_Paint(sender As Object, e As PaintEventArgs) Handles Panel4.Paint

    End Sub

    Private Sub btnShow_Click(sender As Object, e As EventArgs) Handles btnShow.Click
        ShowRecordsInDG(True)
    End Sub

    ''' <summary>
    ''' Fills dgReceipts with receipts that are not soft-deleted. When SearchByDate is True, only
    ''' receipts dated between the two pickers are shown. When it is False, every such receipt is
    ''' shown.
    ''' </summary>
    Private Sub ShowRecordsInDG(SearchByDate As Boolean)
        Dim strSql As String = ""
        Dim tmpPavtiIsDeleted As Boolean = False

        Dim tmpVillage As String = cmbVillage.Text
        ' Rebuilding each date from year, month and day drops the time of day. BETWEEN then
        ' includes both end days, because saved dates are also date-only. For example, 1 to 5
        ' March includes receipts dated 5 March.
        Dim TmpSDate As Date = New Date(dtFromDate.Value.Date.Year, dtFromDate.Value.Date.Month, dtFromDate.Value.Date.Day)
        Dim TmpEDate As Date = New Date(dtToDate.Value.Date.Year, dtToDate.Value.Date.Month, dtToDate.Value.Date.Day)
        If (cnn.State = ConnectionState.Closed) Then
            ConnectToDatabase()
        End If
        If SearchByDate = True Then
            strSql = "Select N7_ID,N7_DATE,N7_NO,N7_SRNO,N7_NAME from tblN7Receipt where (N7_ISDELETED=@tmpPavtiIsDeleted) and (N7_DATE between @tmpStartDate" _
                & " and @tmpEndDate)"

        ElseIf SearchByDate = False Then
            strSql = "Select N7_ID,N7_DATE,N7_NO,N7_SRNO,N7_NAME from tblN7Receipt where (N7_ISDELETED=@tmpPavtiIsDeleted)"

        Else
            strSql = "Select N7_ID,N7_DATE,N7_NO,N7_SRNO,N7_NAME from tblN7Receipt where (N7_ISDELETED=@tmpPavtiIsDeleted)"

        End If

        Dim da As New OleDb.OleDbDataAdapter(strSql, cnn)
        Dim PavtiDataset As New DataSet
        ' Positional binding fills the deleted flag first and then the start and end dates. The
        ' all-records query has only the first placeholder.
        da.SelectCommand.Parameters.AddWithValue("@tmpPavtiIsDeleted", tmpPavtiIsDeleted)
        ' The dates are bound as Date values.
        da.SelectCommand.Parameters.AddWithValue("@tmpStartDate", TmpSDate.Date)
        da.SelectCommand.Parameters.AddWithValue("@tmpEndDate", TmpEDate.Date)

        da.Fill(PavtiDataset, "tblN7Receipt")
        dgReceipts.DataSource = PavtiDataset.Tables("tblN7Receipt")

        'Change column's properites
        dgReceipts.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        With (dgReceipts)
            ' Column positions follow the SELECT list: 0 is N7_ID, 1 the date, 2 the number, 3
            ' N7_SRNO and 4 the name. ID and serial stay hidden, but they remain readable by the
            ' click handler.
            .Columns(0).Visible = False
            .Columns(3).Visible = False

            .Columns(1).HeaderText = "दिनांक"
            .Columns(1).Width = 85
            .Columns(1).DefaultCellStyle.Font = New Font("Arial", 10)
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(2).HeaderText = "क्रमांक"
            .Columns(2).Width = 47
            .Columns(2).DefaultCellStyle.Font = New Font("Arial", 10)
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(4).HeaderText = "मालक नाव"
            .Columns(4).DefaultCellStyle.Font = New Font(DefFont, 10)

            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False
        End With
        dgReceipts.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        lblTotalRecords.Text = "Total Records Found :" & dgReceipts.Rows.Count
    End Sub

    Private Sub btnShowAll_Click(sender As Object, e As EventArgs) Handles btnShowAll.Click
        ShowRecordsInDG(False)
    End Sub

    ''' <summary>
    ''' Loads the clicked receipt in full by its N7_ID and switches to edit mode. The next save then
    ''' updates this row instead of inserting one. Clicks on header cells, where RowIndex is -1, are
    ''' ignored.
    ''' </summary>
    Private Sub dgReceipts_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgReceipts.CellContentClick
        If e.RowIndex < 0 Then
            Exit Sub
        End If

        Dim strSql As String = ""
        Dim ReceiptDataReader As OleDbDataReader
        Dim tmpID As Integer = 0
        Dim tmpReceiptNo As Integer = 0
        Dim tmpBhogvatdarPropID As Integer = 0

        ' Cell 0 is the hidden N7_ID column, so the lookup works even though the user never sees
        ' the key.
        tmpID = dgReceipts.Rows(e.RowIndex).Cells(0).Value
        tmpReceiptNo = dgReceipts.Rows(e.RowIndex).Cells(2).Value
        tmpBhogvatdarPropID = dgReceipts.Rows(e.RowIndex).Cells(3).Value
        ' The row position is kept so that the delete handler can remove the same row from the
        ' grid.
        lblRowIndex.Text = e.RowIndex
        strSql = "Select N7_ID,N7_DATE,N7_NO,N7_BOOKNO,N7_VILLAGE,N7_N8DBID,N7_SRNO,N7_PROPNO,N7_NAME " &
            ",N7_BHOGVATDAR,N7_REASON,N7_AMT,N7_ISDELETED,N7_LASTUPDATED from tblN7Receipt where N7_ID=?"

        ConnectToDatabase()

        Using cmd As New OleDbCommand(strSql, cnn)
            cmd.Parameters.AddWithValue("@tmpID", tmpID)
            ReceiptDataReader = cmd.ExecuteReader()
            ' If the row is found, both Save and Delete are enabled. If not, both stay disabled,
            ' so lblID is not used for an update or a delete.
            If ReceiptDataReader.Read Then
                txtReceiptNo.Text = ReceiptDataReader("N7_NO")
                dtDate.Value = ReceiptDataReader("N7_DATE")
                cmbVillage.Text = ReceiptDataReader("N7_VILLAGE")
                txtSrNo.Text = ReceiptDataReader("N7_SRNO")
                txtBookNo.Text = ReceiptDataReader("N7_BOOKNO")
                txtID.Text = ReceiptDataReader("N7_N8DBID")
                txtPropNo.Text = ReceiptDataReader("N7_PROPNO")
                txtName.Text = ReceiptDataReader("N7_NAME")
                lblBhogwatdarName.Text = ReceiptDataReader("N7_BHOGVATDAR")
                cmbPaymentReason.Text = ReceiptDataReader("N7_REASON")
                txtAmount.Text = ReceiptDataReader("N7_AMT")
                lblID.Text = ReceiptDataReader("N7_ID")

                btnSaveGharImg.Enabled = True
                btnDeleteImg.Enabled = True
            Else
                btnSaveGharImg.Enabled = False
                btnDeleteImg.Enabled = False
            End If
            ReceiptDataReader.Close()
        End Using
        DisconnectDatabase()

        EditMode = True

    End Sub

    ''' <summary>
    ''' Sends every cell click to the content-click handler, so clicking anywhere in a row loads
    ''' that receipt.
    ''' </summary>
    Private Sub dgReceipts_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgReceipts.CellClick
        dgReceipts_CellContentClick(sender, e)
    End Sub

    ''' <summary>
    ''' After a Yes answer, marks the receipt as deleted instead of removing it. The grid and the
    ''' list filters skip rows with N7_ISDELETED set. The grid row is then removed and the form is
    ''' reset.
    ''' </summary>
    Private Sub btnDeleteImg_Click(sender As Object, e As EventArgs) Handles btnDeleteImg.Click
        Dim myResult As MsgBoxResult
        myResult = MsgBox("आपल्याला पावती डिलीट करायची आहे का ?", MsgBoxStyle.YesNo, "ई-ग्रामसेवक संगणक प्रणाली")
        If myResult = MsgBoxResult.Yes Then
            Dim strSql As String = ""
            strSql = "Update tblN7Receipt set N7_ISDELETED=True where N7_ID=?"
            ConnectToDatabase()

            Using cmd As New OleDbCommand(strSql, cnn)
                cmd.Parameters.AddWithValue("@tmpID", lblID.Text)
                cmd.ExecuteNonQuery()
                ' lblRowIndex holds the position saved by the last grid click, so the removed row
                ' is the one that was loaded.
                dgReceipts.Rows.RemoveAt(lblRowIndex.Text)
                btnDeleteImg.Enabled = False

                ' NewPavti clears lblID and sets EditMode back to False, so the deleted receipt
                ' cannot be saved or deleted again.
                NewPavti()
            End Using
        Else
            Return
        End If
    End Sub

    ''' <summary>
    ''' Opens frmReport as a borderless, docked MDI child. Before that, it sets the shared values
    ''' the report reads: the village, the selection SQL, the report mode and the printed name.
    ''' </summary>
    Private Sub btnPrintGharImg_Click(sender As Object, e As EventArgs) Handles btnPrintGharImg.Click
        frmReport.MdiParent = MDI

        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None

        Dim tmpVillage As String

        tmpVillage = varGram

        tmpVillage = tmpVillage

        VarVillage = cmbVillage.Text

        ' The receipt number goes through Val, so only a number reaches the SQL. Single quotes in
        ' the name are doubled so that the name stays a single text literal.
        lblSql.Text = "SELECT * FROM tblN7Receipt where N7_NO=" & Val(txtReceiptNo.Text) & " and N7_NAME='" & txtName.Text.Replace("'", "''") & "'"

        ReportMode = "N7 PAVTI"
        tmpPrintName = txtName.Text

        frmReport.Show()
    End Sub
End Class
