' Handles two jobs for the application form: saving edits to the loaded entry, and loading a
' stored entry back into the form. BTNUPDATE_Click blanks or zeroes the calculated tax labels. It
' then rebuilds the runtime lists and the table, saves, refreshes image and Ferkar data, and can
' send an SMS comparing the old and new total. SearchRecord1 reads one tblApplicationNew row into
' the form controls and reads the matching tblConstDetails rows into parallel list boxes. It then
' chooses BuildManoraDetails or BuildTbl3 from a flag set while reading those rows.
Imports System.Data.DataTable
Imports System.Data.OleDb
Imports System.IO
Imports System.Security.Permissions
Imports QRCoder
Imports System.Drawing.Printing


Partial Public Class FrmApplicationFormNew
    Inherits System.Windows.Forms.Form

    Private Sub BTNUPDATE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Cursor = Cursors.WaitCursor
        ' The old total must be captured here because lblTotalTotal is reset to 0 further down;
        ' the SMS later compares this value with the recalculated one.
        Dim tmpOldAmount As String = lblTotalTotal.Text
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
        ' Amount and area labels are reset to "0" rather than "" so that later numeric reads of
        ' them see a number; the rate and description labels are simply blanked.
        lblAreaSqMeterTotal.Text = "0"
        lblJaminSqFT.Text = ""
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


        ' The total is recalculated only when isAutoCalcTotalJaga is set; otherwise the current
        ' total-area figure is kept as it is.
        If isAutoCalcTotalJaga Then
            btnCalcTotal_Click(sender, e)
        End If

        ' The calls run in a fixed order: the runtime lists are filled first, then the table is
        ' built from them, and only then is the application saved and the image and Ferkar data
        ' refreshed. The button handlers are invoked directly with the original sender and e.
        AddDataToListRuntime()
        AddNonCalculatedKhaliJaga()

        btnBuildTable_Click(sender, e)
        SaveApplicationNEw(True)
        DeleteImageData()
        btnUpdateImages_Click(sender, e)
        'Update Ferkar Data
        PrepareFerkarData(True)

        If (ISLoggedOTP And ISOTPLogin) Then
            ' lblTotalTotal is read again here, after the rebuild and save calls, so the new tax
            ' in the message is whatever those calls left in that label. FormatNumber with 0
            ' digits rounds and groups the numeric text, e.g. "1234.6" becomes "1,235";
            ' non-numeric text makes it throw.
            Dim tmpMSG As String = "Entry no " & Me.txtSrNo.Text & " updated Old Tax " & FormatNumber(tmpOldAmount, 0) & " New Tax " & FormatNumber(lblTotalTotal.Text, 0) & "Team(SoftTeam)"
            SendSMS1(GPMobile, tmpMSG, "YOUR_SENDER_ID")
        End If

        If (ISLoggedOTP = True) And (ISOTPLogin = True) Then
            Me.Cursor = Cursors.WaitCursor
            Try
            Catch ex As Exception

            End Try
            Me.Cursor = Cursors.Arrow
        End If
        ' The cursor is reset here so that it is restored even when the OTP branch above is
        ' skipped.
        Me.Cursor = Cursors.Arrow
        MsgBox("आपला नमुना साठविण्यात आला आहे! धन्यवाद", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली")
    End Sub
    Private Sub SearchRecord1()
        ' The shared cnn is closed before a separate local connection is opened; all queries below
        ' use only the local connection.
        If cnn.State = ConnectionState.Open Then cnn.Close()
        ' The Using block disposes the connection on every exit path, including the early Exit Sub
        ' when no serial number is chosen.
        Using connection = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\AppData.accdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
            connection.Open()
            ' These fields are cleared before the empty check, so they end up blank even when the
            ' method exits without loading anything.
            txtAdharNumber.Text = ""
            txtMobileNumber.Text = ""
            txtMalakID.Text = ""
            PictureBox1.Image = Nothing
            pnlImg.Visible = False

            ' Exiting here happens before the wait cursor is set, so the cursor is left unchanged.
            If cmbsr.Text = "" Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            ClearAllCombosAndLists()
            clrTbl()
            pbImage.Image = Nothing
            lblFileName.Text = ""
            pbQRCode.Image = Nothing
            lblQRCodePath.Text = ""

            Dim tmpSQL As String = ""
            Dim tmpVillage As String = cmbVillage1.Text
            Dim tmpName As String = cmbList.Text
            Dim tmpAppNo As String = cmbsr.Text
            ' Requires an item to be selected in lstCode; the selected code is concatenated into
            ' the SQL as the id filter.
            Dim tmpCode As Integer = lstCode.Items(lstCode.SelectedIndex)
            Dim tmpIsDiwakar As Boolean = True


            ' OleDb parameters are matched by position, not by name, so the three Add calls below
            ' must stay in the same order as the three placeholders in this text.
            tmpSQL = "Select * from tblApplicationNew where App_SrNo=@tmpAppNo and App_Village=@tmpVillage and App_Name=@tmpName and id=" & tmpCode & ""
            Using command = New OleDbCommand(tmpSQL, connection)
                With command.Parameters
                    .Add(New OleDbParameter("@tmpAppNo", tmpAppNo))
                    .Add(New OleDbParameter("@tmpVillage", cmbVillage1.Text))
                    .Add(New OleDbParameter("@tmpName", cmbList.Text))
                End With
                Using reader As OleDbDataReader = command.ExecuteReader

                    ' If several rows match, each one overwrites the controls and the last row
                    ' read wins. If none match, the controls keep their earlier values apart from
                    ' those cleared above.
                    While reader.Read

                        lblID.Text = reader("id")
                        cmbDistrict.Text = reader("App_District")
                        cmbTaluka.Text = reader("App_Taluka")
                        cmbGram.Text = reader("App_Gram")
                        cmbVillage.Text = reader("App_Village")
                        txtSun1.Text = reader("App_Sun1")
                        txtSun2.Text = reader("App_Sun2")
                        txtSrNo.Text = reader("App_SrNo")
                        txtPropNo.Text = reader("App_PropertyNo")
                        txtNAme.Text = reader("App_Name")
                        txtRoadName.Text = reader("App_RoadName").ToString
                        txtWifeName.Text = reader("App_WifeName")
                        txtBhogwatdar.Text = reader("App_BhogwatdarName")
                        txtCTsurveyNo.Text = reader("App_CTSurveyNo")
                        Dim tmpGharkul As Boolean = False
                        ' A stored False selects cmbGharkul index 2 and True selects index 1.
                        tmpGharkul = reader("App_Gharkul")
                        If tmpGharkul = False Then
                            cmbGharkul.SelectedIndex = 2
                        ElseIf tmpGharkul = True Then
                            cmbGharkul.SelectedIndex = 1
                        Else : cmbGharkul.SelectedIndex = 0
                        End If
                        txtConstructionArea1.Text = reader("App_ConstructionArea1")
                        txtConstructionArea2.Text = reader("App_ConstructionArea2")
                        ' A null App_16_total1 selects the first entry; otherwise the stored
                        ' number is used directly as the list index.
                        If IsDBNull(reader("App_16_total1")) = True Then
                            ComboBox1.SelectedIndex = 0
                        Else
                            ComboBox1.SelectedIndex = reader("App_16_total1")
                        End If

                        txtPendingTax.Text = reader("App_15_Total2")
                        lstConstructionType1.Items.Clear()
                        lstConstructionTypeSide1.Items.Clear()
                        lstConstructionTypeSide2.Items.Clear()
                        lstConstructionTypeCatagery.Items.Clear()
                        lstConYear.Items.Clear()

                        cmbWaterConnection.SelectedIndex = reader("App_WaterConnectionIndex")
                        ' A null second water-connection index clears the selection by setting it
                        ' to -1.
                        If IsDBNull(reader("App_WaterConnectionIndex1")) = True Then
                            cmbWaterConnection1.SelectedIndex = -1
                        Else
                            cmbWaterConnection1.SelectedIndex = reader("App_WaterConnectionIndex1")
                        End If

                        cmbLatrin.Text = reader("App_Latrin")

                        If Not IsDBNull(reader("App_Chatrusima1")) Then
                            txtChatrusima1.Text = reader("App_Chatrusima1")
                        End If
                        If Not IsDBNull(reader("App_Chatrusima2")) Then
                            txtChatrusima2.Text = reader("App_Chatrusima2")
                        End If
                        If Not IsDBNull(reader("App_Chatrusima3")) Then
                            txtChatrusima3.Text = reader("App_Chatrusima3")
                        End If
                        If Not IsDBNull(reader("App_Chatrusima4")) Then
                            txtChatrusima4.Text = reader("App_Chatrusima4")
                        End If

                        If Not IsDBNull(reader("App_shera")) Then
                            txtShera.Text = reader("App_shera")
                        End If

                        ' A null total area is shown as 0 so the field always holds a number.
                        If Not IsDBNull(reader("App_TotalArea")) Then
                            txtTotalArea.Text = reader("App_TotalArea")
                        Else
                            txtTotalArea.Text = 0
                        End If

                        cbNoTax.Checked = reader("App_NoTax")
                        ' A stored 0 means no separate value was saved, so the field falls back to
                        ' the construction area. For example, App_16_total2 = 0 and
                        ' App_ConstructionArea1 = 500 puts "500" in txtConstArea_1.
                        If reader("App_16_total2") = 0 Then
                            txtConstArea_1.Text = reader("App_ConstructionArea1")
                        Else : txtConstArea_1.Text = reader("App_16_total2")
                        End If
                        If reader("App_17_Total2") = 0 Then
                            txtConstructionArea_2.Text = reader("App_ConstructionArea2")
                        Else : txtConstructionArea_2.Text = reader("App_17_Total2")
                        End If
                        If Not IsDBNull(reader("App_MobileNumber")) Then txtMobileNumber.Text = reader("App_MobileNumber")
                        If Not IsDBNull(reader("App_MalakID")) Then txtMalakID.Text = reader("App_MalakID")

                        cbSafaiKar.Checked = reader("App_IsSafaiKar")
                        cbToiletKar.Checked = reader("App_IsLatrinKar")
                        ' Both the current and total labels are set from the record only when the
                        ' current value is present; otherwise both are set to 0.
                        If Not IsDBNull(reader("App_SafaiKarChalu")) Then
                            lblSafaiKar.Text = reader("App_SafaiKarChalu")
                            lblSafaiKarTotal.Text = reader("App_SafaiKarEkun")
                        Else
                            lblSafaiKar.Text = 0
                            lblSafaiKarTotal.Text = 0
                        End If

                        If Not IsDBNull(reader("App_LatrinKarChalu")) Then
                            lblToilet.Text = reader("App_LatrinKarChalu")
                            lblToiletTotal.Text = reader("App_LatrinKarEkun")
                        Else
                            lblToilet.Text = 0
                            lblToiletTotal.Text = 0
                        End If
                        If Not IsDBNull(reader("App_AdharNumber")) Then txtAdharNumber.Text = reader("App_AdharNumber")
                        If Not IsDBNull(reader("App_MalakImage")) Then lblFileName.Text = reader("App_MalakImage")


#Region "&&&&&&&&&&&&&&&&&&&&&&  Image  &&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&"
                        ' Image files are looked up by file name in an Images folder beside the
                        ' executable.
                        Dim folderpath As String = My.Application.Info.DirectoryPath & "\Images\"
                        If lblFileName.Text <> "" Then
                            Try
                                ' The image is copied into a new Bitmap inside the Using blocks,
                                ' so the picture box keeps a copy that does not depend on the
                                ' stream and the file is released when the stream closes.
                                Using fs As New FileStream(folderpath & lblFileName.Text, FileMode.Open, FileAccess.Read)
                                    Using tmpImg As Image = Image.FromStream(fs)
                                        pbImage.Image = New Bitmap(tmpImg)
                                    End Using
                                End Using
                                pbImage.SizeMode = PictureBoxSizeMode.StretchImage
                            Catch ex As Exception
                                pbImage.Image = Nothing
                                lblFileName.Text = ""
                            End Try
                        End If
#End Region

                        If IsDBNull(reader("App_KhaliJagaDarIndex")) = True Then
                            cmbMalmattaKhaliJaga.SelectedIndex = 0
                        Else
                            cmbMalmattaKhaliJaga.SelectedIndex = reader("App_KhaliJagaDarIndex")
                        End If

                        tmpIsDiwakar = reader("App_IsDiwakar")
                        cbDiwakar.Checked = tmpIsDiwakar
                    End While
                End Using
                tmpSQL = ""
            End Using


            ' Construction rows are matched by the application serial number when lstCode has no
            ' text. When lstCode has text, its text is matched against c_ID instead.
            Dim tmpKey As String = cmbsr.Text
            If lstCode.Text = "" Then
                tmpSQL = "Select * from tblConstDetails where Const_AppID=@tmpKey and Const_AppName=@tmpName order by ID asc"
            Else
                tmpKey = lstCode.Text
                tmpSQL = "Select * from tblConstDetails where c_ID=@tmpKey and Const_AppName=@tmpName order by ID asc"
            End If
            Using command = New OleDbCommand(tmpSQL, connection)
                With command.Parameters
                    .Add(New OleDbParameter("@tmpKey", tmpKey))
                    ' The parameter name differs in case from the placeholder, but OleDb binds by
                    ' position, so this still fills the second placeholder.
                    .Add(New OleDbParameter("@tmpNAme", tmpName))
                End With
                Using reader As OleDbDataReader = command.ExecuteReader
                    ' Each row adds one item to every list, so the same index across all these
                    ' lists describes the same construction row, in ascending ID order.
                    While reader.Read
                        lstConstructionType1.Items.Add(reader("Const_Type"))
                        lstConstructionTypeSide1.Items.Add(reader("Const_Side1"))
                        lstConstructionTypeSide2.Items.Add(reader("Const_Side2"))

                        lstConYear.Items.Add(reader("Const_ConstYear"))
                        lstMajla.Items.Add(reader("Const_Majla"))
                        lstBharank.Items.Add(reader("Const_Bharank"))
                        lstConstTotalYear.Items.Add(reader("Const_TempConstTotalYEar"))
                        lstkarachedar1.Items.Add(reader("Const_KaracheDar"))
                        lstRAte.Items.Add(reader("Const_Rate"))
                        lstGhasaraRate.Items.Add(reader("Const_GhasaraRate"))
                        lstMajlaType.Items.Add(reader("Const_MajlaType"))
                        lstConstID.Items.Add(reader("Const_ConstID"))
                        lsttmpConstType.Items.Add(reader("Const_TmpConstType"))
                        lstMajlaIndex.Items.Add(reader("Const_MajlaIndex"))
                        lstBhMulya.Items.Add(reader("Const_BhMulya"))
                        lstBhMulyaAfterGhasara.Items.Add(reader("Const_BhMulyaAfterGhasara"))
                        lstConstructionTypeCatagery.Items.Add(reader("Const_ConstTypeCatagery"))
                        lstTmpMalmattaVarnanTIP.Items.Add(reader("Const_MalmattaVarnanTIP"))
                        ' khj and tmpisManoraEntry are overwritten on every row, so after the loop
                        ' they reflect only the last row read.
                        If reader("Const_ConstTypeCatagery") = "10" Then
                            khj = True
                            cmbMalmattaKhaliJaga.Text = reader("Const_Type")
                        Else : khj = False
                        End If

                        lstTmpBharank.Items.Add(reader("Const_BharankRate"))
                        If reader("Const_ConstTypeCatagery") = "13" Then
                            tmpisManoraEntry = True
                        Else : tmpisManoraEntry = False
                        End If
                    End While
                End Using
            End Using
        End Using
        ' This choice runs after the connection is closed and works from the lists filled above; a
        ' last row with category "13" selects the Manora layout.
        If tmpisManoraEntry = True Then
            BuildManoraDetails()
        Else : BuildTbl3()
        End If


        ' The three image buttons are disabled only when the splash form's admin label reads
        ' exactly "False"; any other text leaves them in their current state.
        If frmSplash.lblIsAdmin.Text = "False" Then
            btnNewImg.Enabled = False
            btnSaveImg.Enabled = False
            btnUpdateImg.Enabled = False
        End If
        Me.Cursor = Cursors.Arrow
    End Sub
End Class
