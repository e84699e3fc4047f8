Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepMovementsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro_dateNull()
            Me(Me.tabledtRepMovements.ro_dateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtRepNewCustomersRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepNewCustomers As dtRepNewCustomersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepNewCustomers = CType(Me.Table,dtRepNewCustomersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property src_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepNewCustomers.src_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'src_desc' in table 'dtRepNewCustomers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepNewCustomers.src_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property count_cust_src() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepNewCustomers.count_cust_srcColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'count_cust_src' in table 'dtRepNewCustomers' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepNewCustomers.count_cust_srcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property booked() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepNewCustomers.bookedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'booked' in table 'dtRepNewCustomers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepNewCustomers.bookedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property totalspend() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepNewCustomers.totalspendColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totalspend' in table 'dtRepNewCustomers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepNewCustomers.totalspendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrc_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepNewCustomers.src_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrc_descNull()
            Me(Me.tabledtRepNewCustomers.src_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscount_cust_srcNull() As Boolean
            Return Me.IsNull(Me.tabledtRepNewCustomers.count_cust_srcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcount_cust_srcNull()
            Me(Me.tabledtRepNewCustomers.count_cust_srcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbookedNull() As Boolean
            Return Me.IsNull(Me.tabledtRepNewCustomers.bookedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbookedNull()
            Me(Me.tabledtRepNewCustomers.bookedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotalspendNull() As Boolean
            Return Me.IsNull(Me.tabledtRepNewCustomers.totalspendColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotalspendNull()
            Me(Me.tabledtRepNewCustomers.totalspendColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtRepNewCustTotalsRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepNewCustTotals As dtRepNewCustTotalsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepNewCustTotals = CType(Me.Table,dtRepNewCustTotalsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property booked() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepNewCustTotals.bookedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'booked' in table 'dtRepNewCustTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepNewCustTotals.bookedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_type() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepNewCustTotals.bk_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_type' in table 'dtRepNewCustTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepNewCustTotals.bk_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bkgrossamt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepNewCustTotals.bkgrossamtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bkgrossamt' in table 'dtRepNewCustTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepNewCustTotals.bkgrossamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbookedNull() As Boolean
            Return Me.IsNull(Me.tabledtRepNewCustTotals.bookedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbookedNull()
            Me(Me.tabledtRepNewCustTotals.bookedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_typeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepNewCustTotals.bk_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_typeNull()
            Me(Me.tabledtRepNewCustTotals.bk_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbkgrossamtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepNewCustTotals.bkgrossamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbkgrossamtNull()
            Me(Me.tabledtRepNewCustTotals.bkgrossamtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtRepPaymentsRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepPayments As dtRepPaymentsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepPayments = CType(Me.Table,dtRepPaymentsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_type() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepPayments.bk_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_type' in table 'dtRepPayments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepPayments.bk_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_surname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepPayments.cust_surnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_surname' in table 'dtRepPayments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepPayments.cust_surnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_inv_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepPayments.bk_inv_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_inv_no' in table 'dtRepPayments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepPayments.bk_inv_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_inv_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepPayments.bk_inv_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_inv_date' in table 'dtRepPayments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepPayments.bk_inv_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pay_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepPayments.pay_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pay_date' in table 'dtRepPayments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepPayments.pay_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pay_type() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepPayments.pay_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pay_type' in table 'dtRepPayments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepPayments.pay_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pay_ref() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepPayments.pay_refColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pay_ref' in table 'dtRepPayments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepPayments.pay_refColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pay_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepPayments.pay_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pay_amount' in table 'dtRepPayments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepPayments.pay_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pay_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepPayments.pay_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pay_no' in table 'dtRepPayments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepPayments.pay_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_typeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepPayments.bk_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_typeNull()
            Me(Me.tabledtRepPayments.bk_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_surnameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepPayments.cust_surnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_surnameNull()
            Me(Me.tabledtRepPayments.cust_surnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_inv_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepPayments.bk_inv_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_inv_noNull()
            Me(Me.tabledtRepPayments.bk_inv_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_inv_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepPayments.bk_inv_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_inv_dateNull()
            Me(Me.tabledtRepPayments.bk_inv_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispay_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepPayments.pay_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpay_dateNull()
            Me(Me.tabledtRepPayments.pay_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispay_typeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepPayments.pay_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpay_typeNull()
            Me(Me.tabledtRepPayments.pay_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispay_refNull() As Boolean
            Return Me.IsNull(Me.tabledtRepPayments.pay_refColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpay_refNull()
            Me(Me.tabledtRepPayments.pay_refColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispay_amountNull() As Boolean
            Return Me.IsNull(Me.tabledtRepPayments.pay_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpay_amountNull()
            Me(Me.tabledtRepPayments.pay_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispay_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepPayments.pay_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpay_noNull()
            Me(Me.tabledtRepPayments.pay_noColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtRepPaymentSummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepPaymentSummary As dtRepPaymentSummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepPaymentSummary = CType(Me.Table,dtRepPaymentSummaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_type() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepPaymentSummary.bk_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_type' in table 'dtRepPaymentSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepPaymentSummary.bk_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pay_type() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepPaymentSummary.pay_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pay_type' in table 'dtRepPaymentSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepPaymentSummary.pay_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pay_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepPaymentSummary.pay_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pay_amount' in table 'dtRepPaymentSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepPaymentSummary.pay_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_typeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepPaymentSummary.bk_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_typeNull()
            Me(Me.tabledtRepPaymentSummary.bk_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispay_typeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepPaymentSummary.pay_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpay_typeNull()
            Me(Me.tabledtRepPaymentSummary.pay_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispay_amountNull() As Boolean
            Return Me.IsNull(Me.tabledtRepPaymentSummary.pay_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpay_amountNull()
            Me(Me.tabledtRepPaymentSummary.pay_amountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtRepRunCardRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepRunCard As dtRepRunCardDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepRunCard = CType(Me.Table,dtRepRunCardDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_surname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_surnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_surname' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_surnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_forename() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_forenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_forename' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_forenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_company_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_company_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_company_name' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_company_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_addr1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_addr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_addr1' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_addr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_addr2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_addr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_addr2' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_addr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_addr3() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_addr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_addr3' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_addr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_postcode() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_postcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_postcode' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_postcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_telno_home() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.cust_telno_homeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_telno_home' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.cust_telno_homeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
