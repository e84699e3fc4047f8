' Declares private per-instance state for a partial DevExpress XtraForm class: integers, doubles,
' a decimal, strings, a flag and untyped ArrayLists, all kept for the life of each form.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmXSystemEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Class-level Dim fields are Private; numeric fields start at zero, the Boolean at False and
    ''' strings at Nothing until assigned.
    ''' </summary>
    Dim iBkNo As Integer
    Dim iCustNo As Integer
    ''' <summary>
    ''' Declared without New, each ArrayList field stays Nothing until assigned, so it must be
    ''' created before items are added or read.
    ''' </summary>
    Dim vBkNo As ArrayList
    Dim vAmounts As ArrayList
    Private sAction As String
    Dim lSpecNo As Integer
    Dim lRsNo As Integer
    Dim lRtNo As Integer
    Dim lBillcatNo As Integer
    Dim dVAT As Double
    Dim dVAT2 As Double
    Dim bComboFocus As Boolean
    Dim sCurrTitle As String
    Dim sCurrSource As String
    Dim sCurrZoneCode As String
    Dim sOrigTabOrder As String
    Dim dDepositReqd As Double
    Dim sOrigPayType As String
    Dim arSurcharge As ArrayList
    Dim dSurcharge As Double
    Dim pAction As String
    Dim pKey As Integer
    Dim pTable As String
    Dim pString1 As String
    Dim pBkNo As ArrayList
    Dim pCustNo As Integer
    ''' <summary>
    ''' Unlike the Double fields, this Decimal holds base-ten amounts exactly.
    ''' </summary>
    Dim pAmountToPay As Decimal
    Dim pAmounts As ArrayList
End Class
End Namespace
