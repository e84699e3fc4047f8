Option Strict Off
Option Explicit On

Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepVetsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnvet_no As Global.System.Data.DataColumn
        
        Private columnvet_practice_name As Global.System.Data.DataColumn
        
        Private columnvet_addr1 As Global.System.Data.DataColumn
        
        Private columnvet_addr2 As Global.System.Data.DataColumn
        
        Private columnvet_addr3 As Global.System.Data.DataColumn
        
        Private columnvet_postcode As Global.System.Data.DataColumn
        
        Private columnvet_telno_1 As Global.System.Data.DataColumn
        
        Private columnvet_telno_2 As Global.System.Data.DataColumn
        
        Private columnvet_faxno As Global.System.Data.DataColumn
        
        Private columnvet_notes As Global.System.Data.DataColumn
        
        Private columnvet_addr2a As Global.System.Data.DataColumn
        
        Private columnvet_addr2b As Global.System.Data.DataColumn
        
        Private columnvet_email As Global.System.Data.DataColumn
        
        Private columnvet_website As Global.System.Data.DataColumn
        
        Public Event dtRepVetsRowChanging As dtRepVetsRowChangeEventHandler
        
        Public Event dtRepVetsRowChanged As dtRepVetsRowChangeEventHandler
        
        Public Event dtRepVetsRowDeleting As dtRepVetsRowChangeEventHandler
        
        Public Event dtRepVetsRowDeleted As dtRepVetsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnvet_no = New Global.System.Data.DataColumn("vet_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_no)
            Me.columnvet_practice_name = New Global.System.Data.DataColumn("vet_practice_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_practice_name)
            Me.columnvet_addr1 = New Global.System.Data.DataColumn("vet_addr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_addr1)
            Me.columnvet_addr2 = New Global.System.Data.DataColumn("vet_addr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_addr2)
            Me.columnvet_addr3 = New Global.System.Data.DataColumn("vet_addr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_addr3)
            Me.columnvet_postcode = New Global.System.Data.DataColumn("vet_postcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_postcode)
            Me.columnvet_telno_1 = New Global.System.Data.DataColumn("vet_telno_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_telno_1)
            Me.columnvet_telno_2 = New Global.System.Data.DataColumn("vet_telno_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_telno_2)
            Me.columnvet_faxno = New Global.System.Data.DataColumn("vet_faxno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_faxno)
            Me.columnvet_notes = New Global.System.Data.DataColumn("vet_notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_notes)
            Me.columnvet_addr2a = New Global.System.Data.DataColumn("vet_addr2a", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_addr2a)
            Me.columnvet_addr2b = New Global.System.Data.DataColumn("vet_addr2b", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_addr2b)
            Me.columnvet_email = New Global.System.Data.DataColumn("vet_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_email)
            Me.columnvet_website = New Global.System.Data.DataColumn("vet_website", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_website)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnvet_no}, true))
            Me.columnvet_no.AutoIncrement = true
            Me.columnvet_no.AutoIncrementSeed = -1
            Me.columnvet_no.AutoIncrementStep = -1
            Me.columnvet_no.AllowDBNull = false
            Me.columnvet_no.Unique = true
            Me.columnvet_practice_name.MaxLength = 50
            Me.columnvet_addr1.MaxLength = 50
            Me.columnvet_addr2.MaxLength = 50
            Me.columnvet_addr3.MaxLength = 50
            Me.columnvet_postcode.MaxLength = 15
            Me.columnvet_telno_1.MaxLength = 20
            Me.columnvet_telno_2.MaxLength = 20
            Me.columnvet_faxno.MaxLength = 20
            Me.columnvet_notes.MaxLength = 536870910
            Me.columnvet_addr2a.MaxLength = 50
            Me.columnvet_addr2b.MaxLength = 50
            Me.columnvet_email.MaxLength = 50
            Me.columnvet_website.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtRepVetsRow() As dtRepVetsRow
            Return CType(Me.NewRow,dtRepVetsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtRepVetsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtRepVetsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtRepVetsRowChangedEvent) Is Nothing) Then
                RaiseEvent dtRepVetsRowChanged(Me, New dtRepVetsRowChangeEvent(CType(e.Row,dtRepVetsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtRepVetsRowChangingEvent) Is Nothing) Then
                RaiseEvent dtRepVetsRowChanging(Me, New dtRepVetsRowChangeEvent(CType(e.Row,dtRepVetsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtRepVetsRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtRepVetsRowDeleted(Me, New dtRepVetsRowChangeEvent(CType(e.Row,dtRepVetsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtRepVetsRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtRepVetsRowDeleting(Me, New dtRepVetsRowChangeEvent(CType(e.Row,dtRepVetsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtRepVetsRow(ByVal row As dtRepVetsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As pa_vs2008DS = New pa_vs2008DS()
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
            attribute2.FixedValue = "dtRepVetsDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class dtRepStatementDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columns_type As Global.System.Data.DataColumn
        
        Private columns_date As Global.System.Data.DataColumn
        
        Private columns_desc As Global.System.Data.DataColumn
        
        Private columnbk_inv_no As Global.System.Data.DataColumn
        
        Private columnbk_status As Global.System.Data.DataColumn
        
        Private columnpay_ref As Global.System.Data.DataColumn
        
        Private columnpay_type As Global.System.Data.DataColumn
        
        Private columns_amount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtRepStatement"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property s_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property s_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property s_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_inv_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_inv_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pay_refColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpay_ref
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pay_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpay_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property s_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtRepStatementRow
            Get
                Return CType(Me.Rows(index),dtRepStatementRow)
            End Get
        End Property
        
        Public Event dtRepStatementRowChanging As dtRepStatementRowChangeEventHandler
        
        Public Event dtRepStatementRowChanged As dtRepStatementRowChangeEventHandler
        
        Public Event dtRepStatementRowDeleting As dtRepStatementRowChangeEventHandler
        
        Public Event dtRepStatementRowDeleted As dtRepStatementRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtRepStatementRow(ByVal row As dtRepStatementRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtRepStatementRow(ByVal s_type As String, ByVal s_date As Date, ByVal s_desc As String, ByVal bk_inv_no As String, ByVal bk_status As String, ByVal pay_ref As String, ByVal pay_type As String, ByVal s_amount As Decimal) As dtRepStatementRow
            Dim dtRepStatementRow As dtRepStatementRow = CType(Me.NewRow,dtRepStatementRow)
            Dim columnValuesArray() As Object = New Object() {s_type, s_date, s_desc, bk_inv_no, bk_status, pay_ref, pay_type, s_amount}
            dtRepStatementRow.ItemArray = columnValuesArray
            Me.Rows.Add(dtRepStatementRow)
            Return dtRepStatementRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtRepStatementDataTable = CType(MyBase.Clone,dtRepStatementDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtRepStatementDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columns_type = MyBase.Columns("s_type")
            Me.columns_date = MyBase.Columns("s_date")
            Me.columns_desc = MyBase.Columns("s_desc")
            Me.columnbk_inv_no = MyBase.Columns("bk_inv_no")
            Me.columnbk_status = MyBase.Columns("bk_status")
            Me.columnpay_ref = MyBase.Columns("pay_ref")
            Me.columnpay_type = MyBase.Columns("pay_type")
            Me.columns_amount = MyBase.Columns("s_amount")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columns_type = New Global.System.Data.DataColumn("s_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_type)
            Me.columns_date = New Global.System.Data.DataColumn("s_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_date)
            Me.columns_desc = New Global.System.Data.DataColumn("s_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_desc)
            Me.columnbk_inv_no = New Global.System.Data.DataColumn("bk_inv_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_inv_no)
            Me.columnbk_status = New Global.System.Data.DataColumn("bk_status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_status)
            Me.columnpay_ref = New Global.System.Data.DataColumn("pay_ref", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpay_ref)
            Me.columnpay_type = New Global.System.Data.DataColumn("pay_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpay_type)
            Me.columns_amount = New Global.System.Data.DataColumn("s_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_amount)
            Me.columns_type.MaxLength = 255
            Me.columns_desc.MaxLength = 255
            Me.columnbk_inv_no.MaxLength = 255
            Me.columnbk_status.MaxLength = 255
            Me.columnpay_ref.MaxLength = 255
            Me.columnpay_type.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtRepStatementRow() As dtRepStatementRow
            Return CType(Me.NewRow,dtRepStatementRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtRepStatementRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtRepStatementRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtRepStatementRowChangedEvent) Is Nothing) Then
                RaiseEvent dtRepStatementRowChanged(Me, New dtRepStatementRowChangeEvent(CType(e.Row,dtRepStatementRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtRepStatementRowChangingEvent) Is Nothing) Then
                RaiseEvent dtRepStatementRowChanging(Me, New dtRepStatementRowChangeEvent(CType(e.Row,dtRepStatementRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtRepStatementRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtRepStatementRowDeleted(Me, New dtRepStatementRowChangeEvent(CType(e.Row,dtRepStatementRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtRepStatementRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtRepStatementRowDeleting(Me, New dtRepStatementRowChangeEvent(CType(e.Row,dtRepStatementRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtRepStatementRow(ByVal row As dtRepStatementRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As pa_vs2008DS = New pa_vs2008DS()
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
            attribute2.FixedValue = "dtRepStatementDataTable"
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
    
End Class
End Namespace
