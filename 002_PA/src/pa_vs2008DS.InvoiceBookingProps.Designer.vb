Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepStatementRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_dateNull()
            Me(Me.tabledtRepStatement.s_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepStatement.s_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_descNull()
            Me(Me.tabledtRepStatement.s_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_inv_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepStatement.bk_inv_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_inv_noNull()
            Me(Me.tabledtRepStatement.bk_inv_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_statusNull() As Boolean
            Return Me.IsNull(Me.tabledtRepStatement.bk_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_statusNull()
            Me(Me.tabledtRepStatement.bk_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispay_refNull() As Boolean
            Return Me.IsNull(Me.tabledtRepStatement.pay_refColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpay_refNull()
            Me(Me.tabledtRepStatement.pay_refColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispay_typeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepStatement.pay_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpay_typeNull()
            Me(Me.tabledtRepStatement.pay_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_amountNull() As Boolean
            Return Me.IsNull(Me.tabledtRepStatement.s_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_amountNull()
            Me(Me.tabledtRepStatement.s_amountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtRepInvoiceRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepInvoice As dtRepInvoiceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepInvoice = CType(Me.Table,dtRepInvoiceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_no' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_cust_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_cust_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_cust_no' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_cust_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_start_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_start_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_start_date' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_start_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_end_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_end_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_end_date' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_end_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_start_time() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_start_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_start_time' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_start_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_end_time() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_end_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_end_time' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_end_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_gross_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_gross_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_gross_amt' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_gross_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_paid_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_paid_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_paid_amt' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_paid_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_vat_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_vat_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_vat_amt' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_vat_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_net_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_net_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_net_amt' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_net_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_vat_percentage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_vat_percentageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_vat_percentage' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_vat_percentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_amt_outstanding() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_amt_outstandingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_amt_outstanding' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_amt_outstandingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_extra_net_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_extra_net_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_extra_net_amt' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_extra_net_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_disc_value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_disc_valueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_disc_value' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_disc_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_disc_type() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_disc_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_disc_type' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_disc_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_disc_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_disc_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_disc_total' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_disc_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_paytype() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_paytypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_paytype' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_paytypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_payref() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_payrefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_payref' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_payrefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_notes' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_extra_vat_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_extra_vat_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_extra_vat_amt' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_extra_vat_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_inv_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_inv_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_inv_date' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_inv_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_disc_vat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_disc_vatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_disc_vat' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_disc_vatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_inv_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_inv_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_inv_no' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_inv_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_vat2_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_vat2_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_vat2_amt' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_vat2_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_extra_vat2_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_extra_vat2_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_extra_vat2_amt' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_extra_vat2_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_disc_vat2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_disc_vat2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_disc_vat2' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_disc_vat2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_exported() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_exportedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_exported' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_exportedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_status() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_status' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_create_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_create_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_create_date' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_create_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_memo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_memoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_memo' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_memoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_print_ack() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_print_ackColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_print_ack' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_print_ackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_print_conf() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_print_confColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_print_conf' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_print_confColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_print_contract() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_print_contractColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_print_contract' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_print_contractColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_print_inv() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_print_invColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_print_inv' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_print_invColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_memo_flag_in() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_memo_flag_inColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_memo_flag_in' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_memo_flag_inColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_memo_flag_out() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_memo_flag_outColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_memo_flag_out' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_memo_flag_outColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_archive() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_archiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_archive' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_archiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_rate_seq() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepInvoice.bk_rate_seqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_rate_seq' in table 'dtRepInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepInvoice.bk_rate_seqColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
