Option Strict Off
Option Explicit On

Partial Public Class dsIndex
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblApplication")) Is Nothing) Then
                Me.Tables.Add(New tblApplicationDataTable(ds.Tables("tblApplication")))
            End If
            If (Not (ds.Tables("tblTest")) Is Nothing) Then
                Me.Tables.Add(New tblTestDataTable(ds.Tables("tblTest")))
            End If
            If (Not (ds.Tables("tblApplicationNew")) Is Nothing) Then
                Me.Tables.Add(New tblApplicationNewDataTable(ds.Tables("tblApplicationNew")))
            End If
            If (Not (ds.Tables("tblNamuna9")) Is Nothing) Then
                Me.Tables.Add(New tblNamuna9DataTable(ds.Tables("tblNamuna9")))
            End If
            If (Not (ds.Tables("tblJawakReg")) Is Nothing) Then
                Me.Tables.Add(New tblJawakRegDataTable(ds.Tables("tblJawakReg")))
            End If
            If (Not (ds.Tables("tblNamuna10Report")) Is Nothing) Then
                Me.Tables.Add(New tblNamuna10ReportDataTable(ds.Tables("tblNamuna10Report")))
            End If
            If (Not (ds.Tables("tblMagniLekh")) Is Nothing) Then
                Me.Tables.Add(New tblMagniLekhDataTable(ds.Tables("tblMagniLekh")))
            End If
            If (Not (ds.Tables("tblNamuna10Pani")) Is Nothing) Then
                Me.Tables.Add(New tblNamuna10PaniDataTable(ds.Tables("tblNamuna10Pani")))
            End If
            If (Not (ds.Tables("tblRahiwashi")) Is Nothing) Then
                Me.Tables.Add(New tblRahiwashiDataTable(ds.Tables("tblRahiwashi")))
            End If
            If (Not (ds.Tables("tblJanmDakhla")) Is Nothing) Then
                Me.Tables.Add(New tblJanmDakhlaDataTable(ds.Tables("tblJanmDakhla")))
            End If
            If (Not (ds.Tables("tblMrutyuDakhla")) Is Nothing) Then
                Me.Tables.Add(New tblMrutyuDakhlaDataTable(ds.Tables("tblMrutyuDakhla")))
            End If
            If (Not (ds.Tables("tblDaridrya")) Is Nothing) Then
                Me.Tables.Add(New tblDaridryaDataTable(ds.Tables("tblDaridrya")))
            End If
            If (Not (ds.Tables("tblToilet")) Is Nothing) Then
                Me.Tables.Add(New tblToiletDataTable(ds.Tables("tblToilet")))
            End If
            If (Not (ds.Tables("tblElectrict")) Is Nothing) Then
                Me.Tables.Add(New tblElectrictDataTable(ds.Tables("tblElectrict")))
            End If
            If (Not (ds.Tables("tblLabh")) Is Nothing) Then
                Me.Tables.Add(New tblLabhDataTable(ds.Tables("tblLabh")))
            End If
            If (Not (ds.Tables("tblJanmAnu")) Is Nothing) Then
                Me.Tables.Add(New tblJanmAnuDataTable(ds.Tables("tblJanmAnu")))
            End If
            If (Not (ds.Tables("tblVivahNondani")) Is Nothing) Then
                Me.Tables.Add(New tblVivahNondaniDataTable(ds.Tables("tblVivahNondani")))
            End If
            If (Not (ds.Tables("tblWidow")) Is Nothing) Then
                Me.Tables.Add(New tblWidowDataTable(ds.Tables("tblWidow")))
            End If
            If (Not (ds.Tables("tblReceipt")) Is Nothing) Then
                Me.Tables.Add(New tblReceiptDataTable(ds.Tables("tblReceipt")))
            End If
            If (Not (ds.Tables("tblDakhlaRegistar")) Is Nothing) Then
                Me.Tables.Add(New tblDakhlaRegistarDataTable(ds.Tables("tblDakhlaRegistar")))
            End If
            If (Not (ds.Tables("table")) Is Nothing) Then
                Me.Tables.Add(New tableDataTable(ds.Tables("table")))
            End If
            If (Not (ds.Tables("tblBerojgar")) Is Nothing) Then
                Me.Tables.Add(New tblBerojgarDataTable(ds.Tables("tblBerojgar")))
            End If
            If (Not (ds.Tables("tblFerfar")) Is Nothing) Then
                Me.Tables.Add(New tblFerfarDataTable(ds.Tables("tblFerfar")))
            End If
            If (Not (ds.Tables("tblNamuna9New")) Is Nothing) Then
                Me.Tables.Add(New tblNamuna9NewDataTable(ds.Tables("tblNamuna9New")))
            End If
            If (Not (ds.Tables("tblNamuna10Vasuli")) Is Nothing) Then
                Me.Tables.Add(New tblNamuna10VasuliDataTable(ds.Tables("tblNamuna10Vasuli")))
            End If
            If (Not (ds.Tables("BkptblNamuna10Report12020")) Is Nothing) Then
                Me.Tables.Add(New BkptblNamuna10Report12020DataTable(ds.Tables("BkptblNamuna10Report12020")))
            End If
            If (Not (ds.Tables("tblVasuliReport")) Is Nothing) Then
                Me.Tables.Add(New tblVasuliReportDataTable(ds.Tables("tblVasuliReport")))
            End If
            If (Not (ds.Tables("tblApplicationNew2023")) Is Nothing) Then
                Me.Tables.Add(New tblApplicationNew2023DataTable(ds.Tables("tblApplicationNew2023")))
            End If
            If (Not (ds.Tables("tblApplicationNew1")) Is Nothing) Then
                Me.Tables.Add(New tblApplicationNew1DataTable(ds.Tables("tblApplicationNew1")))
            End If
            If (Not (ds.Tables("tblN7Receipt")) Is Nothing) Then
                Me.Tables.Add(New tblN7ReceiptDataTable(ds.Tables("tblN7Receipt")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblApplication = CType(MyBase.Tables("tblApplication"),tblApplicationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblApplication) Is Nothing) Then
                Me.tabletblApplication.InitVars
            End If
        End If
        Me.tabletblTest = CType(MyBase.Tables("tblTest"),tblTestDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTest) Is Nothing) Then
                Me.tabletblTest.InitVars
            End If
        End If
        Me.tabletblApplicationNew = CType(MyBase.Tables("tblApplicationNew"),tblApplicationNewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblApplicationNew) Is Nothing) Then
                Me.tabletblApplicationNew.InitVars
            End If
        End If
        Me.tabletblNamuna9 = CType(MyBase.Tables("tblNamuna9"),tblNamuna9DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNamuna9) Is Nothing) Then
                Me.tabletblNamuna9.InitVars
            End If
        End If
        Me.tabletblJawakReg = CType(MyBase.Tables("tblJawakReg"),tblJawakRegDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblJawakReg) Is Nothing) Then
                Me.tabletblJawakReg.InitVars
            End If
        End If
        Me.tabletblNamuna10Report = CType(MyBase.Tables("tblNamuna10Report"),tblNamuna10ReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNamuna10Report) Is Nothing) Then
                Me.tabletblNamuna10Report.InitVars
            End If
        End If
        Me.tabletblMagniLekh = CType(MyBase.Tables("tblMagniLekh"),tblMagniLekhDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMagniLekh) Is Nothing) Then
                Me.tabletblMagniLekh.InitVars
            End If
        End If
        Me.tabletblNamuna10Pani = CType(MyBase.Tables("tblNamuna10Pani"),tblNamuna10PaniDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNamuna10Pani) Is Nothing) Then
                Me.tabletblNamuna10Pani.InitVars
            End If
        End If
        Me.tabletblRahiwashi = CType(MyBase.Tables("tblRahiwashi"),tblRahiwashiDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblRahiwashi) Is Nothing) Then
                Me.tabletblRahiwashi.InitVars
            End If
        End If
        Me.tabletblJanmDakhla = CType(MyBase.Tables("tblJanmDakhla"),tblJanmDakhlaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblJanmDakhla) Is Nothing) Then
                Me.tabletblJanmDakhla.InitVars
            End If
        End If
        Me.tabletblMrutyuDakhla = CType(MyBase.Tables("tblMrutyuDakhla"),tblMrutyuDakhlaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMrutyuDakhla) Is Nothing) Then
                Me.tabletblMrutyuDakhla.InitVars
            End If
        End If
        Me.tabletblDaridrya = CType(MyBase.Tables("tblDaridrya"),tblDaridryaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDaridrya) Is Nothing) Then
                Me.tabletblDaridrya.InitVars
            End If
        End If
        Me.tabletblToilet = CType(MyBase.Tables("tblToilet"),tblToiletDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblToilet) Is Nothing) Then
                Me.tabletblToilet.InitVars
            End If
        End If
        Me.tabletblElectrict = CType(MyBase.Tables("tblElectrict"),tblElectrictDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblElectrict) Is Nothing) Then
                Me.tabletblElectrict.InitVars
            End If
        End If
        Me.tabletblLabh = CType(MyBase.Tables("tblLabh"),tblLabhDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLabh) Is Nothing) Then
                Me.tabletblLabh.InitVars
            End If
        End If
        Me.tabletblJanmAnu = CType(MyBase.Tables("tblJanmAnu"),tblJanmAnuDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblJanmAnu) Is Nothing) Then
                Me.tabletblJanmAnu.InitVars
            End If
        End If
        Me.tabletblVivahNondani = CType(MyBase.Tables("tblVivahNondani"),tblVivahNondaniDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVivahNondani) Is Nothing) Then
                Me.tabletblVivahNondani.InitVars
            End If
        End If
        Me.tabletblWidow = CType(MyBase.Tables("tblWidow"),tblWidowDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWidow) Is Nothing) Then
                Me.tabletblWidow.InitVars
            End If
        End If
        Me.tabletblReceipt = CType(MyBase.Tables("tblReceipt"),tblReceiptDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblReceipt) Is Nothing) Then
                Me.tabletblReceipt.InitVars
            End If
        End If
        Me.tabletblDakhlaRegistar = CType(MyBase.Tables("tblDakhlaRegistar"),tblDakhlaRegistarDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDakhlaRegistar) Is Nothing) Then
                Me.tabletblDakhlaRegistar.InitVars
            End If
        End If
        Me.tabletable = CType(MyBase.Tables("table"),tableDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletable) Is Nothing) Then
                Me.tabletable.InitVars
            End If
        End If
        Me.tabletblBerojgar = CType(MyBase.Tables("tblBerojgar"),tblBerojgarDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBerojgar) Is Nothing) Then
                Me.tabletblBerojgar.InitVars
            End If
        End If
        Me.tabletblFerfar = CType(MyBase.Tables("tblFerfar"),tblFerfarDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblFerfar) Is Nothing) Then
                Me.tabletblFerfar.InitVars
            End If
        End If
        Me.tabletblNamuna9New = CType(MyBase.Tables("tblNamuna9New"),tblNamuna9NewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNamuna9New) Is Nothing) Then
                Me.tabletblNamuna9New.InitVars
            End If
        End If
        Me.tabletblNamuna10Vasuli = CType(MyBase.Tables("tblNamuna10Vasuli"),tblNamuna10VasuliDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNamuna10Vasuli) Is Nothing) Then
                Me.tabletblNamuna10Vasuli.InitVars
            End If
        End If
        Me.tableBkptblNamuna10Report12020 = CType(MyBase.Tables("BkptblNamuna10Report12020"),BkptblNamuna10Report12020DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBkptblNamuna10Report12020) Is Nothing) Then
                Me.tableBkptblNamuna10Report12020.InitVars
            End If
        End If
        Me.tabletblVasuliReport = CType(MyBase.Tables("tblVasuliReport"),tblVasuliReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVasuliReport) Is Nothing) Then
                Me.tabletblVasuliReport.InitVars
            End If
        End If
        Me.tabletblApplicationNew2023 = CType(MyBase.Tables("tblApplicationNew2023"),tblApplicationNew2023DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblApplicationNew2023) Is Nothing) Then
                Me.tabletblApplicationNew2023.InitVars
            End If
        End If
        Me.tabletblApplicationNew1 = CType(MyBase.Tables("tblApplicationNew1"),tblApplicationNew1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblApplicationNew1) Is Nothing) Then
                Me.tabletblApplicationNew1.InitVars
            End If
        End If
        Me.tabletblN7Receipt = CType(MyBase.Tables("tblN7Receipt"),tblN7ReceiptDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblN7Receipt) Is Nothing) Then
                Me.tabletblN7Receipt.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsIndex"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsIndex.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblApplication = New tblApplicationDataTable()
        MyBase.Tables.Add(Me.tabletblApplication)
        Me.tabletblTest = New tblTestDataTable()
        MyBase.Tables.Add(Me.tabletblTest)
        Me.tabletblApplicationNew = New tblApplicationNewDataTable()
        MyBase.Tables.Add(Me.tabletblApplicationNew)
        Me.tabletblNamuna9 = New tblNamuna9DataTable()
        MyBase.Tables.Add(Me.tabletblNamuna9)
        Me.tabletblJawakReg = New tblJawakRegDataTable()
        MyBase.Tables.Add(Me.tabletblJawakReg)
        Me.tabletblNamuna10Report = New tblNamuna10ReportDataTable()
        MyBase.Tables.Add(Me.tabletblNamuna10Report)
        Me.tabletblMagniLekh = New tblMagniLekhDataTable()
        MyBase.Tables.Add(Me.tabletblMagniLekh)
        Me.tabletblNamuna10Pani = New tblNamuna10PaniDataTable()
        MyBase.Tables.Add(Me.tabletblNamuna10Pani)
        Me.tabletblRahiwashi = New tblRahiwashiDataTable()
        MyBase.Tables.Add(Me.tabletblRahiwashi)
        Me.tabletblJanmDakhla = New tblJanmDakhlaDataTable()
        MyBase.Tables.Add(Me.tabletblJanmDakhla)
        Me.tabletblMrutyuDakhla = New tblMrutyuDakhlaDataTable()
        MyBase.Tables.Add(Me.tabletblMrutyuDakhla)
        Me.tabletblDaridrya = New tblDaridryaDataTable()
        MyBase.Tables.Add(Me.tabletblDaridrya)
        Me.tabletblToilet = New tblToiletDataTable()
        MyBase.Tables.Add(Me.tabletblToilet)
        Me.tabletblElectrict = New tblElectrictDataTable()
        MyBase.Tables.Add(Me.tabletblElectrict)
        Me.tabletblLabh = New tblLabhDataTable()
        MyBase.Tables.Add(Me.tabletblLabh)
        Me.tabletblJanmAnu = New tblJanmAnuDataTable()
        MyBase.Tables.Add(Me.tabletblJanmAnu)
        Me.tabletblVivahNondani = New tblVivahNondaniDataTable()
        MyBase.Tables.Add(Me.tabletblVivahNondani)
        Me.tabletblWidow = New tblWidowDataTable()
        MyBase.Tables.Add(Me.tabletblWidow)
        Me.tabletblReceipt = New tblReceiptDataTable()
        MyBase.Tables.Add(Me.tabletblReceipt)
        Me.tabletblDakhlaRegistar = New tblDakhlaRegistarDataTable()
        MyBase.Tables.Add(Me.tabletblDakhlaRegistar)
        Me.tabletable = New tableDataTable()
        MyBase.Tables.Add(Me.tabletable)
        Me.tabletblBerojgar = New tblBerojgarDataTable()
        MyBase.Tables.Add(Me.tabletblBerojgar)
        Me.tabletblFerfar = New tblFerfarDataTable()
        MyBase.Tables.Add(Me.tabletblFerfar)
        Me.tabletblNamuna9New = New tblNamuna9NewDataTable()
        MyBase.Tables.Add(Me.tabletblNamuna9New)
        Me.tabletblNamuna10Vasuli = New tblNamuna10VasuliDataTable()
        MyBase.Tables.Add(Me.tabletblNamuna10Vasuli)
        Me.tableBkptblNamuna10Report12020 = New BkptblNamuna10Report12020DataTable()
        MyBase.Tables.Add(Me.tableBkptblNamuna10Report12020)
        Me.tabletblVasuliReport = New tblVasuliReportDataTable()
        MyBase.Tables.Add(Me.tabletblVasuliReport)
        Me.tabletblApplicationNew2023 = New tblApplicationNew2023DataTable()
        MyBase.Tables.Add(Me.tabletblApplicationNew2023)
        Me.tabletblApplicationNew1 = New tblApplicationNew1DataTable()
        MyBase.Tables.Add(Me.tabletblApplicationNew1)
        Me.tabletblN7Receipt = New tblN7ReceiptDataTable()
        MyBase.Tables.Add(Me.tabletblN7Receipt)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblApplication() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblTest() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblApplicationNew() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblNamuna9() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblJawakReg() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblNamuna10Report() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblMagniLekh() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblNamuna10Pani() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblRahiwashi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblJanmDakhla() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblMrutyuDakhla() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblDaridrya() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblToilet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblElectrict() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblLabh() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblJanmAnu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblVivahNondani() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblWidow() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblReceipt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblDakhlaRegistar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblBerojgar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblFerfar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblNamuna9New() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblNamuna10Vasuli() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeBkptblNamuna10Report12020() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblVasuliReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblApplicationNew2023() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblApplicationNew1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializetblN7Receipt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsIndex = New dsIndex()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblApplicationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblApplicationRow)
        
        Private columntxtSr As Global.System.Data.DataColumn
        
        Private columntxtVillage As Global.System.Data.DataColumn
        
        Private columntxtPropertyNo As Global.System.Data.DataColumn
        
        Private columntxtPropertyDescription As Global.System.Data.DataColumn
        
        Private columntxtName As Global.System.Data.DataColumn
        
        Private columntxtTotalTax As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblApplication"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblApplicationRowChanging As tblApplicationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblApplicationRowChanged As tblApplicationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblApplicationRowDeleting As tblApplicationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblApplicationRowDeleted As tblApplicationRowChangeEventHandler
        
    End Class
    
End Class
