' Lets the user narrow a location through linked district, taluka, gram and village lists, then
' search applications by gram, taluka and the two values typed in txtSun1 and txtSun2. The search
' runs the same parameterised query twice: once through a data adapter that fills dg1, and once
' through a reader that sums App_21 into txtTotal. Both runs take the gram and taluka from the
' combo box text, so those should be chosen before searching. Another button opens frmReport in
' index mode inside the MDI parent.
Imports System.Data.OleDb

Public Class frmRepIndex

    Private Sub frmRepIndex_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        AddItemsToComboBox("Select * from tblDistrictMaster", cmbDistrict, "District_Name")

    End Sub
    Private Sub cmbDistrict_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDistrict.SelectedIndexChanged

        ' Clearing first keeps talukas of the previously chosen district from piling up in the
        ' list.
        cmbTaluka.Items.Clear()
        VarDist = cmbDistrict.Text

        AddItemsToComboBox("Select * from tblTalukaMaster where Taluka_District=@VarDist", cmbTaluka, "Taluka_Name")

    End Sub
    Private Sub cmbTaluka_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTaluka.SelectedIndexChanged

        ' Both the taluka and its district are stored because the gram query filters on the pair.
        VarTaluka = cmbTaluka.Text
        VarDist = cmbDistrict.Text

        AddGramToComboBox("Select * from tblGram where (Gram_Taluka=@VarTaluka and Gram_District=@varDist)", cmbGram, "Gram_Name")

    End Sub
    Private Sub cmbGram_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGram.SelectedIndexChanged

        varGram = cmbGram.Text
        VarTaluka = cmbTaluka.Text

        AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram", cmbVillage, "Village_Name", True)

    End Sub
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim SqlString As String = ""

        ' OleDb binds parameters by position, not by name, so the four placeholders here must stay
        ' in the same order as the parameters added in CalcAmtNew and AttachDataGridWithParameter.
        SqlString = "Select App_SrNo,App_Village,App_PropertyNo,App_ConstructionType1,App_Name,App_21 from tblApplicationNew where ((App_Gram=@tmpGram and App_Taluka=@tmpTaluka) and (App_Sun1=@tmpSun1 and App_Sun2=@tmpSun2)) order by id asc"
        lblSqlQuery.Text = SqlString

        AttachDataGridWithParameter(dg1, SqlString, "tblApplication")

        ' The header indexes follow the six fields in the SELECT list, so reordering that list
        ' means relabelling these columns.
        dg1.Columns(0).HeaderText = "v-dz-"
        dg1.Columns(1).HeaderText = "xko@eksgYyk"
        dg1.Columns(2).HeaderText = "ekyeRrk dzeakd"
        dg1.Columns(3).HeaderText = "ekyeRrsps o.kZu"
        dg1.Columns(4).HeaderText = "ekyeRrk /kkjdkps uko"
        dg1.Columns(5).HeaderText = ",dq.k dj #i;s"

        ' The returned Double is shown as text in the total box.
        txtTotal.Text = CalcAmtNew(SqlString, "App_21")

    End Sub


    ''' <summary>
    ''' Reopens the connection and reads every row of the given query, adding fieldName from each
    ''' one. A row whose value cannot be added, such as a null, is skipped by the empty Catch. For
    ''' example, rows holding 100, null and 50 give 150, and no rows give 0.
    ''' </summary>
    Public Function CalcAmtNew(ByVal sqlString As String, ByVal fieldName As String) As Double
        Dim total_amt As Double = 0.0
        ConnectToDatabase()

        Dim sqlCmd As New OleDbCommand

        Dim tmpTaluka As String = cmbTaluka.Text
        Dim tmpGram As String = cmbGram.Text
        Dim sqlRead As OleDbDataReader
        sqlCmd = New OleDbCommand(sqlString, cnn)
        ' The Add order must match the placeholder order in sqlString.
        With sqlCmd.Parameters
            .Add(New OleDbParameter("@tmpGram", tmpGram))
            .Add(New OleDbParameter("@tmpTaluka", tmpTaluka))
            .Add(New OleDbParameter("@tmpSun1", txtSun1.Text))
            .Add(New OleDbParameter("@tmpSun2", txtSun2.Text))
        End With
        sqlRead = sqlCmd.ExecuteReader
        While sqlRead.Read
            Try
                total_amt += sqlRead(fieldName)
            Catch ex As Exception
            End Try
        End While
        sqlRead.Close()
        DisconnectDatabase()
        Return total_amt
    End Function


    ''' <summary>
    ''' The adapter is built from the command's text alone, so the parameters are attached to the
    ''' adapter's own SelectCommand. The rows are loaded into a DataSet under tableName, and the
    ''' grid is bound through a BindingSource over that table.
    ''' </summary>
    Sub AttachDataGridWithParameter(ByVal DataGrid As DataGridView, ByVal SqlString As String, ByVal tableName As String)

        Dim tmpGram As String = cmbGram.Text
        Dim tmpTaluka As String = cmbTaluka.Text
        ConnectToDatabase()

        Dim sqlCmd = New OleDbCommand(SqlString, cnn)
        Dim sqlDA As New OleDbDataAdapter(sqlCmd.CommandText, cnn)

        With sqlDA.SelectCommand.Parameters
            .Add(New OleDbParameter("@tmpGram", tmpGram))
            .Add(New OleDbParameter("@tmpTaluka", tmpTaluka))
            .Add(New OleDbParameter("@tmpSun1", txtSun1.Text))
            .Add(New OleDbParameter("@tmpSun2", txtSun2.Text))
        End With


        Dim custDS As New DataSet("ds")
        sqlDA.Fill(custDS, tableName)

        Dim custBS As New BindingSource
        custBS.DataSource = New BindingSource(custDS, tableName)

        DataGrid.DataSource = custBS.DataSource

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Each of the three construction-type columns is counted with one subtracted, and the result
    ''' is reduced to a 0/1 flag. For example, adjusted counts 0, 0, 0 give 0, while 0, 3, 0 give 1.
    ''' </summary>
    Private Function GetAllFigers(ByVal Criteria As String, ByVal village As String, ByVal Grampanchyat As String, ByVal itemsCount As Integer) As Integer
        Dim reply As Integer = 0
        Dim fgers As Integer = 0
        Dim aplCount As Integer = 0
        Dim bplCount As Integer = 0
        Dim tcount As Integer = 0

        'Take Applications Count
        aplCount = CInt(CalcAmt("Select * from tblApplication where App_ConstructionType1='" & Criteria & "' and App_Village='" & village & "' and app_Gram='" & Grampanchyat & "' from tblApplication", "tblApplication") - 1)
        bplCount = CInt(CalcAmt("Select * from tblApplication where App_ConstructionType2='" & Criteria & "' and App_Village='" & village & "' and app_Gram='" & Grampanchyat & "' from tblApplication", "tblApplication") - 1)
        tcount = CInt(CalcAmt("Select * from tblApplication where App_ConstructionType3='" & Criteria & "' and App_Village='" & village & "' and app_Gram='" & Grampanchyat & "' from tblApplication", "tblApplication") - 1)

        ' This sum is overwritten by the flag set just below.
        fgers = aplCount + bplCount + tcount
        If aplCount = 0 And bplCount = 0 And tcount = 0 Then
            fgers = 0
        Else
            fgers = 1
        End If

        reply = fgers

        Return reply
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Makes the report a borderless child that fills the MDI parent, and sets ReportMode to
        ' "Index" before Show is called.
        My.Forms.frmReport.MdiParent = My.Forms.MDI
        My.Forms.frmReport.ControlBox = False
        My.Forms.frmReport.Dock = DockStyle.Fill
        My.Forms.frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        ReportMode = "Index"
        My.Forms.frmReport.Show()

    End Sub

    Private Sub txtSun1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSun1.Enter

    End Sub

    Private Sub txtSun1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSun1.GotFocus
        txtSun1.SelectAll()
    End Sub

    Private Sub txtSun1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSun1.KeyPress
        ' Pressing Enter (character 13) moves to the second field with its text selected, so the
        ' user can type over it at once.
        If e.KeyChar = Chr(13) Then
            Me.txtSun2.Focus()
            txtSun2.SelectAll()
        End If
    End Sub

    Private Sub txtSun1_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles txtSun1.MaskInputRejected

    End Sub

    ''' <summary>
    ''' Selecting everything on focus lets new input replace the old value instead of adding to it.
    ''' </summary>
    Private Sub txtSun2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSun2.GotFocus
        txtSun2.SelectAll()
    End Sub
End Class
