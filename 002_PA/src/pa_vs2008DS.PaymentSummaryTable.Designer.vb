Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class dtRepPaymentsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "dtRepPaymentsDataTable"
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
    Public Class dtRepPaymentSummaryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnbk_type As Global.System.Data.DataColumn
        
        Private columnpay_type As Global.System.Data.DataColumn
        
        Private columnpay_amount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtRepPaymentSummary"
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
        Public ReadOnly Property bk_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pay_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpay_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pay_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpay_amount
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtRepPaymentSummaryRow
            Get
                Return CType(Me.Rows(index),dtRepPaymentSummaryRow)
            End Get
        End Property
        
        Public Event dtRepPaymentSummaryRowChanging As dtRepPaymentSummaryRowChangeEventHandler
        
        Public Event dtRepPaymentSummaryRowChanged As dtRepPaymentSummaryRowChangeEventHandler
        
        Public Event dtRepPaymentSummaryRowDeleting As dtRepPaymentSummaryRowChangeEventHandler
        
        Public Event dtRepPaymentSummaryRowDeleted As dtRepPaymentSummaryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtRepPaymentSummaryRow(ByVal row As dtRepPaymentSummaryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtRepPaymentSummaryRow(ByVal bk_type As String, ByVal pay_type As String, ByVal pay_amount As Decimal) As dtRepPaymentSummaryRow
            Dim rowdtRepPaymentSummaryRow As dtRepPaymentSummaryRow = CType(Me.NewRow,dtRepPaymentSummaryRow)
            Dim columnValuesArray() As Global.System.Object = New Object() {bk_type, pay_type, pay_amount}
            rowdtRepPaymentSummaryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtRepPaymentSummaryRow)
            Return rowdtRepPaymentSummaryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtRepPaymentSummaryDataTable = CType(MyBase.Clone,dtRepPaymentSummaryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtRepPaymentSummaryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnbk_type = MyBase.Columns("bk_type")
            Me.columnpay_type = MyBase.Columns("pay_type")
            Me.columnpay_amount = MyBase.Columns("pay_amount")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnbk_type = New Global.System.Data.DataColumn("bk_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_type)
            Me.columnpay_type = New Global.System.Data.DataColumn("pay_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpay_type)
            Me.columnpay_amount = New Global.System.Data.DataColumn("pay_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpay_amount)
            Me.columnbk_type.MaxLength = 1
            Me.columnpay_type.MaxLength = 12
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtRepPaymentSummaryRow() As dtRepPaymentSummaryRow
            Return CType(Me.NewRow,dtRepPaymentSummaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtRepPaymentSummaryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtRepPaymentSummaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtRepPaymentSummaryRowChanged(Me, New dtRepPaymentSummaryRowChangeEvent(CType(e.Row,dtRepPaymentSummaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtRepPaymentSummaryRowChanging(Me, New dtRepPaymentSummaryRowChangeEvent(CType(e.Row,dtRepPaymentSummaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtRepPaymentSummaryRowDeleted(Me, New dtRepPaymentSummaryRowChangeEvent(CType(e.Row,dtRepPaymentSummaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtRepPaymentSummaryRowDeleting(Me, New dtRepPaymentSummaryRowChangeEvent(CType(e.Row,dtRepPaymentSummaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtRepPaymentSummaryRow(ByVal row As dtRepPaymentSummaryRow)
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
            attribute2.FixedValue = "dtRepPaymentSummaryDataTable"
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
    Partial Public Class dtRepRunCardDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncust_no As Global.System.Data.DataColumn
        
        Private columncust_surname As Global.System.Data.DataColumn
        
        Private columncust_forename As Global.System.Data.DataColumn
        
        Private columncust_company_name As Global.System.Data.DataColumn
        
        Private columncust_addr1 As Global.System.Data.DataColumn
        
        Private columncust_addr2 As Global.System.Data.DataColumn
        
        Private columncust_addr3 As Global.System.Data.DataColumn
        
        Private columncust_postcode As Global.System.Data.DataColumn
        
        Private columncust_telno_home As Global.System.Data.DataColumn
        
        Private columncust_telno_work As Global.System.Data.DataColumn
        
        Private columncust_email As Global.System.Data.DataColumn
        
        Private columncust_warning As Global.System.Data.DataColumn
        
        Private columncust_contact_name As Global.System.Data.DataColumn
        
        Private columncust_contact_telno As Global.System.Data.DataColumn
        
        Private columncust_notes As Global.System.Data.DataColumn
        
        Private columncust_ref As Global.System.Data.DataColumn
        
        Private columncust_discount As Global.System.Data.DataColumn
        
        Private columncust_telno_mobile As Global.System.Data.DataColumn
        
        Private columncust_contact2_name As Global.System.Data.DataColumn
        
        Private columncust_contact2_telno As Global.System.Data.DataColumn
        
        Private columncust_addr2a As Global.System.Data.DataColumn
        
        Private columncust_addr2b As Global.System.Data.DataColumn
        
        Private columncust_title As Global.System.Data.DataColumn
        
        Private columncust_status As Global.System.Data.DataColumn
        
        Private columncust_nopromotion As Global.System.Data.DataColumn
        
        Private columncust_create_date As Global.System.Data.DataColumn
        
        Private columncust_src_no As Global.System.Data.DataColumn
        
        Private columncust_pickup_no As Global.System.Data.DataColumn
        
        Private columncust_tour_date As Global.System.Data.DataColumn
        
        Private columncust_tour_userno As Global.System.Data.DataColumn
        
        Private columnpet_no As Global.System.Data.DataColumn
        
        Private columnpet_cust_no As Global.System.Data.DataColumn
        
        Private columnpet_name As Global.System.Data.DataColumn
        
        Private columnpet_spec_no As Global.System.Data.DataColumn
        
        Private columnpet_breed_no As Global.System.Data.DataColumn
        
        Private columnpet_petcolour As Global.System.Data.DataColumn
        
        Private columnpet_dob As Global.System.Data.DataColumn
        
        Private columnpet_warning As Global.System.Data.DataColumn
        
        Private columnpet_sex As Global.System.Data.DataColumn
        
        Private columnpet_in_season As Global.System.Data.DataColumn
        
        Private columnpet_neutered As Global.System.Data.DataColumn
        
        Private columnpet_isolate As Global.System.Data.DataColumn
        
        Private columnpet_vet_no As Global.System.Data.DataColumn
        
        Private columnpet_pins_no As Global.System.Data.DataColumn
        
        Private columnpet_policy_ref As Global.System.Data.DataColumn
        
        Private columnpet_inventory As Global.System.Data.DataColumn
        
        Private columnpet_deceased As Global.System.Data.DataColumn
        
        Private columnpet_notes As Global.System.Data.DataColumn
        
        Private columnpet_feedtype As Global.System.Data.DataColumn
        
        Private columnpet_feed_am As Global.System.Data.DataColumn
        
        Private columnpet_feed_pm As Global.System.Data.DataColumn
        
        Private columnpet_feed_noon As Global.System.Data.DataColumn
        
        Private columnpet_feed_night As Global.System.Data.DataColumn
        
        Private columnpet_feed_notes As Global.System.Data.DataColumn
        
        Private columnpet_medic_am As Global.System.Data.DataColumn
        
        Private columnpet_medic_pm As Global.System.Data.DataColumn
        
        Private columnpet_medic_noon As Global.System.Data.DataColumn
        
        Private columnpet_medic_night As Global.System.Data.DataColumn
        
        Private columnpet_medic_notes As Global.System.Data.DataColumn
        
        Private columnpet_groom_notes As Global.System.Data.DataColumn
        
        Private columnpet_image_file As Global.System.Data.DataColumn
        
        Private columnpet_groom_frequency As Global.System.Data.DataColumn
        
        Private columnpet_weight As Global.System.Data.DataColumn
        
        Private columnpet_medic_longterm As Global.System.Data.DataColumn
        
        Private columnpet_microchip As Global.System.Data.DataColumn
        
        Private columnpet_collar_size As Global.System.Data.DataColumn
        
        Private columnpet_score As Global.System.Data.DataColumn
        
        Private columnpet_score_desc As Global.System.Data.DataColumn
        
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
        
        Private columnbk_no As Global.System.Data.DataColumn
        
        Private columnbk_cust_no As Global.System.Data.DataColumn
        
        Private columnbk_start_date As Global.System.Data.DataColumn
        
        Private columnbk_end_date As Global.System.Data.DataColumn
        
        Private columnbk_start_time As Global.System.Data.DataColumn
        
        Private columnbk_end_time As Global.System.Data.DataColumn
        
        Private columnbk_gross_amt As Global.System.Data.DataColumn
        
        Private columnbk_paid_amt As Global.System.Data.DataColumn
        
        Private columnbk_vat_amt As Global.System.Data.DataColumn
        
        Private columnbk_net_amt As Global.System.Data.DataColumn
        
        Private columnbk_vat_percentage As Global.System.Data.DataColumn
        
        Private columnbk_amt_outstanding As Global.System.Data.DataColumn
        
        Private columnbk_extra_net_amt As Global.System.Data.DataColumn
        
        Private columnbk_disc_value As Global.System.Data.DataColumn
        
        Private columnbk_disc_type As Global.System.Data.DataColumn
        
        Private columnbk_disc_total As Global.System.Data.DataColumn
        
        Private columnbk_paytype As Global.System.Data.DataColumn
        
        Private columnbk_payref As Global.System.Data.DataColumn
        
        Private columnbk_notes As Global.System.Data.DataColumn
        
        Private columnbk_extra_vat_amt As Global.System.Data.DataColumn
        
        Private columnbk_inv_date As Global.System.Data.DataColumn
        
        Private columnbk_disc_vat As Global.System.Data.DataColumn
        
        Private columnbk_inv_no As Global.System.Data.DataColumn
        
        Private columnbk_vat2_amt As Global.System.Data.DataColumn
        
        Private columnbk_extra_vat2_amt As Global.System.Data.DataColumn
        
        Private columnbk_disc_vat2 As Global.System.Data.DataColumn
        
        Private columnbk_exported As Global.System.Data.DataColumn
        
        Private columnbk_status As Global.System.Data.DataColumn
        
        Private columnbk_create_date As Global.System.Data.DataColumn
        
        Private columnbk_memo As Global.System.Data.DataColumn
        
        Private columnbk_print_ack As Global.System.Data.DataColumn
        
        Private columnbk_print_conf As Global.System.Data.DataColumn
        
        Private columnbk_print_contract As Global.System.Data.DataColumn
        
        Private columnbk_print_inv As Global.System.Data.DataColumn
        
        Private columnbk_memo_flag_in As Global.System.Data.DataColumn
        
        Private columnbk_memo_flag_out As Global.System.Data.DataColumn
        
        Private columnbk_archive As Global.System.Data.DataColumn
        
        Private columnbk_rate_seq As Global.System.Data.DataColumn
        
        Private columnbk_pickup_no As Global.System.Data.DataColumn
        
        Private columnbk_dropoff_no As Global.System.Data.DataColumn
        
        Private columnbk_type As Global.System.Data.DataColumn
        
        Private columnbk_tr_no As Global.System.Data.DataColumn
        
        Private columnbk_ti_no As Global.System.Data.DataColumn
        
        Private columnbk_club_no As Global.System.Data.DataColumn
        
        Private columnbk_ev_no As Global.System.Data.DataColumn
        
        Private columnbk_ev_places As Global.System.Data.DataColumn
        
        Private columnbk_new As Global.System.Data.DataColumn
        
        Private columnbi_bk_no As Global.System.Data.DataColumn
        
        Private columnbi_pet_no As Global.System.Data.DataColumn
        
        Private columnbi_checkin_date As Global.System.Data.DataColumn
        
        Private columnbi_checkin_time As Global.System.Data.DataColumn
        
        Private columnbi_est_checkin_time As Global.System.Data.DataColumn
        
        Private columnbi_checkout_date As Global.System.Data.DataColumn
        
        Private columnbi_checkout_time As Global.System.Data.DataColumn
        
        Private columnbi_est_checkout_time As Global.System.Data.DataColumn
        
        Private columnbi_medication As Global.System.Data.DataColumn
        
        Private columnbi_groom As Global.System.Data.DataColumn
        
        Private columnbi_groom_date As Global.System.Data.DataColumn
        
        Private columnbi_in_season As Global.System.Data.DataColumn
        
        Private columnbi_init_in As Global.System.Data.DataColumn
        
        Private columnbi_init_out As Global.System.Data.DataColumn
        
        Private columnbi_heating As Global.System.Data.DataColumn
        
        Private columnbi_rs_no As Global.System.Data.DataColumn
        
        Private columnbi_comments As Global.System.Data.DataColumn
        
        Private columnbreed_no As Global.System.Data.DataColumn
        
        Private columnbreed_spec_no As Global.System.Data.DataColumn
        
        Private columnbreed_desc As Global.System.Data.DataColumn
        
        Private columnbreed_billcat_no As Global.System.Data.DataColumn
        
        Private columnspec_no As Global.System.Data.DataColumn
        
        Private columnspec_desc As Global.System.Data.DataColumn
        
        Private columnspec_max_places As Global.System.Data.DataColumn
        
        Private columnro_run_no As Global.System.Data.DataColumn
        
        Private columnro_pet_no As Global.System.Data.DataColumn
        
        Private columnro_date As Global.System.Data.DataColumn
        
        Private columnro_bk_no As Global.System.Data.DataColumn
        
        Private columnro_isolated As Global.System.Data.DataColumn
        
        Private columnrun_no As Global.System.Data.DataColumn
        
        Private columnrun_code As Global.System.Data.DataColumn
        
        Private columnrun_max_no As Global.System.Data.DataColumn
        
        Private columnrun_spec_no As Global.System.Data.DataColumn
        
        Private columnrun_rs_no As Global.System.Data.DataColumn
        
        Private columnrun_rt_no As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtRepRunCard"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event dtRepRunCardRowChanging As dtRepRunCardRowChangeEventHandler
        
        Public Event dtRepRunCardRowChanged As dtRepRunCardRowChangeEventHandler
        
        Public Event dtRepRunCardRowDeleting As dtRepRunCardRowChangeEventHandler
        
        Public Event dtRepRunCardRowDeleted As dtRepRunCardRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
