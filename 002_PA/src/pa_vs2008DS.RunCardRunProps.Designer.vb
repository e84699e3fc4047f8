Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepRunCardRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_groom_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bi_groom_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_groom_date' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bi_groom_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_in_season() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bi_in_seasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_in_season' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bi_in_seasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_init_in() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bi_init_inColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_init_in' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bi_init_inColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_init_out() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bi_init_outColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_init_out' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bi_init_outColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_heating() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bi_heatingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_heating' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bi_heatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_rs_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bi_rs_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_rs_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bi_rs_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_comments() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bi_commentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_comments' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bi_commentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property breed_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.breed_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'breed_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.breed_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property breed_spec_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.breed_spec_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'breed_spec_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.breed_spec_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property breed_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.breed_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'breed_desc' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.breed_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property breed_billcat_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.breed_billcat_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'breed_billcat_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.breed_billcat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property spec_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.spec_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spec_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.spec_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property spec_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.spec_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spec_desc' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.spec_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property spec_max_places() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.spec_max_placesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spec_max_places' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.spec_max_placesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_run_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.ro_run_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_run_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.ro_run_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_pet_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.ro_pet_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_pet_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.ro_pet_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.ro_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_date' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.ro_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_bk_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.ro_bk_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_bk_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.ro_bk_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_isolated() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.ro_isolatedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_isolated' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.ro_isolatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.run_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.run_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.run_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_code' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.run_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_max_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.run_max_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_max_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.run_max_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_spec_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.run_spec_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_spec_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.run_spec_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_rs_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.run_rs_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_rs_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.run_rs_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_rt_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.run_rt_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_rt_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.run_rt_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_noNull()
            Me(Me.tabledtRepRunCard.cust_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_surnameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_surnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_surnameNull()
            Me(Me.tabledtRepRunCard.cust_surnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_forenameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_forenameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_forenameNull()
            Me(Me.tabledtRepRunCard.cust_forenameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_company_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_company_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_company_nameNull()
            Me(Me.tabledtRepRunCard.cust_company_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_addr1Null() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_addr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_addr1Null()
            Me(Me.tabledtRepRunCard.cust_addr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_addr2Null() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_addr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_addr2Null()
            Me(Me.tabledtRepRunCard.cust_addr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_addr3Null() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_addr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_addr3Null()
            Me(Me.tabledtRepRunCard.cust_addr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_postcodeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_postcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_postcodeNull()
            Me(Me.tabledtRepRunCard.cust_postcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_telno_homeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_telno_homeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_telno_homeNull()
            Me(Me.tabledtRepRunCard.cust_telno_homeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_telno_workNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_telno_workColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_telno_workNull()
            Me(Me.tabledtRepRunCard.cust_telno_workColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_emailNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_emailNull()
            Me(Me.tabledtRepRunCard.cust_emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_warningNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_warningColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_warningNull()
            Me(Me.tabledtRepRunCard.cust_warningColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_contact_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_contact_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_contact_nameNull()
            Me(Me.tabledtRepRunCard.cust_contact_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_contact_telnoNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_contact_telnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_contact_telnoNull()
            Me(Me.tabledtRepRunCard.cust_contact_telnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_notesNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_notesNull()
            Me(Me.tabledtRepRunCard.cust_notesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_refNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_refColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_refNull()
            Me(Me.tabledtRepRunCard.cust_refColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_discountNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_discountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_discountNull()
            Me(Me.tabledtRepRunCard.cust_discountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_telno_mobileNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_telno_mobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_telno_mobileNull()
            Me(Me.tabledtRepRunCard.cust_telno_mobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_contact2_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_contact2_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_contact2_nameNull()
            Me(Me.tabledtRepRunCard.cust_contact2_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_contact2_telnoNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_contact2_telnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_contact2_telnoNull()
            Me(Me.tabledtRepRunCard.cust_contact2_telnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_addr2aNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_addr2aColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_addr2aNull()
            Me(Me.tabledtRepRunCard.cust_addr2aColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_addr2bNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_addr2bColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_addr2bNull()
            Me(Me.tabledtRepRunCard.cust_addr2bColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_titleNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_titleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_titleNull()
            Me(Me.tabledtRepRunCard.cust_titleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_statusNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_statusNull()
            Me(Me.tabledtRepRunCard.cust_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_nopromotionNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_nopromotionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_nopromotionNull()
            Me(Me.tabledtRepRunCard.cust_nopromotionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_create_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_create_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_create_dateNull()
            Me(Me.tabledtRepRunCard.cust_create_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_src_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_src_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_src_noNull()
            Me(Me.tabledtRepRunCard.cust_src_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_pickup_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_pickup_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_pickup_noNull()
            Me(Me.tabledtRepRunCard.cust_pickup_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_tour_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_tour_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_tour_dateNull()
            Me(Me.tabledtRepRunCard.cust_tour_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_tour_usernoNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.cust_tour_usernoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_tour_usernoNull()
            Me(Me.tabledtRepRunCard.cust_tour_usernoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_noColumn)
        End Function
        
    End Class
    
End Class
End Namespace
