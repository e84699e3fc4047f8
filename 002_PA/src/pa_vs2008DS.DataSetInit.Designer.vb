Option Strict Off
Option Explicit On

Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("dtRepCheckInBoarding")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepCheckInBoardingDataTable(ds.Tables("dtRepCheckInBoarding")))
            End If
            If (Not (ds.Tables("dtRepAddressBook")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepAddressBookDataTable(ds.Tables("dtRepAddressBook")))
            End If
            If (Not (ds.Tables("dtRepBookingsInvalid")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepBookingsInvalidDataTable(ds.Tables("dtRepBookingsInvalid")))
            End If
            If (Not (ds.Tables("dtRepBookingsUnconfirmed")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepBookingsUnconfirmedDataTable(ds.Tables("dtRepBookingsUnconfirmed")))
            End If
            If (Not (ds.Tables("dtRepCheckOutBoarding")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepCheckOutBoardingDataTable(ds.Tables("dtRepCheckOutBoarding")))
            End If
            If (Not (ds.Tables("dtRepContract")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepContractDataTable(ds.Tables("dtRepContract")))
            End If
            If (Not (ds.Tables("dtRepCustSpend")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepCustSpendDataTable(ds.Tables("dtRepCustSpend")))
            End If
            If (Not (ds.Tables("dtRepClubs")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepClubsDataTable(ds.Tables("dtRepClubs")))
            End If
            If (Not (ds.Tables("dtRepDebtors")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepDebtorsDataTable(ds.Tables("dtRepDebtors")))
            End If
            If (Not (ds.Tables("dtRepDiarySchedule")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepDiaryScheduleDataTable(ds.Tables("dtRepDiarySchedule")))
            End If
            If (Not (ds.Tables("dtRepEvents")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepEventsDataTable(ds.Tables("dtRepEvents")))
            End If
            If (Not (ds.Tables("dtRepTest")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepTestDataTable(ds.Tables("dtRepTest")))
            End If
            If (Not (ds.Tables("dtRepCustom")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepCustomDataTable(ds.Tables("dtRepCustom")))
            End If
            If (Not (ds.Tables("dtRepFeedList")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepFeedListDataTable(ds.Tables("dtRepFeedList")))
            End If
            If (Not (ds.Tables("dtRepFeedChart")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepFeedChartDataTable(ds.Tables("dtRepFeedChart")))
            End If
            If (Not (ds.Tables("dtRepMedicList")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepMedicListDataTable(ds.Tables("dtRepMedicList")))
            End If
            If (Not (ds.Tables("dtRepMedicChart")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepMedicChartDataTable(ds.Tables("dtRepMedicChart")))
            End If
            If (Not (ds.Tables("dtRepMovements")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepMovementsDataTable(ds.Tables("dtRepMovements")))
            End If
            If (Not (ds.Tables("dtRepNewCustomers")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepNewCustomersDataTable(ds.Tables("dtRepNewCustomers")))
            End If
            If (Not (ds.Tables("dtRepNewCustTotals")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepNewCustTotalsDataTable(ds.Tables("dtRepNewCustTotals")))
            End If
            If (Not (ds.Tables("dtRepPayments")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepPaymentsDataTable(ds.Tables("dtRepPayments")))
            End If
            If (Not (ds.Tables("dtRepPaymentSummary")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepPaymentSummaryDataTable(ds.Tables("dtRepPaymentSummary")))
            End If
            If (Not (ds.Tables("dtRepRunCard")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepRunCardDataTable(ds.Tables("dtRepRunCard")))
            End If
            If (Not (ds.Tables("dtRepRunSummary")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepRunSummaryDataTable(ds.Tables("dtRepRunSummary")))
            End If
            If (Not (ds.Tables("dtRepRunOverload")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepRunOverloadDataTable(ds.Tables("dtRepRunOverload")))
            End If
            If (Not (ds.Tables("dtRepSales")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepSalesDataTable(ds.Tables("dtRepSales")))
            End If
            If (Not (ds.Tables("dtRepServices")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepServicesDataTable(ds.Tables("dtRepServices")))
            End If
            If (Not (ds.Tables("dtRepServiceSummary")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepServiceSummaryDataTable(ds.Tables("dtRepServiceSummary")))
            End If
            If (Not (ds.Tables("dtRepStandby")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepStandbyDataTable(ds.Tables("dtRepStandby")))
            End If
            If (Not (ds.Tables("dtRepTasks")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepTasksDataTable(ds.Tables("dtRepTasks")))
            End If
            If (Not (ds.Tables("dtRepVets")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepVetsDataTable(ds.Tables("dtRepVets")))
            End If
            If (Not (ds.Tables("dtRepStatement")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepStatementDataTable(ds.Tables("dtRepStatement")))
            End If
            If (Not (ds.Tables("dtRepInvoice")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepInvoiceDataTable(ds.Tables("dtRepInvoice")))
            End If
            If (Not (ds.Tables("dtRepTraining")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepTrainingDataTable(ds.Tables("dtRepTraining")))
            End If
            If (Not (ds.Tables("dtRepQuote")) Is Nothing) Then
                MyBase.Tables.Add(New dtRepQuoteDataTable(ds.Tables("dtRepQuote")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabledtRepCheckInBoarding = CType(MyBase.Tables("dtRepCheckInBoarding"),dtRepCheckInBoardingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepCheckInBoarding) Is Nothing) Then
                Me.tabledtRepCheckInBoarding.InitVars
            End If
        End If
        Me.tabledtRepAddressBook = CType(MyBase.Tables("dtRepAddressBook"),dtRepAddressBookDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepAddressBook) Is Nothing) Then
                Me.tabledtRepAddressBook.InitVars
            End If
        End If
        Me.tabledtRepBookingsInvalid = CType(MyBase.Tables("dtRepBookingsInvalid"),dtRepBookingsInvalidDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepBookingsInvalid) Is Nothing) Then
                Me.tabledtRepBookingsInvalid.InitVars
            End If
        End If
        Me.tabledtRepBookingsUnconfirmed = CType(MyBase.Tables("dtRepBookingsUnconfirmed"),dtRepBookingsUnconfirmedDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepBookingsUnconfirmed) Is Nothing) Then
                Me.tabledtRepBookingsUnconfirmed.InitVars
            End If
        End If
        Me.tabledtRepCheckOutBoarding = CType(MyBase.Tables("dtRepCheckOutBoarding"),dtRepCheckOutBoardingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepCheckOutBoarding) Is Nothing) Then
                Me.tabledtRepCheckOutBoarding.InitVars
            End If
        End If
        Me.tabledtRepContract = CType(MyBase.Tables("dtRepContract"),dtRepContractDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepContract) Is Nothing) Then
                Me.tabledtRepContract.InitVars
            End If
        End If
        Me.tabledtRepCustSpend = CType(MyBase.Tables("dtRepCustSpend"),dtRepCustSpendDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepCustSpend) Is Nothing) Then
                Me.tabledtRepCustSpend.InitVars
            End If
        End If
        Me.tabledtRepClubs = CType(MyBase.Tables("dtRepClubs"),dtRepClubsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepClubs) Is Nothing) Then
                Me.tabledtRepClubs.InitVars
            End If
        End If
        Me.tabledtRepDebtors = CType(MyBase.Tables("dtRepDebtors"),dtRepDebtorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepDebtors) Is Nothing) Then
                Me.tabledtRepDebtors.InitVars
            End If
        End If
        Me.tabledtRepDiarySchedule = CType(MyBase.Tables("dtRepDiarySchedule"),dtRepDiaryScheduleDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepDiarySchedule) Is Nothing) Then
                Me.tabledtRepDiarySchedule.InitVars
            End If
        End If
        Me.tabledtRepEvents = CType(MyBase.Tables("dtRepEvents"),dtRepEventsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepEvents) Is Nothing) Then
                Me.tabledtRepEvents.InitVars
            End If
        End If
        Me.tabledtRepTest = CType(MyBase.Tables("dtRepTest"),dtRepTestDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepTest) Is Nothing) Then
                Me.tabledtRepTest.InitVars
            End If
        End If
        Me.tabledtRepCustom = CType(MyBase.Tables("dtRepCustom"),dtRepCustomDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepCustom) Is Nothing) Then
                Me.tabledtRepCustom.InitVars
            End If
        End If
        Me.tabledtRepFeedList = CType(MyBase.Tables("dtRepFeedList"),dtRepFeedListDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepFeedList) Is Nothing) Then
                Me.tabledtRepFeedList.InitVars
            End If
        End If
        Me.tabledtRepFeedChart = CType(MyBase.Tables("dtRepFeedChart"),dtRepFeedChartDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepFeedChart) Is Nothing) Then
                Me.tabledtRepFeedChart.InitVars
            End If
        End If
        Me.tabledtRepMedicList = CType(MyBase.Tables("dtRepMedicList"),dtRepMedicListDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepMedicList) Is Nothing) Then
                Me.tabledtRepMedicList.InitVars
            End If
        End If
        Me.tabledtRepMedicChart = CType(MyBase.Tables("dtRepMedicChart"),dtRepMedicChartDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepMedicChart) Is Nothing) Then
                Me.tabledtRepMedicChart.InitVars
            End If
        End If
        Me.tabledtRepMovements = CType(MyBase.Tables("dtRepMovements"),dtRepMovementsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepMovements) Is Nothing) Then
                Me.tabledtRepMovements.InitVars
            End If
        End If
        Me.tabledtRepNewCustomers = CType(MyBase.Tables("dtRepNewCustomers"),dtRepNewCustomersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepNewCustomers) Is Nothing) Then
                Me.tabledtRepNewCustomers.InitVars
            End If
        End If
        Me.tabledtRepNewCustTotals = CType(MyBase.Tables("dtRepNewCustTotals"),dtRepNewCustTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepNewCustTotals) Is Nothing) Then
                Me.tabledtRepNewCustTotals.InitVars
            End If
        End If
        Me.tabledtRepPayments = CType(MyBase.Tables("dtRepPayments"),dtRepPaymentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepPayments) Is Nothing) Then
                Me.tabledtRepPayments.InitVars
            End If
        End If
        Me.tabledtRepPaymentSummary = CType(MyBase.Tables("dtRepPaymentSummary"),dtRepPaymentSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepPaymentSummary) Is Nothing) Then
                Me.tabledtRepPaymentSummary.InitVars
            End If
        End If
        Me.tabledtRepRunCard = CType(MyBase.Tables("dtRepRunCard"),dtRepRunCardDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepRunCard) Is Nothing) Then
                Me.tabledtRepRunCard.InitVars
            End If
        End If
        Me.tabledtRepRunSummary = CType(MyBase.Tables("dtRepRunSummary"),dtRepRunSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepRunSummary) Is Nothing) Then
                Me.tabledtRepRunSummary.InitVars
            End If
        End If
        Me.tabledtRepRunOverload = CType(MyBase.Tables("dtRepRunOverload"),dtRepRunOverloadDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepRunOverload) Is Nothing) Then
                Me.tabledtRepRunOverload.InitVars
            End If
        End If
        Me.tabledtRepSales = CType(MyBase.Tables("dtRepSales"),dtRepSalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepSales) Is Nothing) Then
                Me.tabledtRepSales.InitVars
            End If
        End If
        Me.tabledtRepServices = CType(MyBase.Tables("dtRepServices"),dtRepServicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepServices) Is Nothing) Then
                Me.tabledtRepServices.InitVars
            End If
        End If
        Me.tabledtRepServiceSummary = CType(MyBase.Tables("dtRepServiceSummary"),dtRepServiceSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepServiceSummary) Is Nothing) Then
                Me.tabledtRepServiceSummary.InitVars
            End If
        End If
        Me.tabledtRepStandby = CType(MyBase.Tables("dtRepStandby"),dtRepStandbyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepStandby) Is Nothing) Then
                Me.tabledtRepStandby.InitVars
            End If
        End If
        Me.tabledtRepTasks = CType(MyBase.Tables("dtRepTasks"),dtRepTasksDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepTasks) Is Nothing) Then
                Me.tabledtRepTasks.InitVars
            End If
        End If
        Me.tabledtRepVets = CType(MyBase.Tables("dtRepVets"),dtRepVetsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepVets) Is Nothing) Then
                Me.tabledtRepVets.InitVars
            End If
        End If
        Me.tabledtRepStatement = CType(MyBase.Tables("dtRepStatement"),dtRepStatementDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepStatement) Is Nothing) Then
                Me.tabledtRepStatement.InitVars
            End If
        End If
        Me.tabledtRepInvoice = CType(MyBase.Tables("dtRepInvoice"),dtRepInvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepInvoice) Is Nothing) Then
                Me.tabledtRepInvoice.InitVars
            End If
        End If
        Me.tabledtRepTraining = CType(MyBase.Tables("dtRepTraining"),dtRepTrainingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepTraining) Is Nothing) Then
                Me.tabledtRepTraining.InitVars
            End If
        End If
        Me.tabledtRepQuote = CType(MyBase.Tables("dtRepQuote"),dtRepQuoteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtRepQuote) Is Nothing) Then
                Me.tabledtRepQuote.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "pa_vs2008DS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/pa_vs2008DS.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("en-AU")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledtRepCheckInBoarding = New dtRepCheckInBoardingDataTable()
        MyBase.Tables.Add(Me.tabledtRepCheckInBoarding)
        Me.tabledtRepAddressBook = New dtRepAddressBookDataTable()
        MyBase.Tables.Add(Me.tabledtRepAddressBook)
        Me.tabledtRepBookingsInvalid = New dtRepBookingsInvalidDataTable()
        MyBase.Tables.Add(Me.tabledtRepBookingsInvalid)
        Me.tabledtRepBookingsUnconfirmed = New dtRepBookingsUnconfirmedDataTable()
        MyBase.Tables.Add(Me.tabledtRepBookingsUnconfirmed)
        Me.tabledtRepCheckOutBoarding = New dtRepCheckOutBoardingDataTable()
        MyBase.Tables.Add(Me.tabledtRepCheckOutBoarding)
        Me.tabledtRepContract = New dtRepContractDataTable()
        MyBase.Tables.Add(Me.tabledtRepContract)
        Me.tabledtRepCustSpend = New dtRepCustSpendDataTable()
        MyBase.Tables.Add(Me.tabledtRepCustSpend)
        Me.tabledtRepClubs = New dtRepClubsDataTable()
        MyBase.Tables.Add(Me.tabledtRepClubs)
        Me.tabledtRepDebtors = New dtRepDebtorsDataTable()
        MyBase.Tables.Add(Me.tabledtRepDebtors)
        Me.tabledtRepDiarySchedule = New dtRepDiaryScheduleDataTable()
        MyBase.Tables.Add(Me.tabledtRepDiarySchedule)
        Me.tabledtRepEvents = New dtRepEventsDataTable()
        MyBase.Tables.Add(Me.tabledtRepEvents)
        Me.tabledtRepTest = New dtRepTestDataTable()
        MyBase.Tables.Add(Me.tabledtRepTest)
        Me.tabledtRepCustom = New dtRepCustomDataTable()
        MyBase.Tables.Add(Me.tabledtRepCustom)
        Me.tabledtRepFeedList = New dtRepFeedListDataTable()
        MyBase.Tables.Add(Me.tabledtRepFeedList)
        Me.tabledtRepFeedChart = New dtRepFeedChartDataTable()
        MyBase.Tables.Add(Me.tabledtRepFeedChart)
        Me.tabledtRepMedicList = New dtRepMedicListDataTable()
        MyBase.Tables.Add(Me.tabledtRepMedicList)
        Me.tabledtRepMedicChart = New dtRepMedicChartDataTable()
        MyBase.Tables.Add(Me.tabledtRepMedicChart)
        Me.tabledtRepMovements = New dtRepMovementsDataTable()
        MyBase.Tables.Add(Me.tabledtRepMovements)
        Me.tabledtRepNewCustomers = New dtRepNewCustomersDataTable()
        MyBase.Tables.Add(Me.tabledtRepNewCustomers)
        Me.tabledtRepNewCustTotals = New dtRepNewCustTotalsDataTable()
        MyBase.Tables.Add(Me.tabledtRepNewCustTotals)
        Me.tabledtRepPayments = New dtRepPaymentsDataTable()
        MyBase.Tables.Add(Me.tabledtRepPayments)
        Me.tabledtRepPaymentSummary = New dtRepPaymentSummaryDataTable()
        MyBase.Tables.Add(Me.tabledtRepPaymentSummary)
        Me.tabledtRepRunCard = New dtRepRunCardDataTable()
        MyBase.Tables.Add(Me.tabledtRepRunCard)
        Me.tabledtRepRunSummary = New dtRepRunSummaryDataTable()
        MyBase.Tables.Add(Me.tabledtRepRunSummary)
        Me.tabledtRepRunOverload = New dtRepRunOverloadDataTable()
        MyBase.Tables.Add(Me.tabledtRepRunOverload)
        Me.tabledtRepSales = New dtRepSalesDataTable()
        MyBase.Tables.Add(Me.tabledtRepSales)
        Me.tabledtRepServices = New dtRepServicesDataTable()
        MyBase.Tables.Add(Me.tabledtRepServices)
        Me.tabledtRepServiceSummary = New dtRepServiceSummaryDataTable()
        MyBase.Tables.Add(Me.tabledtRepServiceSummary)
        Me.tabledtRepStandby = New dtRepStandbyDataTable()
        MyBase.Tables.Add(Me.tabledtRepStandby)
        Me.tabledtRepTasks = New dtRepTasksDataTable()
        MyBase.Tables.Add(Me.tabledtRepTasks)
        Me.tabledtRepVets = New dtRepVetsDataTable()
        MyBase.Tables.Add(Me.tabledtRepVets)
        Me.tabledtRepStatement = New dtRepStatementDataTable()
        MyBase.Tables.Add(Me.tabledtRepStatement)
        Me.tabledtRepInvoice = New dtRepInvoiceDataTable()
        MyBase.Tables.Add(Me.tabledtRepInvoice)
        Me.tabledtRepTraining = New dtRepTrainingDataTable()
        MyBase.Tables.Add(Me.tabledtRepTraining)
        Me.tabledtRepQuote = New dtRepQuoteDataTable()
        MyBase.Tables.Add(Me.tabledtRepQuote)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepCheckInBoarding() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepAddressBook() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepBookingsInvalid() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepBookingsUnconfirmed() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepCheckOutBoarding() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepContract() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepCustSpend() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepClubs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepDebtors() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepDiarySchedule() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepEvents() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepTest() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepCustom() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepFeedList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepFeedChart() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepMedicList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepMedicChart() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepMovements() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepNewCustomers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepNewCustTotals() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepPayments() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepPaymentSummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepRunCard() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepRunSummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepRunOverload() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepSales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepServices() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepServiceSummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepStandby() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepTasks() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepVets() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepStatement() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepInvoice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepTraining() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRepQuote() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
End Namespace
