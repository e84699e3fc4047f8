Option Strict Off
Option Explicit On

Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepTrainingDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property cust_surnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_surname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_titleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_title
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
        Public ReadOnly Property pet_dobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_dob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_amt_outstandingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_amt_outstanding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tr_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntr_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ti_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnti_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ti_startdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnti_startdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ti_durationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnti_duration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ti_placesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnti_places
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ti_takenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnti_taken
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtRepTrainingRow
            Get
                Return CType(Me.Rows(index),dtRepTrainingRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtRepTrainingRow(ByVal row As dtRepTrainingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtRepTrainingRow( _
                    ByVal cust_surname As String,  _
                    ByVal cust_title As String,  _
                    ByVal pet_name As String,  _
                    ByVal breed_desc As String,  _
                    ByVal pet_dob As Date,  _
                    ByVal bk_amt_outstanding As Decimal,  _
                    ByVal tr_name As String,  _
                    ByVal ti_startdate As Date,  _
                    ByVal ti_duration As Integer,  _
                    ByVal ti_places As Integer,  _
                    ByVal ti_taken As Integer) As dtRepTrainingRow
            Dim rowdtRepTrainingRow As dtRepTrainingRow = CType(Me.NewRow,dtRepTrainingRow)
            Dim columnValuesArray() As Object = New Object() {cust_surname, cust_title, pet_name, breed_desc, pet_dob, bk_amt_outstanding, tr_name, Nothing, ti_startdate, ti_duration, ti_places, ti_taken}
            rowdtRepTrainingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtRepTrainingRow)
            Return rowdtRepTrainingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtRepTrainingDataTable = CType(MyBase.Clone,dtRepTrainingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtRepTrainingDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncust_surname = MyBase.Columns("cust_surname")
            Me.columncust_title = MyBase.Columns("cust_title")
            Me.columnpet_name = MyBase.Columns("pet_name")
            Me.columnbreed_desc = MyBase.Columns("breed_desc")
            Me.columnpet_dob = MyBase.Columns("pet_dob")
            Me.columnbk_amt_outstanding = MyBase.Columns("bk_amt_outstanding")
            Me.columntr_name = MyBase.Columns("tr_name")
            Me.columnti_no = MyBase.Columns("ti_no")
            Me.columnti_startdate = MyBase.Columns("ti_startdate")
            Me.columnti_duration = MyBase.Columns("ti_duration")
            Me.columnti_places = MyBase.Columns("ti_places")
            Me.columnti_taken = MyBase.Columns("ti_taken")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncust_surname = New Global.System.Data.DataColumn("cust_surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_surname)
            Me.columncust_title = New Global.System.Data.DataColumn("cust_title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_title)
            Me.columnpet_name = New Global.System.Data.DataColumn("pet_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_name)
            Me.columnbreed_desc = New Global.System.Data.DataColumn("breed_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbreed_desc)
            Me.columnpet_dob = New Global.System.Data.DataColumn("pet_dob", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_dob)
            Me.columnbk_amt_outstanding = New Global.System.Data.DataColumn("bk_amt_outstanding", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_amt_outstanding)
            Me.columntr_name = New Global.System.Data.DataColumn("tr_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_name)
            Me.columnti_no = New Global.System.Data.DataColumn("ti_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnti_no)
            Me.columnti_startdate = New Global.System.Data.DataColumn("ti_startdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnti_startdate)
            Me.columnti_duration = New Global.System.Data.DataColumn("ti_duration", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnti_duration)
            Me.columnti_places = New Global.System.Data.DataColumn("ti_places", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnti_places)
            Me.columnti_taken = New Global.System.Data.DataColumn("ti_taken", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnti_taken)
            Me.columncust_surname.MaxLength = 30
            Me.columncust_title.MaxLength = 10
            Me.columnpet_name.MaxLength = 20
            Me.columnbreed_desc.MaxLength = 35
            Me.columntr_name.MaxLength = 50
            Me.columnti_no.AutoIncrement = true
            Me.columnti_no.AutoIncrementSeed = -1
            Me.columnti_no.AutoIncrementStep = -1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtRepTrainingRow() As dtRepTrainingRow
            Return CType(Me.NewRow,dtRepTrainingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtRepTrainingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtRepTrainingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtRepTrainingRowChanged(Me, New dtRepTrainingRowChangeEvent(CType(e.Row,dtRepTrainingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtRepTrainingRowChanging(Me, New dtRepTrainingRowChangeEvent(CType(e.Row,dtRepTrainingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtRepTrainingRowDeleted(Me, New dtRepTrainingRowChangeEvent(CType(e.Row,dtRepTrainingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtRepTrainingRowDeleting(Me, New dtRepTrainingRowChangeEvent(CType(e.Row,dtRepTrainingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtRepTrainingRow(ByVal row As dtRepTrainingRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As pa_vs2008DS = New pa_vs2008DS
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "dtRepTrainingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class dtRepQuoteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnunits As Global.System.Data.DataColumn
        
        Private columncost As Global.System.Data.DataColumn
        
        Private columnspec_desc As Global.System.Data.DataColumn
        
        Private columndetail As Global.System.Data.DataColumn
        
        Private columnsrv_code As Global.System.Data.DataColumn
        
        Private columnvat1 As Global.System.Data.DataColumn
        
        Private columnvat2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtRepQuote"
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
        Public ReadOnly Property unitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property costColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property spec_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnspec_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property detailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndetail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property srv_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrv_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtRepQuoteRow
            Get
                Return CType(Me.Rows(index),dtRepQuoteRow)
            End Get
        End Property
        
        Public Event dtRepQuoteRowChanging As dtRepQuoteRowChangeEventHandler
        
        Public Event dtRepQuoteRowChanged As dtRepQuoteRowChangeEventHandler
        
        Public Event dtRepQuoteRowDeleting As dtRepQuoteRowChangeEventHandler
        
        Public Event dtRepQuoteRowDeleted As dtRepQuoteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtRepQuoteRow(ByVal row As dtRepQuoteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtRepQuoteRow(ByVal units As Integer, ByVal cost As Integer, ByVal spec_desc As String, ByVal detail As String, ByVal srv_code As String, ByVal vat1 As Integer, ByVal vat2 As Integer) As dtRepQuoteRow
            Dim rowdtRepQuoteRow As dtRepQuoteRow = CType(Me.NewRow,dtRepQuoteRow)
            Dim columnValuesArray() As Object = New Object() {units, cost, spec_desc, detail, srv_code, vat1, vat2}
            rowdtRepQuoteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtRepQuoteRow)
            Return rowdtRepQuoteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtRepQuoteDataTable = CType(MyBase.Clone,dtRepQuoteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtRepQuoteDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnunits = MyBase.Columns("units")
            Me.columncost = MyBase.Columns("cost")
            Me.columnspec_desc = MyBase.Columns("spec_desc")
            Me.columndetail = MyBase.Columns("detail")
            Me.columnsrv_code = MyBase.Columns("srv_code")
            Me.columnvat1 = MyBase.Columns("vat1")
            Me.columnvat2 = MyBase.Columns("vat2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnunits = New Global.System.Data.DataColumn("units", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunits)
            Me.columncost = New Global.System.Data.DataColumn("cost", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncost)
            Me.columnspec_desc = New Global.System.Data.DataColumn("spec_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspec_desc)
            Me.columndetail = New Global.System.Data.DataColumn("detail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetail)
            Me.columnsrv_code = New Global.System.Data.DataColumn("srv_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrv_code)
            Me.columnvat1 = New Global.System.Data.DataColumn("vat1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat1)
            Me.columnvat2 = New Global.System.Data.DataColumn("vat2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat2)
            Me.columnunits.ReadOnly = true
            Me.columncost.ReadOnly = true
            Me.columnspec_desc.ReadOnly = true
            Me.columnspec_desc.MaxLength = 255
            Me.columndetail.ReadOnly = true
            Me.columndetail.MaxLength = 255
            Me.columnsrv_code.ReadOnly = true
            Me.columnsrv_code.MaxLength = 255
            Me.columnvat1.ReadOnly = true
            Me.columnvat2.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtRepQuoteRow() As dtRepQuoteRow
            Return CType(Me.NewRow,dtRepQuoteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtRepQuoteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtRepQuoteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtRepQuoteRowChanged(Me, New dtRepQuoteRowChangeEvent(CType(e.Row,dtRepQuoteRow), e.Action))
        End Sub
        
    End Class
    
End Class
End Namespace
