Option Strict Off
Option Explicit On

Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As pa_vs2008DS = New pa_vs2008DS()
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtRepCheckInBoardingDataTable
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
            Me.TableName = "dtRepCheckInBoarding"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtRepCheckInBoardingRow
            Get
                Return CType(Me.Rows(index),dtRepCheckInBoardingRow)
            End Get
        End Property
        
        Public Event dtRepCheckInBoardingRowChanging As dtRepCheckInBoardingRowChangeEventHandler
        
        Public Event dtRepCheckInBoardingRowChanged As dtRepCheckInBoardingRowChangeEventHandler
        
        Public Event dtRepCheckInBoardingRowDeleting As dtRepCheckInBoardingRowChangeEventHandler
        
        Public Event dtRepCheckInBoardingRowDeleted As dtRepCheckInBoardingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtRepCheckInBoardingRow(ByVal row As dtRepCheckInBoardingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtRepCheckInBoardingRow(ByVal cust_surname As String, ByVal pet_name As String, ByVal spec_desc As String, ByVal bi_est_checkin_time As String, ByVal run_code As String, ByVal bi_checkin_time As String, ByVal bi_checkout_date As Date, ByVal bk_gross_amt As Decimal, ByVal bk_amt_outstanding As Decimal, ByVal bk_status As String, ByVal cust_name As String, ByVal ro_date As Date, ByVal bi_checkin_date As Date, ByVal bi_est_checkout_time As String, ByVal pet_warning As String, ByVal pet_inventory As String, ByVal run_max_no As Integer, ByVal run_spec_no As Integer, ByVal run_rs_no As Integer, ByVal run_rt_no As Integer, ByVal ro_run_no As Integer, ByVal ro_pet_no As Integer, ByVal ro_bk_no As Integer, ByVal ro_isolated As String, ByVal ro_ignore As String, ByVal breed_desc As String) As dtRepCheckInBoardingRow
            Dim rowdtRepCheckInBoardingRow As dtRepCheckInBoardingRow = CType(Me.NewRow,dtRepCheckInBoardingRow)
            Dim columnValuesArray() As Object = New Object() {cust_surname, pet_name, spec_desc, bi_est_checkin_time, run_code, bi_checkin_time, bi_checkout_date, Nothing, bk_gross_amt, bk_amt_outstanding, bk_status, cust_name, ro_date, bi_checkin_date, bi_est_checkout_time, pet_warning, pet_inventory, Nothing, run_max_no, run_spec_no, run_rs_no, run_rt_no, ro_run_no, ro_pet_no, ro_bk_no, ro_isolated, Nothing, ro_ignore, breed_desc}
            rowdtRepCheckInBoardingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtRepCheckInBoardingRow)
            Return rowdtRepCheckInBoardingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtRepCheckInBoardingDataTable = CType(MyBase.Clone,dtRepCheckInBoardingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtRepCheckInBoardingDataTable()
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
        Public Function NewdtRepCheckInBoardingRow() As dtRepCheckInBoardingRow
            Return CType(Me.NewRow,dtRepCheckInBoardingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtRepCheckInBoardingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtRepCheckInBoardingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtRepCheckInBoardingRowChangedEvent) Is Nothing) Then
                RaiseEvent dtRepCheckInBoardingRowChanged(Me, New dtRepCheckInBoardingRowChangeEvent(CType(e.Row,dtRepCheckInBoardingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtRepCheckInBoardingRowChangingEvent) Is Nothing) Then
                RaiseEvent dtRepCheckInBoardingRowChanging(Me, New dtRepCheckInBoardingRowChangeEvent(CType(e.Row,dtRepCheckInBoardingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtRepCheckInBoardingRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtRepCheckInBoardingRowDeleted(Me, New dtRepCheckInBoardingRowChangeEvent(CType(e.Row,dtRepCheckInBoardingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtRepCheckInBoardingRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtRepCheckInBoardingRowDeleting(Me, New dtRepCheckInBoardingRowChangeEvent(CType(e.Row,dtRepCheckInBoardingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtRepCheckInBoardingRow(ByVal row As dtRepCheckInBoardingRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
