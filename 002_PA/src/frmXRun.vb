' Declares private fields for a partial form class without initializers, so each starts at its
' type's default (Nothing, 0, False or the minimum Date) until assigned.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing.Drawing2D

Namespace PA
Partial Public Class frmXRun
#Region "Declarations"
    Private aPetList As ArrayList
    Private C_MARGIN As Integer
    Private iLastPet As Integer
    ''' <summary>
    ''' These arrays have no declared bounds, so each stays Nothing until it is assigned or ReDim'd.
    ''' Check for Nothing before reading Length or indexing into them.
    ''' </summary>
    Private aPets() As tPet
    Private aiSet() As tRun
    Private aPetInfo() As sPetInfo
    Private iMoveRow As Integer
    Private iMoveCol As Integer
    Private iMoveNames As String  'string to hold list of pets being moved
    Private pAction As String
    Private bLoaded As Boolean
    Private bIgnore As Boolean
    Private iOverlapCount As Integer
    Private iColumnsWidth As Integer
    Private iViewSpecNo As Integer
    Private dViewStart As Date
    Private dViewEnd As Date
#End Region
End Class
End Namespace
