Option Strict Off
Option Explicit On

Namespace PA.pa_vs2008DSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtRepStatementTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "dtRepStatement"
            tableMapping.ColumnMappings.Add("s_type", "s_type")
            tableMapping.ColumnMappings.Add("s_date", "s_date")
            tableMapping.ColumnMappings.Add("s_desc", "s_desc")
            tableMapping.ColumnMappings.Add("bk_inv_no", "bk_inv_no")
            tableMapping.ColumnMappings.Add("bk_status", "bk_status")
            tableMapping.ColumnMappings.Add("pay_ref", "pay_ref")
            tableMapping.ColumnMappings.Add("pay_type", "pay_type")
            tableMapping.ColumnMappings.Add("s_amount", "s_amount")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.pa_vs2008ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "select 'B' as s_type, bk_inv_date as s_date, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"'Invoice ('"& _ 
                " & bk_inv_no & ')' as s_desc,  bk_status, bk_gross_amt as s_amount"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"from tblboo"& _ 
                "king "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where bk_cust_no= ? and bk_inv_date > ?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"union all"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"se"& _ 
                "lect 'C', pay_date, 'Payment ('"& _ 
                " & pay_ref & ' : ' & pay_type & ')', '', pay_amo"& _ 
                "unt "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"from tblpayment, tblbooking "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where bk_no = pay_bk_no and pay_cust_no = ?"& _ 
                " and bk_inv_date > ?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"union all"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"select 'A', ?, 'Balance', '', iif(isnu"& _ 
                "ll(sum(b.pay_amount)),0,sum(b.pay_amount)) - sum(a.bk_gross_amt)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"from tblbooking a left joi"& _ 
                "n "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(select * from tblpayment, tblbooking where pay_bk_no=bk_no and bk_inv_da"& _ 
                "te <= ?) b"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"on a.bk_no = b.pay_bk_no"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where a.bk_cust_no = ?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and a.bk_inv_"& _ 
                "date <= ?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"order by 2,1"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("bk_inv_date", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "s_date", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("bk_inv_date1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "s_date", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("bk_inv_date2", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "s_date", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("bk_inv_date3", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "s_date", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param7", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("bk_inv_date4", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "s_date", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("bk_inv_date5", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "s_date", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As pa_vs2008DS.dtRepStatementDataTable, ByVal Param1 As Integer, ByVal bk_inv_date As Global.System.Nullable(Of Date), ByVal Param3 As Global.System.Nullable(Of Integer), ByVal bk_inv_date1 As Global.System.Nullable(Of Date), ByVal bk_inv_date2 As Global.System.Nullable(Of Date), ByVal bk_inv_date3 As Global.System.Nullable(Of Date), ByVal Param7 As Integer, ByVal bk_inv_date4 As Global.System.Nullable(Of Date), ByVal bk_inv_date5 As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1,Integer)
            If (bk_inv_date.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(bk_inv_date.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Param3.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Param3.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (bk_inv_date1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(bk_inv_date1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (bk_inv_date2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(bk_inv_date2.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (bk_inv_date3.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(bk_inv_date3.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(6).Value = CType(Param7,Integer)
            If (bk_inv_date4.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(bk_inv_date4.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (bk_inv_date5.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(bk_inv_date5.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal Param1 As Integer, ByVal bk_inv_date As Global.System.Nullable(Of Date), ByVal Param3 As Global.System.Nullable(Of Integer), ByVal bk_inv_date1 As Global.System.Nullable(Of Date), ByVal bk_inv_date2 As Global.System.Nullable(Of Date), ByVal bk_inv_date3 As Global.System.Nullable(Of Date), ByVal Param7 As Integer, ByVal bk_inv_date4 As Global.System.Nullable(Of Date), ByVal bk_inv_date5 As Global.System.Nullable(Of Date)) As pa_vs2008DS.dtRepStatementDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1,Integer)
            If (bk_inv_date.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(bk_inv_date.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Param3.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Param3.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (bk_inv_date1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(bk_inv_date1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (bk_inv_date2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(bk_inv_date2.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (bk_inv_date3.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(bk_inv_date3.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(6).Value = CType(Param7,Integer)
            If (bk_inv_date4.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(bk_inv_date4.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (bk_inv_date5.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(bk_inv_date5.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As pa_vs2008DS.dtRepStatementDataTable = New pa_vs2008DS.dtRepStatementDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtRepInvoiceTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "dtRepInvoice"
            tableMapping.ColumnMappings.Add("bk_no", "bk_no")
            tableMapping.ColumnMappings.Add("bk_cust_no", "bk_cust_no")
            tableMapping.ColumnMappings.Add("bk_start_date", "bk_start_date")
            tableMapping.ColumnMappings.Add("bk_end_date", "bk_end_date")
            tableMapping.ColumnMappings.Add("bk_start_time", "bk_start_time")
            tableMapping.ColumnMappings.Add("bk_end_time", "bk_end_time")
            tableMapping.ColumnMappings.Add("bk_gross_amt", "bk_gross_amt")
            tableMapping.ColumnMappings.Add("bk_paid_amt", "bk_paid_amt")
            tableMapping.ColumnMappings.Add("bk_vat_amt", "bk_vat_amt")
            tableMapping.ColumnMappings.Add("bk_net_amt", "bk_net_amt")
            tableMapping.ColumnMappings.Add("bk_vat_percentage", "bk_vat_percentage")
            tableMapping.ColumnMappings.Add("bk_amt_outstanding", "bk_amt_outstanding")
            tableMapping.ColumnMappings.Add("bk_extra_net_amt", "bk_extra_net_amt")
            tableMapping.ColumnMappings.Add("bk_disc_value", "bk_disc_value")
            tableMapping.ColumnMappings.Add("bk_disc_type", "bk_disc_type")
            tableMapping.ColumnMappings.Add("bk_disc_total", "bk_disc_total")
            tableMapping.ColumnMappings.Add("bk_paytype", "bk_paytype")
            tableMapping.ColumnMappings.Add("bk_payref", "bk_payref")
            tableMapping.ColumnMappings.Add("bk_notes", "bk_notes")
            tableMapping.ColumnMappings.Add("bk_extra_vat_amt", "bk_extra_vat_amt")
            tableMapping.ColumnMappings.Add("bk_inv_date", "bk_inv_date")
            tableMapping.ColumnMappings.Add("bk_disc_vat", "bk_disc_vat")
            tableMapping.ColumnMappings.Add("bk_inv_no", "bk_inv_no")
            tableMapping.ColumnMappings.Add("bk_vat2_amt", "bk_vat2_amt")
            tableMapping.ColumnMappings.Add("bk_extra_vat2_amt", "bk_extra_vat2_amt")
            tableMapping.ColumnMappings.Add("bk_disc_vat2", "bk_disc_vat2")
            tableMapping.ColumnMappings.Add("bk_exported", "bk_exported")
            tableMapping.ColumnMappings.Add("bk_status", "bk_status")
            tableMapping.ColumnMappings.Add("bk_create_date", "bk_create_date")
            tableMapping.ColumnMappings.Add("bk_memo", "bk_memo")
            tableMapping.ColumnMappings.Add("bk_print_ack", "bk_print_ack")
            tableMapping.ColumnMappings.Add("bk_print_conf", "bk_print_conf")
            tableMapping.ColumnMappings.Add("bk_print_contract", "bk_print_contract")
            tableMapping.ColumnMappings.Add("bk_print_inv", "bk_print_inv")
            tableMapping.ColumnMappings.Add("bk_memo_flag_in", "bk_memo_flag_in")
            tableMapping.ColumnMappings.Add("bk_memo_flag_out", "bk_memo_flag_out")
            tableMapping.ColumnMappings.Add("bk_archive", "bk_archive")
            tableMapping.ColumnMappings.Add("bk_rate_seq", "bk_rate_seq")
            tableMapping.ColumnMappings.Add("bk_pickup_no", "bk_pickup_no")
            tableMapping.ColumnMappings.Add("bk_dropoff_no", "bk_dropoff_no")
            tableMapping.ColumnMappings.Add("bk_type", "bk_type")
            tableMapping.ColumnMappings.Add("bk_tr_no", "bk_tr_no")
            tableMapping.ColumnMappings.Add("bk_ti_no", "bk_ti_no")
            tableMapping.ColumnMappings.Add("bk_club_no", "bk_club_no")
            tableMapping.ColumnMappings.Add("bk_ev_no", "bk_ev_no")
            tableMapping.ColumnMappings.Add("bk_ev_places", "bk_ev_places")
            tableMapping.ColumnMappings.Add("bk_new", "bk_new")
            tableMapping.ColumnMappings.Add("cust_no", "cust_no")
            tableMapping.ColumnMappings.Add("cust_surname", "cust_surname")
            tableMapping.ColumnMappings.Add("cust_forename", "cust_forename")
            tableMapping.ColumnMappings.Add("cust_company_name", "cust_company_name")
            tableMapping.ColumnMappings.Add("cust_addr1", "cust_addr1")
            tableMapping.ColumnMappings.Add("cust_addr2", "cust_addr2")
            tableMapping.ColumnMappings.Add("cust_addr3", "cust_addr3")
            tableMapping.ColumnMappings.Add("cust_postcode", "cust_postcode")
            tableMapping.ColumnMappings.Add("cust_telno_home", "cust_telno_home")
            tableMapping.ColumnMappings.Add("cust_telno_work", "cust_telno_work")
            tableMapping.ColumnMappings.Add("cust_email", "cust_email")
            tableMapping.ColumnMappings.Add("cust_warning", "cust_warning")
            tableMapping.ColumnMappings.Add("cust_contact_name", "cust_contact_name")
            tableMapping.ColumnMappings.Add("cust_contact_telno", "cust_contact_telno")
            tableMapping.ColumnMappings.Add("cust_notes", "cust_notes")
            tableMapping.ColumnMappings.Add("cust_ref", "cust_ref")
            tableMapping.ColumnMappings.Add("cust_discount", "cust_discount")
            tableMapping.ColumnMappings.Add("cust_telno_mobile", "cust_telno_mobile")
            tableMapping.ColumnMappings.Add("cust_contact2_name", "cust_contact2_name")
            tableMapping.ColumnMappings.Add("cust_contact2_telno", "cust_contact2_telno")
            tableMapping.ColumnMappings.Add("cust_addr2a", "cust_addr2a")
            tableMapping.ColumnMappings.Add("cust_addr2b", "cust_addr2b")
            tableMapping.ColumnMappings.Add("cust_title", "cust_title")
            tableMapping.ColumnMappings.Add("cust_status", "cust_status")
            tableMapping.ColumnMappings.Add("cust_nopromotion", "cust_nopromotion")
            tableMapping.ColumnMappings.Add("cust_create_date", "cust_create_date")
            tableMapping.ColumnMappings.Add("cust_src_no", "cust_src_no")
            tableMapping.ColumnMappings.Add("cust_pickup_no", "cust_pickup_no")
            tableMapping.ColumnMappings.Add("cust_tour_date", "cust_tour_date")
            tableMapping.ColumnMappings.Add("cust_tour_userno", "cust_tour_userno")
            tableMapping.ColumnMappings.Add("serviceextra", "serviceextra")
            tableMapping.ColumnMappings.Add("ii_peak", "ii_peak")
            tableMapping.ColumnMappings.Add("rateamt", "rateamt")
            tableMapping.ColumnMappings.Add("numunits", "numunits")
            tableMapping.ColumnMappings.Add("costamt", "costamt")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.pa_vs2008ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "select tblbooking.*, tblcustomer.*, srv_desc + ' (' + pet_name + ')' as serviceextr"& _ 
                "a, ii_peak,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ii_rate as rateamt, ii_quantity as numunits, ii_net_amt as costamt "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"from tblpet, tblinvitem,"& _ 
                " tblbooking, tblservice, tblcustomer"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where ii_srv_no=srv_no"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and ii_bk_no=bk_no"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and ii_pet_no=pet_no"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and bk_no = "& _ 
                "?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and bk_cust_no=cust_no"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"union all"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"select tblbooking.*, "& _ 
                "tblcustomer.*, ie_desc,'' as ii_peak, ie_unit_price, ie_quantity, ie_total"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"from tblinvextra, tblbooking, tblcustomer"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where i"& _ 
                "e_bk_no=bk_no"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and bk_no = ?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and bk_cust_no=cust_no"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("bk_no", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "bk_no", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("bk_no1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "bk_no", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As pa_vs2008DS.dtRepInvoiceDataTable, ByVal bk_no As Integer, ByVal bk_no1 As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(bk_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(bk_no1,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal bk_no As Integer, ByVal bk_no1 As Integer) As pa_vs2008DS.dtRepInvoiceDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(bk_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(bk_no1,Integer)
            Dim dataTable As pa_vs2008DS.dtRepInvoiceDataTable = New pa_vs2008DS.dtRepInvoiceDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
