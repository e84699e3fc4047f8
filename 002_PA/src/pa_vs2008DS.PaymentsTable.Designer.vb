Option Strict Off
Option Explicit On

Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepNewCustTotalsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bookedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbooked
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bkgrossamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbkgrossamt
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtRepNewCustTotalsRow
            Get
                Return CType(Me.Rows(index),dtRepNewCustTotalsRow)
            End Get
        End Property
        
        Public Event dtRepNewCustTotalsRowChanging As dtRepNewCustTotalsRowChangeEventHandler
        
        Public Event dtRepNewCustTotalsRowChanged As dtRepNewCustTotalsRowChangeEventHandler
        
        Public Event dtRepNewCustTotalsRowDeleting As dtRepNewCustTotalsRowChangeEventHandler
        
        Public Event dtRepNewCustTotalsRowDeleted As dtRepNewCustTotalsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtRepNewCustTotalsRow(ByVal row As dtRepNewCustTotalsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtRepNewCustTotalsRow(ByVal booked As Integer, ByVal bk_type As String, ByVal bkgrossamt As Decimal) As dtRepNewCustTotalsRow
            Dim rowdtRepNewCustTotalsRow As dtRepNewCustTotalsRow = CType(Me.NewRow,dtRepNewCustTotalsRow)
            Dim columnValuesArray() As Object = New Object() {booked, bk_type, bkgrossamt}
            rowdtRepNewCustTotalsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtRepNewCustTotalsRow)
            Return rowdtRepNewCustTotalsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtRepNewCustTotalsDataTable = CType(MyBase.Clone,dtRepNewCustTotalsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtRepNewCustTotalsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnbooked = MyBase.Columns("booked")
            Me.columnbk_type = MyBase.Columns("bk_type")
            Me.columnbkgrossamt = MyBase.Columns("bkgrossamt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnbooked = New Global.System.Data.DataColumn("booked", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbooked)
            Me.columnbk_type = New Global.System.Data.DataColumn("bk_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_type)
            Me.columnbkgrossamt = New Global.System.Data.DataColumn("bkgrossamt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbkgrossamt)
            Me.columnbk_type.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtRepNewCustTotalsRow() As dtRepNewCustTotalsRow
            Return CType(Me.NewRow,dtRepNewCustTotalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtRepNewCustTotalsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtRepNewCustTotalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtRepNewCustTotalsRowChangedEvent) Is Nothing) Then
                RaiseEvent dtRepNewCustTotalsRowChanged(Me, New dtRepNewCustTotalsRowChangeEvent(CType(e.Row,dtRepNewCustTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtRepNewCustTotalsRowChangingEvent) Is Nothing) Then
                RaiseEvent dtRepNewCustTotalsRowChanging(Me, New dtRepNewCustTotalsRowChangeEvent(CType(e.Row,dtRepNewCustTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtRepNewCustTotalsRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtRepNewCustTotalsRowDeleted(Me, New dtRepNewCustTotalsRowChangeEvent(CType(e.Row,dtRepNewCustTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtRepNewCustTotalsRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtRepNewCustTotalsRowDeleting(Me, New dtRepNewCustTotalsRowChangeEvent(CType(e.Row,dtRepNewCustTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtRepNewCustTotalsRow(ByVal row As dtRepNewCustTotalsRow)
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
            attribute2.FixedValue = "dtRepNewCustTotalsDataTable"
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
    Partial Public Class dtRepPaymentsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnbk_type As Global.System.Data.DataColumn
        
        Private columncust_surname As Global.System.Data.DataColumn
        
        Private columnbk_inv_no As Global.System.Data.DataColumn
        
        Private columnbk_inv_date As Global.System.Data.DataColumn
        
        Private columnpay_date As Global.System.Data.DataColumn
        
        Private columnpay_type As Global.System.Data.DataColumn
        
        Private columnpay_ref As Global.System.Data.DataColumn
        
        Private columnpay_amount As Global.System.Data.DataColumn
        
        Private columnpay_no As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtRepPayments"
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
        Public ReadOnly Property bk_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_surnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_surname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_inv_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_inv_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_inv_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_inv_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pay_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpay_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pay_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpay_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pay_refColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpay_ref
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pay_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpay_amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pay_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpay_no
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtRepPaymentsRow
            Get
                Return CType(Me.Rows(index),dtRepPaymentsRow)
            End Get
        End Property
        
        Public Event dtRepPaymentsRowChanging As dtRepPaymentsRowChangeEventHandler
        
        Public Event dtRepPaymentsRowChanged As dtRepPaymentsRowChangeEventHandler
        
        Public Event dtRepPaymentsRowDeleting As dtRepPaymentsRowChangeEventHandler
        
        Public Event dtRepPaymentsRowDeleted As dtRepPaymentsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtRepPaymentsRow(ByVal row As dtRepPaymentsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtRepPaymentsRow(ByVal bk_type As String, ByVal cust_surname As String, ByVal bk_inv_no As Integer, ByVal bk_inv_date As Date, ByVal pay_date As Date, ByVal pay_type As String, ByVal pay_ref As String, ByVal pay_amount As Decimal) As dtRepPaymentsRow
            Dim rowdtRepPaymentsRow As dtRepPaymentsRow = CType(Me.NewRow,dtRepPaymentsRow)
            Dim columnValuesArray() As Object = New Object() {bk_type, cust_surname, bk_inv_no, bk_inv_date, pay_date, pay_type, pay_ref, pay_amount, Nothing}
            rowdtRepPaymentsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtRepPaymentsRow)
            Return rowdtRepPaymentsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtRepPaymentsDataTable = CType(MyBase.Clone,dtRepPaymentsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtRepPaymentsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnbk_type = MyBase.Columns("bk_type")
            Me.columncust_surname = MyBase.Columns("cust_surname")
            Me.columnbk_inv_no = MyBase.Columns("bk_inv_no")
            Me.columnbk_inv_date = MyBase.Columns("bk_inv_date")
            Me.columnpay_date = MyBase.Columns("pay_date")
            Me.columnpay_type = MyBase.Columns("pay_type")
            Me.columnpay_ref = MyBase.Columns("pay_ref")
            Me.columnpay_amount = MyBase.Columns("pay_amount")
            Me.columnpay_no = MyBase.Columns("pay_no")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnbk_type = New Global.System.Data.DataColumn("bk_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_type)
            Me.columncust_surname = New Global.System.Data.DataColumn("cust_surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_surname)
            Me.columnbk_inv_no = New Global.System.Data.DataColumn("bk_inv_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_inv_no)
            Me.columnbk_inv_date = New Global.System.Data.DataColumn("bk_inv_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_inv_date)
            Me.columnpay_date = New Global.System.Data.DataColumn("pay_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpay_date)
            Me.columnpay_type = New Global.System.Data.DataColumn("pay_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpay_type)
            Me.columnpay_ref = New Global.System.Data.DataColumn("pay_ref", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpay_ref)
            Me.columnpay_amount = New Global.System.Data.DataColumn("pay_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpay_amount)
            Me.columnpay_no = New Global.System.Data.DataColumn("pay_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpay_no)
            Me.columnbk_type.MaxLength = 1
            Me.columncust_surname.MaxLength = 30
            Me.columnpay_type.MaxLength = 12
            Me.columnpay_ref.MaxLength = 25
            Me.columnpay_no.AutoIncrement = true
            Me.columnpay_no.AutoIncrementSeed = -1
            Me.columnpay_no.AutoIncrementStep = -1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtRepPaymentsRow() As dtRepPaymentsRow
            Return CType(Me.NewRow,dtRepPaymentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtRepPaymentsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtRepPaymentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtRepPaymentsRowChangedEvent) Is Nothing) Then
                RaiseEvent dtRepPaymentsRowChanged(Me, New dtRepPaymentsRowChangeEvent(CType(e.Row,dtRepPaymentsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtRepPaymentsRowChangingEvent) Is Nothing) Then
                RaiseEvent dtRepPaymentsRowChanging(Me, New dtRepPaymentsRowChangeEvent(CType(e.Row,dtRepPaymentsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtRepPaymentsRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtRepPaymentsRowDeleted(Me, New dtRepPaymentsRowChangeEvent(CType(e.Row,dtRepPaymentsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtRepPaymentsRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtRepPaymentsRowDeleting(Me, New dtRepPaymentsRowChangeEvent(CType(e.Row,dtRepPaymentsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtRepPaymentsRow(ByVal row As dtRepPaymentsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
