Option Strict Off
Option Explicit On

Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepCheckInBoardingDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As pa_vs2008DS = New pa_vs2008DS
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "dtRepCheckInBoardingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Class dtRepAddressBookDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnabk_no As Global.System.Data.DataColumn
        
        Private columnabk_company_name As Global.System.Data.DataColumn
        
        Private columnabk_surname As Global.System.Data.DataColumn
        
        Private columnabk_forename As Global.System.Data.DataColumn
        
        Private columnabk_addr1 As Global.System.Data.DataColumn
        
        Private columnabk_addr2 As Global.System.Data.DataColumn
        
        Private columnabk_addr3 As Global.System.Data.DataColumn
        
        Private columnabk_postcode As Global.System.Data.DataColumn
        
        Private columnabk_telno_1 As Global.System.Data.DataColumn
        
        Private columnabk_telno_2 As Global.System.Data.DataColumn
        
        Private columnabk_telno_mobile As Global.System.Data.DataColumn
        
        Private columnabk_fax_no As Global.System.Data.DataColumn
        
        Private columnabk_email As Global.System.Data.DataColumn
        
        Private columnabk_category As Global.System.Data.DataColumn
        
        Private columnabk_notes As Global.System.Data.DataColumn
        
        Private columnabk_addr2a As Global.System.Data.DataColumn
        
        Private columnabk_addr2b As Global.System.Data.DataColumn
        
        Private columnabk_title As Global.System.Data.DataColumn
        
        Private columnabk_website As Global.System.Data.DataColumn
        
        Private columnabk_name As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtRepAddressBook"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(table As Global.System.Data.DataTable)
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
        Protected Sub New(info As Global.System.Runtime.Serialization.SerializationInfo, context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property abk_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabk_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property abk_company_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabk_company_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property abk_surnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabk_surname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property abk_forenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabk_forename
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property abk_addr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnabk_addr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property abk_addr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnabk_addr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property abk_addr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnabk_addr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property abk_postcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabk_postcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property abk_telno_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnabk_telno_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property abk_telno_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnabk_telno_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property abk_telno_mobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabk_telno_mobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property abk_fax_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabk_fax_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property abk_emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabk_email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property abk_categoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabk_category
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property abk_notesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabk_notes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property abk_addr2aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabk_addr2a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property abk_addr2bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabk_addr2b
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property abk_titleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabk_title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property abk_websiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabk_website
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property abk_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabk_name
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
        Public Default ReadOnly Property Item(index As Integer) As dtRepAddressBookRow
            Get
                Return CType(Me.Rows(index),dtRepAddressBookRow)
            End Get
        End Property
        
        Public Event dtRepAddressBookRowChanging As dtRepAddressBookRowChangeEventHandler
        
        Public Event dtRepAddressBookRowChanged As dtRepAddressBookRowChangeEventHandler
        
        Public Event dtRepAddressBookRowDeleting As dtRepAddressBookRowChangeEventHandler
        
        Public Event dtRepAddressBookRowDeleted As dtRepAddressBookRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtRepAddressBookRow(row As dtRepAddressBookRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtRepAddressBookRow(abk_company_name As String, abk_surname As String, abk_forename As String, abk_addr1 As String, abk_addr2 As String, abk_addr3 As String, abk_postcode As String, abk_telno_1 As String, abk_telno_2 As String, abk_telno_mobile As String, abk_fax_no As String, abk_email As String, abk_category As String, abk_notes As String, abk_addr2a As String, abk_addr2b As String, abk_title As String, abk_website As String, abk_name As String) As dtRepAddressBookRow
            Dim rowdtRepAddressBookRow As dtRepAddressBookRow = CType(Me.NewRow,dtRepAddressBookRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, abk_company_name, abk_surname, abk_forename, abk_addr1, abk_addr2, abk_addr3, abk_postcode, abk_telno_1, abk_telno_2, abk_telno_mobile, abk_fax_no, abk_email, abk_category, abk_notes, abk_addr2a, abk_addr2b, abk_title, abk_website, abk_name}
            rowdtRepAddressBookRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtRepAddressBookRow)
            Return rowdtRepAddressBookRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByabk_no(abk_no As Integer) As dtRepAddressBookRow
            Return CType(Me.Rows.Find(New Object() {abk_no}),dtRepAddressBookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtRepAddressBookDataTable = CType(MyBase.Clone,dtRepAddressBookDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtRepAddressBookDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnabk_no = MyBase.Columns("abk_no")
            Me.columnabk_company_name = MyBase.Columns("abk_company_name")
            Me.columnabk_surname = MyBase.Columns("abk_surname")
            Me.columnabk_forename = MyBase.Columns("abk_forename")
            Me.columnabk_addr1 = MyBase.Columns("abk_addr1")
            Me.columnabk_addr2 = MyBase.Columns("abk_addr2")
            Me.columnabk_addr3 = MyBase.Columns("abk_addr3")
            Me.columnabk_postcode = MyBase.Columns("abk_postcode")
            Me.columnabk_telno_1 = MyBase.Columns("abk_telno_1")
            Me.columnabk_telno_2 = MyBase.Columns("abk_telno_2")
            Me.columnabk_telno_mobile = MyBase.Columns("abk_telno_mobile")
            Me.columnabk_fax_no = MyBase.Columns("abk_fax_no")
            Me.columnabk_email = MyBase.Columns("abk_email")
            Me.columnabk_category = MyBase.Columns("abk_category")
            Me.columnabk_notes = MyBase.Columns("abk_notes")
            Me.columnabk_addr2a = MyBase.Columns("abk_addr2a")
            Me.columnabk_addr2b = MyBase.Columns("abk_addr2b")
            Me.columnabk_title = MyBase.Columns("abk_title")
            Me.columnabk_website = MyBase.Columns("abk_website")
            Me.columnabk_name = MyBase.Columns("abk_name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnabk_no = New Global.System.Data.DataColumn("abk_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabk_no)
            Me.columnabk_company_name = New Global.System.Data.DataColumn("abk_company_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabk_company_name)
            Me.columnabk_surname = New Global.System.Data.DataColumn("abk_surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabk_surname)
            Me.columnabk_forename = New Global.System.Data.DataColumn("abk_forename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabk_forename)
            Me.columnabk_addr1 = New Global.System.Data.DataColumn("abk_addr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabk_addr1)
            Me.columnabk_addr2 = New Global.System.Data.DataColumn("abk_addr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabk_addr2)
            Me.columnabk_addr3 = New Global.System.Data.DataColumn("abk_addr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabk_addr3)
            Me.columnabk_postcode = New Global.System.Data.DataColumn("abk_postcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabk_postcode)
            Me.columnabk_telno_1 = New Global.System.Data.DataColumn("abk_telno_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabk_telno_1)
            Me.columnabk_telno_2 = New Global.System.Data.DataColumn("abk_telno_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabk_telno_2)
            Me.columnabk_telno_mobile = New Global.System.Data.DataColumn("abk_telno_mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabk_telno_mobile)
            Me.columnabk_fax_no = New Global.System.Data.DataColumn("abk_fax_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabk_fax_no)
            Me.columnabk_email = New Global.System.Data.DataColumn("abk_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabk_email)
            Me.columnabk_category = New Global.System.Data.DataColumn("abk_category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabk_category)
            Me.columnabk_notes = New Global.System.Data.DataColumn("abk_notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabk_notes)
            Me.columnabk_addr2a = New Global.System.Data.DataColumn("abk_addr2a", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabk_addr2a)
            Me.columnabk_addr2b = New Global.System.Data.DataColumn("abk_addr2b", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabk_addr2b)
            Me.columnabk_title = New Global.System.Data.DataColumn("abk_title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabk_title)
            Me.columnabk_website = New Global.System.Data.DataColumn("abk_website", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabk_website)
            Me.columnabk_name = New Global.System.Data.DataColumn("abk_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabk_name)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnabk_no}, true))
            Me.columnabk_no.AutoIncrement = true
            Me.columnabk_no.AutoIncrementSeed = -1
            Me.columnabk_no.AutoIncrementStep = -1
            Me.columnabk_no.AllowDBNull = false
            Me.columnabk_no.Unique = true
            Me.columnabk_company_name.MaxLength = 50
            Me.columnabk_surname.MaxLength = 30
            Me.columnabk_forename.MaxLength = 30
            Me.columnabk_addr1.MaxLength = 50
            Me.columnabk_addr2.MaxLength = 50
            Me.columnabk_addr3.MaxLength = 50
            Me.columnabk_postcode.MaxLength = 15
            Me.columnabk_telno_1.MaxLength = 20
            Me.columnabk_telno_2.MaxLength = 20
            Me.columnabk_telno_mobile.MaxLength = 20
            Me.columnabk_fax_no.MaxLength = 20
            Me.columnabk_email.MaxLength = 50
            Me.columnabk_category.MaxLength = 15
            Me.columnabk_notes.MaxLength = 536870910
            Me.columnabk_addr2a.MaxLength = 50
            Me.columnabk_addr2b.MaxLength = 50
            Me.columnabk_title.MaxLength = 10
            Me.columnabk_website.MaxLength = 50
            Me.columnabk_name.ReadOnly = true
            Me.columnabk_name.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtRepAddressBookRow() As dtRepAddressBookRow
            Return CType(Me.NewRow,dtRepAddressBookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtRepAddressBookRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtRepAddressBookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtRepAddressBookRowChangedEvent) Is Nothing) Then
                RaiseEvent dtRepAddressBookRowChanged(Me, New dtRepAddressBookRowChangeEvent(CType(e.Row,dtRepAddressBookRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtRepAddressBookRowChangingEvent) Is Nothing) Then
                RaiseEvent dtRepAddressBookRowChanging(Me, New dtRepAddressBookRowChangeEvent(CType(e.Row,dtRepAddressBookRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtRepAddressBookRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtRepAddressBookRowDeleted(Me, New dtRepAddressBookRowChangeEvent(CType(e.Row,dtRepAddressBookRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtRepAddressBookRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtRepAddressBookRowDeleting(Me, New dtRepAddressBookRowChangeEvent(CType(e.Row,dtRepAddressBookRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtRepAddressBookRow(row As dtRepAddressBookRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As pa_vs2008DS = New pa_vs2008DS
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "dtRepAddressBookDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class dtRepBookingsInvalidDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncust_no As Global.System.Data.DataColumn
        
        Private columncust_surname As Global.System.Data.DataColumn
        
        Private columnbk_no As Global.System.Data.DataColumn
        
        Private columnbk_status As Global.System.Data.DataColumn
        
        Private columnbk_start_date As Global.System.Data.DataColumn
        
        Private columnbk_end_date As Global.System.Data.DataColumn
        
        Private columnbk_gross_amt As Global.System.Data.DataColumn
        
        Public Event dtRepBookingsInvalidRowChanging As dtRepBookingsInvalidRowChangeEventHandler
        
        Public Event dtRepBookingsInvalidRowChanged As dtRepBookingsInvalidRowChangeEventHandler
        
        Public Event dtRepBookingsInvalidRowDeleting As dtRepBookingsInvalidRowChangeEventHandler
        
        Public Event dtRepBookingsInvalidRowDeleted As dtRepBookingsInvalidRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
