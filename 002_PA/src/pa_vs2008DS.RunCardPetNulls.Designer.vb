Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepRunCardRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_noNull()
            Me(Me.tabledtRepRunCard.pet_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_cust_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_cust_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_cust_noNull()
            Me(Me.tabledtRepRunCard.pet_cust_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_nameNull()
            Me(Me.tabledtRepRunCard.pet_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_spec_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_spec_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_spec_noNull()
            Me(Me.tabledtRepRunCard.pet_spec_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_breed_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_breed_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_breed_noNull()
            Me(Me.tabledtRepRunCard.pet_breed_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_petcolourNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_petcolourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_petcolourNull()
            Me(Me.tabledtRepRunCard.pet_petcolourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_dobNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_dobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_dobNull()
            Me(Me.tabledtRepRunCard.pet_dobColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_warningNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_warningColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_warningNull()
            Me(Me.tabledtRepRunCard.pet_warningColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_sexNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_sexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_sexNull()
            Me(Me.tabledtRepRunCard.pet_sexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_in_seasonNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_in_seasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_in_seasonNull()
            Me(Me.tabledtRepRunCard.pet_in_seasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_neuteredNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_neuteredColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_neuteredNull()
            Me(Me.tabledtRepRunCard.pet_neuteredColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_isolateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_isolateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_isolateNull()
            Me(Me.tabledtRepRunCard.pet_isolateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_vet_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_vet_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_vet_noNull()
            Me(Me.tabledtRepRunCard.pet_vet_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_pins_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_pins_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_pins_noNull()
            Me(Me.tabledtRepRunCard.pet_pins_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_policy_refNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_policy_refColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_policy_refNull()
            Me(Me.tabledtRepRunCard.pet_policy_refColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_inventoryNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_inventoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_inventoryNull()
            Me(Me.tabledtRepRunCard.pet_inventoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_deceasedNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_deceasedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_deceasedNull()
            Me(Me.tabledtRepRunCard.pet_deceasedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_notesNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_notesNull()
            Me(Me.tabledtRepRunCard.pet_notesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_feedtypeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_feedtypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_feedtypeNull()
            Me(Me.tabledtRepRunCard.pet_feedtypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_feed_amNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_feed_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_feed_amNull()
            Me(Me.tabledtRepRunCard.pet_feed_amColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_feed_pmNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_feed_pmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_feed_pmNull()
            Me(Me.tabledtRepRunCard.pet_feed_pmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_feed_noonNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_feed_noonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_feed_noonNull()
            Me(Me.tabledtRepRunCard.pet_feed_noonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_feed_nightNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_feed_nightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_feed_nightNull()
            Me(Me.tabledtRepRunCard.pet_feed_nightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_feed_notesNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_feed_notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_feed_notesNull()
            Me(Me.tabledtRepRunCard.pet_feed_notesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_medic_amNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_medic_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_medic_amNull()
            Me(Me.tabledtRepRunCard.pet_medic_amColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_medic_pmNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_medic_pmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_medic_pmNull()
            Me(Me.tabledtRepRunCard.pet_medic_pmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_medic_noonNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_medic_noonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_medic_noonNull()
            Me(Me.tabledtRepRunCard.pet_medic_noonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_medic_nightNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_medic_nightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_medic_nightNull()
            Me(Me.tabledtRepRunCard.pet_medic_nightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_medic_notesNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_medic_notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_medic_notesNull()
            Me(Me.tabledtRepRunCard.pet_medic_notesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_groom_notesNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_groom_notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_groom_notesNull()
            Me(Me.tabledtRepRunCard.pet_groom_notesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_image_fileNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_image_fileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_image_fileNull()
            Me(Me.tabledtRepRunCard.pet_image_fileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_groom_frequencyNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_groom_frequencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_groom_frequencyNull()
            Me(Me.tabledtRepRunCard.pet_groom_frequencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_weightNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_weightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_weightNull()
            Me(Me.tabledtRepRunCard.pet_weightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_medic_longtermNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_medic_longtermColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_medic_longtermNull()
            Me(Me.tabledtRepRunCard.pet_medic_longtermColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_microchipNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_microchipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_microchipNull()
            Me(Me.tabledtRepRunCard.pet_microchipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_collar_sizeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_collar_sizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_collar_sizeNull()
            Me(Me.tabledtRepRunCard.pet_collar_sizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_scoreNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_scoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_scoreNull()
            Me(Me.tabledtRepRunCard.pet_scoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_score_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.pet_score_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_score_descNull()
            Me(Me.tabledtRepRunCard.pet_score_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.vet_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_noNull()
            Me(Me.tabledtRepRunCard.vet_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_practice_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.vet_practice_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_practice_nameNull()
            Me(Me.tabledtRepRunCard.vet_practice_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_addr1Null() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.vet_addr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_addr1Null()
            Me(Me.tabledtRepRunCard.vet_addr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_addr2Null() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.vet_addr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_addr2Null()
            Me(Me.tabledtRepRunCard.vet_addr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_addr3Null() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.vet_addr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_addr3Null()
            Me(Me.tabledtRepRunCard.vet_addr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_postcodeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.vet_postcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_postcodeNull()
            Me(Me.tabledtRepRunCard.vet_postcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_telno_1Null() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.vet_telno_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_telno_1Null()
            Me(Me.tabledtRepRunCard.vet_telno_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_telno_2Null() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.vet_telno_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_telno_2Null()
            Me(Me.tabledtRepRunCard.vet_telno_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_faxnoNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.vet_faxnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_faxnoNull()
            Me(Me.tabledtRepRunCard.vet_faxnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_notesNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.vet_notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_notesNull()
            Me(Me.tabledtRepRunCard.vet_notesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_addr2aNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.vet_addr2aColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_addr2aNull()
            Me(Me.tabledtRepRunCard.vet_addr2aColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_addr2bNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.vet_addr2bColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_addr2bNull()
            Me(Me.tabledtRepRunCard.vet_addr2bColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_emailNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.vet_emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_emailNull()
            Me(Me.tabledtRepRunCard.vet_emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvet_websiteNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.vet_websiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvet_websiteNull()
            Me(Me.tabledtRepRunCard.vet_websiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_noNull()
            Me(Me.tabledtRepRunCard.bk_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_cust_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_cust_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_cust_noNull()
            Me(Me.tabledtRepRunCard.bk_cust_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_start_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_start_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_start_dateNull()
            Me(Me.tabledtRepRunCard.bk_start_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_end_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_end_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_end_dateNull()
            Me(Me.tabledtRepRunCard.bk_end_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_start_timeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_start_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_start_timeNull()
            Me(Me.tabledtRepRunCard.bk_start_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_end_timeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_end_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_end_timeNull()
            Me(Me.tabledtRepRunCard.bk_end_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_gross_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_gross_amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_gross_amtNull()
            Me(Me.tabledtRepRunCard.bk_gross_amtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_paid_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_paid_amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_paid_amtNull()
            Me(Me.tabledtRepRunCard.bk_paid_amtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_vat_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_vat_amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_vat_amtNull()
            Me(Me.tabledtRepRunCard.bk_vat_amtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_net_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_net_amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_net_amtNull()
            Me(Me.tabledtRepRunCard.bk_net_amtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_vat_percentageNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_vat_percentageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_vat_percentageNull()
            Me(Me.tabledtRepRunCard.bk_vat_percentageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_amt_outstandingNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_amt_outstandingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_amt_outstandingNull()
            Me(Me.tabledtRepRunCard.bk_amt_outstandingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_extra_net_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_extra_net_amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_extra_net_amtNull()
            Me(Me.tabledtRepRunCard.bk_extra_net_amtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_disc_valueNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_disc_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_disc_valueNull()
            Me(Me.tabledtRepRunCard.bk_disc_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_disc_typeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_disc_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_disc_typeNull()
            Me(Me.tabledtRepRunCard.bk_disc_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_disc_totalNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_disc_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_disc_totalNull()
            Me(Me.tabledtRepRunCard.bk_disc_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_paytypeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_paytypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_paytypeNull()
            Me(Me.tabledtRepRunCard.bk_paytypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
End Namespace
