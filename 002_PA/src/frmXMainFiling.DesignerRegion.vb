Namespace PA
Partial Public Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Windows Form Designer generated code "
#End Region


End Class
End Namespace
