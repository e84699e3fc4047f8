Option Strict Off
Option Explicit On

Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepRunCardRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_feed_notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_feed_notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_feed_notes' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_feed_notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_medic_am() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_medic_amColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_medic_am' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_medic_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_medic_pm() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_medic_pmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_medic_pm' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_medic_pmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_medic_noon() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_medic_noonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_medic_noon' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_medic_noonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_medic_night() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_medic_nightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_medic_night' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_medic_nightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_medic_notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_medic_notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_medic_notes' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_medic_notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_groom_notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_groom_notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_groom_notes' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_groom_notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_image_file() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_image_fileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_image_file' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_image_fileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_groom_frequency() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_groom_frequencyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_groom_frequency' in table 'dtRepRunCard' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_groom_frequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_weight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_weightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_weight' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_medic_longterm() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_medic_longtermColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_medic_longterm' in table 'dtRepRunCard' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_medic_longtermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_microchip() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_microchipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_microchip' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_microchipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_collar_size() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_collar_sizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_collar_size' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_collar_sizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_score() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_scoreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_score' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_scoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_score_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.pet_score_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_score_desc' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.pet_score_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.vet_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.vet_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_practice_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.vet_practice_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_practice_name' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.vet_practice_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_addr1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.vet_addr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_addr1' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.vet_addr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_addr2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.vet_addr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_addr2' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.vet_addr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_addr3() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.vet_addr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_addr3' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.vet_addr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_postcode() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.vet_postcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_postcode' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.vet_postcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_telno_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.vet_telno_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_telno_1' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.vet_telno_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_telno_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.vet_telno_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_telno_2' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.vet_telno_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_faxno() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.vet_faxnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_faxno' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.vet_faxnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.vet_notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_notes' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.vet_notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_addr2a() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.vet_addr2aColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_addr2a' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.vet_addr2aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_addr2b() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.vet_addr2bColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_addr2b' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.vet_addr2bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_email() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.vet_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_email' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.vet_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vet_website() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.vet_websiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vet_website' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.vet_websiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_cust_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_cust_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_cust_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_cust_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_start_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_start_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_start_date' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_start_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_end_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_end_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_end_date' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_end_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_start_time() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_start_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_start_time' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_start_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_end_time() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_end_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_end_time' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_end_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_gross_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_gross_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_gross_amt' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_gross_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_paid_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_paid_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_paid_amt' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_paid_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_vat_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_vat_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_vat_amt' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_vat_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_net_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_net_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_net_amt' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_net_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_vat_percentage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_vat_percentageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_vat_percentage' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_vat_percentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_amt_outstanding() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_amt_outstandingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_amt_outstanding' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_amt_outstandingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_extra_net_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_extra_net_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_extra_net_amt' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_extra_net_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_disc_value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_disc_valueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_disc_value' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_disc_valueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
