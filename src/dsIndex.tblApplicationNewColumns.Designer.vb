Option Strict Off
Option Explicit On

Partial Public Class dsIndex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblApplicationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblApplicationRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblApplicationRow
            Get
                Return CType(Me.Rows(index),tblApplicationRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntxtSr = MyBase.Columns("txtSr")
            Me.columntxtVillage = MyBase.Columns("txtVillage")
            Me.columntxtPropertyNo = MyBase.Columns("txtPropertyNo")
            Me.columntxtPropertyDescription = MyBase.Columns("txtPropertyDescription")
            Me.columntxtName = MyBase.Columns("txtName")
            Me.columntxtTotalTax = MyBase.Columns("txtTotalTax")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columntxtSr = New Global.System.Data.DataColumn("txtSr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtSr)
            Me.columntxtVillage = New Global.System.Data.DataColumn("txtVillage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtVillage)
            Me.columntxtPropertyNo = New Global.System.Data.DataColumn("txtPropertyNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtPropertyNo)
            Me.columntxtPropertyDescription = New Global.System.Data.DataColumn("txtPropertyDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtPropertyDescription)
            Me.columntxtName = New Global.System.Data.DataColumn("txtName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtName)
            Me.columntxtTotalTax = New Global.System.Data.DataColumn("txtTotalTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtTotalTax)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblApplicationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblApplicationRow)
        End Function
        
    End Class
    
    Partial Public Class tblApplicationNewDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblApplicationNewRow)
        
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
        
        Private columnApp_WaterConnectionIndex As Global.System.Data.DataColumn
        
        Private columnApp_NoticeFees As Global.System.Data.DataColumn
        
        Private columnApp_WarrantFees As Global.System.Data.DataColumn
        
        Private columnApp_TotalArea As Global.System.Data.DataColumn
        
        Private columnApp_TaxTotalWoPani As Global.System.Data.DataColumn
        
        Private columnApp_KhaliJagaRate As Global.System.Data.DataColumn
        
        Private columnApp_Dand As Global.System.Data.DataColumn
        
        Private columnApp_MobileNumber As Global.System.Data.DataColumn
        
        Private columnApp_MalakID As Global.System.Data.DataColumn
        
        Private columnApp_FerSR As Global.System.Data.DataColumn
        
        Private columnApp_FerBandhkamPrakar As Global.System.Data.DataColumn
        
        Private columnApp_FerBandhkamLambiRundi As Global.System.Data.DataColumn
        
        Private columnApp_FerBandhkamLambiRundiSqMtr As Global.System.Data.DataColumn
        
        Private columnApp_FerBandhkamKshetrafal As Global.System.Data.DataColumn
        
        Private columnApp_BandhkamKshetrafalSqmtr As Global.System.Data.DataColumn
        
        Private columnApp_BandhkamYear As Global.System.Data.DataColumn
        
        Private columnAppFerfarID As Global.System.Data.DataColumn
        
        Private columnAppFerName As Global.System.Data.DataColumn
        
        Private columnAppFerWifeName As Global.System.Data.DataColumn
        
        Private columnApp_SafaiKarPending As Global.System.Data.DataColumn
        
        Private columnApp_SafaiKarChalu As Global.System.Data.DataColumn
        
        Private columnApp_SafaiKarEkun As Global.System.Data.DataColumn
        
        Private columnApp_LatrinKarPending As Global.System.Data.DataColumn
        
        Private columnApp_LatrinKarChalu As Global.System.Data.DataColumn
        
        Private columnApp_LatrinKarEkun As Global.System.Data.DataColumn
        
        Private columnApp_IsSafaiKar As Global.System.Data.DataColumn
        
        Private columnApp_IsLatrinKar As Global.System.Data.DataColumn
        
        Private columnApp_AdharNumber As Global.System.Data.DataColumn
        
        Private columnApp_MalakImage As Global.System.Data.DataColumn
        
        Private columnApp_MapImage As Global.System.Data.DataColumn
        
        Private columnApp_KhaliJagaDarIndex As Global.System.Data.DataColumn
        
        Private columnApp_WaterConnection1 As Global.System.Data.DataColumn
        
        Private columnApp_20_1 As Global.System.Data.DataColumn
        
        Private columnApp_20_total1_1 As Global.System.Data.DataColumn
        
        Private columnApp_WaterConnectionIndex1 As Global.System.Data.DataColumn
        
        Private columnApp_UpdatedOnline As Global.System.Data.DataColumn
        
        Private columnApp_UpdatedOnlineDate As Global.System.Data.DataColumn
        
        Private columnApp_IsDiwakar As Global.System.Data.DataColumn
        
        Private columnApp_MalakImageCad As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblApplicationNew"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_RoadNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_RoadName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_BhogwatdarNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_BhogwatdarName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_CTSurveyNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_CTSurveyNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_ConstructionYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_ConstructionYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_ConstructionTotalYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_ConstructionTotalYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_ConstructionArea1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_ConstructionArea1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_ConstructionArea2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_ConstructionArea2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_ConstructionType1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_ConstructionType1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_ConstructionType1Side1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_ConstructionType1Side1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_ConstructionType1Side2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_ConstructionType1Side2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_ConstructionType1TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_ConstructionType1Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_ConstructionType2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_ConstructionType2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_ConstructionType2Side1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_ConstructionType2Side1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_ConstructionType2Side2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_ConstructionType2Side2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_ConstructionType2TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_ConstructionType2Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_txtFirstFloorSide1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_txtFirstFloorSide1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_txtFirstFloorSide2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_txtFirstFloorSide2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_txtSecondFloorSide1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_txtSecondFloorSide1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_txtSecondFloorSide2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_txtSecondFloorSide2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_WaterConnectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_WaterConnection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_LatrinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_Latrin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_UdyogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_Udyog
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_VyavsayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_Vyavsay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_NoTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_NoTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_GharkulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_Gharkul
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_GothaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_Gotha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_LastUpdateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_LastUpdateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_9_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_9_Total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_10_total1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_10_total1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_10_total2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_10_total2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_11_total1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_11_total1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_11_total2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_11_total2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_12_total1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_12_total1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_12_total2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_12_total2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_15_Total1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_15_Total1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_15_Total2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_15_Total2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_16_total1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_16_total1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_16_total2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_16_total2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_17_Total1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_17_Total1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_17_Total2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_17_Total2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_18_Total1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_18_Total1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_18_Total2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_18_Total2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_19_total1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_19_total1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_19_total2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_19_total2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_20_total1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_20_total1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_20_total2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_20_total2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_21_Total1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_21_Total1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_21_Total2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_21_Total2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_IsDeletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_IsDeleted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_ConstructionYear1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_ConstructionYear1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_ConstructionTotalYear1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_ConstructionTotalYear1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_WifeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_WifeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_PendingTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_PendingTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_PendingGharpattiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_PendingGharpatti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_TotalGharpattiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_TotalGharpatti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_PendingDiwabattiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_PendingDiwabatti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_TotalDiwabattiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_TotalDiwabatti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_PendingHelthTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_PendingHelthTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_TotalHelthTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_TotalHelthTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_PendingPanipattiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_PendingPanipatti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_TotalPanipattiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_TotalPanipatti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_TotalGrossTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_TotalGrossTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_Chatrusima1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_Chatrusima1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_Chatrusima2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_Chatrusima2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_Chatrusima3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_Chatrusima3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_Chatrusima4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_Chatrusima4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_sheraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_shera
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_NivasiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_Nivasi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_VanijyaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_Vanijya
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_AudyogikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_Audyogik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_WaterConnectionIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_WaterConnectionIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_NoticeFeesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_NoticeFees
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_WarrantFeesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_WarrantFees
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_TotalAreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_TotalArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_TaxTotalWoPaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_TaxTotalWoPani
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_KhaliJagaRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_KhaliJagaRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_DandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_Dand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_MobileNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_MobileNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_MalakIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_MalakID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_FerSRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_FerSR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_FerBandhkamPrakarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_FerBandhkamPrakar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_FerBandhkamLambiRundiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_FerBandhkamLambiRundi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_FerBandhkamLambiRundiSqMtrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_FerBandhkamLambiRundiSqMtr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_FerBandhkamKshetrafalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_FerBandhkamKshetrafal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_BandhkamKshetrafalSqmtrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_BandhkamKshetrafalSqmtr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_BandhkamYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_BandhkamYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property AppFerfarIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppFerfarID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property AppFerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppFerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property AppFerWifeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppFerWifeName
            End Get
        End Property
        
    End Class
    
    Partial Public Class tblJanmDakhlaDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblJanmDakhlaRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnJanmID As Global.System.Data.DataColumn
        
        Private columnJanmDate As Global.System.Data.DataColumn
        
        Private columnJanmChildNAme1 As Global.System.Data.DataColumn
        
        Private columnJanmChildNAme2 As Global.System.Data.DataColumn
        
        Private columnJanmSex1 As Global.System.Data.DataColumn
        
        Private columnJanmSex2 As Global.System.Data.DataColumn
        
        Private columnJanmDOB1 As Global.System.Data.DataColumn
        
        Private columnJanmDOB2 As Global.System.Data.DataColumn
        
        Private columnJanmPlace1 As Global.System.Data.DataColumn
        
        Private columnJanmPlace2 As Global.System.Data.DataColumn
        
        Private columnJanmMotherName1 As Global.System.Data.DataColumn
        
        Private columnJanmMotherName2 As Global.System.Data.DataColumn
        
        Private columnJanmFatherName1 As Global.System.Data.DataColumn
        
        Private columnJanmFatherName2 As Global.System.Data.DataColumn
        
        Private columnJanmBirthParentAddress1 As Global.System.Data.DataColumn
        
        Private columnJanmBirthParentAddress2 As Global.System.Data.DataColumn
        
        Private columnJanmPerAddress1 As Global.System.Data.DataColumn
        
        Private columnJanmPerAddress2 As Global.System.Data.DataColumn
        
        Private columnJanmRegDate As Global.System.Data.DataColumn
        
        Private columnJanmShera1 As Global.System.Data.DataColumn
        
        Private columnJanmShera2 As Global.System.Data.DataColumn
        
        Private columnJanmISDeleted As Global.System.Data.DataColumn
        
        Private columnJanmGP As Global.System.Data.DataColumn
        
        Private columnJanmTaluka As Global.System.Data.DataColumn
        
        Private columnJanmDistrict As Global.System.Data.DataColumn
        
        Private columnJanmVillage As Global.System.Data.DataColumn
        
        Private columnJanmVillage1 As Global.System.Data.DataColumn
        
        Private columnQRCodeBlob As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblJanmDakhla"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblJanmDakhlaRow
            Get
                Return CType(Me.Rows(index),tblJanmDakhlaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblJanmDakhlaRowChanging As tblJanmDakhlaRowChangeEventHandler
        
    End Class
    
    Partial Public Class tblMrutyuDakhlaDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblMrutyuDakhlaRow)
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblMrutyuDakhlaRow
            Get
                Return CType(Me.Rows(index),tblMrutyuDakhlaRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnMrutyuID = MyBase.Columns("MrutyuID")
            Me.columnMrutyuDate = MyBase.Columns("MrutyuDate")
            Me.columnMrutyuNAme1 = MyBase.Columns("MrutyuNAme1")
            Me.columnMrutyuNAme2 = MyBase.Columns("MrutyuNAme2")
            Me.columnMrutyuSex1 = MyBase.Columns("MrutyuSex1")
            Me.columnMrutyuSex2 = MyBase.Columns("MrutyuSex2")
            Me.columnMrutyuDOD1 = MyBase.Columns("MrutyuDOD1")
            Me.columnMrutyuDOD2 = MyBase.Columns("MrutyuDOD2")
            Me.columnMrutyuPlace1 = MyBase.Columns("MrutyuPlace1")
            Me.columnMrutyuPlace2 = MyBase.Columns("MrutyuPlace2")
            Me.columnMrutyuMotherName1 = MyBase.Columns("MrutyuMotherName1")
            Me.columnMrutyuMotherName2 = MyBase.Columns("MrutyuMotherName2")
            Me.columnMrutyuFatherName1 = MyBase.Columns("MrutyuFatherName1")
            Me.columnMrutyuFatherName2 = MyBase.Columns("MrutyuFatherName2")
            Me.columnMrutyuDeathAddress1 = MyBase.Columns("MrutyuDeathAddress1")
            Me.columnMrutyuDeathAddress2 = MyBase.Columns("MrutyuDeathAddress2")
            Me.columnMrutyuPerAddress1 = MyBase.Columns("MrutyuPerAddress1")
            Me.columnMrutyuPerAddress2 = MyBase.Columns("MrutyuPerAddress2")
            Me.columnMrutyuRegDate = MyBase.Columns("MrutyuRegDate")
            Me.columnMrutyuShera1 = MyBase.Columns("MrutyuShera1")
            Me.columnMrutyuShera2 = MyBase.Columns("MrutyuShera2")
            Me.columnMrutyuISDeleted = MyBase.Columns("MrutyuISDeleted")
            Me.columnMrutyuGP = MyBase.Columns("MrutyuGP")
            Me.columnMrutyuTaluka = MyBase.Columns("MrutyuTaluka")
            Me.columnMrutyuDistrict = MyBase.Columns("MrutyuDistrict")
            Me.columnQRCodeBlob = MyBase.Columns("QRCodeBlob")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnMrutyuID = New Global.System.Data.DataColumn("MrutyuID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrutyuID)
            Me.columnMrutyuDate = New Global.System.Data.DataColumn("MrutyuDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrutyuDate)
            Me.columnMrutyuNAme1 = New Global.System.Data.DataColumn("MrutyuNAme1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrutyuNAme1)
            Me.columnMrutyuNAme2 = New Global.System.Data.DataColumn("MrutyuNAme2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrutyuNAme2)
            Me.columnMrutyuSex1 = New Global.System.Data.DataColumn("MrutyuSex1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrutyuSex1)
            Me.columnMrutyuSex2 = New Global.System.Data.DataColumn("MrutyuSex2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrutyuSex2)
            Me.columnMrutyuDOD1 = New Global.System.Data.DataColumn("MrutyuDOD1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrutyuDOD1)
            Me.columnMrutyuDOD2 = New Global.System.Data.DataColumn("MrutyuDOD2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrutyuDOD2)
            Me.columnMrutyuPlace1 = New Global.System.Data.DataColumn("MrutyuPlace1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrutyuPlace1)
            Me.columnMrutyuPlace2 = New Global.System.Data.DataColumn("MrutyuPlace2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrutyuPlace2)
            Me.columnMrutyuMotherName1 = New Global.System.Data.DataColumn("MrutyuMotherName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrutyuMotherName1)
            Me.columnMrutyuMotherName2 = New Global.System.Data.DataColumn("MrutyuMotherName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrutyuMotherName2)
            Me.columnMrutyuFatherName1 = New Global.System.Data.DataColumn("MrutyuFatherName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrutyuFatherName1)
            Me.columnMrutyuFatherName2 = New Global.System.Data.DataColumn("MrutyuFatherName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrutyuFatherName2)
            Me.columnMrutyuDeathAddress1 = New Global.System.Data.DataColumn("MrutyuDeathAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrutyuDeathAddress1)
            Me.columnMrutyuDeathAddress2 = New Global.System.Data.DataColumn("MrutyuDeathAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrutyuDeathAddress2)
            Me.columnMrutyuPerAddress1 = New Global.System.Data.DataColumn("MrutyuPerAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrutyuPerAddress1)
            Me.columnMrutyuPerAddress2 = New Global.System.Data.DataColumn("MrutyuPerAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrutyuPerAddress2)
            Me.columnMrutyuRegDate = New Global.System.Data.DataColumn("MrutyuRegDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrutyuRegDate)
            Me.columnMrutyuShera1 = New Global.System.Data.DataColumn("MrutyuShera1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrutyuShera1)
            Me.columnMrutyuShera2 = New Global.System.Data.DataColumn("MrutyuShera2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrutyuShera2)
            Me.columnMrutyuISDeleted = New Global.System.Data.DataColumn("MrutyuISDeleted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrutyuISDeleted)
            Me.columnMrutyuGP = New Global.System.Data.DataColumn("MrutyuGP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrutyuGP)
            Me.columnMrutyuTaluka = New Global.System.Data.DataColumn("MrutyuTaluka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrutyuTaluka)
            Me.columnMrutyuDistrict = New Global.System.Data.DataColumn("MrutyuDistrict", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrutyuDistrict)
            Me.columnQRCodeBlob = New Global.System.Data.DataColumn("QRCodeBlob", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQRCodeBlob)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblMrutyuDakhlaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblMrutyuDakhlaRow)
        End Function
        
    End Class
    
    Partial Public Class tblVivahNondaniDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblVivahNondaniRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnVivahID As Global.System.Data.DataColumn
        
        Private columnVivahRegDate As Global.System.Data.DataColumn
        
        Private columnVivahGao1 As Global.System.Data.DataColumn
        
        Private columnVivahGao2 As Global.System.Data.DataColumn
        
        Private columnVivahPatiName1 As Global.System.Data.DataColumn
        
        Private columnVivahPatiName2 As Global.System.Data.DataColumn
        
        Private columnVivahPatiAdhar1 As Global.System.Data.DataColumn
        
        Private columnVivahPatiAdhar2 As Global.System.Data.DataColumn
        
        Private columnVivahPatiAddress1 As Global.System.Data.DataColumn
        
        Private columnVivahPatiAddress2 As Global.System.Data.DataColumn
        
        Private columnVivahPAtniName1 As Global.System.Data.DataColumn
        
        Private columnVivahPAtniName2 As Global.System.Data.DataColumn
        
        Private columnVivahPatniAdhar1 As Global.System.Data.DataColumn
        
        Private columnVivahPatniAdhar2 As Global.System.Data.DataColumn
        
        Private columnVivahPatniAddress1 As Global.System.Data.DataColumn
        
        Private columnVivahPatniAddress2 As Global.System.Data.DataColumn
        
        Private columnVivahDate As Global.System.Data.DataColumn
        
        Private columnVivahKhandNo As Global.System.Data.DataColumn
        
        Private columnVivahSrNo As Global.System.Data.DataColumn
        
        Private columnVivahPlace1 As Global.System.Data.DataColumn
        
        Private columnVivahPlace2 As Global.System.Data.DataColumn
        
        Private columnVivahShera1 As Global.System.Data.DataColumn
        
        Private columnVivahShera2 As Global.System.Data.DataColumn
        
        Private columnVivahGram As Global.System.Data.DataColumn
        
        Private columnVivahGramEng As Global.System.Data.DataColumn
        
        Private columnVivahTaluka As Global.System.Data.DataColumn
        
        Private columnVivahTalukaEng As Global.System.Data.DataColumn
        
        Private columnVivahDistrict As Global.System.Data.DataColumn
        
        Private columnVivahDistrictEng As Global.System.Data.DataColumn
        
        Private columnVivahIsDeleted As Global.System.Data.DataColumn
        
        Private columnQRCodeBlob As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblVivahNondani"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblVivahNondaniRow
            Get
                Return CType(Me.Rows(index),tblVivahNondaniRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblVivahNondaniRowChanging As tblVivahNondaniRowChangeEventHandler
        
    End Class
    
    Partial Public Class tblWidowDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblWidowRow)
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblWidowRow
            Get
                Return CType(Me.Rows(index),tblWidowRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddtblWidowRow(ByVal row As tblWidowRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnWidID = MyBase.Columns("WidID")
            Me.columnWidRegDAte = MyBase.Columns("WidRegDAte")
            Me.columnWidAppName1 = MyBase.Columns("WidAppName1")
            Me.columnWidAppName2 = MyBase.Columns("WidAppName2")
            Me.columnWidPatiName1 = MyBase.Columns("WidPatiName1")
            Me.columnWidPatiName2 = MyBase.Columns("WidPatiName2")
            Me.columnWidAppAdhar1 = MyBase.Columns("WidAppAdhar1")
            Me.columnWidAppAdhar2 = MyBase.Columns("WidAppAdhar2")
            Me.columnWidVillage1 = MyBase.Columns("WidVillage1")
            Me.columnWidVillage2 = MyBase.Columns("WidVillage2")
            Me.columnWidGram1 = MyBase.Columns("WidGram1")
            Me.columnWidGram2 = MyBase.Columns("WidGram2")
            Me.columnWidTaluka1 = MyBase.Columns("WidTaluka1")
            Me.columnWidTaluka2 = MyBase.Columns("WidTaluka2")
            Me.columnWidDist1 = MyBase.Columns("WidDist1")
            Me.columnWidDist2 = MyBase.Columns("WidDist2")
            Me.columnWidIsDeleted = MyBase.Columns("WidIsDeleted")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnWidID = New Global.System.Data.DataColumn("WidID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidID)
            Me.columnWidRegDAte = New Global.System.Data.DataColumn("WidRegDAte", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidRegDAte)
            Me.columnWidAppName1 = New Global.System.Data.DataColumn("WidAppName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidAppName1)
            Me.columnWidAppName2 = New Global.System.Data.DataColumn("WidAppName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidAppName2)
            Me.columnWidPatiName1 = New Global.System.Data.DataColumn("WidPatiName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidPatiName1)
            Me.columnWidPatiName2 = New Global.System.Data.DataColumn("WidPatiName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidPatiName2)
            Me.columnWidAppAdhar1 = New Global.System.Data.DataColumn("WidAppAdhar1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidAppAdhar1)
            Me.columnWidAppAdhar2 = New Global.System.Data.DataColumn("WidAppAdhar2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidAppAdhar2)
            Me.columnWidVillage1 = New Global.System.Data.DataColumn("WidVillage1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidVillage1)
            Me.columnWidVillage2 = New Global.System.Data.DataColumn("WidVillage2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidVillage2)
            Me.columnWidGram1 = New Global.System.Data.DataColumn("WidGram1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidGram1)
            Me.columnWidGram2 = New Global.System.Data.DataColumn("WidGram2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidGram2)
            Me.columnWidTaluka1 = New Global.System.Data.DataColumn("WidTaluka1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidTaluka1)
            Me.columnWidTaluka2 = New Global.System.Data.DataColumn("WidTaluka2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidTaluka2)
            Me.columnWidDist1 = New Global.System.Data.DataColumn("WidDist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidDist1)
            Me.columnWidDist2 = New Global.System.Data.DataColumn("WidDist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidDist2)
            Me.columnWidIsDeleted = New Global.System.Data.DataColumn("WidIsDeleted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidIsDeleted)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblWidowRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblWidowRow)
        End Function
        
    End Class
    
End Class
