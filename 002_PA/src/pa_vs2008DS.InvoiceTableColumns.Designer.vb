Option Explicit On
Option Infer Off

Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtRepInvoiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        
        Private columnserviceextra As Global.System.Data.DataColumn
        
        Private columnii_peak As Global.System.Data.DataColumn
        
        Private columnrateamt As Global.System.Data.DataColumn
        
        Private columnnumunits As Global.System.Data.DataColumn
        
        Private columncostamt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtRepInvoice"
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
        Public ReadOnly Property cust_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_surnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_surname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_forenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_forename
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_company_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_company_name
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_telno_workColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_telno_work
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_warningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_warning
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_contact_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_contact_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_contact_telnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_contact_telno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_notesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_notes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_refColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_ref
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_telno_mobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_telno_mobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_contact2_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_contact2_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_contact2_telnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_contact2_telno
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
        Public ReadOnly Property cust_titleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_nopromotionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_nopromotion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_create_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_create_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_src_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_src_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_pickup_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_pickup_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_tour_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_tour_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_tour_usernoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_tour_userno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property serviceextraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnserviceextra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ii_peakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnii_peak
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rateamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrateamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property numunitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumunits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property costamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncostamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtRepInvoiceRow
            Get
                Return CType(Me.Rows(index),dtRepInvoiceRow)
            End Get
        End Property
        
        Public Event dtRepInvoiceRowChanging As dtRepInvoiceRowChangeEventHandler
        
        Public Event dtRepInvoiceRowChanged As dtRepInvoiceRowChangeEventHandler
        
        Public Event dtRepInvoiceRowDeleting As dtRepInvoiceRowChangeEventHandler
        
        Public Event dtRepInvoiceRowDeleted As dtRepInvoiceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtRepInvoiceRow(ByVal row As dtRepInvoiceRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtRepInvoiceRow( _
                    ByVal bk_no As Integer,  _
                    ByVal bk_cust_no As Integer,  _
                    ByVal bk_start_date As Date,  _
                    ByVal bk_end_date As Date,  _
                    ByVal bk_start_time As String,  _
                    ByVal bk_end_time As String,  _
                    ByVal bk_gross_amt As Decimal,  _
                    ByVal bk_paid_amt As Decimal,  _
                    ByVal bk_vat_amt As Decimal,  _
                    ByVal bk_net_amt As Decimal,  _
                    ByVal bk_vat_percentage As Decimal,  _
                    ByVal bk_amt_outstanding As Decimal,  _
                    ByVal bk_extra_net_amt As Decimal,  _
                    ByVal bk_disc_value As Decimal,  _
                    ByVal bk_disc_type As String,  _
                    ByVal bk_disc_total As Decimal,  _
                    ByVal bk_paytype As String,  _
                    ByVal bk_payref As String,  _
                    ByVal bk_notes As String,  _
                    ByVal bk_extra_vat_amt As Decimal,  _
                    ByVal bk_inv_date As Date,  _
                    ByVal bk_disc_vat As Decimal,  _
                    ByVal bk_inv_no As Integer,  _
                    ByVal bk_vat2_amt As Decimal,  _
                    ByVal bk_extra_vat2_amt As Decimal,  _
                    ByVal bk_disc_vat2 As Decimal,  _
                    ByVal bk_exported As Date,  _
                    ByVal bk_status As String,  _
                    ByVal bk_create_date As Date,  _
                    ByVal bk_memo As String,  _
                    ByVal bk_print_ack As String,  _
                    ByVal bk_print_conf As String,  _
                    ByVal bk_print_contract As String,  _
                    ByVal bk_print_inv As String,  _
                    ByVal bk_memo_flag_in As String,  _
                    ByVal bk_memo_flag_out As String,  _
                    ByVal bk_archive As String,  _
                    ByVal bk_rate_seq As Integer,  _
                    ByVal bk_pickup_no As Integer,  _
                    ByVal bk_dropoff_no As Integer,  _
                    ByVal bk_type As String,  _
                    ByVal bk_tr_no As Integer,  _
                    ByVal bk_ti_no As Integer,  _
                    ByVal bk_club_no As Integer,  _
                    ByVal bk_ev_no As Integer,  _
                    ByVal bk_ev_places As Integer,  _
                    ByVal bk_new As String,  _
                    ByVal cust_no As Integer,  _
                    ByVal cust_surname As String,  _
                    ByVal cust_forename As String,  _
                    ByVal cust_company_name As String,  _
                    ByVal cust_addr1 As String,  _
                    ByVal cust_addr2 As String,  _
                    ByVal cust_addr3 As String,  _
                    ByVal cust_postcode As String,  _
                    ByVal cust_telno_home As String,  _
                    ByVal cust_telno_work As String,  _
                    ByVal cust_email As String,  _
                    ByVal cust_warning As String,  _
                    ByVal cust_contact_name As String,  _
                    ByVal cust_contact_telno As String,  _
                    ByVal cust_notes As String,  _
                    ByVal cust_ref As String,  _
                    ByVal cust_discount As Decimal,  _
                    ByVal cust_telno_mobile As String,  _
                    ByVal cust_contact2_name As String,  _
                    ByVal cust_contact2_telno As String,  _
                    ByVal cust_addr2a As String,  _
                    ByVal cust_addr2b As String,  _
                    ByVal cust_title As String,  _
                    ByVal cust_status As String,  _
                    ByVal cust_nopromotion As String,  _
                    ByVal cust_create_date As Date,  _
                    ByVal cust_src_no As Integer,  _
                    ByVal cust_pickup_no As Integer,  _
                    ByVal cust_tour_date As Date,  _
                    ByVal cust_tour_userno As Integer,  _
                    ByVal serviceextra As String,  _
                    ByVal ii_peak As String,  _
                    ByVal rateamt As Decimal,  _
                    ByVal numunits As Integer,  _
                    ByVal costamt As Decimal) As dtRepInvoiceRow
            Dim dtRepInvoiceRowTemp As dtRepInvoiceRow = CType(Me.NewRow,dtRepInvoiceRow)
            Dim columnValuesArray() As Object = New Object() {bk_no, bk_cust_no, bk_start_date, bk_end_date, bk_start_time, bk_end_time, bk_gross_amt, bk_paid_amt, bk_vat_amt, bk_net_amt, bk_vat_percentage, bk_amt_outstanding, bk_extra_net_amt, bk_disc_value, bk_disc_type, bk_disc_total, bk_paytype, bk_payref, bk_notes, bk_extra_vat_amt, bk_inv_date, bk_disc_vat, bk_inv_no, bk_vat2_amt, bk_extra_vat2_amt, bk_disc_vat2, bk_exported, bk_status, bk_create_date, bk_memo, bk_print_ack, bk_print_conf, bk_print_contract, bk_print_inv, bk_memo_flag_in, bk_memo_flag_out, bk_archive, bk_rate_seq, bk_pickup_no, bk_dropoff_no, bk_type, bk_tr_no, bk_ti_no, bk_club_no, bk_ev_no, bk_ev_places, bk_new, cust_no, cust_surname, cust_forename, cust_company_name, cust_addr1, cust_addr2, cust_addr3, cust_postcode, cust_telno_home, cust_telno_work, cust_email, cust_warning, cust_contact_name, cust_contact_telno, cust_notes, cust_ref, cust_discount, cust_telno_mobile, cust_contact2_name, cust_contact2_telno, cust_addr2a, cust_addr2b, cust_title, cust_status, cust_nopromotion, cust_create_date, cust_src_no, cust_pickup_no, cust_tour_date, cust_tour_userno, serviceextra, ii_peak, rateamt, numunits, costamt}
            dtRepInvoiceRowTemp.ItemArray = columnValuesArray
            Me.Rows.Add(dtRepInvoiceRowTemp)
            Return dtRepInvoiceRowTemp
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtRepInvoiceDataTable = CType(MyBase.Clone,dtRepInvoiceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtRepInvoiceDataTable
        End Function
        
    End Class
    
End Class
End Namespace
