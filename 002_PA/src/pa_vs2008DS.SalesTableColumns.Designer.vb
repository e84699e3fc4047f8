Option Strict Off
Option Explicit On

Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepRunOverloadDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtRepRunOverloadRow(ByVal row As dtRepRunOverloadRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtRepRunOverloadRow( _
                    ByVal ro_date As Date,  _
                    ByVal spec_desc As String,  _
                    ByVal run_code As String,  _
                    ByVal bk_no1 As Integer,  _
                    ByVal cust_surname1 As String,  _
                    ByVal pet_name1 As String,  _
                    ByVal bk_no2 As Integer,  _
                    ByVal cust_surname2 As String,  _
                    ByVal pet_name2 As String) As dtRepRunOverloadRow
            Dim rowdtRepRunOverloadRow As dtRepRunOverloadRow = CType(Me.NewRow,dtRepRunOverloadRow)
            Dim columnValuesArray() As Object = New Object() {ro_date, spec_desc, run_code, bk_no1, cust_surname1, pet_name1, bk_no2, cust_surname2, pet_name2}
            rowdtRepRunOverloadRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtRepRunOverloadRow)
            Return rowdtRepRunOverloadRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtRepRunOverloadDataTable = CType(MyBase.Clone,dtRepRunOverloadDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtRepRunOverloadDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnro_date = MyBase.Columns("ro_date")
            Me.columnspec_desc = MyBase.Columns("spec_desc")
            Me.columnrun_code = MyBase.Columns("run_code")
            Me.columnbk_no1 = MyBase.Columns("bk_no1")
            Me.columncust_surname1 = MyBase.Columns("cust_surname1")
            Me.columnpet_name1 = MyBase.Columns("pet_name1")
            Me.columnbk_no2 = MyBase.Columns("bk_no2")
            Me.columncust_surname2 = MyBase.Columns("cust_surname2")
            Me.columnpet_name2 = MyBase.Columns("pet_name2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnro_date = New Global.System.Data.DataColumn("ro_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro_date)
            Me.columnspec_desc = New Global.System.Data.DataColumn("spec_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspec_desc)
            Me.columnrun_code = New Global.System.Data.DataColumn("run_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrun_code)
            Me.columnbk_no1 = New Global.System.Data.DataColumn("bk_no1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_no1)
            Me.columncust_surname1 = New Global.System.Data.DataColumn("cust_surname1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_surname1)
            Me.columnpet_name1 = New Global.System.Data.DataColumn("pet_name1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_name1)
            Me.columnbk_no2 = New Global.System.Data.DataColumn("bk_no2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_no2)
            Me.columncust_surname2 = New Global.System.Data.DataColumn("cust_surname2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_surname2)
            Me.columnpet_name2 = New Global.System.Data.DataColumn("pet_name2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_name2)
            Me.columnspec_desc.MaxLength = 20
            Me.columnrun_code.MaxLength = 10
            Me.columncust_surname1.MaxLength = 30
            Me.columnpet_name1.MaxLength = 20
            Me.columncust_surname2.MaxLength = 30
            Me.columnpet_name2.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtRepRunOverloadRow() As dtRepRunOverloadRow
            Return CType(Me.NewRow,dtRepRunOverloadRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtRepRunOverloadRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtRepRunOverloadRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtRepRunOverloadRowChangedEvent) Is Nothing) Then
                RaiseEvent dtRepRunOverloadRowChanged(Me, New dtRepRunOverloadRowChangeEvent(CType(e.Row,dtRepRunOverloadRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtRepRunOverloadRowChangingEvent) Is Nothing) Then
                RaiseEvent dtRepRunOverloadRowChanging(Me, New dtRepRunOverloadRowChangeEvent(CType(e.Row,dtRepRunOverloadRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtRepRunOverloadRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtRepRunOverloadRowDeleted(Me, New dtRepRunOverloadRowChangeEvent(CType(e.Row,dtRepRunOverloadRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtRepRunOverloadRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtRepRunOverloadRowDeleting(Me, New dtRepRunOverloadRowChangeEvent(CType(e.Row,dtRepRunOverloadRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtRepRunOverloadRow(ByVal row As dtRepRunOverloadRow)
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
            attribute2.FixedValue = "dtRepRunOverloadDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtRepSalesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncust_surname As Global.System.Data.DataColumn
        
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
        
        Private columntaxreg As Global.System.Data.DataColumn
        
        Private columntaxtype As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtRepSales"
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
        Public ReadOnly Property bk_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_cust_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_cust_no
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
        Public ReadOnly Property bk_start_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_start_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_end_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_end_time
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
        Public ReadOnly Property bk_vat_amtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_vat_amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_net_amtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_net_amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_vat_percentageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_vat_percentage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_amt_outstandingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_amt_outstanding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_extra_net_amtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_extra_net_amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_disc_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_disc_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_disc_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_disc_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_disc_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_disc_total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_paytypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_paytype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_payrefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_payref
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_notesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_notes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_extra_vat_amtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_extra_vat_amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_inv_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_inv_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_disc_vatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_disc_vat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_inv_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_inv_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_vat2_amtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_vat2_amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_extra_vat2_amtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_extra_vat2_amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_disc_vat2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_disc_vat2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_exportedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_exported
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_create_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_create_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_memoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_memo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_print_ackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_print_ack
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_print_confColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_print_conf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_print_contractColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_print_contract
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_print_invColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_print_inv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_memo_flag_inColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_memo_flag_in
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_memo_flag_outColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_memo_flag_out
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_archiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_archive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_rate_seqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_rate_seq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_pickup_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_pickup_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_dropoff_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_dropoff_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_tr_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_tr_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_ti_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_ti_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_club_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_club_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_ev_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_ev_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_ev_placesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_ev_places
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_newColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_new
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxreg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxtypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxtype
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtRepSalesRow
            Get
                Return CType(Me.Rows(index),dtRepSalesRow)
            End Get
        End Property
        
        Public Event dtRepSalesRowChanging As dtRepSalesRowChangeEventHandler
        
        Public Event dtRepSalesRowChanged As dtRepSalesRowChangeEventHandler
        
        Public Event dtRepSalesRowDeleting As dtRepSalesRowChangeEventHandler
        
        Public Event dtRepSalesRowDeleted As dtRepSalesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtRepSalesRow(ByVal row As dtRepSalesRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace
