' Loads one property application into the form. SearchRecord first clears the display, then reads
' the row in tblApplicationNew that matches the serial number, village, name and the id selected
' in lstCode, and copies its columns into the controls, turning nulls into blanks or defaults. It
' then reopens the connection and fills the parallel construction lists from tblConstDetails.
' While doing so it sets the shared khj and tmpisManoraEntry flags from each row's category.
' tmpisManoraEntry decides whether BuildTbl3 or BuildManoraDetails builds the tax table, and
' SearchImageData runs after that.
Imports System.Data.OleDb
Imports System.IO
Imports System.IO.Packaging
Imports System.Runtime.InteropServices.ComTypes
Imports System.Security.Cryptography.Pkcs
Imports System.Web
Imports ClosedXML.Excel
Imports CrystalDecisions.Shared
Imports Microsoft.VisualBasic.FileIO.FileSystem

Partial Public Class FrmApplicationFormNew
    Inherits Form


    ''' <summary>
    ''' Needs text in cmbsr and a selected item in lstCode, because
    ''' lstCode.Items(lstCode.SelectedIndex) is read before any query runs.
    ''' </summary>
    Private Sub SearchRecord()
        Dim isChalu As Boolean = True

        ' These contact fields are cleared before the early exit below, so they end up empty even
        ' when no serial number is chosen.
        txtAdharNumber.Text = ""
        txtMobileNumber.Text = ""
        txtMalakID.Text = ""


        PictureBox1.Image = Nothing
        pnlImg.Visible = False

        ' This exit comes before the wait cursor is set, so there is nothing to restore.
        If cmbsr.Text = "" Then Exit Sub

        Me.Cursor = Cursors.WaitCursor

        ClearAllCombosAndLists()
        clrTbl()

        pbImage.Image = Nothing
        lblFileName.Text = ""

        PbAutoCad.Image = Nothing
        lblFileNameCad.Text = ""

        pbQRCode.Image = Nothing
        lblQRCodePath.Text = ""

        Dim tmp As String = ""
        Dim cmd As OleDbCommand = Nothing
        Dim rd As OleDbDataReader = Nothing


        Dim tmpVillage = cmbVillage1.Text
        Dim tmpName = cmbList.Text
        Dim tmpSrno = cmbsr.Text
        ' The chosen lstCode item is converted to Integer here; an item that is not numeric throws
        ' before the database is touched.
        Dim tmpDBID As Integer = lstCode.Items(lstCode.SelectedIndex)
        Dim isLastIndex As Boolean = True

        ' OleDb binds parameters by position and ignores their names, so the four Add calls below
        ' must stay in the same order as the placeholders in this text.
        tmp = "Select * from tblApplicationNew where App_SrNo=@tmpID and App_Village=@tmpVillage and App_Name=@tmpName and id=@tmpDBID order by id asc"

        ConnectToDatabase()

        cmd = New OleDbCommand(tmp, cnn)
        With cmd.Parameters
            .Add(New OleDbParameter("@tmpID", tmpSrno))
            .Add(New OleDbParameter("@tmpVillage", cmbVillage1.Text))
            .Add(New OleDbParameter("@tmpName", cmbList.Text))
            .Add(New OleDbParameter("@tmpDBID", tmpDBID))
        End With

        ' On any failure the handler closes the reader, command and connection, restores the
        ' cursor and rethrows, so the caller still sees the error.
        Try
        rd = cmd.ExecuteReader

        ' If several rows match, each one overwrites the same controls, so the last row read is
        ' the one shown.
        While rd.Read

            lblID.Text = rd.Item("id")

            cmbDistrict.Text = rd.Item("App_District")
            cmbTaluka.Text = rd.Item("App_Taluka")
            cmbGram.Text = rd.Item("App_Gram")
            cmbVillage.Text = rd.Item("App_Village")

            txtSun1.Text = rd.Item("App_Sun1")
            txtSun2.Text = rd.Item("App_Sun2")
            txtSrNo.Text = rd.Item("App_SrNo")
            txtPropNo.Text = rd.Item("App_PropertyNo")
            txtNAme.Text = rd.Item("App_Name")

            txtWifeName.Text = If(IsDBNull(rd.Item("App_WifeName")), "", rd.Item("App_WifeName"))
            txtRoadName.Text = If(IsDBNull(rd.Item("App_RoadName")), "", rd.Item("App_RoadName"))

            txtBhogwatdar.Text = If(IsDBNull(rd.Item("App_BhogwatdarName")), "", rd.Item("App_BhogwatdarName"))
            txtCTsurveyNo.Text = If(Not IsDBNull(rd.Item("App_CTSurveyNo")), rd.Item("App_CTSurveyNo"), "")

            Dim bGharukul As Boolean = False
            ' A null App_Gharkul fails this Boolean conversion and goes to the handler above.
            bGharukul = rd.Item("App_Gharkul")

            ' False selects entry 2 and True selects entry 1 of cmbGharkul.
            If bGharukul = False Then
                cmbGharkul.SelectedIndex = 2
            Else
                If bGharukul = isChalu Then
                    cmbGharkul.SelectedIndex = 1
                Else
                    cmbGharkul.SelectedIndex = 0
                End If
            End If

            txtConstructionArea1.Text = rd.Item("App_ConstructionArea1")
            txtConstructionArea2.Text = rd.Item("App_ConstructionArea2")

            ' A null column selects entry 0; otherwise the stored number is used directly as the
            ' list index.
            ComboBox1.SelectedIndex = If(Not IsDBNull(rd.Item("App_16_total1")) AndAlso rd.Item("App_16_total1") IsNot Nothing, Convert.ToInt32(rd.Item("App_16_total1")), 0)

            txtPendingTax.Text = rd.Item("App_15_Total2")

            lstConstructionType1.Items.Clear()

            lstConstructionTypeSide1.Items.Clear()
            lstConstructionTypeSide2.Items.Clear()
            lstConstructionTypeCatagery.Items.Clear()
            lstConYear.Items.Clear()

            cmbWaterConnection.SelectedIndex = rd.Item("App_WaterConnectionIndex")
            ' Unlike the line above, a null here gives -1, which leaves cmbWaterConnection1 with
            ' no selection.
            cmbWaterConnection1.SelectedIndex = If(Not IsDBNull(rd.Item("App_WaterConnectionIndex1")) AndAlso rd.Item("App_WaterConnectionIndex1") IsNot Nothing, Convert.ToInt32(rd.Item("App_WaterConnectionIndex1")), -1)

            cmbLatrin.Text = rd.Item("App_Latrin")

            If Not IsDBNull(rd.Item("App_Chatrusima1")) Then txtChatrusima1.Text = rd.Item("App_Chatrusima1")
            If Not IsDBNull(rd.Item("App_Chatrusima2")) Then txtChatrusima2.Text = rd.Item("App_Chatrusima2")
            If Not IsDBNull(rd.Item("App_Chatrusima3")) Then txtChatrusima3.Text = rd.Item("App_Chatrusima3")
            If Not IsDBNull(rd.Item("App_Chatrusima4")) Then txtChatrusima4.Text = rd.Item("App_Chatrusima4")

            If Not IsDBNull(rd.Item("App_shera")) Then txtShera.Text = rd.Item("App_shera")
            txtTotalArea.Text = If(Not IsDBNull(rd.Item("App_TotalArea")), rd.Item("App_TotalArea"), "0")

            cbNoTax.Checked = rd.Item("App_NoTax")

            ' A zero App_16_total2 falls back to the raw construction area; for example total2 = 0
            ' with area1 = 450 shows 450, while total2 = 500 shows 500. The next line applies the
            ' same rule to the second area.
            txtConstArea_1.Text = If(rd.Item("App_16_total2") = 0, rd.Item("App_ConstructionArea1"), rd.Item("App_16_total2"))

            txtConstructionArea_2.Text = If(rd.Item("App_17_Total2") = 0, rd.Item("App_ConstructionArea2"), rd.Item("App_17_Total2"))

            If Not IsDBNull(rd.Item("App_MobileNumber")) Then txtMobileNumber.Text = rd.Item("App_MobileNumber")
            If Not IsDBNull(rd.Item("App_MalakID")) Then txtMalakID.Text = rd.Item("App_MalakID")

            cbSafaiKar.Checked = rd.Item("App_IsSafaiKar")
            cbToiletKar.Checked = rd.Item("App_IsLatrinKar")

            ' The Ekun total is read only when the Chalu column is not null; when Chalu is null,
            ' both labels show 0.
            If IsDBNull(rd.Item("App_SafaiKarChalu")) Then
                lblSafaiKar.Text = 0
                lblSafaiKarTotal.Text = 0
            Else
                lblSafaiKar.Text = rd.Item("App_SafaiKarChalu")
                lblSafaiKarTotal.Text = rd.Item("App_SafaiKarEkun")
            End If

            If IsDBNull(rd.Item("App_LatrinKarChalu")) Then
                lblToilet.Text = 0
                lblToiletTotal.Text = 0
            Else
                lblToilet.Text = rd.Item("App_LatrinKarChalu")
                lblToiletTotal.Text = rd.Item("App_LatrinKarEkun")
            End If

            If Not IsDBNull(rd.Item("App_AdharNumber")) Then txtAdharNumber.Text = rd.Item("App_AdharNumber")
            If Not IsDBNull(rd.Item("App_MalakImage")) Then lblFileName.Text = rd.Item("App_MalakImage")
            If Not IsDBNull(rd.Item("App_MalakImageCad")) Then lblFileNameCad.Text = rd.Item("App_MalakImageCad")

            Dim bFixTax As Boolean = False
            bFixTax = rd.Item("App_FixTax")
            CbFixTax.Checked = bFixTax

            If Not IsDBNull(rd.Item("App_FixTaxAmt")) Then txtFixTax.Text = rd.Item("App_FixTaxAmt")

            ' Whichever branch runs, pbQRCode ends with no image.
            Dim isImage As Boolean = Not IsDBNull(rd.Item("App_MapImage"))

            If isImage = True Then
                Try
                    Dim pics As Byte() = rd.Item("App_MapImage")
                    pics = Nothing

                    pbQRCode.Image = Nothing
                Catch ex As Exception

                End Try
            Else
                Dim pics As Byte() = Nothing
                pics = Nothing

                pbQRCode.Image = Nothing
            End If

            ' Image file names stored in the row are resolved against an Images folder next to the
            ' executable.
            Dim pthImg As String = My.Application.Info.DirectoryPath & "\Images\"

            If lblFileName.Text <> "" Then

                Try
                    ' The picture is copied into a new Bitmap before the stream is disposed,
                    ' because an image built by Image.FromStream needs its stream to stay open.
                    ' The copy also avoids keeping the file locked.
                    Dim stremImg As New IO.FileStream(pthImg & lblFileName.Text, IO.FileMode.Open, IO.FileAccess.Read)
                    Try
                        Using img As Image = Image.FromStream(stremImg)
                            pbImage.Image = New Bitmap(img)
                        End Using
                    Finally
                        stremImg.Dispose()
                    End Try
                    pbImage.SizeMode = PictureBoxSizeMode.StretchImage
                    stremImg = Nothing
                Catch ex As Exception
                    ' When the file is missing or unreadable, both the picture and the stored name
                    ' are cleared, so a bad name is not carried forward.
                    pbImage.Image = Nothing
                    lblFileName.Text = ""
                End Try
            End If

            ' The CAD image uses the same load, copy and fall back steps as the owner image above.
            If lblFileNameCad.Text <> "" Then

                Try
                    Dim stremImg As New IO.FileStream(pthImg & lblFileNameCad.Text, IO.FileMode.Open, IO.FileAccess.Read)
                    Try
                        Using img As Image = Image.FromStream(stremImg)
                            PbAutoCad.Image = New Bitmap(img)
                        End Using
                    Finally
                        stremImg.Dispose()
                    End Try
                    PbAutoCad.SizeMode = PictureBoxSizeMode.StretchImage
                    stremImg = Nothing
                Catch ex As Exception
                    PbAutoCad.Image = Nothing
                    lblFileNameCad.Text = ""
                End Try
            End If

            ' A null index selects entry 0 of cmbMalmattaKhaliJaga; a category "10" construction
            ' row read later can still replace its text.
            cmbMalmattaKhaliJaga.SelectedIndex = If(Not IsDBNull(rd.Item("App_KhaliJagaDarIndex")) AndAlso rd.Item("App_KhaliJagaDarIndex") IsNot Nothing, Convert.ToInt32(rd.Item("App_KhaliJagaDarIndex")), 0)

            ' isLastIndex is reused here to hold the App_IsDiwakar flag.
            isLastIndex = rd.Item("App_IsDiwakar")
            cbDiwakar.Checked = isLastIndex

        End While
        Catch
            If rd IsNot Nothing Then rd.Close()
            cmd.Dispose()
            If cnn.State = ConnectionState.Open Then cnn.Close()
            Me.Cursor = Cursors.Arrow
            Throw
        End Try

        ' The first command is released and the connection is closed before it is reopened for the
        ' construction query.
        tmp = ""
        cmd.Dispose()
        DisconnectDatabase()
        cmd = Nothing
        rd = Nothing

        If cnn.State = ConnectionState.Open Then cnn.Close()

        ConnectToDatabase()

        Dim tmpConstKey As String
        ' The key is chosen from lstCode. With no text in lstCode, rows are matched on Const_AppID
        ' equal to the serial number. With text, they are matched on c_ID; for example, lstCode
        ' showing 57 queries c_ID = '57'.
        If lstCode.Text = "" Then
            tmp = "Select * from tblConstDetails where Const_AppID=@tmpConstKey and Const_AppName=@tmpName order by ID asc"
            tmpConstKey = cmbsr.Text
        Else
            tmp = "Select * from tblConstDetails where c_ID=@tmpConstKey and Const_AppName=@tmpName order by ID asc"
            tmpConstKey = lstCode.Text
        End If

        cmd = New OleDbCommand(tmp, cnn)
        With cmd.Parameters
            .Add(New OleDbParameter("@tmpConstKey", tmpConstKey))
            ' Because binding is by position, this second parameter fills Const_AppName whatever
            ' its name says.
            .Add(New OleDbParameter("@tmpNAme", tmpName))
        End With

        Try
        rd = cmd.ExecuteReader

        ' Each construction row adds one item to every list, so the lists stay aligned by position
        ' for the table builders, provided they start with equal counts.
        While rd.Read
            lstConstructionType1.Items.Add(rd.Item("Const_Type"))

            lstConstructionTypeSide1.Items.Add(rd.Item("Const_Side1"))
            lstConstructionTypeSide2.Items.Add(rd.Item("Const_Side2"))

            lstConYear.Items.Add(rd.Item("Const_ConstYear"))

            lstMajla.Items.Add(rd.Item("Const_Majla"))
            lstBharank.Items.Add(rd.Item("Const_Bharank"))
            lstConstTotalYear.Items.Add(rd.Item("Const_TempConstTotalYEar"))
            lstkarachedar1.Items.Add(rd.Item("Const_KaracheDar"))


            lstRAte.Items.Add(rd.Item("Const_Rate"))
            lstGhasaraRate.Items.Add(rd.Item("Const_GhasaraRate"))

            lstMajlaType.Items.Add(rd.Item("Const_MajlaType"))
            lstConstID.Items.Add(rd.Item("Const_ConstID"))

            lsttmpConstType.Items.Add(rd.Item("Const_TmpConstType"))
            lstMajlaIndex.Items.Add(rd.Item("Const_MajlaIndex"))
            lstBhMulya.Items.Add(rd.Item("Const_BhMulya"))
            lstBhMulyaAfterGhasara.Items.Add(rd.Item("Const_BhMulyaAfterGhasara"))

            lstConstructionTypeCatagery.Items.Add(rd.Item("Const_ConstTypeCatagery"))


            lstTmpMalmattaVarnanTIP.Items.Add(rd.Item("Const_MalmattaVarnanTIP"))

            ' khj is overwritten on every row, so it only reflects the last row read. A category
            ' "10" row also copies its Const_Type into cmbMalmattaKhaliJaga.
            If Not rd.Item("Const_ConstTypeCatagery") = "10" Then
                khj = False
            Else
                khj = True
                cmbMalmattaKhaliJaga.Text = rd.Item("Const_Type")
            End If

            lstTmpBharank.Items.Add(rd.Item("Const_BharankRate"))

            ' The last row's category decides this flag as well: "13" sends the load to
            ' BuildManoraDetails. With no rows, both flags keep whatever values they had before.
            tmpisManoraEntry = If(rd.Item("Const_ConstTypeCatagery") = "13", True, False)
        End While
        Catch
            If rd IsNot Nothing Then rd.Close()
            cmd.Dispose()
            If cnn.State = ConnectionState.Open Then cnn.Close()
            Me.Cursor = Cursors.Arrow
            Throw
        End Try

        If cnn.State = ConnectionState.Open Then cnn.Close()

        cmd = Nothing
        rd = Nothing

        ' The flag set in the loop chooses which builder turns the filled lists into the tax
        ' table.
        If tmpisManoraEntry = False Then
            BuildTbl3()
        Else
            BuildManoraDetails()
        End If

        SearchImageData()

        ' Only the exact text "False" disables the image buttons; any other value leaves them as
        ' they were, because nothing here enables them.
        If frmSplash.lblIsAdmin.Text = "False" Then
            btnNewImg.Enabled = False
            btnSaveImg.Enabled = False
            btnUpdateImg.Enabled = False
        End If

        ' The cursor is restored only on this success path; the two error handlers restore it
        ' before rethrowing.
        Me.Cursor = Cursors.Arrow

    End Sub


    ''' <summary>
    ''' Resets the computed summary labels and some construction lists so a new record does not show
    ''' the previous totals. Descriptive labels become empty, and total labels become "0".
    ''' </summary>
    Private Sub clrTbl()
        cbNoTax.Checked = False
        lstConstructionType1.Items.Clear()
        lstConstructionTypeSide1.Items.Clear()

        lblsrno.Text = ""
        lblBhogwatdarName.Text = ""
        lblRoadName.Text = ""
        lblCitySurvey.Text = ""

        lblPropertyNo.Text = ""
        lblOwnerName.Text = ""
        lblBhogwatdarName.Text = ""

        lblMalmattaVarnan.Text = ""
        lblConstructionYear.Text = ""

        lblAreaSqFT.Text = ""
        lblAreaSqMeterTotal.Text = "0"

        lblJaminSqFT.Text = ""
        ' Assigning the number 0 to Text is converted implicitly to the string "0".
        lblJaminSqMeter.Text = 0
        lblJaminTotal.Text = 0

        lblBuildingRateSqFT.Text = ""
        lblBuildingRateSqMeter.Text = 0
        lblImaratTotal.Text = 0

        lblConstructionRateSqFT.Text = ""
        lblConstructionRateSqMeter.Text = 0
        lblConstructionTotal.Text = 0

        lblGhasaraRate.Text = ""
        lblBuildingBharank.Text = ""

        lblBhandwaliMulya.Text = ""
        lblBhandwaliMulyTotal.Text = 0

        lblKarachaDar.Text = ""

        lblGharpatti.Text = ""
        lblGhgarpattiTotal.Text = 0

        lblDiwabatti.Text = ""
        lblDiwabattiTotal.Text = 0

        lblArogyakar.Text = ""
        lblArogyakarTotal.Text = 0

        lblPaniPatti.Text = ""
        lblPanipattiTotal.Text = 0

        lblTotal.Text = ""
        lblTotalTotal.Text = 0


        ' These lists hold per-year values for the tax table and are cleared so the next build
        ' starts from empty.
        LstYear.Items.Clear()
        lstKaracheDar.Items.Clear()
        lstBhandwaliMulya.Items.Clear()
        lstFillGhasaraRate.Items.Clear()

    End Sub

End Class
