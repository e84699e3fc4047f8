Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepCheckOutBoardingDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncust_surname = New Global.System.Data.DataColumn("cust_surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_surname)
            Me.columnpet_name = New Global.System.Data.DataColumn("pet_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_name)
            Me.columnspec_desc = New Global.System.Data.DataColumn("spec_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspec_desc)
            Me.columnbi_est_checkin_time = New Global.System.Data.DataColumn("bi_est_checkin_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_est_checkin_time)
            Me.columnrun_code = New Global.System.Data.DataColumn("run_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrun_code)
            Me.columnbi_checkin_time = New Global.System.Data.DataColumn("bi_checkin_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_checkin_time)
            Me.columnbi_checkout_date = New Global.System.Data.DataColumn("bi_checkout_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_checkout_date)
            Me.columnbk_no = New Global.System.Data.DataColumn("bk_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_no)
            Me.columnbk_gross_amt = New Global.System.Data.DataColumn("bk_gross_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_gross_amt)
            Me.columnbk_amt_outstanding = New Global.System.Data.DataColumn("bk_amt_outstanding", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_amt_outstanding)
            Me.columnbk_status = New Global.System.Data.DataColumn("bk_status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_status)
            Me.columncust_name = New Global.System.Data.DataColumn("cust_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_name)
            Me.columnro_date = New Global.System.Data.DataColumn("ro_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro_date)
            Me.columnbi_checkin_date = New Global.System.Data.DataColumn("bi_checkin_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_checkin_date)
            Me.columnbi_est_checkout_time = New Global.System.Data.DataColumn("bi_est_checkout_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_est_checkout_time)
            Me.columnpet_warning = New Global.System.Data.DataColumn("pet_warning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_warning)
            Me.columnpet_inventory = New Global.System.Data.DataColumn("pet_inventory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_inventory)
            Me.columnrun_no = New Global.System.Data.DataColumn("run_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrun_no)
            Me.columnrun_max_no = New Global.System.Data.DataColumn("run_max_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrun_max_no)
            Me.columnrun_spec_no = New Global.System.Data.DataColumn("run_spec_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrun_spec_no)
            Me.columnrun_rs_no = New Global.System.Data.DataColumn("run_rs_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrun_rs_no)
            Me.columnrun_rt_no = New Global.System.Data.DataColumn("run_rt_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrun_rt_no)
            Me.columnro_run_no = New Global.System.Data.DataColumn("ro_run_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro_run_no)
            Me.columnro_pet_no = New Global.System.Data.DataColumn("ro_pet_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro_pet_no)
            Me.columnro_bk_no = New Global.System.Data.DataColumn("ro_bk_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro_bk_no)
            Me.columnro_isolated = New Global.System.Data.DataColumn("ro_isolated", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro_isolated)
            Me.columnpet_no = New Global.System.Data.DataColumn("pet_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_no)
            Me.columnro_ignore = New Global.System.Data.DataColumn("ro_ignore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro_ignore)
            Me.columnbreed_desc = New Global.System.Data.DataColumn("breed_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbreed_desc)
            Me.columncust_surname.MaxLength = 30
            Me.columnpet_name.MaxLength = 20
            Me.columnspec_desc.ReadOnly = true
            Me.columnspec_desc.MaxLength = 255
            Me.columnbi_est_checkin_time.MaxLength = 10
            Me.columnrun_code.MaxLength = 10
            Me.columnbi_checkin_time.MaxLength = 10
            Me.columnbk_no.AutoIncrement = true
            Me.columnbk_no.AutoIncrementSeed = -1
            Me.columnbk_no.AutoIncrementStep = -1
            Me.columnbk_status.MaxLength = 1
            Me.columncust_name.ReadOnly = true
            Me.columncust_name.MaxLength = 255
            Me.columnbi_est_checkout_time.MaxLength = 10
            Me.columnpet_warning.MaxLength = 50
            Me.columnpet_inventory.MaxLength = 50
            Me.columnrun_no.AutoIncrement = true
            Me.columnrun_no.AutoIncrementSeed = -1
            Me.columnrun_no.AutoIncrementStep = -1
            Me.columnro_isolated.MaxLength = 1
            Me.columnpet_no.AutoIncrement = true
            Me.columnpet_no.AutoIncrementSeed = -1
            Me.columnpet_no.AutoIncrementStep = -1
            Me.columnro_ignore.MaxLength = 1
            Me.columnbreed_desc.MaxLength = 35
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtRepCheckOutBoardingRow() As dtRepCheckOutBoardingRow
            Return CType(Me.NewRow,dtRepCheckOutBoardingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtRepCheckOutBoardingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtRepCheckOutBoardingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtRepCheckOutBoardingRowChanged(Me, New dtRepCheckOutBoardingRowChangeEvent(CType(e.Row,dtRepCheckOutBoardingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtRepCheckOutBoardingRowChanging(Me, New dtRepCheckOutBoardingRowChangeEvent(CType(e.Row,dtRepCheckOutBoardingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtRepCheckOutBoardingRowDeleted(Me, New dtRepCheckOutBoardingRowChangeEvent(CType(e.Row,dtRepCheckOutBoardingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtRepCheckOutBoardingRowDeleting(Me, New dtRepCheckOutBoardingRowChangeEvent(CType(e.Row,dtRepCheckOutBoardingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtRepCheckOutBoardingRow(ByVal row As dtRepCheckOutBoardingRow)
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
            attribute2.FixedValue = "dtRepCheckOutBoardingDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtRepContractDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnbk_no As Global.System.Data.DataColumn
        
        Private columnbk_gross_amt As Global.System.Data.DataColumn
        
        Private columnbk_paid_amt As Global.System.Data.DataColumn
        
        Private columnbk_amt_outstanding As Global.System.Data.DataColumn
        
        Private columncust_name As Global.System.Data.DataColumn
        
        Private columncust_surname As Global.System.Data.DataColumn
        
        Private columnpet_name As Global.System.Data.DataColumn
        
        Private columnspec_desc As Global.System.Data.DataColumn
        
        Private columnbreed_colour As Global.System.Data.DataColumn
        
        Private columnbi_checkin_date As Global.System.Data.DataColumn
        
        Private columnbi_checkout_date As Global.System.Data.DataColumn
        
        Private columnaddress As Global.System.Data.DataColumn
        
        Private columnbk_start_date As Global.System.Data.DataColumn
        
        Private columnbk_end_date As Global.System.Data.DataColumn
        
        Private columncust_addr1 As Global.System.Data.DataColumn
        
        Private columncust_addr2 As Global.System.Data.DataColumn
        
        Private columncust_addr2a As Global.System.Data.DataColumn
        
        Private columncust_addr2b As Global.System.Data.DataColumn
        
        Private columncust_addr3 As Global.System.Data.DataColumn
        
        Private columncust_postcode As Global.System.Data.DataColumn
        
        Private columnbi_bk_no As Global.System.Data.DataColumn
        
        Private columnbi_pet_no As Global.System.Data.DataColumn
        
        Private columnpickup As Global.System.Data.DataColumn
        
        Private columndropoff As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtRepContract"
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
        Public ReadOnly Property bk_gross_amtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_gross_amt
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
        Public ReadOnly Property cust_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_surnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_surname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property spec_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnspec_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property breed_colourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbreed_colour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_checkin_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_checkin_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_checkout_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_checkout_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_start_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_start_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_end_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_end_date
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
        Public ReadOnly Property bi_bk_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_bk_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_pet_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_pet_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pickupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpickup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dropoffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndropoff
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtRepContractRow
            Get
                Return CType(Me.Rows(index),dtRepContractRow)
            End Get
        End Property
        
        Public Event dtRepContractRowChanging As dtRepContractRowChangeEventHandler
        
        Public Event dtRepContractRowChanged As dtRepContractRowChangeEventHandler
        
        Public Event dtRepContractRowDeleting As dtRepContractRowChangeEventHandler
        
        Public Event dtRepContractRowDeleted As dtRepContractRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtRepContractRow(ByVal row As dtRepContractRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtRepContractRow( _
                    ByVal bk_gross_amt As Decimal,  _
                    ByVal bk_paid_amt As Decimal,  _
                    ByVal bk_amt_outstanding As Decimal,  _
                    ByVal cust_name As String,  _
                    ByVal cust_surname As String,  _
                    ByVal pet_name As String,  _
                    ByVal spec_desc As String,  _
                    ByVal breed_colour As String,  _
                    ByVal bi_checkin_date As Date,  _
                    ByVal bi_checkout_date As Date,  _
                    ByVal address As String,  _
                    ByVal bk_start_date As Date,  _
                    ByVal bk_end_date As Date,  _
                    ByVal cust_addr1 As String,  _
                    ByVal cust_addr2 As String,  _
                    ByVal cust_addr2a As String,  _
                    ByVal cust_addr2b As String,  _
                    ByVal cust_addr3 As String,  _
                    ByVal cust_postcode As String,  _
                    ByVal bi_bk_no As Integer,  _
                    ByVal bi_pet_no As Integer,  _
                    ByVal pickup As String,  _
                    ByVal dropoff As String) As dtRepContractRow
            Dim rowdtRepContractRow As dtRepContractRow = CType(Me.NewRow,dtRepContractRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, bk_gross_amt, bk_paid_amt, bk_amt_outstanding, cust_name, cust_surname, pet_name, spec_desc, breed_colour, bi_checkin_date, bi_checkout_date, address, bk_start_date, bk_end_date, cust_addr1, cust_addr2, cust_addr2a, cust_addr2b, cust_addr3, cust_postcode, bi_bk_no, bi_pet_no, pickup, dropoff}
            rowdtRepContractRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtRepContractRow)
            Return rowdtRepContractRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtRepContractDataTable = CType(MyBase.Clone,dtRepContractDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtRepContractDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnbk_no = MyBase.Columns("bk_no")
            Me.columnbk_gross_amt = MyBase.Columns("bk_gross_amt")
            Me.columnbk_paid_amt = MyBase.Columns("bk_paid_amt")
            Me.columnbk_amt_outstanding = MyBase.Columns("bk_amt_outstanding")
            Me.columncust_name = MyBase.Columns("cust_name")
            Me.columncust_surname = MyBase.Columns("cust_surname")
            Me.columnpet_name = MyBase.Columns("pet_name")
            Me.columnspec_desc = MyBase.Columns("spec_desc")
            Me.columnbreed_colour = MyBase.Columns("breed_colour")
            Me.columnbi_checkin_date = MyBase.Columns("bi_checkin_date")
            Me.columnbi_checkout_date = MyBase.Columns("bi_checkout_date")
            Me.columnaddress = MyBase.Columns("address")
            Me.columnbk_start_date = MyBase.Columns("bk_start_date")
            Me.columnbk_end_date = MyBase.Columns("bk_end_date")
            Me.columncust_addr1 = MyBase.Columns("cust_addr1")
            Me.columncust_addr2 = MyBase.Columns("cust_addr2")
            Me.columncust_addr2a = MyBase.Columns("cust_addr2a")
            Me.columncust_addr2b = MyBase.Columns("cust_addr2b")
            Me.columncust_addr3 = MyBase.Columns("cust_addr3")
            Me.columncust_postcode = MyBase.Columns("cust_postcode")
            Me.columnbi_bk_no = MyBase.Columns("bi_bk_no")
            Me.columnbi_pet_no = MyBase.Columns("bi_pet_no")
            Me.columnpickup = MyBase.Columns("pickup")
            Me.columndropoff = MyBase.Columns("dropoff")
        End Sub
        
    End Class
    
End Class
End Namespace
