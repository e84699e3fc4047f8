Namespace PA
Partial Class frmXRun
    Inherits DevExpress.XtraEditors.XtraForm

End Class
End Namespace
