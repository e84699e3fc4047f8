Option Strict Off
Option Explicit On

Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepFeedListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnspec_no = New Global.System.Data.DataColumn("spec_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspec_no)
            Me.columnspec_desc = New Global.System.Data.DataColumn("spec_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspec_desc)
            Me.columncust_surname = New Global.System.Data.DataColumn("cust_surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_surname)
            Me.columnpet_name = New Global.System.Data.DataColumn("pet_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_name)
            Me.columnbreed_desc = New Global.System.Data.DataColumn("breed_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbreed_desc)
            Me.columnrun_code = New Global.System.Data.DataColumn("run_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrun_code)
            Me.columnpet_feedtype = New Global.System.Data.DataColumn("pet_feedtype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_feedtype)
            Me.columnpet_feed_am = New Global.System.Data.DataColumn("pet_feed_am", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_feed_am)
            Me.columnpet_feed_noon = New Global.System.Data.DataColumn("pet_feed_noon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_feed_noon)
            Me.columnpet_feed_pm = New Global.System.Data.DataColumn("pet_feed_pm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_feed_pm)
            Me.columnpet_feed_night = New Global.System.Data.DataColumn("pet_feed_night", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_feed_night)
            Me.columnpet_feed_notes = New Global.System.Data.DataColumn("pet_feed_notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_feed_notes)
            Me.columnspec_no.AutoIncrement = true
            Me.columnspec_no.AutoIncrementSeed = -1
            Me.columnspec_no.AutoIncrementStep = -1
            Me.columnspec_desc.MaxLength = 20
            Me.columncust_surname.MaxLength = 30
            Me.columnpet_name.MaxLength = 20
            Me.columnbreed_desc.MaxLength = 255
            Me.columnrun_code.MaxLength = 10
            Me.columnpet_feedtype.MaxLength = 50
            Me.columnpet_feed_am.MaxLength = 1
            Me.columnpet_feed_noon.MaxLength = 1
            Me.columnpet_feed_pm.MaxLength = 1
            Me.columnpet_feed_night.MaxLength = 1
            Me.columnpet_feed_notes.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtRepFeedListRow() As dtRepFeedListRow
            Return CType(Me.NewRow,dtRepFeedListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtRepFeedListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtRepFeedListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtRepFeedListRowChangedEvent) Is Nothing) Then
                RaiseEvent dtRepFeedListRowChanged(Me, New dtRepFeedListRowChangeEvent(CType(e.Row,dtRepFeedListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtRepFeedListRowChangingEvent) Is Nothing) Then
                RaiseEvent dtRepFeedListRowChanging(Me, New dtRepFeedListRowChangeEvent(CType(e.Row,dtRepFeedListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtRepFeedListRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtRepFeedListRowDeleted(Me, New dtRepFeedListRowChangeEvent(CType(e.Row,dtRepFeedListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtRepFeedListRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtRepFeedListRowDeleting(Me, New dtRepFeedListRowChangeEvent(CType(e.Row,dtRepFeedListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtRepFeedListRow(ByVal row As dtRepFeedListRow)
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
            attribute2.FixedValue = "dtRepFeedListDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtRepFeedChartDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnspec_no As Global.System.Data.DataColumn
        
        Private columnspec_desc As Global.System.Data.DataColumn
        
        Private columncust_title As Global.System.Data.DataColumn
        
        Private columncust_surname As Global.System.Data.DataColumn
        
        Private columnpet_name As Global.System.Data.DataColumn
        
        Private columnbreed_desc As Global.System.Data.DataColumn
        
        Private columnpet_petcolour As Global.System.Data.DataColumn
        
        Private columnro_date As Global.System.Data.DataColumn
        
        Private columnrun_code As Global.System.Data.DataColumn
        
        Private columncust_telno_home As Global.System.Data.DataColumn
        
        Private columncust_telno_work As Global.System.Data.DataColumn
        
        Private columncust_telno_mobile As Global.System.Data.DataColumn
        
        Private columnbi_checkin_date As Global.System.Data.DataColumn
        
        Private columnbi_checkout_date As Global.System.Data.DataColumn
        
        Private columnbi_est_checkin_time As Global.System.Data.DataColumn
        
        Private columnbi_est_checkout_time As Global.System.Data.DataColumn
        
        Private columnpet_feedtype As Global.System.Data.DataColumn
        
        Private columnpet_feed_am As Global.System.Data.DataColumn
        
        Private columnpet_feed_noon As Global.System.Data.DataColumn
        
        Private columnpet_feed_pm As Global.System.Data.DataColumn
        
        Private columnpet_feed_night As Global.System.Data.DataColumn
        
        Private columnpet_feed_notes As Global.System.Data.DataColumn
        
        Private columnpet_score As Global.System.Data.DataColumn
        
        Private columnpet_score_desc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtRepFeedChart"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property spec_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnspec_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property spec_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnspec_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_titleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_surnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_surname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property breed_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbreed_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_petcolourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_petcolour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ro_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnro_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property run_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrun_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_telno_homeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_telno_home
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_telno_workColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_telno_work
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_telno_mobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_telno_mobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_checkin_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_checkin_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_checkout_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_checkout_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_est_checkin_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_est_checkin_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_est_checkout_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_est_checkout_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_feedtypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_feedtype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_feed_amColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_feed_am
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_feed_noonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_feed_noon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_feed_pmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_feed_pm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_feed_nightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_feed_night
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_feed_notesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_feed_notes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_scoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_score
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_score_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_score_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtRepFeedChartRow
            Get
                Return CType(Me.Rows(index),dtRepFeedChartRow)
            End Get
        End Property
        
        Public Event dtRepFeedChartRowChanging As dtRepFeedChartRowChangeEventHandler
        
        Public Event dtRepFeedChartRowChanged As dtRepFeedChartRowChangeEventHandler
        
        Public Event dtRepFeedChartRowDeleting As dtRepFeedChartRowChangeEventHandler
        
        Public Event dtRepFeedChartRowDeleted As dtRepFeedChartRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtRepFeedChartRow(ByVal row As dtRepFeedChartRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtRepFeedChartRow( _
                    ByVal spec_desc As String,  _
                    ByVal cust_title As String,  _
                    ByVal cust_surname As String,  _
                    ByVal pet_name As String,  _
                    ByVal breed_desc As String,  _
                    ByVal pet_petcolour As String,  _
                    ByVal ro_date As Date,  _
                    ByVal run_code As String,  _
                    ByVal cust_telno_home As String,  _
                    ByVal cust_telno_work As String,  _
                    ByVal cust_telno_mobile As String,  _
                    ByVal bi_checkin_date As Date,  _
                    ByVal bi_checkout_date As Date,  _
                    ByVal bi_est_checkin_time As String,  _
                    ByVal bi_est_checkout_time As String,  _
                    ByVal pet_feedtype As String,  _
                    ByVal pet_feed_am As String,  _
                    ByVal pet_feed_noon As String,  _
                    ByVal pet_feed_pm As String,  _
                    ByVal pet_feed_night As String,  _
                    ByVal pet_feed_notes As String,  _
                    ByVal pet_score As Integer,  _
                    ByVal pet_score_desc As String) As dtRepFeedChartRow
            Dim rowdtRepFeedChartRow As dtRepFeedChartRow = CType(Me.NewRow,dtRepFeedChartRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, spec_desc, cust_title, cust_surname, pet_name, breed_desc, pet_petcolour, ro_date, run_code, cust_telno_home, cust_telno_work, cust_telno_mobile, bi_checkin_date, bi_checkout_date, bi_est_checkin_time, bi_est_checkout_time, pet_feedtype, pet_feed_am, pet_feed_noon, pet_feed_pm, pet_feed_night, pet_feed_notes, pet_score, pet_score_desc}
            rowdtRepFeedChartRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtRepFeedChartRow)
            Return rowdtRepFeedChartRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtRepFeedChartDataTable = CType(MyBase.Clone,dtRepFeedChartDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtRepFeedChartDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnspec_no = MyBase.Columns("spec_no")
            Me.columnspec_desc = MyBase.Columns("spec_desc")
            Me.columncust_title = MyBase.Columns("cust_title")
            Me.columncust_surname = MyBase.Columns("cust_surname")
            Me.columnpet_name = MyBase.Columns("pet_name")
            Me.columnbreed_desc = MyBase.Columns("breed_desc")
            Me.columnpet_petcolour = MyBase.Columns("pet_petcolour")
            Me.columnro_date = MyBase.Columns("ro_date")
            Me.columnrun_code = MyBase.Columns("run_code")
            Me.columncust_telno_home = MyBase.Columns("cust_telno_home")
            Me.columncust_telno_work = MyBase.Columns("cust_telno_work")
            Me.columncust_telno_mobile = MyBase.Columns("cust_telno_mobile")
            Me.columnbi_checkin_date = MyBase.Columns("bi_checkin_date")
            Me.columnbi_checkout_date = MyBase.Columns("bi_checkout_date")
            Me.columnbi_est_checkin_time = MyBase.Columns("bi_est_checkin_time")
            Me.columnbi_est_checkout_time = MyBase.Columns("bi_est_checkout_time")
            Me.columnpet_feedtype = MyBase.Columns("pet_feedtype")
            Me.columnpet_feed_am = MyBase.Columns("pet_feed_am")
            Me.columnpet_feed_noon = MyBase.Columns("pet_feed_noon")
            Me.columnpet_feed_pm = MyBase.Columns("pet_feed_pm")
            Me.columnpet_feed_night = MyBase.Columns("pet_feed_night")
            Me.columnpet_feed_notes = MyBase.Columns("pet_feed_notes")
            Me.columnpet_score = MyBase.Columns("pet_score")
            Me.columnpet_score_desc = MyBase.Columns("pet_score_desc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnspec_no = New Global.System.Data.DataColumn("spec_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspec_no)
            Me.columnspec_desc = New Global.System.Data.DataColumn("spec_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspec_desc)
            Me.columncust_title = New Global.System.Data.DataColumn("cust_title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_title)
            Me.columncust_surname = New Global.System.Data.DataColumn("cust_surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_surname)
            Me.columnpet_name = New Global.System.Data.DataColumn("pet_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_name)
            Me.columnbreed_desc = New Global.System.Data.DataColumn("breed_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbreed_desc)
            Me.columnpet_petcolour = New Global.System.Data.DataColumn("pet_petcolour", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_petcolour)
            Me.columnro_date = New Global.System.Data.DataColumn("ro_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro_date)
            Me.columnrun_code = New Global.System.Data.DataColumn("run_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrun_code)
            Me.columncust_telno_home = New Global.System.Data.DataColumn("cust_telno_home", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_telno_home)
            Me.columncust_telno_work = New Global.System.Data.DataColumn("cust_telno_work", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_telno_work)
            Me.columncust_telno_mobile = New Global.System.Data.DataColumn("cust_telno_mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_telno_mobile)
            Me.columnbi_checkin_date = New Global.System.Data.DataColumn("bi_checkin_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_checkin_date)
            Me.columnbi_checkout_date = New Global.System.Data.DataColumn("bi_checkout_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_checkout_date)
            Me.columnbi_est_checkin_time = New Global.System.Data.DataColumn("bi_est_checkin_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_est_checkin_time)
            Me.columnbi_est_checkout_time = New Global.System.Data.DataColumn("bi_est_checkout_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_est_checkout_time)
            Me.columnpet_feedtype = New Global.System.Data.DataColumn("pet_feedtype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_feedtype)
            Me.columnpet_feed_am = New Global.System.Data.DataColumn("pet_feed_am", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_feed_am)
            Me.columnpet_feed_noon = New Global.System.Data.DataColumn("pet_feed_noon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_feed_noon)
            Me.columnpet_feed_pm = New Global.System.Data.DataColumn("pet_feed_pm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_feed_pm)
            Me.columnpet_feed_night = New Global.System.Data.DataColumn("pet_feed_night", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_feed_night)
            Me.columnpet_feed_notes = New Global.System.Data.DataColumn("pet_feed_notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_feed_notes)
            Me.columnpet_score = New Global.System.Data.DataColumn("pet_score", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_score)
            Me.columnpet_score_desc = New Global.System.Data.DataColumn("pet_score_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_score_desc)
            Me.columnspec_no.AutoIncrement = true
            Me.columnspec_no.AutoIncrementSeed = -1
            Me.columnspec_no.AutoIncrementStep = -1
            Me.columnspec_desc.MaxLength = 20
            Me.columncust_title.MaxLength = 10
            Me.columncust_surname.MaxLength = 30
            Me.columnpet_name.MaxLength = 20
            Me.columnbreed_desc.MaxLength = 35
            Me.columnpet_petcolour.MaxLength = 20
            Me.columnrun_code.MaxLength = 10
            Me.columncust_telno_home.MaxLength = 20
            Me.columncust_telno_work.MaxLength = 20
            Me.columncust_telno_mobile.MaxLength = 20
            Me.columnbi_est_checkin_time.MaxLength = 10
            Me.columnbi_est_checkout_time.MaxLength = 10
            Me.columnpet_feedtype.MaxLength = 50
            Me.columnpet_feed_am.MaxLength = 1
            Me.columnpet_feed_noon.MaxLength = 1
            Me.columnpet_feed_pm.MaxLength = 1
            Me.columnpet_feed_night.MaxLength = 1
            Me.columnpet_feed_notes.MaxLength = 536870910
            Me.columnpet_score_desc.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtRepFeedChartRow() As dtRepFeedChartRow
            Return CType(Me.NewRow,dtRepFeedChartRow)
        End Function
        
    End Class
    
End Class
End Namespace
