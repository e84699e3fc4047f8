Option Strict Off
Option Explicit On

Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepRunSummaryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunSummary.ro_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_date' in table 'dtRepRunSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunSummary.ro_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property count_ro_pet() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunSummary.count_ro_petColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'count_ro_pet' in table 'dtRepRunSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunSummary.count_ro_petColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrun_codeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunSummary.run_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrun_codeNull()
            Me(Me.tabledtRepRunSummary.run_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunSummary.ro_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro_dateNull()
            Me(Me.tabledtRepRunSummary.ro_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscount_ro_petNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunSummary.count_ro_petColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcount_ro_petNull()
            Me(Me.tabledtRepRunSummary.count_ro_petColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtRepRunOverloadRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepRunOverload As dtRepRunOverloadDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepRunOverload = CType(Me.Table,dtRepRunOverloadDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunOverload.ro_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_date' in table 'dtRepRunOverload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunOverload.ro_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property spec_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunOverload.spec_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spec_desc' in table 'dtRepRunOverload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunOverload.spec_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunOverload.run_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_code' in table 'dtRepRunOverload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunOverload.run_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_no1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunOverload.bk_no1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_no1' in table 'dtRepRunOverload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunOverload.bk_no1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_surname1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunOverload.cust_surname1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_surname1' in table 'dtRepRunOverload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunOverload.cust_surname1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_name1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunOverload.pet_name1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_name1' in table 'dtRepRunOverload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunOverload.pet_name1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_no2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunOverload.bk_no2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_no2' in table 'dtRepRunOverload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunOverload.bk_no2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_surname2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunOverload.cust_surname2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_surname2' in table 'dtRepRunOverload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunOverload.cust_surname2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_name2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunOverload.pet_name2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_name2' in table 'dtRepRunOverload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunOverload.pet_name2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunOverload.ro_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro_dateNull()
            Me(Me.tabledtRepRunOverload.ro_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isspec_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunOverload.spec_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setspec_descNull()
            Me(Me.tabledtRepRunOverload.spec_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrun_codeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunOverload.run_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrun_codeNull()
            Me(Me.tabledtRepRunOverload.run_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_no1Null() As Boolean
            Return Me.IsNull(Me.tabledtRepRunOverload.bk_no1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_no1Null()
            Me(Me.tabledtRepRunOverload.bk_no1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_surname1Null() As Boolean
            Return Me.IsNull(Me.tabledtRepRunOverload.cust_surname1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_surname1Null()
            Me(Me.tabledtRepRunOverload.cust_surname1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_name1Null() As Boolean
            Return Me.IsNull(Me.tabledtRepRunOverload.pet_name1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_name1Null()
            Me(Me.tabledtRepRunOverload.pet_name1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_no2Null() As Boolean
            Return Me.IsNull(Me.tabledtRepRunOverload.bk_no2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_no2Null()
            Me(Me.tabledtRepRunOverload.bk_no2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_surname2Null() As Boolean
            Return Me.IsNull(Me.tabledtRepRunOverload.cust_surname2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_surname2Null()
            Me(Me.tabledtRepRunOverload.cust_surname2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_name2Null() As Boolean
            Return Me.IsNull(Me.tabledtRepRunOverload.pet_name2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_name2Null()
            Me(Me.tabledtRepRunOverload.pet_name2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtRepSalesRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepSales As dtRepSalesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepSales = CType(Me.Table,dtRepSalesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_surname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepSales.cust_surnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_surname' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepSales.cust_surnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepSales.bk_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_no' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepSales.bk_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_cust_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepSales.bk_cust_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_cust_no' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepSales.bk_cust_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_start_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepSales.bk_start_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_start_date' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepSales.bk_start_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_end_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepSales.bk_end_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_end_date' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepSales.bk_end_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_start_time() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepSales.bk_start_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_start_time' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepSales.bk_start_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_end_time() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepSales.bk_end_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_end_time' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepSales.bk_end_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_gross_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepSales.bk_gross_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_gross_amt' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepSales.bk_gross_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_paid_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepSales.bk_paid_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_paid_amt' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepSales.bk_paid_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_vat_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepSales.bk_vat_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_vat_amt' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepSales.bk_vat_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_net_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepSales.bk_net_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_net_amt' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepSales.bk_net_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_vat_percentage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepSales.bk_vat_percentageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_vat_percentage' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepSales.bk_vat_percentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_amt_outstanding() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepSales.bk_amt_outstandingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_amt_outstanding' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepSales.bk_amt_outstandingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_extra_net_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepSales.bk_extra_net_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_extra_net_amt' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepSales.bk_extra_net_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_disc_value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepSales.bk_disc_valueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_disc_value' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepSales.bk_disc_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_disc_type() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepSales.bk_disc_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_disc_type' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepSales.bk_disc_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_disc_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepSales.bk_disc_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_disc_total' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepSales.bk_disc_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_paytype() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepSales.bk_paytypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_paytype' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepSales.bk_paytypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_payref() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepSales.bk_payrefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_payref' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepSales.bk_payrefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepSales.bk_notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_notes' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepSales.bk_notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_extra_vat_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepSales.bk_extra_vat_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_extra_vat_amt' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepSales.bk_extra_vat_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_inv_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepSales.bk_inv_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_inv_date' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepSales.bk_inv_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_disc_vat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepSales.bk_disc_vatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_disc_vat' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepSales.bk_disc_vatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_inv_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepSales.bk_inv_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_inv_no' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepSales.bk_inv_noColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
