' Gives typed read and write access to single columns of one row in the dtRepSales table of a
' typed DataSet, plus paired null checks and null setters. Each member reaches the row's stored
' value through the DataColumn objects exposed by tabledtRepSales and uses the inherited DataRow
' indexer, so all state lives in the owning DataTable rather than in this class. The getters
' convert the stored Object to the declared type and turn an InvalidCastException into a
' StrongTypingException. Because of that, a caller should test the matching Is...Null function
' before reading a column that may hold DBNull. Clearing a column goes through the Set...Null
' subs, since the typed setters cannot express DBNull.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic


Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet

    Partial Public Class dtRepSalesRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Exposes the bk_vat2_amt column as Decimal. The debugger attribute marks this member as
        ''' non-user code, so with Just My Code enabled, stepping passes over it instead of into it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_vat2_amt() As Decimal
            Get
                ' Only InvalidCastException is translated here. Other failures propagate
                ' unchanged, such as DeletedRowInaccessibleException when the row has been deleted
                ' and has no current version.
                Try
                    ' With Option Strict Off, CType from Object to Decimal goes through the Visual
                    ' Basic runtime conversion. A boxed Decimal comes back as is, but DBNull.Value
                    ' cannot be converted and raises InvalidCastException.
                    Return CType(Me(Me.tabledtRepSales.bk_vat2_amtColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The message always names DBNull, but any InvalidCastException from the
                    ' conversion lands here. The original exception is kept as the inner
                    ' exception. For example, reading a freshly loaded row whose bk_vat2_amt is
                    ' DBNull throws this StrongTypingException, while checking Isbk_vat2_amtNull
                    ' first avoids it.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_vat2_amt' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Writing through the indexer checks the value against the column and raises the
                ' table's ColumnChanging and ColumnChanged events. It also moves an Unchanged row
                ' to Modified, or into the proposed version while BeginEdit is open. A Decimal
                ' parameter can never carry DBNull, so Setbk_vat2_amtNull is the only way to clear
                ' this column.
                Me(Me.tabledtRepSales.bk_vat2_amtColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for bk_extra_vat2_amt. It has the same DBNull behaviour as bk_vat2_amt,
        ''' and Isbk_extra_vat2_amtNull is its matching guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_extra_vat2_amt() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabledtRepSales.bk_extra_vat2_amtColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_extra_vat2_amt' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabledtRepSales.bk_extra_vat2_amtColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for bk_disc_vat2. It throws StrongTypingException on DBNull, so test
        ''' Isbk_disc_vat2Null before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_disc_vat2() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabledtRepSales.bk_disc_vat2Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_disc_vat2' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabledtRepSales.bk_disc_vat2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Exposes bk_exported as a Visual Basic Date, which is System.DateTime. A Date cannot hold
        ''' a null, so an unset value shows up only through Isbk_exportedNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_exported() As Date
            Get
                Try
                    ' When the stored value is already a DateTime it passes through unchanged. If
                    ' it were a String, the Option Strict Off conversion would parse it using the
                    ' current culture, and text that cannot be parsed raises InvalidCastException,
                    ' which the catch below then reports.
                    Return CType(Me(Me.tabledtRepSales.bk_exportedColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_exported' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' Assigning Nothing from Visual Basic code passes Date's default,
                ' DateTime.MinValue. That is stored as a real value, not as DBNull, so
                ' Isbk_exportedNull afterwards returns False.
                Me(Me.tabledtRepSales.bk_exportedColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for bk_status. A DBNull value is not mapped to Nothing or to an empty
        ''' string; the read throws instead, so a caller wanting an empty string must test
        ''' Isbk_statusNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_status() As String
            Get
                Try
                    ' The runtime conversion to String turns a non-string stored value into its
                    ' text form, so a boxed 5 would come back as "5". DBNull has no such
                    ' conversion and raises InvalidCastException.
                    Return CType(Me(Me.tabledtRepSales.bk_statusColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_status' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' If the column has a MaxLength set, a longer string is rejected with an
                ' ArgumentException from the DataRow. Otherwise the text is stored as given.
                Me(Me.tabledtRepSales.bk_statusColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same Date pattern as bk_exported. Reading a DBNull here raises StrongTypingException
        ''' rather than returning DateTime.MinValue.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_create_date() As Date
            Get
                Try
                    Return CType(Me(Me.tabledtRepSales.bk_create_dateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_create_date' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tabledtRepSales.bk_create_dateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for bk_memo. It throws StrongTypingException when the column is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_memo() As String
            Get
                Try
                    Return CType(Me(Me.tabledtRepSales.bk_memoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_memo' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtRepSales.bk_memoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' bk_print_ack and the three properties after it share one shape: read-write String
        ''' columns whose getters throw on DBNull and whose setters store the text as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_print_ack() As String
            Get
                Try
                    Return CType(Me(Me.tabledtRepSales.bk_print_ackColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_print_ack' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtRepSales.bk_print_ackColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_print_conf() As String
            Get
                Try
                    Return CType(Me(Me.tabledtRepSales.bk_print_confColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_print_conf' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtRepSales.bk_print_confColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_print_contract() As String
            Get
                Try
                    Return CType(Me(Me.tabledtRepSales.bk_print_contractColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_print_contract' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtRepSales.bk_print_contractColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_print_inv() As String
            Get
                Try
                    Return CType(Me(Me.tabledtRepSales.bk_print_invColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_print_inv' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtRepSales.bk_print_invColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' bk_memo_flag_in and bk_memo_flag_out are independent String columns. Setting one does
        ''' not touch the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_memo_flag_in() As String
            Get
                Try
                    Return CType(Me(Me.tabledtRepSales.bk_memo_flag_inColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_memo_flag_in' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtRepSales.bk_memo_flag_inColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_memo_flag_out() As String
            Get
                Try
                    Return CType(Me(Me.tabledtRepSales.bk_memo_flag_outColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_memo_flag_out' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtRepSales.bk_memo_flag_outColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for bk_archive, following the same rules as the other String properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_archive() As String
            Get
                Try
                    Return CType(Me(Me.tabledtRepSales.bk_archiveColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_archive' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtRepSales.bk_archiveColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Exposes bk_rate_seq as Integer. Under Option Strict Off, a stored Decimal or Double
        ''' would be rounded to even, so 2.5 gives 2 and 3.5 gives 4. A value outside the Int32
        ''' range raises OverflowException, which is not caught here and reaches the caller
        ''' unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_rate_seq() As Integer
            Get
                Try
                    ' DBNull raises InvalidCastException in the Integer conversion, which the
                    ' catch turns into StrongTypingException. It never yields 0.
                    Return CType(Me(Me.tabledtRepSales.bk_rate_seqColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_rate_seq' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' Assigning Nothing to this Integer setter stores 0 as a real value, which
                ' Integer-typed callers cannot tell apart from a genuine 0.
                Me(Me.tabledtRepSales.bk_rate_seqColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer accessor for bk_pickup_no. It has the same conversion and DBNull rules as
        ''' bk_rate_seq.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_pickup_no() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtRepSales.bk_pickup_noColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_pickup_no' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtRepSales.bk_pickup_noColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer accessor for bk_dropoff_no, independent of bk_pickup_no. The two columns are
        ''' read and written separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_dropoff_no() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtRepSales.bk_dropoff_noColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_dropoff_no' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtRepSales.bk_dropoff_noColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for bk_type. It throws on DBNull and stores the text unchanged on write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_type() As String
            Get
                Try
                    Return CType(Me(Me.tabledtRepSales.bk_typeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_type' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtRepSales.bk_typeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' bk_tr_no, bk_ti_no, bk_club_no and bk_ev_no are four separate Integer columns. Each uses
        ''' the same cast-and-translate getter and plain indexer setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_tr_no() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtRepSales.bk_tr_noColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_tr_no' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtRepSales.bk_tr_noColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_ti_no() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtRepSales.bk_ti_noColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_ti_no' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtRepSales.bk_ti_noColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_club_no() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtRepSales.bk_club_noColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_club_no' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtRepSales.bk_club_noColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_ev_no() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtRepSales.bk_ev_noColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_ev_no' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtRepSales.bk_ev_noColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer accessor for bk_ev_places. A stored value outside the Int32 range surfaces as
        ''' OverflowException, not StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_ev_places() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtRepSales.bk_ev_placesColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_ev_places' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtRepSales.bk_ev_placesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for bk_new, following the same DBNull rule as the other String
        ''' properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_new() As String
            Get
                Try
                    Return CType(Me(Me.tabledtRepSales.bk_newColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_new' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtRepSales.bk_newColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' taxreg and the taxtype property below it are String columns without the bk_ prefix, but
        ''' they are read and written exactly like the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property taxreg() As String
            Get
                Try
                    Return CType(Me(Me.tabledtRepSales.taxregColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxreg' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtRepSales.taxregColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property taxtype() As String
            Get
                Try
                    Return CType(Me(Me.tabledtRepSales.taxtypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxtype' in table 'dtRepSales' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtRepSales.taxtypeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DataRow.IsNull returns True only when the stored value is DBNull. It changes no state
        ''' and does not throw on DBNull, which makes it the safe guard before reading the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iscust_surnameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.cust_surnameColumn)
        End Function

        ''' <summary>
        ''' Convert.DBNull is the same object as DBNull.Value. If the column disallows nulls, the
        ''' assignment raises NoNullAllowedException; otherwise the row is marked changed as with
        ''' any other write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setcust_surnameNull()
            Me(Me.tabledtRepSales.cust_surnameColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null check for bk_no. An Integer-style key cannot report a missing value through 0, so
        ''' this test is the only reliable signal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_noColumn)
        End Function

        ''' <summary>
        ''' Clears bk_no to DBNull. Any constraint on the column, such as a unique key or a non-null
        ''' rule, is checked by the DataTable on this write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_noNull()
            Me(Me.tabledtRepSales.bk_noColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null check for bk_cust_no. It returns True for DBNull and False for any stored value,
        ''' including 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_cust_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_cust_noColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_cust_noNull()
            Me(Me.tabledtRepSales.bk_cust_noColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Date columns cannot return null, so this test and the end-date test below are how
        ''' callers distinguish an unset start date from a stored one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_start_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_start_dateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_start_dateNull()
            Me(Me.tabledtRepSales.bk_start_dateColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null check for bk_end_date. It is independent of bk_start_date, so one may be DBNull
        ''' while the other holds a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_end_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_end_dateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_end_dateNull()
            Me(Me.tabledtRepSales.bk_end_dateColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null check for bk_start_time, stored apart from bk_start_date. Clearing one leaves the
        ''' other unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_start_timeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_start_timeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_start_timeNull()
            Me(Me.tabledtRepSales.bk_start_timeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_end_timeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_end_timeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_end_timeNull()
            Me(Me.tabledtRepSales.bk_end_timeColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' For money columns a stored 0 and DBNull differ. A row whose gross amount is 0 returns
        ''' False here, while a row never given an amount returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_gross_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_gross_amtColumn)
        End Function

        ''' <summary>
        ''' Clears bk_gross_amt to DBNull. Afterwards this column holds no value at all, which is
        ''' different from holding 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_gross_amtNull()
            Me(Me.tabledtRepSales.bk_gross_amtColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null check for bk_paid_amt, following the same 0-versus-DBNull distinction as
        ''' bk_gross_amt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_paid_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_paid_amtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_paid_amtNull()
            Me(Me.tabledtRepSales.bk_paid_amtColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null check for bk_vat_amt. It says nothing about bk_vat2_amt, which has its own pair
        ''' further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_vat_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_vat_amtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_vat_amtNull()
            Me(Me.tabledtRepSales.bk_vat_amtColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null check for bk_net_amt. It is independent of the gross and VAT columns, so any mix of
        ''' set and unset values is possible in one row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_net_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_net_amtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_net_amtNull()
            Me(Me.tabledtRepSales.bk_net_amtColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null check for bk_vat_percentage. A stored 0 percent returns False; only DBNull returns
        ''' True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_vat_percentageNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_vat_percentageColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_vat_percentageNull()
            Me(Me.tabledtRepSales.bk_vat_percentageColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null check for bk_amt_outstanding. It returns False once any value, including 0, has
        ''' been written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_amt_outstandingNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_amt_outstandingColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_amt_outstandingNull()
            Me(Me.tabledtRepSales.bk_amt_outstandingColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_extra_net_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_extra_net_amtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_extra_net_amtNull()
            Me(Me.tabledtRepSales.bk_extra_net_amtColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' bk_disc_value, bk_disc_type and bk_disc_total are separate columns, and each has its own
        ''' null pair. Clearing one does not clear the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_disc_valueNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_disc_valueColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_disc_valueNull()
            Me(Me.tabledtRepSales.bk_disc_valueColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_disc_typeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_disc_typeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_disc_typeNull()
            Me(Me.tabledtRepSales.bk_disc_typeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_disc_totalNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_disc_totalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_disc_totalNull()
            Me(Me.tabledtRepSales.bk_disc_totalColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null check for bk_paytype. It is independent of bk_payref below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_paytypeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_paytypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_paytypeNull()
            Me(Me.tabledtRepSales.bk_paytypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_payrefNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_payrefColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_payrefNull()
            Me(Me.tabledtRepSales.bk_payrefColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null check for bk_notes. An empty string stored in the column counts as a value, so this
        ''' returns False for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_notesNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_notesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_notesNull()
            Me(Me.tabledtRepSales.bk_notesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_extra_vat_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_extra_vat_amtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_extra_vat_amtNull()
            Me(Me.tabledtRepSales.bk_extra_vat_amtColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null check for bk_inv_date, the Date-style column paired with bk_inv_no below. Each is
        ''' tested and cleared on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_inv_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_inv_dateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_inv_dateNull()
            Me(Me.tabledtRepSales.bk_inv_dateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_disc_vatNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_disc_vatColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_disc_vatNull()
            Me(Me.tabledtRepSales.bk_disc_vatColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_inv_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_inv_noColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_inv_noNull()
            Me(Me.tabledtRepSales.bk_inv_noColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for the bk_vat2_amt property above. When this returns True, reading bk_vat2_amt
        ''' throws StrongTypingException; when False, the getter returns the stored Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_vat2_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_vat2_amtColumn)
        End Function

        ''' <summary>
        ''' After this call Isbk_vat2_amtNull returns True until the bk_vat2_amt setter writes a
        ''' Decimal again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_vat2_amtNull()
            Me(Me.tabledtRepSales.bk_vat2_amtColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for the bk_extra_vat2_amt property. Test it before reading that property on rows
        ''' that may lack the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_extra_vat2_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_extra_vat2_amtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_extra_vat2_amtNull()
            Me(Me.tabledtRepSales.bk_extra_vat2_amtColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for the bk_disc_vat2 property. It returns True exactly in the case where that
        ''' getter would throw for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_disc_vat2Null() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_disc_vat2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_disc_vat2Null()
            Me(Me.tabledtRepSales.bk_disc_vat2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for bk_exported. Because its Date getter throws on DBNull, this test decides
        ''' whether the property may be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_exportedNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_exportedColumn)
        End Function

        ''' <summary>
        ''' Returns bk_exported to the null state. A later write of DateTime.MinValue would count as
        ''' a value, not as null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_exportedNull()
            Me(Me.tabledtRepSales.bk_exportedColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for bk_status. It returns False for an empty string, which the getter returns
        ''' normally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_statusNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_statusColumn)
        End Function

        ''' <summary>
        ''' Clears bk_status to DBNull. Reading bk_status afterwards throws StrongTypingException
        ''' until a string is written again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_statusNull()
            Me(Me.tabledtRepSales.bk_statusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
