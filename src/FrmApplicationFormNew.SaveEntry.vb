' Saves a property-tax register entry from this form into the tblApplicationNew table through OLE
' DB. btnSave_Click checks the form, fills default values, runs the recalculation handlers and
' then calls SaveApplicationNEw(False) to insert the row. After that it sends an optional SMS and
' runs the image, ferkar and owner-name steps. SaveButtonFunction2023 is a shorter path with no
' checks or messages that rebuilds the tables and saves. SaveApplicationNEw builds an INSERT or an
' UPDATE that mixes inline literals with positional ? markers, runs it on the shared cnn
' connection, then reads the saved row's ID into tmpIDNo and lblCode before calling
' SaveDataFromComboToDB.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Imports System.Data.OleDb
Imports System.Collections.Generic


Partial Public Class FrmApplicationFormNew
    Inherits Form

    ''' <summary>
    ''' Checks run in a fixed order: demo row limit, owner name, Gharkul default, pending tax, at
    ''' least one construction row, then a numeric serial number. Any failed check exits before
    ''' anything is written.
    ''' </summary>
    Friend Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        ' Only when the splash form's lblGPID holds this exact value, the row count of
        ' tblApplicationNew caps saving. At 10 or more rows a message is shown and both the New
        ' and Save buttons are disabled, so this form can add no more rows.
        If frmSplash.lblGPID.Text = "101145" Then
            Dim a1 As Integer
            a1 = CheckTotalRecords("Select * from tblApplicationNew", "tblApplicationNew")
            If a1 >= 10 Then
                MsgBox("कृपया डेमो व्हर्जन मध्ये १० पेक्षां जास्त नोंदणी करणा येणार नाही, कृपया फुल व्हर्जन करून घेणे!", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली")
                btnNewImg.Enabled = False
                btnSaveImg.Enabled = False
                Exit Sub
            End If
        End If

        ' An empty owner name stops the save before the wait cursor is set, so no cursor reset is
        ' needed on this exit.
        If txtNAme.Text = "" Then
            MsgBox("कृपया मालमत्ता धारकाचे नाव टाका!", MsgBoxStyle.Critical)
            txtNAme.Focus()
            Exit Sub
        End If

        ' With nothing selected, index 0 is used, and SaveApplicationNEw maps index 0 to a False
        ' Gharkul flag.
        If cmbGharkul.SelectedIndex = -1 Then
            cmbGharkul.SelectedIndex = 0
        End If

        ' IsNumeric("") is False, so the second check below also covers empty text. Either way, a
        ' value such as "" or "12a" is stored as "0".
        If txtPendingTax.Text = "" Then
            txtPendingTax.Text = "0"
        End If
        If IsNumeric(txtPendingTax.Text) = False Then
            txtPendingTax.Text = "0"
        End If

        ' SaveApplicationNEw reads construction rows from lstConstructionType1 and its parallel
        ' lists, so a save needs at least one row.
        If lstConstructionType1.Items.Count < 1 Then
            MsgBox("कृपया कमीत कमी एक मालमत्ता वर्णन समाविष्ट करा, अथवा समोर जाता येणार नाही!", MsgBoxStyle.Critical)
            cmbConstructionType.Focus()
            Exit Sub
        End If

        ' From here on, every exit has to put the cursor back, as the serial-number failure branch
        ' does before showing its message.
        Me.Cursor = Cursors.WaitCursor

        ' The serial number must be numeric because SaveApplicationNEw assigns it to an Integer
        ' and places it unquoted in the SQL.
        If Not IsNumeric(txtSrNo.Text) Then
            Me.Cursor = Cursors.Arrow
            MsgBox("अनु क्रमांक फक्त अंकामध्ये टाका!", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली....")
            txtSrNo.Focus()
            txtSrNo.SelectAll()
            Exit Sub
        Else
            ' When automatic calculation of the total area is on, the totals are refreshed before
            ' their labels are read for saving.
            If isAutoCalcTotalJaga = True Then

                Call btnCalcTotal_Click(sender, e)

            End If
            ' Two save paths. The flag path runs Button2_Click and saves with no SMS. The other
            ' path adds the non-calculated open-land entry, rebuilds the tax table through
            ' btnBuildTable_Click, saves, and may send an SMS.
            If tmpisManoraEntry = True Then
                Call Button2_Click(sender, e)
                Call SaveApplicationNEw(False)
            Else
                Call AddNonCalculatedKhaliJaga()
                Call btnBuildTable_Click(sender, e)
                Call SaveApplicationNEw(False)

                ' The message is built after the save, so it carries the serial number and
                ' lblTotalTotal value that were just written.
                Dim strMessageSMS As String = "New namuna 8 entry added at no " & txtSrNo.Text & " tax amt " & lblTotalTotal.Text & " Team(NORRAVO)"
                ' The SMS goes out only when both login flags are True. Any exception from
                ' SendSMS1 is swallowed, so a failed send never stops the image, ferkar and
                ' owner-name steps that follow.
                If ISLoggedOTP = True And ISOTPLogin = True Then

                    Me.Cursor = Cursors.WaitCursor
                    Try
                        SendSMS1(GPMobile, strMessageSMS, "NORRAVO")
                    Catch ex As Exception
                    End Try
                    Me.Cursor = Cursors.Arrow
                End If


            End If
            ' These steps run only after the row exists and lblCode holds its ID. Disabling Save
            ' keeps this button from inserting the same entry a second time.
            btnSaveImg.Enabled = False
            Call btnUpdateImages_Click(sender, e)

            Call PrepareFerkarData(True)
            Call CheckMalakNAmeAndAdd()

            Me.Cursor = Cursors.Arrow

            MsgBox("नमुना साठविण्यात आला आहे!", MsgBoxStyle.Information)
        End If
    End Sub
    ''' <summary>
    ''' Applies the same defaults as btnSave_Click but has no name, list or serial-number checks and
    ''' shows no messages. Callers must make sure txtSrNo is numeric, because SaveApplicationNEw
    ''' converts it to an Integer.
    ''' </summary>
    Sub SaveButtonFunction2023()
        If cmbGharkul.SelectedIndex = -1 Then
            cmbGharkul.SelectedIndex = 0
        End If

        If txtPendingTax.Text = "" Then
            txtPendingTax.Text = "0"
        End If
        If IsNumeric(txtPendingTax.Text) = False Then
            txtPendingTax.Text = "0"
        End If

        Me.Cursor = Cursors.WaitCursor
        ' Uses AutoCalcTotalJaga2023 here, while btnSave_Click runs the btnCalcTotal_Click
        ' handler.
        If isAutoCalcTotalJaga = True Then
            Call AutoCalcTotalJaga2023()

        End If
        ' With the flag set, nothing is saved on this path; only the Save button is disabled and
        ' the cursor is restored.
        If tmpisManoraEntry = True Then
        Else
            Call BuildTbl3()

            Call SetOption()
            ' These three lists are cleared before the save. SaveApplicationNEw does not read any
            ' of them.
            lstKaracheDar.Items.Clear()
            lstBhandwaliMulya.Items.Clear()
            lstFillGhasaraRate.Items.Clear()
            Call SaveApplicationNEw(False)
        End If
        btnSaveImg.Enabled = False
        Me.Cursor = Cursors.Arrow


    End Sub
    ''' <summary>
    ''' UpdateMode False inserts a new row. True updates the row whose App_SrNo, App_Village and id
    ''' match cmbsr, the chosen village and lstCode. The connection is closed first and reopened
    ''' only after the SQL and its values are ready.
    ''' </summary>
    Private Sub SaveApplicationNEw(UpdateMode As Boolean)

        DisconnectDatabase()
        Dim cmd1 As OleDbCommand = Nothing
        Dim strSQL As String = ""
        Dim sqlValues As New List(Of Object)
        Dim tmpImageFileName As String = ""
        Dim tmpImageFileNameCad As String = ""
        Dim tmpConstructionType1 As String = ""
        Dim tmpConstructionType2 As String = ""
        Dim tmpConstructionType1Side1 As String = ""
        Dim tmpConstructionType1Side2 As String = ""
        Dim tmpConstructionType2Side1 As String = ""
        Dim tmpConstructionType2Side2 As String = ""
        Dim tmpConstructionType3 As String = ""
        Dim tmpConstructionType3Side1 As String = ""
        Dim tmpConstructionType3Side2 As String = ""
        Dim tmpConstructionType1Type As String = ""
        Dim tmpConstructionType2Type As String = ""
        Dim tmpConstructionType3Type As String = ""


        Dim tmpIsDiwakar As Boolean
        ' tmpIsDiwakar follows cbDiwakar.Checked and is written inline into the INSERT.
        If cbDiwakar.Checked = True Then
            tmpIsDiwakar = True
        ElseIf cbDiwakar.Checked = False Then
            tmpIsDiwakar = False
        Else
            tmpIsDiwakar = True
        End If
        Dim tmpFixTax As Double = 0.0
        ' Non-numeric fix-tax text becomes 0 before it is read. The amount is captured into
        ' tmpFixTax before the unchecked reset below, so App_FixTaxAmt keeps the typed amount even
        ' when the box is cleared to 0.
        If IsNumeric(txtFixTax.Text) = False Then
            txtFixTax.Text = 0
        End If
        tmpFixTax = txtFixTax.Text
        ' Converting CheckState to Boolean gives False only for Unchecked. Checked (1) and
        ' Indeterminate (2) both give True.
        Dim tmpCbFixTax As Boolean = CbFixTax.CheckState
        If CbFixTax.Checked = False Then
            txtFixTax.Text = 0
        End If

        ' Copies up to three rows, taking the same index from four parallel lists. The side and
        ' category lists must hold at least as many items as lstConstructionType1, or the indexing
        ' throws. Four or more rows fall through to the Else branch, which blanks every slot.
        If lstConstructionType1.Items.Count = 1 Then
            tmpConstructionType1 = lstConstructionType1.Items(0)
            tmpConstructionType1Side1 = lstConstructionTypeSide1.Items(0)
            tmpConstructionType1Side2 = lstConstructionTypeSide2.Items(0)
            tmpConstructionType1Type = lstConstructionTypeCatagery.Items(0)

        ElseIf lstConstructionType1.Items.Count = 2 Then
            tmpConstructionType1 = lstConstructionType1.Items(0)
            tmpConstructionType1Side1 = lstConstructionTypeSide1.Items(0)
            tmpConstructionType1Side2 = lstConstructionTypeSide2.Items(0)
            tmpConstructionType1Type = lstConstructionTypeCatagery.Items(0)

            tmpConstructionType2 = lstConstructionType1.Items(1)
            tmpConstructionType2Side1 = lstConstructionTypeSide1.Items(1)
            tmpConstructionType2Side2 = lstConstructionTypeSide2.Items(1)
            tmpConstructionType2Type = lstConstructionTypeCatagery.Items(1)
        ElseIf lstConstructionType1.Items.Count = 3 Then
            tmpConstructionType1 = lstConstructionType1.Items(0)
            tmpConstructionType1Side1 = lstConstructionTypeSide1.Items(0)
            tmpConstructionType1Side2 = lstConstructionTypeSide2.Items(0)
            tmpConstructionType1Type = lstConstructionTypeCatagery.Items(0)

            tmpConstructionType2 = lstConstructionType1.Items(1)
            tmpConstructionType2Side1 = lstConstructionTypeSide1.Items(1)
            tmpConstructionType2Side2 = lstConstructionTypeSide2.Items(1)
            tmpConstructionType2Type = lstConstructionTypeCatagery.Items(1)

            tmpConstructionType3 = lstConstructionType1.Items(2)
            tmpConstructionType3Side1 = lstConstructionTypeSide1.Items(2)
            tmpConstructionType3Side2 = lstConstructionTypeSide2.Items(2)
            tmpConstructionType3Type = lstConstructionTypeCatagery.Items(2)
        Else
            tmpConstructionType1 = ""
            tmpConstructionType1Side1 = ""
            tmpConstructionType1Side2 = ""
            tmpConstructionType2 = ""
            tmpConstructionType2Side1 = ""
            tmpConstructionType2Side2 = ""
            tmpConstructionType3 = ""
            tmpConstructionType3Side1 = ""
            tmpConstructionType3Side2 = ""
            tmpConstructionType1Type = ""
            tmpConstructionType2Type = ""
            tmpConstructionType3Type = ""

        End If
        Dim tmpIsGharkul As Boolean = False
        ' Only index 1 gives True. Index 0, index 2 and any other value give False.
        If cmbGharkul.SelectedIndex = 0 Or cmbGharkul.SelectedIndex = 2 Then
            tmpIsGharkul = False
        ElseIf cmbGharkul.SelectedIndex = 1 Then
            tmpIsGharkul = True
        Else
            tmpIsGharkul = False
        End If

        btnSaveImg.Enabled = False
        Dim tmpAppDate As Date = Date.Now.Date
        ' This Integer conversion throws on non-numeric text. The value goes in quoted as App_SRID
        ' and App_ID and unquoted as App_SrNo.
        Dim tmpSrID As Integer = txtSrNo.Text
        ' District, taluka and gram are not read from controls. They come from DecodeString
        ' applied to the shared variables.
        Dim tmpAppDistrict As String = DecodeString(VarDist)
        Dim tmpAppTaluka As String = DecodeString(VarTaluka)
        Dim tmpAppGram As String = DecodeString(varGram)
        Dim tmpAppVillage As String = cmbVillage.Text
        Dim tmpAppName As String = txtNAme.Text
        Dim tmpAppRoadNAme As String = txtRoadName.Text
        Dim tmpAppBhogwatDarName As String = txtBhogwatdar.Text
        Dim tmpAppWifeName As String = txtWifeName.Text
        Dim tmpChatursima1 As String = txtChatrusima1.Text
        Dim tmpChatursima2 As String = txtChatrusima2.Text
        Dim tmpChatursima3 As String = txtChatrusima3.Text
        Dim tmpChatursima4 As String = txtChatrusima4.Text
        Dim tmpAppWaterConnection As String = cmbWaterConnection.Text
        Dim tmpAppWaterConnection1 As String = cmbWaterConnection1.Text
        Dim tmpPropertyNo As String = txtPropNo.Text
        Dim tmpLblPropNo As String = lblPropertyNo.Text
        ' Blank Aadhaar, mobile and owner-ID boxes get placeholder text written back into the
        ' controls. The values list below reads the controls, so the placeholders are what gets
        ' stored.
        If txtAdharNumber.Text = "" Then
            txtAdharNumber.Text = "-"
        End If
        If txtMobileNumber.Text = "" Then
            txtMobileNumber.Text = " "
        End If

        If txtMalakID.Text = "" Then
            txtMalakID.Text = "0"
        End If
        If tmpAppWaterConnection1 = "" Then
            tmpAppWaterConnection1 = " "
        End If

        Dim tmpShera As String = txtShera.Text
        tmpImageFileName = lblFileName.Text
        tmpImageFileNameCad = lblFileNameCad.Text


        ' Sums the six tax-total labels, and CDbl throws if any label is not numeric. Example: 100
        ' + 20 + 30 + 40 + 10 + 5 = 205 goes to App_TotalGrossTax. With a panipatti total of 40,
        ' App_TaxTotalWoPani receives 205 - 40 = 165.
        Dim tmpFinalTotalTax As Double = CDbl(lblGhgarpattiTotal.Text) + CDbl(lblDiwabattiTotal.Text) + CDbl(lblArogyakarTotal.Text) + CDbl(lblPanipattiTotal.Text) + CDbl(lblSafaiKarTotal.Text) + CDbl(lblToiletTotal.Text)

        ' OLE DB binds ? markers by position, not by name. The values added to sqlValues must
        ' follow the exact order of the ? markers after the inline literals are removed. A new
        ' column needs its marker and its value at matching places. Dates go in as yyyy-MM-dd
        ' between # delimiters.
        If UpdateMode = False Then


            strSQL = "Insert into tblApplicationNew(App_SRID,App_ID,App_Date,App_Sun1,App_Sun2,App_District,App_Taluka,App_Gram,App_Village,App_SrNo,App_PropertyNo,App_Name,App_RoadName,App_BhogwatdarName," _
              & "App_CTSurveyNo,App_ConstructionYear,App_ConstructionTotalYear,App_ConstructionArea1,App_ConstructionArea2,App_ConstructionType1,App_ConstructionType1Side1," _
              & "App_ConstructionType1Side2,App_ConstructionType1Type,App_ConstructionType2,App_ConstructionType2Side1,App_ConstructionType2Side2,App_ConstructionType2Type,App_txtFirstFloorSide1," _
              & "App_txtFirstFloorSide2,App_txtSecondFloorSide1,App_txtSecondFloorSide2,App_WaterConnection,App_Latrin,App_Udyog,App_Vyavsay,App_NoTax,App_Gharkul,App_Gotha,App_LastUpdateDate,App_1,App_2,App_3,App_4,App_5,App_6,App_7,App_8,App_9,App_9_Total" _
              & ",App_10,App_10_total1,App_10_total2,App_11,App_11_total1,App_11_total2,App_12,App_12_total1,App_12_total2,App_13,App_14,App_15,App_15_Total1,App_15_Total2,App_16,App_16_total1,App_16_total2," _
              & "App_17,App_17_Total1,App_17_Total2,App_18,App_18_Total1,App_18_Total2,App_19,App_19_total1,App_19_total2,App_20,App_20_total1,App_20_total2,App_21,App_21_Total1," _
              & "App_21_Total2,App_ConstructionYear1,App_ConstructionTotalYear1,App_WifeName,App_Chatrusima1," _
              & "App_Chatrusima2,App_Chatrusima3,App_Chatrusima4,App_shera,App_Nivasi,App_Vanijya,App_Audyogik,App_WaterConnectionIndex," _
              & "App_TotalGharpatti,App_TotalDiwabatti,App_TotalHelthTax,App_TotalPanipatti,App_TotalGrossTax,App_TotalArea,App_TaxTotalWoPani,App_PendingDiwabatti,App_PendingGharpatti,App_MobileNumber,App_MalakID,App_SafaiKarChalu,App_SafaiKarEkun,App_IsSafaiKar,App_LatrinKarChalu,App_LatrinKarEkun,App_IsLatrinKar,App_AdharNumber,App_MalakImage" _
              & ",App_KhaliJagaDarIndex,App_WaterConnection1,App_20_1,App_20_total1_1,App_WaterConnectionIndex1,App_IsDiwakar,App_MalakImageCad,App_FixTax,App_FixTaxAmt)" _
            & "values('" & tmpSrID & "','" & tmpSrID & "',#" & Format(Date.Now, "yyyy-MM-dd") & "#,?,?,?,?,?,?," _
              & "" & tmpSrID & ",?,?,?,?," _
              & "?,?,?,?,?," _
              & "?,?,?,?,?,?,?,?," _
              & "?,?,?,?," _
              & "?,?,false,false," & CBool(cbNoTax.CheckState) & "," & tmpIsGharkul & ",false,#" & Format(Date.Now, "yyyy-MM-dd") & "#" _
              & ",?,?,?,?,?,?," _
              & "?,?,?,?," _
              & "?,?,?," _
              & "?,?,?," _
              & "?,?,?," _
              & "?,?," _
              & "?,?,?," _
              & "?,'" & ComboBox1.SelectedIndex & "'," _
              & "?,?,?,?," _
              & "?,?,'0',?,?,'0',?,?,'0',?,?,'0'," _
              & "?,?,?,?,?,?,?,?," _
              & "False,False,False,'" & cmbWaterConnection.SelectedIndex & "',?,?,?,?,'" & tmpFinalTotalTax & "',?,'" & tmpFinalTotalTax - lblPanipattiTotal.Text & "','0',?,?,?,?,?," & cbSafaiKar.Checked & ",?,?," & cbToiletKar.Checked & ",?,?," & cmbMalmattaKhaliJaga.SelectedIndex & ",?,?,?," & cmbWaterConnection1.SelectedIndex & "," & tmpIsDiwakar & ",?," & tmpCbFixTax & "," & tmpFixTax & ")"

            ' Insert order begins with this form's txtSun1 and txtSun2. Some values appear twice,
            ' such as lblSafaiKarTotal and lblToiletTotal, because two columns each receive the
            ' same value.
            sqlValues.AddRange(New Object() {txtSun1.Text, txtSun2.Text, tmpAppDistrict, tmpAppTaluka, tmpAppGram, tmpAppVillage,
                txtPropNo.Text, txtNAme.Text, tmpAppRoadNAme, tmpAppBhogwatDarName,
                txtCTsurveyNo.Text, txtConstructionYear.Text, txtConstructionTotalYear.Text, txtConstructionArea1.Text, txtConstructionArea2.Text,
                tmpConstructionType1, tmpConstructionType1Side1, tmpConstructionType1Side2, tmpConstructionType1Type, tmpConstructionType2, tmpConstructionType2Side1, tmpConstructionType2Side2, tmpConstructionType2Type,
                txtFirstFloorSide1.Text, txtFirstFloorSide2.Text, txtSecondFloorSide1.Text, txtSecondFloorSide2.Text,
                tmpAppWaterConnection, cmbLatrin.Text,
                lblsrno.Text, tmpAppRoadNAme, lblCitySurvey.Text, tmpLblPropNo, txtNAme.Text, tmpAppBhogwatDarName,
                lblMalmattaVarnan.Text, lblConstructionYear.Text, lblAreaSqFT.Text, lblAreaSqMeterTotal.Text,
                lblJaminSqFT.Text, lblJaminSqMeter.Text, lblJaminTotal.Text,
                lblBuildingRateSqFT.Text, lblBuildingRateSqMeter.Text, lblImaratTotal.Text,
                lblConstructionRateSqFT.Text, lblConstructionRateSqMeter.Text, lblConstructionTotal.Text,
                lblGhasaraRate.Text, lblBuildingBharank.Text,
                lblBhandwaliMulya.Text, lblBhandwaliMulyTotal.Text, txtPendingTax.Text,
                lblKarachaDar.Text,
                txtConstArea_1.Text, lblGharpatti.Text, lblGhgarpattiTotal.Text, txtConstructionArea_2.Text,
                lblDiwabatti.Text, lblDiwabattiTotal.Text, lblArogyakar.Text, lblArogyakarTotal.Text, lblPaniPatti.Text, lblPanipattiTotal.Text, lblTotal.Text, lblTotalTotal.Text,
                txtConstructionYear1.Text, txtConstructionTotalYear1.Text, txtWifeName.Text, tmpChatursima1, tmpChatursima2, tmpChatursima3, tmpChatursima4, tmpShera,
                lblGhgarpattiTotal.Text, lblDiwabattiTotal.Text, lblArogyakarTotal.Text, lblPanipattiTotal.Text,
                txtTotalArea.Text,
                txtPendingTax.Text, txtMobileNumber.Text, txtMalakID.Text, lblSafaiKarTotal.Text, lblSafaiKarTotal.Text,
                lblToiletTotal.Text, lblToiletTotal.Text,
                txtAdharNumber.Text, tmpImageFileName,
                tmpAppWaterConnection1, lblPaniPattiSpecial.Text, lblPanipattiTotalSpecial.Text,
                tmpImageFileNameCad})

        Else

            ' The update takes App_Date from the dt1 picker, not today's date. Its WHERE clause
            ' uses the last three values in the list, so the row found by the cmbsr number gets
            ' App_SrNo from txtSrNo.
            strSQL = "Update tblApplicationNew set App_SRID=?,App_ID=?,App_Date=#" & Format(dt1.Value, "yyyy-MM-dd") & "#,App_Sun1=?,App_Sun2=?,App_District=?,App_Taluka=?,App_Gram=?,App_Village=?,App_SrNo=" & tmpSrID & ",App_PropertyNo=?,App_Name=?,App_RoadName=?,App_BhogwatdarName=?," _
            & "App_CTSurveyNo=?,App_ConstructionYear=?,App_ConstructionTotalYear=?,App_ConstructionArea1=?,App_ConstructionArea2=?,App_ConstructionType1=?,App_ConstructionType1Side1=?,App_ConstructionType1Side2=?,App_ConstructionType1Type=?,App_ConstructionType2=?,App_ConstructionType2Side1=?,App_ConstructionType2Side2=?,App_ConstructionType2Type=?,App_txtFirstFloorSide1=?,App_txtFirstFloorSide2=?,App_txtSecondFloorSide1=?,App_txtSecondFloorSide2=?,App_WaterConnection=?,App_WaterConnection1=?,App_Latrin=?,App_Udyog=False,App_Vyavsay=False,App_NoTax=" & CBool(cbNoTax.CheckState) & ",App_Gharkul=" & tmpIsGharkul & ",App_Gotha=false,App_LastUpdateDate=#" & Format(Date.Now, "yyyy-MM-dd") & "#," _
            & "App_1=?,App_2=?,App_3=?,App_4=?,App_5=?,App_6=?,App_7=?,App_8=?,App_9=?,App_9_Total=?,App_10=?,App_10_total1=? ,App_10_total2=?,App_11=?,App_11_total1=?,App_11_total2=?,App_12=?,App_12_total1=?,App_12_total2=?,App_13=?,App_14=?,App_15=?,App_15_Total1=?,App_15_Total2=?,App_16=?,App_17=?,App_17_Total1=?,App_18=?,App_18_Total1=?,App_18_Total2='0',App_19=?,App_19_total1=?,App_19_total2='0',App_20=?,App_20_total1=?,App_20_1=?,App_20_total1_1=?,App_20_total2='0',App_21=?,App_21_Total1=?,App_21_Total2='0',App_ConstructionYear1=?,App_ConstructionTotalYear1=?,App_WifeName=?,App_Chatrusima1=?,App_Chatrusima2=?,App_Chatrusima3=?,App_Chatrusima4=?,App_shera=?,App_Nivasi=False,App_Vanijya=False,App_Audyogik=False,App_WaterConnectionIndex='" & cmbWaterConnection.SelectedIndex & "',App_WaterConnectionIndex1='" & cmbWaterConnection1.SelectedIndex & "',App_TotalGharpatti=?,App_TotalDiwabatti=?,App_TotalHelthTax=?,App_TotalPanipatti=?,App_TotalGrossTax='" & tmpFinalTotalTax & "',App_TotalArea=?,App_TaxTotalWoPani='" & tmpFinalTotalTax - lblPanipattiTotal.Text & "',App_16_total1='" & ComboBox1.SelectedIndex & "',App_16_total2=?,App_17_total2=?,App_MobileNumber=?,App_MalakID=?,App_SafaiKarChalu=?,App_SafaiKarEkun=?,App_IsSafaiKar=" & cbSafaiKar.Checked & ",App_LatrinKarChalu=?,App_LatrinKarEkun=?,App_IsLatrinKar=" & cbToiletKar.Checked & ", App_AdharNumber=?,App_MalakImage=?,App_KhaliJagaDarIndex=" & cmbMalmattaKhaliJaga.SelectedIndex & ", App_IsDiwakar=" & cbDiwakar.Checked & ",App_MalakImageCad=?,App_FixTax=" & tmpCbFixTax & ",App_FixTaxAmt=" & tmpFixTax & " where App_SrNo=? And App_Village=? And id=?"

            ' The order here differs from the insert. Sun values come from frmSplash, and the
            ' second water connection follows the first. CDbl(cmbsr.Text) and CInt(lstCode.Text)
            ' throw if those texts are not numeric.
            sqlValues.AddRange(New Object() {txtSrNo.Text, txtSrNo.Text, frmSplash.txtSun1.Text, frmSplash.txtSun2.Text, tmpAppDistrict, tmpAppTaluka, tmpAppGram, tmpAppVillage,
                txtPropNo.Text, txtNAme.Text, tmpAppRoadNAme, tmpAppBhogwatDarName,
                txtCTsurveyNo.Text, txtConstructionYear.Text, txtConstructionTotalYear.Text, txtConstructionArea1.Text, txtConstructionArea2.Text,
                tmpConstructionType1, tmpConstructionType1Side1, tmpConstructionType1Side2, tmpConstructionType1Type, tmpConstructionType2, tmpConstructionType2Side1, tmpConstructionType2Side2, tmpConstructionType2Type,
                txtFirstFloorSide1.Text, txtFirstFloorSide2.Text, txtSecondFloorSide1.Text, txtSecondFloorSide2.Text,
                tmpAppWaterConnection, tmpAppWaterConnection1, cmbLatrin.Text,
                lblsrno.Text, tmpAppRoadNAme, lblCitySurvey.Text, tmpLblPropNo, txtNAme.Text, tmpAppBhogwatDarName,
                lblMalmattaVarnan.Text, lblConstructionYear.Text, lblAreaSqFT.Text, lblAreaSqMeterTotal.Text,
                lblJaminSqFT.Text, lblJaminSqMeter.Text, lblJaminTotal.Text,
                lblBuildingRateSqFT.Text, lblBuildingRateSqMeter.Text, lblImaratTotal.Text,
                lblConstructionRateSqFT.Text, lblConstructionRateSqMeter.Text, lblConstructionTotal.Text,
                lblGhasaraRate.Text, lblBuildingBharank.Text,
                lblBhandwaliMulya.Text, lblBhandwaliMulyTotal.Text, txtPendingTax.Text,
                lblKarachaDar.Text, lblGharpatti.Text, lblGhgarpattiTotal.Text,
                lblDiwabatti.Text, lblDiwabattiTotal.Text, lblArogyakar.Text, lblArogyakarTotal.Text,
                lblPaniPatti.Text, lblPanipattiTotal.Text, lblPaniPattiSpecial.Text, lblPanipattiTotalSpecial.Text,
                lblTotal.Text, lblTotalTotal.Text,
                txtConstructionYear1.Text, txtConstructionTotalYear1.Text, txtWifeName.Text, tmpChatursima1, tmpChatursima2, tmpChatursima3, tmpChatursima4, tmpShera,
                lblGhgarpattiTotal.Text, lblDiwabattiTotal.Text, lblArogyakarTotal.Text, lblPanipattiTotal.Text,
                txtTotalArea.Text, txtConstArea_1.Text, txtConstructionArea_2.Text,
                txtMobileNumber.Text, txtMalakID.Text, lblSafaiKarTotal.Text, lblSafaiKarTotal.Text,
                lblToiletTotal.Text, lblToiletTotal.Text,
                txtAdharNumber.Text, tmpImageFileName, tmpImageFileNameCad,
                CDbl(cmbsr.Text), tmpAppVillage, CInt(lstCode.Text)})
        End If
        ConnectToDatabase()
        cmd1 = New OleDbCommand(strSQL, cnn)

        ' Each value becomes a parameter whose OLE DB type is inferred from the object. Most
        ' values here are strings, so the column types rely on the database converting them.
        For Each sqlValue As Object In sqlValues
            cmd1.Parameters.Add(New OleDbParameter("?", sqlValue))
        Next
        ' There is no Try block, so a database error goes straight to the caller and skips the ID
        ' lookup and the field resets.
        cmd1.ExecuteNonQuery()
        cmd1.Dispose()
        cmd1 = Nothing
        If cnn.State = ConnectionState.Open Then
            cnn.Close()
        End If
        DisconnectDatabase()
        UpdateMode = False
        ' The saved row is found again by serial number, owner name and village, with name and
        ' village passed to CheckFieldDataWithVar as separate values. UpdateMode has just been set
        ' to False, so SaveDataFromComboToDB always receives False here.
        tmpIDNo = CheckFieldDataWithVar("tblApplicationNEw", "ID", "Where App_SrNo=" & tmpSrID & " And app_Name=@TmpVar1 And App_Village=@TmpVar2", txtNAme.Text, tmpAppVillage)
        lblCode.Text = tmpIDNo
        Call SaveDataFromComboToDB(UpdateMode)
        ' Clears the single-row construction inputs for the next entry. The construction lists
        ' themselves are left alone.
        cmbConstructionType.SelectedIndex = -1
        txtConstructionTypeSide1.Text = ""
        txtConstructionTypeSide2.Text = ""
        txtConYear.SelectedIndex = -1
        cmbMajla.SelectedIndex = -1
        cmbBharank.SelectedIndex = -1

        If cnn.State = ConnectionState.Open Then
            cnn.Close()
        End If

    End Sub
    Private Sub SetOption()
    End Sub
    ''' <summary>
    ''' Text that is blank after trimming is ignored. Any other text on leaving the taluka box is
    ''' passed to SearchAndAddTaluka.
    ''' </summary>
    Private Sub cmbTaluka_LostFocus(sender As Object, e As EventArgs)
        If cmbTaluka.Text.Trim = "" Then
            Exit Sub
        Else
            SearchAndAddTaluka()

        End If
    End Sub
End Class
