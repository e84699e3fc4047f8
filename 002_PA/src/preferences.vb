Imports System.Data.OleDb

Namespace PA
''' <summary>
''' Keeps the application's settings as strings in one Public array, gPrefs, indexed by enumPrefs
''' values. pr_read_prefs fills it from built-in defaults and then from tblsystem rows, and
''' pr_write_prefs saves every slot back. Because gPrefs is Public, any code can read or change a
''' slot between those calls. The function-key codes with their labels, and the colour constants
''' that seed the colour preferences, sit alongside.
''' </summary>
Module preferences
#Region "constants"
    'prefs array length must equal last one in table
    'upon version change don't forget to run update for preferences in database
    Private Const C_MAX_PREFERENCES As Integer = 1000

    ''' <summary>
    ''' Function-key action codes are strings, the same type as a gPrefs slot, so a code can be
    ''' assigned to a slot without conversion. Each code has a display label in the C_FUNCKEYSTR_
    ''' block below. The names don't always line up: C_FUNCKEY_bookings_add_provisional goes with
    ''' C_FUNCKEYSTR_add_provisional_booking. A new code must use a number not taken here.
    ''' </summary>
    Public Const C_FUNCKEY_add_booking As String = "1"
    Public Const C_FUNCKEY_availability As String = "2"
    Public Const C_FUNCKEY_check_in As String = "3"
    Public Const C_FUNCKEY_check_out As String = "4"
    Public Const C_FUNCKEY_filing_bookings As String = "5"
    Public Const C_FUNCKEY_filing_customers As String = "6"
    Public Const C_FUNCKEY_filing_pets As String = "7"
    Public Const C_FUNCKEY_filing_invoices As String = "8"
    Public Const C_FUNCKEY_filing_daily_view As String = "9"
    Public Const C_FUNCKEY_filing_address_book As String = "10"
    Public Const C_FUNCKEY_filing_insurers As String = "11"
    Public Const C_FUNCKEY_to_do_tasks As String = "12"
    Public Const C_FUNCKEY_to_do_services As String = "13"
    Public Const C_FUNCKEY_to_do_movements As String = "14"
    Public Const C_FUNCKEY_reports As String = "15"
    Public Const C_FUNCKEY_menu_setup As String = "16"
    Public Const C_FUNCKEY_menu_dbutil As String = "17"
    Public Const C_FUNCKEY_menu_preferences As String = "18"
    Public Const C_FUNCKEY_menu_exit As String = "19"
    Public Const C_FUNCKEY_logoff As String = "20"
    Public Const C_FUNCKEY_filing_adhocs As String = "21"
    Public Const C_FUNCKEY_menu_export_outlook As String = "22"
    Public Const C_FUNCKEY_menu_export_quickbooks As String = "23"
    Public Const C_FUNCKEY_menu_db_audit As String = "24"
    Public Const C_FUNCKEY_menu_db_query As String = "25"
    ''' <summary>
    ''' The numbering jumps from "25" to "27" here, and no constant in this module uses "26".
    ''' </summary>
    Public Const C_FUNCKEY_menu_daily_notes As String = "27"
    Public Const C_FUNCKEY_menu_training As String = "28"
    Public Const C_FUNCKEY_menu_events As String = "29"
    Public Const C_FUNCKEY_filing_payments As String = "30"
    Public Const C_FUNCKEY_filing_vets As String = "31"
    Public Const C_FUNCKEY_menu_manage_reports As String = "32"
    Public Const C_FUNCKEY_menu_quick_quote As String = "33"
    Public Const C_FUNCKEY_menu_date_ranges As String = "34"
    Public Const C_FUNCKEY_to_do_transport As String = "35"
    Public Const C_FUNCKEY_bookings_add_provisional As String = "36"
    Public Const C_FUNCKEY_bookings_add_stand_by As String = "37"
    ''' <summary>
    ''' Reserved and refresh are codes like the rest, but their labels below are wrapped in angle
    ''' brackets rather than written as menu paths.
    ''' </summary>
    Public Const C_FUNCKEY_reserved As String = "38"
    Public Const C_FUNCKEY_refresh As String = "39"

    ''' <summary>
    ''' These are display labels for the function-key codes, mostly written as menu paths joined by
    ''' " -&gt; ". Nothing in this module parses them, so changing the wording changes only what is
    ''' shown.
    ''' </summary>
    Public Const C_FUNCKEYSTR_menu_setup As String = "Menu -> Setup -> System Setup"
    Public Const C_FUNCKEYSTR_menu_preferences As String = "Menu -> Setup -> Preferences"
    Public Const C_FUNCKEYSTR_menu_manage_reports As String = "Menu -> Setup -> Reports"
    Public Const C_FUNCKEYSTR_menu_training As String = "Menu -> Setup -> Training"
    Public Const C_FUNCKEYSTR_menu_events As String = "Menu -> Setup -> Events"
    Public Const C_FUNCKEYSTR_menu_date_ranges As String = "Menu -> Setup -> Date Ranges"
    Public Const C_FUNCKEYSTR_to_do_tasks As String = "To Do -> Tasks"
    Public Const C_FUNCKEYSTR_to_do_services As String = "To Do -> Services"
    Public Const C_FUNCKEYSTR_to_do_movements As String = "To Do -> Movements"
    Public Const C_FUNCKEYSTR_to_do_transport As String = "To Do -> Transport"
    Public Const C_FUNCKEYSTR_add_booking As String = "Add Booking"
    Public Const C_FUNCKEYSTR_add_provisional_booking As String = "Add Provisional Booking"
    Public Const C_FUNCKEYSTR_add_stand_by_booking As String = "Add Stand By Booking"
    Public Const C_FUNCKEYSTR_availability As String = "Availability"
    Public Const C_FUNCKEYSTR_check_in As String = "Check In"
    Public Const C_FUNCKEYSTR_check_out As String = "Check Out"
    Public Const C_FUNCKEYSTR_filing_bookings As String = "Filing Cabinet -> Bookings"
    Public Const C_FUNCKEYSTR_filing_customers As String = "Filing Cabinet -> Customers"
    Public Const C_FUNCKEYSTR_filing_pets As String = "Filing Cabinet -> Pets"
    Public Const C_FUNCKEYSTR_filing_invoices As String = "Filing Cabinet -> Invoices"
    Public Const C_FUNCKEYSTR_filing_adhocs As String = "Filing Cabinet -> Adhocs"
    Public Const C_FUNCKEYSTR_filing_payments As String = "Filing Cabinet -> Payments"
    Public Const C_FUNCKEYSTR_filing_vets As String = "Filing cabinet -> Vets"
    Public Const C_FUNCKEYSTR_filing_daily_view As String = "Filing Cabinet -> Run View"
    Public Const C_FUNCKEYSTR_filing_address_book As String = "Filing Cabinet -> Address Book"
    Public Const C_FUNCKEYSTR_filing_insurers As String = "Filing Cabinet -> Insurers"
    Public Const C_FUNCKEYSTR_reports As String = "Reports"
    Public Const C_FUNCKEYSTR_menu_export_outlook As String = "Menu -> Databse -> Outlook Export"
    Public Const C_FUNCKEYSTR_menu_dbutil As String = "Menu -> Database -> Backup/Restore"
    Public Const C_FUNCKEYSTR_menu_db_audit As String = "Menu -> Database -> Audit Trail"
    Public Const C_FUNCKEYSTR_menu_db_query As String = "Menu -> Database -> Query"
    Public Const C_FUNCKEYSTR_menu_quick_quote As String = "Menu ->Booking -> Quick Quote"
    Public Const C_FUNCKEYSTR_menu_daily_notes As String = "Menu -> Daily Notes"
    Public Const C_FUNCKEYSTR_logoff As String = "Logoff"
    Public Const C_FUNCKEYSTR_menu_exit As String = "Exit"
    Public Const C_FUNCKEYSTR_reserved As String = "<Reserved>"
    Public Const C_FUNCKEYSTR_refresh As String = "<Refresh>"
#End Region
#Region "colours"
    ''' <summary>
    ''' The colour constants have no As clause, so each one takes the type of its hex literal. When
    ''' pr_default_prefs assigns one to a gPrefs slot, it is converted to decimal text, so &amp;H1
    ''' is stored as "1" and &amp;HFF&amp; as "255", never as hex.
    ''' </summary>
    Public Const C_AVAIL_FREE_BG = &HC0FFC0
    Public Const C_AVAIL_ALLOC_BG = &H8080FF
    Public Const C_AVAIL_UNALLOC_BG = &HC0E0FF

    ''' <summary>
    ''' The three availability foregrounds share one value, so by default only the backgrounds above
    ''' tell free, allocated and unallocated apart.
    ''' </summary>
    Public Const C_AVAIL_FREE_FG = &H80000012
    Public Const C_AVAIL_ALLOC_FG = &H80000012
    Public Const C_AVAIL_UNALLOC_FG = &H80000012

    ''' <summary>
    ''' The trailing &amp; makes these literals Long rather than Integer. Either way the value
    ''' reaches gPrefs as a decimal string.
    ''' </summary>
    Public Const C_RUNALLOC_FREE_BG = &HFF00&
    Public Const C_RUNALLOC_ISOLATED_BG = &H1&
    Public Const C_RUNALLOC_CURRENT_BG = &HFFFF&

    Public Const C_RUNALLOC_OCCUPIED_BG = &HFF80FF
    Public Const C_RUNALLOC_FULL_BG = &HFF&

    Public Const C_RUNALLOC_THIS_BG = &HFFFF00

    Public Const C_RUNALLOC_FREE_FG = &H80000012
    Public Const C_RUNALLOC_ISOLATED_FG = &HFFFFFF
    Public Const C_RUNALLOC_CURRENT_FG = &H80000012

    Public Const C_RUNALLOC_OCCUPIED_FG = &H80000012
    Public Const C_RUNALLOC_FULL_FG = &HFFFFFF

    Public Const C_RUNALLOC_THIS_FG = &H80000012

    Public Const C_CALENDAR_TITLE_FG = &H80000012
    Public Const C_CALENDAR_TITLE_BG = &H8000000F
    Public Const C_CALENDAR_TITLE_TRAILING_FG = &H80000011

    Public Const C_CHECKED_IN_ROW_FG = &H80000008
    Public Const C_CHECKED_IN_ROW_BG = &H8000000F

    ''' <summary>
    ''' Of the run-view constants, only the isolated pair has a background. The others seed the
    ''' foreground-only slots PREF_RunMaleFg through PREF_RunInSeasonFg.
    ''' </summary>
    Public Const C_RUNVIEW_MALE = &H80000012
    Public Const C_RUNVIEW_FEMALE = &HFF0000

    Public Const C_RUNVIEW_MALE_NEUT = &HFF&
    Public Const C_RUNVIEW_FEMALE_SPEY = &H8080&

    Public Const C_RUNVIEW_IN_SEASON = &HC000C0
    Public Const C_RUNVIEW_ISOLATED_BG = &H1&
    Public Const C_RUNVIEW_ISOLATED_FG = &HFFFFFF
    '033
    Public Const C_GRIDSEL_FG = &H1
    ''' <summary>
    ''' Grid-selection, display and update colours seed slots 323 to 328, inside the 300 to 399 band
    ''' that pr_read_prefs post-processes.
    ''' </summary>
    Public Const C_GRIDSEL_BG = &H8080FF

    Public Const C_DISPLAY_FG = &H1
    Public Const C_DISPLAY_BG = &HC0FFFF
    Public Const C_UPDATE_FG = &H1
    Public Const C_UPDATE_BG = &HFFFFC0

    ''' <summary>
    ''' The two warning foregrounds share one value but seed separate slots, 329 and 330, so the
    ''' stored preferences can set them apart.
    ''' </summary>
    Public Const C_PETWARNING_FG = &HFF0000
    Public Const C_GRIDWARNING_FG = &HFF0000

