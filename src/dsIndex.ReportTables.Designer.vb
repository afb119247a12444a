Option Strict Off
Option Explicit On

Partial Public Class dsIndex
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblTestDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblTestRow)
        
        Private columnApp_Sun1 As Global.System.Data.DataColumn
        
        Private columnApp_Sun2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTest"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTestRow
            Get
                Return CType(Me.Rows(index),tblTestRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddtblTestRow(ByVal row As tblTestRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnApp_Sun1 = MyBase.Columns("App_Sun1")
            Me.columnApp_Sun2 = MyBase.Columns("App_Sun2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnApp_Sun1 = New Global.System.Data.DataColumn("App_Sun1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_Sun1)
            Me.columnApp_Sun2 = New Global.System.Data.DataColumn("App_Sun2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_Sun2)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblTestRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTestRow)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblTestRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblTest As tblTestDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTest = CType(Me.Table,tblTestDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblNamuna9DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNamuna9Row)
        
        Private columnApp_PropertyNo As Global.System.Data.DataColumn
        
        Private columnApp_7 As Global.System.Data.DataColumn
        
        Private columnApp_name As Global.System.Data.DataColumn
        
        Private columnApp_PendingGharpatti As Global.System.Data.DataColumn
        
        Private columnApp_17_Total1 As Global.System.Data.DataColumn
        
        Private columnApp_TotalGharpatti As Global.System.Data.DataColumn
        
        Private columnApp_PendingDiwabatti As Global.System.Data.DataColumn
        
        Private columnApp_18_Total1 As Global.System.Data.DataColumn
        
        Private columnApp_TotalDiwabatti As Global.System.Data.DataColumn
        
        Private columnApp_PendingHelthTax As Global.System.Data.DataColumn
        
        Private columnApp_19_total1 As Global.System.Data.DataColumn
        
        Private columnApp_TotalHelthTax As Global.System.Data.DataColumn
        
        Private columnApp_PendingPanipatti As Global.System.Data.DataColumn
        
        Private columnApp_20_total1 As Global.System.Data.DataColumn
        
        Private columnApp_TotalPanipatti As Global.System.Data.DataColumn
        
        Private columnApp_TotalGrossTax As Global.System.Data.DataColumn
        
        Private columnApp_NoticeFees As Global.System.Data.DataColumn
        
        Private columnApp_Dand As Global.System.Data.DataColumn
        
        Private columnApp_BhogwatdarName As Global.System.Data.DataColumn
        
        Private columnApp_srNo As Global.System.Data.DataColumn
        
        Private columnApp_SafaiKarPending As Global.System.Data.DataColumn
        
        Private columnApp_SafaiKarChalu As Global.System.Data.DataColumn
        
        Private columnApp_SafaiKarEkun As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNamuna9"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNamuna9Row
            Get
                Return CType(Me.Rows(index),tblNamuna9Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnApp_PropertyNo = MyBase.Columns("App_PropertyNo")
            Me.columnApp_7 = MyBase.Columns("App_7")
            Me.columnApp_name = MyBase.Columns("App_name")
            Me.columnApp_PendingGharpatti = MyBase.Columns("App_PendingGharpatti")
            Me.columnApp_17_Total1 = MyBase.Columns("App_17_Total1")
            Me.columnApp_TotalGharpatti = MyBase.Columns("App_TotalGharpatti")
            Me.columnApp_PendingDiwabatti = MyBase.Columns("App_PendingDiwabatti")
            Me.columnApp_18_Total1 = MyBase.Columns("App_18_Total1")
            Me.columnApp_TotalDiwabatti = MyBase.Columns("App_TotalDiwabatti")
            Me.columnApp_PendingHelthTax = MyBase.Columns("App_PendingHelthTax")
            Me.columnApp_19_total1 = MyBase.Columns("App_19_total1")
            Me.columnApp_TotalHelthTax = MyBase.Columns("App_TotalHelthTax")
            Me.columnApp_PendingPanipatti = MyBase.Columns("App_PendingPanipatti")
            Me.columnApp_20_total1 = MyBase.Columns("App_20_total1")
            Me.columnApp_TotalPanipatti = MyBase.Columns("App_TotalPanipatti")
            Me.columnApp_TotalGrossTax = MyBase.Columns("App_TotalGrossTax")
            Me.columnApp_NoticeFees = MyBase.Columns("App_NoticeFees")
            Me.columnApp_Dand = MyBase.Columns("App_Dand")
            Me.columnApp_BhogwatdarName = MyBase.Columns("App_BhogwatdarName")
            Me.columnApp_srNo = MyBase.Columns("App_srNo")
            Me.columnApp_SafaiKarPending = MyBase.Columns("App_SafaiKarPending")
            Me.columnApp_SafaiKarChalu = MyBase.Columns("App_SafaiKarChalu")
            Me.columnApp_SafaiKarEkun = MyBase.Columns("App_SafaiKarEkun")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnApp_PropertyNo = New Global.System.Data.DataColumn("App_PropertyNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_PropertyNo)
            Me.columnApp_7 = New Global.System.Data.DataColumn("App_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_7)
            Me.columnApp_name = New Global.System.Data.DataColumn("App_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_name)
            Me.columnApp_PendingGharpatti = New Global.System.Data.DataColumn("App_PendingGharpatti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_PendingGharpatti)
            Me.columnApp_17_Total1 = New Global.System.Data.DataColumn("App_17_Total1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_17_Total1)
            Me.columnApp_TotalGharpatti = New Global.System.Data.DataColumn("App_TotalGharpatti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_TotalGharpatti)
            Me.columnApp_PendingDiwabatti = New Global.System.Data.DataColumn("App_PendingDiwabatti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_PendingDiwabatti)
            Me.columnApp_18_Total1 = New Global.System.Data.DataColumn("App_18_Total1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_18_Total1)
            Me.columnApp_TotalDiwabatti = New Global.System.Data.DataColumn("App_TotalDiwabatti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_TotalDiwabatti)
            Me.columnApp_PendingHelthTax = New Global.System.Data.DataColumn("App_PendingHelthTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_PendingHelthTax)
            Me.columnApp_19_total1 = New Global.System.Data.DataColumn("App_19_total1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_19_total1)
            Me.columnApp_TotalHelthTax = New Global.System.Data.DataColumn("App_TotalHelthTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_TotalHelthTax)
            Me.columnApp_PendingPanipatti = New Global.System.Data.DataColumn("App_PendingPanipatti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_PendingPanipatti)
            Me.columnApp_20_total1 = New Global.System.Data.DataColumn("App_20_total1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_20_total1)
            Me.columnApp_TotalPanipatti = New Global.System.Data.DataColumn("App_TotalPanipatti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_TotalPanipatti)
            Me.columnApp_TotalGrossTax = New Global.System.Data.DataColumn("App_TotalGrossTax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_TotalGrossTax)
            Me.columnApp_NoticeFees = New Global.System.Data.DataColumn("App_NoticeFees", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_NoticeFees)
            Me.columnApp_Dand = New Global.System.Data.DataColumn("App_Dand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_Dand)
            Me.columnApp_BhogwatdarName = New Global.System.Data.DataColumn("App_BhogwatdarName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_BhogwatdarName)
            Me.columnApp_srNo = New Global.System.Data.DataColumn("App_srNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_srNo)
            Me.columnApp_SafaiKarPending = New Global.System.Data.DataColumn("App_SafaiKarPending", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_SafaiKarPending)
            Me.columnApp_SafaiKarChalu = New Global.System.Data.DataColumn("App_SafaiKarChalu", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_SafaiKarChalu)
            Me.columnApp_SafaiKarEkun = New Global.System.Data.DataColumn("App_SafaiKarEkun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_SafaiKarEkun)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNamuna9Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNamuna9Row)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNamuna9Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblNamuna9 As tblNamuna9DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNamuna9 = CType(Me.Table,tblNamuna9DataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblJawakRegDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblJawakRegRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblJawakReg"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblJawakRegRow
            Get
                Return CType(Me.Rows(index),tblJawakRegRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblJawakRegRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblJawakRegRow)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblJawakRegRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblJawakReg As tblJawakRegDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblJawakReg = CType(Me.Table,tblJawakRegDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblNamuna10ReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNamuna10ReportRow)
        
        Private columnReceipt_ID As Global.System.Data.DataColumn
        
        Private columnReceipt_Date As Global.System.Data.DataColumn
        
        Private columnReceipt_Name As Global.System.Data.DataColumn
        
        Private columnReceipt_SrNo As Global.System.Data.DataColumn
        
        Private columnReceipt_PropNo As Global.System.Data.DataColumn
        
        Private columnReceipt_PendingGhar As Global.System.Data.DataColumn
        
        Private columnReceipt_ChaluGhar As Global.System.Data.DataColumn
        
        Private columnReceipt_TotalGhar As Global.System.Data.DataColumn
        
        Private columnReceipt_PendingDiwa As Global.System.Data.DataColumn
        
        Private columnReceipt_ChaluDiwa As Global.System.Data.DataColumn
        
        Private columnReceipt_TotalDiwa As Global.System.Data.DataColumn
        
        Private columnReceipt_PendingArogya As Global.System.Data.DataColumn
        
        Private columnReceipt_ChaluArogya As Global.System.Data.DataColumn
        
        Private columnReceipt_TotalArogya As Global.System.Data.DataColumn
        
        Private columntotall As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNamuna10Report"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNamuna10ReportRow
            Get
                Return CType(Me.Rows(index),tblNamuna10ReportRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnReceipt_ID = MyBase.Columns("Receipt_ID")
            Me.columnReceipt_Date = MyBase.Columns("Receipt_Date")
            Me.columnReceipt_Name = MyBase.Columns("Receipt_Name")
            Me.columnReceipt_SrNo = MyBase.Columns("Receipt_SrNo")
            Me.columnReceipt_PropNo = MyBase.Columns("Receipt_PropNo")
            Me.columnReceipt_PendingGhar = MyBase.Columns("Receipt_PendingGhar")
            Me.columnReceipt_ChaluGhar = MyBase.Columns("Receipt_ChaluGhar")
            Me.columnReceipt_TotalGhar = MyBase.Columns("Receipt_TotalGhar")
            Me.columnReceipt_PendingDiwa = MyBase.Columns("Receipt_PendingDiwa")
            Me.columnReceipt_ChaluDiwa = MyBase.Columns("Receipt_ChaluDiwa")
            Me.columnReceipt_TotalDiwa = MyBase.Columns("Receipt_TotalDiwa")
            Me.columnReceipt_PendingArogya = MyBase.Columns("Receipt_PendingArogya")
            Me.columnReceipt_ChaluArogya = MyBase.Columns("Receipt_ChaluArogya")
            Me.columnReceipt_TotalArogya = MyBase.Columns("Receipt_TotalArogya")
            Me.columntotall = MyBase.Columns("totall")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnReceipt_ID = New Global.System.Data.DataColumn("Receipt_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_ID)
            Me.columnReceipt_Date = New Global.System.Data.DataColumn("Receipt_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_Date)
            Me.columnReceipt_Name = New Global.System.Data.DataColumn("Receipt_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_Name)
            Me.columnReceipt_SrNo = New Global.System.Data.DataColumn("Receipt_SrNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_SrNo)
            Me.columnReceipt_PropNo = New Global.System.Data.DataColumn("Receipt_PropNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_PropNo)
            Me.columnReceipt_PendingGhar = New Global.System.Data.DataColumn("Receipt_PendingGhar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_PendingGhar)
            Me.columnReceipt_ChaluGhar = New Global.System.Data.DataColumn("Receipt_ChaluGhar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_ChaluGhar)
            Me.columnReceipt_TotalGhar = New Global.System.Data.DataColumn("Receipt_TotalGhar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_TotalGhar)
            Me.columnReceipt_PendingDiwa = New Global.System.Data.DataColumn("Receipt_PendingDiwa", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_PendingDiwa)
            Me.columnReceipt_ChaluDiwa = New Global.System.Data.DataColumn("Receipt_ChaluDiwa", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_ChaluDiwa)
            Me.columnReceipt_TotalDiwa = New Global.System.Data.DataColumn("Receipt_TotalDiwa", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_TotalDiwa)
            Me.columnReceipt_PendingArogya = New Global.System.Data.DataColumn("Receipt_PendingArogya", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_PendingArogya)
            Me.columnReceipt_ChaluArogya = New Global.System.Data.DataColumn("Receipt_ChaluArogya", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_ChaluArogya)
            Me.columnReceipt_TotalArogya = New Global.System.Data.DataColumn("Receipt_TotalArogya", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_TotalArogya)
            Me.columntotall = New Global.System.Data.DataColumn("totall", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotall)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNamuna10ReportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNamuna10ReportRow)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNamuna10ReportRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNamuna10Report As tblNamuna10ReportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNamuna10Report = CType(Me.Table,tblNamuna10ReportDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblMagniLekhDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblMagniLekhRow)
        
        Private columnApp_SrNo As Global.System.Data.DataColumn
        
        Private columnApp_Name As Global.System.Data.DataColumn
        
        Private columnApp_7 As Global.System.Data.DataColumn
        
        Private columnApp_PendingGharpatti As Global.System.Data.DataColumn
        
        Private columnApp_17_Total1 As Global.System.Data.DataColumn
        
        Private columnApp_TotalGharpatti As Global.System.Data.DataColumn
        
        Private columnApp_PendingDiwabatti As Global.System.Data.DataColumn
        
        Private columnApp_18_Total1 As Global.System.Data.DataColumn
        
        Private columnApp_TotalDiwabatti As Global.System.Data.DataColumn
        
        Private columnApp_PendingHelthTax As Global.System.Data.DataColumn
        
        Private columnApp_19_Total1 As Global.System.Data.DataColumn
        
        Private columnApp_TotalHelthTax As Global.System.Data.DataColumn
        
        Private columnApp_PendingPanipatti As Global.System.Data.DataColumn
        
        Private columnApp_20_Total1 As Global.System.Data.DataColumn
        
        Private columnApp_TotalPanipatti As Global.System.Data.DataColumn
        
        Private columnApp_TotalGrossTax As Global.System.Data.DataColumn
        
        Private columnApp_PropertyNo As Global.System.Data.DataColumn
        
        Private columnApp_NoticeFees As Global.System.Data.DataColumn
        
        Private columnApp_WarrantFees As Global.System.Data.DataColumn
        
        Private columnApp_71 As Global.System.Data.DataColumn
        
        Private columnApp_Village As Global.System.Data.DataColumn
        
        Private columnApp_Gram As Global.System.Data.DataColumn
        
        Private columnApp_WifeName As Global.System.Data.DataColumn
        
        Private columnApp_BhogwatdarName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblMagniLekh"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblMagniLekhRow
            Get
                Return CType(Me.Rows(index),tblMagniLekhRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnApp_SrNo = MyBase.Columns("App_SrNo")
            Me.columnApp_Name = MyBase.Columns("App_Name")
            Me.columnApp_7 = MyBase.Columns("App_7")
            Me.columnApp_PendingGharpatti = MyBase.Columns("App_PendingGharpatti")
            Me.columnApp_17_Total1 = MyBase.Columns("App_17_Total1")
            Me.columnApp_TotalGharpatti = MyBase.Columns("App_TotalGharpatti")
            Me.columnApp_PendingDiwabatti = MyBase.Columns("App_PendingDiwabatti")
            Me.columnApp_18_Total1 = MyBase.Columns("App_18_Total1")
            Me.columnApp_TotalDiwabatti = MyBase.Columns("App_TotalDiwabatti")
            Me.columnApp_PendingHelthTax = MyBase.Columns("App_PendingHelthTax")
            Me.columnApp_19_Total1 = MyBase.Columns("App_19_Total1")
            Me.columnApp_TotalHelthTax = MyBase.Columns("App_TotalHelthTax")
            Me.columnApp_PendingPanipatti = MyBase.Columns("App_PendingPanipatti")
            Me.columnApp_20_Total1 = MyBase.Columns("App_20_Total1")
            Me.columnApp_TotalPanipatti = MyBase.Columns("App_TotalPanipatti")
            Me.columnApp_TotalGrossTax = MyBase.Columns("App_TotalGrossTax")
            Me.columnApp_PropertyNo = MyBase.Columns("App_PropertyNo")
            Me.columnApp_NoticeFees = MyBase.Columns("App_NoticeFees")
            Me.columnApp_WarrantFees = MyBase.Columns("App_WarrantFees")
            Me.columnApp_71 = MyBase.Columns("App_71")
            Me.columnApp_Village = MyBase.Columns("App_Village")
            Me.columnApp_Gram = MyBase.Columns("App_Gram")
            Me.columnApp_WifeName = MyBase.Columns("App_WifeName")
            Me.columnApp_BhogwatdarName = MyBase.Columns("App_BhogwatdarName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnApp_SrNo = New Global.System.Data.DataColumn("App_SrNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_SrNo)
            Me.columnApp_Name = New Global.System.Data.DataColumn("App_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_Name)
            Me.columnApp_7 = New Global.System.Data.DataColumn("App_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_7)
            Me.columnApp_PendingGharpatti = New Global.System.Data.DataColumn("App_PendingGharpatti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_PendingGharpatti)
            Me.columnApp_17_Total1 = New Global.System.Data.DataColumn("App_17_Total1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_17_Total1)
            Me.columnApp_TotalGharpatti = New Global.System.Data.DataColumn("App_TotalGharpatti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_TotalGharpatti)
            Me.columnApp_PendingDiwabatti = New Global.System.Data.DataColumn("App_PendingDiwabatti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_PendingDiwabatti)
            Me.columnApp_18_Total1 = New Global.System.Data.DataColumn("App_18_Total1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_18_Total1)
            Me.columnApp_TotalDiwabatti = New Global.System.Data.DataColumn("App_TotalDiwabatti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_TotalDiwabatti)
            Me.columnApp_PendingHelthTax = New Global.System.Data.DataColumn("App_PendingHelthTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_PendingHelthTax)
            Me.columnApp_19_Total1 = New Global.System.Data.DataColumn("App_19_Total1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_19_Total1)
            Me.columnApp_TotalHelthTax = New Global.System.Data.DataColumn("App_TotalHelthTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_TotalHelthTax)
            Me.columnApp_PendingPanipatti = New Global.System.Data.DataColumn("App_PendingPanipatti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_PendingPanipatti)
            Me.columnApp_20_Total1 = New Global.System.Data.DataColumn("App_20_Total1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_20_Total1)
            Me.columnApp_TotalPanipatti = New Global.System.Data.DataColumn("App_TotalPanipatti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_TotalPanipatti)
            Me.columnApp_TotalGrossTax = New Global.System.Data.DataColumn("App_TotalGrossTax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_TotalGrossTax)
            Me.columnApp_PropertyNo = New Global.System.Data.DataColumn("App_PropertyNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_PropertyNo)
            Me.columnApp_NoticeFees = New Global.System.Data.DataColumn("App_NoticeFees", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_NoticeFees)
            Me.columnApp_WarrantFees = New Global.System.Data.DataColumn("App_WarrantFees", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_WarrantFees)
            Me.columnApp_71 = New Global.System.Data.DataColumn("App_71", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_71)
            Me.columnApp_Village = New Global.System.Data.DataColumn("App_Village", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_Village)
            Me.columnApp_Gram = New Global.System.Data.DataColumn("App_Gram", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_Gram)
            Me.columnApp_WifeName = New Global.System.Data.DataColumn("App_WifeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_WifeName)
            Me.columnApp_BhogwatdarName = New Global.System.Data.DataColumn("App_BhogwatdarName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_BhogwatdarName)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblMagniLekhRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblMagniLekhRow)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblMagniLekhRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblMagniLekh As tblMagniLekhDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMagniLekh = CType(Me.Table,tblMagniLekhDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblNamuna10PaniDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNamuna10PaniRow)
        
        Private columnReceipt_ID As Global.System.Data.DataColumn
        
        Private columnReceipt_Date As Global.System.Data.DataColumn
        
        Private columnReceipt_VillageName As Global.System.Data.DataColumn
        
        Private columnReceipt_FinYear As Global.System.Data.DataColumn
        
        Private columnReceipt_Name As Global.System.Data.DataColumn
        
        Private columnReceipt_SrNo As Global.System.Data.DataColumn
        
        Private columnReceipt_PropNo As Global.System.Data.DataColumn
        
        Private columnReceipt_PendingPani As Global.System.Data.DataColumn
        
        Private columnReceipt_ChaluPani As Global.System.Data.DataColumn
        
        Private columnReceipt_TotalPani As Global.System.Data.DataColumn
        
        Private columnReceipt_PaniType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNamuna10Pani"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblNamuna10PaniRow
            Get
                Return CType(Me.Rows(index),tblNamuna10PaniRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnReceipt_ID = MyBase.Columns("Receipt_ID")
            Me.columnReceipt_Date = MyBase.Columns("Receipt_Date")
            Me.columnReceipt_VillageName = MyBase.Columns("Receipt_VillageName")
            Me.columnReceipt_FinYear = MyBase.Columns("Receipt_FinYear")
            Me.columnReceipt_Name = MyBase.Columns("Receipt_Name")
            Me.columnReceipt_SrNo = MyBase.Columns("Receipt_SrNo")
            Me.columnReceipt_PropNo = MyBase.Columns("Receipt_PropNo")
            Me.columnReceipt_PendingPani = MyBase.Columns("Receipt_PendingPani")
            Me.columnReceipt_ChaluPani = MyBase.Columns("Receipt_ChaluPani")
            Me.columnReceipt_TotalPani = MyBase.Columns("Receipt_TotalPani")
            Me.columnReceipt_PaniType = MyBase.Columns("Receipt_PaniType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnReceipt_ID = New Global.System.Data.DataColumn("Receipt_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_ID)
            Me.columnReceipt_Date = New Global.System.Data.DataColumn("Receipt_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_Date)
            Me.columnReceipt_VillageName = New Global.System.Data.DataColumn("Receipt_VillageName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_VillageName)
            Me.columnReceipt_FinYear = New Global.System.Data.DataColumn("Receipt_FinYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_FinYear)
            Me.columnReceipt_Name = New Global.System.Data.DataColumn("Receipt_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_Name)
            Me.columnReceipt_SrNo = New Global.System.Data.DataColumn("Receipt_SrNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_SrNo)
            Me.columnReceipt_PropNo = New Global.System.Data.DataColumn("Receipt_PropNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_PropNo)
            Me.columnReceipt_PendingPani = New Global.System.Data.DataColumn("Receipt_PendingPani", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_PendingPani)
            Me.columnReceipt_ChaluPani = New Global.System.Data.DataColumn("Receipt_ChaluPani", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_ChaluPani)
            Me.columnReceipt_TotalPani = New Global.System.Data.DataColumn("Receipt_TotalPani", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_TotalPani)
            Me.columnReceipt_PaniType = New Global.System.Data.DataColumn("Receipt_PaniType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_PaniType)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNamuna10PaniRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNamuna10PaniRow)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblNamuna10PaniRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNamuna10Pani As tblNamuna10PaniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNamuna10Pani = CType(Me.Table,tblNamuna10PaniDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblToiletDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblToiletRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnToiletID As Global.System.Data.DataColumn
        
        Private columnToiletRegDAte As Global.System.Data.DataColumn
        
        Private columnToiletAppName1 As Global.System.Data.DataColumn
        
        Private columnToiletAppName2 As Global.System.Data.DataColumn
        
        Private columnToiletAppAdhar1 As Global.System.Data.DataColumn
        
        Private columnToiletAppAdhar2 As Global.System.Data.DataColumn
        
        Private columnToiletVillage1 As Global.System.Data.DataColumn
        
        Private columnToiletVillage2 As Global.System.Data.DataColumn
        
        Private columnQRCodeBlob As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblToilet"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblToiletRow
            Get
                Return CType(Me.Rows(index),tblToiletRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddtblToiletRow(ByVal row As tblToiletRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnToiletID = MyBase.Columns("ToiletID")
            Me.columnToiletRegDAte = MyBase.Columns("ToiletRegDAte")
            Me.columnToiletAppName1 = MyBase.Columns("ToiletAppName1")
            Me.columnToiletAppName2 = MyBase.Columns("ToiletAppName2")
            Me.columnToiletAppAdhar1 = MyBase.Columns("ToiletAppAdhar1")
            Me.columnToiletAppAdhar2 = MyBase.Columns("ToiletAppAdhar2")
            Me.columnToiletVillage1 = MyBase.Columns("ToiletVillage1")
            Me.columnToiletVillage2 = MyBase.Columns("ToiletVillage2")
            Me.columnQRCodeBlob = MyBase.Columns("QRCodeBlob")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnToiletID = New Global.System.Data.DataColumn("ToiletID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToiletID)
            Me.columnToiletRegDAte = New Global.System.Data.DataColumn("ToiletRegDAte", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToiletRegDAte)
            Me.columnToiletAppName1 = New Global.System.Data.DataColumn("ToiletAppName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToiletAppName1)
            Me.columnToiletAppName2 = New Global.System.Data.DataColumn("ToiletAppName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToiletAppName2)
            Me.columnToiletAppAdhar1 = New Global.System.Data.DataColumn("ToiletAppAdhar1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToiletAppAdhar1)
            Me.columnToiletAppAdhar2 = New Global.System.Data.DataColumn("ToiletAppAdhar2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToiletAppAdhar2)
            Me.columnToiletVillage1 = New Global.System.Data.DataColumn("ToiletVillage1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToiletVillage1)
            Me.columnToiletVillage2 = New Global.System.Data.DataColumn("ToiletVillage2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToiletVillage2)
            Me.columnQRCodeBlob = New Global.System.Data.DataColumn("QRCodeBlob", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQRCodeBlob)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblToiletRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblToiletRow)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblToiletRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblToilet As tblToiletDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblToilet = CType(Me.Table,tblToiletDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblReceiptDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblReceiptRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDakhlaType As Global.System.Data.DataColumn
        
        Private columnDakhlaName As Global.System.Data.DataColumn
        
        Private columnRegDate As Global.System.Data.DataColumn
        
        Private columnDakhlaNo As Global.System.Data.DataColumn
        
        Private columnDakhlaFee As Global.System.Data.DataColumn
        
        Private columnDakhlaVillage1 As Global.System.Data.DataColumn
        
        Private columnDakhlaVillage2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblReceipt"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblReceiptRow
            Get
                Return CType(Me.Rows(index),tblReceiptRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddtblReceiptRow(ByVal row As tblReceiptRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDakhlaType = MyBase.Columns("DakhlaType")
            Me.columnDakhlaName = MyBase.Columns("DakhlaName")
            Me.columnRegDate = MyBase.Columns("RegDate")
            Me.columnDakhlaNo = MyBase.Columns("DakhlaNo")
            Me.columnDakhlaFee = MyBase.Columns("DakhlaFee")
            Me.columnDakhlaVillage1 = MyBase.Columns("DakhlaVillage1")
            Me.columnDakhlaVillage2 = MyBase.Columns("DakhlaVillage2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDakhlaType = New Global.System.Data.DataColumn("DakhlaType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDakhlaType)
            Me.columnDakhlaName = New Global.System.Data.DataColumn("DakhlaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDakhlaName)
            Me.columnRegDate = New Global.System.Data.DataColumn("RegDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegDate)
            Me.columnDakhlaNo = New Global.System.Data.DataColumn("DakhlaNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDakhlaNo)
            Me.columnDakhlaFee = New Global.System.Data.DataColumn("DakhlaFee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDakhlaFee)
            Me.columnDakhlaVillage1 = New Global.System.Data.DataColumn("DakhlaVillage1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDakhlaVillage1)
            Me.columnDakhlaVillage2 = New Global.System.Data.DataColumn("DakhlaVillage2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDakhlaVillage2)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblReceiptRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblReceiptRow)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblReceiptRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblReceipt As tblReceiptDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblReceipt = CType(Me.Table,tblReceiptDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblDakhlaRegistarDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblDakhlaRegistarRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDakhlaType As Global.System.Data.DataColumn
        
        Private columnDakhlaName As Global.System.Data.DataColumn
        
        Private columnRegDate As Global.System.Data.DataColumn
        
        Private columnDakhlaNo As Global.System.Data.DataColumn
        
        Private columnDakhlaFee As Global.System.Data.DataColumn
        
        Private columnDakhlaVillage1 As Global.System.Data.DataColumn
        
        Private columnDakhlaVillage2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblDakhlaRegistar"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblDakhlaRegistarRow
            Get
                Return CType(Me.Rows(index),tblDakhlaRegistarRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddtblDakhlaRegistarRow(ByVal row As tblDakhlaRegistarRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDakhlaType = MyBase.Columns("DakhlaType")
            Me.columnDakhlaName = MyBase.Columns("DakhlaName")
            Me.columnRegDate = MyBase.Columns("RegDate")
            Me.columnDakhlaNo = MyBase.Columns("DakhlaNo")
            Me.columnDakhlaFee = MyBase.Columns("DakhlaFee")
            Me.columnDakhlaVillage1 = MyBase.Columns("DakhlaVillage1")
            Me.columnDakhlaVillage2 = MyBase.Columns("DakhlaVillage2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDakhlaType = New Global.System.Data.DataColumn("DakhlaType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDakhlaType)
            Me.columnDakhlaName = New Global.System.Data.DataColumn("DakhlaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDakhlaName)
            Me.columnRegDate = New Global.System.Data.DataColumn("RegDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegDate)
            Me.columnDakhlaNo = New Global.System.Data.DataColumn("DakhlaNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDakhlaNo)
            Me.columnDakhlaFee = New Global.System.Data.DataColumn("DakhlaFee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDakhlaFee)
            Me.columnDakhlaVillage1 = New Global.System.Data.DataColumn("DakhlaVillage1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDakhlaVillage1)
            Me.columnDakhlaVillage2 = New Global.System.Data.DataColumn("DakhlaVillage2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDakhlaVillage2)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblDakhlaRegistarRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblDakhlaRegistarRow)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblDakhlaRegistarRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblDakhlaRegistar As tblDakhlaRegistarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDakhlaRegistar = CType(Me.Table,tblDakhlaRegistarDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblVasuliReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblVasuliReportRow)
        
        Private columnApp_SrNo As Global.System.Data.DataColumn
        
        Private columnApp_PropertyNo As Global.System.Data.DataColumn
        
        Private columnApp_Name As Global.System.Data.DataColumn
        
        Private columnApp_7 As Global.System.Data.DataColumn
        
        Private columnVasuli_ThakitGhar As Global.System.Data.DataColumn
        
        Private columnVasuli_DandGhar As Global.System.Data.DataColumn
        
        Private columnVasuli_ChaluGhar As Global.System.Data.DataColumn
        
        Private columnVasuli_EkunGhar As Global.System.Data.DataColumn
        
        Private columnVasuli_ThakitDiwa As Global.System.Data.DataColumn
        
        Private columnVasuli_ChaluDiwa As Global.System.Data.DataColumn
        
        Private columnVasuli_EkunDiwa As Global.System.Data.DataColumn
        
        Private columnVasuli_ThakitArogy As Global.System.Data.DataColumn
        
        Private columnVasuli_ChaluArogy As Global.System.Data.DataColumn
        
        Private columnVasuli_EkunArogy As Global.System.Data.DataColumn
        
        Private columnVasuli_ThakitPani As Global.System.Data.DataColumn
        
        Private columnVasuli_ChaluPani As Global.System.Data.DataColumn
        
        Private columnVasuli_EkunPani As Global.System.Data.DataColumn
        
        Private columnVasuli_ThakitSafai As Global.System.Data.DataColumn
        
        Private columnVasuli_ChaluSafai As Global.System.Data.DataColumn
        
        Private columnVasuli_EkunSafai As Global.System.Data.DataColumn
        
        Private columnVasuli_ThakitPaniVishesh As Global.System.Data.DataColumn
        
        Private columnVasuli_ChaluPaniVishesh As Global.System.Data.DataColumn
        
        Private columnVasuli_EkunPaniVishesh As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblVasuliReport"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblVasuliReportRow
            Get
                Return CType(Me.Rows(index),tblVasuliReportRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnApp_SrNo = MyBase.Columns("App_SrNo")
            Me.columnApp_PropertyNo = MyBase.Columns("App_PropertyNo")
            Me.columnApp_Name = MyBase.Columns("App_Name")
            Me.columnApp_7 = MyBase.Columns("App_7")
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
            Me.columnVasuli_ThakitSafai = MyBase.Columns("Vasuli_ThakitSafai")
            Me.columnVasuli_ChaluSafai = MyBase.Columns("Vasuli_ChaluSafai")
            Me.columnVasuli_EkunSafai = MyBase.Columns("Vasuli_EkunSafai")
            Me.columnVasuli_ThakitPaniVishesh = MyBase.Columns("Vasuli_ThakitPaniVishesh")
            Me.columnVasuli_ChaluPaniVishesh = MyBase.Columns("Vasuli_ChaluPaniVishesh")
            Me.columnVasuli_EkunPaniVishesh = MyBase.Columns("Vasuli_EkunPaniVishesh")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnApp_SrNo = New Global.System.Data.DataColumn("App_SrNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_SrNo)
            Me.columnApp_PropertyNo = New Global.System.Data.DataColumn("App_PropertyNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_PropertyNo)
            Me.columnApp_Name = New Global.System.Data.DataColumn("App_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_Name)
            Me.columnApp_7 = New Global.System.Data.DataColumn("App_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_7)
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
            Me.columnVasuli_ThakitSafai = New Global.System.Data.DataColumn("Vasuli_ThakitSafai", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_ThakitSafai)
            Me.columnVasuli_ChaluSafai = New Global.System.Data.DataColumn("Vasuli_ChaluSafai", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_ChaluSafai)
            Me.columnVasuli_EkunSafai = New Global.System.Data.DataColumn("Vasuli_EkunSafai", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_EkunSafai)
            Me.columnVasuli_ThakitPaniVishesh = New Global.System.Data.DataColumn("Vasuli_ThakitPaniVishesh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_ThakitPaniVishesh)
            Me.columnVasuli_ChaluPaniVishesh = New Global.System.Data.DataColumn("Vasuli_ChaluPaniVishesh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_ChaluPaniVishesh)
            Me.columnVasuli_EkunPaniVishesh = New Global.System.Data.DataColumn("Vasuli_EkunPaniVishesh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVasuli_EkunPaniVishesh)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblVasuliReportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblVasuliReportRow)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblVasuliReportRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblVasuliReport As tblVasuliReportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblVasuliReport = CType(Me.Table,tblVasuliReportDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblN7ReceiptDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblN7ReceiptRow)
        
        Private columnN7_ID As Global.System.Data.DataColumn
        
        Private columnN7_DATE As Global.System.Data.DataColumn
        
        Private columnN7_NO As Global.System.Data.DataColumn
        
        Private columnN7_BOOKNO As Global.System.Data.DataColumn
        
        Private columnN7_VILLAGE As Global.System.Data.DataColumn
        
        Private columnN7_N8DBID As Global.System.Data.DataColumn
        
        Private columnN7_SRNO As Global.System.Data.DataColumn
        
        Private columnN7_PROPNO As Global.System.Data.DataColumn
        
        Private columnN7_NAME As Global.System.Data.DataColumn
        
        Private columnN7_BHOGVATDAR As Global.System.Data.DataColumn
        
        Private columnN7_REASON As Global.System.Data.DataColumn
        
        Private columnN7_AMT As Global.System.Data.DataColumn
        
        Private columnN7_ISDELETED As Global.System.Data.DataColumn
        
        Private columnN7_LASTUPDATED As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblN7Receipt"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblN7ReceiptRow
            Get
                Return CType(Me.Rows(index),tblN7ReceiptRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnN7_ID = MyBase.Columns("N7_ID")
            Me.columnN7_DATE = MyBase.Columns("N7_DATE")
            Me.columnN7_NO = MyBase.Columns("N7_NO")
            Me.columnN7_BOOKNO = MyBase.Columns("N7_BOOKNO")
            Me.columnN7_VILLAGE = MyBase.Columns("N7_VILLAGE")
            Me.columnN7_N8DBID = MyBase.Columns("N7_N8DBID")
            Me.columnN7_SRNO = MyBase.Columns("N7_SRNO")
            Me.columnN7_PROPNO = MyBase.Columns("N7_PROPNO")
            Me.columnN7_NAME = MyBase.Columns("N7_NAME")
            Me.columnN7_BHOGVATDAR = MyBase.Columns("N7_BHOGVATDAR")
            Me.columnN7_REASON = MyBase.Columns("N7_REASON")
            Me.columnN7_AMT = MyBase.Columns("N7_AMT")
            Me.columnN7_ISDELETED = MyBase.Columns("N7_ISDELETED")
            Me.columnN7_LASTUPDATED = MyBase.Columns("N7_LASTUPDATED")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnN7_ID = New Global.System.Data.DataColumn("N7_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN7_ID)
            Me.columnN7_DATE = New Global.System.Data.DataColumn("N7_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN7_DATE)
            Me.columnN7_NO = New Global.System.Data.DataColumn("N7_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN7_NO)
            Me.columnN7_BOOKNO = New Global.System.Data.DataColumn("N7_BOOKNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN7_BOOKNO)
            Me.columnN7_VILLAGE = New Global.System.Data.DataColumn("N7_VILLAGE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN7_VILLAGE)
            Me.columnN7_N8DBID = New Global.System.Data.DataColumn("N7_N8DBID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN7_N8DBID)
            Me.columnN7_SRNO = New Global.System.Data.DataColumn("N7_SRNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN7_SRNO)
            Me.columnN7_PROPNO = New Global.System.Data.DataColumn("N7_PROPNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN7_PROPNO)
            Me.columnN7_NAME = New Global.System.Data.DataColumn("N7_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN7_NAME)
            Me.columnN7_BHOGVATDAR = New Global.System.Data.DataColumn("N7_BHOGVATDAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN7_BHOGVATDAR)
            Me.columnN7_REASON = New Global.System.Data.DataColumn("N7_REASON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN7_REASON)
            Me.columnN7_AMT = New Global.System.Data.DataColumn("N7_AMT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN7_AMT)
            Me.columnN7_ISDELETED = New Global.System.Data.DataColumn("N7_ISDELETED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN7_ISDELETED)
            Me.columnN7_LASTUPDATED = New Global.System.Data.DataColumn("N7_LASTUPDATED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN7_LASTUPDATED)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblN7ReceiptRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblN7ReceiptRow)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblN7ReceiptRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblN7Receipt As tblN7ReceiptDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblN7Receipt = CType(Me.Table,tblN7ReceiptDataTable)
        End Sub
        
    End Class
    
End Class
