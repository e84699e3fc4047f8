Namespace PA
Partial Class frmXPreferences
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents colFgOccupied As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colFgThisBooking As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colBgOccupied As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colFgFull As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colFgThisPet As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colBgFull As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colBgIsolated As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colFgIsolated As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents lblFree As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colBgFree As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents LabelControl77 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl78 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colBgOccStart As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colBgOccEnd As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents gcOccupied As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewOccupied As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editProgress As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents LabelControl49 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl45 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents diary As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblDaycamp As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblHydro As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblGroom As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl99 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colFgGroom As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents LabelControl101 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl102 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl103 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl104 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colBgGroom As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colFgHydro As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colBgHydro As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colFgDaycamp As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colBgDaycamp As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents sfDiary As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl88 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl81 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteGroomEnd As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents dteHydroStart As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents dteHydroEnd As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents dteDaycampStart As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents dteDaycampEnd As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl105 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl100 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl98 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteGroomStart As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl97 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbStyles As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents sfFormats As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl109 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl111 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTimeSample As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbTimeFormat As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl106 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkDisconnect As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl108 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtWorkEnd As DevExpress.XtraEditors.TimeEdit
End Class
End Namespace
