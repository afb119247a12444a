Partial Public Class dsIndex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblNamuna9NewDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNamuna9NewRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblNamuna9NewRowDeleting As tblNamuna9NewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblNamuna9NewRowDeleted As tblNamuna9NewRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddtblNamuna9NewRow(ByVal row As tblNamuna9NewRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddtblNamuna9NewRow(ByVal ID As String, ByVal App_srNo As String, ByVal App_PropertyNo As String, ByVal App_Name As String, ByVal App_BhogwatdarName As String, ByVal N9_ID As String, ByVal N9_VILLAGENAME As String, ByVal N9_FYR As String, ByVal N9_N8ID As String, ByVal N9_PENDINGGHAR As Double, ByVal N9_DANDGHAR As Double, ByVal N9_CHALUGHAR As Double, ByVal N9_TOTALGHAR As Double, ByVal N9_PENDINGDIWA As Double, ByVal N9_CHALUDIWA As Double, ByVal N9_TOTALDIWA As Double, ByVal N9_PENDINGHELTH As Double, ByVal N9_CHALUHELTH As Double, ByVal N9_TOTALHELTH As Double, ByVal N9_PENDINGWater As Double, ByVal N9_CHALUWater As Double, ByVal N9_TOTALWater As Double, ByVal N9_PENDINGWaterVishesh As Double, ByVal N9_CHALUWaterVishesh As Double, ByVal N9_TOTALWaterVishesh As Double, ByVal N9_PENDINGSafai As Double, ByVal N9_CHALUSafail As Double, ByVal N9_TOTALSafai As Double, ByVal N9_PENDINGToilet As Double, ByVal N9_CHALUToilet As Double, ByVal N9_TOTALToilet As Double, ByVal N9_WarantFee As Double, ByVal N9_NoticeFee As Double, ByVal N9_AllTotal As Double, ByVal N9_Sut As Double) As tblNamuna9NewRow
            Dim rowtblNamuna9NewRow As tblNamuna9NewRow = CType(Me.NewRow,tblNamuna9NewRow)
            Dim columnValuesArray() As Object = New Object() {ID, App_srNo, App_PropertyNo, App_Name, App_BhogwatdarName, N9_ID, N9_VILLAGENAME, N9_FYR, N9_N8ID, N9_PENDINGGHAR, N9_DANDGHAR, N9_CHALUGHAR, N9_TOTALGHAR, N9_PENDINGDIWA, N9_CHALUDIWA, N9_TOTALDIWA, N9_PENDINGHELTH, N9_CHALUHELTH, N9_TOTALHELTH, N9_PENDINGWater, N9_CHALUWater, N9_TOTALWater, N9_PENDINGWaterVishesh, N9_CHALUWaterVishesh, N9_TOTALWaterVishesh, N9_PENDINGSafai, N9_CHALUSafail, N9_TOTALSafai, N9_PENDINGToilet, N9_CHALUToilet, N9_TOTALToilet, N9_WarantFee, N9_NoticeFee, N9_AllTotal, N9_Sut}
            rowtblNamuna9NewRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblNamuna9NewRow)
            Return rowtblNamuna9NewRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblNamuna9NewDataTable = CType(MyBase.Clone,tblNamuna9NewDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblNamuna9NewDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnApp_srNo = MyBase.Columns("App_srNo")
            Me.columnApp_PropertyNo = MyBase.Columns("App_PropertyNo")
            Me.columnApp_Name = MyBase.Columns("App_Name")
            Me.columnApp_BhogwatdarName = MyBase.Columns("App_BhogwatdarName")
            Me.columnN9_ID = MyBase.Columns("N9_ID")
            Me.columnN9_VILLAGENAME = MyBase.Columns("N9_VILLAGENAME")
            Me.columnN9_FYR = MyBase.Columns("N9_FYR")
            Me.columnN9_N8ID = MyBase.Columns("N9_N8ID")
            Me.columnN9_PENDINGGHAR = MyBase.Columns("N9_PENDINGGHAR")
            Me.columnN9_DANDGHAR = MyBase.Columns("N9_DANDGHAR")
            Me.columnN9_CHALUGHAR = MyBase.Columns("N9_CHALUGHAR")
            Me.columnN9_TOTALGHAR = MyBase.Columns("N9_TOTALGHAR")
            Me.columnN9_PENDINGDIWA = MyBase.Columns("N9_PENDINGDIWA")
            Me.columnN9_CHALUDIWA = MyBase.Columns("N9_CHALUDIWA")
            Me.columnN9_TOTALDIWA = MyBase.Columns("N9_TOTALDIWA")
            Me.columnN9_PENDINGHELTH = MyBase.Columns("N9_PENDINGHELTH")
            Me.columnN9_CHALUHELTH = MyBase.Columns("N9_CHALUHELTH")
            Me.columnN9_TOTALHELTH = MyBase.Columns("N9_TOTALHELTH")
            Me.columnN9_PENDINGWater = MyBase.Columns("N9_PENDINGWater")
            Me.columnN9_CHALUWater = MyBase.Columns("N9_CHALUWater")
            Me.columnN9_TOTALWater = MyBase.Columns("N9_TOTALWater")
            Me.columnN9_PENDINGWaterVishesh = MyBase.Columns("N9_PENDINGWaterVishesh")
            Me.columnN9_CHALUWaterVishesh = MyBase.Columns("N9_CHALUWaterVishesh")
            Me.columnN9_TOTALWaterVishesh = MyBase.Columns("N9_TOTALWaterVishesh")
            Me.columnN9_PENDINGSafai = MyBase.Columns("N9_PENDINGSafai")
            Me.columnN9_CHALUSafail = MyBase.Columns("N9_CHALUSafail")
            Me.columnN9_TOTALSafai = MyBase.Columns("N9_TOTALSafai")
            Me.columnN9_PENDINGToilet = MyBase.Columns("N9_PENDINGToilet")
            Me.columnN9_CHALUToilet = MyBase.Columns("N9_CHALUToilet")
            Me.columnN9_TOTALToilet = MyBase.Columns("N9_TOTALToilet")
            Me.columnN9_WarantFee = MyBase.Columns("N9_WarantFee")
            Me.columnN9_NoticeFee = MyBase.Columns("N9_NoticeFee")
            Me.columnN9_AllTotal = MyBase.Columns("N9_AllTotal")
            Me.columnN9_Sut = MyBase.Columns("N9_Sut")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnApp_srNo = New Global.System.Data.DataColumn("App_srNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_srNo)
            Me.columnApp_PropertyNo = New Global.System.Data.DataColumn("App_PropertyNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_PropertyNo)
            Me.columnApp_Name = New Global.System.Data.DataColumn("App_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_Name)
            Me.columnApp_BhogwatdarName = New Global.System.Data.DataColumn("App_BhogwatdarName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_BhogwatdarName)
            Me.columnN9_ID = New Global.System.Data.DataColumn("N9_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_ID)
            Me.columnN9_VILLAGENAME = New Global.System.Data.DataColumn("N9_VILLAGENAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_VILLAGENAME)
            Me.columnN9_FYR = New Global.System.Data.DataColumn("N9_FYR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_FYR)
            Me.columnN9_N8ID = New Global.System.Data.DataColumn("N9_N8ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_N8ID)
            Me.columnN9_PENDINGGHAR = New Global.System.Data.DataColumn("N9_PENDINGGHAR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_PENDINGGHAR)
            Me.columnN9_DANDGHAR = New Global.System.Data.DataColumn("N9_DANDGHAR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_DANDGHAR)
            Me.columnN9_CHALUGHAR = New Global.System.Data.DataColumn("N9_CHALUGHAR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_CHALUGHAR)
            Me.columnN9_TOTALGHAR = New Global.System.Data.DataColumn("N9_TOTALGHAR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_TOTALGHAR)
            Me.columnN9_PENDINGDIWA = New Global.System.Data.DataColumn("N9_PENDINGDIWA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_PENDINGDIWA)
            Me.columnN9_CHALUDIWA = New Global.System.Data.DataColumn("N9_CHALUDIWA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_CHALUDIWA)
            Me.columnN9_TOTALDIWA = New Global.System.Data.DataColumn("N9_TOTALDIWA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_TOTALDIWA)
            Me.columnN9_PENDINGHELTH = New Global.System.Data.DataColumn("N9_PENDINGHELTH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_PENDINGHELTH)
            Me.columnN9_CHALUHELTH = New Global.System.Data.DataColumn("N9_CHALUHELTH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_CHALUHELTH)
            Me.columnN9_TOTALHELTH = New Global.System.Data.DataColumn("N9_TOTALHELTH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_TOTALHELTH)
            Me.columnN9_PENDINGWater = New Global.System.Data.DataColumn("N9_PENDINGWater", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_PENDINGWater)
            Me.columnN9_CHALUWater = New Global.System.Data.DataColumn("N9_CHALUWater", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_CHALUWater)
            Me.columnN9_TOTALWater = New Global.System.Data.DataColumn("N9_TOTALWater", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_TOTALWater)
            Me.columnN9_PENDINGWaterVishesh = New Global.System.Data.DataColumn("N9_PENDINGWaterVishesh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_PENDINGWaterVishesh)
            Me.columnN9_CHALUWaterVishesh = New Global.System.Data.DataColumn("N9_CHALUWaterVishesh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_CHALUWaterVishesh)
            Me.columnN9_TOTALWaterVishesh = New Global.System.Data.DataColumn("N9_TOTALWaterVishesh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_TOTALWaterVishesh)
            Me.columnN9_PENDINGSafai = New Global.System.Data.DataColumn("N9_PENDINGSafai", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_PENDINGSafai)
            Me.columnN9_CHALUSafail = New Global.System.Data.DataColumn("N9_CHALUSafail", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_CHALUSafail)
            Me.columnN9_TOTALSafai = New Global.System.Data.DataColumn("N9_TOTALSafai", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_TOTALSafai)
            Me.columnN9_PENDINGToilet = New Global.System.Data.DataColumn("N9_PENDINGToilet", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_PENDINGToilet)
            Me.columnN9_CHALUToilet = New Global.System.Data.DataColumn("N9_CHALUToilet", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_CHALUToilet)
            Me.columnN9_TOTALToilet = New Global.System.Data.DataColumn("N9_TOTALToilet", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_TOTALToilet)
            Me.columnN9_WarantFee = New Global.System.Data.DataColumn("N9_WarantFee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_WarantFee)
            Me.columnN9_NoticeFee = New Global.System.Data.DataColumn("N9_NoticeFee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_NoticeFee)
            Me.columnN9_AllTotal = New Global.System.Data.DataColumn("N9_AllTotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_AllTotal)
            Me.columnN9_Sut = New Global.System.Data.DataColumn("N9_Sut", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9_Sut)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewtblNamuna9NewRow() As tblNamuna9NewRow
            Return CType(Me.NewRow,tblNamuna9NewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblNamuna9NewRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblNamuna9NewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblNamuna9NewRowChanged(Me, New tblNamuna9NewRowChangeEvent(CType(e.Row,tblNamuna9NewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblNamuna9NewRowChanging(Me, New tblNamuna9NewRowChangeEvent(CType(e.Row,tblNamuna9NewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblNamuna9NewRowDeleted(Me, New tblNamuna9NewRowChangeEvent(CType(e.Row,tblNamuna9NewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblNamuna9NewRowDeleting(Me, New tblNamuna9NewRowChangeEvent(CType(e.Row,tblNamuna9NewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemovetblNamuna9NewRow(ByVal row As tblNamuna9NewRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsIndex = New dsIndex()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblNamuna9NewDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblNamuna10VasuliDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblNamuna10VasuliRow)
        
        Private columnApp_SRNo As Global.System.Data.DataColumn
        
        Private columnApp_PropertyNo As Global.System.Data.DataColumn
        
        Private columnApp_Name As Global.System.Data.DataColumn
        
        Private columnApp_BhogwatdarName As Global.System.Data.DataColumn
        
        Private columnApp_PavtiNo As Global.System.Data.DataColumn
        
        Private columnApp_VillageName As Global.System.Data.DataColumn
        
        Private columnVasuli_Date As Global.System.Data.DataColumn
        
        Private columnVasuli_FYR As Global.System.Data.DataColumn
        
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
        
        Private columnVasuli_ThakitPaniVishesh As Global.System.Data.DataColumn
        
        Private columnVasuli_ChaluPaniVishesh As Global.System.Data.DataColumn
        
        Private columnVasuli_EkunPaniVishesh As Global.System.Data.DataColumn
        
        Private columnVasuli_ThakitSafai As Global.System.Data.DataColumn
        
        Private columnVasuli_ChaluSafai As Global.System.Data.DataColumn
        
        Private columnVasuli_EkunSafai As Global.System.Data.DataColumn
        
        Private columnVasuli_ThakitToilet As Global.System.Data.DataColumn
        
        Private columnVasuli_ChaluToilet As Global.System.Data.DataColumn
        
        Private columnVasuli_EkunToilet As Global.System.Data.DataColumn
        
        Private columnVasuli_AllTotal As Global.System.Data.DataColumn
        
        Private columnVasuli_PavtiBookNumber As Global.System.Data.DataColumn
        
        Private columnVasuli_Discount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblNamuna10Vasuli"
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
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_SRNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_SRNo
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
        Public ReadOnly Property App_BhogwatdarNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_BhogwatdarName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property App_PavtiNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApp_PavtiNo
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblNamuna10VasuliRowChanging As tblNamuna10VasuliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblNamuna10VasuliRowChanged As tblNamuna10VasuliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblNamuna10VasuliRowDeleting As tblNamuna10VasuliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblNamuna10VasuliRowDeleted As tblNamuna10VasuliRowChangeEventHandler
        
    End Class
    
End Class
