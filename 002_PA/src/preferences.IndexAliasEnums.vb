Namespace PA
Partial Module preferences

    '-------------------------------------------------------------------------------------------
    'gPrefs indexes under the names other parts of the program use; the values are those of
    'enumPrefs
    '-------------------------------------------------------------------------------------------

    Public Enum index
        TaskRunPickupBackColor = enumPrefs.PREF_Task_Pickup_Colour
        TaskRunDropoffBackColor = enumPrefs.PREF_Task_Dropoff_Colour
    End Enum

    Public Enum PrefsCol
        filterInvoicing = enumPrefs.PREF_VatReg
        defaultPriceType = enumPrefs.PREF_VatRates
        VAT = enumPrefs.PREF_CancelFeeTax1
        VAT2 = enumPrefs.PREF_CancelFeeTax2
        bmachargeCancelLetter = enumPrefs.PREF_AdjustCancelled
        bmaenableNoShow = enumPrefs.PREF_AdjustNoshow
        custombool1 = enumPrefs.PREF_Custom_Cust1
        customtext1 = enumPrefs.PREF_Custom_Cust1_Text
        custombool2 = enumPrefs.PREF_Custom_Cust2
        customtext2 = enumPrefs.PREF_Custom_Cust2_Text
        custombool3 = enumPrefs.PREF_Custom_Cust3
        customtext3 = enumPrefs.PREF_Custom_Cust3_Text
        custombool4 = enumPrefs.PREF_Custom_Cust4
        customtext4 = enumPrefs.PREF_Custom_Cust4_Text
        custombool5 = enumPrefs.PREF_Custom_Cust5
        customtext5 = enumPrefs.PREF_Custom_Cust5_Text
        custombool6 = enumPrefs.PREF_Custom_Cust6
        customtext6 = enumPrefs.PREF_Custom_Cust6_Text
        custombool7 = enumPrefs.PREF_Custom_Cust7
        customtext7 = enumPrefs.PREF_Custom_Cust7_Text
        custombool8 = enumPrefs.PREF_Custom_Cust8
        customtext8 = enumPrefs.PREF_Custom_Cust8_Text
        custombool9 = enumPrefs.PREF_Custom_Cust9
        customtext9 = enumPrefs.PREF_Custom_Cust9_Text
        petcustombool1 = enumPrefs.PREF_Custom_Pet1
        petcustomtext1 = enumPrefs.PREF_Custom_Pet1_Text
        petcustombool2 = enumPrefs.PREF_Custom_Pet2
        petcustomtext2 = enumPrefs.PREF_Custom_Pet2_Text
        petcustombool3 = enumPrefs.PREF_Custom_Pet3
        petcustomtext3 = enumPrefs.PREF_Custom_Pet3_Text
        petcustombool4 = enumPrefs.PREF_Custom_Pet4
        petcustomtext4 = enumPrefs.PREF_Custom_Pet4_Text
        petcustombool5 = enumPrefs.PREF_Custom_Pet5
        petcustomtext5 = enumPrefs.PREF_Custom_Pet5_Text
        petcustombool6 = enumPrefs.PREF_Custom_Pet6
        petcustomtext6 = enumPrefs.PREF_Custom_Pet6_Text
        petcustombool7 = enumPrefs.PREF_Custom_Pet7
        petcustomtext7 = enumPrefs.PREF_Custom_Pet7_Text
        petcustombool8 = enumPrefs.PREF_Custom_Pet8
        petcustomtext8 = enumPrefs.PREF_Custom_Pet8_Text
        petcustombool9 = enumPrefs.PREF_Custom_Pet9
        petcustomtext9 = enumPrefs.PREF_Custom_Pet9_Text
    End Enum

    Public Enum prefENUM
        pickupTime = enumPrefs.PREF_PickupTime
        dropoffTime = enumPrefs.PREF_DropoffTime
        enableTimethreshold = enumPrefs.PREF_ThresholdAlloc
    End Enum

    Public Enum eSystemPreferences
        Score_type = enumPrefs.PREF_ScoreCalc
    End Enum

    'field type of the pet custom fields ("Tick box" or a date), as pr_custom_check_changed reads it
    Public Enum parameter_code
        cCustom1 = enumPrefs.PREF_Custom_Pet1_Type
        cCustom2 = enumPrefs.PREF_Custom_Pet2_Type
        cCustom3 = enumPrefs.PREF_Custom_Pet3_Type
        cCustom4 = enumPrefs.PREF_Custom_Pet4_Type
        cCustom5 = enumPrefs.PREF_Custom_Pet5_Type
        cCustom6 = enumPrefs.PREF_Custom_Pet6_Type
        cCustom7 = enumPrefs.PREF_Custom_Pet7_Type
        cCustom8 = enumPrefs.PREF_Custom_Pet8_Type
        cCustom9 = enumPrefs.PREF_Custom_Pet9_Type
    End Enum

End Module
End Namespace
