Partial Public Class caragavotersdbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataTable1DataTable
        Inherits Global.System.Data.TypedTableBase(Of DataTable1Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDataTable1Row( _
                    ByVal name As String,  _
                    ByVal address As String,  _
                    ByVal birthday As String,  _
                    ByVal Gender As String,  _
                    ByVal precinct_number As String,  _
                    ByVal barangay As String,  _
                    ByVal municipality As String,  _
                    ByVal province As String,  _
                    ByVal statusv As String,  _
                    ByVal names As String,  _
                    ByVal purok As String,  _
                    ByVal pcc As String,  _
                    ByVal contact As String,  _
                    ByVal status As String,  _
                    ByVal precint As String,  _
                    ByVal bcc As String,  _
                    ByVal Expr2pconames As String,  _
                    ByVal Expr3pcobarangay As String,  _
                    ByVal Expr4pcopurok As String,  _
                    ByVal Expr5pcocontact As String,  _
                    ByVal Expr6pcostatus As String,  _
                    ByVal Expr7pcoprecint As String,  _
                    ByVal Expr8bccnames As String,  _
                    ByVal Expr9bccpurok As String,  _
                    ByVal Expr10bccbarangay As String,  _
                    ByVal Expr11bcccontact As String,  _
                    ByVal Expr12bccstatus As String,  _
                    ByVal Expr13bccprecint As String,  _
                    ByVal Expr1hhlbarangay As String) As DataTable1Row
            Dim rowDataTable1Row As DataTable1Row = CType(Me.NewRow,DataTable1Row)
            Dim columnValuesArray() As Object = New Object() {name, address, birthday, Gender, precinct_number, barangay, municipality, province, statusv, names, purok, pcc, contact, status, precint, bcc, Expr2pconames, Expr3pcobarangay, Expr4pcopurok, Expr5pcocontact, Expr6pcostatus, Expr7pcoprecint, Expr8bccnames, Expr9bccpurok, Expr10bccbarangay, Expr11bcccontact, Expr12bccstatus, Expr13bccprecint, Expr1hhlbarangay}
            rowDataTable1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDataTable1Row)
            Return rowDataTable1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DataTable1DataTable = CType(MyBase.Clone,DataTable1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DataTable1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnname = MyBase.Columns("name")
            Me.columnaddress = MyBase.Columns("address")
            Me.columnbirthday = MyBase.Columns("birthday")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnprecinct_number = MyBase.Columns("precinct_number")
            Me.columnbarangay = MyBase.Columns("barangay")
            Me.columnmunicipality = MyBase.Columns("municipality")
            Me.columnprovince = MyBase.Columns("province")
            Me.columnstatusv = MyBase.Columns("statusv")
            Me.columnnames = MyBase.Columns("names")
            Me.columnpurok = MyBase.Columns("purok")
            Me.columnpcc = MyBase.Columns("pcc")
            Me.columncontact = MyBase.Columns("contact")
            Me.columnstatus = MyBase.Columns("status")
            Me.columnprecint = MyBase.Columns("precint")
            Me.columnbcc = MyBase.Columns("bcc")
            Me.columnExpr2pconames = MyBase.Columns("Expr2pconames")
            Me.columnExpr3pcobarangay = MyBase.Columns("Expr3pcobarangay")
            Me.columnExpr4pcopurok = MyBase.Columns("Expr4pcopurok")
            Me.columnExpr5pcocontact = MyBase.Columns("Expr5pcocontact")
            Me.columnExpr6pcostatus = MyBase.Columns("Expr6pcostatus")
            Me.columnExpr7pcoprecint = MyBase.Columns("Expr7pcoprecint")
            Me.columnExpr8bccnames = MyBase.Columns("Expr8bccnames")
            Me.columnExpr9bccpurok = MyBase.Columns("Expr9bccpurok")
            Me.columnExpr10bccbarangay = MyBase.Columns("Expr10bccbarangay")
            Me.columnExpr11bcccontact = MyBase.Columns("Expr11bcccontact")
            Me.columnExpr12bccstatus = MyBase.Columns("Expr12bccstatus")
            Me.columnExpr13bccprecint = MyBase.Columns("Expr13bccprecint")
            Me.columnExpr1hhlbarangay = MyBase.Columns("Expr1hhlbarangay")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columnaddress = New Global.System.Data.DataColumn("address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddress)
            Me.columnbirthday = New Global.System.Data.DataColumn("birthday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbirthday)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnprecinct_number = New Global.System.Data.DataColumn("precinct_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprecinct_number)
            Me.columnbarangay = New Global.System.Data.DataColumn("barangay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbarangay)
            Me.columnmunicipality = New Global.System.Data.DataColumn("municipality", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmunicipality)
            Me.columnprovince = New Global.System.Data.DataColumn("province", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprovince)
            Me.columnstatusv = New Global.System.Data.DataColumn("statusv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatusv)
            Me.columnnames = New Global.System.Data.DataColumn("names", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnames)
            Me.columnpurok = New Global.System.Data.DataColumn("purok", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurok)
            Me.columnpcc = New Global.System.Data.DataColumn("pcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcc)
            Me.columncontact = New Global.System.Data.DataColumn("contact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontact)
            Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus)
            Me.columnprecint = New Global.System.Data.DataColumn("precint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprecint)
            Me.columnbcc = New Global.System.Data.DataColumn("bcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbcc)
            Me.columnExpr2pconames = New Global.System.Data.DataColumn("Expr2pconames", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr2pconames)
            Me.columnExpr3pcobarangay = New Global.System.Data.DataColumn("Expr3pcobarangay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr3pcobarangay)
            Me.columnExpr4pcopurok = New Global.System.Data.DataColumn("Expr4pcopurok", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr4pcopurok)
            Me.columnExpr5pcocontact = New Global.System.Data.DataColumn("Expr5pcocontact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr5pcocontact)
            Me.columnExpr6pcostatus = New Global.System.Data.DataColumn("Expr6pcostatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr6pcostatus)
            Me.columnExpr7pcoprecint = New Global.System.Data.DataColumn("Expr7pcoprecint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr7pcoprecint)
            Me.columnExpr8bccnames = New Global.System.Data.DataColumn("Expr8bccnames", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr8bccnames)
            Me.columnExpr9bccpurok = New Global.System.Data.DataColumn("Expr9bccpurok", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr9bccpurok)
            Me.columnExpr10bccbarangay = New Global.System.Data.DataColumn("Expr10bccbarangay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr10bccbarangay)
            Me.columnExpr11bcccontact = New Global.System.Data.DataColumn("Expr11bcccontact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr11bcccontact)
            Me.columnExpr12bccstatus = New Global.System.Data.DataColumn("Expr12bccstatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr12bccstatus)
            Me.columnExpr13bccprecint = New Global.System.Data.DataColumn("Expr13bccprecint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr13bccprecint)
            Me.columnExpr1hhlbarangay = New Global.System.Data.DataColumn("Expr1hhlbarangay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1hhlbarangay)
            Me.columnname.AllowDBNull = false
            Me.columnname.MaxLength = 255
            Me.columnaddress.AllowDBNull = false
            Me.columnaddress.MaxLength = 255
            Me.columnbirthday.AllowDBNull = false
            Me.columnbirthday.MaxLength = 255
            Me.columnGender.AllowDBNull = false
            Me.columnGender.MaxLength = 255
            Me.columnprecinct_number.AllowDBNull = false
            Me.columnprecinct_number.MaxLength = 255
            Me.columnbarangay.AllowDBNull = false
            Me.columnbarangay.MaxLength = 255
            Me.columnmunicipality.AllowDBNull = false
            Me.columnmunicipality.MaxLength = 255
            Me.columnprovince.AllowDBNull = false
            Me.columnprovince.MaxLength = 255
            Me.columnstatusv.AllowDBNull = false
            Me.columnstatusv.MaxLength = 255
            Me.columnnames.AllowDBNull = false
            Me.columnnames.MaxLength = 255
            Me.columnpurok.AllowDBNull = false
            Me.columnpurok.MaxLength = 255
            Me.columnpcc.AllowDBNull = false
            Me.columnpcc.MaxLength = 255
            Me.columncontact.AllowDBNull = false
            Me.columncontact.MaxLength = 255
            Me.columnstatus.AllowDBNull = false
            Me.columnstatus.MaxLength = 255
            Me.columnprecint.AllowDBNull = false
            Me.columnprecint.MaxLength = 50
            Me.columnbcc.AllowDBNull = false
            Me.columnbcc.MaxLength = 255
            Me.columnExpr2pconames.AllowDBNull = false
            Me.columnExpr2pconames.MaxLength = 255
            Me.columnExpr3pcobarangay.AllowDBNull = false
            Me.columnExpr3pcobarangay.MaxLength = 255
            Me.columnExpr4pcopurok.AllowDBNull = false
            Me.columnExpr4pcopurok.MaxLength = 255
            Me.columnExpr5pcocontact.AllowDBNull = false
            Me.columnExpr5pcocontact.MaxLength = 255
            Me.columnExpr6pcostatus.AllowDBNull = false
            Me.columnExpr6pcostatus.MaxLength = 255
            Me.columnExpr7pcoprecint.AllowDBNull = false
            Me.columnExpr7pcoprecint.MaxLength = 50
            Me.columnExpr8bccnames.AllowDBNull = false
            Me.columnExpr8bccnames.MaxLength = 255
            Me.columnExpr9bccpurok.AllowDBNull = false
            Me.columnExpr9bccpurok.MaxLength = 255
            Me.columnExpr10bccbarangay.AllowDBNull = false
            Me.columnExpr10bccbarangay.MaxLength = 255
            Me.columnExpr11bcccontact.AllowDBNull = false
            Me.columnExpr11bcccontact.MaxLength = 255
            Me.columnExpr12bccstatus.AllowDBNull = false
            Me.columnExpr12bccstatus.MaxLength = 255
            Me.columnExpr13bccprecint.AllowDBNull = false
            Me.columnExpr13bccprecint.MaxLength = 50
            Me.columnExpr1hhlbarangay.AllowDBNull = false
            Me.columnExpr1hhlbarangay.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDataTable1Row() As DataTable1Row
            Return CType(Me.NewRow,DataTable1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DataTable1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DataTable1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DataTable1RowChanged(Me, New DataTable1RowChangeEvent(CType(e.Row,DataTable1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DataTable1RowChanging(Me, New DataTable1RowChangeEvent(CType(e.Row,DataTable1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DataTable1RowDeleted(Me, New DataTable1RowChangeEvent(CType(e.Row,DataTable1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DataTable1RowDeleting(Me, New DataTable1RowChangeEvent(CType(e.Row,DataTable1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDataTable1Row(ByVal row As DataTable1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As caragavotersdbDataSet = New caragavotersdbDataSet()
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
            attribute2.FixedValue = "DataTable1DataTable"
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
    Partial Public Class DataTable2DataTable
        Inherits Global.System.Data.TypedTableBase(Of DataTable2Row)
        
        Private columnnames As Global.System.Data.DataColumn
        
        Private columnpurok As Global.System.Data.DataColumn
        
        Private columnpcc As Global.System.Data.DataColumn
        
        Private columncontact As Global.System.Data.DataColumn
        
        Private columnprecint As Global.System.Data.DataColumn
        
        Private columnbarangay As Global.System.Data.DataColumn
        
        Private columnbcc As Global.System.Data.DataColumn
        
        Private columnstatus As Global.System.Data.DataColumn
        
        Private columnExpr1pconames As Global.System.Data.DataColumn
        
        Private columnExpr2pcopurok As Global.System.Data.DataColumn
        
        Private columnExpr3pcobarangay As Global.System.Data.DataColumn
        
        Private columnExpr4pcocontact As Global.System.Data.DataColumn
        
        Private columnExpr5pcoprecint As Global.System.Data.DataColumn
        
        Private columnExpr6bccnames As Global.System.Data.DataColumn
        
        Private columnExpr7bccpurok As Global.System.Data.DataColumn
        
        Private columnExpr8bccbarangay As Global.System.Data.DataColumn
        
        Private columnExpr9bcccontact As Global.System.Data.DataColumn
        
        Private columnExpr10bccstatus As Global.System.Data.DataColumn
        
        Private columnExpr11bccprecint As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DataTable2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property namesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnames
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property purokColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurok
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property contactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property precintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprecint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property barangayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbarangay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Expr1pconamesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1pconames
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Expr2pcopurokColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr2pcopurok
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Expr3pcobarangayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr3pcobarangay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Expr4pcocontactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr4pcocontact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Expr5pcoprecintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr5pcoprecint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Expr6bccnamesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr6bccnames
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Expr7bccpurokColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr7bccpurok
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Expr8bccbarangayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr8bccbarangay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Expr9bcccontactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr9bcccontact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Expr10bccstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr10bccstatus
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTable2RowChanging As DataTable2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTable2RowChanged As DataTable2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTable2RowDeleting As DataTable2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTable2RowDeleted As DataTable2RowChangeEventHandler
        
    End Class
    
End Class