#End Region

    ''' <summary>
    ''' Each member's number is both its gPrefs index and the numeric suffix of its tblsystem key,
    ''' so PREF_VatNo = 2 is stored under sys_id "gPref2". Renumbering a member makes values already
    ''' stored load into a different slot. Every number must stay between 1 and C_MAX_PREFERENCES,
    ''' or indexing gPrefs fails. Gaps between blocks are slots no member uses.
    ''' </summary>
    Enum enumPrefs
        ''' <summary>
        ''' On/off settings throughout the enum hold "Y" or "N" strings rather than Booleans, as the
        ''' defaults in pr_default_prefs show.
        ''' </summary>
        PREF_VatReg = 1
        PREF_VatNo = 2
        PREF_VatRates = 3
        PREF_TaxName = 4
        PREF_TaxName2 = 5
        PREF_InvoiceLanguage = 6
        PREF_CustomerRef = 7
        PREF_InvoiceAmountText = 8
        PREF_InvoiceDualCurrency = 9
        PREF_DualCurrency = 10
        PREF_DualRate = 11
        PREF_VatNoName = 12
        PREF_PostcodeAccount = 13
        PREF_PostcodeCountry = 14
        PREF_TimeFormat = 15
        PREF_PostcodeIncludeCounty = 16
        PREF_CancelFeeTax1 = 17
        PREF_CancelFeeTax2 = 18

        ''' <summary>
        ''' Service start and end times sit in start/end pairs from 20 to 29. Slot 19 is not
        ''' assigned.
        ''' </summary>
        PREF_GroomStartTime = 20
        PREF_GroomEndTime = 21
        PREF_HydroStartTime = 22
        PREF_HydroEndTime = 23
        PREF_DayCampStartTime = 24
        PREF_DayCampEndTime = 25
        PREF_EnvEnrichStartTime = 26
        PREF_EnvEnrichEndTime = 27
        PREF_WalkingStartTime = 28
        PREF_WalkingEndTime = 29

        ''' <summary>
        ''' Online settings run from 30 to 49, with 43 and 44 unassigned. The three icon entries at
        ''' 40 to 42 sit in the middle of this range.
        ''' </summary>
        PREF_Online_FTP_Site = 30
        PREF_Online_FTP_User = 31
        PREF_Online_FTP_Password = 32
        PREF_Online_FTP_Put_Frequency = 33
        PREF_Online_FTP_Get_Frequency = 34
        PREF_Online_FTP_PC = 35
        PREF_Online_Web_CSS = 36
        PREF_Online_Web_Success = 37
        PREF_Online_Web_Cancel = 38
        PREF_Online_Web_Enabled = 39
        PREF_Booking_Icon = 40
        PREF_Provisional_Icon = 41
        PREF_Standby_Icon = 42

        PREF_Online_Web_Title = 45
        PREF_Online_Web_Currency = 46
        PREF_Online_Web_Symbol = 47
        PREF_Online_Web_Country = 48
        PREF_Online_Check_In = 49

        PREF_LogoPath = 50
        PREF_LogoAlignment = 51
        PREF_LogoHeight = 52
        PREF_LogoWidth = 53

        PREF_PickupTime = 55
        PREF_DropoffTime = 56
        PREF_CustomerReportTimes = 57

        ''' <summary>
        ''' Only custom customer fields 1 to 3 live here, as flag/text pairs at 60 to 65. Fields 4
        ''' to 9 and all nine _Type entries are in the 220 block further down, so one field's slots
        ''' are not next to each other.
        ''' </summary>
        PREF_Custom_Cust1 = 60
        PREF_Custom_Cust1_Text = 61
        PREF_Custom_Cust2 = 62
        PREF_Custom_Cust2_Text = 63
        PREF_Custom_Cust3 = 64
        PREF_Custom_Cust3_Text = 65

        PREF_Online_Payment = 70
        PREF_Online_Payment_ID = 71
        PREF_Online_Payment_Calc = 72
        PREF_Online_Payment_Amount = 73
        PREF_Online_Payment_Minimum = 74
        PREF_Online_Payment_Mode = 75
        PREF_Online_Payment_Maximum = 76
        PREF_Online_Web_From_Email = 77
        PREF_Online_Web_Max_Percent_Full = 78
        PREF_Online_Payment_Presharekey = 79
        PREF_Online_Payment_Password = 80
        PREF_Online_Service1 = 81
        PREF_Online_Service2 = 82
        PREF_Online_Service3 = 83
        PREF_Online_Service4 = 84
        PREF_Online_Service5 = 85

        PREF_Online_Service_All2 = 86
        PREF_Online_Service_All3 = 87
        PREF_Online_Service_All4 = 88
        PREF_Online_Service_All5 = 89
        PREF_Online_Email_Text = 90
        PREF_Online_RunType_Displayed = 91
        PREF_Online_AvailabilityCheck = 92
        PREF_Online_CustomerEmail = 93
        PREF_Online_CustomerEmailCopy = 94

        PREF_FTP_Passive = 95

        ''' <summary>
        ''' General settings run from 99 to 182 without gaps. Function keys start at 200, which
        ''' leaves 183 to 199 unassigned.
        ''' </summary>
        PREF_ClientCode = 99
        PREF_ArrivalTime = 100
        PREF_LeavingTime = 101
        PREF_ExtrasPrompt = 102
        PREF_BookingMsg = 103
        PREF_HighlightIsolated = 104
        PREF_NewPetIsolated = 105
        PREF_DBBackupPath = 106
        PREF_CustomerWarnings = 107
        PREF_MenuPassword = 108
        PREF_Invoice = 109
        PREF_DefaultGroom = 110
        PREF_AvailabilityView = 111
        PREF_InocMsg = 112
        PREF_AccountsPackage = 113
        PREF_AccountName = 114
        PREF_LastExportDate = 115
        PREF_ExportPath = 116
        PREF_HighlightTasks = 117
        PREF_BillingType = 118
        PREF_PayType = 119
        PREF_IncludeCancelledAmount = 120
        PREF_DefaultDeposit = 121
        PREF_MinimumDeposit = 122
        PREF_IncludeCancelledCheckIn = 123
        PREF_DisableAuditTrack = 124
        PREF_LabourSpreadsheetPath = 125
        PREF_InvoiceScreenPrint = 126
        PREF_CollarPrinting = 127
        PREF_InvoiceDate = 128
        PREF_ScoreCalc = 129
        PREF_Disconnect = 130
        PREF_WorkDayStart = 131
        PREF_WorkDayEnd = 132
        PREF_AllocateRuns = 133
        PREF_CreateTask = 134
        PREF_AdjustCancelled = 135
        PREF_SaveDebugInfo = 136
        PREF_ThresholdAlloc = 137
        PREF_ThresholdCharge = 138

        PREF_Autobackup = 139
        PREF_CreateProvTask = 140
        PREF_ProvTaskDays = 141
        PREF_ProvTaskOption = 142
        PREF_PickupReminder = 143
        PREF_PickupReminderText = 144
        PREF_DateRollover = 145

        PREF_CreateBookingTask = 146
        PREF_BookingTaskDays = 147
        PREF_BookingTaskOption = 148
        PREF_CreateConfirmedTask = 149
        PREF_ConfirmedTaskDays = 150
        PREF_ConfirmedTaskOption = 151
        PREF_CreateOnlineTask = 152
        PREF_OnlineTaskDays = 153
        PREF_OnlineTaskOption = 154

        PREF_DisplayPayments = 155
        ''' <summary>
        ''' Folder slots 156 to 162 are filled in pr_default_prefs from the parent of the startup
        ''' path, so their defaults depend on where the program runs from.
        ''' </summary>
        PREF_FolderEmails = 156
        PREF_FolderReports = 157
        PREF_FolderDocs = 158
        PREF_FolderPhotos = 159
        PREF_FolderLogos = 160
        PREF_FolderRunMap = 161
        PREF_FolderArchive = 162
        PREF_OpeningTimeMon = 163
        PREF_ClosingTimeMon = 164
        PREF_OpeningTimeTue = 165
        PREF_ClosingTimeTue = 166
        PREF_OpeningTimeWed = 167
        PREF_ClosingTimeWed = 168
        PREF_OpeningTimeThu = 169
        PREF_ClosingTimeThu = 170
        PREF_OpeningTimeFri = 171
        PREF_ClosingTimeFri = 172
        PREF_OpeningTimeSat = 173
        PREF_ClosingTimeSat = 174
        PREF_OpeningTimeSun = 175
        PREF_ClosingTimeSun = 176
        PREF_ExtrasPromptNew = 177
        PREF_AdjustNoshow = 178
        PREF_ShowBalances = 179
        PREF_ShowReportMenuIcons = 180

        PREF_Rate1 = 181
        PREF_Rate2 = 182

        ''' <summary>
        ''' Function-key slots F1 to F12 take 200 to 211, one per key in order, so key Fn lives at
        ''' 199+n.
        ''' </summary>
        PREF_F1 = 200
        PREF_F2 = 201
        PREF_F3 = 202
        PREF_F4 = 203
        PREF_F5 = 204
        PREF_F6 = 205
        PREF_F7 = 206
        PREF_F8 = 207
        PREF_F9 = 208
        PREF_F10 = 209
        PREF_F11 = 210
        PREF_F12 = 211

        'REV: 083
        PREF_Custom_Cust4 = 220
        PREF_Custom_Cust4_Text = 221
        PREF_Custom_Cust5 = 222
        PREF_Custom_Cust5_Text = 223
        PREF_Custom_Cust6 = 224
        PREF_Custom_Cust6_Text = 225
        PREF_Custom_Cust7 = 226
        PREF_Custom_Cust7_Text = 227
        PREF_Custom_Cust8 = 228
        PREF_Custom_Cust8_Text = 229
        PREF_Custom_Cust9 = 230
        PREF_Custom_Cust9_Text = 231
        ''' <summary>
        ''' The _Type members come after all nine flag/text pairs instead of beside them. For
        ''' customer field n the flag is at 60+2(n-1) for n up to 3, or 220+2(n-4) from 4 on; the
        ''' text is one above the flag; the type is at 231+n. Field 5, for example, uses 222, 223
        ''' and 236, and field 1 uses 60, 61 and 232.
        ''' </summary>
        PREF_Custom_Cust1_Type = 232
        PREF_Custom_Cust2_Type = 233
        PREF_Custom_Cust3_Type = 234
        PREF_Custom_Cust4_Type = 235
        PREF_Custom_Cust5_Type = 236
        PREF_Custom_Cust6_Type = 237
        PREF_Custom_Cust7_Type = 238
        PREF_Custom_Cust8_Type = 239
        PREF_Custom_Cust9_Type = 240
        ''' <summary>
        ''' Pet custom fields repeat that layout in one run: the flag is at 241+2(n-1), the text one
        ''' above, and the type at 258+n. Pet field 3 therefore uses 245, 246 and 261.
        ''' </summary>
        PREF_Custom_Pet1 = 241
        PREF_Custom_Pet1_Text = 242
        PREF_Custom_Pet2 = 243
        PREF_Custom_Pet2_Text = 244
        PREF_Custom_Pet3 = 245
        PREF_Custom_Pet3_Text = 246
        PREF_Custom_Pet4 = 247
        PREF_Custom_Pet4_Text = 248
        PREF_Custom_Pet5 = 249
        PREF_Custom_Pet5_Text = 250
        PREF_Custom_Pet6 = 251
        PREF_Custom_Pet6_Text = 252
        PREF_Custom_Pet7 = 253
        PREF_Custom_Pet7_Text = 254
        PREF_Custom_Pet8 = 255
        PREF_Custom_Pet8_Text = 256
        PREF_Custom_Pet9 = 257
        PREF_Custom_Pet9_Text = 258
        PREF_Custom_Pet1_Type = 259
        PREF_Custom_Pet2_Type = 260
        PREF_Custom_Pet3_Type = 261
        PREF_Custom_Pet4_Type = 262
        PREF_Custom_Pet5_Type = 263
        PREF_Custom_Pet6_Type = 264
        PREF_Custom_Pet7_Type = 265
        PREF_Custom_Pet8_Type = 266
        PREF_Custom_Pet9_Type = 267
        ''' <summary>
        ''' Booking custom fields follow the same scheme: the flag is at 268+2(n-1), the text one
        ''' above, and the type at 285+n. Booking field 9 therefore uses 284, 285 and 294.
        ''' </summary>
        PREF_Custom_Booking1 = 268
        PREF_Custom_Booking1_Text = 269
        PREF_Custom_Booking2 = 270
        PREF_Custom_Booking2_Text = 271
        PREF_Custom_Booking3 = 272
        PREF_Custom_Booking3_Text = 273
        PREF_Custom_Booking4 = 274
        PREF_Custom_Booking4_Text = 275
        PREF_Custom_Booking5 = 276
        PREF_Custom_Booking5_Text = 277
        PREF_Custom_Booking6 = 278
        PREF_Custom_Booking6_Text = 279
        PREF_Custom_Booking7 = 280
        PREF_Custom_Booking7_Text = 281
        PREF_Custom_Booking8 = 282
        PREF_Custom_Booking8_Text = 283
        PREF_Custom_Booking9 = 284
        PREF_Custom_Booking9_Text = 285
        PREF_Custom_Booking1_Type = 286
        PREF_Custom_Booking2_Type = 287
        PREF_Custom_Booking3_Type = 288
        PREF_Custom_Booking4_Type = 289
        PREF_Custom_Booking5_Type = 290
        PREF_Custom_Booking6_Type = 291
        PREF_Custom_Booking7_Type = 292
        PREF_Custom_Booking8_Type = 293
        PREF_Custom_Booking9_Type = 294

        ''' <summary>
        ''' Colour preferences fill 300 to 338, each seeded from a constant at the top of the
        ''' module. Any slot from 300 to 399 is subject to the rule in pr_read_prefs that turns a
        ''' stored "0" into "1".
        ''' </summary>
        PREF_AvailFreeFg = 300
        PREF_AvailFreeBg = 301
        PREF_AvailAllocFg = 302
        PREF_AvailAllocBg = 303
        PREF_AvailUnallocFg = 304
        PREF_AvailUnallocBg = 305

        PREF_AllocFreeFg = 306
        PREF_AllocFreeBg = 307
        PREF_AllocIsolateFg = 308
        PREF_AllocIsolateBg = 309
        PREF_AllocCurrFg = 310
        PREF_AllocCurrBg = 311
        PREF_AllocOccFg = 312
        PREF_AllocOccBg = 313
        PREF_AllocFullFg = 314
        PREF_AllocFullBg = 315

        PREF_RunMaleFg = 316
        PREF_RunFemaleFg = 317
        PREF_RunNeutFg = 318
        PREF_RunSpeyFg = 319
        PREF_RunInSeasonFg = 320
        PREF_RunIsolateFg = 321
        PREF_RunIsolateBg = 322

        PREF_GridSelFg = 323
        PREF_GridSelBg = 324
        PREF_DisplayFg = 325
        PREF_DisplayBg = 326
        PREF_UpdateFg = 327
        PREF_UpdateBg = 328
        PREF_PetWarningFg = 329
        PREF_GridWarningFg = 330

        PREF_AllocThisFg = 331
        PREF_AllocThisBg = 332

        PREF_CalendarTitleFg = 333
        PREF_CalendarTitleBg = 334
        PREF_CalendarTrailingFg = 335
        PREF_CheckedInRowFg = 336
        PREF_CheckedInRowBg = 337
        PREF_AvailabilityHorizLines = 338

        ''' <summary>
        ''' Report options sit at 400 and, further down, at 850. The 400 slot still falls inside the
        ''' 300 to 399 band checked in pr_read_prefs, but 850 does not.
        ''' </summary>
        PREF_RepCheckInAction = 400

        ''' <summary>
        ''' Email settings use 650 to 665. The port and the timeouts are held as text like every
        ''' other preference.
        ''' </summary>
        PREF_EmailSMTPServer = 650
        PREF_EmailSMTPUser = 651
        PREF_EmailSMTPPassword = 652
        PREF_EmailSenderName = 653
        PREF_EmailSenderAddress = 654
        PREF_EmailPriority = 655
        PREF_EmailReceipt = 656
        PREF_EmailDefaultClient = 657
        PREF_EmailSMTPPort = 658
        PREF_EmailMessageTimeOut = 659
        PREF_EmailConnectionTimeOut = 660
        PREF_EmailMethod = 661
        PREF_EmailSSL = 662
        PREF_EmailTemplate = 663
        'for changing TLS 1.1 and 1.2
        PREF_TLS11 = 664
        PREF_TLS12 = 665

        ''' <summary>
        ''' Hide and archive settings at 700 to 707 each pair a type name with a year-month-day date
        ''' string. The archive flag starts as "N".
        ''' </summary>
        PREF_HideType1 = 700
        PREF_HideType2 = 701
        PREF_HideDate1 = 702
        PREF_HideDate2 = 703
        PREF_HideSQL = 704
        PREF_ArchiveFlag = 705
        PREF_ArchiveType = 706
        PREF_ArchiveDate = 707


        ''' <summary>
        ''' SMS settings use 750 to 756. Slot 757 is unassigned, and task settings resume at 758.
        ''' </summary>
        PREF_SMS_UserName = 750
        PREF_SMS_Password = 751
        PREF_SMS_API_ID = 752
        PREF_SMS_Enabled = 753
        PREF_SMS_SenderID = 754
        PREF_SMS_Country = 755
        PREF_SMS_AutoSend_PC = 756

        PREF_Task_Pickup_Colour = 758
        PREF_Task_Dropoff_Colour = 759
        PREF_Task_Done_Colour = 760

        ''' <summary>
        ''' The eight task slots come in three parallel runs: PREF_TaskN at 760+n, its text at 768+n
        ''' and its colour at 776+n. Task 4 therefore uses 764, 772 and 780.
        ''' </summary>
        PREF_Task1 = 761
        PREF_Task2 = 762
        PREF_Task3 = 763
        PREF_Task4 = 764
        PREF_Task5 = 765
        PREF_Task6 = 766
        PREF_Task7 = 767
        PREF_Task8 = 768

        PREF_Task1_Text = 769
        PREF_Task2_Text = 770
        PREF_Task3_Text = 771
        PREF_Task4_Text = 772
        PREF_Task5_Text = 773
        PREF_Task6_Text = 774
        PREF_Task7_Text = 775
        PREF_Task8_Text = 776

        PREF_Task1_Colour = 777
        PREF_Task2_Colour = 778
        PREF_Task3_Colour = 779
        PREF_Task4_Colour = 780
        PREF_Task5_Colour = 781
        PREF_Task6_Colour = 782
        PREF_Task7_Colour = 783
        PREF_Task8_Colour = 784

        ''' <summary>
        ''' Per-service flags come in four runs of eight, in the same service order each time. The
        ''' enabled flag is at 800+k, availability at 808+k, check-in at 816+k and check-out at
        ''' 824+k, with k running from 0 for boarding to 7 for quarantine. Training (k = 3) uses
        ''' 803, 811, 819 and 827.
        ''' </summary>
        PREF_Boarding = 800
        PREF_Grooming = 801
        PREF_Hydotherapy = 802
        PREF_Training = 803
        PREF_EnvEnrich = 804
        PREF_Clubs = 805
        PREF_Events = 806
        PREF_Quarantine = 807

        PREF_BoardingAvail = 808
        PREF_GroomingAvail = 809
        PREF_HydotherapyAvail = 810
        PREF_TrainingAvail = 811
        PREF_EnvEnrichAvail = 812
        PREF_ClubsAvail = 813
        PREF_EventsAvail = 814
        PREF_QuarantineAvail = 815

        PREF_BoardingChkIn = 816
        PREF_GroomingChkIn = 817
        PREF_HydotherapyChkIn = 818
        PREF_TrainingChkIn = 819
        PREF_EnvEnrichChkIn = 820
        PREF_ClubsChkIn = 821
        PREF_EventsChkIn = 822
        PREF_QuarantineChkIn = 823

        PREF_BoardingChkOut = 824
        PREF_GroomingChkOut = 825
        PREF_HydotherapyChkOut = 826
        PREF_TrainingChkOut = 827
        PREF_EnvEnrichChkOut = 828
        PREF_ClubsChkOut = 829
        PREF_EventsChkOut = 830
        PREF_QuarantineChkOut = 831

        ''' <summary>
        ''' Day camp and walking fall outside the runs of eight above. Each takes four consecutive
        ''' slots: enabled, availability, check-in, check-out.
        ''' </summary>
        PREF_DayCamp = 832
        PREF_DayCampAvail = 833
        PREF_DayCampChkIn = 834
        PREF_DayCampChkOut = 835

        PREF_Walking = 836
        PREF_WalkingAvail = 837
        PREF_WalkingChkIn = 838
        PREF_WalkingChkOut = 839

        PREF_RepAddressBookActive = 850

        ''' <summary>
        ''' PREF_Last equals C_MAX_PREFERENCES, the highest index gPrefs can hold. pr_default_prefs
        ''' gives this slot no value.
        ''' </summary>
        PREF_Last = 1000

    End Enum

    ''' <summary>
    ''' The declared upper bound is C_MAX_PREFERENCES, so the array has 1001 elements indexed 0 to
    ''' 1000. No enum member uses index 0. A slot that neither a default nor a non-empty stored row
    ''' fills stays Nothing.
    ''' </summary>
    Public gPrefs(C_MAX_PREFERENCES) As String

    ''' <summary>
    ''' Sets every preference it lists to a built-in value, and slots it doesn't list keep whatever
    ''' they already held. pr_read_prefs calls it first, so a key absent from tblsystem, or stored
    ''' with an empty value, ends up with the value set here.
    ''' </summary>
    Public Sub pr_default_prefs()
        gPrefs(enumPrefs.PREF_VatReg) = "N"
        gPrefs(enumPrefs.PREF_VatNo) = ""
        gPrefs(enumPrefs.PREF_VatRates) = "net"
        gPrefs(enumPrefs.PREF_TaxName) = "VAT"
        gPrefs(enumPrefs.PREF_TaxName2) = ""
        gPrefs(enumPrefs.PREF_InvoiceLanguage) = "English"
        gPrefs(enumPrefs.PREF_CustomerRef) = "Your Ref"
        gPrefs(enumPrefs.PREF_InvoiceAmountText) = "Amounts in GBP"
        gPrefs(enumPrefs.PREF_InvoiceDualCurrency) = "N"
        gPrefs(enumPrefs.PREF_DualCurrency) = ""
        gPrefs(enumPrefs.PREF_DualRate) = "0"
        gPrefs(enumPrefs.PREF_VatNoName) = "VAT Reg No"
        gPrefs(enumPrefs.PREF_PostcodeAccount) = ""
        gPrefs(enumPrefs.PREF_PostcodeCountry) = "UK"
        gPrefs(enumPrefs.PREF_TimeFormat) = "Default"
        gPrefs(enumPrefs.PREF_PostcodeIncludeCounty) = ""
        gPrefs(enumPrefs.PREF_CancelFeeTax1) = "0"
        gPrefs(enumPrefs.PREF_CancelFeeTax2) = "0"

        ' Times are "HH:mm" strings on a 24-hour clock, so "18:00" is six in the evening. Nothing
        ' here checks the format, and a stored row replaces it word for word.
        gPrefs(enumPrefs.PREF_GroomStartTime) = "08:00"
        gPrefs(enumPrefs.PREF_GroomEndTime) = "18:00"
        gPrefs(enumPrefs.PREF_HydroStartTime) = "08:00"
        gPrefs(enumPrefs.PREF_HydroEndTime) = "18:00"
        gPrefs(enumPrefs.PREF_DayCampStartTime) = "08:00"
        gPrefs(enumPrefs.PREF_DayCampEndTime) = "18:00"

        gPrefs(enumPrefs.PREF_WalkingStartTime) = "08:00"
        gPrefs(enumPrefs.PREF_WalkingEndTime) = "18:00"

        gPrefs(enumPrefs.PREF_Online_FTP_Site) = "ftp.bookingsync.example"
        gPrefs(enumPrefs.PREF_Online_FTP_User) = ""
        gPrefs(enumPrefs.PREF_Online_FTP_Password) = ""

        gPrefs(enumPrefs.PREF_Online_FTP_Put_Frequency) = "60"
        gPrefs(enumPrefs.PREF_Online_FTP_Get_Frequency) = "60"
        gPrefs(enumPrefs.PREF_Online_FTP_PC) = ""

        gPrefs(enumPrefs.PREF_Online_Check_In) = "N"
        gPrefs(enumPrefs.PREF_Online_Web_Title) = ""
        gPrefs(enumPrefs.PREF_Online_Web_CSS) = ""
        gPrefs(enumPrefs.PREF_Online_Web_Success) = ""
        gPrefs(enumPrefs.PREF_Online_Web_Cancel) = ""
        gPrefs(enumPrefs.PREF_Online_Web_Enabled) = "Y"

        gPrefs(enumPrefs.PREF_Online_Web_Currency) = "GBP"
        gPrefs(enumPrefs.PREF_Online_Web_Symbol) = ChrW(163)
        gPrefs(enumPrefs.PREF_Online_Web_Country) = "GB"


        ' Payment starts as "None" in "Test" mode with every amount "0". These are plain strings,
        ' so "0" and "" are different values to anything reading these slots.
        gPrefs(enumPrefs.PREF_Online_Payment) = "None"
        gPrefs(enumPrefs.PREF_Online_Payment_ID) = ""
        gPrefs(enumPrefs.PREF_Online_Payment_Calc) = "Fixed Amount"
        gPrefs(enumPrefs.PREF_Online_Payment_Amount) = "0"
        gPrefs(enumPrefs.PREF_Online_Payment_Minimum) = "0"
        gPrefs(enumPrefs.PREF_Online_Payment_Mode) = "Test"
        gPrefs(enumPrefs.PREF_Online_Payment_Maximum) = "0"
        gPrefs(enumPrefs.PREF_Online_Web_From_Email) = ""
        gPrefs(enumPrefs.PREF_Online_Web_Max_Percent_Full) = "0"
        gPrefs(enumPrefs.PREF_Online_Payment_Presharekey) = ""
        gPrefs(enumPrefs.PREF_Online_Payment_Password) = ""
        gPrefs(enumPrefs.PREF_Online_Service1) = "0"
        gPrefs(enumPrefs.PREF_Online_Service2) = "0"
        gPrefs(enumPrefs.PREF_Online_Service3) = "0"
        gPrefs(enumPrefs.PREF_Online_Service4) = "0"
        gPrefs(enumPrefs.PREF_Online_Service5) = "0"
        gPrefs(enumPrefs.PREF_Online_Service_All2) = "N"
        gPrefs(enumPrefs.PREF_Online_Service_All3) = "N"
        gPrefs(enumPrefs.PREF_Online_Service_All4) = "N"
        gPrefs(enumPrefs.PREF_Online_Service_All5) = "N"
        gPrefs(enumPrefs.PREF_Online_Email_Text) = "Please note: bookings will not be confirmed without a successful deposit payment."
        gPrefs(enumPrefs.PREF_Online_RunType_Displayed) = ""
        gPrefs(enumPrefs.PREF_Online_AvailabilityCheck) = ""
        gPrefs(enumPrefs.PREF_Online_CustomerEmail) = ""
        gPrefs(enumPrefs.PREF_Online_CustomerEmailCopy) = ""

        gPrefs(enumPrefs.PREF_FTP_Passive) = "Y"

        gPrefs(enumPrefs.PREF_Booking_Icon) = "green"
        gPrefs(enumPrefs.PREF_Provisional_Icon) = "yellow"
        gPrefs(enumPrefs.PREF_Standby_Icon) = "red"

        gPrefs(enumPrefs.PREF_LogoPath) = ""
        gPrefs(enumPrefs.PREF_LogoAlignment) = "Left"
        gPrefs(enumPrefs.PREF_LogoHeight) = "4"
        gPrefs(enumPrefs.PREF_LogoWidth) = C_FUNCKEY_reports

        gPrefs(enumPrefs.PREF_PickupTime) = "10:00"
        gPrefs(enumPrefs.PREF_DropoffTime) = "15:00"
        gPrefs(enumPrefs.PREF_CustomerReportTimes) = "Y"
        gPrefs(enumPrefs.PREF_Custom_Cust1) = "N"
        gPrefs(enumPrefs.PREF_Custom_Cust1_Text) = ""
        gPrefs(enumPrefs.PREF_Custom_Cust2) = "N"
        gPrefs(enumPrefs.PREF_Custom_Cust2_Text) = ""
        gPrefs(enumPrefs.PREF_Custom_Cust3) = "N"
        gPrefs(enumPrefs.PREF_Custom_Cust3_Text) = ""

        gPrefs(enumPrefs.PREF_Custom_Cust4) = "N"
        gPrefs(enumPrefs.PREF_Custom_Cust4_Text) = ""
        gPrefs(enumPrefs.PREF_Custom_Cust5) = "N"
        gPrefs(enumPrefs.PREF_Custom_Cust5_Text) = ""
        gPrefs(enumPrefs.PREF_Custom_Cust6) = "N"
        gPrefs(enumPrefs.PREF_Custom_Cust6_Text) = ""
        gPrefs(enumPrefs.PREF_Custom_Cust7) = "N"
        gPrefs(enumPrefs.PREF_Custom_Cust7_Text) = ""
        gPrefs(enumPrefs.PREF_Custom_Cust8) = "N"
        gPrefs(enumPrefs.PREF_Custom_Cust8_Text) = ""
        gPrefs(enumPrefs.PREF_Custom_Cust9) = "N"
        gPrefs(enumPrefs.PREF_Custom_Cust9_Text) = ""

        ' Every custom field type defaults to "Text". Each field therefore starts with flag "N",
        ' an empty label and type "Text" until stored rows say otherwise.
        gPrefs(enumPrefs.PREF_Custom_Cust1_Type) = "Text"
        gPrefs(enumPrefs.PREF_Custom_Cust2_Type) = "Text"
        gPrefs(enumPrefs.PREF_Custom_Cust3_Type) = "Text"
        gPrefs(enumPrefs.PREF_Custom_Cust4_Type) = "Text"
        gPrefs(enumPrefs.PREF_Custom_Cust5_Type) = "Text"
        gPrefs(enumPrefs.PREF_Custom_Cust6_Type) = "Text"
        gPrefs(enumPrefs.PREF_Custom_Cust7_Type) = "Text"
        gPrefs(enumPrefs.PREF_Custom_Cust8_Type) = "Text"
        gPrefs(enumPrefs.PREF_Custom_Cust9_Type) = "Text"

        gPrefs(enumPrefs.PREF_Custom_Pet1) = "N"
        gPrefs(enumPrefs.PREF_Custom_Pet1_Text) = ""
        gPrefs(enumPrefs.PREF_Custom_Pet2) = "N"
        gPrefs(enumPrefs.PREF_Custom_Pet2_Text) = ""
        gPrefs(enumPrefs.PREF_Custom_Pet3) = "N"
        gPrefs(enumPrefs.PREF_Custom_Pet3_Text) = ""
        gPrefs(enumPrefs.PREF_Custom_Pet4) = "N"
        gPrefs(enumPrefs.PREF_Custom_Pet4_Text) = ""
        gPrefs(enumPrefs.PREF_Custom_Pet5) = "N"
        gPrefs(enumPrefs.PREF_Custom_Pet5_Text) = ""
        gPrefs(enumPrefs.PREF_Custom_Pet6) = "N"
        gPrefs(enumPrefs.PREF_Custom_Pet6_Text) = ""
        gPrefs(enumPrefs.PREF_Custom_Pet7) = "N"
        gPrefs(enumPrefs.PREF_Custom_Pet7_Text) = ""
        gPrefs(enumPrefs.PREF_Custom_Pet8) = "N"
        gPrefs(enumPrefs.PREF_Custom_Pet8_Text) = ""
        gPrefs(enumPrefs.PREF_Custom_Pet9) = "N"
        gPrefs(enumPrefs.PREF_Custom_Pet9_Text) = ""

        gPrefs(enumPrefs.PREF_Custom_Pet1_Type) = "Text"
        gPrefs(enumPrefs.PREF_Custom_Pet2_Type) = "Text"
        gPrefs(enumPrefs.PREF_Custom_Pet3_Type) = "Text"
        gPrefs(enumPrefs.PREF_Custom_Pet4_Type) = "Text"
        gPrefs(enumPrefs.PREF_Custom_Pet5_Type) = "Text"
        gPrefs(enumPrefs.PREF_Custom_Pet6_Type) = "Text"
        gPrefs(enumPrefs.PREF_Custom_Pet7_Type) = "Text"
        gPrefs(enumPrefs.PREF_Custom_Pet8_Type) = "Text"
        gPrefs(enumPrefs.PREF_Custom_Pet9_Type) = "Text"

        gPrefs(enumPrefs.PREF_Custom_Booking1) = "N"
        gPrefs(enumPrefs.PREF_Custom_Booking1_Text) = ""
        gPrefs(enumPrefs.PREF_Custom_Booking2) = "N"
        gPrefs(enumPrefs.PREF_Custom_Booking2_Text) = ""
        gPrefs(enumPrefs.PREF_Custom_Booking3) = "N"
        gPrefs(enumPrefs.PREF_Custom_Booking3_Text) = ""
        gPrefs(enumPrefs.PREF_Custom_Booking4) = "N"
        gPrefs(enumPrefs.PREF_Custom_Booking4_Text) = ""
        gPrefs(enumPrefs.PREF_Custom_Booking5) = "N"
        gPrefs(enumPrefs.PREF_Custom_Booking5_Text) = ""
        gPrefs(enumPrefs.PREF_Custom_Booking6) = "N"
        gPrefs(enumPrefs.PREF_Custom_Booking6_Text) = ""
        gPrefs(enumPrefs.PREF_Custom_Booking7) = "N"
        gPrefs(enumPrefs.PREF_Custom_Booking7_Text) = ""
        gPrefs(enumPrefs.PREF_Custom_Booking8) = "N"
        gPrefs(enumPrefs.PREF_Custom_Booking8_Text) = ""
        gPrefs(enumPrefs.PREF_Custom_Booking9) = "N"
        gPrefs(enumPrefs.PREF_Custom_Booking9_Text) = ""

        gPrefs(enumPrefs.PREF_Custom_Booking1_Type) = "Text"
        gPrefs(enumPrefs.PREF_Custom_Booking2_Type) = "Text"
        gPrefs(enumPrefs.PREF_Custom_Booking3_Type) = "Text"
        gPrefs(enumPrefs.PREF_Custom_Booking4_Type) = "Text"
        gPrefs(enumPrefs.PREF_Custom_Booking5_Type) = "Text"
        gPrefs(enumPrefs.PREF_Custom_Booking6_Type) = "Text"
        gPrefs(enumPrefs.PREF_Custom_Booking7_Type) = "Text"
        gPrefs(enumPrefs.PREF_Custom_Booking8_Type) = "Text"
        gPrefs(enumPrefs.PREF_Custom_Booking9_Type) = "Text"

        gPrefs(enumPrefs.PREF_ClientCode) = ""
        gPrefs(enumPrefs.PREF_ArrivalTime) = ""
        gPrefs(enumPrefs.PREF_LeavingTime) = ""
        gPrefs(enumPrefs.PREF_ExtrasPrompt) = "Y"
        gPrefs(enumPrefs.PREF_BookingMsg) = "Y"
        gPrefs(enumPrefs.PREF_HighlightIsolated) = "Y"
        gPrefs(enumPrefs.PREF_NewPetIsolated) = "N"
        gPrefs(enumPrefs.PREF_CustomerWarnings) = "N"
        gPrefs(enumPrefs.PREF_DBBackupPath) = ""
        gPrefs(enumPrefs.PREF_MenuPassword) = ""
        gPrefs(enumPrefs.PREF_Invoice) = "A"
        gPrefs(enumPrefs.PREF_DefaultGroom) = ""
        gPrefs(enumPrefs.PREF_AvailabilityView) = "B"
        gPrefs(enumPrefs.PREF_InocMsg) = "Y"
        gPrefs(enumPrefs.PREF_AccountsPackage) = ""
        gPrefs(enumPrefs.PREF_AccountName) = ""
        ' "<None>" is a marker string, not an empty value. An empty stored row leaves this marker
        ' in place, because pr_read_prefs ignores empty values.
        gPrefs(enumPrefs.PREF_LastExportDate) = "<None>"
        ' Takes the running program's folder from Application.StartupPath at the moment this sub
        ' runs.
        gPrefs(enumPrefs.PREF_ExportPath) = Application.StartupPath
        gPrefs(enumPrefs.PREF_HighlightTasks) = "Y"
        gPrefs(enumPrefs.PREF_BillingType) = "B"
        gPrefs(enumPrefs.PREF_PayType) = ""
        gPrefs(enumPrefs.PREF_IncludeCancelledAmount) = "Y"
        gPrefs(enumPrefs.PREF_DefaultDeposit) = ""
        gPrefs(enumPrefs.PREF_MinimumDeposit) = ""
        gPrefs(enumPrefs.PREF_IncludeCancelledCheckIn) = "Y"
        gPrefs(enumPrefs.PREF_DisableAuditTrack) = "N"
        gPrefs(enumPrefs.PREF_LabourSpreadsheetPath) = ""
        gPrefs(enumPrefs.PREF_InvoiceScreenPrint) = "I"
        gPrefs(enumPrefs.PREF_CollarPrinting) = ""
        gPrefs(enumPrefs.PREF_InvoiceDate) = "E"
        gPrefs(enumPrefs.PREF_ScoreCalc) = "A"
        gPrefs(enumPrefs.PREF_Disconnect) = "Y"
        gPrefs(enumPrefs.PREF_WorkDayStart) = "08:00"
        gPrefs(enumPrefs.PREF_WorkDayEnd) = "18:00"
        gPrefs(enumPrefs.PREF_AllocateRuns) = "Y"
        gPrefs(enumPrefs.PREF_CreateTask) = "N"
        gPrefs(enumPrefs.PREF_AdjustCancelled) = "Y"
        gPrefs(enumPrefs.PREF_AdjustNoshow) = "Y"
        gPrefs(enumPrefs.PREF_ShowBalances) = "Y"
        gPrefs(enumPrefs.PREF_ShowReportMenuIcons) = "Y"
        gPrefs(enumPrefs.PREF_SaveDebugInfo) = ""
        gPrefs(enumPrefs.PREF_ThresholdAlloc) = "Y"
        gPrefs(enumPrefs.PREF_ThresholdCharge) = "Y"
        gPrefs(enumPrefs.PREF_Autobackup) = ""
        gPrefs(enumPrefs.PREF_CreateProvTask) = "N"
        ' Task lead times are day counts held as text, "7" for each of the four task kinds.
        gPrefs(enumPrefs.PREF_ProvTaskDays) = "7"
        gPrefs(enumPrefs.PREF_ProvTaskOption) = ""
        gPrefs(enumPrefs.PREF_PickupReminder) = "with no reminder"
        gPrefs(enumPrefs.PREF_PickupReminderText) = "1 day"
        gPrefs(enumPrefs.PREF_DateRollover) = "Automatic"
        gPrefs(enumPrefs.PREF_CreateBookingTask) = "N"
        gPrefs(enumPrefs.PREF_BookingTaskDays) = "7"
        gPrefs(enumPrefs.PREF_BookingTaskOption) = ""
        gPrefs(enumPrefs.PREF_CreateConfirmedTask) = "N"
        gPrefs(enumPrefs.PREF_ConfirmedTaskDays) = "7"
        gPrefs(enumPrefs.PREF_ConfirmedTaskOption) = ""
        gPrefs(enumPrefs.PREF_CreateOnlineTask) = "N"
        gPrefs(enumPrefs.PREF_OnlineTaskDays) = "7"
        gPrefs(enumPrefs.PREF_OnlineTaskOption) = ""
        gPrefs(enumPrefs.PREF_DisplayPayments) = "Y"

        ' Data folders default to subfolders of whatever fn_GetParentFolderName returns for the
        ' startup path, with the backslash added once here so each line below only appends a name.
        ' If that call returned "C:\App", the email folder would be "C:\App\email".
        Dim strFolder As String = fn_GetParentFolderName(Application.StartupPath) & "\"
        gPrefs(enumPrefs.PREF_FolderEmails) = strFolder & "email"
        gPrefs(enumPrefs.PREF_FolderReports) = strFolder & "reports"
        gPrefs(enumPrefs.PREF_FolderDocs) = strFolder & "docs"
        gPrefs(enumPrefs.PREF_FolderPhotos) = strFolder & "photos"
        gPrefs(enumPrefs.PREF_FolderLogos) = strFolder & "logo"
        gPrefs(enumPrefs.PREF_FolderRunMap) = strFolder & "image"
        gPrefs(enumPrefs.PREF_FolderArchive) = strFolder & "archive"

        ' Opening and closing times form seven start/end pairs at 163 to 176, one pair per weekday
        ' starting with Monday. Each defaults to the same "08:00" to "18:00" span as the service
        ' times.
        gPrefs(enumPrefs.PREF_OpeningTimeMon) = "08:00"
        gPrefs(enumPrefs.PREF_ClosingTimeMon) = "18:00"
        gPrefs(enumPrefs.PREF_OpeningTimeTue) = "08:00"
        gPrefs(enumPrefs.PREF_ClosingTimeTue) = "18:00"
        gPrefs(enumPrefs.PREF_OpeningTimeWed) = "08:00"
        gPrefs(enumPrefs.PREF_ClosingTimeWed) = "18:00"
        gPrefs(enumPrefs.PREF_OpeningTimeThu) = "08:00"
        gPrefs(enumPrefs.PREF_ClosingTimeThu) = "18:00"
        gPrefs(enumPrefs.PREF_OpeningTimeFri) = "08:00"
        gPrefs(enumPrefs.PREF_ClosingTimeFri) = "18:00"
        gPrefs(enumPrefs.PREF_OpeningTimeSat) = "08:00"
        gPrefs(enumPrefs.PREF_ClosingTimeSat) = "18:00"
        gPrefs(enumPrefs.PREF_OpeningTimeSun) = "08:00"
        gPrefs(enumPrefs.PREF_ClosingTimeSun) = "18:00"
        gPrefs(enumPrefs.PREF_ExtrasPromptNew) = ""

        ' All twelve function-key slots start empty. A non-empty stored row is the only way one
        ' gets a value when preferences are read.
        gPrefs(enumPrefs.PREF_F1) = ""
        gPrefs(enumPrefs.PREF_F2) = ""
        gPrefs(enumPrefs.PREF_F3) = ""
        gPrefs(enumPrefs.PREF_F4) = ""
        gPrefs(enumPrefs.PREF_F5) = ""
        gPrefs(enumPrefs.PREF_F6) = ""
        gPrefs(enumPrefs.PREF_F7) = ""
        gPrefs(enumPrefs.PREF_F8) = ""
        gPrefs(enumPrefs.PREF_F9) = ""
        gPrefs(enumPrefs.PREF_F10) = ""
        gPrefs(enumPrefs.PREF_F11) = ""
        gPrefs(enumPrefs.PREF_F12) = ""

        ' These assignments convert each colour constant to decimal text, so the colour slots hold
        ' strings such as "1" or "255".
        gPrefs(enumPrefs.PREF_AvailFreeFg) = C_AVAIL_FREE_FG
        gPrefs(enumPrefs.PREF_AvailFreeBg) = C_AVAIL_FREE_BG
        gPrefs(enumPrefs.PREF_AvailAllocFg) = C_AVAIL_ALLOC_FG
        gPrefs(enumPrefs.PREF_AvailAllocBg) = C_AVAIL_ALLOC_BG
        gPrefs(enumPrefs.PREF_AvailUnallocFg) = C_AVAIL_UNALLOC_FG
        gPrefs(enumPrefs.PREF_AvailUnallocBg) = C_AVAIL_UNALLOC_BG

        gPrefs(enumPrefs.PREF_AllocFreeFg) = C_RUNALLOC_FREE_FG
        gPrefs(enumPrefs.PREF_AllocFreeBg) = C_RUNALLOC_FREE_BG
        gPrefs(enumPrefs.PREF_AllocIsolateFg) = C_RUNALLOC_ISOLATED_FG
        gPrefs(enumPrefs.PREF_AllocIsolateBg) = C_RUNALLOC_ISOLATED_BG
        gPrefs(enumPrefs.PREF_AllocCurrFg) = C_RUNALLOC_FREE_FG
        gPrefs(enumPrefs.PREF_AllocCurrBg) = C_RUNALLOC_CURRENT_BG
        gPrefs(enumPrefs.PREF_AllocOccFg) = C_RUNALLOC_OCCUPIED_FG
        gPrefs(enumPrefs.PREF_AllocOccBg) = C_RUNALLOC_OCCUPIED_BG
        gPrefs(enumPrefs.PREF_AllocFullFg) = C_RUNALLOC_FULL_FG
        gPrefs(enumPrefs.PREF_AllocFullBg) = C_RUNALLOC_FULL_BG

        gPrefs(enumPrefs.PREF_RunMaleFg) = C_RUNVIEW_MALE
        gPrefs(enumPrefs.PREF_RunFemaleFg) = C_RUNVIEW_FEMALE
        gPrefs(enumPrefs.PREF_RunNeutFg) = C_RUNVIEW_MALE_NEUT
        gPrefs(enumPrefs.PREF_RunSpeyFg) = C_RUNVIEW_FEMALE_SPEY
        gPrefs(enumPrefs.PREF_RunInSeasonFg) = C_RUNVIEW_IN_SEASON
        gPrefs(enumPrefs.PREF_RunIsolateFg) = C_RUNVIEW_ISOLATED_FG
        gPrefs(enumPrefs.PREF_RunIsolateBg) = C_RUNVIEW_ISOLATED_BG

        gPrefs(enumPrefs.PREF_GridSelFg) = C_GRIDSEL_FG
        gPrefs(enumPrefs.PREF_GridSelBg) = C_GRIDSEL_BG

        gPrefs(enumPrefs.PREF_DisplayFg) = C_DISPLAY_FG
        gPrefs(enumPrefs.PREF_DisplayBg) = C_DISPLAY_BG
        gPrefs(enumPrefs.PREF_UpdateFg) = C_UPDATE_FG
        gPrefs(enumPrefs.PREF_UpdateBg) = C_UPDATE_BG
        gPrefs(enumPrefs.PREF_PetWarningFg) = C_PETWARNING_FG
        gPrefs(enumPrefs.PREF_GridWarningFg) = C_GRIDWARNING_FG

        gPrefs(enumPrefs.PREF_AllocThisFg) = C_RUNALLOC_THIS_FG
        gPrefs(enumPrefs.PREF_AllocThisBg) = C_RUNALLOC_THIS_BG

        gPrefs(enumPrefs.PREF_CalendarTitleFg) = C_CALENDAR_TITLE_FG
        gPrefs(enumPrefs.PREF_CalendarTitleBg) = C_CALENDAR_TITLE_BG
        gPrefs(enumPrefs.PREF_CalendarTrailingFg) = C_CALENDAR_TITLE_TRAILING_FG

        gPrefs(enumPrefs.PREF_CheckedInRowFg) = C_CHECKED_IN_ROW_FG
        gPrefs(enumPrefs.PREF_CheckedInRowBg) = C_CHECKED_IN_ROW_BG

        ' This flag sits at 338, inside the 300 to 399 band, so a stored "0" here would be read
        ' back as "1". "Y" and "N" pass through unchanged.
        gPrefs(enumPrefs.PREF_AvailabilityHorizLines) = "Y"


        ' The report defaults are the literal strings "preview" and "Active". A stored row
        ' replaces them as given, so spelling and case carry over exactly.
        gPrefs(enumPrefs.PREF_RepCheckInAction) = "preview"

        gPrefs(enumPrefs.PREF_RepAddressBookActive) = "Active"

        gPrefs(enumPrefs.PREF_EmailSMTPServer) = ""
        gPrefs(enumPrefs.PREF_EmailSMTPUser) = ""
        gPrefs(enumPrefs.PREF_EmailSenderName) = ""
        gPrefs(enumPrefs.PREF_EmailSenderAddress) = ""
        gPrefs(enumPrefs.PREF_EmailPriority) = "N"
        gPrefs(enumPrefs.PREF_EmailReceipt) = "N"
        gPrefs(enumPrefs.PREF_EmailDefaultClient) = "Y"

        gPrefs(enumPrefs.PREF_EmailSMTPPort) = C_FUNCKEY_menu_db_query
        gPrefs(enumPrefs.PREF_EmailMessageTimeOut) = "60"
        gPrefs(enumPrefs.PREF_EmailConnectionTimeOut) = "45"
        gPrefs(enumPrefs.PREF_EmailMethod) = "O"
        gPrefs(enumPrefs.PREF_EmailSSL) = ""
        gPrefs(enumPrefs.PREF_EmailTemplate) = ""
        gPrefs(enumPrefs.PREF_TLS11) = ""
        gPrefs(enumPrefs.PREF_TLS12) = ""

        gPrefs(enumPrefs.PREF_HideType1) = "Invoice Date"
        gPrefs(enumPrefs.PREF_HideType2) = "Invoice Date"
        gPrefs(enumPrefs.PREF_HideDate1) = "2000-01-01"
        gPrefs(enumPrefs.PREF_HideDate2) = "2050-01-01"
        gPrefs(enumPrefs.PREF_HideSQL) = ""
        gPrefs(enumPrefs.PREF_ArchiveFlag) = "N"
        gPrefs(enumPrefs.PREF_ArchiveType) = "Invoice Date"
        gPrefs(enumPrefs.PREF_ArchiveDate) = "2000-01-01"

        ' Boarding is the only service enabled by default: its enabled, availability, check-in and
        ' check-out flags are "Y", and the other services assigned in this sub get "N".
        gPrefs(enumPrefs.PREF_Boarding) = "Y"
        gPrefs(enumPrefs.PREF_Grooming) = "N"
        gPrefs(enumPrefs.PREF_Hydotherapy) = "N"
        gPrefs(enumPrefs.PREF_Training) = "N"
        gPrefs(enumPrefs.PREF_Clubs) = "N"
        gPrefs(enumPrefs.PREF_Events) = "N"
        gPrefs(enumPrefs.PREF_Quarantine) = "N"

        gPrefs(enumPrefs.PREF_BoardingAvail) = "Y"
        gPrefs(enumPrefs.PREF_GroomingAvail) = "N"
        gPrefs(enumPrefs.PREF_HydotherapyAvail) = "N"
        gPrefs(enumPrefs.PREF_TrainingAvail) = "N"
        gPrefs(enumPrefs.PREF_ClubsAvail) = "N"
        gPrefs(enumPrefs.PREF_EventsAvail) = "N"
        gPrefs(enumPrefs.PREF_QuarantineAvail) = "N"

        gPrefs(enumPrefs.PREF_BoardingChkIn) = "Y"
        gPrefs(enumPrefs.PREF_GroomingChkIn) = "N"
        gPrefs(enumPrefs.PREF_HydotherapyChkIn) = "N"
        gPrefs(enumPrefs.PREF_TrainingChkIn) = "N"
        gPrefs(enumPrefs.PREF_ClubsChkIn) = "N"
        gPrefs(enumPrefs.PREF_EventsChkIn) = "N"
        gPrefs(enumPrefs.PREF_QuarantineChkIn) = "N"

        gPrefs(enumPrefs.PREF_BoardingChkOut) = "Y"
        gPrefs(enumPrefs.PREF_GroomingChkOut) = "N"
        gPrefs(enumPrefs.PREF_HydotherapyChkOut) = "N"
        gPrefs(enumPrefs.PREF_TrainingChkOut) = "N"
        gPrefs(enumPrefs.PREF_ClubsChkOut) = "N"
        gPrefs(enumPrefs.PREF_EventsChkOut) = "N"
        gPrefs(enumPrefs.PREF_QuarantineChkOut) = "N"
        gPrefs(enumPrefs.PREF_DayCamp) = "N"
        gPrefs(enumPrefs.PREF_DayCampAvail) = "N"
        gPrefs(enumPrefs.PREF_DayCampChkIn) = "N"
        gPrefs(enumPrefs.PREF_DayCampChkOut) = "N"

        gPrefs(enumPrefs.PREF_Walking) = "N"
        gPrefs(enumPrefs.PREF_WalkingAvail) = "N"
        gPrefs(enumPrefs.PREF_WalkingChkIn) = "N"
        gPrefs(enumPrefs.PREF_WalkingChkOut) = "N"

        gPrefs(enumPrefs.PREF_SMS_UserName) = ""
        gPrefs(enumPrefs.PREF_SMS_Password) = ""
        gPrefs(enumPrefs.PREF_SMS_API_ID) = ""
        gPrefs(enumPrefs.PREF_SMS_Enabled) = "N"
        gPrefs(enumPrefs.PREF_SMS_Country) = "44"
        gPrefs(enumPrefs.PREF_SMS_AutoSend_PC) = ""

        ' Task colours are stored as the decimal text of Color.ToArgb, a signed 32-bit ARGB value,
        ' unlike the 300 to 338 colours, which come from the hex constants above. Getting a colour
        ' back needs Color.FromArgb on the parsed Integer.
        gPrefs(enumPrefs.PREF_Task_Pickup_Colour) = Color.Transparent.ToArgb.ToString
        gPrefs(enumPrefs.PREF_Task_Dropoff_Colour) = Color.Transparent.ToArgb.ToString
        gPrefs(enumPrefs.PREF_Task_Done_Colour) = Color.Gray.ToArgb.ToString
        gPrefs(enumPrefs.PREF_Task1) = ""
        gPrefs(enumPrefs.PREF_Task2) = ""
        gPrefs(enumPrefs.PREF_Task3) = ""
        gPrefs(enumPrefs.PREF_Task4) = ""
        gPrefs(enumPrefs.PREF_Task5) = ""
        gPrefs(enumPrefs.PREF_Task6) = ""
        gPrefs(enumPrefs.PREF_Task7) = ""
        gPrefs(enumPrefs.PREF_Task8) = ""
        gPrefs(enumPrefs.PREF_Task1_Text) = ""
        gPrefs(enumPrefs.PREF_Task2_Text) = ""
        gPrefs(enumPrefs.PREF_Task3_Text) = ""
        gPrefs(enumPrefs.PREF_Task4_Text) = ""
        gPrefs(enumPrefs.PREF_Task5_Text) = ""
        gPrefs(enumPrefs.PREF_Task6_Text) = ""
        gPrefs(enumPrefs.PREF_Task7_Text) = ""
        gPrefs(enumPrefs.PREF_Task8_Text) = ""
        ' Color.White.ToArgb is -1, so each task colour slot defaults to the string "-1".
        gPrefs(enumPrefs.PREF_Task1_Colour) = Color.White.ToArgb.ToString
        gPrefs(enumPrefs.PREF_Task2_Colour) = Color.White.ToArgb.ToString
        gPrefs(enumPrefs.PREF_Task3_Colour) = Color.White.ToArgb.ToString
        gPrefs(enumPrefs.PREF_Task4_Colour) = Color.White.ToArgb.ToString
        gPrefs(enumPrefs.PREF_Task5_Colour) = Color.White.ToArgb.ToString
        gPrefs(enumPrefs.PREF_Task6_Colour) = Color.White.ToArgb.ToString
        gPrefs(enumPrefs.PREF_Task7_Colour) = Color.White.ToArgb.ToString
        gPrefs(enumPrefs.PREF_Task8_Colour) = Color.White.ToArgb.ToString


        ' The two rate labels default to "Peak" and "Low" in slots 181 and 182. A slot added to
        ' the enum gets no default unless a line is added to this sub.
        gPrefs(enumPrefs.PREF_Rate1) = "Peak"
        gPrefs(enumPrefs.PREF_Rate2) = "Low"

    End Sub

    ''' <summary>
    ''' Loads preferences in two layers: built-in defaults first, then every tblsystem row whose
    ''' sys_id starts with "gPref". Each row overwrites the slot named by its numeric suffix. A row
    ''' with a null or empty value leaves the default in place, and slots 300 to 399 get one more
    ''' check afterwards.
    ''' </summary>
    Public Sub pr_read_prefs()
        Dim dr1 As OleDbDataReader
        ' Defaults have to go in before the reader loop. In the other order, they would overwrite
        ' the values just read.
        pr_default_prefs()
        ' Rows are sorted as text, so "gPref10" comes before "gPref2". That doesn't matter,
        ' because each row targets its own slot. Only when two keys reduce to the same number does
        ' the later row win.
        dr1 = fn_select("select * from tblsystem where sys_id like 'gPref%' order by sys_id")
        ' Read moves to the next row and returns False after the last, so an empty result leaves
        ' gPrefs holding just the defaults.
        While dr1.Read = True
            Dim id As String
            Dim strID As String
            ' Mid from position 6 drops the five-character "gPref" prefix, so "gPref137" yields
            ' "137". A suffix that isn't a number makes CInt throw. A number above
            ' C_MAX_PREFERENCES throws on the gPrefs index.
            id = Mid(CStr(dr1("sys_id")), 6)
            ' The round trip through CInt normalises the suffix, so "gPref07" and "gPref7" both
            ' give "7" and land in the same slot.
            strID = CStr(CInt(id))
            ' Null and empty values are skipped rather than copied, so the default survives. Empty
            ' rows written by pr_write_prefs read back this way too.
            If Not IsDBNull(dr1("sys_value")) Then
                If dr1("sys_value") <> "" Then
                    ' CStr turns the column value into text whatever its type, to match the String
                    ' array.
                    gPrefs(CInt(strID)) = CStr(dr1("sys_value"))
                End If
            End If

            ' This compares a String with Integer literals, and VB converts strID to a number
            ' first, so "350" is tested as 350 rather than as text. A stored "0" in any slot from
            ' 300 to 399 becomes "1": gPref323 = "0" reads back as "1". The check runs after the
            ' copy, so it also covers slots that kept their default. None of the defaults in this
            ' band are "0".
            If (strID >= 300) And (strID < 400) Then
                If gPrefs(CInt(strID)) = "0" Then
                    gPrefs(CInt(strID)) = "1"
                End If
            End If
        End While
        dr1.Close()
    End Sub

    ''' <summary>
    ''' Replaces all stored preferences: it deletes every gPref row, then inserts one row for each
    ''' slot from 1 to C_MAX_PREFERENCES, 1000 inserts in all. That includes slots no enum member
    ''' uses and slots that are empty or were never set. Slot 0 is never written.
    ''' </summary>
    Public Sub pr_write_prefs()
        Dim i As Integer

        ' The transaction is opened before the delete, so the delete and all 1000 inserts fall
        ' between the begin and the commit.
        pr_begin_transaction()

        ' Deleting first leaves the table with exactly the keys gPref1 to gPref1000, whatever
        ' suffixes it held before, padded ones such as "gPref07" included.
        fn_sql_write("delete from tblsystem where sys_id like 'gPref%'")
        For i = 1 To C_MAX_PREFERENCES
            ' Each row gets sys_type "S" and the description "preference". The value goes through
            ' fn_Quotes before it is placed inside the single-quoted SQL literal. Slot 42, for
            ' instance, is written under sys_id "gPref42", the same key pr_read_prefs turns back
            ' into index 42.
            fn_sql_write("insert into tblsystem (sys_id, sys_type, sys_description, sys_value) " + _
                    "values ('" + "gPref" & CStr(i) + "','" + "S','preference','" & fn_Quotes(gPrefs(i)) + "')")
        Next i
        pr_commit_transaction()

    End Sub

    ''' <summary>
    ''' Turns each character into the hex digits of its Asc code and joins them together, so "AB"
    ''' becomes "4142", since 65 is &amp;H41 and 66 is &amp;H42. fn_decode_password reverses this
    ''' two digits at a time. An empty input skips the loop and returns an empty string.
    ''' </summary>
    Public Function fn_encode_password(ByVal p As String) As String
        Dim x As Integer
        Dim f As String

        f = ""
        For x = 1 To Len(p)
            f = f & Hex(Asc(Mid(p, x, 1)))
        Next x

        Return f
    End Function

    ''' <summary>
    ''' Reverses fn_encode_password by reading the input as consecutive two-digit hex pairs and
    ''' turning each into a character with Chr, so "4142" yields "AB". An empty input skips the loop
    ''' and returns an empty string.
    ''' </summary>
    Public Function fn_decode_password(ByVal p As String) As String
        Dim x As Integer
        Dim f As String

        f = ""
        For x = 1 To CInt(Len(p) / 2)
            ' Pair x starts at character (x - 1) * 2 + 1, so x = 2 reads characters 3 and 4. The
            ' "&H" prefix makes CInt parse the pair as hex, turning "41" into 65.
            f = f & Chr(CInt("&H" + Mid(p, (x - 1) * 2 + 1, 2)))
        Next x

        Return f
    End Function

End Module
End Namespace
