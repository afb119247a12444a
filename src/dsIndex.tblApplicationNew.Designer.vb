Partial Public Class dsIndex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblApplicationNewDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblApplicationNewRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_LatrinKarChaluColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_LatrinKarChalu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_LatrinKarEkunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_LatrinKarEkun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_IsSafaiKarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_IsSafaiKar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_IsLatrinKarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_IsLatrinKar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_AdharNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_AdharNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_MalakImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_MalakImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_MapImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_MapImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_KhaliJagaDarIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_KhaliJagaDarIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_WaterConnection1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_WaterConnection1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_20_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_20_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_20_total1_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_20_total1_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_WaterConnectionIndex1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_WaterConnectionIndex1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_UpdatedOnlineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_UpdatedOnline
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_UpdatedOnlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_UpdatedOnlineDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_IsDiwakarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_IsDiwakar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_MalakImageCadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_MalakImageCad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblApplicationNewRow
            Get
                Return CType(Me.Rows(index),tblApplicationNewRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblApplicationNewRowChanging As tblApplicationNewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblApplicationNewRowChanged As tblApplicationNewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblApplicationNewRowDeleting As tblApplicationNewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblApplicationNewRowDeleted As tblApplicationNewRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddtblApplicationNewRow(ByVal row As tblApplicationNewRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddtblApplicationNewRow( _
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
                    ByVal App_9_Total As Decimal,  _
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
                    ByVal App_WaterConnectionIndex As String,  _
                    ByVal App_NoticeFees As String,  _
                    ByVal App_WarrantFees As String,  _
                    ByVal App_TotalArea As String,  _
                    ByVal App_TaxTotalWoPani As String,  _
                    ByVal App_KhaliJagaRate As Double,  _
                    ByVal App_Dand As String,  _
                    ByVal App_MobileNumber As String,  _
                    ByVal App_MalakID As Integer,  _
                    ByVal App_FerSR As String,  _
                    ByVal App_FerBandhkamPrakar As String,  _
                    ByVal App_FerBandhkamLambiRundi As String,  _
                    ByVal App_FerBandhkamLambiRundiSqMtr As String,  _
                    ByVal App_FerBandhkamKshetrafal As String,  _
                    ByVal App_BandhkamKshetrafalSqmtr As String,  _
                    ByVal App_BandhkamYear As String,  _
                    ByVal AppFerfarID As String,  _
                    ByVal AppFerName As String,  _
                    ByVal AppFerWifeName As String,  _
                    ByVal App_SafaiKarPending As String,  _
                    ByVal App_SafaiKarChalu As Double,  _
                    ByVal App_SafaiKarEkun As String,  _
                    ByVal App_LatrinKarPending As String,  _
                    ByVal App_LatrinKarChalu As Double,  _
                    ByVal App_LatrinKarEkun As String,  _
                    ByVal App_IsSafaiKar As String,  _
                    ByVal App_IsLatrinKar As String,  _
                    ByVal App_AdharNumber As String,  _
                    ByVal App_MalakImage As String,  _
                    ByVal App_MapImage() As Byte,  _
                    ByVal App_KhaliJagaDarIndex As String,  _
                    ByVal App_WaterConnection1 As String,  _
                    ByVal App_20_1 As String,  _
                    ByVal App_20_total1_1 As Double,  _
                    ByVal App_WaterConnectionIndex1 As String,  _
                    ByVal App_UpdatedOnline As String,  _
                    ByVal App_UpdatedOnlineDate As String,  _
                    ByVal App_IsDiwakar As String,  _
                    ByVal App_MalakImageCad As String) As tblApplicationNewRow
            Dim rowtblApplicationNewRow As tblApplicationNewRow = CType(Me.NewRow,tblApplicationNewRow)
            Dim columnValuesArray() As Object = New Object() {id, App_SRID, App_ID, App_Date, App_Sun1, App_Sun2, App_District, App_Taluka, App_Gram, App_Village, App_SrNo, App_PropertyNo, App_Name, App_RoadName, App_BhogwatdarName, App_CTSurveyNo, App_ConstructionYear, App_ConstructionTotalYear, App_ConstructionArea1, App_ConstructionArea2, App_ConstructionType1, App_ConstructionType1Side1, App_ConstructionType1Side2, App_ConstructionType1Type, App_ConstructionType2, App_ConstructionType2Side1, App_ConstructionType2Side2, App_ConstructionType2Type, App_txtFirstFloorSide1, App_txtFirstFloorSide2, App_txtSecondFloorSide1, App_txtSecondFloorSide2, App_WaterConnection, App_Latrin, App_Udyog, App_Vyavsay, App_NoTax, App_Gharkul, App_Gotha, App_LastUpdateDate, App_1, App_2, App_3, App_4, App_5, App_6, App_7, App_8, App_9, App_9_Total, App_10, App_10_total1, App_10_total2, App_11, App_11_total1, App_11_total2, App_12, App_12_total1, App_12_total2, App_13, App_14, App_15, App_15_Total1, App_15_Total2, App_16, App_16_total1, App_16_total2, App_17, App_17_Total1, App_17_Total2, App_18, App_18_Total1, App_18_Total2, App_19, App_19_total1, App_19_total2, App_20, App_20_total1, App_20_total2, App_21, App_21_Total1, App_21_Total2, App_IsDeleted, App_ConstructionYear1, App_ConstructionTotalYear1, App_WifeName, App_PendingTax, App_PendingGharpatti, App_TotalGharpatti, App_PendingDiwabatti, App_TotalDiwabatti, App_PendingHelthTax, App_TotalHelthTax, App_PendingPanipatti, App_TotalPanipatti, App_TotalGrossTax, App_Chatrusima1, App_Chatrusima2, App_Chatrusima3, App_Chatrusima4, App_shera, App_Nivasi, App_Vanijya, App_Audyogik, App_WaterConnectionIndex, App_NoticeFees, App_WarrantFees, App_TotalArea, App_TaxTotalWoPani, App_KhaliJagaRate, App_Dand, App_MobileNumber, App_MalakID, App_FerSR, App_FerBandhkamPrakar, App_FerBandhkamLambiRundi, App_FerBandhkamLambiRundiSqMtr, App_FerBandhkamKshetrafal, App_BandhkamKshetrafalSqmtr, App_BandhkamYear, AppFerfarID, AppFerName, AppFerWifeName, App_SafaiKarPending, App_SafaiKarChalu, App_SafaiKarEkun, App_LatrinKarPending, App_LatrinKarChalu, App_LatrinKarEkun, App_IsSafaiKar, App_IsLatrinKar, App_AdharNumber, App_MalakImage, App_MapImage, App_KhaliJagaDarIndex, App_WaterConnection1, App_20_1, App_20_total1_1, App_WaterConnectionIndex1, App_UpdatedOnline, App_UpdatedOnlineDate, App_IsDiwakar, App_MalakImageCad}
            rowtblApplicationNewRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblApplicationNewRow)
            Return rowtblApplicationNewRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblApplicationNewDataTable = CType(MyBase.Clone,tblApplicationNewDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblApplicationNewDataTable()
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
            Me.columnApp_WaterConnectionIndex = MyBase.Columns("App_WaterConnectionIndex")
            Me.columnApp_NoticeFees = MyBase.Columns("App_NoticeFees")
            Me.columnApp_WarrantFees = MyBase.Columns("App_WarrantFees")
            Me.columnApp_TotalArea = MyBase.Columns("App_TotalArea")
            Me.columnApp_TaxTotalWoPani = MyBase.Columns("App_TaxTotalWoPani")
            Me.columnApp_KhaliJagaRate = MyBase.Columns("App_KhaliJagaRate")
            Me.columnApp_Dand = MyBase.Columns("App_Dand")
            Me.columnApp_MobileNumber = MyBase.Columns("App_MobileNumber")
            Me.columnApp_MalakID = MyBase.Columns("App_MalakID")
            Me.columnApp_FerSR = MyBase.Columns("App_FerSR")
            Me.columnApp_FerBandhkamPrakar = MyBase.Columns("App_FerBandhkamPrakar")
            Me.columnApp_FerBandhkamLambiRundi = MyBase.Columns("App_FerBandhkamLambiRundi")
            Me.columnApp_FerBandhkamLambiRundiSqMtr = MyBase.Columns("App_FerBandhkamLambiRundiSqMtr")
            Me.columnApp_FerBandhkamKshetrafal = MyBase.Columns("App_FerBandhkamKshetrafal")
            Me.columnApp_BandhkamKshetrafalSqmtr = MyBase.Columns("App_BandhkamKshetrafalSqmtr")
            Me.columnApp_BandhkamYear = MyBase.Columns("App_BandhkamYear")
            Me.columnAppFerfarID = MyBase.Columns("AppFerfarID")
            Me.columnAppFerName = MyBase.Columns("AppFerName")
            Me.columnAppFerWifeName = MyBase.Columns("AppFerWifeName")
            Me.columnApp_SafaiKarPending = MyBase.Columns("App_SafaiKarPending")
            Me.columnApp_SafaiKarChalu = MyBase.Columns("App_SafaiKarChalu")
            Me.columnApp_SafaiKarEkun = MyBase.Columns("App_SafaiKarEkun")
            Me.columnApp_LatrinKarPending = MyBase.Columns("App_LatrinKarPending")
            Me.columnApp_LatrinKarChalu = MyBase.Columns("App_LatrinKarChalu")
            Me.columnApp_LatrinKarEkun = MyBase.Columns("App_LatrinKarEkun")
            Me.columnApp_IsSafaiKar = MyBase.Columns("App_IsSafaiKar")
            Me.columnApp_IsLatrinKar = MyBase.Columns("App_IsLatrinKar")
            Me.columnApp_AdharNumber = MyBase.Columns("App_AdharNumber")
            Me.columnApp_MalakImage = MyBase.Columns("App_MalakImage")
            Me.columnApp_MapImage = MyBase.Columns("App_MapImage")
            Me.columnApp_KhaliJagaDarIndex = MyBase.Columns("App_KhaliJagaDarIndex")
            Me.columnApp_WaterConnection1 = MyBase.Columns("App_WaterConnection1")
            Me.columnApp_20_1 = MyBase.Columns("App_20_1")
            Me.columnApp_20_total1_1 = MyBase.Columns("App_20_total1_1")
            Me.columnApp_WaterConnectionIndex1 = MyBase.Columns("App_WaterConnectionIndex1")
            Me.columnApp_UpdatedOnline = MyBase.Columns("App_UpdatedOnline")
            Me.columnApp_UpdatedOnlineDate = MyBase.Columns("App_UpdatedOnlineDate")
            Me.columnApp_IsDiwakar = MyBase.Columns("App_IsDiwakar")
            Me.columnApp_MalakImageCad = MyBase.Columns("App_MalakImageCad")
        End Sub
        
    End Class
    
End Class
