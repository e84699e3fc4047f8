Option Strict Off
Option Explicit On

Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepDiaryScheduleRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_title() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepDiarySchedule.cust_titleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_title' in table 'dtRepDiarySchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepDiarySchedule.cust_titleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_surname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepDiarySchedule.cust_surnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_surname' in table 'dtRepDiarySchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepDiarySchedule.cust_surnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepDiarySchedule.pet_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_name' in table 'dtRepDiarySchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepDiarySchedule.pet_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property spec_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepDiarySchedule.spec_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spec_desc' in table 'dtRepDiarySchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepDiarySchedule.spec_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property breed_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepDiarySchedule.breed_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'breed_desc' in table 'dtRepDiarySchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepDiarySchedule.breed_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d_start_time() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepDiarySchedule.d_start_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd_start_time' in table 'dtRepDiarySchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepDiarySchedule.d_start_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d_end_time() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepDiarySchedule.d_end_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd_end_time' in table 'dtRepDiarySchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepDiarySchedule.d_end_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d_desc() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabledtRepDiarySchedule.d_descColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd_desc' in table 'dtRepDiarySchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepDiarySchedule.d_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isres_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepDiarySchedule.res_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setres_descNull()
            Me(Me.tabledtRepDiarySchedule.res_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_titleNull() As Boolean
            Return Me.IsNull(Me.tabledtRepDiarySchedule.cust_titleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_titleNull()
            Me(Me.tabledtRepDiarySchedule.cust_titleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_surnameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepDiarySchedule.cust_surnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_surnameNull()
            Me(Me.tabledtRepDiarySchedule.cust_surnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepDiarySchedule.pet_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_nameNull()
            Me(Me.tabledtRepDiarySchedule.pet_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isspec_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepDiarySchedule.spec_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setspec_descNull()
            Me(Me.tabledtRepDiarySchedule.spec_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbreed_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepDiarySchedule.breed_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbreed_descNull()
            Me(Me.tabledtRepDiarySchedule.breed_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd_start_timeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepDiarySchedule.d_start_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd_start_timeNull()
            Me(Me.tabledtRepDiarySchedule.d_start_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd_end_timeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepDiarySchedule.d_end_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd_end_timeNull()
            Me(Me.tabledtRepDiarySchedule.d_end_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepDiarySchedule.d_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd_descNull()
            Me(Me.tabledtRepDiarySchedule.d_descColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtRepEventsRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepEvents As dtRepEventsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepEvents = CType(Me.Table,dtRepEventsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_title() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepEvents.cust_titleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_title' in table 'dtRepEvents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepEvents.cust_titleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_surname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepEvents.cust_surnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_surname' in table 'dtRepEvents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepEvents.cust_surnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_ev_places() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepEvents.bk_ev_placesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_ev_places' in table 'dtRepEvents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepEvents.bk_ev_placesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_ev_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepEvents.bk_ev_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_ev_no' in table 'dtRepEvents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepEvents.bk_ev_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ev_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepEvents.ev_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ev_name' in table 'dtRepEvents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepEvents.ev_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_gross_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepEvents.bk_gross_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_gross_amt' in table 'dtRepEvents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepEvents.bk_gross_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_paid_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepEvents.bk_paid_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_paid_amt' in table 'dtRepEvents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepEvents.bk_paid_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_amt_outstanding() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepEvents.bk_amt_outstandingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_amt_outstanding' in table 'dtRepEvents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepEvents.bk_amt_outstandingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_titleNull() As Boolean
            Return Me.IsNull(Me.tabledtRepEvents.cust_titleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_titleNull()
            Me(Me.tabledtRepEvents.cust_titleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_surnameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepEvents.cust_surnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_surnameNull()
            Me(Me.tabledtRepEvents.cust_surnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_ev_placesNull() As Boolean
            Return Me.IsNull(Me.tabledtRepEvents.bk_ev_placesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_ev_placesNull()
            Me(Me.tabledtRepEvents.bk_ev_placesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_ev_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepEvents.bk_ev_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_ev_noNull()
            Me(Me.tabledtRepEvents.bk_ev_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isev_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepEvents.ev_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setev_nameNull()
            Me(Me.tabledtRepEvents.ev_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_gross_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepEvents.bk_gross_amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_gross_amtNull()
            Me(Me.tabledtRepEvents.bk_gross_amtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_paid_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepEvents.bk_paid_amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_paid_amtNull()
            Me(Me.tabledtRepEvents.bk_paid_amtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_amt_outstandingNull() As Boolean
            Return Me.IsNull(Me.tabledtRepEvents.bk_amt_outstandingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_amt_outstandingNull()
            Me(Me.tabledtRepEvents.bk_amt_outstandingColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtRepTestRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepTest As dtRepTestDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepTest = CType(Me.Table,dtRepTestDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_title() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepTest.cust_titleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_title' in table 'dtRepTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepTest.cust_titleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_surname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepTest.cust_surnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_surname' in table 'dtRepTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepTest.cust_surnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_ev_places() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepTest.bk_ev_placesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_ev_places' in table 'dtRepTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepTest.bk_ev_placesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_ev_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepTest.bk_ev_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_ev_no' in table 'dtRepTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepTest.bk_ev_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ev_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepTest.ev_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ev_name' in table 'dtRepTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepTest.ev_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_gross_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepTest.bk_gross_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_gross_amt' in table 'dtRepTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepTest.bk_gross_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_paid_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepTest.bk_paid_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_paid_amt' in table 'dtRepTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepTest.bk_paid_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_amt_outstanding() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepTest.bk_amt_outstandingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_amt_outstanding' in table 'dtRepTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepTest.bk_amt_outstandingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ev_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepTest.ev_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ev_date' in table 'dtRepTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepTest.ev_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_titleNull() As Boolean
            Return Me.IsNull(Me.tabledtRepTest.cust_titleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_titleNull()
            Me(Me.tabledtRepTest.cust_titleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_surnameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepTest.cust_surnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_surnameNull()
            Me(Me.tabledtRepTest.cust_surnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_ev_placesNull() As Boolean
            Return Me.IsNull(Me.tabledtRepTest.bk_ev_placesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_ev_placesNull()
            Me(Me.tabledtRepTest.bk_ev_placesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_ev_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepTest.bk_ev_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_ev_noNull()
            Me(Me.tabledtRepTest.bk_ev_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isev_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepTest.ev_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setev_nameNull()
            Me(Me.tabledtRepTest.ev_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_gross_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepTest.bk_gross_amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_gross_amtNull()
            Me(Me.tabledtRepTest.bk_gross_amtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_paid_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepTest.bk_paid_amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_paid_amtNull()
            Me(Me.tabledtRepTest.bk_paid_amtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_amt_outstandingNull() As Boolean
            Return Me.IsNull(Me.tabledtRepTest.bk_amt_outstandingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_amt_outstandingNull()
            Me(Me.tabledtRepTest.bk_amt_outstandingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isev_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepTest.ev_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setev_dateNull()
            Me(Me.tabledtRepTest.ev_dateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtRepCustomRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepCustom As dtRepCustomDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepCustom = CType(Me.Table,dtRepCustomDataTable)
        End Sub
        
    End Class
    
End Class
End Namespace
