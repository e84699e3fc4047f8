Option Strict Off
Option Explicit On

Namespace PA
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("pa_vs2008DS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Private tabledtRepCheckInBoarding As dtRepCheckInBoardingDataTable
    
    Private tabledtRepAddressBook As dtRepAddressBookDataTable
    
    Private tabledtRepBookingsInvalid As dtRepBookingsInvalidDataTable
    
    Private tabledtRepBookingsUnconfirmed As dtRepBookingsUnconfirmedDataTable
    
    Private tabledtRepCheckOutBoarding As dtRepCheckOutBoardingDataTable
    
    Private tabledtRepContract As dtRepContractDataTable
    
    Private tabledtRepCustSpend As dtRepCustSpendDataTable
    
    Private tabledtRepClubs As dtRepClubsDataTable
    
    Private tabledtRepDebtors As dtRepDebtorsDataTable
    
    Private tabledtRepDiarySchedule As dtRepDiaryScheduleDataTable
    
    Private tabledtRepEvents As dtRepEventsDataTable
    
    Private tabledtRepTest As dtRepTestDataTable
    
    Private tabledtRepCustom As dtRepCustomDataTable
    
    Private tabledtRepFeedList As dtRepFeedListDataTable
    
    Private tabledtRepFeedChart As dtRepFeedChartDataTable
    
    Private tabledtRepMedicList As dtRepMedicListDataTable
    
    Private tabledtRepMedicChart As dtRepMedicChartDataTable
    
    Private tabledtRepMovements As dtRepMovementsDataTable
    
    Private tabledtRepNewCustomers As dtRepNewCustomersDataTable
    
    Private tabledtRepNewCustTotals As dtRepNewCustTotalsDataTable
    
    Private tabledtRepPayments As dtRepPaymentsDataTable
    
    Private tabledtRepPaymentSummary As dtRepPaymentSummaryDataTable
    
    Private tabledtRepRunCard As dtRepRunCardDataTable
    
    Private tabledtRepRunSummary As dtRepRunSummaryDataTable
    
    Private tabledtRepRunOverload As dtRepRunOverloadDataTable
    
    Private tabledtRepSales As dtRepSalesDataTable
    
    Private tabledtRepServices As dtRepServicesDataTable
    
    Private tabledtRepServiceSummary As dtRepServiceSummaryDataTable
    
    Private tabledtRepStandby As dtRepStandbyDataTable
    
    Private tabledtRepTasks As dtRepTasksDataTable
    
    Private tabledtRepVets As dtRepVetsDataTable
    
    Private tabledtRepStatement As dtRepStatementDataTable
    
    Private tabledtRepInvoice As dtRepInvoiceDataTable
    
    Private tabledtRepTraining As dtRepTrainingDataTable
    
    Private tabledtRepQuote As dtRepQuoteDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepCheckInBoarding() As dtRepCheckInBoardingDataTable
        Get
            Return Me.tabledtRepCheckInBoarding
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepAddressBook() As dtRepAddressBookDataTable
        Get
            Return Me.tabledtRepAddressBook
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepBookingsInvalid() As dtRepBookingsInvalidDataTable
        Get
            Return Me.tabledtRepBookingsInvalid
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepBookingsUnconfirmed() As dtRepBookingsUnconfirmedDataTable
        Get
            Return Me.tabledtRepBookingsUnconfirmed
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepCheckOutBoarding() As dtRepCheckOutBoardingDataTable
        Get
            Return Me.tabledtRepCheckOutBoarding
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepContract() As dtRepContractDataTable
        Get
            Return Me.tabledtRepContract
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepCustSpend() As dtRepCustSpendDataTable
        Get
            Return Me.tabledtRepCustSpend
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepClubs() As dtRepClubsDataTable
        Get
            Return Me.tabledtRepClubs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepDebtors() As dtRepDebtorsDataTable
        Get
            Return Me.tabledtRepDebtors
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepDiarySchedule() As dtRepDiaryScheduleDataTable
        Get
            Return Me.tabledtRepDiarySchedule
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepEvents() As dtRepEventsDataTable
        Get
            Return Me.tabledtRepEvents
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepTest() As dtRepTestDataTable
        Get
            Return Me.tabledtRepTest
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepCustom() As dtRepCustomDataTable
        Get
            Return Me.tabledtRepCustom
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepFeedList() As dtRepFeedListDataTable
        Get
            Return Me.tabledtRepFeedList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepFeedChart() As dtRepFeedChartDataTable
        Get
            Return Me.tabledtRepFeedChart
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepMedicList() As dtRepMedicListDataTable
        Get
            Return Me.tabledtRepMedicList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepMedicChart() As dtRepMedicChartDataTable
        Get
            Return Me.tabledtRepMedicChart
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepMovements() As dtRepMovementsDataTable
        Get
            Return Me.tabledtRepMovements
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepNewCustomers() As dtRepNewCustomersDataTable
        Get
            Return Me.tabledtRepNewCustomers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepNewCustTotals() As dtRepNewCustTotalsDataTable
        Get
            Return Me.tabledtRepNewCustTotals
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepPayments() As dtRepPaymentsDataTable
        Get
            Return Me.tabledtRepPayments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepPaymentSummary() As dtRepPaymentSummaryDataTable
        Get
            Return Me.tabledtRepPaymentSummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepRunCard() As dtRepRunCardDataTable
        Get
            Return Me.tabledtRepRunCard
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepRunSummary() As dtRepRunSummaryDataTable
        Get
            Return Me.tabledtRepRunSummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepRunOverload() As dtRepRunOverloadDataTable
        Get
            Return Me.tabledtRepRunOverload
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepSales() As dtRepSalesDataTable
        Get
            Return Me.tabledtRepSales
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepServices() As dtRepServicesDataTable
        Get
            Return Me.tabledtRepServices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepServiceSummary() As dtRepServiceSummaryDataTable
        Get
            Return Me.tabledtRepServiceSummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepStandby() As dtRepStandbyDataTable
        Get
            Return Me.tabledtRepStandby
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepTasks() As dtRepTasksDataTable
        Get
            Return Me.tabledtRepTasks
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepVets() As dtRepVetsDataTable
        Get
            Return Me.tabledtRepVets
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepStatement() As dtRepStatementDataTable
        Get
            Return Me.tabledtRepStatement
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepInvoice() As dtRepInvoiceDataTable
        Get
            Return Me.tabledtRepInvoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepTraining() As dtRepTrainingDataTable
        Get
            Return Me.tabledtRepTraining
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtRepQuote() As dtRepQuoteDataTable
        Get
            Return Me.tabledtRepQuote
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As pa_vs2008DS = CType(MyBase.Clone,pa_vs2008DS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
End Class
End Namespace
