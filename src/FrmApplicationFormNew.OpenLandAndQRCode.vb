' Handles the open-land and construction-type entry controls, builds construction rows, stores a
' QR code image for an application record, loads the photo and drawing images, and opens the
' report views. Each construction row is spread across about nineteen list boxes that are kept
' index-aligned: btnAddItemsFunction appends one entry to each, and AddNonCalculatedKhaliJaga
' removes entries from all of them at the same index. AddNonCalculatedKhaliJaga can call
' btnAddItemsFunction to add a leftover open-land row. SaveQRCodeWithID renders the QR code,
' shrinks it with ResizeImage, encodes it with ImageToByteArray and writes the bytes to the
' database. The print handlers set the shared ReportMode, VarVillage, lblSql and tmpPrintName
' values before showing frmReport.
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports ClosedXML.Excel
Partial Public Class FrmApplicationFormNew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Highlights the combo while it has focus; the Leave handler restores the white background and
    ''' black text.
    ''' </summary>
    Private Sub cmbMalmattaKhaliJaga_Enter(sender As Object, e As EventArgs) Handles cmbMalmattaKhaliJaga.Enter
        cmbMalmattaKhaliJaga.BackColor = Color.LightYellow
        cmbMalmattaKhaliJaga.ForeColor = Color.DarkBlue
    End Sub

    Private Sub cmbMalmattaKhaliJaga_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbMalmattaKhaliJaga.KeyPress
        ' Pressing Enter moves focus to the construction-type combo, so rows can be entered from
        ' the keyboard.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            cmbConstructionType.Focus()
        End If
    End Sub

    Private Sub cmbMalmattaKhaliJaga_Leave(sender As Object, e As EventArgs) Handles cmbMalmattaKhaliJaga.Leave
        cmbMalmattaKhaliJaga.BackColor = Color.White
        cmbMalmattaKhaliJaga.ForeColor = Color.Black
    End Sub

    Private Sub cmbMalmattaKhaliJaga_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbMalmattaKhaliJaga.SelectedIndexChanged
        If cmbMalmattaKhaliJaga.Items.Count < 0 Then Exit Sub
        ' Fetches Rate_Kimat for the chosen description from tblConstructionRate; single quotes
        ' are doubled so a description containing an apostrophe stays inside the SQL string
        ' literal.
        txtKhaliJagaDar.Text = CheckFieldData("tblConstructionRate", "Rate_Kimat", " where Rate_PropertyDescription='" & Replace(cmbMalmattaKhaliJaga.Text, "'", "''") & "'")
    End Sub
    Private Sub txtChatrusima4_TextChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub btnPrint1Img_Click(sender As Object, e As EventArgs) Handles btnPrint1Img.Click


        ' The mode must be set before delegating, because btnPrint_Click runs the shared print
        ' path with whatever ReportMode holds.
        ReportMode = "Summery New Parola"

        btnPrint_Click(sender, e)
    End Sub

    Private Sub btnShowPrintPanel_Click(sender As Object, e As EventArgs) Handles btnShowPrintPanel.Click
        pnlPrintSetting.Show()
    End Sub

    Private Sub pnlPrintSetting_MouseDown(sender As Object, e As MouseEventArgs) Handles pnlPrintSetting.MouseDown
        ' Stores the grab point in panel coordinates. MouseMove shifts the panel by the pointer's
        ' distance from that point: grabbing at (10,5) and moving to (14,9) shifts the panel by
        ' (4,4).
        allowCoolMove = True
        myCoolPoint = New Point(e.X, e.Y)
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub pnlPrintSetting_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlPrintSetting.MouseMove
        If allowCoolMove Then
            pnlPrintSetting.Location = New Point(pnlPrintSetting.Location.X + e.X - myCoolPoint.X, pnlPrintSetting.Location.Y + e.Y - myCoolPoint.Y)
        End If
    End Sub

    Private Sub pnlPrintSetting_MouseUp(sender As Object, e As MouseEventArgs) Handles pnlPrintSetting.MouseUp
        allowCoolMove = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnPnlPrintHide_Click(sender As Object, e As EventArgs) Handles btnPnlPrintHide.Click
        pnlPrintSetting.Hide()
    End Sub

    ''' <summary>
    ''' First drops category-10 rows whose two sides add up to zero or less. Then, if the last row
    ''' examined was not a kept category-10 row, fills the gap between the total area and the area
    ''' of the index-0 floor rows with a new open-land row.
    ''' </summary>
    Private Sub AddNonCalculatedKhaliJaga()
        Dim SumOfMajlaArea As Double = 0
        Dim tmpTotalArea As Double = 0
        Dim dif As Double = 0
        Dim tmpBharank As String = ""
        Dim IsGhasaraEntered As Boolean = False

        Dim X As Double = 0
        Dim Y As Double = 0

        ' An empty total is set to 0 so that FormatNumber receives a number.
        If txtTotalArea.Text = "" Then txtTotalArea.Text = 0
        tmpTotalArea = FormatNumber(txtTotalArea.Text, 2)
        For i As Integer = 0 To lstConstructionTypeCatagery.Items.Count - 1
            ' The loop bound is fixed when the loop starts, so this exit stops the loop once
            ' removals have shortened the lists.
            If i >= lstConstructionTypeCatagery.Items.Count Then Exit For
            If lstConstructionTypeCatagery.Items(i) = 10 Then
                Dim tmpIntVal1 As Double = CDbl(lstConstructionTypeSide1.Items(i)) + CDbl(lstConstructionTypeSide2.Items(i))
                If tmpIntVal1 <= 0 Then
                    Dim ij As Integer = i
                    ' The same index is removed from every parallel list so that the remaining
                    ' rows stay aligned across all of them.
                    lstConstructionType1.Items.RemoveAt(ij)
                    lstConstructionTypeSide1.Items.RemoveAt(ij)
                    lstConstructionTypeSide2.Items.RemoveAt(ij)
                    lstConYear.Items.RemoveAt(ij)
                    lstMajla.Items.RemoveAt(ij)
                    lstBharank.Items.RemoveAt(ij)

                    lstConstTotalYear.Items.RemoveAt(ij)
                    lstkarachedar1.Items.RemoveAt(ij)
                    lstRAte.Items.RemoveAt(ij)
                    lstGhasaraRate.Items.RemoveAt(ij)
                    lstMajlaType.Items.RemoveAt(ij)
                    lstConstID.Items.RemoveAt(ij)
                    lsttmpConstType.Items.RemoveAt(ij)
                    lstMajlaIndex.Items.RemoveAt(ij)
                    lstBhMulya.Items.RemoveAt(ij)
                    lstBhMulyaAfterGhasara.Items.RemoveAt(ij)
                    lstTmpBharank.Items.RemoveAt(ij)

                    lstConstructionTypeCatagery.Items.RemoveAt(ij)
                    lstTmpMalmattaVarnanTIP.Items.RemoveAt(ij)
                    ' Stepping back makes the loop re-check index i, which now holds the row that
                    ' was shifted up by the removal.
                    i -= 1

                Else
                    IsGhasaraEntered = True
                End If
            Else
                IsGhasaraEntered = False

                ' Keeps the text of the last row that is not category 10; it is reused for the
                ' leftover row at the end.
                tmpBharank = lstBharank.Items(i)
            End If
        Next
        If IsGhasaraEntered = False Then
            For i As Integer = 0 To lstConstructionType1.Items.Count - 1
                ' Only rows whose floor index is 0 count toward the occupied area; X and Y are the
                ' two sides, so a 20 by 30 row adds 600.
                If lstMajlaIndex.Items(i) = 0 Then
                    X = lstConstructionTypeSide1.Items(i)
                    Y = lstConstructionTypeSide2.Items(i)
                    Dim tmpMajlaArea As Double = FormatNumber(X * Y, 2)

                    SumOfMajlaArea = SumOfMajlaArea + tmpMajlaArea

                Else

                End If
            Next
            tmpTotalArea = txtTotalArea.Text
            dif = tmpTotalArea - SumOfMajlaArea

            ' Gaps below 0.1, including negative ones, become zero, so small remainders never
            ' create a row.
            If dif < 0.1 Then dif = 0
            If dif > 0 Then
                cmbConstructionType.Text = cmbMalmattaKhaliJaga.Text
                ' Puts the gap in side 1 and 1 in side 2, so the row's area equals the gap: a
                ' total of 1000 minus 600 gives a 400 by 1 row.
                txtConstructionTypeSide1.Text = dif
                txtConstructionTypeSide2.Text = 1
                cmbMajla.SelectedIndex = 0
                cmbBharank.SelectedIndex = 0
                txtConYear.SelectedIndex = 0
                ' Selecting index 0 first and then setting this text gives the new row the
                ' remembered value in place of the default one.
                cmbBharank.Text = tmpBharank
                btnAddItemsFunction()
                Beep()
            Else
            End If
        End If

    End Sub
    ''' <summary>
    ''' Reads the entry controls, computes the row's value and its value after the rate percentage
    ''' and multiplier, appends one entry to every parallel list, and then clears the inputs. When
    ''' cmbMajla is empty, it only selects the first floor and returns without adding a row.
    ''' </summary>
    Private Sub btnAddItemsFunction()
        Dim tmpBharank As Double = 0
        If cmbMajla.Text = "" Then
            cmbMajla.SelectedIndex = 0
            Exit Sub
        End If
        If cmbBharank.Text = "" Then cmbBharank.SelectedIndex = 0

        Dim ConstTyp As Integer = 0
        ' Rate_Type from tblConstructionRate gives the category number; category 10 also sets khj.
        ConstTyp = CheckFieldData("tblConstructionRate", "Rate_Type", " where Rate_PropertyDescription='" & Replace(cmbConstructionType.Text, "'", "''") & "'")
        If ConstTyp = "10" Then
            khj = True
        End If
        Dim tmprate As Double
        ' txtKhaliJagaDar must hold a number here, or CDbl throws before any list is changed.
        tmprate = CDbl(txtKhaliJagaDar.Text)
        lstConstructionType1.Items.Add(cmbConstructionType.Text)
        lsttmpConstType.Items.Add(cmbConstructionType.Text)
        lstConstructionTypeSide1.Items.Add(txtConstructionTypeSide1.Text)
        lstConstructionTypeSide2.Items.Add(txtConstructionTypeSide2.Text)

        Dim tempKaramedarRate As Double = CheckKaracheDar1(cmbConstructionType.Text, False)
        Dim htotal As Double = 0
        Dim karamedar As Double = CheckKaracheDar1(cmbConstructionType.Text, True)
        ' On floor index 0, land amount = area × tmprate, and htotal = area × karamedar + land
        ' amount; the area is divided by 10.76391041670972 when ComboBox1 index is 0. For sides 20
        ' and 30, index 1, tmprate 5 and karamedar 100, the land amount is 3000 and htotal is
        ' 63000.
        If cmbMajla.SelectedIndex = 0 Then
            If ConstTyp = 10 Then
                Dim tmpKhaliJaminAmtTmp As Double = 0
                If ComboBox1.SelectedIndex = 0 Then
                    tmpKhaliJaminAmtTmp = ((txtConstructionTypeSide1.Text * txtConstructionTypeSide2.Text) / 10.76391041670972) * tmprate
                    htotal = (((txtConstructionTypeSide1.Text * txtConstructionTypeSide2.Text) / 10.76391041670972) * karamedar) + tmpKhaliJaminAmtTmp
                Else
                    tmpKhaliJaminAmtTmp = ((txtConstructionTypeSide1.Text * txtConstructionTypeSide2.Text)) * tmprate
                    htotal = ((txtConstructionTypeSide1.Text * txtConstructionTypeSide2.Text) * karamedar) + tmpKhaliJaminAmtTmp
                End If
                htotal = htotal

                tmpKhaliJaminAmt = tmpKhaliJaminAmtTmp
                ' For category 10, htotal is reduced to the land amount alone, 3000 in the example
                ' above.
                htotal = tmpKhaliJaminAmtTmp
            Else
                Dim tmpJaminAmt1 As Double = 0
                If ComboBox1.SelectedIndex = 0 Then
                    tmpJaminAmt1 = ((txtConstructionTypeSide1.Text * txtConstructionTypeSide2.Text) / 10.76391041670972) * tmprate
                    htotal = (((txtConstructionTypeSide1.Text * txtConstructionTypeSide2.Text) / 10.76391041670972) * karamedar) + tmpJaminAmt1
                Else
                    tmpJaminAmt1 = ((txtConstructionTypeSide1.Text * txtConstructionTypeSide2.Text)) * tmprate
                    htotal = ((txtConstructionTypeSide1.Text * txtConstructionTypeSide2.Text) * karamedar) + tmpJaminAmt1
                End If
                htotal = htotal

                ' tmpKhaliJaminAmt is a form-level value; the percentage step below reads it. Rows
                ' above floor index 0 do not assign it.
                tmpKhaliJaminAmt = tmpJaminAmt1
            End If

        Else
            If ComboBox1.SelectedIndex = 0 Then
                ' On higher floors only the construction part is counted, and htotal is rounded to
                ' a whole number.
                htotal = (((txtConstructionTypeSide1.Text * txtConstructionTypeSide2.Text) / 10.76391041670972) * karamedar)
            Else
                htotal = (((txtConstructionTypeSide1.Text * txtConstructionTypeSide2.Text)) * karamedar)
            End If
            htotal = Math.Round(htotal, 0)
        End If
        ' Maps the cmbBharank position to a multiplier: 0 gives 1, 1 gives 1.2, 2 gives 1.25, and
        ' any other value, including -1, gives 1.
        If cmbBharank.SelectedIndex = 0 Then
            tmpBharank = 1
        ElseIf cmbBharank.SelectedIndex = 1 Then
            tmpBharank = 1.2
        ElseIf cmbBharank.SelectedIndex = 2 Then
            tmpBharank = 1.25
        Else
            tmpBharank = 1
        End If

        lstTmpBharank.Items.Add(tmpBharank)
        lstBhMulya.Items.Add(htotal)

        lstConstructionTypeCatagery.Items.Add(txtConstructionTypeCatagery.Text)
        ' The construction-year list always receives the current year, not the value in
        ' txtConYear.
        lstConYear.Items.Add(DateTime.Now.Year)


        lstMajla.Items.Add(cmbMajla.Text)
        lstBharank.Items.Add(cmbBharank.Text)
        lstMajlaType.Items.Add(cmbMajla.Text)
        If txtConYear.Text = "" Then txtConYear.Text = DateTime.Now.Year
        ' The total years are the absolute difference from tmpcuryr; an empty year box is first
        ' set to the current year.
        lstConstTotalYear.Items.Add(Math.Abs(tmpcuryr - CDbl(txtConYear.Text)))

        lstMajlaIndex.Items.Add(cmbMajla.SelectedIndex)
        lstConstID.Items.Add(cmbConstructionType.SelectedIndex)
        lstkarachedar1.Items.Add(CheckKaracheDar1(cmbConstructionType.Text, False))
        lstRAte.Items.Add(CheckKaracheDar1(cmbConstructionType.Text, True))
        lstGhasaraRate.Items.Add(checkAndSetGhasaraRate(cmbConstructionType.Text, 0))
        lstTmpMalmattaVarnanTIP.Items.Add(txtMalmattaVarnanTip.Text.Trim)
        Beep()

        Dim bhmulyAfterGhasra As Double = 0
        Dim GhasaraApply As Double = checkAndSetGhasaraRate(cmbConstructionType.Text, 0)
        If cmbMajla.SelectedIndex = 0 Then
            ' On floor index 0, the percentage applies only to the building part (htotal minus
            ' land), and the land is added back afterwards. With htotal 63000, land 3000 and a
            ' rate of 80, the result is 48000 + 3000 = 51000.
            bhmulyAfterGhasra = (htotal - tmpKhaliJaminAmt) * GhasaraApply / 100
            bhmulyAfterGhasra = bhmulyAfterGhasra
            bhmulyAfterGhasra = bhmulyAfterGhasra + tmpKhaliJaminAmt
        Else
            bhmulyAfterGhasra = (htotal) * GhasaraApply / 100
        End If
        ' The multiplier is applied last: 51000 × 1.2 = 61200, which is then stored rounded to two
        ' decimals.
        bhmulyAfterGhasra = bhmulyAfterGhasra * tmpBharank

        lstBhMulyaAfterGhasara.Items.Add(Math.Round(bhmulyAfterGhasra, 2))
        ' The year boxes are filled only when there are one or two rows; with more rows both are
        ' cleared.
        If lstConYear.Items.Count = 1 Then

            txtConstructionYear.Text = lstConYear.Items(0)
        ElseIf lstConYear.Items.Count = 2 Then
            txtConstructionYear.Text = lstConYear.Items(0)
            txtConstructionYear1.Text = lstConYear.Items(1)
        Else
            txtConstructionYear.Text = ""
            txtConstructionYear1.Text = ""
        End If
        ' Resets the inputs so that the next row starts empty.
        cmbConstructionType.SelectedIndex = -1
        txtConstructionTypeSide1.Text = ""
        txtConstructionTypeSide2.Text = ""
        cmbMajla.SelectedIndex = -1
        cmbBharank.SelectedIndex = -1

    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs)
        SaveCompressedImageToFolder()
    End Sub

    Private Sub btnUpdateConstDetails_Click(sender As Object, e As EventArgs)
        Dim sql As String
        Dim cmd As OleDbCommand
        Dim oldCID As String
        Dim rs As OleDbDataReader
        Dim MaxSrNo As Integer
        Dim i As Integer
        Dim CIDx As String
        Dim propertyTyp As String
        Dim cmd1 As OleDbCommand
        Dim isBaki As Boolean

    End Sub

    ''' <summary>
    ''' Runs one UPDATE per cmbsr item: the row matching serial cmbsr(i) and name cmbList(i) gets
    ''' C_ID from lstCode(i) and the 1-based position i+1. lstCode and cmbList must hold at least as
    ''' many items as cmbsr, in the same order.
    ''' </summary>
    Private Sub SetIDToConstDetails()
        Dim Sql As String = ""
        Dim rs As OleDbDataReader = Nothing
        Dim cmd As OleDbCommand = Nothing
        ConnectToDatabase()

        Cursor = Cursors.WaitCursor
        For i As Integer = 0 To cmbsr.Items.Count - 1
            ' Each iteration closes any open connection, reconnects, runs one update and
            ' disconnects again.
            If cnn.State = ConnectionState.Open Then cnn.Close()
            ' The serial number goes into the SQL unquoted, so cmbsr items must be numeric text;
            ' the code and name values have their quotes doubled.
            Sql = "Update tblConstdetails set C_ID='" & Replace(CStr(lstCode.Items(i)), "'", "''") & "', " & "Const_Appid='" & CStr(i + 1) & "' where Const_SrNo=" & cmbsr.Items(i) & " and Const_AppName='" & Replace(CStr(cmbList.Items(i)), "'", "''") & "'"
            ConnectToDatabase()
            cmd = New OleDbCommand(Sql, cnn)
            cmd.ExecuteNonQuery()
            DisconnectDatabase()
        Next
        Cursor = Cursors.Arrow

        DisconnectDatabase()
        Beep()
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs)
    End Sub
    ''' <summary>
    ''' Finds the record ID, builds the QR text from the form's values, renders it into pbQRCode,
    ''' and stores the JPEG bytes in App_MapImage. With UpdateMode False the ID is looked up by
    ''' serial, name, property number and village; otherwise it is taken from lstCode.Text.
    ''' </summary>
    Private Sub SaveQRCodeWithID(UpdateMode As Boolean)

        Dim cid As String = ""
        Dim tmpSrno As String = ""
        Dim tmpname As String = ""
        Dim tmpPropno As String = ""
        Dim tmpVillagename As String = ""
        Dim TmpvillageIndex As String = ""
        Dim tmpTotalAmt As String = ""
        Dim tmpTotalArea As String = ""
        Dim tmpTotalJamin As String = ""
        Dim tmpTotalConst As String = ""
        Dim tmpBhogwatdaarName As String = ""
        Dim tmpWifeName As String = ""

        tmpBhogwatdaarName = txtBhogwatdar.Text
        tmpWifeName = txtWifeName.Text

        tmpVillagename = cmbVillage.Text

        tmpSrno = txtSrNo.Text
        tmpname = txtNAme.Text
        tmpPropno = txtPropNo.Text
        TmpvillageIndex = cmbVillage.SelectedIndex
        tmpTotalAmt = lblTotal.Text
        tmpTotalArea = lblAreaSqMeterTotal.Text
        tmpTotalConst = lblConstructionRateSqMeter.Text
        tmpTotalJamin = lblJaminSqMeter.Text
        Dim sql As String = ""

        Dim cmd As OleDbCommand = Nothing
        Dim rs As OleDbDataReader = Nothing

        If UpdateMode = False Then
            ' OleDb binds parameters by position, so the four Add calls must stay in the same
            ' order as the placeholders in this query.
            sql = "Select * from tblApplicationNew where App_SrNo=@tmpSrno and App_Name=@tmpName and" &
                         " App_PropertyNo=@tmpPropno and  App_Village=@tmpVillageName"
            ConnectToDatabase()
            cmd = New OleDbCommand(sql, cnn)
            With cmd.Parameters
                .Add(New OleDbParameter("@tmpSrno", tmpSrno))
                .Add(New OleDbParameter("@tmpName", tmpname))
                .Add(New OleDbParameter("@tmpPropno", tmpPropno))
                .Add(New OleDbParameter("@tmpVillageName", tmpVillagename))
            End With
            rs = cmd.ExecuteReader
            ' Only the first matching row is used; when nothing matches, cid stays empty.
            If rs.Read Then
                cid = rs.Item("id")
            End If
            DisconnectDatabase()
        Else
            cid = lstCode.Text
        End If
        cmd = Nothing
        sql = ""
        Dim qrc As New GenQRCoder
        ' Each line pairs a fixed label with a form value, and the lines are separated by CR LF.
        Dim qrcodetext As String = "अ.क्र-" & tmpSrno & vbCrLf &
                 "मा.क्र-" & tmpPropno & vbCrLf &
                 "मा.धारक नाव -" & txtNAme.Text & vbCrLf &
                    "पत्नीचे नाव-" & tmpWifeName & vbCrLf &
                 "भोगवटदाराचे नाव-" & tmpBhogwatdaarName & vbCrLf &
                 "एकूण जागेचे क्षेत्रफळ-" & tmpTotalArea & vbCrLf &
                   "एकूण बांधकाम-" & tmpTotalConst & vbCrLf &
                 "एकूण खाली जागा-" & tmpTotalJamin & vbCrLf &
                 "एकूण कर रक्कम-" & tmpTotalAmt

        qrc.QrcodeGen(pbQRCode, qrcodetext)

        ' The Using block disposes the resized image and both intermediate bitmaps; only the byte
        ' array in ImgDataQR is kept.
        Using resizedQR As Image = ResizeImage(pbQRCode.Image, 260, 260), DummyBm As New Bitmap(resizedQR), copyQR As New Bitmap(DummyBm)
            ImgDataQR = ImageToByteArray(copyQR)
        End Using
        Dim IpAddr As String = ""


        If pbQRCode.Image Is Nothing Then
            ' ReDim to -1 gives a zero-length array.
            ReDim ImgDataQR(-1)
        Else
            Using resizedQR As Image = ResizeImage(pbQRCode.Image, 260, 260), resizedimage As New Bitmap(resizedQR), copyQR As New Bitmap(resizedimage)
                ImgDataQR = ImageToByteArray(copyQR)
            End Using
        End If
        If IpAddr = "" Then IpAddr = "-"
        ' The image bytes are passed as a parameter, while the ID is concatenated into the SQL
        ' text.
        sql = "Update tblApplicationNew set App_MapImage=@ImgDataQR where ID=" & cid & ""

        ConnectToDatabase()
        cmd = New OleDbCommand(sql, cnn)

        With cmd.Parameters
            .AddWithValue("@ImgDataQR", ImgDataQR)
        End With

        cmd.ExecuteNonQuery()

        sql = ""
        cmd = Nothing
        DisconnectDatabase()
    End Sub
    ''' <summary>
    ''' Encodes the image as JPEG, which is lossy; ToArray returns only the bytes written to the
    ''' stream.
    ''' </summary>
    Private Function ImageToByteArray(ByVal image As System.Drawing.Image) As Byte()
        Dim ms As New MemoryStream()
        image.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
        Return ms.ToArray()
    End Function
    ''' <summary>
    ''' Decodes bytes into a new Bitmap copy, so the result does not depend on the stream, which is
    ''' disposed on return. Undecodable data returns Nothing; a Nothing array throws from the
    ''' MemoryStream constructor, which is outside the Try.
    ''' </summary>
    Private Function ConvertByteArrayToImage(byteArray As Byte()) As Image
        Using ms As New MemoryStream(byteArray)
            Try
                Using img As Image = Image.FromStream(ms)
                    Return New Bitmap(img)
                End Using
            Catch ex As Exception
                Return Nothing
            End Try
        End Using
    End Function

    ''' <summary>
    ''' Scales by the smaller of the two ratios, so the result fits inside the bounds and keeps its
    ''' proportions. A 520×390 image in 260×260 uses 0.5 and becomes 260×195. Smaller images are
    ''' enlarged the same way, and the caller owns the returned bitmap.
    ''' </summary>
    Private Function ResizeImage(originalImage As Image, maxWidth As Integer, maxHeight As Integer) As Image

        ' Calculate the aspect ratio of the original image
        Dim widthRatio As Double = CDbl(maxWidth) / originalImage.Width
        Dim heightRatio As Double = CDbl(maxHeight) / originalImage.Height
        Dim aspectRatio As Double = Math.Min(widthRatio, heightRatio)

        ' Calculate the new dimensions
        Dim newWidth As Integer = CInt(originalImage.Width * aspectRatio)
        Dim newHeight As Integer = CInt(originalImage.Height * aspectRatio)

        ' Create a new bitmap with the resized dimensions
        Dim resizedBitmap As New Bitmap(newWidth, newHeight)
        Using g As Graphics = Graphics.FromImage(resizedBitmap)
            g.DrawImage(originalImage, 0, 0, newWidth, newHeight)
        End Using

        Return resizedBitmap

    End Function

    ''' <summary>
    ''' Runs on SelectionChangeCommitted. It clears the sides and year, looks up the category and
    ''' configures the entry controls for it. Category 10 copies the sides from the
    ''' construction-area boxes, locks the year and floor to index 0 and sets khj; other categories
    ''' re-enable those controls. Category 13 sets tmpisManoraEntry.
    ''' </summary>
    Private Sub cmbConstructionType_TextChanged(sender As Object, e As EventArgs) Handles cmbConstructionType.SelectionChangeCommitted

        txtConstructionTypeSide1.Text = ""
        txtConstructionTypeSide2.Text = ""
        txtConYear.Text = ""
        txtConstructionTypeCatagery.Text = CheckFieldData("tblConstructionRate", "Rate_Type", " where Rate_PropertyDescription='" & Replace(cmbConstructionType.Text, "'", "''") & "'")
        If txtConstructionTypeCatagery.Text = "10" Then

            txtConstructionTypeSide1.Text = txtConstructionArea1.Text
            txtConstructionTypeSide2.Text = txtConstructionArea2.Text
            txtConYear.Enabled = False
            cmbMajla.Enabled = False
            txtConYear.SelectedIndex = 0
            cmbMajla.SelectedIndex = 0
            cmbBharank.Enabled = True
            cmbBharank.SelectedIndex = 0
            khj = True

        Else
            khj = False

            txtConYear.Enabled = True
            cmbMajla.Enabled = True
            txtConYear.SelectedIndex = 0
            cmbMajla.SelectedIndex = 0
            cmbBharank.Enabled = True
            cmbBharank.SelectedIndex = 0


        End If


        txtConstructionTypeCatagery.Text = CheckFieldData("tblConstructionRate", "Rate_Type", " where Rate_PropertyDescription='" & Replace(cmbConstructionType.Text, "'", "''") & "'")
        ' CDbl requires the lookup to return numeric text; otherwise this throws.
        If CDbl(txtConstructionTypeCatagery.Text) = 13 Then
            tmpisManoraEntry = True
        Else
            tmpisManoraEntry = False
        End If

        ' Copies the selected type into the open-land combo so that both show the same
        ' description.
        cmbMalmattaKhaliJaga.Text = cmbConstructionType.Text

    End Sub

    Private Sub btnPrintRangeImgVisheshPani_Click(sender As Object, e As EventArgs) Handles btnPrintRangeImgVisheshPani.Click
        ' Shows the report as a borderless child filling the MDI parent; the query text uses a
        ' @VarVillage placeholder, and its value is placed in VarVillage.
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None


        VarVillage = cmbVillage1.Text
        lblSql.Text = "Select  * from tblApplicationNEw where App_Village=@VarVillage order by App_SrNo asc"
        ReportMode = "Summery New Parola"

        frmReport.Show()

    End Sub

    Private Sub btnBrowseImage_Click(sender As Object, e As EventArgs) Handles btnBrowseImage.Click
        Dim CoolFilesfile As New OpenFileDialog
        Dim Choice As String
        'Open Dialog Box
        Choice = CoolFilesfile.ShowDialog
        If Choice <> CStr(CInt(DialogResult.OK)) Then
            Exit Sub
        End If
        Try
            ' The image is copied into a new Bitmap before the stream is disposed, so the picture
            ' box does not depend on the open file. Any failure clears both the picture and the
            ' label.
            Dim fstrm As New FileStream(CoolFilesfile.FileName, FileMode.Open, FileAccess.Read)
            Try
                Using tmpImg As Image = Image.FromStream(fstrm)
                    pbImage.Image = New Bitmap(tmpImg)
                End Using
            Finally
                fstrm.Dispose()
            End Try
            pbImage.SizeMode = PictureBoxSizeMode.StretchImage
            lblFileName.Text = CoolFilesfile.FileName
            fstrm.Dispose()
            CoolFilesfile.Dispose()

            CoolFilesfile = Nothing
            fstrm = Nothing
            ' The label ends up holding the value returned by SaveCompressedImageToFolder rather
            ' than the chosen path.
            lblFileName.Text = SaveCompressedImageToFolder()
        Catch ex As Exception
            pbImage.Image = Nothing
            lblFileName.Text = ""
        End Try
    End Sub

    Private Sub pbImage_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnBrowseCadImage_Click(sender As Object, e As EventArgs) Handles btnBrowseCadImage.Click
        Dim CoolFilesfile As New OpenFileDialog
        Dim Choice As String
        'Open Dialog Box
        Choice = CoolFilesfile.ShowDialog
        If Choice <> CStr(CInt(DialogResult.OK)) Then
            Exit Sub
        End If
        Try
            ' Same steps as the photo browse, but the result goes to PbAutoCad and is saved with
            ' SaveCompressedImageToFolderAutoCad.
            Dim fstrm As New FileStream(CoolFilesfile.FileName, FileMode.Open, FileAccess.Read)
            Try
                Using tmpImg As Image = Image.FromStream(fstrm)
                    PbAutoCad.Image = New Bitmap(tmpImg)
                End Using
            Finally
                fstrm.Dispose()
            End Try
            PbAutoCad.SizeMode = PictureBoxSizeMode.StretchImage
            lblFileNameCad.Text = CoolFilesfile.FileName
            fstrm.Dispose()
            CoolFilesfile.Dispose()

            CoolFilesfile = Nothing
            fstrm = Nothing
            lblFileNameCad.Text = SaveCompressedImageToFolderAutoCad()
        Catch ex As Exception
            PbAutoCad.Image = Nothing
            lblFileNameCad.Text = ""
        End Try
    End Sub

    Private Sub btnPrintCadImg_Click(sender As Object, e As EventArgs) Handles btnPrintCadImg.Click

        Dim srNo As Double
        ' Exits unless the serial parses as a number. Invariant formatting below keeps "." as the
        ' decimal separator in the SQL whatever the locale.
        If Not Double.TryParse(txtSrNo.Text, srNo) Then Exit Sub

        ReportMode = "Summery New Cad"
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None

        Dim tmpGramName As String = cmbGram.Text.ToString
        tmpGramName = tmpGramName

        VarVillage = cmbVillage.Text
        ' Selects one record by serial, quote-doubled property number and village; the village
        ' value goes through VarVillage.
        lblSql.Text = "Select * from tblApplicationNEw where App_SrNo=" & srNo.ToString(Globalization.CultureInfo.InvariantCulture) & " and App_PropertyNo='" & Replace(txtPropNo.Text, "'", "''") & "' and App_Village=@VarVillage"
        ReportMode = "Summery New Cad"

        tmpPrintName = txtNAme.Text

        frmReport.Show()
    End Sub

    Private Sub btnPrintRangeImgVisheshPaniCad_Click(sender As Object, e As EventArgs) Handles btnPrintRangeImgVisheshPaniCad.Click

        ReportMode = "Summery New Cad"
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None

        Dim tmpGramName As String = cmbGram.Text.ToString
        tmpGramName = tmpGramName

        VarVillage = cmbVillage.Text
        ' Same setup as the single-record drawing print, but every record of the village is
        ' selected, ordered by serial number.
        lblSql.Text = "Select  * from tblApplicationNEw where App_Village=@VarVillage order by App_SrNo asc"
        ReportMode = "Summery New Cad"
        tmpPrintName = txtNAme.Text

        frmReport.Show()

    End Sub

    Private Sub CbFixTax_CheckedChanged(sender As Object, e As EventArgs) Handles CbFixTax.CheckedChanged
        ' Enabled follows CheckState: Unchecked converts to False and any other state to True.
        ' Every branch resets the value to "0"; when checked, the text is also selected so that
        ' typing replaces it.
        txtFixTax.Enabled = CbFixTax.CheckState
        If CbFixTax.Checked = False Then
            txtFixTax.Text = "0"
        ElseIf CbFixTax.Checked = True Then
            txtFixTax.Text = "0"
            txtFixTax.SelectAll()
        Else
            txtFixTax.Text = "0"
        End If
    End Sub

End Class
