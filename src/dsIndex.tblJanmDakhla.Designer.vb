Partial Public Class dsIndex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblJanmDakhlaDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblJanmDakhlaRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblJanmDakhlaRowChanged As tblJanmDakhlaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblJanmDakhlaRowDeleting As tblJanmDakhlaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblJanmDakhlaRowDeleted As tblJanmDakhlaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddtblJanmDakhlaRow(ByVal row As tblJanmDakhlaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddtblJanmDakhlaRow( _
                    ByVal ID As String,  _
                    ByVal JanmID As String,  _
                    ByVal JanmDate As Date,  _
                    ByVal JanmChildNAme1 As String,  _
                    ByVal JanmChildNAme2 As String,  _
                    ByVal JanmSex1 As String,  _
                    ByVal JanmSex2 As String,  _
                    ByVal JanmDOB1 As Date,  _
                    ByVal JanmDOB2 As Date,  _
                    ByVal JanmPlace1 As String,  _
                    ByVal JanmPlace2 As String,  _
                    ByVal JanmMotherName1 As String,  _
                    ByVal JanmMotherName2 As String,  _
                    ByVal JanmFatherName1 As String,  _
                    ByVal JanmFatherName2 As String,  _
                    ByVal JanmBirthParentAddress1 As String,  _
                    ByVal JanmBirthParentAddress2 As String,  _
                    ByVal JanmPerAddress1 As String,  _
                    ByVal JanmPerAddress2 As String,  _
                    ByVal JanmRegDate As Date,  _
                    ByVal JanmShera1 As String,  _
                    ByVal JanmShera2 As String,  _
                    ByVal JanmISDeleted As String,  _
                    ByVal JanmGP As String,  _
                    ByVal JanmTaluka As String,  _
                    ByVal JanmDistrict As String,  _
                    ByVal JanmVillage As String,  _
                    ByVal JanmVillage1 As String,  _
                    ByVal QRCodeBlob() As Byte) As tblJanmDakhlaRow
            Dim rowtblJanmDakhlaRow As tblJanmDakhlaRow = CType(Me.NewRow,tblJanmDakhlaRow)
            Dim columnValuesArray() As Object = New Object() {ID, JanmID, JanmDate, JanmChildNAme1, JanmChildNAme2, JanmSex1, JanmSex2, JanmDOB1, JanmDOB2, JanmPlace1, JanmPlace2, JanmMotherName1, JanmMotherName2, JanmFatherName1, JanmFatherName2, JanmBirthParentAddress1, JanmBirthParentAddress2, JanmPerAddress1, JanmPerAddress2, JanmRegDate, JanmShera1, JanmShera2, JanmISDeleted, JanmGP, JanmTaluka, JanmDistrict, JanmVillage, JanmVillage1, QRCodeBlob}
            rowtblJanmDakhlaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblJanmDakhlaRow)
            Return rowtblJanmDakhlaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblJanmDakhlaDataTable = CType(MyBase.Clone,tblJanmDakhlaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblJanmDakhlaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnJanmID = MyBase.Columns("JanmID")
            Me.columnJanmDate = MyBase.Columns("JanmDate")
            Me.columnJanmChildNAme1 = MyBase.Columns("JanmChildNAme1")
            Me.columnJanmChildNAme2 = MyBase.Columns("JanmChildNAme2")
            Me.columnJanmSex1 = MyBase.Columns("JanmSex1")
            Me.columnJanmSex2 = MyBase.Columns("JanmSex2")
            Me.columnJanmDOB1 = MyBase.Columns("JanmDOB1")
            Me.columnJanmDOB2 = MyBase.Columns("JanmDOB2")
            Me.columnJanmPlace1 = MyBase.Columns("JanmPlace1")
            Me.columnJanmPlace2 = MyBase.Columns("JanmPlace2")
            Me.columnJanmMotherName1 = MyBase.Columns("JanmMotherName1")
            Me.columnJanmMotherName2 = MyBase.Columns("JanmMotherName2")
            Me.columnJanmFatherName1 = MyBase.Columns("JanmFatherName1")
            Me.columnJanmFatherName2 = MyBase.Columns("JanmFatherName2")
            Me.columnJanmBirthParentAddress1 = MyBase.Columns("JanmBirthParentAddress1")
            Me.columnJanmBirthParentAddress2 = MyBase.Columns("JanmBirthParentAddress2")
            Me.columnJanmPerAddress1 = MyBase.Columns("JanmPerAddress1")
            Me.columnJanmPerAddress2 = MyBase.Columns("JanmPerAddress2")
            Me.columnJanmRegDate = MyBase.Columns("JanmRegDate")
            Me.columnJanmShera1 = MyBase.Columns("JanmShera1")
            Me.columnJanmShera2 = MyBase.Columns("JanmShera2")
            Me.columnJanmISDeleted = MyBase.Columns("JanmISDeleted")
            Me.columnJanmGP = MyBase.Columns("JanmGP")
            Me.columnJanmTaluka = MyBase.Columns("JanmTaluka")
            Me.columnJanmDistrict = MyBase.Columns("JanmDistrict")
            Me.columnJanmVillage = MyBase.Columns("JanmVillage")
            Me.columnJanmVillage1 = MyBase.Columns("JanmVillage1")
            Me.columnQRCodeBlob = MyBase.Columns("QRCodeBlob")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnJanmID = New Global.System.Data.DataColumn("JanmID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmID)
            Me.columnJanmDate = New Global.System.Data.DataColumn("JanmDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmDate)
            Me.columnJanmChildNAme1 = New Global.System.Data.DataColumn("JanmChildNAme1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmChildNAme1)
            Me.columnJanmChildNAme2 = New Global.System.Data.DataColumn("JanmChildNAme2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmChildNAme2)
            Me.columnJanmSex1 = New Global.System.Data.DataColumn("JanmSex1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmSex1)
            Me.columnJanmSex2 = New Global.System.Data.DataColumn("JanmSex2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmSex2)
            Me.columnJanmDOB1 = New Global.System.Data.DataColumn("JanmDOB1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmDOB1)
            Me.columnJanmDOB2 = New Global.System.Data.DataColumn("JanmDOB2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmDOB2)
            Me.columnJanmPlace1 = New Global.System.Data.DataColumn("JanmPlace1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmPlace1)
            Me.columnJanmPlace2 = New Global.System.Data.DataColumn("JanmPlace2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmPlace2)
            Me.columnJanmMotherName1 = New Global.System.Data.DataColumn("JanmMotherName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmMotherName1)
            Me.columnJanmMotherName2 = New Global.System.Data.DataColumn("JanmMotherName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmMotherName2)
            Me.columnJanmFatherName1 = New Global.System.Data.DataColumn("JanmFatherName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmFatherName1)
            Me.columnJanmFatherName2 = New Global.System.Data.DataColumn("JanmFatherName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmFatherName2)
            Me.columnJanmBirthParentAddress1 = New Global.System.Data.DataColumn("JanmBirthParentAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmBirthParentAddress1)
            Me.columnJanmBirthParentAddress2 = New Global.System.Data.DataColumn("JanmBirthParentAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmBirthParentAddress2)
            Me.columnJanmPerAddress1 = New Global.System.Data.DataColumn("JanmPerAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmPerAddress1)
            Me.columnJanmPerAddress2 = New Global.System.Data.DataColumn("JanmPerAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmPerAddress2)
            Me.columnJanmRegDate = New Global.System.Data.DataColumn("JanmRegDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmRegDate)
            Me.columnJanmShera1 = New Global.System.Data.DataColumn("JanmShera1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmShera1)
            Me.columnJanmShera2 = New Global.System.Data.DataColumn("JanmShera2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmShera2)
            Me.columnJanmISDeleted = New Global.System.Data.DataColumn("JanmISDeleted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmISDeleted)
            Me.columnJanmGP = New Global.System.Data.DataColumn("JanmGP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmGP)
            Me.columnJanmTaluka = New Global.System.Data.DataColumn("JanmTaluka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmTaluka)
            Me.columnJanmDistrict = New Global.System.Data.DataColumn("JanmDistrict", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmDistrict)
            Me.columnJanmVillage = New Global.System.Data.DataColumn("JanmVillage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmVillage)
            Me.columnJanmVillage1 = New Global.System.Data.DataColumn("JanmVillage1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanmVillage1)
            Me.columnQRCodeBlob = New Global.System.Data.DataColumn("QRCodeBlob", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQRCodeBlob)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewtblJanmDakhlaRow() As tblJanmDakhlaRow
            Return CType(Me.NewRow,tblJanmDakhlaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblJanmDakhlaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblJanmDakhlaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblJanmDakhlaRowChangedEvent) Is Nothing) Then
                RaiseEvent tblJanmDakhlaRowChanged(Me, New tblJanmDakhlaRowChangeEvent(CType(e.Row,tblJanmDakhlaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblJanmDakhlaRowChangingEvent) Is Nothing) Then
                RaiseEvent tblJanmDakhlaRowChanging(Me, New tblJanmDakhlaRowChangeEvent(CType(e.Row,tblJanmDakhlaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblJanmDakhlaRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblJanmDakhlaRowDeleted(Me, New tblJanmDakhlaRowChangeEvent(CType(e.Row,tblJanmDakhlaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblJanmDakhlaRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblJanmDakhlaRowDeleting(Me, New tblJanmDakhlaRowChangeEvent(CType(e.Row,tblJanmDakhlaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemovetblJanmDakhlaRow(ByVal row As tblJanmDakhlaRow)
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
            attribute2.FixedValue = "tblJanmDakhlaDataTable"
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
    Partial Public Class tblMrutyuDakhlaDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblMrutyuDakhlaRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnMrutyuID As Global.System.Data.DataColumn
        
        Private columnMrutyuDate As Global.System.Data.DataColumn
        
        Private columnMrutyuNAme1 As Global.System.Data.DataColumn
        
        Private columnMrutyuNAme2 As Global.System.Data.DataColumn
        
        Private columnMrutyuSex1 As Global.System.Data.DataColumn
        
        Private columnMrutyuSex2 As Global.System.Data.DataColumn
        
        Private columnMrutyuDOD1 As Global.System.Data.DataColumn
        
        Private columnMrutyuDOD2 As Global.System.Data.DataColumn
        
        Private columnMrutyuPlace1 As Global.System.Data.DataColumn
        
        Private columnMrutyuPlace2 As Global.System.Data.DataColumn
        
        Private columnMrutyuMotherName1 As Global.System.Data.DataColumn
        
        Private columnMrutyuMotherName2 As Global.System.Data.DataColumn
        
        Private columnMrutyuFatherName1 As Global.System.Data.DataColumn
        
        Private columnMrutyuFatherName2 As Global.System.Data.DataColumn
        
        Private columnMrutyuDeathAddress1 As Global.System.Data.DataColumn
        
        Private columnMrutyuDeathAddress2 As Global.System.Data.DataColumn
        
        Private columnMrutyuPerAddress1 As Global.System.Data.DataColumn
        
        Private columnMrutyuPerAddress2 As Global.System.Data.DataColumn
        
        Private columnMrutyuRegDate As Global.System.Data.DataColumn
        
        Private columnMrutyuShera1 As Global.System.Data.DataColumn
        
        Private columnMrutyuShera2 As Global.System.Data.DataColumn
        
        Private columnMrutyuISDeleted As Global.System.Data.DataColumn
        
        Private columnMrutyuGP As Global.System.Data.DataColumn
        
        Private columnMrutyuTaluka As Global.System.Data.DataColumn
        
        Private columnMrutyuDistrict As Global.System.Data.DataColumn
        
        Private columnQRCodeBlob As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblMrutyuDakhla"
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
        Public ReadOnly Property MrutyuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMrutyuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MrutyuDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMrutyuDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MrutyuNAme1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMrutyuNAme1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MrutyuNAme2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMrutyuNAme2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MrutyuSex1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMrutyuSex1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MrutyuSex2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMrutyuSex2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MrutyuDOD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMrutyuDOD1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MrutyuDOD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMrutyuDOD2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MrutyuPlace1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMrutyuPlace1
            End Get
        End Property
        
    End Class
    
End Class
