Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepInvoiceRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_pickup_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_pickup_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_pickup_no' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_pickup_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_dropoff_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_dropoff_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_dropoff_no' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_dropoff_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_type() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_type' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_tr_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_tr_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_tr_no' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_tr_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_ti_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_ti_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_ti_no' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_ti_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_club_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_club_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_club_no' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_club_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_ev_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_ev_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_ev_no' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_ev_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_ev_places() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_ev_placesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_ev_places' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_ev_placesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_new() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_newColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_new' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_newColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_no' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_surname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_surnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_surname' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_surnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_forename() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_forenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_forename' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_forenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_company_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_company_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_company_name' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_company_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_addr1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_addr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_addr1' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_addr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_addr2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_addr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_addr2' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_addr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_addr3() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_addr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_addr3' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_addr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_postcode() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_postcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_postcode' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_postcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_telno_home() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_telno_homeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_telno_home' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_telno_homeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_telno_work() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_telno_workColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_telno_work' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_telno_workColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_email() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_email' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_warning() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_warningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_warning' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_warningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_contact_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_contact_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_contact_name' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_contact_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_contact_telno() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_contact_telnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_contact_telno' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_contact_telnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_notes' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_ref() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_refColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_ref' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_refColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_discountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_discount' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_discountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_telno_mobile() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_telno_mobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_telno_mobile' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_telno_mobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_contact2_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_contact2_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_contact2_name' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_contact2_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_contact2_telno() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_contact2_telnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_contact2_telno' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_contact2_telnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_addr2a() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_addr2aColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_addr2a' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_addr2aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_addr2b() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_addr2bColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_addr2b' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_addr2bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_title() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_titleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_title' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_titleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_status() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_status' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_nopromotion() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_nopromotionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_nopromotion' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_nopromotionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_create_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_create_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_create_date' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_create_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_src_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_src_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_src_no' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_src_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_pickup_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_pickup_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_pickup_no' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_pickup_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_tour_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_tour_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_tour_date' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_tour_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_tour_userno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.cust_tour_usernoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_tour_userno' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.cust_tour_usernoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property serviceextra() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.serviceextraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'serviceextra' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.serviceextraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ii_peak() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.ii_peakColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ii_peak' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.ii_peakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rateamt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.rateamtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rateamt' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.rateamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property numunits() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.numunitsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numunits' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.numunitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property costamt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.costamtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'costamt' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.costamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_noColumn)
        End Function
        
    End Class
    
End Class
End Namespace
