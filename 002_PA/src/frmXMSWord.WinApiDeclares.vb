Namespace PA
Partial Public Class frmXMSWord
    ' The Win32 window functions pr_load_data uses to embed Word's window in the form.
    Private Declare Function GetParent Lib "user32" (ByVal hWnd As IntPtr) As IntPtr
    Private Declare Function SetParent Lib "user32" (ByVal hWndChild As IntPtr, ByVal hWndNewParent As IntPtr) As IntPtr
    Private Declare Function SetWindowPos Lib "user32" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    Private Shared ReadOnly HWND_TOPMOST As New IntPtr(-1)
    Private Const SWP_SHOWWINDOW As UInteger = &H40
End Class
End Namespace
