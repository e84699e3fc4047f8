Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepServicesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property bk_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_warningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_warning
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property breed_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbreed_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_surnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_surname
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
        Public ReadOnly Property si_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsi_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ro_ignoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnro_ignore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_est_checkin_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_est_checkin_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_est_checkout_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_est_checkout_time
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtRepServicesRow
            Get
                Return CType(Me.Rows(index),dtRepServicesRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtRepServicesRow(ByVal row As dtRepServicesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtRepServicesRow( _
                    ByVal sn_bk_no As Integer,  _
                    ByVal sn_srv_no As Integer,  _
                    ByVal sn_pet_no As Integer,  _
                    ByVal sn_notes As String,  _
                    ByVal run_code As String,  _
                    ByVal run_max_no As Integer,  _
                    ByVal run_spec_no As Integer,  _
                    ByVal run_rs_no As Integer,  _
                    ByVal run_rt_no As Integer,  _
                    ByVal ro_run_no As Integer,  _
                    ByVal ro_pet_no As Integer,  _
                    ByVal ro_date As Date,  _
                    ByVal ro_bk_no As Integer,  _
                    ByVal ro_isolated As String,  _
                    ByVal srv_code As String,  _
                    ByVal pet_name As String,  _
                    ByVal pet_warning As String,  _
                    ByVal breed_desc As String,  _
                    ByVal cust_surname As String,  _
                    ByVal bi_checkin_date As Date,  _
                    ByVal bi_checkout_date As Date,  _
                    ByVal si_date As Date,  _
                    ByVal ro_ignore As String,  _
                    ByVal bi_est_checkin_time As String,  _
                    ByVal bi_est_checkout_time As String) As dtRepServicesRow
            Dim rowdtRepServicesRow As dtRepServicesRow = CType(Me.NewRow,dtRepServicesRow)
            Dim columnValuesArray() As Object = New Object() {sn_bk_no, sn_srv_no, sn_pet_no, sn_notes, Nothing, run_code, run_max_no, run_spec_no, run_rs_no, run_rt_no, ro_run_no, ro_pet_no, ro_date, ro_bk_no, ro_isolated, Nothing, Nothing, Nothing, srv_code, pet_name, pet_warning, breed_desc, cust_surname, bi_checkin_date, bi_checkout_date, si_date, ro_ignore, bi_est_checkin_time, bi_est_checkout_time}
            rowdtRepServicesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtRepServicesRow)
            Return rowdtRepServicesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtRepServicesDataTable = CType(MyBase.Clone,dtRepServicesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtRepServicesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnsn_bk_no = MyBase.Columns("sn_bk_no")
            Me.columnsn_srv_no = MyBase.Columns("sn_srv_no")
            Me.columnsn_pet_no = MyBase.Columns("sn_pet_no")
            Me.columnsn_notes = MyBase.Columns("sn_notes")
            Me.columnrun_no = MyBase.Columns("run_no")
            Me.columnrun_code = MyBase.Columns("run_code")
            Me.columnrun_max_no = MyBase.Columns("run_max_no")
            Me.columnrun_spec_no = MyBase.Columns("run_spec_no")
            Me.columnrun_rs_no = MyBase.Columns("run_rs_no")
            Me.columnrun_rt_no = MyBase.Columns("run_rt_no")
            Me.columnro_run_no = MyBase.Columns("ro_run_no")
            Me.columnro_pet_no = MyBase.Columns("ro_pet_no")
            Me.columnro_date = MyBase.Columns("ro_date")
            Me.columnro_bk_no = MyBase.Columns("ro_bk_no")
            Me.columnro_isolated = MyBase.Columns("ro_isolated")
            Me.columnbk_no = MyBase.Columns("bk_no")
            Me.columnpet_no = MyBase.Columns("pet_no")
            Me.columnsrv_no = MyBase.Columns("srv_no")
            Me.columnsrv_code = MyBase.Columns("srv_code")
            Me.columnpet_name = MyBase.Columns("pet_name")
            Me.columnpet_warning = MyBase.Columns("pet_warning")
            Me.columnbreed_desc = MyBase.Columns("breed_desc")
            Me.columncust_surname = MyBase.Columns("cust_surname")
            Me.columnbi_checkin_date = MyBase.Columns("bi_checkin_date")
            Me.columnbi_checkout_date = MyBase.Columns("bi_checkout_date")
            Me.columnsi_date = MyBase.Columns("si_date")
            Me.columnro_ignore = MyBase.Columns("ro_ignore")
            Me.columnbi_est_checkin_time = MyBase.Columns("bi_est_checkin_time")
            Me.columnbi_est_checkout_time = MyBase.Columns("bi_est_checkout_time")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnsn_bk_no = New Global.System.Data.DataColumn("sn_bk_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsn_bk_no)
            Me.columnsn_srv_no = New Global.System.Data.DataColumn("sn_srv_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsn_srv_no)
            Me.columnsn_pet_no = New Global.System.Data.DataColumn("sn_pet_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsn_pet_no)
            Me.columnsn_notes = New Global.System.Data.DataColumn("sn_notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsn_notes)
            Me.columnrun_no = New Global.System.Data.DataColumn("run_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrun_no)
            Me.columnrun_code = New Global.System.Data.DataColumn("run_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrun_code)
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
            Me.columnro_date = New Global.System.Data.DataColumn("ro_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro_date)
            Me.columnro_bk_no = New Global.System.Data.DataColumn("ro_bk_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro_bk_no)
            Me.columnro_isolated = New Global.System.Data.DataColumn("ro_isolated", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro_isolated)
            Me.columnbk_no = New Global.System.Data.DataColumn("bk_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_no)
            Me.columnpet_no = New Global.System.Data.DataColumn("pet_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_no)
            Me.columnsrv_no = New Global.System.Data.DataColumn("srv_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_no)
            Me.columnsrv_code = New Global.System.Data.DataColumn("srv_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_code)
            Me.columnpet_name = New Global.System.Data.DataColumn("pet_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_name)
            Me.columnpet_warning = New Global.System.Data.DataColumn("pet_warning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_warning)
            Me.columnbreed_desc = New Global.System.Data.DataColumn("breed_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbreed_desc)
            Me.columncust_surname = New Global.System.Data.DataColumn("cust_surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_surname)
            Me.columnbi_checkin_date = New Global.System.Data.DataColumn("bi_checkin_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_checkin_date)
            Me.columnbi_checkout_date = New Global.System.Data.DataColumn("bi_checkout_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_checkout_date)
            Me.columnsi_date = New Global.System.Data.DataColumn("si_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsi_date)
            Me.columnro_ignore = New Global.System.Data.DataColumn("ro_ignore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro_ignore)
            Me.columnbi_est_checkin_time = New Global.System.Data.DataColumn("bi_est_checkin_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_est_checkin_time)
            Me.columnbi_est_checkout_time = New Global.System.Data.DataColumn("bi_est_checkout_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_est_checkout_time)
            Me.columnsn_notes.MaxLength = 536870910
            Me.columnrun_no.AutoIncrement = true
            Me.columnrun_no.AutoIncrementSeed = -1
            Me.columnrun_no.AutoIncrementStep = -1
            Me.columnrun_code.MaxLength = 10
            Me.columnro_isolated.MaxLength = 1
            Me.columnbk_no.AutoIncrement = true
            Me.columnbk_no.AutoIncrementSeed = -1
            Me.columnbk_no.AutoIncrementStep = -1
            Me.columnpet_no.AutoIncrement = true
            Me.columnpet_no.AutoIncrementSeed = -1
            Me.columnpet_no.AutoIncrementStep = -1
            Me.columnsrv_no.AutoIncrement = true
            Me.columnsrv_no.AutoIncrementSeed = -1
            Me.columnsrv_no.AutoIncrementStep = -1
            Me.columnsrv_code.MaxLength = 8
            Me.columnpet_name.MaxLength = 20
            Me.columnpet_warning.MaxLength = 50
            Me.columnbreed_desc.MaxLength = 35
            Me.columncust_surname.MaxLength = 30
            Me.columnro_ignore.MaxLength = 1
            Me.columnbi_est_checkin_time.MaxLength = 10
            Me.columnbi_est_checkout_time.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtRepServicesRow() As dtRepServicesRow
            Return CType(Me.NewRow,dtRepServicesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtRepServicesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtRepServicesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtRepServicesRowChanged(Me, New dtRepServicesRowChangeEvent(CType(e.Row,dtRepServicesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtRepServicesRowChanging(Me, New dtRepServicesRowChangeEvent(CType(e.Row,dtRepServicesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtRepServicesRowDeleted(Me, New dtRepServicesRowChangeEvent(CType(e.Row,dtRepServicesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtRepServicesRowDeleting(Me, New dtRepServicesRowChangeEvent(CType(e.Row,dtRepServicesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtRepServicesRow(ByVal row As dtRepServicesRow)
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
            attribute2.FixedValue = "dtRepServicesDataTable"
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
    Partial Public Class dtRepServiceSummaryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnspec_desc As Global.System.Data.DataColumn
        
        Private columnsrv_desc As Global.System.Data.DataColumn
        
        Private columnsum_units As Global.System.Data.DataColumn
        
        Private columnsum_amount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtRepServiceSummary"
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
        Public ReadOnly Property spec_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnspec_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sum_unitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsum_units
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sum_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsum_amount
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtRepServiceSummaryRow
            Get
                Return CType(Me.Rows(index),dtRepServiceSummaryRow)
            End Get
        End Property
        
        Public Event dtRepServiceSummaryRowChanging As dtRepServiceSummaryRowChangeEventHandler
        
        Public Event dtRepServiceSummaryRowChanged As dtRepServiceSummaryRowChangeEventHandler
        
        Public Event dtRepServiceSummaryRowDeleting As dtRepServiceSummaryRowChangeEventHandler
        
        Public Event dtRepServiceSummaryRowDeleted As dtRepServiceSummaryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtRepServiceSummaryRow(ByVal row As dtRepServiceSummaryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtRepServiceSummaryRow(ByVal spec_desc As String, ByVal srv_desc As String, ByVal sum_units As Double, ByVal sum_amount As Decimal) As dtRepServiceSummaryRow
            Dim rowdtRepServiceSummaryRow As dtRepServiceSummaryRow = CType(Me.NewRow,dtRepServiceSummaryRow)
            Dim columnValuesArray() As Object = New Object() {spec_desc, srv_desc, sum_units, sum_amount}
            rowdtRepServiceSummaryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtRepServiceSummaryRow)
            Return rowdtRepServiceSummaryRow
        End Function
        
    End Class
    
End Class
End Namespace
