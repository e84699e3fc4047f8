Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepBookingsUnconfirmedDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnbk_no = New Global.System.Data.DataColumn("bk_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_no)
            Me.columncust_no = New Global.System.Data.DataColumn("cust_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_no)
            Me.columncust_surname = New Global.System.Data.DataColumn("cust_surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_surname)
            Me.columnbk_start_date = New Global.System.Data.DataColumn("bk_start_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_start_date)
            Me.columnbk_end_date = New Global.System.Data.DataColumn("bk_end_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_end_date)
            Me.columnbk_gross_amt = New Global.System.Data.DataColumn("bk_gross_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_gross_amt)
            Me.columncust_telno_home = New Global.System.Data.DataColumn("cust_telno_home", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_telno_home)
            Me.columncust_telno_work = New Global.System.Data.DataColumn("cust_telno_work", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_telno_work)
            Me.columncust_telno_mobile = New Global.System.Data.DataColumn("cust_telno_mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_telno_mobile)
            Me.columncust_contact_name = New Global.System.Data.DataColumn("cust_contact_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_contact_name)
            Me.columncust_contact_telno = New Global.System.Data.DataColumn("cust_contact_telno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_contact_telno)
            Me.columncust_contact2_name = New Global.System.Data.DataColumn("cust_contact2_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_contact2_name)
            Me.columncust_contact2_telno = New Global.System.Data.DataColumn("cust_contact2_telno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_contact2_telno)
            Me.columncontact_info = New Global.System.Data.DataColumn("contact_info", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontact_info)
            Me.columnbk_no.AutoIncrement = true
            Me.columnbk_no.AutoIncrementSeed = -1
            Me.columnbk_no.AutoIncrementStep = -1
            Me.columncust_no.AutoIncrement = true
            Me.columncust_no.AutoIncrementSeed = -1
            Me.columncust_no.AutoIncrementStep = -1
            Me.columncust_surname.ReadOnly = true
            Me.columncust_surname.MaxLength = 255
            Me.columncust_telno_home.MaxLength = 20
            Me.columncust_telno_work.MaxLength = 20
            Me.columncust_telno_mobile.MaxLength = 20
            Me.columncust_contact_name.MaxLength = 50
            Me.columncust_contact_telno.MaxLength = 20
            Me.columncust_contact2_name.MaxLength = 50
            Me.columncust_contact2_telno.MaxLength = 20
            Me.columncontact_info.ReadOnly = true
            Me.columncontact_info.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtRepBookingsUnconfirmedRow() As dtRepBookingsUnconfirmedRow
            Return CType(Me.NewRow,dtRepBookingsUnconfirmedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtRepBookingsUnconfirmedRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtRepBookingsUnconfirmedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtRepBookingsUnconfirmedRowChanged(Me, New dtRepBookingsUnconfirmedRowChangeEvent(CType(e.Row,dtRepBookingsUnconfirmedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtRepBookingsUnconfirmedRowChanging(Me, New dtRepBookingsUnconfirmedRowChangeEvent(CType(e.Row,dtRepBookingsUnconfirmedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtRepBookingsUnconfirmedRowDeleted(Me, New dtRepBookingsUnconfirmedRowChangeEvent(CType(e.Row,dtRepBookingsUnconfirmedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtRepBookingsUnconfirmedRowDeleting(Me, New dtRepBookingsUnconfirmedRowChangeEvent(CType(e.Row,dtRepBookingsUnconfirmedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtRepBookingsUnconfirmedRow(ByVal row As dtRepBookingsUnconfirmedRow)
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
            attribute2.FixedValue = "dtRepBookingsUnconfirmedDataTable"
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
    Partial Public Class dtRepCheckOutBoardingDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncust_surname As Global.System.Data.DataColumn
        
        Private columnpet_name As Global.System.Data.DataColumn
        
        Private columnspec_desc As Global.System.Data.DataColumn
        
        Private columnbi_est_checkin_time As Global.System.Data.DataColumn
        
        Private columnrun_code As Global.System.Data.DataColumn
        
        Private columnbi_checkin_time As Global.System.Data.DataColumn
        
        Private columnbi_checkout_date As Global.System.Data.DataColumn
        
        Private columnbk_no As Global.System.Data.DataColumn
        
        Private columnbk_gross_amt As Global.System.Data.DataColumn
        
        Private columnbk_amt_outstanding As Global.System.Data.DataColumn
        
        Private columnbk_status As Global.System.Data.DataColumn
        
        Private columncust_name As Global.System.Data.DataColumn
        
        Private columnro_date As Global.System.Data.DataColumn
        
        Private columnbi_checkin_date As Global.System.Data.DataColumn
        
        Private columnbi_est_checkout_time As Global.System.Data.DataColumn
        
        Private columnpet_warning As Global.System.Data.DataColumn
        
        Private columnpet_inventory As Global.System.Data.DataColumn
        
        Private columnrun_no As Global.System.Data.DataColumn
        
        Private columnrun_max_no As Global.System.Data.DataColumn
        
        Private columnrun_spec_no As Global.System.Data.DataColumn
        
        Private columnrun_rs_no As Global.System.Data.DataColumn
        
        Private columnrun_rt_no As Global.System.Data.DataColumn
        
        Private columnro_run_no As Global.System.Data.DataColumn
        
        Private columnro_pet_no As Global.System.Data.DataColumn
        
        Private columnro_bk_no As Global.System.Data.DataColumn
        
        Private columnro_isolated As Global.System.Data.DataColumn
        
        Private columnpet_no As Global.System.Data.DataColumn
        
        Private columnro_ignore As Global.System.Data.DataColumn
        
        Private columnbreed_desc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtRepCheckOutBoarding"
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
        Public ReadOnly Property bi_est_checkin_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_est_checkin_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property run_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrun_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_checkin_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_checkin_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_checkout_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_checkout_date
            End Get
        End Property
        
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
        Public ReadOnly Property bk_amt_outstandingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_amt_outstanding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ro_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnro_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_checkin_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_checkin_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_est_checkout_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_est_checkout_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_warningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_warning
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_inventoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_inventory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property run_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrun_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property run_max_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrun_max_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property run_spec_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrun_spec_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property run_rs_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrun_rs_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property run_rt_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrun_rt_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ro_run_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnro_run_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ro_pet_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnro_pet_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ro_bk_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnro_bk_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ro_isolatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnro_isolated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ro_ignoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnro_ignore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property breed_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbreed_desc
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtRepCheckOutBoardingRow
            Get
                Return CType(Me.Rows(index),dtRepCheckOutBoardingRow)
            End Get
        End Property
        
        Public Event dtRepCheckOutBoardingRowChanging As dtRepCheckOutBoardingRowChangeEventHandler
        
        Public Event dtRepCheckOutBoardingRowChanged As dtRepCheckOutBoardingRowChangeEventHandler
        
        Public Event dtRepCheckOutBoardingRowDeleting As dtRepCheckOutBoardingRowChangeEventHandler
        
        Public Event dtRepCheckOutBoardingRowDeleted As dtRepCheckOutBoardingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtRepCheckOutBoardingRow(ByVal row As dtRepCheckOutBoardingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtRepCheckOutBoardingRow( _
                    ByVal cust_surname As String,  _
                    ByVal pet_name As String,  _
                    ByVal spec_desc As String,  _
                    ByVal bi_est_checkin_time As String,  _
                    ByVal run_code As String,  _
                    ByVal bi_checkin_time As String,  _
                    ByVal bi_checkout_date As Date,  _
                    ByVal bk_gross_amt As Decimal,  _
                    ByVal bk_amt_outstanding As Decimal,  _
                    ByVal bk_status As String,  _
                    ByVal cust_name As String,  _
                    ByVal ro_date As Date,  _
                    ByVal bi_checkin_date As Date,  _
                    ByVal bi_est_checkout_time As String,  _
                    ByVal pet_warning As String,  _
                    ByVal pet_inventory As String,  _
                    ByVal run_max_no As Integer,  _
                    ByVal run_spec_no As Integer,  _
                    ByVal run_rs_no As Integer,  _
                    ByVal run_rt_no As Integer,  _
                    ByVal ro_run_no As Integer,  _
                    ByVal ro_pet_no As Integer,  _
                    ByVal ro_bk_no As Integer,  _
                    ByVal ro_isolated As String,  _
                    ByVal ro_ignore As String,  _
                    ByVal breed_desc As String) As dtRepCheckOutBoardingRow
            Dim rowdtRepCheckOutBoardingRow As dtRepCheckOutBoardingRow = CType(Me.NewRow,dtRepCheckOutBoardingRow)
            Dim columnValuesArray() As Object = New Object() {cust_surname, pet_name, spec_desc, bi_est_checkin_time, run_code, bi_checkin_time, bi_checkout_date, Nothing, bk_gross_amt, bk_amt_outstanding, bk_status, cust_name, ro_date, bi_checkin_date, bi_est_checkout_time, pet_warning, pet_inventory, Nothing, run_max_no, run_spec_no, run_rs_no, run_rt_no, ro_run_no, ro_pet_no, ro_bk_no, ro_isolated, Nothing, ro_ignore, breed_desc}
            rowdtRepCheckOutBoardingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtRepCheckOutBoardingRow)
            Return rowdtRepCheckOutBoardingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtRepCheckOutBoardingDataTable = CType(MyBase.Clone,dtRepCheckOutBoardingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtRepCheckOutBoardingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncust_surname = MyBase.Columns("cust_surname")
            Me.columnpet_name = MyBase.Columns("pet_name")
            Me.columnspec_desc = MyBase.Columns("spec_desc")
            Me.columnbi_est_checkin_time = MyBase.Columns("bi_est_checkin_time")
            Me.columnrun_code = MyBase.Columns("run_code")
            Me.columnbi_checkin_time = MyBase.Columns("bi_checkin_time")
            Me.columnbi_checkout_date = MyBase.Columns("bi_checkout_date")
            Me.columnbk_no = MyBase.Columns("bk_no")
            Me.columnbk_gross_amt = MyBase.Columns("bk_gross_amt")
            Me.columnbk_amt_outstanding = MyBase.Columns("bk_amt_outstanding")
            Me.columnbk_status = MyBase.Columns("bk_status")
            Me.columncust_name = MyBase.Columns("cust_name")
            Me.columnro_date = MyBase.Columns("ro_date")
            Me.columnbi_checkin_date = MyBase.Columns("bi_checkin_date")
            Me.columnbi_est_checkout_time = MyBase.Columns("bi_est_checkout_time")
            Me.columnpet_warning = MyBase.Columns("pet_warning")
            Me.columnpet_inventory = MyBase.Columns("pet_inventory")
            Me.columnrun_no = MyBase.Columns("run_no")
            Me.columnrun_max_no = MyBase.Columns("run_max_no")
            Me.columnrun_spec_no = MyBase.Columns("run_spec_no")
            Me.columnrun_rs_no = MyBase.Columns("run_rs_no")
            Me.columnrun_rt_no = MyBase.Columns("run_rt_no")
            Me.columnro_run_no = MyBase.Columns("ro_run_no")
            Me.columnro_pet_no = MyBase.Columns("ro_pet_no")
            Me.columnro_bk_no = MyBase.Columns("ro_bk_no")
            Me.columnro_isolated = MyBase.Columns("ro_isolated")
            Me.columnpet_no = MyBase.Columns("pet_no")
            Me.columnro_ignore = MyBase.Columns("ro_ignore")
            Me.columnbreed_desc = MyBase.Columns("breed_desc")
        End Sub
        
    End Class
    
End Class
End Namespace
