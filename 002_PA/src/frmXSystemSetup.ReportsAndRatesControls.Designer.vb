Namespace PA
Partial Class frmXSystemSetup
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lstSetup As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents grpRates As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grpReports As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpSetup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents gcSetup As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewSetup As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents btnCancelReports As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSaveReports As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tabReports As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabtradingname As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTrading As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents tabterms As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTerms As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents taback As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtReportsAck As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents tabconf As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtReportConf As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents tabinvoice As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtReportInv As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblThreshold As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpThreshold As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents tabRates As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabanimal As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gcAnimal As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewAnimal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tabbreed As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gcBreed As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewBreed As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tabcategory As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gcCategory As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewCategory As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tabrunsize As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gcRunSize As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewRunSize As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tabweight As DevExpress.XtraTab.XtraTabPage
End Class
End Namespace
