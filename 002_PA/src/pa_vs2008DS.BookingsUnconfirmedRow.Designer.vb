Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepAddressBookRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isabk_addr2bNull() As Boolean
            Return Me.IsNull(Me.tabledtRepAddressBook.abk_addr2bColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setabk_addr2bNull()
            Me(Me.tabledtRepAddressBook.abk_addr2bColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isabk_titleNull() As Boolean
            Return Me.IsNull(Me.tabledtRepAddressBook.abk_titleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setabk_titleNull()
            Me(Me.tabledtRepAddressBook.abk_titleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isabk_websiteNull() As Boolean
            Return Me.IsNull(Me.tabledtRepAddressBook.abk_websiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setabk_websiteNull()
            Me(Me.tabledtRepAddressBook.abk_websiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isabk_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepAddressBook.abk_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setabk_nameNull()
            Me(Me.tabledtRepAddressBook.abk_nameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtRepBookingsInvalidRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepBookingsInvalid As dtRepBookingsInvalidDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepBookingsInvalid = CType(Me.Table,dtRepBookingsInvalidDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepBookingsInvalid.cust_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_no' in table 'dtRepBookingsInvalid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepBookingsInvalid.cust_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_surname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepBookingsInvalid.cust_surnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_surname' in table 'dtRepBookingsInvalid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepBookingsInvalid.cust_surnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepBookingsInvalid.bk_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_no' in table 'dtRepBookingsInvalid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepBookingsInvalid.bk_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_status() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepBookingsInvalid.bk_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_status' in table 'dtRepBookingsInvalid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepBookingsInvalid.bk_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_start_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepBookingsInvalid.bk_start_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_start_date' in table 'dtRepBookingsInvalid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepBookingsInvalid.bk_start_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_end_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepBookingsInvalid.bk_end_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_end_date' in table 'dtRepBookingsInvalid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepBookingsInvalid.bk_end_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_gross_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepBookingsInvalid.bk_gross_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_gross_amt' in table 'dtRepBookingsInvalid' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepBookingsInvalid.bk_gross_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepBookingsInvalid.cust_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_noNull()
            Me(Me.tabledtRepBookingsInvalid.cust_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_surnameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepBookingsInvalid.cust_surnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_surnameNull()
            Me(Me.tabledtRepBookingsInvalid.cust_surnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepBookingsInvalid.bk_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_noNull()
            Me(Me.tabledtRepBookingsInvalid.bk_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_statusNull() As Boolean
            Return Me.IsNull(Me.tabledtRepBookingsInvalid.bk_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_statusNull()
            Me(Me.tabledtRepBookingsInvalid.bk_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_start_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepBookingsInvalid.bk_start_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_start_dateNull()
            Me(Me.tabledtRepBookingsInvalid.bk_start_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_end_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepBookingsInvalid.bk_end_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_end_dateNull()
            Me(Me.tabledtRepBookingsInvalid.bk_end_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_gross_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepBookingsInvalid.bk_gross_amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_gross_amtNull()
            Me(Me.tabledtRepBookingsInvalid.bk_gross_amtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtRepBookingsUnconfirmedRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepBookingsUnconfirmed As dtRepBookingsUnconfirmedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepBookingsUnconfirmed = CType(Me.Table,dtRepBookingsUnconfirmedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepBookingsUnconfirmed.bk_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_no' in table 'dtRepBookingsUnconfirmed' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepBookingsUnconfirmed.bk_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepBookingsUnconfirmed.cust_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_no' in table 'dtRepBookingsUnconfirmed' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepBookingsUnconfirmed.cust_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_surname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepBookingsUnconfirmed.cust_surnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_surname' in table 'dtRepBookingsUnconfirmed' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepBookingsUnconfirmed.cust_surnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_start_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepBookingsUnconfirmed.bk_start_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_start_date' in table 'dtRepBookingsUnconfirmed' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepBookingsUnconfirmed.bk_start_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_end_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepBookingsUnconfirmed.bk_end_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_end_date' in table 'dtRepBookingsUnconfirmed' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepBookingsUnconfirmed.bk_end_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_gross_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepBookingsUnconfirmed.bk_gross_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_gross_amt' in table 'dtRepBookingsUnconfirmed' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepBookingsUnconfirmed.bk_gross_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_telno_home() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepBookingsUnconfirmed.cust_telno_homeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_telno_home' in table 'dtRepBookingsUnconfirmed' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepBookingsUnconfirmed.cust_telno_homeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_telno_work() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepBookingsUnconfirmed.cust_telno_workColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_telno_work' in table 'dtRepBookingsUnconfirmed' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepBookingsUnconfirmed.cust_telno_workColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_telno_mobile() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepBookingsUnconfirmed.cust_telno_mobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_telno_mobile' in table 'dtRepBookingsUnconfirmed"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepBookingsUnconfirmed.cust_telno_mobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_contact_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepBookingsUnconfirmed.cust_contact_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_contact_name' in table 'dtRepBookingsUnconfirmed"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepBookingsUnconfirmed.cust_contact_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_contact_telno() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepBookingsUnconfirmed.cust_contact_telnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_contact_telno' in table 'dtRepBookingsUnconfirmed"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepBookingsUnconfirmed.cust_contact_telnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_contact2_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepBookingsUnconfirmed.cust_contact2_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_contact2_name' in table 'dtRepBookingsUnconfirmed"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepBookingsUnconfirmed.cust_contact2_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_contact2_telno() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepBookingsUnconfirmed.cust_contact2_telnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_contact2_telno' in table 'dtRepBookingsUnconfirmed"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepBookingsUnconfirmed.cust_contact2_telnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contact_info() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepBookingsUnconfirmed.contact_infoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'contact_info' in table 'dtRepBookingsUnconfirmed' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepBookingsUnconfirmed.contact_infoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepBookingsUnconfirmed.bk_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_noNull()
            Me(Me.tabledtRepBookingsUnconfirmed.bk_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepBookingsUnconfirmed.cust_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_noNull()
            Me(Me.tabledtRepBookingsUnconfirmed.cust_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_surnameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepBookingsUnconfirmed.cust_surnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_surnameNull()
            Me(Me.tabledtRepBookingsUnconfirmed.cust_surnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_start_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepBookingsUnconfirmed.bk_start_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_start_dateNull()
            Me(Me.tabledtRepBookingsUnconfirmed.bk_start_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_end_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepBookingsUnconfirmed.bk_end_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_end_dateNull()
            Me(Me.tabledtRepBookingsUnconfirmed.bk_end_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_gross_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepBookingsUnconfirmed.bk_gross_amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_gross_amtNull()
            Me(Me.tabledtRepBookingsUnconfirmed.bk_gross_amtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_telno_homeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepBookingsUnconfirmed.cust_telno_homeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_telno_homeNull()
            Me(Me.tabledtRepBookingsUnconfirmed.cust_telno_homeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_telno_workNull() As Boolean
            Return Me.IsNull(Me.tabledtRepBookingsUnconfirmed.cust_telno_workColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_telno_workNull()
            Me(Me.tabledtRepBookingsUnconfirmed.cust_telno_workColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_telno_mobileNull() As Boolean
            Return Me.IsNull(Me.tabledtRepBookingsUnconfirmed.cust_telno_mobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_telno_mobileNull()
            Me(Me.tabledtRepBookingsUnconfirmed.cust_telno_mobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_contact_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepBookingsUnconfirmed.cust_contact_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_contact_nameNull()
            Me(Me.tabledtRepBookingsUnconfirmed.cust_contact_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_contact_telnoNull() As Boolean
            Return Me.IsNull(Me.tabledtRepBookingsUnconfirmed.cust_contact_telnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_contact_telnoNull()
            Me(Me.tabledtRepBookingsUnconfirmed.cust_contact_telnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_contact2_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepBookingsUnconfirmed.cust_contact2_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_contact2_nameNull()
            Me(Me.tabledtRepBookingsUnconfirmed.cust_contact2_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_contact2_telnoNull() As Boolean
            Return Me.IsNull(Me.tabledtRepBookingsUnconfirmed.cust_contact2_telnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_contact2_telnoNull()
            Me(Me.tabledtRepBookingsUnconfirmed.cust_contact2_telnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscontact_infoNull() As Boolean
            Return Me.IsNull(Me.tabledtRepBookingsUnconfirmed.contact_infoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcontact_infoNull()
            Me(Me.tabledtRepBookingsUnconfirmed.contact_infoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtRepCheckOutBoardingRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepCheckOutBoarding As dtRepCheckOutBoardingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepCheckOutBoarding = CType(Me.Table,dtRepCheckOutBoardingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_surname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.cust_surnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_surname' in table 'dtRepCheckOutBoarding' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.cust_surnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.pet_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_name' in table 'dtRepCheckOutBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.pet_nameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
