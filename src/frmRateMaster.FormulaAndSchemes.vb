' Form code for a rate master screen: it resets non-numeric rate fields to zero, keeps two formula
' check boxes exclusive, and keeps schemes in tblSchemeMaster. The two scheme combo boxes are
' filled side by side from the same rows, so one index means one scheme in both. Selecting in
' either box moves the other to the same index, and a name change loads that scheme's description
' and discount. A new scheme gets a proposed ID. Saving then inserts or updates depending on
' whether the ID and name pair already exists. Every database method calls ConnectToDatabase on
' the shared connection cnn and closes it when done.
Partial Public Class frmRateMaster
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaces any text that IsNumeric rejects with 0, so each listed field holds a number. It
    ''' then sets FormulaNumber to 0 for the first formula or 1 for the second.
    ''' </summary>
    Private Sub ValidateAllControls()
        If Not IsNumeric(txtElect1.Text) Then txtElect1.Text = 0
        If Not IsNumeric(txtElect2.Text) Then txtElect2.Text = 0
        If Not IsNumeric(txtElect3.Text) Then txtElect3.Text = 0

        If Not IsNumeric(txtHealth1.Text) Then txtHealth1.Text = 0
        If Not IsNumeric(txtHealth2.Text) Then txtHealth2.Text = 0
        If Not IsNumeric(txtHealth3.Text) Then txtHealth3.Text = 0

        If Not IsNumeric(txtSafai1.Text) Then txtSafai1.Text = 0
        If Not IsNumeric(txtSafai2.Text) Then txtSafai2.Text = 0
        If Not IsNumeric(txtSafai3.Text) Then txtSafai3.Text = 0

        If Not IsNumeric(txtLatrin1.Text) Then txtLatrin1.Text = 0
        If Not IsNumeric(txtLatrin2.Text) Then txtLatrin2.Text = 0
        If Not IsNumeric(txtLatrin3.Text) Then txtLatrin3.Text = 0

        If Not IsNumeric(txtNormalWater.Text) Then txtNormalWater.Text = 0
        If Not IsNumeric(txtSpecialWater.Text) Then txtSpecialWater.Text = 0
        If Not IsNumeric(txtVyavsayik.Text) Then txtVyavsayik.Text = 0
        If Not IsNumeric(txtKarasPAtr.Text) Then txtKarasPAtr.Text = 0

        If Not IsNumeric(TxtNormalWater1.Text) Then TxtNormalWater1.Text = 0
        If Not IsNumeric(TxtNormalWater2.Text) Then TxtNormalWater2.Text = 0
        If Not IsNumeric(TxtNormalWater3.Text) Then TxtNormalWater3.Text = 0

        If Not IsNumeric(txtPenoltiCharges.Text) Then txtPenoltiCharges.Text = 0
        If Not IsNumeric(txtNoteceFees.Text) Then txtNoteceFees.Text = 0
        If Not IsNumeric(txtWarantFees.Text) Then txtWarantFees.Text = 0
        If Not IsNumeric(txtStartNumber.Text) Then txtStartNumber.Text = 0

        ' If neither box is checked, the first formula becomes the default. Checking cbFormulaNo1
        ' here also fires its CheckedChanged handler, which clears cbFormulaNo2.
        If cbFormulaNo1.Checked = False And cbFormulaNo2.Checked = False Then
            cbFormulaNo1.Checked = True
            FormulaNumber = 0
        ElseIf cbFormulaNo1.Checked = True Then
            FormulaNumber = 0
        ElseIf cbFormulaNo2.Checked = True Then
            FormulaNumber = 1
        End If
    End Sub
    Private Sub TabPage2_Click(sender As Object, e As EventArgs) Handles TabPage2.Click

    End Sub
    ''' <summary>
    ''' Together these two handlers make the check boxes act like radio buttons. Unchecking a box
    ''' does not check the other, so both can end up clear; ValidateAllControls handles that case.
    ''' </summary>
    Private Sub cbFormulaNo1_CheckedChanged(sender As Object, e As EventArgs) Handles cbFormulaNo1.CheckedChanged
        If cbFormulaNo1.Checked = True Then cbFormulaNo2.Checked = False
    End Sub
    Private Sub cbFormulaNo2_CheckedChanged(sender As Object, e As EventArgs) Handles cbFormulaNo2.CheckedChanged
        If cbFormulaNo2.Checked = True Then cbFormulaNo1.Checked = False

    End Sub
    Private Sub btnNewScheme_Click(sender As Object, e As EventArgs) Handles btnNewScheme.Click
        ' Setting cmbScheme.SelectedIndex to -1 fires its handler, which clears cmbSchemeID's
        ' selection too. DisplaySchemeData then returns early because the name is empty.
        cmbScheme.Text = ""
        cmbScheme.SelectedIndex = -1
        cmbSchemeID.Text = GetSchemeID()
        cmbSchemeID.SelectedIndex = -1
        TxtSchemeDescription.Clear()
        TxtSchemeDiscount.Clear()
    End Sub
    ''' <summary>
    ''' Proposes the next scheme ID as the row count plus one. For example, 4 rows give 5. If the
    ''' query fails, a message is shown and the function returns 0.
    ''' </summary>
    Private Function GetSchemeID() As Integer
        GetSchemeID = Nothing
        Dim Record As String = "SELECT COUNT(*) FROM tblSchemeMaster;" ' Query to count the number of schemes
        ConnectToDatabase()
        Try
            Using cmdSchemeID As New OleDb.OleDbCommand(Record, cnn)
                GetSchemeID = CInt(CInt(cmdSchemeID.ExecuteScalar()).ToString()) + 1
                ' Closes the connection inside the Using so it is not left open after the count.
                If cnn.State = ConnectionState.Open Then cnn.Close()
            End Using
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Function
    Private Sub SaveSchemeDetailsToDB()
        Me.Cursor = Cursors.WaitCursor
        Dim SchemeID As Integer = Nothing
        Dim SchemeName As String = ""
        Dim SchemeDescription As String = ""
        Dim SchemeDiscount As Double = 0.0
        Dim SchemeIsDeleted As Boolean = False
        ' Today's date with the time part removed.
        Dim SchemeLastUpdated As Date = Date.Now.Date


        ' A scheme name is required. Without one, a critical message is shown and the cursor is
        ' restored before leaving.
        If cmbScheme.Text.Trim = "" Then
            MsgBox("कृपया योजनेचे नाव टाका अन्यथा योजना समाविष्ठ करता येणार नाही!", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली....")
            cmbScheme.Select()
            Me.Cursor = Cursors.Arrow
            Exit Sub
        End If
        ' Blank optional fields get the defaults "-" and 0, so they pass the numeric check below.
        If TxtSchemeDescription.Text.Trim = "" Then TxtSchemeDescription.Text = "-"
        If TxtSchemeDiscount.Text.Trim = "" Then TxtSchemeDiscount.Text = 0
        ' The scheme number and the discount are stored as numbers, so text in either is refused.
        If Not IsNumeric(cmbSchemeID.Text) Or Not IsNumeric(TxtSchemeDiscount.Text) Then
            MsgBox("कृपया योजना क्रमांक व सूट अंकात टाका!", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली....")
            Me.Cursor = Cursors.Arrow
            Exit Sub
        End If
        ' These assignments convert text to Integer and Double implicitly. That is only reached
        ' after both values passed IsNumeric.
        SchemeID = cmbSchemeID.Text
        SchemeName = cmbScheme.Text
        SchemeDescription = TxtSchemeDescription.Text
        SchemeDiscount = TxtSchemeDiscount.Text

        Dim schemeIDresult As Boolean = False
        ' A row counts as existing only when both the ID and the name match; such a row is updated,
        ' any other scheme is inserted. The update names @SchemeID and @SchemeName again in its
        ' WHERE: Jet gives a name used again the value of its first place, so the six parameters
        ' below serve both queries.
        schemeIDresult = SchemeIDExists(SchemeID, SchemeName)
        ' The query stays empty only if neither branch runs, which cannot happen for a Boolean.
        Dim query As String = ""
        If schemeIDresult = False Then
            query = "INSERT INTO TblSchemeMaster (SCHEME_ID, SCHEME_NAME, SCHEME_DESCRIPTION, SCHEME_DISCOUNT,SCHEME_ISDELETED,SCHEME_LASTUPDATED) VALUES (@SchemeID, @SchemeName, @SchemeDescription, @SchemeDiscount, @SCHEMEISDELETED, @SCHEMELASTUPDATED);"
        ElseIf schemeIDresult = True Then
            query = "UPDATE TblSchemeMaster SET SCHEME_ID = @SchemeID, SCHEME_NAME = @SchemeName, SCHEME_DESCRIPTION = @SchemeDescription, SCHEME_DISCOUNT = @SchemeDiscount, SCHEME_ISDELETED = @SCHEMEISDELETED, SCHEME_LASTUPDATED = @SCHEMELASTUPDATED WHERE SCHEME_ID = @SchemeID AND SCHEME_NAME = @SchemeName;"
        End If

        ' OleDb binds parameters by position, not by name, so the AddWithValue calls must follow
        ' the placeholder order of the INSERT. The connection was opened by the ConnectToDatabase
        ' call inside SchemeIDExists.
        Using cmd As New OleDb.OleDbCommand(query, cnn)
            cmd.Parameters.AddWithValue("@SchemeID", SchemeID)
            cmd.Parameters.AddWithValue("@SchemeName", SchemeName)
            cmd.Parameters.AddWithValue("@SchemeDescription", SchemeDescription)
            cmd.Parameters.AddWithValue("@SchemeDiscount", SchemeDiscount)
            cmd.Parameters.AddWithValue("@SCHEMEISDELETED", SchemeIsDeleted)
            cmd.Parameters.AddWithValue("@SCHEMELASTUPDATED", SchemeLastUpdated)
            cmd.ExecuteNonQuery()
        End Using
        MessageBox.Show("Record saved successfully.")
        ' Closes the connection left open by SchemeIDExists and used by the save.
        If cnn.State = ConnectionState.Open Then cnn.Close()
        Me.Cursor = Cursors.Arrow
        Exit Sub
    End Sub
    ''' <summary>
    ''' Returns True when at least one row matches both the ID and the name. It leaves cnn open so
    ''' the caller can run its save on it.
    ''' </summary>
    Private Function SchemeIDExists(schemeID As String, SchemeName As String) As Boolean
        ConnectToDatabase()
        Dim checkQuery As String = "SELECT COUNT(*) FROM TblSchemeMaster WHERE SCHEME_ID = @SchemeID and SCHEME_NAME=@SchemeName;"
        Using cmd As New OleDb.OleDbCommand(checkQuery, cnn)
            cmd.Parameters.AddWithValue("@SchemeID", schemeID)
            cmd.Parameters.AddWithValue("@SchemeName", SchemeName)

            Dim count As Integer = CInt(cmd.ExecuteScalar())
            Return count > 0
        End Using
    End Function
    Private Sub btnSaveScheme_Click(sender As Object, e As EventArgs) Handles btnSaveScheme.Click
        SaveSchemeDetailsToDB()
    End Sub
    ''' <summary>
    ''' Fills both combo boxes in the same pass, ordered by ID. Item i in cmbSchemeID and item i in
    ''' cmbScheme therefore come from the same row. Rows are loaded whatever their SCHEME_ISDELETED
    ''' value.
    ''' </summary>
    Private Sub LoadSchemeDetailsInComboBox()
        ConnectToDatabase()
        Dim selectQuery As String = "SELECT SCHEME_ID,SCHEME_NAME FROM tblSchemeMaster order by SCHEME_ID Asc "
        Using command As New OleDb.OleDbCommand(selectQuery, cnn)

            Using reader As OleDb.OleDbDataReader = command.ExecuteReader()
                ' Clearing inside the reader block means a reload replaces the lists instead of
                ' appending duplicates.
                cmbSchemeID.Items.Clear()
                cmbScheme.Items.Clear()

                While reader.Read()
                    cmbSchemeID.Items.Add(reader("SCHEME_ID").ToString())
                    cmbScheme.Items.Add(reader("SCHEME_NAME").ToString())
                End While
            End Using
        End Using

        If cnn.State = ConnectionState.Open Then cnn.Close()
    End Sub
    ''' <summary>
    ''' Needs both an ID and a name. The query also skips rows flagged as deleted, so choosing such
    ''' a scheme leaves the text boxes with their earlier values.
    ''' </summary>
    Private Sub DisplaySchemeData()
        If cmbSchemeID.Text.Trim = "" Then Exit Sub
        If cmbScheme.Text.Trim = "" Then Exit Sub
        Dim query As String = ""
        Dim SchemeDescription As String = ""
        Dim SchemeDiscount As String = ""
        ' Implicit conversion of the combo text to Integer to match the numeric SCHEME_ID column.
        Dim tmpschemeID As Integer = cmbSchemeID.Text
        Dim tmpschemeName As String = cmbScheme.Text
        query = "Select * from tblSchemeMaster where SCHEME_ID=@tmpSchemeID and SCHEME_NAME=@tmpSchemeName and SCHEME_ISDELETED=False;"

        ConnectToDatabase()
        Using cmd As New OleDb.OleDbCommand(query, cnn)
            cmd.Parameters.AddWithValue("@tmpSchemeID", tmpschemeID)
            cmd.Parameters.AddWithValue("@tmpSchemeName", tmpschemeName)
            Dim reader As OleDb.OleDbDataReader = cmd.ExecuteReader()

            ' Only the first matching row is read. If no row matches, the description and discount
            ' boxes are not changed.
            If reader.Read() Then
                SchemeDescription = reader("SCHEME_DESCRIPTION")
                SchemeDiscount = reader("SCHEME_DISCOUNT")
                TxtSchemeDescription.Text = SchemeDescription
                TxtSchemeDiscount.Text = SchemeDiscount
            End If
        End Using

        If cnn.State = ConnectionState.Open Then cnn.Close()
    End Sub
    ''' <summary>
    ''' Moves the ID box to the same index, then loads the details. When the ID box changes first,
    ''' its handler sets this box's index, which runs this handler.
    ''' </summary>
    Private Sub cmbScheme_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbScheme.SelectedIndexChanged
        cmbSchemeID.SelectedIndex = cmbScheme.SelectedIndex
        DisplaySchemeData()
    End Sub
    Private Sub cmbSchemeID_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbSchemeID.SelectedIndexChanged
        ' Setting an index that is already selected raises no further SelectedIndexChanged event,
        ' so the two handlers do not loop.
        cmbScheme.SelectedIndex = cmbSchemeID.SelectedIndex
    End Sub
End Class
