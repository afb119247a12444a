' Code for the property application form's owner record, toolbar buttons, area total, document
' images and keyboard entry. CheckMalakNAmeAndAdd finds an owner in tblMalakMaster by name and
' village, then updates that row or inserts a new one. Most image toolbar buttons pass straight to
' the existing click handlers. Three identical routines fill txtTotalArea from three parallel list
' boxes. The document grid attaches and previews image files, and two functions save resized
' copies of pictures under the Images folder. Each text box and combo highlights itself while
' focused, and pressing Enter moves focus along a fixed chain of fields.
Imports ClosedXML.Excel
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Partial Public Class FrmApplicationFormNew
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Saves the owner typed on the form. If a row with the same name and village already exists,
    ''' only its wife name and mobile number are changed. Otherwise a new row is inserted and the
    ''' owner is added to the form's dropdowns. OleDb binds parameters by position, so each Add
    ''' order must match the placeholder order in its SQL.
    ''' </summary>
    Private Sub CheckMalakNAmeAndAdd()
        Dim sSql As String = ""
        Dim cmd As OleDbCommand = Nothing
        Dim dr As OleDbDataReader = Nothing
        Dim vVilla As String = cmbVillage.Text
        Dim varmalakname As String = txtNAme.Text
        Dim recadded As Boolean = False
        Dim vFoundID As Object = Nothing
        ' Name plus village is the lookup key, so the same name in another village counts as a
        ' different owner.
        sSql = "Select * from tblMalakMaster where Malak_Name=@tmpNAme and Malak_VillageName=@tmpVillageName"
        ConnectToDatabase()
        cmd = New OleDbCommand(sSql, cnn)
        With cmd.Parameters
            .Add(New OleDbParameter("@tmpName", (varmalakname)))
            .Add(New OleDbParameter("@tmpVillageName", (vVilla)))
        End With
        dr = cmd.ExecuteReader
        ' Only the first matching row is used; any further rows with the same name and village are
        ' ignored.
        If dr.Read Then
            recadded = True
            ' This id is the row's own id column, and it is what the update below targets.
            vFoundID = dr.Item("id")
        End If
        cmd = Nothing : dr = Nothing : sSql = ""
        Call DisconnectDatabase()
        ' A blank ID becomes "0" so that the Integer conversion below succeeds. Non-numeric text
        ' would still raise an exception there.
        If txtMalakID.Text = "" Then
            txtMalakID.Text = 0
        End If
        Dim vMalakid As Integer = txtMalakID.Text
        Dim vmalakname As String = txtNAme.Text
        Dim vwife As String = txtWifeName.Text
        Dim vmobile As String = txtMobileNumber.Text
        ' Only the insert branch stores this date; the update branch leaves Malak_UpdateDate as it
        ' was.
        Dim vUpdatedte As Date = Date.Now.Date
        ' The update below targets the row found by the name lookup, not the row whose id equals
        ' this text.
        If cmbMalakID.Text = "" Then
            cmbMalakID.Text = 0
        End If
        ' The update branch rewrites only the wife name and mobile. Name and village are the
        ' lookup keys and so already match.
        If recadded = True Then
            sSql = "Update tblMalakMaster set Malak_WifeName=@tmpMalakWifeName,Malak_MobileNumber=@tmpMobileNumber where id=@tmpID"
            ConnectToDatabase()
            cmd = New OleDbCommand(sSql, cnn)
            With cmd.Parameters
                .Add(New OleDbParameter("@tmpMalakWifeName", (vwife)))
                .Add(New OleDbParameter("@tmpMobileNumber", (vmobile)))
                .Add(New OleDbParameter("@tmpID", (vFoundID)))
            End With
        ElseIf recadded = False Then
            ' A new row takes Malak_ID from txtMalakID, which is 0 when that box was blank,
            ' together with today's date.
            sSql = "Insert into tblMalakMaster (Malak_ID,Malak_Name,Malak_WifeName,Malak_MobileNumber,Malak_VillageName,Malak_UpdateDate)values(@tmpMalakID,@tmpMalakName," &
                                               "@tmpMalakWifeName,@tmpMobileNumber,@tmpVillageName,@tmpUpdateDate)"
            ConnectToDatabase()
            cmd = New OleDbCommand(sSql, cnn)
            With cmd.Parameters
                .Add(New OleDbParameter("@tmpMalakID", (vMalakid)))
                .Add(New OleDbParameter("@tmpMalakName", (vmalakname)))
                .Add(New OleDbParameter("@tmpMalakWifeName", (vwife)))
                .Add(New OleDbParameter("@tmpMobileNumber", (vmobile)))
                .Add(New OleDbParameter("@tmpVillageName", (vVilla)))
                .Add(New OleDbParameter("@tmpUpdateDate", (vUpdatedte)))
            End With


            If txtMalakID.Text = "" Then
                txtMalakID.Text = 0
            End If

        End If
        ' Both branches above create cmd on a freshly connected cnn, so exactly one of the update
        ' or the insert runs here.
        cmd.ExecuteNonQuery()
        ' Only a newly inserted owner is appended to txtNAme and cmbDharakNo, so saving an
        ' existing owner again adds no duplicate items.
        If recadded = False Then
            txtNAme.Items.Add(varmalakname)
            txtNAme.Text = varmalakname
            cmbDharakNo.Items.Add(vMalakid)
            cmbDharakNo.Text = vMalakid

        End If
        ' In both branches cmbMalakID ends up showing the txtMalakID value, not the id of the row
        ' that was found.
        cmbMalakID.Text = vMalakid
        cmbMalakID.Text = vMalakid

        Call DisconnectDatabase()
        dr = Nothing : cmd = Nothing : sSql = ""
        recadded = False
    End Sub

    ''' <summary>
    ''' Opens the transfer form, but only after a record has been chosen in cmbsr; otherwise it
    ''' shows a warning and returns.
    ''' </summary>
    Private Sub btnFerfar_Click(sender As Object, e As EventArgs) Handles btnFerfar.Click
        If cmbsr.Text = "" Then

            MsgBox("कृपया फेरफार करण्यासाठी मालमत्ता धारक निवडा, अन्यथा समोर जाता येणार नाही!")
            Exit Sub
        End If


        ' frmFerfar is shown as a fixed-size, always-on-top child of MDI. Top is set after Show,
        ' placing it 50 pixels from the top of the parent area.
        frmFerfar.MdiParent = MDI

        frmFerfar.FormBorderStyle = FormBorderStyle.Fixed3D
        frmFerfar.MinimizeBox = False
        frmFerfar.MaximizeBox = False
        frmFerfar.TopMost = True

        frmFerfar.Show()
        frmFerfar.Top = 50

    End Sub

    ''' <summary>
    ''' Each image-button handler below, except the print button, forwards to an existing handler
    ''' with the same sender and arguments. Behaviour changes therefore belong in the target
    ''' handler.
    ''' </summary>
    Private Sub btnSaveImg_Click(sender As Object, e As EventArgs) Handles btnSaveImg.Click
        Call btnSave_Click(sender, e)
    End Sub

    Private Sub btnNewImg_Click(sender As Object, e As EventArgs) Handles btnNewImg.Click
        Call Button1_Click(sender, e)
    End Sub

    Private Sub btnUpdateImg_Click(sender As Object, e As EventArgs) Handles btnUpdateImg.Click


        Call BTNUPDATE_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Prepares the 2023 summary report without opening a query itself. The SQL text goes in
    ''' lblSql, the village in the shared VarVillage, the report choice in ReportMode and the holder
    ''' name in tmpPrintName. frmReport is then shown borderless and filling the MDI parent.
    ''' </summary>
    Private Sub btnPrintImg_Click(sender As Object, e As EventArgs) Handles btnPrintImg.Click
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None

        Dim GPNAme As String = cmbGram.Text.ToString


        GPNAme = GPNAme
        VarVillage = cmbVillage.Text
        ' Val reads the leading number of the serial text, so "12a" becomes 12. Doubling quotes
        ' turns the property number A'1 into 'A''1'. The village is left as the @VarVillage
        ' placeholder and travels in VarVillage.
        lblSql.Text = "Select * from tblApplicationNEw where App_SrNo=" & Val(txtSrNo.Text).ToString(Globalization.CultureInfo.InvariantCulture) & " and App_PropertyNo='" & Replace(txtPropNo.Text, "'", "''") & "' and App_Village=@VarVillage"

        ReportMode = "Summery New 2023"

        tmpPrintName = txtNAme.Text
        frmReport.Show()
    End Sub

    Private Sub btnPrintP1Img_Click(sender As Object, e As EventArgs) Handles btnPrintP1Img.Click
        Call Button10_Click(sender, e)
    End Sub

    Private Sub btnPrintP2Img_Click(sender As Object, e As EventArgs) Handles btnPrintP2Img.Click
        Call Button11_Click(sender, e)
    End Sub

    Private Sub btnPrintRangeImg_Click(sender As Object, e As EventArgs) Handles btnPrintRangeImg.Click
        Call btnPrintRange_Click(sender, e)
    End Sub

    Private Sub btnTransferImg_Click(sender As Object, e As EventArgs) Handles btnTransferImg.Click
        Call btnFerfar_Click(sender, e)
    End Sub

    Private Sub btnPrintFormImg_Click(sender As Object, e As EventArgs) Handles btnPrintFormImg.Click
        Call Button12_Click(sender, e)
    End Sub

    Private Sub btnDeleteImg_Click(sender As Object, e As EventArgs) Handles btnDeleteImg.Click
        Call Button4_Click(sender, e)
    End Sub

    Private Sub btnExitImg_Click(sender As Object, e As EventArgs) Handles btnExitImg.Click
        Call BTNEXIT_Click(sender, e)
    End Sub

    Private Sub btnStopUpdateImg_Click(sender As Object, e As EventArgs) Handles btnStopUpdateImg.Click
        Call Button8_Click(sender, e)
    End Sub

    Private Sub btnStartUpdateImg_Click(sender As Object, e As EventArgs) Handles btnStartUpdateImg.Click
        Call Button7_Click(sender, e)
    End Sub
    Private Sub btnSearchImg_Click(sender As Object, e As EventArgs) Handles btnSearchImg.Click
        Call btnSearch_Click_1(sender, e)
    End Sub
    Private Sub btnAddRow1_Click(sender As Object, e As EventArgs)
        Call btnAddRow_Click(sender, e)
    End Sub
    Private Sub btnUpdateImg1_Click(sender As Object, e As EventArgs)
        Call btnUpdateImages_Click(sender, e)
    End Sub
    ''' <summary>
    ''' The total is recalculated straight after the items change, so txtTotalArea follows the list
    ''' without a separate click.
    ''' </summary>
    Private Sub btnAddItemsImg_Click(sender As Object, e As EventArgs) Handles btnAddItemsImg.Click
        Call btnAddItems_Click(sender, e)
        Call btnCalcTotal_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Adds up side1 × side2 for each row whose lstMajlaIndex entry is 0 and skips every other row.
    ''' The three list boxes are parallel, so row i in each describes one item. Example: rows (10,
    ''' 20, 0) and (5, 4, 1) give 200. When isAutoCalcTotalJaga is False, txtTotalArea is left
    ''' unchanged; an empty list writes 0.
    ''' </summary>
    Public Sub btnCalcTotal2023()

        If isAutoCalcTotalJaga = True Then
            Dim vtotal As Double = 0
            Dim vA As Double = 0 : Dim vB As Double = 0
            For i = 0 To lstConstructionTypeSide1.Items.Count - 1
                ' Items are converted implicitly to Double, so a non-numeric entry raises an
                ' exception. If side2 or lstMajlaIndex holds fewer items than side1, the index
                ' goes out of range.
                vA = lstConstructionTypeSide1.Items(i)
                vB = lstConstructionTypeSide2.Items(i)
                If lstMajlaIndex.Items(i) = 0 Then
                    vtotal = vtotal + (vA * vB)
                Else
                    vtotal = vtotal + 0
                End If

            Next
            txtTotalArea.Text = vtotal
        End If

    End Sub
    ''' <summary>
    ''' The item is removed first and the total recalculated after it, so the removed row no longer
    ''' counts.
    ''' </summary>
    Private Sub btnRemoveItemsImg_Click(sender As Object, e As EventArgs) Handles btnRemoveItemsImg.Click
        Call btnRemoveItem_Click(sender, e)
        Call btnCalcTotal_Click(sender, e)
    End Sub


    Private Sub Panel21_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    ''' <summary>
    ''' Same calculation as btnCalcTotal2023, reached here through the add and remove buttons.
    ''' </summary>
    Private Sub btnCalcTotal_Click(sender As Object, e As EventArgs)
        If isAutoCalcTotalJaga = True Then
            Dim vtotal As Double = 0
            Dim vA As Double = 0 : Dim vB As Double = 0
            For i = 0 To lstConstructionTypeSide1.Items.Count - 1
                vA = lstConstructionTypeSide1.Items(i)
                vB = lstConstructionTypeSide2.Items(i)
                If lstMajlaIndex.Items(i) = 0 Then
                    vtotal = vtotal + (vA * vB)
                Else
                    vtotal = vtotal + 0
                End If

            Next
            txtTotalArea.Text = vtotal
        End If
    End Sub
    ''' <summary>
    ''' A third copy of the same total calculation. A change to the rule has to be made in all three
    ''' routines to keep them in step.
    ''' </summary>
    Private Sub AutoCalcTotalJaga2023()
        If isAutoCalcTotalJaga = True Then


            Dim vtotal As Double = 0
            Dim vA As Double = 0 : Dim vB As Double = 0
            For i = 0 To lstConstructionTypeSide1.Items.Count - 1
                vA = lstConstructionTypeSide1.Items(i)
                vB = lstConstructionTypeSide2.Items(i)
                If lstMajlaIndex.Items(i) = 0 Then
                    vtotal = vtotal + (vA * vB)
                Else
                    vtotal = vtotal + 0
                End If

            Next
            txtTotalArea.Text = vtotal

        End If
    End Sub

    ''' <summary>
    ''' Overwrites the selected description tip in place with the text box contents. Without a
    ''' selection it shows a critical message and returns.
    ''' </summary>
    Private Sub btnUpdateTIPImg_Click(sender As Object, e As EventArgs)
        If lstTmpMalmattaVarnanTIP.SelectedIndex = -1 Then
            MsgBox("कृपया टीप टाकण्यासाठी मालमत्ता वर्णन निवडा आणि नंतर टीप टाका !", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "ई-ग्रामसेवक संगणक प्रणाली....")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor

        lstTmpMalmattaVarnanTIP.Items(lstTmpMalmattaVarnanTIP.SelectedIndex) = txtMalmattaVarnanTip.Text
        Beep() : Beep()
        Me.Cursor = Cursors.Arrow
    End Sub


    ''' <summary>
    ''' Column 3 picks a file, column 2 holds its path, and column 1 holds a label such as "Doc 2"
    ''' for row 2. Clicking column 1 or 2 previews that path in PictureBox1. Any error, such as a
    ''' missing file or an empty path, is shown in a message box.
    ''' </summary>
    Private Sub dg1_CellContentClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles dg1.CellContentClick
        Try
            Dim fstring As String = ""

            Dim chooser As New OpenFileDialog
            dg1.Columns(2).ReadOnly = True
            ' The old preview is disposed before anything else. A Bitmap loaded from a file keeps
            ' that file open until it is disposed.
            Dim oldImage As Image = PictureBox1.Image
            PictureBox1.Image = Nothing
            If oldImage IsNot Nothing Then oldImage.Dispose()
            If e.ColumnIndex = 3 Then
                fstring = If(chooser.ShowDialog() = DialogResult.OK, chooser.FileName, "")
                ' Cancelling the chooser leaves the row untouched.
                If fstring = "" Then Exit Sub
                dg1.Rows(e.RowIndex).Cells(2).Value = chooser.FileName
                dg1.Rows(e.RowIndex).Cells(1).Value = "Doc " & e.RowIndex
                pnlImg.Visible = False
            End If
            ' After a file is picked in column 3, this test fails and the Else branch hides the
            ' preview, so picking a file never displays it.
            If e.ColumnIndex = 1 Or e.ColumnIndex = 2 Then
                pnlImg.Visible = True
                Dim vPath As String = ""
                vPath = dg1.Rows(e.RowIndex).Cells(2).Value

                PictureBox1.Image = New Bitmap(vPath)

            Else
                PictureBox1.Image = Nothing
                pnlImg.Visible = False
            End If


            chooser.FileName = vbNullString
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub btnAddRow1_Click_1(sender As Object, e As EventArgs) Handles btnAddRow1.Click
        Call btnAddRow_Click(sender, e)
    End Sub

    Private Sub btnUpdateImg1_Click_1(sender As Object, e As EventArgs)
        Call btnUpdateImages_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Returns Images\&lt;serial&gt;.Jpg under the application folder, for example
    ''' ...\Images\15.Jpg for serial 15. The copy is attempted only for a non-empty source. The path
    ''' is returned even when the copy is skipped or fails and is reported.
    ''' </summary>
    Private Function CopyImageToFolder(ByVal SourceImagePath As String) As String
        Dim DestPath As String

        DestPath = My.Application.Info.DirectoryPath & "\Images\" & txtSrNo.Text & ".Jpg"

        If SourceImagePath <> "" Then

            Try
                FileCopy(SourceImagePath, DestPath)
            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try

        End If
        Return DestPath
    End Function


    ''' <summary>
    ''' Builds a file name from the lblGPID text, the serial and the current hour without padding;
    ''' serial 15 at 14:05 gives "&lt;gpid&gt;1514.jpg". pbImage is scaled to 120×120 and saved as
    ''' JPEG under Images. Only the bare file name is returned, and it is returned even when pbImage
    ''' is empty and nothing is written.
    ''' </summary>
    Private Function SaveCompressedImageToFolder() As String

        Dim DestPath As String = frmSplash.lblGPID.Text & txtSrNo.Text & System.DateTime.Now.TimeOfDay.Hours.ToString & ".jpg"

        Dim SourcePath As String = My.Application.Info.DirectoryPath & "\Images\" & DestPath


        If pbImage.Image IsNot Nothing Then
            Dim obitp As New Bitmap(pbImage.Image, New Size(120, 120))
            obitp.Save(SourcePath, ImageFormat.Jpeg)
            obitp.Dispose()
        Else
            SourcePath = ""

        End If
        Return DestPath
    End Function
    ''' <summary>
    ''' Same naming as SaveCompressedImageToFolder with a "Cad" suffix. PbAutoCad is scaled to
    ''' 300×250 before saving, and the name is returned whether or not a file was written.
    ''' </summary>
    Private Function SaveCompressedImageToFolderAutoCad() As String

        Dim DestPath As String = frmSplash.lblGPID.Text & txtSrNo.Text & System.DateTime.Now.TimeOfDay.Hours.ToString & "Cad.jpg"

        Dim SourcePath As String = My.Application.Info.DirectoryPath & "\Images\" & DestPath


        If PbAutoCad.Image IsNot Nothing Then
            Dim obitp As New Bitmap(PbAutoCad.Image, New Size(300, 250))
            obitp.Save(SourcePath, ImageFormat.Jpeg)
            obitp.Dispose()
        Else
            SourcePath = ""

        End If
        Return DestPath
    End Function
    Private Sub Button13_Click(sender As Object, e As EventArgs)

        ' Passes False to SaveQRCodeWithID.
        Call SaveQRCodeWithID(False)
    End Sub
    ''' <summary>
    ''' Every field in this part follows one pattern: Enter paints it light yellow with dark blue
    ''' text, Leave restores white with black text, and the Enter key moves focus on. The first
    ''' chain runs wife name, occupant, mobile, road name, Aadhaar number, CT survey number, then
    ''' construction area 1.
    ''' </summary>
    Private Sub txtWifeName_Enter(sender As Object, e As EventArgs) Handles txtWifeName.Enter
        txtWifeName.BackColor = Color.LightYellow
        txtWifeName.ForeColor = Color.DarkBlue
    End Sub

    Private Sub txtWifeName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtWifeName.KeyPress
        ' Chr(13) is the carriage return produced by the Enter key.
        If e.KeyChar = (Chr(13)) Then
            txtBhogwatdar.Focus()
        End If
    End Sub

    Private Sub txtWifeName_Leave(sender As Object, e As EventArgs) Handles txtWifeName.Leave
        txtWifeName.BackColor = Color.White
        txtWifeName.ForeColor = Color.Black
    End Sub
    Private Sub txtWifeName_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub txtBhogwatdar_Enter(sender As Object, e As EventArgs) Handles txtBhogwatdar.Enter
        txtBhogwatdar.BackColor = Color.LightYellow
        txtBhogwatdar.ForeColor = Color.DarkBlue
    End Sub

    Private Sub txtBhogwatdar_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBhogwatdar.KeyPress
        If e.KeyChar = (Chr(13)) Then
            txtMobileNumber.Focus()
        End If
    End Sub

    Private Sub txtBhogwatdar_Leave(sender As Object, e As EventArgs) Handles txtBhogwatdar.Leave
        txtBhogwatdar.BackColor = Color.White
        txtBhogwatdar.ForeColor = Color.Black
    End Sub

    Private Sub txtBhogwatdar_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub txtMobileNumber_Enter(sender As Object, e As EventArgs) Handles txtMobileNumber.Enter
        txtMobileNumber.BackColor = Color.LightYellow
        txtMobileNumber.ForeColor = Color.DarkBlue
    End Sub

    Private Sub txtMobileNumber_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMobileNumber.KeyPress
        If e.KeyChar = (Chr(13)) Then
            txtRoadName.Focus()
        End If
    End Sub

    Private Sub txtMobileNumber_Leave(sender As Object, e As EventArgs) Handles txtMobileNumber.Leave
        txtMobileNumber.BackColor = Color.White
        txtMobileNumber.ForeColor = Color.Black
    End Sub

    Private Sub txtMobileNumber_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub txtRoadName_Enter(sender As Object, e As EventArgs) Handles txtRoadName.Enter
        txtRoadName.BackColor = Color.LightYellow
        txtRoadName.ForeColor = Color.DarkBlue
    End Sub

    Private Sub txtRoadName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtRoadName.KeyPress
        If e.KeyChar = (Chr(13)) Then
            txtAdharNumber.Focus()
        End If
    End Sub

    Private Sub txtRoadName_Leave(sender As Object, e As EventArgs) Handles txtRoadName.Leave
        txtRoadName.BackColor = Color.White
        txtRoadName.ForeColor = Color.Black
    End Sub

    Private Sub txtRoadName_TextChanged(sender As Object, e As EventArgs)

    End Sub
    Private Sub txtAdharNumber_Enter(sender As Object, e As EventArgs) Handles txtAdharNumber.Enter
        txtAdharNumber.BackColor = Color.LightYellow
        txtAdharNumber.ForeColor = Color.DarkBlue

    End Sub

    Private Sub txtAdharNumber_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAdharNumber.KeyPress
        If e.KeyChar = (Chr(13)) Then
            txtCTsurveyNo.Focus()
        End If
    End Sub

    Private Sub txtAdharNumber_Leave(sender As Object, e As EventArgs) Handles txtAdharNumber.Leave
        txtAdharNumber.BackColor = Color.White
        txtAdharNumber.ForeColor = Color.Black

    End Sub
    Private Sub txtCTsurveyNo_Enter(sender As Object, e As EventArgs) Handles txtCTsurveyNo.Enter
        txtCTsurveyNo.BackColor = Color.LightYellow
        txtCTsurveyNo.ForeColor = Color.DarkBlue

    End Sub

    Private Sub txtCTsurveyNo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCTsurveyNo.KeyPress
        If e.KeyChar = (Chr(13)) Then
            txtConstructionArea1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' A second chain runs total area, boundaries 1 to 4, then the vacant-land combo. Its key
    ''' handlers are declared out of order: 1, 3, 2, 4.
    ''' </summary>
    Private Sub txtTotalArea_Enter(sender As Object, e As EventArgs) Handles txtTotalArea.Enter
        txtTotalArea.BackColor = Color.LightYellow
        txtTotalArea.ForeColor = Color.DarkBlue

    End Sub

    Private Sub txtTotalArea_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTotalArea.KeyPress
        If e.KeyChar = (Chr(13)) Then
            txtChatrusima1.Focus()
        End If
    End Sub

    Private Sub txtTotalArea_Leave(sender As Object, e As EventArgs) Handles txtTotalArea.Leave
        txtTotalArea.BackColor = Color.White
        txtTotalArea.ForeColor = Color.Black
    End Sub

    Private Sub txtTotalArea_TextChanged(sender As Object, e As EventArgs) Handles txtTotalArea.TextChanged

    End Sub

    Private Sub txtChatrusima1_Enter(sender As Object, e As EventArgs) Handles txtChatrusima1.Enter
        txtChatrusima1.BackColor = Color.LightYellow
        txtChatrusima1.ForeColor = Color.DarkBlue

    End Sub

    Private Sub txtChatrusima1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtChatrusima1.KeyPress
        If e.KeyChar = (Chr(13)) Then
            txtChatrusima2.Focus()
        End If
    End Sub
    Private Sub txtChatrusima3_Enter(sender As Object, e As EventArgs) Handles txtChatrusima3.Enter
        txtChatrusima3.BackColor = Color.LightYellow
        txtChatrusima3.ForeColor = Color.DarkBlue

    End Sub

    Private Sub txtChatrusima3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtChatrusima3.KeyPress
        If e.KeyChar = (Chr(13)) Then
            txtChatrusima4.Focus()
        End If
    End Sub

    Private Sub txtChatrusima2_Enter(sender As Object, e As EventArgs) Handles txtChatrusima2.Enter
        txtChatrusima2.BackColor = Color.LightYellow
        txtChatrusima2.ForeColor = Color.DarkBlue

    End Sub

    Private Sub txtChatrusima2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtChatrusima2.KeyPress
        If e.KeyChar = (Chr(13)) Then
            txtChatrusima3.Focus()
        End If
    End Sub
    Private Sub txtChatrusima4_Enter(sender As Object, e As EventArgs) Handles txtChatrusima4.Enter
        txtChatrusima4.BackColor = Color.LightYellow
        txtChatrusima4.ForeColor = Color.DarkBlue

    End Sub

    Private Sub txtChatrusima4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtChatrusima4.KeyPress
        If e.KeyChar = (Chr(13)) Then
            cmbMalmattaKhaliJaga.Focus()
        End If
    End Sub


    ''' <summary>
    ''' Within construction entry, Enter moves from side 1 to side 2.
    ''' </summary>
    Private Sub txtConstructionTypeSide1_Enter(sender As Object, e As EventArgs) Handles txtConstructionTypeSide1.Enter
        txtConstructionTypeSide1.BackColor = Color.LightYellow
        txtConstructionTypeSide1.ForeColor = Color.DarkBlue

    End Sub

    Private Sub txtConstructionTypeSide1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtConstructionTypeSide1.KeyPress
        If e.KeyChar = (Chr(13)) Then
            txtConstructionTypeSide2.Focus()
        End If
    End Sub
    ''' <summary>
    ''' From the floor combo, Enter moves to cmbBharank, which has only a Leave handler here.
    ''' </summary>
    Private Sub cmbMajla_Enter(sender As Object, e As EventArgs) Handles cmbMajla.Enter
        cmbMajla.BackColor = Color.LightYellow
        cmbMajla.ForeColor = Color.DarkBlue

    End Sub

    Private Sub cmbMajla_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbMajla.KeyPress
        If e.KeyChar = (Chr(13)) Then
            cmbBharank.Focus()
        End If
    End Sub

    Private Sub cmbWaterConnection_ClientSizeChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' The amenities chain runs water connection, latrine, gharkul, then txtShera.
    ''' </summary>
    Private Sub cmbWaterConnection_Enter(sender As Object, e As EventArgs) Handles cmbWaterConnection.Enter
        cmbWaterConnection.BackColor = Color.LightYellow
        cmbWaterConnection.ForeColor = Color.DarkBlue

    End Sub

    Private Sub cmbWaterConnection_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbWaterConnection.KeyPress
        If e.KeyChar = (Chr(13)) Then
            cmbLatrin.Focus()
        End If
    End Sub

    Private Sub cmbLatrin_Enter(sender As Object, e As EventArgs) Handles cmbLatrin.Enter
        cmbLatrin.BackColor = Color.LightYellow
        cmbLatrin.ForeColor = Color.DarkBlue

    End Sub

    Private Sub cmbLatrin_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbLatrin.KeyPress
        If e.KeyChar = (Chr(13)) Then
            cmbGharkul.Focus()
        End If
    End Sub

    Private Sub cmbGharkul_Enter(sender As Object, e As EventArgs) Handles cmbGharkul.Enter
        cmbGharkul.BackColor = Color.LightYellow
        cmbGharkul.ForeColor = Color.DarkBlue

    End Sub

    Private Sub cmbGharkul_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbGharkul.KeyPress
        If e.KeyChar = (Chr(13)) Then
            txtShera.Focus()
        End If
    End Sub

    Private Sub cmbBharank_Leave(sender As Object, e As EventArgs) Handles cmbBharank.Leave
        cmbBharank.BackColor = Color.White
        cmbBharank.ForeColor = Color.Black

    End Sub

    Private Sub cmbBharank_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Leave handlers for the fields whose Enter handlers appear above. Each puts back the white
    ''' background.
    ''' </summary>
    Private Sub txtCTsurveyNo_Leave(sender As Object, e As EventArgs) Handles txtCTsurveyNo.Leave
        txtCTsurveyNo.BackColor = Color.White
        txtCTsurveyNo.ForeColor = Color.Black
    End Sub
    Private Sub txtChatrusima1_Leave(sender As Object, e As EventArgs) Handles txtChatrusima1.Leave
        txtChatrusima1.BackColor = Color.White
        txtChatrusima1.ForeColor = Color.Black
    End Sub
    Private Sub txtChatrusima2_Leave(sender As Object, e As EventArgs) Handles txtChatrusima2.Leave
        txtChatrusima2.BackColor = Color.White
        txtChatrusima2.ForeColor = Color.Black
    End Sub
    Private Sub txtChatrusima3_Leave(sender As Object, e As EventArgs) Handles txtChatrusima3.Leave
        txtChatrusima3.BackColor = Color.White
        txtChatrusima3.ForeColor = Color.Black
    End Sub
    Private Sub txtChatrusima4_Leave(sender As Object, e As EventArgs) Handles txtChatrusima4.Leave
        txtChatrusima4.BackColor = Color.White
        txtChatrusima4.ForeColor = Color.Black
    End Sub
    Private Sub txtConstructionTypeSide1_Leave(sender As Object, e As EventArgs) Handles txtConstructionTypeSide1.Leave
        txtConstructionTypeSide1.BackColor = Color.White
        txtConstructionTypeSide1.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' Unlike the other Leave handlers, this one keeps the combo's text dark blue.
    ''' </summary>
    Private Sub cmbMajla_Leave(sender As Object, e As EventArgs) Handles cmbMajla.Leave
        cmbMajla.BackColor = Color.White
        cmbMajla.ForeColor = Color.DarkBlue
    End Sub
    Private Sub cmbWaterConnection_Leave(sender As Object, e As EventArgs) Handles cmbWaterConnection.Leave
        cmbWaterConnection.BackColor = Color.White
        cmbWaterConnection.ForeColor = Color.Black
    End Sub
    Private Sub cmbLatrin_Leave(sender As Object, e As EventArgs) Handles cmbLatrin.Leave
        cmbLatrin.BackColor = Color.White
        cmbLatrin.ForeColor = Color.Black
    End Sub
    Private Sub cmbGharkul_Leave(sender As Object, e As EventArgs) Handles cmbGharkul.Leave
        cmbGharkul.BackColor = Color.White
        cmbGharkul.ForeColor = Color.Black
    End Sub
    Private Sub txtShera_Enter(sender As Object, e As EventArgs) Handles txtShera.Enter
        txtShera.BackColor = Color.LightYellow
        txtShera.ForeColor = Color.DarkBlue
    End Sub

    Private Sub txtShera_Leave(sender As Object, e As EventArgs) Handles txtShera.Leave
        txtShera.BackColor = Color.White
        txtShera.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Reloads the vacant-land combo from tblConstructionRate rows with Rate_Type 10, in ascending
    ''' id order. It then selects the first entry and puts that entry's Rate_Kimat in
    ''' txtKhaliJagaDar.
    ''' </summary>
    Private Sub AddKhaliJagaToComboBox()
        Dim sSQL As String = "" : Dim idx As Integer = 0

        Dim dr As OleDbDataReader = Nothing : Dim cmd As OleDbCommand = Nothing
        cmbMalmattaKhaliJaga.Items.Clear()
        sSQL = "Select * from tblConstructionRate Where Rate_Type=10 order by id asc"
        Call ConnectToDatabase()
        cmd = New OleDbCommand(sSQL, cnn)
        dr = cmd.ExecuteReader
        While dr.Read
            cmbMalmattaKhaliJaga.Items.Add(dr.Item("Rate_PropertyDescription"))
        End While
        ' With no matching rows, no item is selected, and the rate lookup below still runs with
        ' the combo's current text.
        If cmbMalmattaKhaliJaga.Items.Count > 0 Then cmbMalmattaKhaliJaga.SelectedIndex = 0
        ' CheckFieldData receives a ready-made WHERE clause, so quotes in the description are
        ' doubled before being placed inside it.
        txtKhaliJagaDar.Text = CheckFieldData("tblConstructionRate", "Rate_Kimat", " where Rate_PropertyDescription='" & Replace(cmbMalmattaKhaliJaga.Text, "'", "''") & "'")
        Call DisconnectDatabase()
    End Sub


End Class
