Option Strict Off
Option Explicit On

Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepTasksRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ReminderInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepTasks.ReminderInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReminderInfo' in table 'dtRepTasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepTasks.ReminderInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ResourceID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepTasks.ResourceIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResourceID' in table 'dtRepTasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepTasks.ResourceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property StartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepTasks.StartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartTime' in table 'dtRepTasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepTasks.StartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepTasks.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'dtRepTasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepTasks.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Subject() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepTasks.SubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Subject' in table 'dtRepTasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepTasks.SubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EventType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepTasks.EventTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventType' in table 'dtRepTasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepTasks.EventTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAllDayNull() As Boolean
            Return Me.IsNull(Me.tabledtRepTasks.AllDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAllDayNull()
            Me(Me.tabledtRepTasks.AllDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabledtRepTasks.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDescriptionNull()
            Me(Me.tabledtRepTasks.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEndTimeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepTasks.EndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEndTimeNull()
            Me(Me.tabledtRepTasks.EndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLabelNull() As Boolean
            Return Me.IsNull(Me.tabledtRepTasks.LabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLabelNull()
            Me(Me.tabledtRepTasks.LabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLocationNull() As Boolean
            Return Me.IsNull(Me.tabledtRepTasks.LocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLocationNull()
            Me(Me.tabledtRepTasks.LocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRecurrenceInfoNull() As Boolean
            Return Me.IsNull(Me.tabledtRepTasks.RecurrenceInfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRecurrenceInfoNull()
            Me(Me.tabledtRepTasks.RecurrenceInfoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsReminderInfoNull() As Boolean
            Return Me.IsNull(Me.tabledtRepTasks.ReminderInfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetReminderInfoNull()
            Me(Me.tabledtRepTasks.ReminderInfoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsResourceIDNull() As Boolean
            Return Me.IsNull(Me.tabledtRepTasks.ResourceIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetResourceIDNull()
            Me(Me.tabledtRepTasks.ResourceIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsStartTimeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepTasks.StartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetStartTimeNull()
            Me(Me.tabledtRepTasks.StartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tabledtRepTasks.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetStatusNull()
            Me(Me.tabledtRepTasks.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSubjectNull() As Boolean
            Return Me.IsNull(Me.tabledtRepTasks.SubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSubjectNull()
            Me(Me.tabledtRepTasks.SubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEventTypeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepTasks.EventTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEventTypeNull()
            Me(Me.tabledtRepTasks.EventTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtRepVetsRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepVets As dtRepVetsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepVets = CType(Me.Table,dtRepVetsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_no() As Integer
            Get
                Return CType(Me(Me.tabledtRepVets.vet_noColumn),Integer)
            End Get
            Set
                Me(Me.tabledtRepVets.vet_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_practice_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepVets.vet_practice_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_practice_name' in table 'dtRepVets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepVets.vet_practice_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_addr1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepVets.vet_addr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_addr1' in table 'dtRepVets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepVets.vet_addr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_addr2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepVets.vet_addr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_addr2' in table 'dtRepVets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepVets.vet_addr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_addr3() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepVets.vet_addr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_addr3' in table 'dtRepVets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepVets.vet_addr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_postcode() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepVets.vet_postcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_postcode' in table 'dtRepVets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepVets.vet_postcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_telno_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepVets.vet_telno_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_telno_1' in table 'dtRepVets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepVets.vet_telno_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_telno_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepVets.vet_telno_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_telno_2' in table 'dtRepVets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepVets.vet_telno_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_faxno() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepVets.vet_faxnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_faxno' in table 'dtRepVets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepVets.vet_faxnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepVets.vet_notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_notes' in table 'dtRepVets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepVets.vet_notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_addr2a() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepVets.vet_addr2aColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_addr2a' in table 'dtRepVets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepVets.vet_addr2aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_addr2b() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepVets.vet_addr2bColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_addr2b' in table 'dtRepVets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepVets.vet_addr2bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_email() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepVets.vet_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_email' in table 'dtRepVets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepVets.vet_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_website() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepVets.vet_websiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_website' in table 'dtRepVets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepVets.vet_websiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_practice_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepVets.vet_practice_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_practice_nameNull()
            Me(Me.tabledtRepVets.vet_practice_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_addr1Null() As Boolean
            Return Me.IsNull(Me.tabledtRepVets.vet_addr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_addr1Null()
            Me(Me.tabledtRepVets.vet_addr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_addr2Null() As Boolean
            Return Me.IsNull(Me.tabledtRepVets.vet_addr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_addr2Null()
            Me(Me.tabledtRepVets.vet_addr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_addr3Null() As Boolean
            Return Me.IsNull(Me.tabledtRepVets.vet_addr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_addr3Null()
            Me(Me.tabledtRepVets.vet_addr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_postcodeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepVets.vet_postcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_postcodeNull()
            Me(Me.tabledtRepVets.vet_postcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_telno_1Null() As Boolean
            Return Me.IsNull(Me.tabledtRepVets.vet_telno_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_telno_1Null()
            Me(Me.tabledtRepVets.vet_telno_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_telno_2Null() As Boolean
            Return Me.IsNull(Me.tabledtRepVets.vet_telno_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_telno_2Null()
            Me(Me.tabledtRepVets.vet_telno_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_faxnoNull() As Boolean
            Return Me.IsNull(Me.tabledtRepVets.vet_faxnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_faxnoNull()
            Me(Me.tabledtRepVets.vet_faxnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_notesNull() As Boolean
            Return Me.IsNull(Me.tabledtRepVets.vet_notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_notesNull()
            Me(Me.tabledtRepVets.vet_notesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_addr2aNull() As Boolean
            Return Me.IsNull(Me.tabledtRepVets.vet_addr2aColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_addr2aNull()
            Me(Me.tabledtRepVets.vet_addr2aColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_addr2bNull() As Boolean
            Return Me.IsNull(Me.tabledtRepVets.vet_addr2bColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_addr2bNull()
            Me(Me.tabledtRepVets.vet_addr2bColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_emailNull() As Boolean
            Return Me.IsNull(Me.tabledtRepVets.vet_emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_emailNull()
            Me(Me.tabledtRepVets.vet_emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_websiteNull() As Boolean
            Return Me.IsNull(Me.tabledtRepVets.vet_websiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_websiteNull()
            Me(Me.tabledtRepVets.vet_websiteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtRepStatementRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepStatement As dtRepStatementDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepStatement = CType(Me.Table,dtRepStatementDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_type() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepStatement.s_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_type' in table 'dtRepStatement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepStatement.s_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepStatement.s_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_date' in table 'dtRepStatement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepStatement.s_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepStatement.s_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_desc' in table 'dtRepStatement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepStatement.s_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_inv_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepStatement.bk_inv_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_inv_no' in table 'dtRepStatement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepStatement.bk_inv_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_status() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepStatement.bk_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_status' in table 'dtRepStatement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepStatement.bk_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pay_ref() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepStatement.pay_refColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pay_ref' in table 'dtRepStatement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepStatement.pay_refColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pay_type() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepStatement.pay_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pay_type' in table 'dtRepStatement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepStatement.pay_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepStatement.s_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_amount' in table 'dtRepStatement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepStatement.s_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_typeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepStatement.s_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_typeNull()
            Me(Me.tabledtRepStatement.s_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepStatement.s_dateColumn)
        End Function
        
    End Class
    
End Class
End Namespace
