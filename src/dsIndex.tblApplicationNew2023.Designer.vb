Option Strict Off
Option Explicit On

Partial Public Class dsIndex
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblApplicationNew2023DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblApplicationNew2023Row)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnApp_Sun1 As Global.System.Data.DataColumn
        
        Private columnApp_Sun2 As Global.System.Data.DataColumn
        
        Private columnApp_SrNo As Global.System.Data.DataColumn
        
        Private columnApp_PropertyNo As Global.System.Data.DataColumn
        
        Private columnApp_Name As Global.System.Data.DataColumn
        
        Private columnApp_WifeName As Global.System.Data.DataColumn
        
        Private columnApp_RoadName As Global.System.Data.DataColumn
        
        Private columnApp_Bhogwatdar As Global.System.Data.DataColumn
        
        Private columnApp_CTSurveyNo As Global.System.Data.DataColumn
        
        Private columnApp_Latrin As Global.System.Data.DataColumn
        
        Private columnApp_Gharkul As Global.System.Data.DataColumn
        
        Private columnApp_7 As Global.System.Data.DataColumn
        
        Private columnApp_8 As Global.System.Data.DataColumn
        
        Private columnApp_9 As Global.System.Data.DataColumn
        
        Private columnApp_9_Total As Global.System.Data.DataColumn
        
        Private columnApp_10 As Global.System.Data.DataColumn
        
        Private columnApp_10_total1 As Global.System.Data.DataColumn
        
        Private columnApp_10_total2 As Global.System.Data.DataColumn
        
        Private columnApp_11 As Global.System.Data.DataColumn
        
        Private columnApp_12 As Global.System.Data.DataColumn
        
        Private columnApp_12_total1 As Global.System.Data.DataColumn
        
        Private columnApp_12_total2 As Global.System.Data.DataColumn
        
        Private columnApp_13 As Global.System.Data.DataColumn
        
        Private columnApp_14 As Global.System.Data.DataColumn
        
        Private columnApp_15 As Global.System.Data.DataColumn
        
        Private columnApp_16 As Global.System.Data.DataColumn
        
        Private columnApp_17 As Global.System.Data.DataColumn
        
        Private columnApp_17_Total1 As Global.System.Data.DataColumn
        
        Private columnApp_18 As Global.System.Data.DataColumn
        
        Private columnApp_19 As Global.System.Data.DataColumn
        
        Private columnApp_20 As Global.System.Data.DataColumn
        
        Private columnApp_SafaiKar As Global.System.Data.DataColumn
        
        Private columnApp_LatrinKar As Global.System.Data.DataColumn
        
        Private columnApp_21 As Global.System.Data.DataColumn
        
        Private columnApp_Shera As Global.System.Data.DataColumn
        
        Private columnApp_QRCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblApplicationNew2023"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_Sun1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_Sun1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_Sun2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_Sun2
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
        Public ReadOnly Property App_WifeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_WifeName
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
        Public ReadOnly Property App_BhogwatdarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_Bhogwatdar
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
        Public ReadOnly Property App_LatrinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_Latrin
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
        Public ReadOnly Property App_16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_16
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
        Public ReadOnly Property App_18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_18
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
        Public ReadOnly Property App_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_SafaiKarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_SafaiKar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_LatrinKarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_LatrinKar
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
        Public ReadOnly Property App_SheraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_Shera
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_QRCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_QRCode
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblApplicationNew2023Row
            Get
                Return CType(Me.Rows(index),tblApplicationNew2023Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnApp_Sun1 = MyBase.Columns("App_Sun1")
            Me.columnApp_Sun2 = MyBase.Columns("App_Sun2")
            Me.columnApp_SrNo = MyBase.Columns("App_SrNo")
            Me.columnApp_PropertyNo = MyBase.Columns("App_PropertyNo")
            Me.columnApp_Name = MyBase.Columns("App_Name")
            Me.columnApp_WifeName = MyBase.Columns("App_WifeName")
            Me.columnApp_RoadName = MyBase.Columns("App_RoadName")
            Me.columnApp_Bhogwatdar = MyBase.Columns("App_Bhogwatdar")
            Me.columnApp_CTSurveyNo = MyBase.Columns("App_CTSurveyNo")
            Me.columnApp_Latrin = MyBase.Columns("App_Latrin")
            Me.columnApp_Gharkul = MyBase.Columns("App_Gharkul")
            Me.columnApp_7 = MyBase.Columns("App_7")
            Me.columnApp_8 = MyBase.Columns("App_8")
            Me.columnApp_9 = MyBase.Columns("App_9")
            Me.columnApp_9_Total = MyBase.Columns("App_9_Total")
            Me.columnApp_10 = MyBase.Columns("App_10")
            Me.columnApp_10_total1 = MyBase.Columns("App_10_total1")
            Me.columnApp_10_total2 = MyBase.Columns("App_10_total2")
            Me.columnApp_11 = MyBase.Columns("App_11")
            Me.columnApp_12 = MyBase.Columns("App_12")
            Me.columnApp_12_total1 = MyBase.Columns("App_12_total1")
            Me.columnApp_12_total2 = MyBase.Columns("App_12_total2")
            Me.columnApp_13 = MyBase.Columns("App_13")
            Me.columnApp_14 = MyBase.Columns("App_14")
            Me.columnApp_15 = MyBase.Columns("App_15")
            Me.columnApp_16 = MyBase.Columns("App_16")
            Me.columnApp_17 = MyBase.Columns("App_17")
            Me.columnApp_17_Total1 = MyBase.Columns("App_17_Total1")
            Me.columnApp_18 = MyBase.Columns("App_18")
            Me.columnApp_19 = MyBase.Columns("App_19")
            Me.columnApp_20 = MyBase.Columns("App_20")
            Me.columnApp_SafaiKar = MyBase.Columns("App_SafaiKar")
            Me.columnApp_LatrinKar = MyBase.Columns("App_LatrinKar")
            Me.columnApp_21 = MyBase.Columns("App_21")
            Me.columnApp_Shera = MyBase.Columns("App_Shera")
            Me.columnApp_QRCode = MyBase.Columns("App_QRCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnApp_Sun1 = New Global.System.Data.DataColumn("App_Sun1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_Sun1)
            Me.columnApp_Sun2 = New Global.System.Data.DataColumn("App_Sun2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_Sun2)
            Me.columnApp_SrNo = New Global.System.Data.DataColumn("App_SrNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_SrNo)
            Me.columnApp_PropertyNo = New Global.System.Data.DataColumn("App_PropertyNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_PropertyNo)
            Me.columnApp_Name = New Global.System.Data.DataColumn("App_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_Name)
            Me.columnApp_WifeName = New Global.System.Data.DataColumn("App_WifeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_WifeName)
            Me.columnApp_RoadName = New Global.System.Data.DataColumn("App_RoadName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_RoadName)
            Me.columnApp_Bhogwatdar = New Global.System.Data.DataColumn("App_Bhogwatdar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_Bhogwatdar)
            Me.columnApp_CTSurveyNo = New Global.System.Data.DataColumn("App_CTSurveyNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_CTSurveyNo)
            Me.columnApp_Latrin = New Global.System.Data.DataColumn("App_Latrin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_Latrin)
            Me.columnApp_Gharkul = New Global.System.Data.DataColumn("App_Gharkul", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_Gharkul)
            Me.columnApp_7 = New Global.System.Data.DataColumn("App_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_7)
            Me.columnApp_8 = New Global.System.Data.DataColumn("App_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_8)
            Me.columnApp_9 = New Global.System.Data.DataColumn("App_9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_9)
            Me.columnApp_9_Total = New Global.System.Data.DataColumn("App_9_Total", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_9_Total)
            Me.columnApp_10 = New Global.System.Data.DataColumn("App_10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_10)
            Me.columnApp_10_total1 = New Global.System.Data.DataColumn("App_10_total1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_10_total1)
            Me.columnApp_10_total2 = New Global.System.Data.DataColumn("App_10_total2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_10_total2)
            Me.columnApp_11 = New Global.System.Data.DataColumn("App_11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_11)
            Me.columnApp_12 = New Global.System.Data.DataColumn("App_12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_12)
            Me.columnApp_12_total1 = New Global.System.Data.DataColumn("App_12_total1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_12_total1)
            Me.columnApp_12_total2 = New Global.System.Data.DataColumn("App_12_total2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_12_total2)
            Me.columnApp_13 = New Global.System.Data.DataColumn("App_13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_13)
            Me.columnApp_14 = New Global.System.Data.DataColumn("App_14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_14)
            Me.columnApp_15 = New Global.System.Data.DataColumn("App_15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_15)
            Me.columnApp_16 = New Global.System.Data.DataColumn("App_16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_16)
            Me.columnApp_17 = New Global.System.Data.DataColumn("App_17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_17)
            Me.columnApp_17_Total1 = New Global.System.Data.DataColumn("App_17_Total1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_17_Total1)
            Me.columnApp_18 = New Global.System.Data.DataColumn("App_18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_18)
            Me.columnApp_19 = New Global.System.Data.DataColumn("App_19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_19)
            Me.columnApp_20 = New Global.System.Data.DataColumn("App_20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_20)
            Me.columnApp_SafaiKar = New Global.System.Data.DataColumn("App_SafaiKar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_SafaiKar)
            Me.columnApp_LatrinKar = New Global.System.Data.DataColumn("App_LatrinKar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_LatrinKar)
            Me.columnApp_21 = New Global.System.Data.DataColumn("App_21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_21)
            Me.columnApp_Shera = New Global.System.Data.DataColumn("App_Shera", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_Shera)
            Me.columnApp_QRCode = New Global.System.Data.DataColumn("App_QRCode", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_QRCode)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblApplicationNew2023Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblApplicationNew2023Row)
        End Function
        
    End Class
    
End Class
