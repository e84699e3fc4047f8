Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepRunCardRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_telno_work() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_telno_workColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_telno_work' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_telno_workColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_email() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_email' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_warning() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_warningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_warning' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_warningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_contact_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_contact_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_contact_name' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_contact_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_contact_telno() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_contact_telnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_contact_telno' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_contact_telnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_notes' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_ref() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_refColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_ref' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_refColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_discountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_discount' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_discountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_telno_mobile() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_telno_mobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_telno_mobile' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_telno_mobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_contact2_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_contact2_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_contact2_name' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_contact2_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_contact2_telno() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_contact2_telnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_contact2_telno' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_contact2_telnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_addr2a() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_addr2aColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_addr2a' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_addr2aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_addr2b() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_addr2bColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_addr2b' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_addr2bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_title() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_titleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_title' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_titleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_status() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_status' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_nopromotion() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_nopromotionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_nopromotion' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_nopromotionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_create_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_create_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_create_date' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_create_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_src_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_src_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_src_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_src_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_pickup_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_pickup_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_pickup_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_pickup_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_tour_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_tour_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_tour_date' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_tour_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_tour_userno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_tour_usernoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_tour_userno' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_tour_usernoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_cust_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_cust_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_cust_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_cust_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_name' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_spec_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_spec_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_spec_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_spec_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_breed_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_breed_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_breed_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_breed_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_petcolour() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_petcolourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_petcolour' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_petcolourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_dob() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_dobColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_dob' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_dobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_warning() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_warningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_warning' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_warningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_sex() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_sexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_sex' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_sexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_in_season() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_in_seasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_in_season' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_in_seasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_neutered() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_neuteredColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_neutered' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_neuteredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_isolate() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_isolateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_isolate' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_isolateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_vet_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_vet_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_vet_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_vet_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_pins_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_pins_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_pins_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_pins_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_policy_ref() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_policy_refColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_policy_ref' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_policy_refColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_inventory() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_inventoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_inventory' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_inventoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_deceased() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_deceasedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_deceased' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_deceasedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_notes' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_feedtype() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_feedtypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_feedtype' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_feedtypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_feed_am() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_feed_amColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_feed_am' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_feed_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_feed_pm() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_feed_pmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_feed_pm' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_feed_pmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_feed_noon() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_feed_noonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_feed_noon' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_feed_noonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_feed_night() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_feed_nightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_feed_night' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_feed_nightColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
