Option Strict Off
Option Explicit On

Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepCheckInBoardingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_noNull()
            Me(Me.tabledtRepCheckInBoarding.bk_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_gross_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.bk_gross_amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_gross_amtNull()
            Me(Me.tabledtRepCheckInBoarding.bk_gross_amtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_amt_outstandingNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.bk_amt_outstandingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_amt_outstandingNull()
            Me(Me.tabledtRepCheckInBoarding.bk_amt_outstandingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_statusNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.bk_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_statusNull()
            Me(Me.tabledtRepCheckInBoarding.bk_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.cust_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_nameNull()
            Me(Me.tabledtRepCheckInBoarding.cust_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.ro_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro_dateNull()
            Me(Me.tabledtRepCheckInBoarding.ro_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_checkin_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.bi_checkin_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_checkin_dateNull()
            Me(Me.tabledtRepCheckInBoarding.bi_checkin_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_est_checkout_timeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.bi_est_checkout_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_est_checkout_timeNull()
            Me(Me.tabledtRepCheckInBoarding.bi_est_checkout_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_warningNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.pet_warningColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_warningNull()
            Me(Me.tabledtRepCheckInBoarding.pet_warningColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_inventoryNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.pet_inventoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_inventoryNull()
            Me(Me.tabledtRepCheckInBoarding.pet_inventoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrun_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.run_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrun_noNull()
            Me(Me.tabledtRepCheckInBoarding.run_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrun_max_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.run_max_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrun_max_noNull()
            Me(Me.tabledtRepCheckInBoarding.run_max_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrun_spec_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.run_spec_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrun_spec_noNull()
            Me(Me.tabledtRepCheckInBoarding.run_spec_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrun_rs_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.run_rs_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrun_rs_noNull()
            Me(Me.tabledtRepCheckInBoarding.run_rs_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrun_rt_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.run_rt_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrun_rt_noNull()
            Me(Me.tabledtRepCheckInBoarding.run_rt_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro_run_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.ro_run_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro_run_noNull()
            Me(Me.tabledtRepCheckInBoarding.ro_run_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro_pet_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.ro_pet_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro_pet_noNull()
            Me(Me.tabledtRepCheckInBoarding.ro_pet_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro_bk_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.ro_bk_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro_bk_noNull()
            Me(Me.tabledtRepCheckInBoarding.ro_bk_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro_isolatedNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.ro_isolatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro_isolatedNull()
            Me(Me.tabledtRepCheckInBoarding.ro_isolatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.pet_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_noNull()
            Me(Me.tabledtRepCheckInBoarding.pet_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro_ignoreNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.ro_ignoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro_ignoreNull()
            Me(Me.tabledtRepCheckInBoarding.ro_ignoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbreed_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.breed_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbreed_descNull()
            Me(Me.tabledtRepCheckInBoarding.breed_descColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtRepAddressBookRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepAddressBook As dtRepAddressBookDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepAddressBook = CType(Me.Table,dtRepAddressBookDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abk_no() As Integer
            Get
                Return CType(Me(Me.tabledtRepAddressBook.abk_noColumn),Integer)
            End Get
            Set
                Me(Me.tabledtRepAddressBook.abk_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abk_company_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepAddressBook.abk_company_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'abk_company_name' in table 'dtRepAddressBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepAddressBook.abk_company_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abk_surname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepAddressBook.abk_surnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'abk_surname' in table 'dtRepAddressBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepAddressBook.abk_surnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abk_forename() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepAddressBook.abk_forenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'abk_forename' in table 'dtRepAddressBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepAddressBook.abk_forenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abk_addr1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepAddressBook.abk_addr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'abk_addr1' in table 'dtRepAddressBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepAddressBook.abk_addr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abk_addr2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepAddressBook.abk_addr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'abk_addr2' in table 'dtRepAddressBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepAddressBook.abk_addr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abk_addr3() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepAddressBook.abk_addr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'abk_addr3' in table 'dtRepAddressBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepAddressBook.abk_addr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abk_postcode() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepAddressBook.abk_postcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'abk_postcode' in table 'dtRepAddressBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepAddressBook.abk_postcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abk_telno_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepAddressBook.abk_telno_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'abk_telno_1' in table 'dtRepAddressBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepAddressBook.abk_telno_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abk_telno_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepAddressBook.abk_telno_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'abk_telno_2' in table 'dtRepAddressBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepAddressBook.abk_telno_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abk_telno_mobile() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepAddressBook.abk_telno_mobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'abk_telno_mobile' in table 'dtRepAddressBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepAddressBook.abk_telno_mobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abk_fax_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepAddressBook.abk_fax_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'abk_fax_no' in table 'dtRepAddressBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepAddressBook.abk_fax_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abk_email() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepAddressBook.abk_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'abk_email' in table 'dtRepAddressBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepAddressBook.abk_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abk_category() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepAddressBook.abk_categoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'abk_category' in table 'dtRepAddressBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepAddressBook.abk_categoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abk_notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepAddressBook.abk_notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'abk_notes' in table 'dtRepAddressBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepAddressBook.abk_notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abk_addr2a() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepAddressBook.abk_addr2aColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'abk_addr2a' in table 'dtRepAddressBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepAddressBook.abk_addr2aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abk_addr2b() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepAddressBook.abk_addr2bColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'abk_addr2b' in table 'dtRepAddressBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepAddressBook.abk_addr2bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abk_title() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepAddressBook.abk_titleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'abk_title' in table 'dtRepAddressBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepAddressBook.abk_titleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abk_website() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepAddressBook.abk_websiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'abk_website' in table 'dtRepAddressBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepAddressBook.abk_websiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abk_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepAddressBook.abk_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'abk_name' in table 'dtRepAddressBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepAddressBook.abk_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isabk_company_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepAddressBook.abk_company_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setabk_company_nameNull()
            Me(Me.tabledtRepAddressBook.abk_company_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isabk_surnameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepAddressBook.abk_surnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setabk_surnameNull()
            Me(Me.tabledtRepAddressBook.abk_surnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isabk_forenameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepAddressBook.abk_forenameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setabk_forenameNull()
            Me(Me.tabledtRepAddressBook.abk_forenameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isabk_addr1Null() As Boolean
            Return Me.IsNull(Me.tabledtRepAddressBook.abk_addr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setabk_addr1Null()
            Me(Me.tabledtRepAddressBook.abk_addr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isabk_addr2Null() As Boolean
            Return Me.IsNull(Me.tabledtRepAddressBook.abk_addr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setabk_addr2Null()
            Me(Me.tabledtRepAddressBook.abk_addr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isabk_addr3Null() As Boolean
            Return Me.IsNull(Me.tabledtRepAddressBook.abk_addr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setabk_addr3Null()
            Me(Me.tabledtRepAddressBook.abk_addr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isabk_postcodeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepAddressBook.abk_postcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setabk_postcodeNull()
            Me(Me.tabledtRepAddressBook.abk_postcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isabk_telno_1Null() As Boolean
            Return Me.IsNull(Me.tabledtRepAddressBook.abk_telno_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setabk_telno_1Null()
            Me(Me.tabledtRepAddressBook.abk_telno_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isabk_telno_2Null() As Boolean
            Return Me.IsNull(Me.tabledtRepAddressBook.abk_telno_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setabk_telno_2Null()
            Me(Me.tabledtRepAddressBook.abk_telno_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isabk_telno_mobileNull() As Boolean
            Return Me.IsNull(Me.tabledtRepAddressBook.abk_telno_mobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setabk_telno_mobileNull()
            Me(Me.tabledtRepAddressBook.abk_telno_mobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isabk_fax_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepAddressBook.abk_fax_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setabk_fax_noNull()
            Me(Me.tabledtRepAddressBook.abk_fax_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isabk_emailNull() As Boolean
            Return Me.IsNull(Me.tabledtRepAddressBook.abk_emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setabk_emailNull()
            Me(Me.tabledtRepAddressBook.abk_emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isabk_categoryNull() As Boolean
            Return Me.IsNull(Me.tabledtRepAddressBook.abk_categoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setabk_categoryNull()
            Me(Me.tabledtRepAddressBook.abk_categoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isabk_notesNull() As Boolean
            Return Me.IsNull(Me.tabledtRepAddressBook.abk_notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setabk_notesNull()
            Me(Me.tabledtRepAddressBook.abk_notesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isabk_addr2aNull() As Boolean
            Return Me.IsNull(Me.tabledtRepAddressBook.abk_addr2aColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setabk_addr2aNull()
            Me(Me.tabledtRepAddressBook.abk_addr2aColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
