Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepBookingsInvalidDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtRepBookingsInvalid"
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
        Public ReadOnly Property cust_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_surnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_surname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_start_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_start_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_end_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_end_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_gross_amtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_gross_amt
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtRepBookingsInvalidRow
            Get
                Return CType(Me.Rows(index),dtRepBookingsInvalidRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtRepBookingsInvalidRow(ByVal row As dtRepBookingsInvalidRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtRepBookingsInvalidRow(ByVal cust_surname As String, ByVal bk_status As String, ByVal bk_start_date As Date, ByVal bk_end_date As Date, ByVal bk_gross_amt As Decimal) As dtRepBookingsInvalidRow
            Dim rowdtRepBookingsInvalidRow As dtRepBookingsInvalidRow = CType(Me.NewRow,dtRepBookingsInvalidRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, cust_surname, Nothing, bk_status, bk_start_date, bk_end_date, bk_gross_amt}
            rowdtRepBookingsInvalidRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtRepBookingsInvalidRow)
            Return rowdtRepBookingsInvalidRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtRepBookingsInvalidDataTable = CType(MyBase.Clone,dtRepBookingsInvalidDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtRepBookingsInvalidDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncust_no = MyBase.Columns("cust_no")
            Me.columncust_surname = MyBase.Columns("cust_surname")
            Me.columnbk_no = MyBase.Columns("bk_no")
            Me.columnbk_status = MyBase.Columns("bk_status")
            Me.columnbk_start_date = MyBase.Columns("bk_start_date")
            Me.columnbk_end_date = MyBase.Columns("bk_end_date")
            Me.columnbk_gross_amt = MyBase.Columns("bk_gross_amt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncust_no = New Global.System.Data.DataColumn("cust_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_no)
            Me.columncust_surname = New Global.System.Data.DataColumn("cust_surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_surname)
            Me.columnbk_no = New Global.System.Data.DataColumn("bk_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_no)
            Me.columnbk_status = New Global.System.Data.DataColumn("bk_status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_status)
            Me.columnbk_start_date = New Global.System.Data.DataColumn("bk_start_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_start_date)
            Me.columnbk_end_date = New Global.System.Data.DataColumn("bk_end_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_end_date)
            Me.columnbk_gross_amt = New Global.System.Data.DataColumn("bk_gross_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_gross_amt)
            Me.columncust_no.AutoIncrement = true
            Me.columncust_no.AutoIncrementSeed = -1
            Me.columncust_no.AutoIncrementStep = -1
            Me.columncust_surname.ReadOnly = true
            Me.columncust_surname.MaxLength = 255
            Me.columnbk_no.AutoIncrement = true
            Me.columnbk_no.AutoIncrementSeed = -1
            Me.columnbk_no.AutoIncrementStep = -1
            Me.columnbk_status.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtRepBookingsInvalidRow() As dtRepBookingsInvalidRow
            Return CType(Me.NewRow,dtRepBookingsInvalidRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtRepBookingsInvalidRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtRepBookingsInvalidRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtRepBookingsInvalidRowChangedEvent) Is Nothing) Then
                RaiseEvent dtRepBookingsInvalidRowChanged(Me, New dtRepBookingsInvalidRowChangeEvent(CType(e.Row,dtRepBookingsInvalidRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtRepBookingsInvalidRowChangingEvent) Is Nothing) Then
                RaiseEvent dtRepBookingsInvalidRowChanging(Me, New dtRepBookingsInvalidRowChangeEvent(CType(e.Row,dtRepBookingsInvalidRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtRepBookingsInvalidRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtRepBookingsInvalidRowDeleted(Me, New dtRepBookingsInvalidRowChangeEvent(CType(e.Row,dtRepBookingsInvalidRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtRepBookingsInvalidRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtRepBookingsInvalidRowDeleting(Me, New dtRepBookingsInvalidRowChangeEvent(CType(e.Row,dtRepBookingsInvalidRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtRepBookingsInvalidRow(ByVal row As dtRepBookingsInvalidRow)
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
            attribute2.FixedValue = "dtRepBookingsInvalidDataTable"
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
    Partial Public Class dtRepBookingsUnconfirmedDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnbk_no As Global.System.Data.DataColumn
        
        Private columncust_no As Global.System.Data.DataColumn
        
        Private columncust_surname As Global.System.Data.DataColumn
        
        Private columnbk_start_date As Global.System.Data.DataColumn
        
        Private columnbk_end_date As Global.System.Data.DataColumn
        
        Private columnbk_gross_amt As Global.System.Data.DataColumn
        
        Private columncust_telno_home As Global.System.Data.DataColumn
        
        Private columncust_telno_work As Global.System.Data.DataColumn
        
        Private columncust_telno_mobile As Global.System.Data.DataColumn
        
        Private columncust_contact_name As Global.System.Data.DataColumn
        
        Private columncust_contact_telno As Global.System.Data.DataColumn
        
        Private columncust_contact2_name As Global.System.Data.DataColumn
        
        Private columncust_contact2_telno As Global.System.Data.DataColumn
        
        Private columncontact_info As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtRepBookingsUnconfirmed"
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
        Public ReadOnly Property bk_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_surnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_surname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_start_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_start_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_end_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_end_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_gross_amtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_gross_amt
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
        Public ReadOnly Property cust_contact_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_contact_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_contact_telnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_contact_telno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_contact2_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_contact2_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_contact2_telnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_contact2_telno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property contact_infoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontact_info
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtRepBookingsUnconfirmedRow
            Get
                Return CType(Me.Rows(index),dtRepBookingsUnconfirmedRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event dtRepBookingsUnconfirmedRowChanging As dtRepBookingsUnconfirmedRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event dtRepBookingsUnconfirmedRowChanged As dtRepBookingsUnconfirmedRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event dtRepBookingsUnconfirmedRowDeleting As dtRepBookingsUnconfirmedRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event dtRepBookingsUnconfirmedRowDeleted As dtRepBookingsUnconfirmedRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtRepBookingsUnconfirmedRow(ByVal row As dtRepBookingsUnconfirmedRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtRepBookingsUnconfirmedRow(ByVal cust_surname As String, ByVal bk_start_date As Date, ByVal bk_end_date As Date, ByVal bk_gross_amt As Decimal, ByVal cust_telno_home As String, ByVal cust_telno_work As String, ByVal cust_telno_mobile As String, ByVal cust_contact_name As String, ByVal cust_contact_telno As String, ByVal cust_contact2_name As String, ByVal cust_contact2_telno As String, ByVal contact_info As String) As dtRepBookingsUnconfirmedRow
            Dim rowdtRepBookingsUnconfirmedRow As dtRepBookingsUnconfirmedRow = CType(Me.NewRow,dtRepBookingsUnconfirmedRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, cust_surname, bk_start_date, bk_end_date, bk_gross_amt, cust_telno_home, cust_telno_work, cust_telno_mobile, cust_contact_name, cust_contact_telno, cust_contact2_name, cust_contact2_telno, contact_info}
            rowdtRepBookingsUnconfirmedRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtRepBookingsUnconfirmedRow)
            Return rowdtRepBookingsUnconfirmedRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtRepBookingsUnconfirmedDataTable = CType(MyBase.Clone,dtRepBookingsUnconfirmedDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtRepBookingsUnconfirmedDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnbk_no = MyBase.Columns("bk_no")
            Me.columncust_no = MyBase.Columns("cust_no")
            Me.columncust_surname = MyBase.Columns("cust_surname")
            Me.columnbk_start_date = MyBase.Columns("bk_start_date")
            Me.columnbk_end_date = MyBase.Columns("bk_end_date")
            Me.columnbk_gross_amt = MyBase.Columns("bk_gross_amt")
            Me.columncust_telno_home = MyBase.Columns("cust_telno_home")
            Me.columncust_telno_work = MyBase.Columns("cust_telno_work")
            Me.columncust_telno_mobile = MyBase.Columns("cust_telno_mobile")
            Me.columncust_contact_name = MyBase.Columns("cust_contact_name")
            Me.columncust_contact_telno = MyBase.Columns("cust_contact_telno")
            Me.columncust_contact2_name = MyBase.Columns("cust_contact2_name")
            Me.columncust_contact2_telno = MyBase.Columns("cust_contact2_telno")
            Me.columncontact_info = MyBase.Columns("contact_info")
        End Sub
        
    End Class
    
End Class
End Namespace
