Option Strict Off
Option Explicit On

Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepSalesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtRepSalesRow(ByVal cust_surname As String, ByVal bk_cust_no As Integer, ByVal bk_start_date As Date, ByVal bk_end_date As Date, ByVal bk_start_time As String, ByVal bk_end_time As String, ByVal bk_gross_amt As Decimal, ByVal bk_paid_amt As Decimal, ByVal bk_vat_amt As Decimal, ByVal bk_net_amt As Decimal, ByVal bk_vat_percentage As Decimal, ByVal bk_amt_outstanding As Decimal, ByVal bk_extra_net_amt As Decimal, ByVal bk_disc_value As Decimal, ByVal bk_disc_type As String, ByVal bk_disc_total As Decimal, ByVal bk_paytype As String, ByVal bk_payref As String, ByVal bk_notes As String, ByVal bk_extra_vat_amt As Decimal, ByVal bk_inv_date As Date, ByVal bk_disc_vat As Decimal, ByVal bk_inv_no As Integer, ByVal bk_vat2_amt As Decimal, ByVal bk_extra_vat2_amt As Decimal, ByVal bk_disc_vat2 As Decimal, ByVal bk_exported As Date, ByVal bk_status As String, ByVal bk_create_date As Date, ByVal bk_memo As String, ByVal bk_print_ack As String, ByVal bk_print_conf As String, ByVal bk_print_contract As String, ByVal bk_print_inv As String, ByVal bk_memo_flag_in As String, ByVal bk_memo_flag_out As String, ByVal bk_archive As String, ByVal bk_rate_seq As Integer, ByVal bk_pickup_no As Integer, ByVal bk_dropoff_no As Integer, ByVal bk_type As String, ByVal bk_tr_no As Integer, ByVal bk_ti_no As Integer, ByVal bk_club_no As Integer, ByVal bk_ev_no As Integer, ByVal bk_ev_places As Integer, ByVal bk_new As String, ByVal taxreg As String, ByVal taxtype As String) As dtRepSalesRow
            Dim rowdtRepSalesRow As dtRepSalesRow = CType(Me.NewRow,dtRepSalesRow)
            Dim columnValuesArray() As Object = New Object() {cust_surname, Nothing, bk_cust_no, bk_start_date, bk_end_date, bk_start_time, bk_end_time, bk_gross_amt, bk_paid_amt, bk_vat_amt, bk_net_amt, bk_vat_percentage, bk_amt_outstanding, bk_extra_net_amt, bk_disc_value, bk_disc_type, bk_disc_total, bk_paytype, bk_payref, bk_notes, bk_extra_vat_amt, bk_inv_date, bk_disc_vat, bk_inv_no, bk_vat2_amt, bk_extra_vat2_amt, bk_disc_vat2, bk_exported, bk_status, bk_create_date, bk_memo, bk_print_ack, bk_print_conf, bk_print_contract, bk_print_inv, bk_memo_flag_in, bk_memo_flag_out, bk_archive, bk_rate_seq, bk_pickup_no, bk_dropoff_no, bk_type, bk_tr_no, bk_ti_no, bk_club_no, bk_ev_no, bk_ev_places, bk_new, taxreg, taxtype}
            rowdtRepSalesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtRepSalesRow)
            Return rowdtRepSalesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtRepSalesDataTable = CType(MyBase.Clone,dtRepSalesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtRepSalesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncust_surname = MyBase.Columns("cust_surname")
            Me.columnbk_no = MyBase.Columns("bk_no")
            Me.columnbk_cust_no = MyBase.Columns("bk_cust_no")
            Me.columnbk_start_date = MyBase.Columns("bk_start_date")
            Me.columnbk_end_date = MyBase.Columns("bk_end_date")
            Me.columnbk_start_time = MyBase.Columns("bk_start_time")
            Me.columnbk_end_time = MyBase.Columns("bk_end_time")
            Me.columnbk_gross_amt = MyBase.Columns("bk_gross_amt")
            Me.columnbk_paid_amt = MyBase.Columns("bk_paid_amt")
            Me.columnbk_vat_amt = MyBase.Columns("bk_vat_amt")
            Me.columnbk_net_amt = MyBase.Columns("bk_net_amt")
            Me.columnbk_vat_percentage = MyBase.Columns("bk_vat_percentage")
            Me.columnbk_amt_outstanding = MyBase.Columns("bk_amt_outstanding")
            Me.columnbk_extra_net_amt = MyBase.Columns("bk_extra_net_amt")
            Me.columnbk_disc_value = MyBase.Columns("bk_disc_value")
            Me.columnbk_disc_type = MyBase.Columns("bk_disc_type")
            Me.columnbk_disc_total = MyBase.Columns("bk_disc_total")
            Me.columnbk_paytype = MyBase.Columns("bk_paytype")
            Me.columnbk_payref = MyBase.Columns("bk_payref")
            Me.columnbk_notes = MyBase.Columns("bk_notes")
            Me.columnbk_extra_vat_amt = MyBase.Columns("bk_extra_vat_amt")
            Me.columnbk_inv_date = MyBase.Columns("bk_inv_date")
            Me.columnbk_disc_vat = MyBase.Columns("bk_disc_vat")
            Me.columnbk_inv_no = MyBase.Columns("bk_inv_no")
            Me.columnbk_vat2_amt = MyBase.Columns("bk_vat2_amt")
            Me.columnbk_extra_vat2_amt = MyBase.Columns("bk_extra_vat2_amt")
            Me.columnbk_disc_vat2 = MyBase.Columns("bk_disc_vat2")
            Me.columnbk_exported = MyBase.Columns("bk_exported")
            Me.columnbk_status = MyBase.Columns("bk_status")
            Me.columnbk_create_date = MyBase.Columns("bk_create_date")
            Me.columnbk_memo = MyBase.Columns("bk_memo")
            Me.columnbk_print_ack = MyBase.Columns("bk_print_ack")
            Me.columnbk_print_conf = MyBase.Columns("bk_print_conf")
            Me.columnbk_print_contract = MyBase.Columns("bk_print_contract")
            Me.columnbk_print_inv = MyBase.Columns("bk_print_inv")
            Me.columnbk_memo_flag_in = MyBase.Columns("bk_memo_flag_in")
            Me.columnbk_memo_flag_out = MyBase.Columns("bk_memo_flag_out")
            Me.columnbk_archive = MyBase.Columns("bk_archive")
            Me.columnbk_rate_seq = MyBase.Columns("bk_rate_seq")
            Me.columnbk_pickup_no = MyBase.Columns("bk_pickup_no")
            Me.columnbk_dropoff_no = MyBase.Columns("bk_dropoff_no")
            Me.columnbk_type = MyBase.Columns("bk_type")
            Me.columnbk_tr_no = MyBase.Columns("bk_tr_no")
            Me.columnbk_ti_no = MyBase.Columns("bk_ti_no")
            Me.columnbk_club_no = MyBase.Columns("bk_club_no")
            Me.columnbk_ev_no = MyBase.Columns("bk_ev_no")
            Me.columnbk_ev_places = MyBase.Columns("bk_ev_places")
            Me.columnbk_new = MyBase.Columns("bk_new")
            Me.columntaxreg = MyBase.Columns("taxreg")
            Me.columntaxtype = MyBase.Columns("taxtype")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncust_surname = New Global.System.Data.DataColumn("cust_surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_surname)
            Me.columnbk_no = New Global.System.Data.DataColumn("bk_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_no)
            Me.columnbk_cust_no = New Global.System.Data.DataColumn("bk_cust_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_cust_no)
            Me.columnbk_start_date = New Global.System.Data.DataColumn("bk_start_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_start_date)
            Me.columnbk_end_date = New Global.System.Data.DataColumn("bk_end_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_end_date)
            Me.columnbk_start_time = New Global.System.Data.DataColumn("bk_start_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_start_time)
            Me.columnbk_end_time = New Global.System.Data.DataColumn("bk_end_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_end_time)
            Me.columnbk_gross_amt = New Global.System.Data.DataColumn("bk_gross_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_gross_amt)
            Me.columnbk_paid_amt = New Global.System.Data.DataColumn("bk_paid_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_paid_amt)
            Me.columnbk_vat_amt = New Global.System.Data.DataColumn("bk_vat_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_vat_amt)
            Me.columnbk_net_amt = New Global.System.Data.DataColumn("bk_net_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_net_amt)
            Me.columnbk_vat_percentage = New Global.System.Data.DataColumn("bk_vat_percentage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_vat_percentage)
            Me.columnbk_amt_outstanding = New Global.System.Data.DataColumn("bk_amt_outstanding", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_amt_outstanding)
            Me.columnbk_extra_net_amt = New Global.System.Data.DataColumn("bk_extra_net_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_extra_net_amt)
            Me.columnbk_disc_value = New Global.System.Data.DataColumn("bk_disc_value", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_disc_value)
            Me.columnbk_disc_type = New Global.System.Data.DataColumn("bk_disc_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_disc_type)
            Me.columnbk_disc_total = New Global.System.Data.DataColumn("bk_disc_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_disc_total)
            Me.columnbk_paytype = New Global.System.Data.DataColumn("bk_paytype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_paytype)
            Me.columnbk_payref = New Global.System.Data.DataColumn("bk_payref", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_payref)
            Me.columnbk_notes = New Global.System.Data.DataColumn("bk_notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_notes)
            Me.columnbk_extra_vat_amt = New Global.System.Data.DataColumn("bk_extra_vat_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_extra_vat_amt)
            Me.columnbk_inv_date = New Global.System.Data.DataColumn("bk_inv_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_inv_date)
            Me.columnbk_disc_vat = New Global.System.Data.DataColumn("bk_disc_vat", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_disc_vat)
            Me.columnbk_inv_no = New Global.System.Data.DataColumn("bk_inv_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_inv_no)
            Me.columnbk_vat2_amt = New Global.System.Data.DataColumn("bk_vat2_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_vat2_amt)
            Me.columnbk_extra_vat2_amt = New Global.System.Data.DataColumn("bk_extra_vat2_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_extra_vat2_amt)
            Me.columnbk_disc_vat2 = New Global.System.Data.DataColumn("bk_disc_vat2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_disc_vat2)
            Me.columnbk_exported = New Global.System.Data.DataColumn("bk_exported", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_exported)
            Me.columnbk_status = New Global.System.Data.DataColumn("bk_status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_status)
            Me.columnbk_create_date = New Global.System.Data.DataColumn("bk_create_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_create_date)
            Me.columnbk_memo = New Global.System.Data.DataColumn("bk_memo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_memo)
            Me.columnbk_print_ack = New Global.System.Data.DataColumn("bk_print_ack", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_print_ack)
            Me.columnbk_print_conf = New Global.System.Data.DataColumn("bk_print_conf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_print_conf)
            Me.columnbk_print_contract = New Global.System.Data.DataColumn("bk_print_contract", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_print_contract)
            Me.columnbk_print_inv = New Global.System.Data.DataColumn("bk_print_inv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_print_inv)
            Me.columnbk_memo_flag_in = New Global.System.Data.DataColumn("bk_memo_flag_in", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_memo_flag_in)
            Me.columnbk_memo_flag_out = New Global.System.Data.DataColumn("bk_memo_flag_out", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_memo_flag_out)
            Me.columnbk_archive = New Global.System.Data.DataColumn("bk_archive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_archive)
            Me.columnbk_rate_seq = New Global.System.Data.DataColumn("bk_rate_seq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_rate_seq)
            Me.columnbk_pickup_no = New Global.System.Data.DataColumn("bk_pickup_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_pickup_no)
            Me.columnbk_dropoff_no = New Global.System.Data.DataColumn("bk_dropoff_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_dropoff_no)
            Me.columnbk_type = New Global.System.Data.DataColumn("bk_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_type)
            Me.columnbk_tr_no = New Global.System.Data.DataColumn("bk_tr_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_tr_no)
            Me.columnbk_ti_no = New Global.System.Data.DataColumn("bk_ti_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_ti_no)
            Me.columnbk_club_no = New Global.System.Data.DataColumn("bk_club_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_club_no)
            Me.columnbk_ev_no = New Global.System.Data.DataColumn("bk_ev_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_ev_no)
            Me.columnbk_ev_places = New Global.System.Data.DataColumn("bk_ev_places", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_ev_places)
            Me.columnbk_new = New Global.System.Data.DataColumn("bk_new", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_new)
            Me.columntaxreg = New Global.System.Data.DataColumn("taxreg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaxreg)
            Me.columntaxtype = New Global.System.Data.DataColumn("taxtype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaxtype)
            Me.columncust_surname.MaxLength = 30
            Me.columnbk_no.AutoIncrement = true
            Me.columnbk_no.AutoIncrementSeed = -1
            Me.columnbk_no.AutoIncrementStep = -1
            Me.columnbk_start_time.MaxLength = 10
            Me.columnbk_end_time.MaxLength = 10
            Me.columnbk_disc_type.MaxLength = 1
            Me.columnbk_paytype.MaxLength = 1
            Me.columnbk_payref.MaxLength = 10
            Me.columnbk_notes.MaxLength = 536870910
            Me.columnbk_status.MaxLength = 1
            Me.columnbk_memo.MaxLength = 536870910
            Me.columnbk_print_ack.MaxLength = 1
            Me.columnbk_print_conf.MaxLength = 1
            Me.columnbk_print_contract.MaxLength = 1
            Me.columnbk_print_inv.MaxLength = 1
            Me.columnbk_memo_flag_in.MaxLength = 1
            Me.columnbk_memo_flag_out.MaxLength = 1
            Me.columnbk_archive.MaxLength = 1
            Me.columnbk_type.MaxLength = 1
            Me.columnbk_new.MaxLength = 1
            Me.columntaxreg.MaxLength = 536870910
            Me.columntaxtype.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtRepSalesRow() As dtRepSalesRow
            Return CType(Me.NewRow,dtRepSalesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtRepSalesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtRepSalesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtRepSalesRowChangedEvent) Is Nothing) Then
                RaiseEvent dtRepSalesRowChanged(Me, New dtRepSalesRowChangeEvent(CType(e.Row,dtRepSalesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtRepSalesRowChangingEvent) Is Nothing) Then
                RaiseEvent dtRepSalesRowChanging(Me, New dtRepSalesRowChangeEvent(CType(e.Row,dtRepSalesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtRepSalesRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtRepSalesRowDeleted(Me, New dtRepSalesRowChangeEvent(CType(e.Row,dtRepSalesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtRepSalesRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtRepSalesRowDeleting(Me, New dtRepSalesRowChangeEvent(CType(e.Row,dtRepSalesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtRepSalesRow(ByVal row As dtRepSalesRow)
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
            attribute2.FixedValue = "dtRepSalesDataTable"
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
    Partial Public Class dtRepServicesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnsn_bk_no As Global.System.Data.DataColumn
        
        Private columnsn_srv_no As Global.System.Data.DataColumn
        
        Private columnsn_pet_no As Global.System.Data.DataColumn
        
        Private columnsn_notes As Global.System.Data.DataColumn
        
        Private columnrun_no As Global.System.Data.DataColumn
        
        Private columnrun_code As Global.System.Data.DataColumn
        
        Private columnrun_max_no As Global.System.Data.DataColumn
        
        Private columnrun_spec_no As Global.System.Data.DataColumn
        
        Private columnrun_rs_no As Global.System.Data.DataColumn
        
        Private columnrun_rt_no As Global.System.Data.DataColumn
        
        Private columnro_run_no As Global.System.Data.DataColumn
        
        Private columnro_pet_no As Global.System.Data.DataColumn
        
        Private columnro_date As Global.System.Data.DataColumn
        
        Private columnro_bk_no As Global.System.Data.DataColumn
        
        Private columnro_isolated As Global.System.Data.DataColumn
        
        Private columnbk_no As Global.System.Data.DataColumn
        
        Private columnpet_no As Global.System.Data.DataColumn
        
        Private columnsrv_no As Global.System.Data.DataColumn
        
        Private columnsrv_code As Global.System.Data.DataColumn
        
        Private columnpet_name As Global.System.Data.DataColumn
        
        Private columnpet_warning As Global.System.Data.DataColumn
        
        Private columnbreed_desc As Global.System.Data.DataColumn
        
        Private columncust_surname As Global.System.Data.DataColumn
        
        Private columnbi_checkin_date As Global.System.Data.DataColumn
        
        Private columnbi_checkout_date As Global.System.Data.DataColumn
        
        Private columnsi_date As Global.System.Data.DataColumn
        
        Private columnro_ignore As Global.System.Data.DataColumn
        
        Private columnbi_est_checkin_time As Global.System.Data.DataColumn
        
        Private columnbi_est_checkout_time As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtRepServices"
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
        Public ReadOnly Property sn_bk_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsn_bk_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sn_srv_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsn_srv_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sn_pet_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsn_pet_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sn_notesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsn_notes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property run_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrun_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property run_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrun_code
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
        Public ReadOnly Property ro_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnro_date
            End Get
        End Property
        
        Public Event dtRepServicesRowChanging As dtRepServicesRowChangeEventHandler
        
        Public Event dtRepServicesRowChanged As dtRepServicesRowChangeEventHandler
        
        Public Event dtRepServicesRowDeleting As dtRepServicesRowChangeEventHandler
        
        Public Event dtRepServicesRowDeleted As dtRepServicesRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
