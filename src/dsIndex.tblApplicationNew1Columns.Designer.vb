Option Strict Off
Option Explicit On

Partial Public Class dsIndex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNamuna9NewDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNamuna9NewRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnApp_srNo As Global.System.Data.DataColumn
        
        Private columnApp_PropertyNo As Global.System.Data.DataColumn
        
        Private columnApp_Name As Global.System.Data.DataColumn
        
        Private columnApp_BhogwatdarName As Global.System.Data.DataColumn
        
        Private columnN9_ID As Global.System.Data.DataColumn
        
        Private columnN9_VILLAGENAME As Global.System.Data.DataColumn
        
        Private columnN9_FYR As Global.System.Data.DataColumn
        
        Private columnN9_N8ID As Global.System.Data.DataColumn
        
        Private columnN9_PENDINGGHAR As Global.System.Data.DataColumn
        
        Private columnN9_DANDGHAR As Global.System.Data.DataColumn
        
        Private columnN9_CHALUGHAR As Global.System.Data.DataColumn
        
        Private columnN9_TOTALGHAR As Global.System.Data.DataColumn
        
        Private columnN9_PENDINGDIWA As Global.System.Data.DataColumn
        
        Private columnN9_CHALUDIWA As Global.System.Data.DataColumn
        
        Private columnN9_TOTALDIWA As Global.System.Data.DataColumn
        
        Private columnN9_PENDINGHELTH As Global.System.Data.DataColumn
        
        Private columnN9_CHALUHELTH As Global.System.Data.DataColumn
        
        Private columnN9_TOTALHELTH As Global.System.Data.DataColumn
        
        Private columnN9_PENDINGWater As Global.System.Data.DataColumn
        
        Private columnN9_CHALUWater As Global.System.Data.DataColumn
        
        Private columnN9_TOTALWater As Global.System.Data.DataColumn
        
        Private columnN9_PENDINGWaterVishesh As Global.System.Data.DataColumn
        
        Private columnN9_CHALUWaterVishesh As Global.System.Data.DataColumn
        
        Private columnN9_TOTALWaterVishesh As Global.System.Data.DataColumn
        
        Private columnN9_PENDINGSafai As Global.System.Data.DataColumn
        
        Private columnN9_CHALUSafail As Global.System.Data.DataColumn
        
        Private columnN9_TOTALSafai As Global.System.Data.DataColumn
        
        Private columnN9_PENDINGToilet As Global.System.Data.DataColumn
        
        Private columnN9_CHALUToilet As Global.System.Data.DataColumn
        
        Private columnN9_TOTALToilet As Global.System.Data.DataColumn
        
        Private columnN9_WarantFee As Global.System.Data.DataColumn
        
        Private columnN9_NoticeFee As Global.System.Data.DataColumn
        
        Private columnN9_AllTotal As Global.System.Data.DataColumn
        
        Private columnN9_Sut As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNamuna9New"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNamuna9NewRow
            Get
                Return CType(Me.Rows(index),tblNamuna9NewRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblNamuna9NewRowChanging As tblNamuna9NewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblNamuna9NewRowChanged As tblNamuna9NewRowChangeEventHandler
        
    End Class
    
    Partial Public Class tblNamuna10VasuliDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNamuna10VasuliRow)
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNamuna10VasuliRow
            Get
                Return CType(Me.Rows(index),tblNamuna10VasuliRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnApp_SRNo = MyBase.Columns("App_SRNo")
            Me.columnApp_PropertyNo = MyBase.Columns("App_PropertyNo")
            Me.columnApp_Name = MyBase.Columns("App_Name")
            Me.columnApp_BhogwatdarName = MyBase.Columns("App_BhogwatdarName")
            Me.columnApp_PavtiNo = MyBase.Columns("App_PavtiNo")
            Me.columnApp_VillageName = MyBase.Columns("App_VillageName")
            Me.columnVasuli_Date = MyBase.Columns("Vasuli_Date")
            Me.columnVasuli_FYR = MyBase.Columns("Vasuli_FYR")
            Me.columnVasuli_ThakitGhar = MyBase.Columns("Vasuli_ThakitGhar")
            Me.columnVasuli_DandGhar = MyBase.Columns("Vasuli_DandGhar")
            Me.columnVasuli_ChaluGhar = MyBase.Columns("Vasuli_ChaluGhar")
            Me.columnVasuli_EkunGhar = MyBase.Columns("Vasuli_EkunGhar")
            Me.columnVasuli_ThakitDiwa = MyBase.Columns("Vasuli_ThakitDiwa")
            Me.columnVasuli_ChaluDiwa = MyBase.Columns("Vasuli_ChaluDiwa")
            Me.columnVasuli_EkunDiwa = MyBase.Columns("Vasuli_EkunDiwa")
            Me.columnVasuli_ThakitArogy = MyBase.Columns("Vasuli_ThakitArogy")
            Me.columnVasuli_ChaluArogy = MyBase.Columns("Vasuli_ChaluArogy")
            Me.columnVasuli_EkunArogy = MyBase.Columns("Vasuli_EkunArogy")
            Me.columnVasuli_ThakitPani = MyBase.Columns("Vasuli_ThakitPani")
            Me.columnVasuli_ChaluPani = MyBase.Columns("Vasuli_ChaluPani")
            Me.columnVasuli_EkunPani = MyBase.Columns("Vasuli_EkunPani")
            Me.columnVasuli_ThakitPaniVishesh = MyBase.Columns("Vasuli_ThakitPaniVishesh")
            Me.columnVasuli_ChaluPaniVishesh = MyBase.Columns("Vasuli_ChaluPaniVishesh")
            Me.columnVasuli_EkunPaniVishesh = MyBase.Columns("Vasuli_EkunPaniVishesh")
            Me.columnVasuli_ThakitSafai = MyBase.Columns("Vasuli_ThakitSafai")
            Me.columnVasuli_ChaluSafai = MyBase.Columns("Vasuli_ChaluSafai")
            Me.columnVasuli_EkunSafai = MyBase.Columns("Vasuli_EkunSafai")
            Me.columnVasuli_ThakitToilet = MyBase.Columns("Vasuli_ThakitToilet")
            Me.columnVasuli_ChaluToilet = MyBase.Columns("Vasuli_ChaluToilet")
            Me.columnVasuli_EkunToilet = MyBase.Columns("Vasuli_EkunToilet")
            Me.columnVasuli_AllTotal = MyBase.Columns("Vasuli_AllTotal")
            Me.columnVasuli_PavtiBookNumber = MyBase.Columns("Vasuli_PavtiBookNumber")
            Me.columnVasuli_Discount = MyBase.Columns("Vasuli_Discount")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnApp_SRNo = New Global.System.Data.DataColumn("App_SRNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_SRNo)
            Me.columnApp_PropertyNo = New Global.System.Data.DataColumn("App_PropertyNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_PropertyNo)
            Me.columnApp_Name = New Global.System.Data.DataColumn("App_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_Name)
            Me.columnApp_BhogwatdarName = New Global.System.Data.DataColumn("App_BhogwatdarName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_BhogwatdarName)
            Me.columnApp_PavtiNo = New Global.System.Data.DataColumn("App_PavtiNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_PavtiNo)
            Me.columnApp_VillageName = New Global.System.Data.DataColumn("App_VillageName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_VillageName)
            Me.columnVasuli_Date = New Global.System.Data.DataColumn("Vasuli_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_Date)
            Me.columnVasuli_FYR = New Global.System.Data.DataColumn("Vasuli_FYR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_FYR)
            Me.columnVasuli_ThakitGhar = New Global.System.Data.DataColumn("Vasuli_ThakitGhar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_ThakitGhar)
            Me.columnVasuli_DandGhar = New Global.System.Data.DataColumn("Vasuli_DandGhar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_DandGhar)
            Me.columnVasuli_ChaluGhar = New Global.System.Data.DataColumn("Vasuli_ChaluGhar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_ChaluGhar)
            Me.columnVasuli_EkunGhar = New Global.System.Data.DataColumn("Vasuli_EkunGhar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_EkunGhar)
            Me.columnVasuli_ThakitDiwa = New Global.System.Data.DataColumn("Vasuli_ThakitDiwa", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_ThakitDiwa)
            Me.columnVasuli_ChaluDiwa = New Global.System.Data.DataColumn("Vasuli_ChaluDiwa", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_ChaluDiwa)
            Me.columnVasuli_EkunDiwa = New Global.System.Data.DataColumn("Vasuli_EkunDiwa", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_EkunDiwa)
            Me.columnVasuli_ThakitArogy = New Global.System.Data.DataColumn("Vasuli_ThakitArogy", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_ThakitArogy)
            Me.columnVasuli_ChaluArogy = New Global.System.Data.DataColumn("Vasuli_ChaluArogy", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_ChaluArogy)
            Me.columnVasuli_EkunArogy = New Global.System.Data.DataColumn("Vasuli_EkunArogy", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_EkunArogy)
            Me.columnVasuli_ThakitPani = New Global.System.Data.DataColumn("Vasuli_ThakitPani", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_ThakitPani)
            Me.columnVasuli_ChaluPani = New Global.System.Data.DataColumn("Vasuli_ChaluPani", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_ChaluPani)
            Me.columnVasuli_EkunPani = New Global.System.Data.DataColumn("Vasuli_EkunPani", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_EkunPani)
            Me.columnVasuli_ThakitPaniVishesh = New Global.System.Data.DataColumn("Vasuli_ThakitPaniVishesh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_ThakitPaniVishesh)
            Me.columnVasuli_ChaluPaniVishesh = New Global.System.Data.DataColumn("Vasuli_ChaluPaniVishesh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_ChaluPaniVishesh)
            Me.columnVasuli_EkunPaniVishesh = New Global.System.Data.DataColumn("Vasuli_EkunPaniVishesh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_EkunPaniVishesh)
            Me.columnVasuli_ThakitSafai = New Global.System.Data.DataColumn("Vasuli_ThakitSafai", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_ThakitSafai)
            Me.columnVasuli_ChaluSafai = New Global.System.Data.DataColumn("Vasuli_ChaluSafai", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_ChaluSafai)
            Me.columnVasuli_EkunSafai = New Global.System.Data.DataColumn("Vasuli_EkunSafai", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_EkunSafai)
            Me.columnVasuli_ThakitToilet = New Global.System.Data.DataColumn("Vasuli_ThakitToilet", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_ThakitToilet)
            Me.columnVasuli_ChaluToilet = New Global.System.Data.DataColumn("Vasuli_ChaluToilet", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_ChaluToilet)
            Me.columnVasuli_EkunToilet = New Global.System.Data.DataColumn("Vasuli_EkunToilet", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_EkunToilet)
            Me.columnVasuli_AllTotal = New Global.System.Data.DataColumn("Vasuli_AllTotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_AllTotal)
            Me.columnVasuli_PavtiBookNumber = New Global.System.Data.DataColumn("Vasuli_PavtiBookNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_PavtiBookNumber)
            Me.columnVasuli_Discount = New Global.System.Data.DataColumn("Vasuli_Discount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_Discount)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNamuna10VasuliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNamuna10VasuliRow)
        End Function
        
    End Class
    
    Partial Public Class tblApplicationNew1DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblApplicationNew1Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblApplicationNew1"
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
        Public ReadOnly Property App_Sun2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_Sun2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_DistrictColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_District
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_TalukaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_Taluka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_GramColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_Gram
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_VillageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_Village
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_SrNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_SrNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_PropertyNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_PropertyNo
            End Get
        End Property
        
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
        Public ReadOnly Property App_WaterTaxIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_WaterTaxIndex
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
        Public ReadOnly Property DataColumn1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataColumn1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DataColumn2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataColumn2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DataColumn4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataColumn4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DataColumn3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataColumn3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DataColumn5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataColumn5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DataColumn6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataColumn6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DataColumn7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataColumn7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DataColumn8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataColumn8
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblApplicationNew1Row
            Get
                Return CType(Me.Rows(index),tblApplicationNew1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblApplicationNew1RowChanging As tblApplicationNew1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblApplicationNew1RowChanged As tblApplicationNew1RowChangeEventHandler
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblApplicationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblApplication As tblApplicationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblApplication = CType(Me.Table,tblApplicationDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblJanmDakhlaRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblJanmDakhla As tblJanmDakhlaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblJanmDakhla = CType(Me.Table,tblJanmDakhlaDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblMrutyuDakhlaRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblMrutyuDakhla As tblMrutyuDakhlaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMrutyuDakhla = CType(Me.Table,tblMrutyuDakhlaDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblVivahNondaniRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblVivahNondani As tblVivahNondaniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblVivahNondani = CType(Me.Table,tblVivahNondaniDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblWidowRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblWidow As tblWidowDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblWidow = CType(Me.Table,tblWidowDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNamuna9NewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNamuna9New As tblNamuna9NewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNamuna9New = CType(Me.Table,tblNamuna9NewDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNamuna10VasuliRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNamuna10Vasuli As tblNamuna10VasuliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNamuna10Vasuli = CType(Me.Table,tblNamuna10VasuliDataTable)
        End Sub
        
    End Class
    
    Partial Public Class tblApplicationNewRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblApplicationNew = CType(Me.Table,tblApplicationNewDataTable)
        End Sub
        
    End Class
    
    Partial Public Class tblApplicationNew1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblApplicationNew1 = CType(Me.Table,tblApplicationNew1DataTable)
        End Sub
        
    End Class
    
End Class
