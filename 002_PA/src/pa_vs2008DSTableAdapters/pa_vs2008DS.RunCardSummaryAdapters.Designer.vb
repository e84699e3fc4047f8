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
    Public Class dtRepRunCardTableAdapter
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
            tableMapping.DataSetTable = "dtRepRunCard"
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
            tableMapping.ColumnMappings.Add("pet_no", "pet_no")
            tableMapping.ColumnMappings.Add("pet_cust_no", "pet_cust_no")
            tableMapping.ColumnMappings.Add("pet_name", "pet_name")
            tableMapping.ColumnMappings.Add("pet_spec_no", "pet_spec_no")
            tableMapping.ColumnMappings.Add("pet_breed_no", "pet_breed_no")
            tableMapping.ColumnMappings.Add("pet_petcolour", "pet_petcolour")
            tableMapping.ColumnMappings.Add("pet_dob", "pet_dob")
            tableMapping.ColumnMappings.Add("pet_warning", "pet_warning")
            tableMapping.ColumnMappings.Add("pet_sex", "pet_sex")
            tableMapping.ColumnMappings.Add("pet_in_season", "pet_in_season")
            tableMapping.ColumnMappings.Add("pet_neutered", "pet_neutered")
            tableMapping.ColumnMappings.Add("pet_isolate", "pet_isolate")
            tableMapping.ColumnMappings.Add("pet_vet_no", "pet_vet_no")
            tableMapping.ColumnMappings.Add("pet_pins_no", "pet_pins_no")
            tableMapping.ColumnMappings.Add("pet_policy_ref", "pet_policy_ref")
            tableMapping.ColumnMappings.Add("pet_inventory", "pet_inventory")
            tableMapping.ColumnMappings.Add("pet_deceased", "pet_deceased")
            tableMapping.ColumnMappings.Add("pet_notes", "pet_notes")
            tableMapping.ColumnMappings.Add("pet_feedtype", "pet_feedtype")
            tableMapping.ColumnMappings.Add("pet_feed_am", "pet_feed_am")
            tableMapping.ColumnMappings.Add("pet_feed_pm", "pet_feed_pm")
            tableMapping.ColumnMappings.Add("pet_feed_noon", "pet_feed_noon")
            tableMapping.ColumnMappings.Add("pet_feed_night", "pet_feed_night")
            tableMapping.ColumnMappings.Add("pet_feed_notes", "pet_feed_notes")
            tableMapping.ColumnMappings.Add("pet_medic_am", "pet_medic_am")
            tableMapping.ColumnMappings.Add("pet_medic_pm", "pet_medic_pm")
            tableMapping.ColumnMappings.Add("pet_medic_noon", "pet_medic_noon")
            tableMapping.ColumnMappings.Add("pet_medic_night", "pet_medic_night")
            tableMapping.ColumnMappings.Add("pet_medic_notes", "pet_medic_notes")
            tableMapping.ColumnMappings.Add("pet_groom_notes", "pet_groom_notes")
            tableMapping.ColumnMappings.Add("pet_image_file", "pet_image_file")
            tableMapping.ColumnMappings.Add("pet_groom_frequency", "pet_groom_frequency")
            tableMapping.ColumnMappings.Add("pet_weight", "pet_weight")
            tableMapping.ColumnMappings.Add("pet_medic_longterm", "pet_medic_longterm")
            tableMapping.ColumnMappings.Add("pet_microchip", "pet_microchip")
            tableMapping.ColumnMappings.Add("pet_collar_size", "pet_collar_size")
            tableMapping.ColumnMappings.Add("pet_score", "pet_score")
            tableMapping.ColumnMappings.Add("pet_score_desc", "pet_score_desc")
            tableMapping.ColumnMappings.Add("vet_no", "vet_no")
            tableMapping.ColumnMappings.Add("vet_practice_name", "vet_practice_name")
            tableMapping.ColumnMappings.Add("vet_addr1", "vet_addr1")
            tableMapping.ColumnMappings.Add("vet_addr2", "vet_addr2")
            tableMapping.ColumnMappings.Add("vet_addr3", "vet_addr3")
            tableMapping.ColumnMappings.Add("vet_postcode", "vet_postcode")
            tableMapping.ColumnMappings.Add("vet_telno_1", "vet_telno_1")
            tableMapping.ColumnMappings.Add("vet_telno_2", "vet_telno_2")
            tableMapping.ColumnMappings.Add("vet_faxno", "vet_faxno")
            tableMapping.ColumnMappings.Add("vet_notes", "vet_notes")
            tableMapping.ColumnMappings.Add("vet_addr2a", "vet_addr2a")
            tableMapping.ColumnMappings.Add("vet_addr2b", "vet_addr2b")
            tableMapping.ColumnMappings.Add("vet_email", "vet_email")
            tableMapping.ColumnMappings.Add("vet_website", "vet_website")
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
            tableMapping.ColumnMappings.Add("bi_bk_no", "bi_bk_no")
            tableMapping.ColumnMappings.Add("bi_pet_no", "bi_pet_no")
            tableMapping.ColumnMappings.Add("bi_checkin_date", "bi_checkin_date")
            tableMapping.ColumnMappings.Add("bi_checkin_time", "bi_checkin_time")
            tableMapping.ColumnMappings.Add("bi_est_checkin_time", "bi_est_checkin_time")
            tableMapping.ColumnMappings.Add("bi_checkout_date", "bi_checkout_date")
            tableMapping.ColumnMappings.Add("bi_checkout_time", "bi_checkout_time")
            tableMapping.ColumnMappings.Add("bi_est_checkout_time", "bi_est_checkout_time")
            tableMapping.ColumnMappings.Add("bi_medication", "bi_medication")
            tableMapping.ColumnMappings.Add("bi_groom", "bi_groom")
            tableMapping.ColumnMappings.Add("bi_groom_date", "bi_groom_date")
            tableMapping.ColumnMappings.Add("bi_in_season", "bi_in_season")
            tableMapping.ColumnMappings.Add("bi_init_in", "bi_init_in")
            tableMapping.ColumnMappings.Add("bi_init_out", "bi_init_out")
            tableMapping.ColumnMappings.Add("bi_heating", "bi_heating")
            tableMapping.ColumnMappings.Add("bi_rs_no", "bi_rs_no")
            tableMapping.ColumnMappings.Add("bi_comments", "bi_comments")
            tableMapping.ColumnMappings.Add("breed_no", "breed_no")
            tableMapping.ColumnMappings.Add("breed_spec_no", "breed_spec_no")
            tableMapping.ColumnMappings.Add("breed_desc", "breed_desc")
            tableMapping.ColumnMappings.Add("breed_billcat_no", "breed_billcat_no")
            tableMapping.ColumnMappings.Add("spec_no", "spec_no")
            tableMapping.ColumnMappings.Add("spec_desc", "spec_desc")
            tableMapping.ColumnMappings.Add("spec_max_places", "spec_max_places")
            tableMapping.ColumnMappings.Add("ro_run_no", "ro_run_no")
            tableMapping.ColumnMappings.Add("ro_pet_no", "ro_pet_no")
            tableMapping.ColumnMappings.Add("ro_date", "ro_date")
            tableMapping.ColumnMappings.Add("ro_bk_no", "ro_bk_no")
            tableMapping.ColumnMappings.Add("ro_isolated", "ro_isolated")
            tableMapping.ColumnMappings.Add("run_no", "run_no")
            tableMapping.ColumnMappings.Add("run_code", "run_code")
            tableMapping.ColumnMappings.Add("run_max_no", "run_max_no")
            tableMapping.ColumnMappings.Add("run_spec_no", "run_spec_no")
            tableMapping.ColumnMappings.Add("run_rs_no", "run_rs_no")
            tableMapping.ColumnMappings.Add("run_rt_no", "run_rt_no")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.My.MySettings.Default.pa_vs2008ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "select * from tblvet right join"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"("&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"select *"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"f"& _ 
                "rom tblbooking, tblbookingitem, tblcustomer, tblpet, tblbreed, tblspecies, tblru"& _ 
                "noccupancy, tblrun"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where bk_no=bi_bk_no and"& _ 
                " bk_no= ?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and bk_cust_no=cust_no"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and bi_pet_no=pet" & _ 
                "_no and pet_no = ?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and pet_spec_no=spec_no"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and pet_bre"& _ 
                "ed_no=breed_no"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and run_no=ro_run_no and ro_date=bi_checkin_date and ro_pet_no=pe"& _ 
                "t_no and ro_bk_no=bk_no"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&") x"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"on tblvet.vet_no = x.pet_" & _ 
                "vet_no"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As pa_vs2008DS.dtRepRunCardDataTable, ByVal Param1 As Integer, ByVal Param2 As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal Param1 As Integer, ByVal Param2 As Integer) As pa_vs2008DS.dtRepRunCardDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2,Integer)
            Dim dataTable As pa_vs2008DS.dtRepRunCardDataTable = New pa_vs2008DS.dtRepRunCardDataTable()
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
    Public Class dtRepRunSummaryTableAdapter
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
            tableMapping.DataSetTable = "dtRepRunSummary"
            tableMapping.ColumnMappings.Add("run_code", "run_code")
            tableMapping.ColumnMappings.Add("ro_date", "ro_date")
            tableMapping.ColumnMappings.Add("count_ro_pet", "count_ro_pet")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.My.MySettings.Default.pa_vs2008ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "select run_code, ro_date, COUNT(ro_pet_no) as count_ro_pet"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"from tb"& _ 
                "lrunoccupancy, tblrun, tblbooking, tblbookingitem"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where bk_no"& _ 
                "=bi_bk_no and bk_status in ('','V')"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and ro_run_no=run_no"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and ro_bk_no=bk"& _ 
                "_no and ro_pet_no=bi_pet_no"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and ro_date between ? and ?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"group by r"& _ 
                "un_code, ro_date"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ro_date", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ro_date", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ro_date1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ro_date", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As pa_vs2008DS.dtRepRunSummaryDataTable, ByVal ro_date As Date, ByVal ro_date1 As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ro_date,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ro_date1,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal ro_date As Date, ByVal ro_date1 As Date) As pa_vs2008DS.dtRepRunSummaryDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ro_date,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ro_date1,Date)
            Dim dataTable As pa_vs2008DS.dtRepRunSummaryDataTable = New pa_vs2008DS.dtRepRunSummaryDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
