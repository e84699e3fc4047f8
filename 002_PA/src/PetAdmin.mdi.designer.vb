Namespace PA
Partial Class frmXMainMDI
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents customers As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents pets As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents invoices As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents adhocs As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents payments As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents vets As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents runview As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents addressbook As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents insurers As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents logoffuser As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents tasks As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents services As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents movements As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents petadminreports As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents customreports As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents panelReports As DevExpress.XtraEditors.PanelControl
    Friend WithEvents tabReports As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents rep_petadmin As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rep_custom As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lstReports As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents lstCustom As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents mnuDateRanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuBackupFlash As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents picPrint As System.Windows.Forms.PictureBox
    Friend WithEvents picPrintEmail As System.Windows.Forms.PictureBox
    Friend WithEvents picEmail As System.Windows.Forms.PictureBox
    Friend WithEvents lblLoading As DevExpress.XtraEditors.LabelControl
    Friend WithEvents mnuConnections As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuHelpTopics As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuHelpRemoteSupport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSaveReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuImportFromAccess As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents dlgFind As OpenFileDialog
    Friend WithEvents mnuProvisional As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents designer As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents mnuAdhoc As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AlertOverdue As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents AlertMsg As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents mnuOnlineStatus As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents splitPanel As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblIncoming As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memoCaller As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents transport As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents AlertUrgent As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
