Namespace PA
Partial Class frmXMainMDI
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents mnuSetup As DevExpress.XtraBars.BarSubItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents mnuExport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuSystemSetup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPreferences As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuTraining As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuEvents As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuReports As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuOutlook As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDatabase As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuBackup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAudit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuQuery As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuExit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuBookings As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuBookingsAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuQuickQuote As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuStandBy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDailyNotes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents availability As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents checkin As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents checkout As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents filing As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents todo As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents reports As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents logoff As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents mnuHelp As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuHelpAbout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDateTime As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents boarding As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents grooming As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents hydrotherapy As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents daycamp As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents training As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents clubs As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents _events As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents checkoutpets As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents checkinpets As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents bookings As DevExpress.XtraNavBar.NavBarItem
End Class
End Namespace
