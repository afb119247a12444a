Option Strict Off
Option Explicit On

Partial Public Class dsIndex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblVivahNondaniDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblVivahNondaniRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblVivahNondaniRowChanged As tblVivahNondaniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblVivahNondaniRowDeleting As tblVivahNondaniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblVivahNondaniRowDeleted As tblVivahNondaniRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddtblVivahNondaniRow(ByVal row As tblVivahNondaniRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddtblVivahNondaniRow( _
                    ByVal ID As String,  _
                    ByVal VivahID As String,  _
                    ByVal VivahRegDate As Date,  _
                    ByVal VivahGao1 As String,  _
                    ByVal VivahGao2 As String,  _
                    ByVal VivahPatiName1 As String,  _
                    ByVal VivahPatiName2 As String,  _
                    ByVal VivahPatiAdhar1 As String,  _
                    ByVal VivahPatiAdhar2 As String,  _
                    ByVal VivahPatiAddress1 As String,  _
                    ByVal VivahPatiAddress2 As String,  _
                    ByVal VivahPAtniName1 As String,  _
                    ByVal VivahPAtniName2 As String,  _
                    ByVal VivahPatniAdhar1 As String,  _
                    ByVal VivahPatniAdhar2 As String,  _
                    ByVal VivahPatniAddress1 As String,  _
                    ByVal VivahPatniAddress2 As String,  _
                    ByVal VivahDate As Date,  _
                    ByVal VivahKhandNo As String,  _
                    ByVal VivahSrNo As String,  _
                    ByVal VivahPlace1 As String,  _
                    ByVal VivahPlace2 As String,  _
                    ByVal VivahShera1 As String,  _
                    ByVal VivahShera2 As String,  _
                    ByVal VivahGram As String,  _
                    ByVal VivahGramEng As String,  _
                    ByVal VivahTaluka As String,  _
                    ByVal VivahTalukaEng As String,  _
                    ByVal VivahDistrict As String,  _
                    ByVal VivahDistrictEng As String,  _
                    ByVal VivahIsDeleted As String,  _
                    ByVal QRCodeBlob() As Byte) As tblVivahNondaniRow
            Dim rowtblVivahNondaniRow As tblVivahNondaniRow = CType(Me.NewRow,tblVivahNondaniRow)
            Dim columnValuesArray() As Object = New Object() {ID, VivahID, VivahRegDate, VivahGao1, VivahGao2, VivahPatiName1, VivahPatiName2, VivahPatiAdhar1, VivahPatiAdhar2, VivahPatiAddress1, VivahPatiAddress2, VivahPAtniName1, VivahPAtniName2, VivahPatniAdhar1, VivahPatniAdhar2, VivahPatniAddress1, VivahPatniAddress2, VivahDate, VivahKhandNo, VivahSrNo, VivahPlace1, VivahPlace2, VivahShera1, VivahShera2, VivahGram, VivahGramEng, VivahTaluka, VivahTalukaEng, VivahDistrict, VivahDistrictEng, VivahIsDeleted, QRCodeBlob}
            rowtblVivahNondaniRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblVivahNondaniRow)
            Return rowtblVivahNondaniRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblVivahNondaniDataTable = CType(MyBase.Clone,tblVivahNondaniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblVivahNondaniDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnVivahID = MyBase.Columns("VivahID")
            Me.columnVivahRegDate = MyBase.Columns("VivahRegDate")
            Me.columnVivahGao1 = MyBase.Columns("VivahGao1")
            Me.columnVivahGao2 = MyBase.Columns("VivahGao2")
            Me.columnVivahPatiName1 = MyBase.Columns("VivahPatiName1")
            Me.columnVivahPatiName2 = MyBase.Columns("VivahPatiName2")
            Me.columnVivahPatiAdhar1 = MyBase.Columns("VivahPatiAdhar1")
            Me.columnVivahPatiAdhar2 = MyBase.Columns("VivahPatiAdhar2")
            Me.columnVivahPatiAddress1 = MyBase.Columns("VivahPatiAddress1")
            Me.columnVivahPatiAddress2 = MyBase.Columns("VivahPatiAddress2")
            Me.columnVivahPAtniName1 = MyBase.Columns("VivahPAtniName1")
            Me.columnVivahPAtniName2 = MyBase.Columns("VivahPAtniName2")
            Me.columnVivahPatniAdhar1 = MyBase.Columns("VivahPatniAdhar1")
            Me.columnVivahPatniAdhar2 = MyBase.Columns("VivahPatniAdhar2")
            Me.columnVivahPatniAddress1 = MyBase.Columns("VivahPatniAddress1")
            Me.columnVivahPatniAddress2 = MyBase.Columns("VivahPatniAddress2")
            Me.columnVivahDate = MyBase.Columns("VivahDate")
            Me.columnVivahKhandNo = MyBase.Columns("VivahKhandNo")
            Me.columnVivahSrNo = MyBase.Columns("VivahSrNo")
            Me.columnVivahPlace1 = MyBase.Columns("VivahPlace1")
            Me.columnVivahPlace2 = MyBase.Columns("VivahPlace2")
            Me.columnVivahShera1 = MyBase.Columns("VivahShera1")
            Me.columnVivahShera2 = MyBase.Columns("VivahShera2")
            Me.columnVivahGram = MyBase.Columns("VivahGram")
            Me.columnVivahGramEng = MyBase.Columns("VivahGramEng")
            Me.columnVivahTaluka = MyBase.Columns("VivahTaluka")
            Me.columnVivahTalukaEng = MyBase.Columns("VivahTalukaEng")
            Me.columnVivahDistrict = MyBase.Columns("VivahDistrict")
            Me.columnVivahDistrictEng = MyBase.Columns("VivahDistrictEng")
            Me.columnVivahIsDeleted = MyBase.Columns("VivahIsDeleted")
            Me.columnQRCodeBlob = MyBase.Columns("QRCodeBlob")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnVivahID = New Global.System.Data.DataColumn("VivahID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahID)
            Me.columnVivahRegDate = New Global.System.Data.DataColumn("VivahRegDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahRegDate)
            Me.columnVivahGao1 = New Global.System.Data.DataColumn("VivahGao1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahGao1)
            Me.columnVivahGao2 = New Global.System.Data.DataColumn("VivahGao2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahGao2)
            Me.columnVivahPatiName1 = New Global.System.Data.DataColumn("VivahPatiName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahPatiName1)
            Me.columnVivahPatiName2 = New Global.System.Data.DataColumn("VivahPatiName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahPatiName2)
            Me.columnVivahPatiAdhar1 = New Global.System.Data.DataColumn("VivahPatiAdhar1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahPatiAdhar1)
            Me.columnVivahPatiAdhar2 = New Global.System.Data.DataColumn("VivahPatiAdhar2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahPatiAdhar2)
            Me.columnVivahPatiAddress1 = New Global.System.Data.DataColumn("VivahPatiAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahPatiAddress1)
            Me.columnVivahPatiAddress2 = New Global.System.Data.DataColumn("VivahPatiAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahPatiAddress2)
            Me.columnVivahPAtniName1 = New Global.System.Data.DataColumn("VivahPAtniName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahPAtniName1)
            Me.columnVivahPAtniName2 = New Global.System.Data.DataColumn("VivahPAtniName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahPAtniName2)
            Me.columnVivahPatniAdhar1 = New Global.System.Data.DataColumn("VivahPatniAdhar1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahPatniAdhar1)
            Me.columnVivahPatniAdhar2 = New Global.System.Data.DataColumn("VivahPatniAdhar2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahPatniAdhar2)
            Me.columnVivahPatniAddress1 = New Global.System.Data.DataColumn("VivahPatniAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahPatniAddress1)
            Me.columnVivahPatniAddress2 = New Global.System.Data.DataColumn("VivahPatniAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahPatniAddress2)
            Me.columnVivahDate = New Global.System.Data.DataColumn("VivahDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahDate)
            Me.columnVivahKhandNo = New Global.System.Data.DataColumn("VivahKhandNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahKhandNo)
            Me.columnVivahSrNo = New Global.System.Data.DataColumn("VivahSrNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahSrNo)
            Me.columnVivahPlace1 = New Global.System.Data.DataColumn("VivahPlace1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahPlace1)
            Me.columnVivahPlace2 = New Global.System.Data.DataColumn("VivahPlace2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahPlace2)
            Me.columnVivahShera1 = New Global.System.Data.DataColumn("VivahShera1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahShera1)
            Me.columnVivahShera2 = New Global.System.Data.DataColumn("VivahShera2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahShera2)
            Me.columnVivahGram = New Global.System.Data.DataColumn("VivahGram", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahGram)
            Me.columnVivahGramEng = New Global.System.Data.DataColumn("VivahGramEng", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahGramEng)
            Me.columnVivahTaluka = New Global.System.Data.DataColumn("VivahTaluka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahTaluka)
            Me.columnVivahTalukaEng = New Global.System.Data.DataColumn("VivahTalukaEng", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahTalukaEng)
            Me.columnVivahDistrict = New Global.System.Data.DataColumn("VivahDistrict", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahDistrict)
            Me.columnVivahDistrictEng = New Global.System.Data.DataColumn("VivahDistrictEng", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahDistrictEng)
            Me.columnVivahIsDeleted = New Global.System.Data.DataColumn("VivahIsDeleted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVivahIsDeleted)
            Me.columnQRCodeBlob = New Global.System.Data.DataColumn("QRCodeBlob", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQRCodeBlob)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewtblVivahNondaniRow() As tblVivahNondaniRow
            Return CType(Me.NewRow,tblVivahNondaniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblVivahNondaniRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblVivahNondaniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblVivahNondaniRowChangedEvent) Is Nothing) Then
                RaiseEvent tblVivahNondaniRowChanged(Me, New tblVivahNondaniRowChangeEvent(CType(e.Row,tblVivahNondaniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblVivahNondaniRowChangingEvent) Is Nothing) Then
                RaiseEvent tblVivahNondaniRowChanging(Me, New tblVivahNondaniRowChangeEvent(CType(e.Row,tblVivahNondaniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblVivahNondaniRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblVivahNondaniRowDeleted(Me, New tblVivahNondaniRowChangeEvent(CType(e.Row,tblVivahNondaniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblVivahNondaniRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblVivahNondaniRowDeleting(Me, New tblVivahNondaniRowChangeEvent(CType(e.Row,tblVivahNondaniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemovetblVivahNondaniRow(ByVal row As tblVivahNondaniRow)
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
            attribute2.FixedValue = "tblVivahNondaniDataTable"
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
    Partial Public Class tblWidowDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblWidowRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnWidID As Global.System.Data.DataColumn
        
        Private columnWidRegDAte As Global.System.Data.DataColumn
        
        Private columnWidAppName1 As Global.System.Data.DataColumn
        
        Private columnWidAppName2 As Global.System.Data.DataColumn
        
        Private columnWidPatiName1 As Global.System.Data.DataColumn
        
        Private columnWidPatiName2 As Global.System.Data.DataColumn
        
        Private columnWidAppAdhar1 As Global.System.Data.DataColumn
        
        Private columnWidAppAdhar2 As Global.System.Data.DataColumn
        
        Private columnWidVillage1 As Global.System.Data.DataColumn
        
        Private columnWidVillage2 As Global.System.Data.DataColumn
        
        Private columnWidGram1 As Global.System.Data.DataColumn
        
        Private columnWidGram2 As Global.System.Data.DataColumn
        
        Private columnWidTaluka1 As Global.System.Data.DataColumn
        
        Private columnWidTaluka2 As Global.System.Data.DataColumn
        
        Private columnWidDist1 As Global.System.Data.DataColumn
        
        Private columnWidDist2 As Global.System.Data.DataColumn
        
        Private columnWidIsDeleted As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblWidow"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property WidIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWidID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property WidRegDAteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWidRegDAte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property WidAppName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWidAppName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property WidAppName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWidAppName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property WidPatiName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWidPatiName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property WidPatiName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWidPatiName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property WidAppAdhar1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWidAppAdhar1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property WidAppAdhar2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWidAppAdhar2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property WidVillage1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWidVillage1
            End Get
        End Property
        
    End Class
    
End Class
