' Declares helper types nested in the preferences form: two small holder classes that each keep
' one typed value behind an Object-typed property, and an enum naming the preference sections.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraScheduler

Namespace PA
Partial Public Class frmXPreferences
    Inherits DevExpress.XtraEditors.XtraForm

    Private Class PrefReports
        Private _header As String

        ''' <summary>
        ''' The property is Object but the field is String, so the setter converts implicitly; a
        ''' value with no String conversion throws at runtime.
        ''' </summary>
        Public Property header As Object
            Get
                Return _header
            End Get
            Set(value As Object)
                _header = value
            End Set
        End Property
    End Class

    Private Class AvailColours
        Private _col As Integer

        Sub New(ByVal pCol As Integer)
            _col = pCol
        End Sub

        ''' <summary>
        ''' The setter converts implicitly to Integer, so "5" stores 5 but "abc" throws
        ''' InvalidCastException.
        ''' </summary>
        Public Property col As Object
            Get
                Return _col
            End Get
            Set(value As Object)
                _col = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Members take implicit values from 0 in declaration order, so ARCHIVE is 0 and ONLINE is 21;
    ''' reordering changes them.
    ''' </summary>
    Private Enum pref
        ARCHIVE
        BOOKING_TYPES
        COLOURS
        CUSTOM
        DIARY_TIMES
        EMAIL
        FOLDERS
        FORMATS
        FUNCTION_KEYS
        GENERAL_VALUES
        GENERAL_FLAGS
        ICONS
        INVOICE
        LOGO
        PASSWORD
        PAYMENTS
        POSTCODE
        RATES
        TASKS
        VAT
        SMS
        ONLINE
    End Enum

End Class
End Namespace
