Option Strict Off
Option Explicit On

Partial Public Class dsIndex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblApplicationNew1DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblApplicationNew1Row)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnApp_SRID As Global.System.Data.DataColumn
        
        Private columnApp_ID As Global.System.Data.DataColumn
        
        Private columnApp_Date As Global.System.Data.DataColumn
        
        Private columnApp_Sun1 As Global.System.Data.DataColumn
        
        Private columnApp_Sun2 As Global.System.Data.DataColumn
        
        Private columnApp_District As Global.System.Data.DataColumn
        
        Private columnApp_Taluka As Global.System.Data.DataColumn
        
        Private columnApp_Gram As Global.System.Data.DataColumn
        
        Private columnApp_Village As Global.System.Data.DataColumn
        
        Private columnApp_SrNo As Global.System.Data.DataColumn
        
        Private columnApp_PropertyNo As Global.System.Data.DataColumn
        
        Private columnApp_Name As Global.System.Data.DataColumn
        
        Private columnApp_RoadName As Global.System.Data.DataColumn
        
        Private columnApp_BhogwatdarName As Global.System.Data.DataColumn
        
        Private columnApp_CTSurveyNo As Global.System.Data.DataColumn
        
        Private columnApp_ConstructionYear As Global.System.Data.DataColumn
        
        Private columnApp_ConstructionTotalYear As Global.System.Data.DataColumn
        
        Private columnApp_ConstructionArea1 As Global.System.Data.DataColumn
        
        Private columnApp_ConstructionArea2 As Global.System.Data.DataColumn
        
        Private columnApp_ConstructionType1 As Global.System.Data.DataColumn
        
        Private columnApp_ConstructionType1Side1 As Global.System.Data.DataColumn
        
        Private columnApp_ConstructionType1Side2 As Global.System.Data.DataColumn
        
        Private columnApp_ConstructionType1Type As Global.System.Data.DataColumn
        
        Private columnApp_ConstructionType2 As Global.System.Data.DataColumn
        
        Private columnApp_ConstructionType2Side1 As Global.System.Data.DataColumn
        
        Private columnApp_ConstructionType2Side2 As Global.System.Data.DataColumn
        
        Private columnApp_ConstructionType2Type As Global.System.Data.DataColumn
        
        Private columnApp_txtFirstFloorSide1 As Global.System.Data.DataColumn
        
        Private columnApp_txtFirstFloorSide2 As Global.System.Data.DataColumn
        
        Private columnApp_txtSecondFloorSide1 As Global.System.Data.DataColumn
        
        Private columnApp_txtSecondFloorSide2 As Global.System.Data.DataColumn
        
        Private columnApp_WaterConnection As Global.System.Data.DataColumn
        
        Private columnApp_Latrin As Global.System.Data.DataColumn
        
        Private columnApp_Udyog As Global.System.Data.DataColumn
        
        Private columnApp_Vyavsay As Global.System.Data.DataColumn
        
        Private columnApp_NoTax As Global.System.Data.DataColumn
        
        Private columnApp_Gharkul As Global.System.Data.DataColumn
        
        Private columnApp_Gotha As Global.System.Data.DataColumn
        
        Private columnApp_LastUpdateDate As Global.System.Data.DataColumn
        
        Private columnApp_1 As Global.System.Data.DataColumn
        
        Private columnApp_2 As Global.System.Data.DataColumn
        
        Private columnApp_3 As Global.System.Data.DataColumn
        
        Private columnApp_4 As Global.System.Data.DataColumn
        
        Private columnApp_5 As Global.System.Data.DataColumn
        
        Private columnApp_6 As Global.System.Data.DataColumn
        
        Private columnApp_7 As Global.System.Data.DataColumn
        
        Private columnApp_8 As Global.System.Data.DataColumn
        
        Private columnApp_9 As Global.System.Data.DataColumn
        
        Private columnApp_9_Total As Global.System.Data.DataColumn
        
        Private columnApp_10 As Global.System.Data.DataColumn
        
        Private columnApp_10_total1 As Global.System.Data.DataColumn
        
        Private columnApp_10_total2 As Global.System.Data.DataColumn
        
        Private columnApp_11 As Global.System.Data.DataColumn
        
        Private columnApp_11_total1 As Global.System.Data.DataColumn
        
        Private columnApp_11_total2 As Global.System.Data.DataColumn
        
        Private columnApp_12 As Global.System.Data.DataColumn
        
        Private columnApp_12_total1 As Global.System.Data.DataColumn
        
        Private columnApp_12_total2 As Global.System.Data.DataColumn
        
        Private columnApp_13 As Global.System.Data.DataColumn
        
        Private columnApp_14 As Global.System.Data.DataColumn
        
        Private columnApp_15 As Global.System.Data.DataColumn
        
        Private columnApp_15_Total1 As Global.System.Data.DataColumn
        
        Private columnApp_15_Total2 As Global.System.Data.DataColumn
        
        Private columnApp_16 As Global.System.Data.DataColumn
        
        Private columnApp_16_total1 As Global.System.Data.DataColumn
        
        Private columnApp_16_total2 As Global.System.Data.DataColumn
        
        Private columnApp_17 As Global.System.Data.DataColumn
        
        Private columnApp_17_Total1 As Global.System.Data.DataColumn
        
        Private columnApp_17_Total2 As Global.System.Data.DataColumn
        
        Private columnApp_18 As Global.System.Data.DataColumn
        
        Private columnApp_18_Total1 As Global.System.Data.DataColumn
        
        Private columnApp_18_Total2 As Global.System.Data.DataColumn
        
        Private columnApp_19 As Global.System.Data.DataColumn
        
        Private columnApp_19_total1 As Global.System.Data.DataColumn
        
        Private columnApp_19_total2 As Global.System.Data.DataColumn
        
        Private columnApp_20 As Global.System.Data.DataColumn
        
        Private columnApp_20_total1 As Global.System.Data.DataColumn
        
        Private columnApp_20_total2 As Global.System.Data.DataColumn
        
        Private columnApp_21 As Global.System.Data.DataColumn
        
        Private columnApp_21_Total1 As Global.System.Data.DataColumn
        
        Private columnApp_21_Total2 As Global.System.Data.DataColumn
        
        Private columnApp_IsDeleted As Global.System.Data.DataColumn
        
        Private columnApp_ConstructionYear1 As Global.System.Data.DataColumn
        
        Private columnApp_ConstructionTotalYear1 As Global.System.Data.DataColumn
        
        Private columnApp_WifeName As Global.System.Data.DataColumn
        
        Private columnApp_PendingTax As Global.System.Data.DataColumn
        
        Private columnApp_PendingGharpatti As Global.System.Data.DataColumn
        
        Private columnApp_TotalGharpatti As Global.System.Data.DataColumn
        
        Private columnApp_PendingDiwabatti As Global.System.Data.DataColumn
        
        Private columnApp_TotalDiwabatti As Global.System.Data.DataColumn
        
        Private columnApp_PendingHelthTax As Global.System.Data.DataColumn
        
        Private columnApp_TotalHelthTax As Global.System.Data.DataColumn
        
        Private columnApp_PendingPanipatti As Global.System.Data.DataColumn
        
        Private columnApp_TotalPanipatti As Global.System.Data.DataColumn
        
        Private columnApp_TotalGrossTax As Global.System.Data.DataColumn
        
        Private columnApp_Chatrusima1 As Global.System.Data.DataColumn
        
        Private columnApp_Chatrusima2 As Global.System.Data.DataColumn
        
        Private columnApp_Chatrusima3 As Global.System.Data.DataColumn
        
        Private columnApp_Chatrusima4 As Global.System.Data.DataColumn
        
        Private columnApp_shera As Global.System.Data.DataColumn
        
        Private columnApp_Nivasi As Global.System.Data.DataColumn
        
        Private columnApp_Vanijya As Global.System.Data.DataColumn
        
        Private columnApp_Audyogik As Global.System.Data.DataColumn
        
        Private columnApp_WaterTaxIndex As Global.System.Data.DataColumn
        
        Private columnApp_NoticeFees As Global.System.Data.DataColumn
        
        Private columnApp_WarrantFees As Global.System.Data.DataColumn
        
        Private columnDataColumn1 As Global.System.Data.DataColumn
        
        Private columnDataColumn2 As Global.System.Data.DataColumn
        
        Private columnDataColumn4 As Global.System.Data.DataColumn
        
        Private columnDataColumn3 As Global.System.Data.DataColumn
        
        Private columnDataColumn5 As Global.System.Data.DataColumn
        
        Private columnDataColumn6 As Global.System.Data.DataColumn
        
        Private columnDataColumn7 As Global.System.Data.DataColumn
        
        Private columnDataColumn8 As Global.System.Data.DataColumn
        
        Private columnDataColumn9 As Global.System.Data.DataColumn
        
        Private columnDataColumn10 As Global.System.Data.DataColumn
        
        Private columnDataColumn11 As Global.System.Data.DataColumn
        
        Private columnDataColumn12 As Global.System.Data.DataColumn
        
        Private columnDataColumn13 As Global.System.Data.DataColumn
        
        Private columnDataColumn14 As Global.System.Data.DataColumn
        
        Private columnDataColumn15 As Global.System.Data.DataColumn
        
        Private columnDataColumn16 As Global.System.Data.DataColumn
        
        Private columnDataColumn17 As Global.System.Data.DataColumn
        
        Private columnDataColumn18 As Global.System.Data.DataColumn
        
        Private columnDataColumn19 As Global.System.Data.DataColumn
        
        Private columnDataColumn20 As Global.System.Data.DataColumn
        
        Private columnDataColumn21 As Global.System.Data.DataColumn
        
        Private columnDataColumn22 As Global.System.Data.DataColumn
        
        Private columnDataColumn23 As Global.System.Data.DataColumn
        
        Private columnDataColumn24 As Global.System.Data.DataColumn
        
        Private columnDataColumn25 As Global.System.Data.DataColumn
        
        Private columnDataColumn26 As Global.System.Data.DataColumn
        
        Private columnDataColumn27 As Global.System.Data.DataColumn
        
        Private columnDataColumn28 As Global.System.Data.DataColumn
        
        Private columnDataColumn29 As Global.System.Data.DataColumn
        
        Private columnDataColumn30 As Global.System.Data.DataColumn
        
        Private columnDataColumn31 As Global.System.Data.DataColumn
        
        Private columnDataColumn32 As Global.System.Data.DataColumn
        
        Private columnDataColumn33 As Global.System.Data.DataColumn
        
        Private columnDataColumn34 As Global.System.Data.DataColumn
        
        Private columnDataColumn35 As Global.System.Data.DataColumn
        
        Private columnVisheshPanikar As Global.System.Data.DataColumn
        
        Private columnVisheshPanikarEkun As Global.System.Data.DataColumn
        
        Private columnVisheshPanikarIndex As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblApplicationNew1RowDeleting As tblApplicationNew1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblApplicationNew1RowDeleted As tblApplicationNew1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddtblApplicationNew1Row(ByVal row As tblApplicationNew1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddtblApplicationNew1Row( _
                    ByVal id As String,  _
                    ByVal App_SRID As String,  _
                    ByVal App_ID As String,  _
                    ByVal App_Date As String,  _
                    ByVal App_Sun1 As String,  _
                    ByVal App_Sun2 As String,  _
                    ByVal App_District As String,  _
                    ByVal App_Taluka As String,  _
                    ByVal App_Gram As String,  _
                    ByVal App_Village As String,  _
                    ByVal App_SrNo As String,  _
                    ByVal App_PropertyNo As String,  _
                    ByVal App_Name As String,  _
                    ByVal App_RoadName As String,  _
                    ByVal App_BhogwatdarName As String,  _
                    ByVal App_CTSurveyNo As String,  _
                    ByVal App_ConstructionYear As String,  _
                    ByVal App_ConstructionTotalYear As String,  _
                    ByVal App_ConstructionArea1 As String,  _
                    ByVal App_ConstructionArea2 As String,  _
                    ByVal App_ConstructionType1 As String,  _
                    ByVal App_ConstructionType1Side1 As String,  _
                    ByVal App_ConstructionType1Side2 As String,  _
                    ByVal App_ConstructionType1Type As String,  _
                    ByVal App_ConstructionType2 As String,  _
                    ByVal App_ConstructionType2Side1 As String,  _
                    ByVal App_ConstructionType2Side2 As String,  _
                    ByVal App_ConstructionType2Type As String,  _
                    ByVal App_txtFirstFloorSide1 As String,  _
                    ByVal App_txtFirstFloorSide2 As String,  _
                    ByVal App_txtSecondFloorSide1 As String,  _
                    ByVal App_txtSecondFloorSide2 As String,  _
                    ByVal App_WaterConnection As String,  _
                    ByVal App_Latrin As String,  _
                    ByVal App_Udyog As String,  _
                    ByVal App_Vyavsay As String,  _
                    ByVal App_NoTax As String,  _
                    ByVal App_Gharkul As String,  _
                    ByVal App_Gotha As String,  _
                    ByVal App_LastUpdateDate As String,  _
                    ByVal App_1 As String,  _
                    ByVal App_2 As String,  _
                    ByVal App_3 As String,  _
                    ByVal App_4 As String,  _
                    ByVal App_5 As String,  _
                    ByVal App_6 As String,  _
                    ByVal App_7 As String,  _
                    ByVal App_8 As String,  _
                    ByVal App_9 As String,  _
                    ByVal App_9_Total As Double,  _
                    ByVal App_10 As String,  _
                    ByVal App_10_total1 As Double,  _
                    ByVal App_10_total2 As Double,  _
                    ByVal App_11 As String,  _
                    ByVal App_11_total1 As Double,  _
                    ByVal App_11_total2 As Double,  _
                    ByVal App_12 As String,  _
                    ByVal App_12_total1 As Double,  _
                    ByVal App_12_total2 As Double,  _
                    ByVal App_13 As String,  _
                    ByVal App_14 As String,  _
                    ByVal App_15 As String,  _
                    ByVal App_15_Total1 As Double,  _
                    ByVal App_15_Total2 As Double,  _
                    ByVal App_16 As String,  _
                    ByVal App_16_total1 As Double,  _
                    ByVal App_16_total2 As Double,  _
                    ByVal App_17 As String,  _
                    ByVal App_17_Total1 As Double,  _
                    ByVal App_17_Total2 As Double,  _
                    ByVal App_18 As String,  _
                    ByVal App_18_Total1 As Double,  _
                    ByVal App_18_Total2 As Double,  _
                    ByVal App_19 As String,  _
                    ByVal App_19_total1 As Double,  _
                    ByVal App_19_total2 As Double,  _
                    ByVal App_20 As String,  _
                    ByVal App_20_total1 As Double,  _
                    ByVal App_20_total2 As Double,  _
                    ByVal App_21 As String,  _
                    ByVal App_21_Total1 As Double,  _
                    ByVal App_21_Total2 As Double,  _
                    ByVal App_IsDeleted As String,  _
                    ByVal App_ConstructionYear1 As String,  _
                    ByVal App_ConstructionTotalYear1 As String,  _
                    ByVal App_WifeName As String,  _
                    ByVal App_PendingTax As String,  _
                    ByVal App_PendingGharpatti As String,  _
                    ByVal App_TotalGharpatti As String,  _
                    ByVal App_PendingDiwabatti As String,  _
                    ByVal App_TotalDiwabatti As String,  _
                    ByVal App_PendingHelthTax As String,  _
                    ByVal App_TotalHelthTax As String,  _
                    ByVal App_PendingPanipatti As String,  _
                    ByVal App_TotalPanipatti As String,  _
                    ByVal App_TotalGrossTax As Double,  _
                    ByVal App_Chatrusima1 As String,  _
                    ByVal App_Chatrusima2 As String,  _
                    ByVal App_Chatrusima3 As String,  _
                    ByVal App_Chatrusima4 As String,  _
                    ByVal App_shera As String,  _
                    ByVal App_Nivasi As String,  _
                    ByVal App_Vanijya As String,  _
                    ByVal App_Audyogik As String,  _
                    ByVal App_WaterTaxIndex As String,  _
                    ByVal App_NoticeFees As String,  _
                    ByVal App_WarrantFees As String,  _
                    ByVal DataColumn1 As String,  _
                    ByVal DataColumn2 As String,  _
                    ByVal DataColumn4 As String,  _
                    ByVal DataColumn3 As String,  _
                    ByVal DataColumn5 As String,  _
                    ByVal DataColumn6 As String,  _
                    ByVal DataColumn7 As String,  _
                    ByVal DataColumn8 As String,  _
                    ByVal DataColumn9 As String,  _
                    ByVal DataColumn10 As String,  _
                    ByVal DataColumn11 As String,  _
                    ByVal DataColumn12 As String,  _
                    ByVal DataColumn13 As String,  _
                    ByVal DataColumn14 As String,  _
                    ByVal DataColumn15 As String,  _
                    ByVal DataColumn16 As String,  _
                    ByVal DataColumn17 As String,  _
                    ByVal DataColumn18 As String,  _
                    ByVal DataColumn19 As String,  _
                    ByVal DataColumn20 As String,  _
                    ByVal DataColumn21 As String,  _
                    ByVal DataColumn22 As String,  _
                    ByVal DataColumn23 As String,  _
                    ByVal DataColumn24 As String,  _
                    ByVal DataColumn25 As String,  _
                    ByVal DataColumn26() As Byte,  _
                    ByVal DataColumn27() As Byte,  _
                    ByVal DataColumn28 As String,  _
                    ByVal DataColumn29 As String,  _
                    ByVal DataColumn30 As String,  _
                    ByVal DataColumn31 As String,  _
                    ByVal DataColumn32 As String,  _
                    ByVal DataColumn33 As String,  _
                    ByVal DataColumn34 As String,  _
                    ByVal DataColumn35 As String,  _
                    ByVal VisheshPanikar As String,  _
                    ByVal VisheshPanikarEkun As String,  _
                    ByVal VisheshPanikarIndex As String) As tblApplicationNew1Row
            Dim rowtblApplicationNew1Row As tblApplicationNew1Row = CType(Me.NewRow,tblApplicationNew1Row)
            Dim columnValuesArray() As Object = New Object() {id, App_SRID, App_ID, App_Date, App_Sun1, App_Sun2, App_District, App_Taluka, App_Gram, App_Village, App_SrNo, App_PropertyNo, App_Name, App_RoadName, App_BhogwatdarName, App_CTSurveyNo, App_ConstructionYear, App_ConstructionTotalYear, App_ConstructionArea1, App_ConstructionArea2, App_ConstructionType1, App_ConstructionType1Side1, App_ConstructionType1Side2, App_ConstructionType1Type, App_ConstructionType2, App_ConstructionType2Side1, App_ConstructionType2Side2, App_ConstructionType2Type, App_txtFirstFloorSide1, App_txtFirstFloorSide2, App_txtSecondFloorSide1, App_txtSecondFloorSide2, App_WaterConnection, App_Latrin, App_Udyog, App_Vyavsay, App_NoTax, App_Gharkul, App_Gotha, App_LastUpdateDate, App_1, App_2, App_3, App_4, App_5, App_6, App_7, App_8, App_9, App_9_Total, App_10, App_10_total1, App_10_total2, App_11, App_11_total1, App_11_total2, App_12, App_12_total1, App_12_total2, App_13, App_14, App_15, App_15_Total1, App_15_Total2, App_16, App_16_total1, App_16_total2, App_17, App_17_Total1, App_17_Total2, App_18, App_18_Total1, App_18_Total2, App_19, App_19_total1, App_19_total2, App_20, App_20_total1, App_20_total2, App_21, App_21_Total1, App_21_Total2, App_IsDeleted, App_ConstructionYear1, App_ConstructionTotalYear1, App_WifeName, App_PendingTax, App_PendingGharpatti, App_TotalGharpatti, App_PendingDiwabatti, App_TotalDiwabatti, App_PendingHelthTax, App_TotalHelthTax, App_PendingPanipatti, App_TotalPanipatti, App_TotalGrossTax, App_Chatrusima1, App_Chatrusima2, App_Chatrusima3, App_Chatrusima4, App_shera, App_Nivasi, App_Vanijya, App_Audyogik, App_WaterTaxIndex, App_NoticeFees, App_WarrantFees, DataColumn1, DataColumn2, DataColumn4, DataColumn3, DataColumn5, DataColumn6, DataColumn7, DataColumn8, DataColumn9, DataColumn10, DataColumn11, DataColumn12, DataColumn13, DataColumn14, DataColumn15, DataColumn16, DataColumn17, DataColumn18, DataColumn19, DataColumn20, DataColumn21, DataColumn22, DataColumn23, DataColumn24, DataColumn25, DataColumn26, DataColumn27, DataColumn28, DataColumn29, DataColumn30, DataColumn31, DataColumn32, DataColumn33, DataColumn34, DataColumn35, VisheshPanikar, VisheshPanikarEkun, VisheshPanikarIndex}
            rowtblApplicationNew1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblApplicationNew1Row)
            Return rowtblApplicationNew1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblApplicationNew1DataTable = CType(MyBase.Clone,tblApplicationNew1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblApplicationNew1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnApp_SRID = MyBase.Columns("App_SRID")
            Me.columnApp_ID = MyBase.Columns("App_ID")
            Me.columnApp_Date = MyBase.Columns("App_Date")
            Me.columnApp_Sun1 = MyBase.Columns("App_Sun1")
            Me.columnApp_Sun2 = MyBase.Columns("App_Sun2")
            Me.columnApp_District = MyBase.Columns("App_District")
            Me.columnApp_Taluka = MyBase.Columns("App_Taluka")
            Me.columnApp_Gram = MyBase.Columns("App_Gram")
            Me.columnApp_Village = MyBase.Columns("App_Village")
            Me.columnApp_SrNo = MyBase.Columns("App_SrNo")
            Me.columnApp_PropertyNo = MyBase.Columns("App_PropertyNo")
            Me.columnApp_Name = MyBase.Columns("App_Name")
            Me.columnApp_RoadName = MyBase.Columns("App_RoadName")
            Me.columnApp_BhogwatdarName = MyBase.Columns("App_BhogwatdarName")
            Me.columnApp_CTSurveyNo = MyBase.Columns("App_CTSurveyNo")
            Me.columnApp_ConstructionYear = MyBase.Columns("App_ConstructionYear")
            Me.columnApp_ConstructionTotalYear = MyBase.Columns("App_ConstructionTotalYear")
            Me.columnApp_ConstructionArea1 = MyBase.Columns("App_ConstructionArea1")
            Me.columnApp_ConstructionArea2 = MyBase.Columns("App_ConstructionArea2")
            Me.columnApp_ConstructionType1 = MyBase.Columns("App_ConstructionType1")
            Me.columnApp_ConstructionType1Side1 = MyBase.Columns("App_ConstructionType1Side1")
            Me.columnApp_ConstructionType1Side2 = MyBase.Columns("App_ConstructionType1Side2")
            Me.columnApp_ConstructionType1Type = MyBase.Columns("App_ConstructionType1Type")
            Me.columnApp_ConstructionType2 = MyBase.Columns("App_ConstructionType2")
            Me.columnApp_ConstructionType2Side1 = MyBase.Columns("App_ConstructionType2Side1")
            Me.columnApp_ConstructionType2Side2 = MyBase.Columns("App_ConstructionType2Side2")
            Me.columnApp_ConstructionType2Type = MyBase.Columns("App_ConstructionType2Type")
            Me.columnApp_txtFirstFloorSide1 = MyBase.Columns("App_txtFirstFloorSide1")
            Me.columnApp_txtFirstFloorSide2 = MyBase.Columns("App_txtFirstFloorSide2")
            Me.columnApp_txtSecondFloorSide1 = MyBase.Columns("App_txtSecondFloorSide1")
            Me.columnApp_txtSecondFloorSide2 = MyBase.Columns("App_txtSecondFloorSide2")
            Me.columnApp_WaterConnection = MyBase.Columns("App_WaterConnection")
            Me.columnApp_Latrin = MyBase.Columns("App_Latrin")
            Me.columnApp_Udyog = MyBase.Columns("App_Udyog")
            Me.columnApp_Vyavsay = MyBase.Columns("App_Vyavsay")
            Me.columnApp_NoTax = MyBase.Columns("App_NoTax")
            Me.columnApp_Gharkul = MyBase.Columns("App_Gharkul")
            Me.columnApp_Gotha = MyBase.Columns("App_Gotha")
            Me.columnApp_LastUpdateDate = MyBase.Columns("App_LastUpdateDate")
            Me.columnApp_1 = MyBase.Columns("App_1")
            Me.columnApp_2 = MyBase.Columns("App_2")
            Me.columnApp_3 = MyBase.Columns("App_3")
            Me.columnApp_4 = MyBase.Columns("App_4")
            Me.columnApp_5 = MyBase.Columns("App_5")
            Me.columnApp_6 = MyBase.Columns("App_6")
            Me.columnApp_7 = MyBase.Columns("App_7")
            Me.columnApp_8 = MyBase.Columns("App_8")
            Me.columnApp_9 = MyBase.Columns("App_9")
            Me.columnApp_9_Total = MyBase.Columns("App_9_Total")
            Me.columnApp_10 = MyBase.Columns("App_10")
            Me.columnApp_10_total1 = MyBase.Columns("App_10_total1")
            Me.columnApp_10_total2 = MyBase.Columns("App_10_total2")
            Me.columnApp_11 = MyBase.Columns("App_11")
            Me.columnApp_11_total1 = MyBase.Columns("App_11_total1")
            Me.columnApp_11_total2 = MyBase.Columns("App_11_total2")
            Me.columnApp_12 = MyBase.Columns("App_12")
            Me.columnApp_12_total1 = MyBase.Columns("App_12_total1")
            Me.columnApp_12_total2 = MyBase.Columns("App_12_total2")
            Me.columnApp_13 = MyBase.Columns("App_13")
            Me.columnApp_14 = MyBase.Columns("App_14")
            Me.columnApp_15 = MyBase.Columns("App_15")
            Me.columnApp_15_Total1 = MyBase.Columns("App_15_Total1")
            Me.columnApp_15_Total2 = MyBase.Columns("App_15_Total2")
            Me.columnApp_16 = MyBase.Columns("App_16")
            Me.columnApp_16_total1 = MyBase.Columns("App_16_total1")
            Me.columnApp_16_total2 = MyBase.Columns("App_16_total2")
            Me.columnApp_17 = MyBase.Columns("App_17")
            Me.columnApp_17_Total1 = MyBase.Columns("App_17_Total1")
            Me.columnApp_17_Total2 = MyBase.Columns("App_17_Total2")
            Me.columnApp_18 = MyBase.Columns("App_18")
            Me.columnApp_18_Total1 = MyBase.Columns("App_18_Total1")
            Me.columnApp_18_Total2 = MyBase.Columns("App_18_Total2")
            Me.columnApp_19 = MyBase.Columns("App_19")
            Me.columnApp_19_total1 = MyBase.Columns("App_19_total1")
            Me.columnApp_19_total2 = MyBase.Columns("App_19_total2")
            Me.columnApp_20 = MyBase.Columns("App_20")
            Me.columnApp_20_total1 = MyBase.Columns("App_20_total1")
            Me.columnApp_20_total2 = MyBase.Columns("App_20_total2")
            Me.columnApp_21 = MyBase.Columns("App_21")
            Me.columnApp_21_Total1 = MyBase.Columns("App_21_Total1")
            Me.columnApp_21_Total2 = MyBase.Columns("App_21_Total2")
            Me.columnApp_IsDeleted = MyBase.Columns("App_IsDeleted")
            Me.columnApp_ConstructionYear1 = MyBase.Columns("App_ConstructionYear1")
            Me.columnApp_ConstructionTotalYear1 = MyBase.Columns("App_ConstructionTotalYear1")
            Me.columnApp_WifeName = MyBase.Columns("App_WifeName")
            Me.columnApp_PendingTax = MyBase.Columns("App_PendingTax")
            Me.columnApp_PendingGharpatti = MyBase.Columns("App_PendingGharpatti")
            Me.columnApp_TotalGharpatti = MyBase.Columns("App_TotalGharpatti")
            Me.columnApp_PendingDiwabatti = MyBase.Columns("App_PendingDiwabatti")
            Me.columnApp_TotalDiwabatti = MyBase.Columns("App_TotalDiwabatti")
            Me.columnApp_PendingHelthTax = MyBase.Columns("App_PendingHelthTax")
            Me.columnApp_TotalHelthTax = MyBase.Columns("App_TotalHelthTax")
            Me.columnApp_PendingPanipatti = MyBase.Columns("App_PendingPanipatti")
            Me.columnApp_TotalPanipatti = MyBase.Columns("App_TotalPanipatti")
            Me.columnApp_TotalGrossTax = MyBase.Columns("App_TotalGrossTax")
            Me.columnApp_Chatrusima1 = MyBase.Columns("App_Chatrusima1")
            Me.columnApp_Chatrusima2 = MyBase.Columns("App_Chatrusima2")
            Me.columnApp_Chatrusima3 = MyBase.Columns("App_Chatrusima3")
            Me.columnApp_Chatrusima4 = MyBase.Columns("App_Chatrusima4")
            Me.columnApp_shera = MyBase.Columns("App_shera")
            Me.columnApp_Nivasi = MyBase.Columns("App_Nivasi")
            Me.columnApp_Vanijya = MyBase.Columns("App_Vanijya")
            Me.columnApp_Audyogik = MyBase.Columns("App_Audyogik")
            Me.columnApp_WaterTaxIndex = MyBase.Columns("App_WaterTaxIndex")
            Me.columnApp_NoticeFees = MyBase.Columns("App_NoticeFees")
            Me.columnApp_WarrantFees = MyBase.Columns("App_WarrantFees")
            Me.columnDataColumn1 = MyBase.Columns("DataColumn1")
            Me.columnDataColumn2 = MyBase.Columns("DataColumn2")
            Me.columnDataColumn4 = MyBase.Columns("DataColumn4")
            Me.columnDataColumn3 = MyBase.Columns("DataColumn3")
            Me.columnDataColumn5 = MyBase.Columns("DataColumn5")
            Me.columnDataColumn6 = MyBase.Columns("DataColumn6")
            Me.columnDataColumn7 = MyBase.Columns("DataColumn7")
            Me.columnDataColumn8 = MyBase.Columns("DataColumn8")
            Me.columnDataColumn9 = MyBase.Columns("DataColumn9")
            Me.columnDataColumn10 = MyBase.Columns("DataColumn10")
            Me.columnDataColumn11 = MyBase.Columns("DataColumn11")
            Me.columnDataColumn12 = MyBase.Columns("DataColumn12")
            Me.columnDataColumn13 = MyBase.Columns("DataColumn13")
            Me.columnDataColumn14 = MyBase.Columns("DataColumn14")
            Me.columnDataColumn15 = MyBase.Columns("DataColumn15")
            Me.columnDataColumn16 = MyBase.Columns("DataColumn16")
            Me.columnDataColumn17 = MyBase.Columns("DataColumn17")
            Me.columnDataColumn18 = MyBase.Columns("DataColumn18")
            Me.columnDataColumn19 = MyBase.Columns("DataColumn19")
            Me.columnDataColumn20 = MyBase.Columns("DataColumn20")
            Me.columnDataColumn21 = MyBase.Columns("DataColumn21")
            Me.columnDataColumn22 = MyBase.Columns("DataColumn22")
            Me.columnDataColumn23 = MyBase.Columns("DataColumn23")
            Me.columnDataColumn24 = MyBase.Columns("DataColumn24")
            Me.columnDataColumn25 = MyBase.Columns("DataColumn25")
            Me.columnDataColumn26 = MyBase.Columns("DataColumn26")
            Me.columnDataColumn27 = MyBase.Columns("DataColumn27")
            Me.columnDataColumn28 = MyBase.Columns("DataColumn28")
            Me.columnDataColumn29 = MyBase.Columns("DataColumn29")
            Me.columnDataColumn30 = MyBase.Columns("DataColumn30")
            Me.columnDataColumn31 = MyBase.Columns("DataColumn31")
            Me.columnDataColumn32 = MyBase.Columns("DataColumn32")
            Me.columnDataColumn33 = MyBase.Columns("DataColumn33")
            Me.columnDataColumn34 = MyBase.Columns("DataColumn34")
            Me.columnDataColumn35 = MyBase.Columns("DataColumn35")
            Me.columnVisheshPanikar = MyBase.Columns("VisheshPanikar")
            Me.columnVisheshPanikarEkun = MyBase.Columns("VisheshPanikarEkun")
            Me.columnVisheshPanikarIndex = MyBase.Columns("VisheshPanikarIndex")
        End Sub
        
    End Class
    
End Class
