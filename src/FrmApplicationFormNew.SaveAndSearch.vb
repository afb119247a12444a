Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports ClosedXML.Excel
Imports System.Data.SqlClient

Partial Public Class FrmApplicationFormNew
    Inherits System.Windows.Forms.Form

#Region "Save Application"
    ''' <summary>
    ''' Saves one property application row to tblApplicationNew and fills search lists that pick
    ''' which row a later update targets. SaveApplicationNEw1 either inserts or updates, depending
    ''' on UpdateMode. It reads up to three construction-type entries from four parallel list boxes
    ''' and the computed tax labels, then binds everything as positional OLE DB parameters on the
    ''' shared cnn connection. It then looks up the saved row's ID into tmpIDNo and lblCode and
    ''' calls SaveDataFromComboToDB. txtSearch_KeyUp fills cmbList, cmbsr and lstCode in step, and
    ''' the update's WHERE clause reads cmbsr.Text and lstCode.Text from those lists.
    ''' </summary>
    Private Sub SaveApplicationNEw1(UpdateMode As Boolean)
        Dim cmd As OleDbCommand = Nothing
        Dim strSQL As String = ""
        Dim sqlValues As New List(Of Object)
        ' Each construction-type slot starts as an empty string, so any slot not filled below is
        ' saved as "".
        Dim tmpNivasi1 As String = ""
        Dim tmpNivasi2 As String = ""
        Dim tmpNivasi3 As String = ""

        Dim tmpNivasi1Side1 As String = ""
        Dim tmpNivasi1Side2 As String = ""

        Dim tmpNivasi2Side1 As String = ""
        Dim tmpNivasi2Side2 As String = ""

        Dim tmpNivasi3Side1 As String = ""
        Dim tmpNivasi3Side2 As String = ""

        Dim tmpNivasi1Catagery As String = ""
        Dim tmpNivasi2Catagery As String = ""
        Dim tmpNivasi3Catagery As String = ""

        ' The four list boxes are read by the same index, so the Side1, Side2 and category lists
        ' must each hold at least as many items as lstConstructionType1, or Items(i) throws. With
        ' two entries, slots 1 and 2 are filled and slot 3 stays "". With zero entries, or four or
        ' more, the Else branch leaves every slot empty.
        If lstConstructionType1.Items.Count = 1 Then
            tmpNivasi1 = lstConstructionType1.Items(0)
            tmpNivasi1Side1 = lstConstructionTypeSide1.Items(0)
            tmpNivasi1Side2 = lstConstructionTypeSide2.Items(0)
            tmpNivasi1Catagery = lstConstructionTypeCatagery.Items(0)
        ElseIf lstConstructionType1.Items.Count = 2 Then
            tmpNivasi1 = lstConstructionType1.Items(0)
            tmpNivasi1Side1 = lstConstructionTypeSide1.Items(0)
            tmpNivasi1Side2 = lstConstructionTypeSide2.Items(0)
            tmpNivasi1Catagery = lstConstructionTypeCatagery.Items(0)

            tmpNivasi2 = lstConstructionType1.Items(1)
            tmpNivasi2Side1 = lstConstructionTypeSide1.Items(1)
            tmpNivasi2Side2 = lstConstructionTypeSide2.Items(1)
            tmpNivasi2Catagery = lstConstructionTypeCatagery.Items(1)
        ElseIf lstConstructionType1.Items.Count = 3 Then
            tmpNivasi1 = lstConstructionType1.Items(0)
            tmpNivasi1Side1 = lstConstructionTypeSide1.Items(0)
            tmpNivasi1Side2 = lstConstructionTypeSide2.Items(0)
            tmpNivasi1Catagery = lstConstructionTypeCatagery.Items(0)

            tmpNivasi2 = lstConstructionType1.Items(1)
            tmpNivasi2Side1 = lstConstructionTypeSide1.Items(1)
            tmpNivasi2Side2 = lstConstructionTypeSide2.Items(1)
            tmpNivasi2Catagery = lstConstructionTypeCatagery.Items(1)

            tmpNivasi3 = lstConstructionType1.Items(2)
            tmpNivasi3Side1 = lstConstructionTypeSide1.Items(2)
            tmpNivasi3Side2 = lstConstructionTypeSide2.Items(2)
            tmpNivasi3Catagery = lstConstructionTypeCatagery.Items(2)
        Else
            tmpNivasi1 = ""
            tmpNivasi1Side1 = ""
            tmpNivasi1Side2 = ""
            tmpNivasi2 = ""
            tmpNivasi2Side1 = ""
            tmpNivasi2Side2 = ""
            tmpNivasi3 = ""
            tmpNivasi3Side1 = ""
            tmpNivasi3Side2 = ""

            tmpNivasi1Catagery = ""
            tmpNivasi2Catagery = ""
            tmpNivasi3Catagery = ""
        End If
        ' The save button is disabled before any conversion or database work starts.
        btnSaveImg.Enabled = False
        Dim tmpdate As Date = Date.Now.Date
        ' The Text to Integer conversion is implicit, so a non-numeric serial number throws
        ' InvalidCastException before anything is written.
        Dim tmpSr As Integer = txtSrNo.Text

        Dim tmpAppDistrict As String = DecodeString(VarDist)
        Dim tmpAppTaluka As String = DecodeString(VarTaluka)
        Dim tmpAppGram As String = DecodeString(varGram)
        Dim tmpAppVillage As String = cmbVillage.Text
        Dim tmpAppName As String = txtNAme.Text
        Dim tmpAppRoadName As String = txtRoadName.Text
        Dim tmpAppBhogwatDarName As String = txtBhogwatdar.Text
        Dim tmpAppWifeName As String = txtWifeName.Text
        Dim tmpChatursima1 As String = txtChatrusima1.Text
        Dim tmpChatursima2 As String = txtChatrusima2.Text
        Dim tmpChatursima3 As String = txtChatrusima3.Text
        Dim tmpChatursima4 As String = txtChatrusima4.Text

        Dim tmpShera As String = txtShera.Text

        ' This is the sum of the four tax-total labels, and CDbl throws if any label is not
        ' numeric. For example, labels of 100, 20, 15 and 50 give 185. App_TaxTotalWoPani then
        ' receives 185 - 50 = 135.
        Dim tmpTotalTotal As Double = CDbl(lblGhgarpattiTotal.Text) + CDbl(lblDiwabattiTotal.Text) + CDbl(lblArogyakarTotal.Text) + CDbl(lblPanipattiTotal.Text)
        If UpdateMode = False Then
            ' OLE DB binds "?" markers strictly by position. The columns filled with literal
            ' false, '0' or the concatenated cbNoTax.Checked value (which becomes True or False in
            ' the SQL text) have no marker, so the value list below skips them. Adding a column
            ' means adding its name, a marker at the same position and a value at the same index.
            strSQL = "Insert into tblApplicationNew(App_SRID,App_ID,App_Date,App_Sun1,App_Sun2,App_District,App_Taluka,App_Gram,App_Village,App_SrNo,App_PropertyNo,App_Name,App_RoadName,App_BhogwatdarName,App_CTSurveyNo,App_ConstructionYear,App_ConstructionTotalYear,App_ConstructionArea1,App_ConstructionArea2,App_ConstructionType1,App_ConstructionType1Side1,App_ConstructionType1Side2,App_ConstructionType1Type,App_ConstructionType2,App_ConstructionType2Side1,App_ConstructionType2Side2,App_ConstructionType2Type,App_txtFirstFloorSide1,App_txtFirstFloorSide2,App_txtSecondFloorSide1,App_txtSecondFloorSide2,App_WaterConnection,App_Latrin,App_Udyog,App_Vyavsay,App_NoTax,App_Gharkul,App_Gotha,App_LastUpdateDate,App_1,App_2,App_3,App_4,App_5,App_6,App_7,App_8,App_9,App_9_Total,App_10,App_10_total1,App_10_total2,App_11,App_11_total1,App_11_total2,App_12,App_12_total1,App_12_total2,App_13,App_14,App_15,App_15_Total1,App_15_Total2,App_16,App_16_total1,App_16_total2,App_17,App_17_Total1,App_17_Total2,App_18,App_18_Total1,App_18_Total2,App_19,App_19_total1,App_19_total2,App_20,App_20_total1,App_20_total2,App_21,App_21_Total1,App_21_Total2,App_ConstructionYear1,App_ConstructionTotalYear1,App_WifeName,App_Chatrusima1,App_Chatrusima2,App_Chatrusima3,App_Chatrusima4,App_shera,App_Nivasi,App_Vanijya,App_Audyogik,App_WaterConnectionIndex,App_TotalGharpatti,App_TotalDiwabatti,App_TotalHelthTax,App_TotalPanipatti,App_TotalGrossTax,App_TotalArea,App_TaxTotalWoPani,App_PendingDiwabatti,App_PendingGharpatti)" & _
                                                                    "values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,false,false," & cbNoTax.Checked & ",false,false,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'0',?,?,'0',?,?,'0',?,?,'0',?,?,?,?,?,?,?,?,False,False,False,?,?,?,?,?,?,?,?,'0',?)"
            ' tmpSr fills both App_SRID and App_ID. On insert, App_Date and App_LastUpdateDate
            ' both take today's date, and the Sun values come from this form's own text boxes.
            sqlValues.AddRange(New Object() {tmpSr, tmpSr, Date.Now.Date, txtSun1.Text, txtSun2.Text, tmpAppDistrict, tmpAppTaluka, tmpAppGram, tmpAppVillage, txtSrNo.Text, txtPropNo.Text, txtNAme.Text, tmpAppRoadName, tmpAppBhogwatDarName, txtCTsurveyNo.Text, txtConstructionYear.Text, txtConstructionTotalYear.Text, txtConstructionArea1.Text, txtConstructionArea2.Text, tmpNivasi1, tmpNivasi1Side1, tmpNivasi1Side2, tmpNivasi1Catagery, tmpNivasi2, tmpNivasi2Side1, tmpNivasi2Side2, tmpNivasi2Catagery, txtFirstFloorSide1.Text, txtFirstFloorSide2.Text, txtSecondFloorSide1.Text, txtSecondFloorSide2.Text, cmbWaterConnection.Text, cmbLatrin.Text, Date.Now.Date, lblsrno.Text, tmpAppRoadName, lblCitySurvey.Text, lblPropertyNo.Text, txtNAme.Text, tmpAppBhogwatDarName, lblMalmattaVarnan.Text, lblConstructionYear.Text, lblAreaSqFT.Text, lblAreaSqMeterTotal.Text, lblJaminSqFT.Text, lblJaminSqMeter.Text, lblJaminTotal.Text, lblBuildingRateSqFT.Text, lblBuildingRateSqMeter.Text, lblImaratTotal.Text, lblConstructionRateSqFT.Text, lblConstructionRateSqMeter.Text, lblConstructionTotal.Text, lblGhasaraRate.Text, lblBuildingBharank.Text, lblBhandwaliMulya.Text, lblBhandwaliMulyTotal.Text, txtPendingTax.Text, lblKarachaDar.Text, ComboBox1.SelectedIndex, txtConstArea_1.Text, lblGharpatti.Text, lblGhgarpattiTotal.Text, txtConstructionArea_2.Text, lblDiwabatti.Text, lblDiwabattiTotal.Text, lblArogyakar.Text, lblArogyakarTotal.Text, lblPaniPatti.Text, lblPanipattiTotal.Text, lblTotal.Text, lblTotalTotal.Text, txtConstructionYear1.Text, txtConstructionTotalYear1.Text, txtWifeName.Text, tmpChatursima1, tmpChatursima2, tmpChatursima3, tmpChatursima4, tmpShera, cmbWaterConnection.SelectedIndex, lblGhgarpattiTotal.Text, lblDiwabattiTotal.Text, lblArogyakarTotal.Text, lblPanipattiTotal.Text, tmpTotalTotal, txtTotalArea.Text, tmpTotalTotal - CDbl(lblPanipattiTotal.Text), txtPendingTax.Text})

        Else
            ' The update changes the single row matching serial number, village and id. Unlike the
            ' insert, it takes App_Date from dt1 and the Sun values from frmSplash. Several
            ' columns appear in a different order than in the insert, so the value list for this
            ' branch is ordered separately.
            strSQL = "Update tblApplicationNew set App_SRID=?,App_ID=?,App_Date=?,App_Sun1=?,App_Sun2=?,App_District=?,App_Taluka=?,App_Gram=?,App_Village=?,App_SrNo=?,App_PropertyNo=?,App_Name=?,App_RoadName=?,App_BhogwatdarName=?,App_CTSurveyNo=?,App_ConstructionYear=?,App_ConstructionTotalYear=?,App_ConstructionArea1=?,App_ConstructionArea2=?,App_ConstructionType1=?,App_ConstructionType1Side1=?,App_ConstructionType1Side2=?,App_ConstructionType1Type=?,App_ConstructionType2=?,App_ConstructionType2Side1=?,App_ConstructionType2Side2=?,App_ConstructionType2Type=?,App_txtFirstFloorSide1=?,App_txtFirstFloorSide2=?,App_txtSecondFloorSide1=?,App_txtSecondFloorSide2=?,App_WaterConnection=?,App_Latrin=?,App_Udyog=False,App_Vyavsay=False,App_NoTax=" & cbNoTax.Checked & ",App_Gharkul=false,App_Gotha=false,App_LastUpdateDate=?,App_1=?,App_2=?,App_3=?,App_4=?,App_5=?,App_6=?,App_7=?,App_8=?,App_9=?,App_9_Total=?,App_10=?,App_10_total1=? ,App_10_total2=?,App_11=?,App_11_total1=?,App_11_total2=?,App_12=?,App_12_total1=?,App_12_total2=?,App_13=?,App_14=?,App_15=?,App_15_Total1=?,App_15_Total2=?,App_16=?,App_17=?,App_17_Total1=?,App_18=?,App_18_Total1=?,App_18_Total2='0',App_19=?,App_19_total1=?,App_19_total2='0',App_20=?,App_20_total1=?,App_20_total2='0',App_21=?,App_21_Total1=?,App_21_Total2='0',App_ConstructionYear1=?,App_ConstructionTotalYear1=?,App_WifeName=?,App_Chatrusima1=?,App_Chatrusima2=?,App_Chatrusima3=?,App_Chatrusima4=?,App_shera=?,App_Nivasi=False,App_Vanijya=False,App_Audyogik=False,App_WaterConnectionIndex=?,App_TotalGharpatti=?,App_TotalDiwabatti=?,App_TotalHelthTax=?,App_TotalGrossTax=?,App_TotalArea=?,App_TaxTotalWoPani=?,App_16_total1=?,App_16_total2=?,App_17_total2=?  where App_SrNo=? and App_Village=? and id=?"
            ' The last three values fill the WHERE clause: cmbsr.Text and lstCode.Text come from
            ' the lists that txtSearch_KeyUp filled, and tmpAppVillage comes from cmbVillage.
            sqlValues.AddRange(New Object() {txtSrNo.Text, txtSrNo.Text, dt1.Value.Date, frmSplash.txtSun1.Text, frmSplash.txtSun2.Text, tmpAppDistrict, tmpAppTaluka, tmpAppGram, tmpAppVillage, txtSrNo.Text, txtPropNo.Text, txtNAme.Text, tmpAppRoadName, tmpAppBhogwatDarName, txtCTsurveyNo.Text, txtConstructionYear.Text, txtConstructionTotalYear.Text, txtConstructionArea1.Text, txtConstructionArea2.Text, tmpNivasi1, tmpNivasi1Side1, tmpNivasi1Side2, tmpNivasi1Catagery, tmpNivasi2, tmpNivasi2Side1, tmpNivasi2Side2, tmpNivasi2Catagery, txtFirstFloorSide1.Text, txtFirstFloorSide2.Text, txtSecondFloorSide1.Text, txtSecondFloorSide2.Text, cmbWaterConnection.Text, cmbLatrin.Text, Date.Now.Date, lblsrno.Text, tmpAppRoadName, lblCitySurvey.Text, lblPropertyNo.Text, txtNAme.Text, tmpAppBhogwatDarName, lblMalmattaVarnan.Text, lblConstructionYear.Text, lblAreaSqFT.Text, lblAreaSqMeterTotal.Text, lblJaminSqFT.Text, lblJaminSqMeter.Text, lblJaminTotal.Text, lblBuildingRateSqFT.Text, lblBuildingRateSqMeter.Text, lblImaratTotal.Text, lblConstructionRateSqFT.Text, lblConstructionRateSqMeter.Text, lblConstructionTotal.Text, lblGhasaraRate.Text, lblBuildingBharank.Text, lblBhandwaliMulya.Text, lblBhandwaliMulyTotal.Text, txtPendingTax.Text, lblKarachaDar.Text, lblGharpatti.Text, lblGhgarpattiTotal.Text, lblDiwabatti.Text, lblDiwabattiTotal.Text, lblArogyakar.Text, lblArogyakarTotal.Text, lblPaniPatti.Text, lblPanipattiTotal.Text, lblTotal.Text, lblTotalTotal.Text, txtConstructionYear1.Text, txtConstructionTotalYear1.Text, txtWifeName.Text, tmpChatursima1, tmpChatursima2, tmpChatursima3, tmpChatursima4, tmpShera, cmbWaterConnection.SelectedIndex, lblGhgarpattiTotal.Text, lblDiwabattiTotal.Text, lblArogyakarTotal.Text, tmpTotalTotal, txtTotalArea.Text, tmpTotalTotal - CDbl(lblPanipattiTotal.Text), ComboBox1.SelectedIndex, txtConstArea_1.Text, txtConstructionArea_2.Text, cmbsr.Text, tmpAppVillage, lstCode.Text})
        End If

        ' The command runs on the shared cnn field, so ConnectToDatabase must leave it usable for
        ' execution.
        ConnectToDatabase()
        cmd = New OleDbCommand(strSQL, cnn)
        For Each sqlValue As Object In sqlValues
            ' The "?" name plays no part in binding; only the order in which values are added
            ' counts.
            cmd.Parameters.Add(New OleDbParameter("?", sqlValue))
        Next
        cmd.ExecuteNonQuery()

        ' The connection is closed between the write and the follow-up lookup. A second check
        ' after SaveDataFromComboToDB closes it again if it was left open.
        If cnn.State = ConnectionState.Open Then cnn.Close()

        ' UpdateMode is passed ByVal, so this changes only the local copy, and
        ' SaveDataFromComboToDB receives False on both the insert and the update path.
        UpdateMode = False
        ' The saved row's ID is found again by serial number and name. It is kept in tmpIDNo and
        ' shown in lblCode.
        tmpIDNo = CheckFieldDataWithVar("tblApplicationNEw", "ID", "Where App_SrNo=" & txtSrNo.Text & " and app_Name=@TmpVar1", txtNAme.Text, Nothing)
        lblCode.Text = tmpIDNo
        SaveDataFromComboToDB(UpdateMode)
        If cnn.State = ConnectionState.Open Then cnn.Close()
    End Sub
#End Region
#Region "Search"
    ''' <summary>
    ''' The search reruns on every key release. It first clears cmbList, cmbsr and lstCode so they
    ''' can be refilled in step: index i in each list refers to the same record, and lstCode later
    ''' supplies the id for an update.
    ''' </summary>
    Private Sub txtSearch_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyUp
        cmbList.Items.Clear()
        cmbsr.Items.Clear()
        lstCode.Items.Clear()
        Dim inc As Integer
        Dim strSQL As String = ""
        Dim ditsrict As String = cmbDistrict1.Text
        Dim Taluka As String = cmbTaluka1.Text
        Dim Gram As String = cmbGram1.Text
        Dim village As String = cmbVillage1.Text
        Dim searchitem As String = txtSearch.Text
        Dim Mydr As OleDbDataReader = Nothing
        ' A row matches when its name or property number contains the typed text, it belongs to
        ' the village chosen in cmbVillage1, and it is not marked deleted. For example, typing 12
        ' matches property number A-120. Results are in ascending serial order, so the lists
        ' follow that order.
        strSQL = "Select * from tblApplicationNew where (App_Name like '%'+@tmpSearchTxt+'%' Or App_PropertyNo like '%'+@tmpSearchTxt+'%' or App_PropertyNo like '%'+@tmpSearchTxt+'%') and  App_Village=@tmpVillage and App_IsDeleted=No order by App_SrNo Asc"
        ConnectToDatabase()
        Dim Cmd As New OleDbCommand(strSQL, cnn)
        With Cmd.Parameters
            .AddWithValue("@tmpSearchTxt", searchitem)
            .AddWithValue("@tmpVillage", village)
        End With

        Mydr = Cmd.ExecuteReader
        Dim tmpName As String = ""
        inc = 0
        ' Each record adds one item to each of the three lists, which keeps their counts and
        ' positions aligned.
        While Mydr.Read
            cmbList.Items.Add(Mydr.Item("App_Name"))
            cmbsr.Items.Add(Mydr.Item("App_srno"))
            lstCode.Items.Add(Mydr.Item("ID"))
            tmpName = Mydr.Item("App_srno")
            inc = inc + 1
        End While
        ' The displayed total equals the number of rows read; it is 0 and the lists stay empty
        ' when nothing matches.
        lblTotalRecords.Text = inc
    End Sub

#End Region

End Class
