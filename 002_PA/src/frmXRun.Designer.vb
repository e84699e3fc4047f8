Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXRun
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents sfMain As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBack As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barStatus As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barMenu As DevExpress.XtraBars.Bar
    Friend WithEvents ssLastDay As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ssMale As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ssFemale As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ssNeut As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ssInSeason As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents mnuSetAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSetSel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuClearSel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuClearAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ssDate As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents lblEmpty As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFull As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblIsolated As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCurrent As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblThis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOccupied As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmb As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbRun As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents tt As ToolTip
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Timer1 As Timer
    Friend WithEvents ssSelectedDate As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents chkRunLock As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents mnuNotes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents chkNames As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents layoutPets As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lstPet As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lstArriving As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lstWarning As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lstLeaving As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lstBreed As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lstLastRun As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkAllPets As CheckBox
    Friend WithEvents SpinEdit1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEdit3 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEdit2 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEdit5 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEdit4 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabRun As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents gcRun As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewRun As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbRS5 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbRT5 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbRS4 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbRT4 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbRS3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbRT3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbRS2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbRT2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbRS1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbRT1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkOverlap As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents spinDays As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
