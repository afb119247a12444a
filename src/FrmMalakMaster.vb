''' <summary>
''' Lets a user pick a village, load its applications from tblApplicationNew into the grid dg and
''' their names into lstNames, assign holder numbers, and write them back. The working order is
''' Show, then Set, then Save. Show fills both controls, Set numbers grid rows by walking lstNames,
''' and Save writes the grid numbers into App_MalakID and adds missing rows to tblMalakMaster. Each
''' database step opens the shared cnn through ConnectToDatabase and closes it through
''' DisconnectDatabase. tblMalakMaster is created on load if it does not exist.
''' </summary>
Public Class FrmMalakMaster

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub FrmMalakMaster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Picking the first village gives Show a filter value without user input, and the table
        ' check runs here so later saves find tblMalakMaster.
        AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram", cmbVillage, "Village_Name", True)
        If cmbVillage.Items.Count > 0 Then
            cmbVillage.SelectedIndex = 0
        End If
        CreateTblMalakMaster()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the village's applications, with the six array slots mapping to grid
    ''' columns 0 to 5 in query order. Grouping includes ID, so each application still yields one
    ''' row.
    ''' </summary>
    Private Sub AddDataToDG()
        dg.Rows.Clear()
        Dim RowValues(5) As String
        Dim QryDG As String
        QryDG = "Select id,App_SrNo,App_Name,App_MalakID,App_WifeName,App_MobileNumber from tblApplicationNew" & _
                " where App_Village=@VillageName group by App_Name,App_SrNo,ID,App_MalakID,App_WifeName,App_MobileNumber"
        Dim cmdDG As OleDb.OleDbCommand = Nothing
        Dim drDG As OleDb.OleDbDataReader = Nothing
        ConnectToDatabase()
        cmdDG = New OleDb.OleDbCommand(QryDG, cnn)
        cmdDG.Parameters.AddWithValue("@VillageName", cmbVillage.Text)
        drDG = cmdDG.ExecuteReader
        Do While drDG.Read
            RowValues(0) = drDG.Item("ID")
            RowValues(1) = drDG.Item("App_SrNo")
            RowValues(2) = drDG.Item("App_Name")
            ' A null holder number becomes "0", which SetID reads as not yet numbered.
            If IsDBNull(drDG.Item("App_MalakID")) Then
                RowValues(3) = "0"
            Else
                RowValues(3) = drDG.Item("App_MalakID")
            End If
            If IsDBNull(drDG.Item("App_WifeName")) Then
                RowValues(4) = "-"
            Else
                RowValues(4) = drDG.Item("App_WifeName")
            End If
            If IsDBNull(drDG.Item("App_MobileNumber")) Then
                RowValues(5) = "0"
            Else
                RowValues(5) = drDG.Item("App_MobileNumber")
            End If
            dg.Rows.Add(RowValues)
        Loop
        drDG.Close()
        DisconnectDatabase()

    End Sub

    Private Sub btnShow_Click(sender As Object, e As EventArgs) Handles btnShow.Click
        AddDataToDG()
        AddDataToList()
    End Sub

    ''' <summary>
    ''' Appends names in ascending id order, and SetID depends on that order because the earliest
    ''' application of a name fixes its number.
    ''' </summary>
    Private Sub AddDataToList()
        Dim RowValues(3) As String
        Dim QryDG As String
        QryDG = "Select * from tblApplicationNew" & _
                " where App_Village=@VillageName order by id asc"
        Dim cmdDG As OleDb.OleDbCommand = Nothing
        Dim drDG As OleDb.OleDbDataReader = Nothing
        ConnectToDatabase()
        cmdDG = New OleDb.OleDbCommand(QryDG, cnn)
        cmdDG.Parameters.AddWithValue("@VillageName", cmbVillage.Text)
        drDG = cmdDG.ExecuteReader
        Do While drDG.Read
            lstNames.Items.Add(drDG.Item("App_Name"))
        Loop
        drDG.Close()
        DisconnectDatabase()
    End Sub

    Private Sub btnSetID_Click(sender As Object, e As EventArgs) Handles btnSetID.Click
        MsgBox("कृपया लक्ष द्या, क्रमांक सेट करताना आपल्या रेकोर्ड च्या संख्ये नुसार तसेच संगणकाच्या स्पीड नुसार वेळ लागू शकतो. त्यामुळे काही वेळ वाट बघावी!", MsgBoxStyle.Information)
        If lstNames.Items.Count > 0 Then lstNames.SelectedIndex = 0
        SetID()
        MsgBox("धन्यवाद आपल्या मालमत्ता धारकांना क्रमांक सेट करण्यात आलेले आहेत!", MsgBoxStyle.Information)
        ' Holder numbers become integers so the sort below is numeric. As text, "10" would sort
        ' before "2".
        For Each dr As DataGridViewRow In dg.Rows
            If Not dr.IsNewRow Then dr.Cells(3).Value = CInt(dr.Cells(3).Value)
        Next
        dg.Sort(dg.Columns(3), System.ComponentModel.ListSortDirection.Ascending)
        ' After numbering, cells open for editing on entry so the user can correct numbers before
        ' saving.
        dg.EditMode = DataGridViewEditMode.EditOnEnter
        ' Disabled so numbering cannot run a second time over already numbered rows.
        btnSetID.Enabled = False
    End Sub

    ''' <summary>
    ''' Walks lstNames by moving its selection one item per pass and numbers matching grid rows with
    ''' the list position plus one.
    ''' </summary>
    Private Sub SetID()
        If Not lstNames.Items.Count > 0 Then Exit Sub
        Cursor = Cursors.WaitCursor
        Dim TmpName As String = ""
        lstNames.SelectedIndex = 0
        For i As Integer = 0 To lstNames.Items.Count - 1

            ' Reads the selected text, which is why the selection is advanced each pass rather
            ' than indexing Items.
            TmpName = lstNames.Text
            For Each dr As DataGridViewRow In dg.Rows
                ' Only rows still at 0 are numbered, so rows with a stored App_MalakID keep it and
                ' a repeated name is not renumbered. With the list [A, B, A], A rows get 1, B rows
                ' get 2, and pass i=2 changes nothing, leaving 3 unused.
                If dr.Cells(2).Value = TmpName And dr.Cells(3).Value = 0 Then
                    dr.Cells(3).Value = i + 1
                End If
            Next
            TmpName = ""
            ' Selecting past the last item throws, and the empty Catch lets the final pass finish
            ' normally.
            Try
                lstNames.SelectedIndex = lstNames.SelectedIndex + 1
            Catch ex As Exception

            End Try
        Next
        Cursor = Cursors.Arrow
    End Sub

    Private Sub btnSaveChanges_Click(sender As Object, e As EventArgs) Handles btnSaveChanges.Click
        ' Application rows get their numbers before the master table is filled, and the button is
        ' then disabled so one load is saved once.
        UpdateIDToTblApplicationNew()
        SaveDataToMalakMasterNEw()
        MsgBox("क्रमांक अपडेट झाले आहेत!", MsgBoxStyle.Information)
        btnSaveChanges.Enabled = False

    End Sub

    Private Sub CreateTblMalakMaster()
        Dim CheckTable As Boolean = True
        CheckTable = checkTBLExist("tblMalakMaster")
        If CheckTable = False Then
            Dim CreateTable As String
            ' "counter" is the Access autonumber type, so id fills itself and is left out of the
            ' insert below.
            CreateTable = "CREATE TABLE tblMalakMaster (" & _
                        "id counter," & _
                        "Malak_ID Number," & _
                        "Malak_Name varchar(250)," & _
                        "Malak_WifeName varchar(250)," & _
                        "Malak_MobileNumber varchar(250)," & _
                        "Malak_UpdateDate DateTime," & _
                        "Malak_VillageName varchar(250))"
            UpdateDBCreateTable(CreateTable)
        End If
    End Sub

    ''' <summary>
    ''' Issues one UPDATE per grid row whose column 3 text is non-empty, opening and closing the
    ''' connection for each row.
    ''' </summary>
    Private Sub UpdateIDToTblApplicationNew()
        Dim qryIDUpdate As String = ""
        Dim MalakNewID As String = ""
        Dim DBApplicationID As String = ""
        For Each dr As DataGridViewRow In dg.Rows
            If dr.Cells(3).Value.ToString <> "" Then
                DBApplicationID = dr.Cells("ColID").Value
                MalakNewID = dr.Cells("colDharakNo").Value
                qryIDUpdate = "Update tblApplicationNew set App_MalakID=@MalakNewID where ID=@DBApplicationID"
                ConnectToDatabase()
                Dim cmdIDUpdate As New OleDb.OleDbCommand(qryIDUpdate, cnn)
                ' OleDb binds parameters by position, not by name, so values must be added in
                ' placeholder order.
                cmdIDUpdate.Parameters.AddWithValue("@MalakNewID", MalakNewID)
                cmdIDUpdate.Parameters.AddWithValue("@DBApplicationID", DBApplicationID)
                cmdIDUpdate.ExecuteNonQuery()
                DisconnectDatabase()
                cmdIDUpdate = Nothing
            End If
        Next

    End Sub

    ''' <summary>
    ''' Adds a master row only for holder numbers not yet stored for this village; the first grid
    ''' row carrying a number supplies its name, wife name and mobile number.
    ''' </summary>
    Private Sub SaveDataToMalakMasterNEw()
        Dim tmpMalakID As Integer = 0
        Dim tmpMalakName As String = ""
        Dim tmpMalakWifeName As String = ""
        Dim tmpMalakMobileNumber As String = ""
        ' Only the date is stored, so the time part is midnight.
        Dim UpdateDate As Date = DateTime.Now.Date
        Dim VillageName As String = cmbVillage.Text
        Dim qryMalMaster As String = ""
        Dim cmdMalMaster As OleDb.OleDbCommand = Nothing
        Dim drMalMaster As OleDb.OleDbDataReader = Nothing
        Dim DataAlreadyExist As Boolean = False
        For Each dr As DataGridViewRow In dg.Rows
            tmpMalakID = dr.Cells("colDharakNo").Value
            tmpMalakName = dr.Cells("ColName").Value
            tmpMalakWifeName = dr.Cells("ColWifeName").Value
            tmpMalakMobileNumber = dr.Cells("ColMobileNumber").Value
            DataAlreadyExist = False

            'Check if data Exist
            ConnectToDatabase()
            ' The lookup is filtered by village, since numbering restarts at 1 for every village.
            qryMalMaster = "Select * from tblMalakMAster where Malak_ID=@tmpMalakID and Malak_VillageName=@VillageName"
            cmdMalMaster = New OleDb.OleDbCommand(qryMalMaster, cnn)
            cmdMalMaster.Parameters.AddWithValue("@tmpMalakID", tmpMalakID)
            cmdMalMaster.Parameters.AddWithValue("@VillageName", VillageName)
            drMalMaster = cmdMalMaster.ExecuteReader
            ' One Read is enough, because any matching row for this number and village counts as
            ' existing.
            If drMalMaster.Read Then
                DataAlreadyExist = True
            Else
                DataAlreadyExist = False
            End If

            drMalMaster.Close()
            drMalMaster = Nothing
            cmdMalMaster = Nothing
            qryMalMaster = ""
            DisconnectDatabase()

            ' A number seen in an earlier grid row was already inserted during this loop, so later
            ' rows with that number are found and skipped.
            If DataAlreadyExist = False Then
                qryMalMaster = "Insert into tblMalakMAster (Malak_ID,Malak_Name,Malak_WifeName,Malak_MobileNumber,Malak_UpdateDate,Malak_VillageName)values(@tmpMalakID,@tmpMalakName,@tmpMalakWifeName,@tmpMalakMobileNumber,@tmpMalakUpdateDate,@tmpVillageName)"
                ConnectToDatabase()
                cmdMalMaster = New OleDb.OleDbCommand(qryMalMaster, cnn)
                With cmdMalMaster.Parameters
                    ' Added in the same order as the column list, since OleDb matches parameters
                    ' by position.
                    .Add(New OleDb.OleDbParameter("@tmpMalakID", tmpMalakID))
                    .Add(New OleDb.OleDbParameter("@tmpMalakName", tmpMalakName))
                    .Add(New OleDb.OleDbParameter("@tmpMalakWifeName", tmpMalakWifeName))
                    .Add(New OleDb.OleDbParameter("@tmpMalakMobileNumber", tmpMalakMobileNumber))
                    .Add(New OleDb.OleDbParameter("@tmpMalakUpdateDate", UpdateDate))
                    .Add(New OleDb.OleDbParameter("@tmpVillageName", VillageName))
                End With
                cmdMalMaster.ExecuteNonQuery()
                DisconnectDatabase()
                cmdMalMaster = Nothing
                qryMalMaster = ""
            End If

        Next
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Runs only the master insert, without writing numbers back to tblApplicationNew.
        SaveDataToMalakMasterNEw()
    End Sub

    Private Sub btnShowImg_Click(sender As Object, e As EventArgs) Handles btnShowImg.Click
        ' The image buttons reuse the plain buttons' handlers. This one also resizes columns after
        ' the grid is filled.
        btnShow_Click(sender, e)
        SetDGColumnSizes()
    End Sub

    Private Sub btnSetImg_Click(sender As Object, e As EventArgs) Handles btnSetImg.Click
        btnSetID_Click(sender, e)
    End Sub

    Private Sub btnSaveImg_Click(sender As Object, e As EventArgs) Handles btnSaveImg.Click
        btnSaveChanges_Click(sender, e)
    End Sub

    Private Sub btnCloseImg_Click(sender As Object, e As EventArgs) Handles btnCloseImg.Click
        btnClose_Click(sender, e)
    End Sub
    Private Sub SetDGColumnSizes()
        ' Widths in pixels for the id, serial number and name columns. The other columns keep
        ' their designer widths.
        dg.Columns(0).Width = 100
        dg.Columns(1).Width = 100
        dg.Columns(2).Width = 230
    End Sub
End Class
