Option Strict Off
Option Explicit On

Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepCustSpendRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_type() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCustSpend.bk_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_type' in table 'dtRepCustSpend' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCustSpend.bk_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bookings() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCustSpend.bookingsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bookings' in table 'dtRepCustSpend' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCustSpend.bookingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bkgrossamt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCustSpend.bkgrossamtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bkgrossamt' in table 'dtRepCustSpend' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCustSpend.bkgrossamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCustSpend.cust_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_no' in table 'dtRepCustSpend' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCustSpend.cust_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_surname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCustSpend.cust_surnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_surname' in table 'dtRepCustSpend' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCustSpend.cust_surnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_typeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCustSpend.bk_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_typeNull()
            Me(Me.tabledtRepCustSpend.bk_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbookingsNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCustSpend.bookingsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbookingsNull()
            Me(Me.tabledtRepCustSpend.bookingsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbkgrossamtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCustSpend.bkgrossamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbkgrossamtNull()
            Me(Me.tabledtRepCustSpend.bkgrossamtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCustSpend.cust_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_noNull()
            Me(Me.tabledtRepCustSpend.cust_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_surnameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCustSpend.cust_surnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_surnameNull()
            Me(Me.tabledtRepCustSpend.cust_surnameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtRepClubsRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepClubs As dtRepClubsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepClubs = CType(Me.Table,dtRepClubsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepClubs.pet_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_name' in table 'dtRepClubs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepClubs.pet_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_surname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepClubs.cust_surnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_surname' in table 'dtRepClubs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepClubs.cust_surnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_contact() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepClubs.cust_contactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_contact' in table 'dtRepClubs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepClubs.cust_contactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property club_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepClubs.club_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'club_no' in table 'dtRepClubs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepClubs.club_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property club_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepClubs.club_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'club_name' in table 'dtRepClubs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepClubs.club_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepClubs.pet_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_nameNull()
            Me(Me.tabledtRepClubs.pet_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_surnameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepClubs.cust_surnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_surnameNull()
            Me(Me.tabledtRepClubs.cust_surnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_contactNull() As Boolean
            Return Me.IsNull(Me.tabledtRepClubs.cust_contactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_contactNull()
            Me(Me.tabledtRepClubs.cust_contactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclub_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepClubs.club_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclub_noNull()
            Me(Me.tabledtRepClubs.club_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclub_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepClubs.club_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclub_nameNull()
            Me(Me.tabledtRepClubs.club_nameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtRepDebtorsRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepDebtors As dtRepDebtorsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepDebtors = CType(Me.Table,dtRepDebtorsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepDebtors.bk_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_no' in table 'dtRepDebtors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepDebtors.bk_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_surname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepDebtors.cust_surnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_surname' in table 'dtRepDebtors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepDebtors.cust_surnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_title() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepDebtors.cust_titleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_title' in table 'dtRepDebtors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepDebtors.cust_titleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_forename() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepDebtors.cust_forenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_forename' in table 'dtRepDebtors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepDebtors.cust_forenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_paid_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepDebtors.bk_paid_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_paid_amt' in table 'dtRepDebtors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepDebtors.bk_paid_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_amt_outstanding() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepDebtors.bk_amt_outstandingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_amt_outstanding' in table 'dtRepDebtors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepDebtors.bk_amt_outstandingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_inv_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepDebtors.bk_inv_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_inv_date' in table 'dtRepDebtors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepDebtors.bk_inv_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_status() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepDebtors.bk_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_status' in table 'dtRepDebtors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepDebtors.bk_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_addr1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepDebtors.cust_addr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_addr1' in table 'dtRepDebtors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepDebtors.cust_addr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_addr2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepDebtors.cust_addr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_addr2' in table 'dtRepDebtors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepDebtors.cust_addr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_addr2a() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepDebtors.cust_addr2aColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_addr2a' in table 'dtRepDebtors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepDebtors.cust_addr2aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_addr2b() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepDebtors.cust_addr2bColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_addr2b' in table 'dtRepDebtors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepDebtors.cust_addr2bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_addr3() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepDebtors.cust_addr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_addr3' in table 'dtRepDebtors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepDebtors.cust_addr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_postcode() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepDebtors.cust_postcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_postcode' in table 'dtRepDebtors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepDebtors.cust_postcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_telno_home() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepDebtors.cust_telno_homeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_telno_home' in table 'dtRepDebtors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepDebtors.cust_telno_homeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepDebtors.bk_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_noNull()
            Me(Me.tabledtRepDebtors.bk_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_surnameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepDebtors.cust_surnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_surnameNull()
            Me(Me.tabledtRepDebtors.cust_surnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_titleNull() As Boolean
            Return Me.IsNull(Me.tabledtRepDebtors.cust_titleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_titleNull()
            Me(Me.tabledtRepDebtors.cust_titleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_forenameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepDebtors.cust_forenameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_forenameNull()
            Me(Me.tabledtRepDebtors.cust_forenameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_paid_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepDebtors.bk_paid_amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_paid_amtNull()
            Me(Me.tabledtRepDebtors.bk_paid_amtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_amt_outstandingNull() As Boolean
            Return Me.IsNull(Me.tabledtRepDebtors.bk_amt_outstandingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_amt_outstandingNull()
            Me(Me.tabledtRepDebtors.bk_amt_outstandingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_inv_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepDebtors.bk_inv_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_inv_dateNull()
            Me(Me.tabledtRepDebtors.bk_inv_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_statusNull() As Boolean
            Return Me.IsNull(Me.tabledtRepDebtors.bk_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_statusNull()
            Me(Me.tabledtRepDebtors.bk_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_addr1Null() As Boolean
            Return Me.IsNull(Me.tabledtRepDebtors.cust_addr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_addr1Null()
            Me(Me.tabledtRepDebtors.cust_addr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_addr2Null() As Boolean
            Return Me.IsNull(Me.tabledtRepDebtors.cust_addr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_addr2Null()
            Me(Me.tabledtRepDebtors.cust_addr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_addr2aNull() As Boolean
            Return Me.IsNull(Me.tabledtRepDebtors.cust_addr2aColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_addr2aNull()
            Me(Me.tabledtRepDebtors.cust_addr2aColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_addr2bNull() As Boolean
            Return Me.IsNull(Me.tabledtRepDebtors.cust_addr2bColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_addr2bNull()
            Me(Me.tabledtRepDebtors.cust_addr2bColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_addr3Null() As Boolean
            Return Me.IsNull(Me.tabledtRepDebtors.cust_addr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_addr3Null()
            Me(Me.tabledtRepDebtors.cust_addr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_postcodeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepDebtors.cust_postcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_postcodeNull()
            Me(Me.tabledtRepDebtors.cust_postcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_telno_homeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepDebtors.cust_telno_homeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_telno_homeNull()
            Me(Me.tabledtRepDebtors.cust_telno_homeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtRepDiaryScheduleRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepDiarySchedule As dtRepDiaryScheduleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepDiarySchedule = CType(Me.Table,dtRepDiaryScheduleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property res_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepDiarySchedule.res_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'res_desc' in table 'dtRepDiarySchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepDiarySchedule.res_descColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
