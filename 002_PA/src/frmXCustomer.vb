' Holds designer-managed controls for the form (an access combo box with its label and an alert
' check box), numbered tab constants, and two private fields for an action string and an integer
' key.
Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmXCustomer : Inherits DevExpress.XtraEditors.XtraForm

    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmbAccess As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl41 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkAlert As DevExpress.XtraEditors.CheckEdit

    ''' <summary>
    ''' Values run 0 through 9 with no gaps, matching zero-based positions, so inserting a tab
    ''' mid-list means shifting every later value.
    ''' </summary>
    Const C_CUST_TAB_CONTACTS As Integer = 0
    Const C_CUST_TAB_MISCELLANEOUS As Integer = 1
    Const C_CUST_TAB_NOTES As Integer = 2
    Const C_CUST_TAB_PETS As Integer = 3
    Const C_CUST_TAB_DOCUMENTS As Integer = 4
    Const C_CUST_TAB_CUSTOM As Integer = 5
    Const C_CUST_TAB_BOOKINGS As Integer = 6
    Const C_CUST_TAB_ADHOCS As Integer = 7
    Const C_CUST_TAB_PAYMENTS As Integer = 8
    Const C_CUST_TAB_SUMMARY As Integer = 9

    Dim pAction As String
    Dim pKey As Integer

End Class
End Namespace
