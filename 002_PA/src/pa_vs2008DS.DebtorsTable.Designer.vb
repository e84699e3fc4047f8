Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepClubsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property pet_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_surnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_surname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_contactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_contact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property club_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclub_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property club_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclub_name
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtRepClubsRow
            Get
                Return CType(Me.Rows(index),dtRepClubsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtRepClubsRow(ByVal row As dtRepClubsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtRepClubsRow(ByVal pet_name As String, ByVal cust_surname As String, ByVal cust_contact As String, ByVal club_name As String) As dtRepClubsRow
            Dim rowdtRepClubsRow As dtRepClubsRow = CType(Me.NewRow,dtRepClubsRow)
            Dim columnValuesArray() As Object = New Object() {pet_name, cust_surname, cust_contact, Nothing, club_name}
            rowdtRepClubsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtRepClubsRow)
            Return rowdtRepClubsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtRepClubsDataTable = CType(MyBase.Clone,dtRepClubsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtRepClubsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnpet_name = MyBase.Columns("pet_name")
            Me.columncust_surname = MyBase.Columns("cust_surname")
            Me.columncust_contact = MyBase.Columns("cust_contact")
            Me.columnclub_no = MyBase.Columns("club_no")
            Me.columnclub_name = MyBase.Columns("club_name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnpet_name = New Global.System.Data.DataColumn("pet_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_name)
            Me.columncust_surname = New Global.System.Data.DataColumn("cust_surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_surname)
            Me.columncust_contact = New Global.System.Data.DataColumn("cust_contact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_contact)
            Me.columnclub_no = New Global.System.Data.DataColumn("club_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclub_no)
            Me.columnclub_name = New Global.System.Data.DataColumn("club_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclub_name)
            Me.columnpet_name.MaxLength = 20
            Me.columncust_surname.MaxLength = 30
            Me.columncust_contact.MaxLength = 20
            Me.columnclub_no.AutoIncrement = true
            Me.columnclub_no.AutoIncrementSeed = -1
            Me.columnclub_no.AutoIncrementStep = -1
            Me.columnclub_name.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtRepClubsRow() As dtRepClubsRow
            Return CType(Me.NewRow,dtRepClubsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtRepClubsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtRepClubsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtRepClubsRowChangedEvent) Is Nothing) Then
                RaiseEvent dtRepClubsRowChanged(Me, New dtRepClubsRowChangeEvent(CType(e.Row,dtRepClubsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtRepClubsRowChangingEvent) Is Nothing) Then
                RaiseEvent dtRepClubsRowChanging(Me, New dtRepClubsRowChangeEvent(CType(e.Row,dtRepClubsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtRepClubsRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtRepClubsRowDeleted(Me, New dtRepClubsRowChangeEvent(CType(e.Row,dtRepClubsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtRepClubsRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtRepClubsRowDeleting(Me, New dtRepClubsRowChangeEvent(CType(e.Row,dtRepClubsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtRepClubsRow(ByVal row As dtRepClubsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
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
            attribute2.FixedValue = "dtRepClubsDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtRepDebtorsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnbk_no As Global.System.Data.DataColumn
        
        Private columncust_surname As Global.System.Data.DataColumn
        
        Private columncust_title As Global.System.Data.DataColumn
        
        Private columncust_forename As Global.System.Data.DataColumn
        
        Private columnbk_paid_amt As Global.System.Data.DataColumn
        
        Private columnbk_amt_outstanding As Global.System.Data.DataColumn
        
        Private columnbk_inv_date As Global.System.Data.DataColumn
        
        Private columnbk_status As Global.System.Data.DataColumn
        
        Private columncust_addr1 As Global.System.Data.DataColumn
        
        Private columncust_addr2 As Global.System.Data.DataColumn
        
        Private columncust_addr2a As Global.System.Data.DataColumn
        
        Private columncust_addr2b As Global.System.Data.DataColumn
        
        Private columncust_addr3 As Global.System.Data.DataColumn
        
        Private columncust_postcode As Global.System.Data.DataColumn
        
        Private columncust_telno_home As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtRepDebtors"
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
        Public ReadOnly Property bk_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_surnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_surname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_titleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_forenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_forename
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_paid_amtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_paid_amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_amt_outstandingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_amt_outstanding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_inv_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_inv_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_addr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_addr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_addr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_addr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_addr2aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_addr2a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_addr2bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_addr2b
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_addr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_addr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_postcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_postcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_telno_homeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_telno_home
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtRepDebtorsRow
            Get
                Return CType(Me.Rows(index),dtRepDebtorsRow)
            End Get
        End Property
        
        Public Event dtRepDebtorsRowChanging As dtRepDebtorsRowChangeEventHandler
        
        Public Event dtRepDebtorsRowChanged As dtRepDebtorsRowChangeEventHandler
        
        Public Event dtRepDebtorsRowDeleting As dtRepDebtorsRowChangeEventHandler
        
        Public Event dtRepDebtorsRowDeleted As dtRepDebtorsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtRepDebtorsRow(ByVal row As dtRepDebtorsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtRepDebtorsRow( _
                    ByVal cust_surname As String,  _
                    ByVal cust_title As String,  _
                    ByVal cust_forename As String,  _
                    ByVal bk_paid_amt As Decimal,  _
                    ByVal bk_amt_outstanding As Decimal,  _
                    ByVal bk_inv_date As Date,  _
                    ByVal bk_status As String,  _
                    ByVal cust_addr1 As String,  _
                    ByVal cust_addr2 As String,  _
                    ByVal cust_addr2a As String,  _
                    ByVal cust_addr2b As String,  _
                    ByVal cust_addr3 As String,  _
                    ByVal cust_postcode As String,  _
                    ByVal cust_telno_home As String) As dtRepDebtorsRow
            Dim rowdtRepDebtorsRow As dtRepDebtorsRow = CType(Me.NewRow,dtRepDebtorsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, cust_surname, cust_title, cust_forename, bk_paid_amt, bk_amt_outstanding, bk_inv_date, bk_status, cust_addr1, cust_addr2, cust_addr2a, cust_addr2b, cust_addr3, cust_postcode, cust_telno_home}
            rowdtRepDebtorsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtRepDebtorsRow)
            Return rowdtRepDebtorsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtRepDebtorsDataTable = CType(MyBase.Clone,dtRepDebtorsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtRepDebtorsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnbk_no = MyBase.Columns("bk_no")
            Me.columncust_surname = MyBase.Columns("cust_surname")
            Me.columncust_title = MyBase.Columns("cust_title")
            Me.columncust_forename = MyBase.Columns("cust_forename")
            Me.columnbk_paid_amt = MyBase.Columns("bk_paid_amt")
            Me.columnbk_amt_outstanding = MyBase.Columns("bk_amt_outstanding")
            Me.columnbk_inv_date = MyBase.Columns("bk_inv_date")
            Me.columnbk_status = MyBase.Columns("bk_status")
            Me.columncust_addr1 = MyBase.Columns("cust_addr1")
            Me.columncust_addr2 = MyBase.Columns("cust_addr2")
            Me.columncust_addr2a = MyBase.Columns("cust_addr2a")
            Me.columncust_addr2b = MyBase.Columns("cust_addr2b")
            Me.columncust_addr3 = MyBase.Columns("cust_addr3")
            Me.columncust_postcode = MyBase.Columns("cust_postcode")
            Me.columncust_telno_home = MyBase.Columns("cust_telno_home")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnbk_no = New Global.System.Data.DataColumn("bk_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_no)
            Me.columncust_surname = New Global.System.Data.DataColumn("cust_surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_surname)
            Me.columncust_title = New Global.System.Data.DataColumn("cust_title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_title)
            Me.columncust_forename = New Global.System.Data.DataColumn("cust_forename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_forename)
            Me.columnbk_paid_amt = New Global.System.Data.DataColumn("bk_paid_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_paid_amt)
            Me.columnbk_amt_outstanding = New Global.System.Data.DataColumn("bk_amt_outstanding", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_amt_outstanding)
            Me.columnbk_inv_date = New Global.System.Data.DataColumn("bk_inv_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_inv_date)
            Me.columnbk_status = New Global.System.Data.DataColumn("bk_status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_status)
            Me.columncust_addr1 = New Global.System.Data.DataColumn("cust_addr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_addr1)
            Me.columncust_addr2 = New Global.System.Data.DataColumn("cust_addr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_addr2)
            Me.columncust_addr2a = New Global.System.Data.DataColumn("cust_addr2a", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_addr2a)
            Me.columncust_addr2b = New Global.System.Data.DataColumn("cust_addr2b", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_addr2b)
            Me.columncust_addr3 = New Global.System.Data.DataColumn("cust_addr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_addr3)
            Me.columncust_postcode = New Global.System.Data.DataColumn("cust_postcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_postcode)
            Me.columncust_telno_home = New Global.System.Data.DataColumn("cust_telno_home", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_telno_home)
            Me.columnbk_no.AutoIncrement = true
            Me.columnbk_no.AutoIncrementSeed = -1
            Me.columnbk_no.AutoIncrementStep = -1
            Me.columncust_surname.MaxLength = 30
            Me.columncust_title.MaxLength = 10
            Me.columncust_forename.MaxLength = 30
            Me.columnbk_status.MaxLength = 1
            Me.columncust_addr1.MaxLength = 50
            Me.columncust_addr2.MaxLength = 50
            Me.columncust_addr2a.MaxLength = 50
            Me.columncust_addr2b.MaxLength = 50
            Me.columncust_addr3.MaxLength = 50
            Me.columncust_postcode.MaxLength = 15
            Me.columncust_telno_home.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtRepDebtorsRow() As dtRepDebtorsRow
            Return CType(Me.NewRow,dtRepDebtorsRow)
        End Function
        
    End Class
    
End Class
End Namespace
