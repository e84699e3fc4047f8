Namespace PA
Partial Class frmXCustomer
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents mnuBookingsDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblCustom9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustom9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCustom8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustom8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCustom7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustom7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCustom6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustom6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCustom5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustom5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCustom4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustom4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents mnuAdhocsDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblActivity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkCustom9 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustom8 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustom7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustom6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustom5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustom4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustom3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustom2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustom1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dtpCustom1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpCustom2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpCustom3 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpCustom4 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpCustom5 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpCustom6 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpCustom7 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpCustom8 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpCustom9 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtEmail2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnContactPostcode As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl39 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtContactAddr As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtContactEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl40 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnContact2Postcode As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtContact2Addr As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtContact2Telno2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtContactTelno2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtContactEmail2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtContact2Email As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtContact2Email2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbContact2Address As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents lbContactAddress As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents tabonline As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents cmbDeposit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
