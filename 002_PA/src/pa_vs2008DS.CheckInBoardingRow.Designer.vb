Option Strict Off
Option Explicit On

Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepQuoteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtRepQuoteRowChanging(Me, New dtRepQuoteRowChangeEvent(CType(e.Row,dtRepQuoteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtRepQuoteRowDeleted(Me, New dtRepQuoteRowChangeEvent(CType(e.Row,dtRepQuoteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtRepQuoteRowDeleting(Me, New dtRepQuoteRowChangeEvent(CType(e.Row,dtRepQuoteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtRepQuoteRow(ByVal row As dtRepQuoteRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As pa_vs2008DS = New pa_vs2008DS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "dtRepQuoteDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtRepCheckInBoardingRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepCheckInBoarding As dtRepCheckInBoardingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepCheckInBoarding = CType(Me.Table,dtRepCheckInBoardingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_surname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.cust_surnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_surname' in table 'dtRepCheckInBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.cust_surnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.pet_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_name' in table 'dtRepCheckInBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.pet_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property spec_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.spec_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spec_desc' in table 'dtRepCheckInBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.spec_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_est_checkin_time() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.bi_est_checkin_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_est_checkin_time' in table 'dtRepCheckInBoarding' is " &  _
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.bi_est_checkin_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.run_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_code' in table 'dtRepCheckInBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.run_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_checkin_time() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.bi_checkin_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_checkin_time' in table 'dtRepCheckInBoarding' is DBNull" &  _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.bi_checkin_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_checkout_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.bi_checkout_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_checkout_date' in table 'dtRepCheckInBoarding' is DBNul" &  _
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.bi_checkout_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.bk_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_no' in table 'dtRepCheckInBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.bk_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_gross_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.bk_gross_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_gross_amt' in table 'dtRepCheckInBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.bk_gross_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_amt_outstanding() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.bk_amt_outstandingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_amt_outstanding' in table 'dtRepCheckInBoarding' is DBN" &  _
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.bk_amt_outstandingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_status() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.bk_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_status' in table 'dtRepCheckInBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.bk_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.cust_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_name' in table 'dtRepCheckInBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.cust_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.ro_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_date' in table 'dtRepCheckInBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.ro_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_checkin_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.bi_checkin_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_checkin_date' in table 'dtRepCheckInBoarding' is DBNul" &  _
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.bi_checkin_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_est_checkout_time() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.bi_est_checkout_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_est_checkout_time' in table 'dtRepCheckInBoarding' is D" &  _
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.bi_est_checkout_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_warning() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.pet_warningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_warning' in table 'dtRepCheckInBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.pet_warningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_inventory() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.pet_inventoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_inventory' in table 'dtRepCheckInBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.pet_inventoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.run_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_no' in table 'dtRepCheckInBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.run_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_max_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.run_max_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_max_no' in table 'dtRepCheckInBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.run_max_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_spec_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.run_spec_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_spec_no' in table 'dtRepCheckInBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.run_spec_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_rs_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.run_rs_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_rs_no' in table 'dtRepCheckInBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.run_rs_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_rt_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.run_rt_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_rt_no' in table 'dtRepCheckInBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.run_rt_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_run_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.ro_run_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_run_no' in table 'dtRepCheckInBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.ro_run_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_pet_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.ro_pet_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_pet_no' in table 'dtRepCheckInBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.ro_pet_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_bk_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.ro_bk_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_bk_no' in table 'dtRepCheckInBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.ro_bk_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_isolated() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.ro_isolatedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_isolated' in table 'dtRepCheckInBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.ro_isolatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.pet_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_no' in table 'dtRepCheckInBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.pet_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_ignore() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.ro_ignoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_ignore' in table 'dtRepCheckInBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.ro_ignoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property breed_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckInBoarding.breed_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'breed_desc' in table 'dtRepCheckInBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckInBoarding.breed_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_surnameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.cust_surnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_surnameNull()
            Me(Me.tabledtRepCheckInBoarding.cust_surnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.pet_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_nameNull()
            Me(Me.tabledtRepCheckInBoarding.pet_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isspec_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.spec_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setspec_descNull()
            Me(Me.tabledtRepCheckInBoarding.spec_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_est_checkin_timeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.bi_est_checkin_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_est_checkin_timeNull()
            Me(Me.tabledtRepCheckInBoarding.bi_est_checkin_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrun_codeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.run_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrun_codeNull()
            Me(Me.tabledtRepCheckInBoarding.run_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_checkin_timeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.bi_checkin_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_checkin_timeNull()
            Me(Me.tabledtRepCheckInBoarding.bi_checkin_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_checkout_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.bi_checkout_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_checkout_dateNull()
            Me(Me.tabledtRepCheckInBoarding.bi_checkout_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckInBoarding.bk_noColumn)
        End Function
        
    End Class
    
End Class
End Namespace
