' Holds shared helpers for the PA forms: a value/description pair for list controls, a private
' rates record, a replacement header menu for DevExpress grids, a numbered enum of access codes,
' and routines for resizing a search box, recomputing a customer's last activity, reading weekday
' opening and closing times, driving preference-defined custom fields, URL-encoding text,
' normalising phone numbers and sending an SMS request. Most routines read settings from the
' shared gPrefs array, and the grid menu writes the chosen date format into gAvailDateFormat. The
' three custom-field routines work as a set: pr_set_custom_field prepares the editors,
' pr_load_custom_data fills them from a stored string, and pr_custom_check_changed writes the
' editor state back into that string.
Namespace PA
Partial Public Module common

    ''' <summary>
    ''' Public aliases for the framework's TLS protocol values, so callers can use them without the
    ''' System.Net prefix.
    ''' </summary>
    Public Const Tls11 As System.Net.SecurityProtocolType = System.Net.SecurityProtocolType.Tls11
    Public Const Tls12 As System.Net.SecurityProtocolType = System.Net.SecurityProtocolType.Tls12

#Region "comboPair Class"

    ''' <summary>
    ''' Item for combo and list boxes, which show an item's ToString text, so the user sees
    ''' Description while code reads the key back from Value.
    ''' </summary>
    Public Class comboPair

        Public Value As Object
        Public Description As String

        Public Sub New(ByVal NewValue As Object, ByVal NewDescription As String)
            Value = NewValue
            Description = NewDescription
        End Sub

        Public Overrides Function ToString() As String
            Return Description
        End Function

    End Class

#End Region

    ''' <summary>
    ''' Private record of one rate row. The fields are typed, but every property except r_key is
    ''' declared As Object, so a setter converts its value to the field's type and raises an
    ''' exception if it can't.
    ''' </summary>
    Private Class c_rates
        Private _r_ix As Integer
        Private _r_key As Integer
        Private _r_srv_no As Integer
        Private _r_billtype As String
        Private _r_peak As String

        Public Property r_ix() As Object
            Get
                Return _r_ix
            End Get
            Set(ByVal value As Object)
                _r_ix = value
            End Set
        End Property

        Public Property r_key() As Integer
            Get
                Return _r_key
            End Get
            Set(ByVal value As Integer)
                _r_key = value
            End Set
        End Property

        Public Property r_srv_no() As Object
            Get
                Return _r_srv_no
            End Get
            Set(ByVal value As Object)
                _r_srv_no = value
            End Set
        End Property

        Public Property r_billtype() As Object
            Get
                Return _r_billtype
            End Get
            Set(ByVal value As Object)
                _r_billtype = value
            End Set
        End Property

        Public Property r_peak() As Object
            Get
                Return _r_peak
            End Get
            Set(ByVal value As Object)
                _r_peak = value
            End Set
        End Property

        ''' <summary>
        ''' Fills all five fields at once; no property is needed to build a complete record.
        ''' </summary>
        Public Sub New(ByVal rix As Integer, ByVal rkey As Integer, ByVal rsrvno As Integer, ByVal rbilltype As String, ByVal rpeak As String)
            _r_ix = rix
            _r_key = rkey
            _r_srv_no = rsrvno
            _r_billtype = rbilltype
            _r_peak = rpeak
        End Sub
    End Class

#Region "GVColumnButtonMenu Class"

    ''' <summary>
    ''' Context menu for grid column headers. Each item's Tag is what OnMenuItemClick reads to
    ''' decide the action: a GridColumn, a GridControl, a CheckEdit or a format string.
    ''' </summary>
    Public Class GridViewColumnButtonMenu : Inherits DevExpress.XtraGrid.Menu.GridViewMenu

        Public Sub New(ByVal View As DevExpress.XtraGrid.Views.Grid.GridView)
            MyBase.New(View)
        End Sub

        ''' <summary>
        ''' Rebuilds the whole item list, so menu check marks always show the current column
        ''' visibility, print flags and checkbox states.
        ''' </summary>
        Protected Overrides Sub CreateItems()
            Items.Clear()

            'columns
            Dim mnuSub1 = New DevExpress.Utils.Menu.DXSubMenuItem("Columns")
            ' Each column gets a check item whose tick means the column is visible, that is
            ' VisibleIndex >= 0.
            Items.Add(mnuSub1)

            Dim c As DevExpress.XtraGrid.Columns.GridColumn
            For Each c In View.Columns
                ' The Status column is never listed, so users can't hide it from here; columns
                ' hidden from the customization form are skipped as well.
                If c.Caption = "Status" Then
                    'do nothing
                ElseIf c.OptionsColumn.ShowInCustomizationForm Then
                    mnuSub1.Items.Add(Me.CreateMenuCheckItem(c.Caption, c.VisibleIndex >= 0, Nothing, c, True))
                End If
            Next

            'Date Format
            If View.Name = "viewAvail" Or View.Name = "viewOthers" Then
                ' Offered only on the two views named here. Each item's Tag is the format key that
                ' a click copies into gAvailDateFormat.
                Dim mnuSub1a = New DevExpress.Utils.Menu.DXSubMenuItem("Date Format")
                Items.Add(mnuSub1a)

                mnuSub1a.Items.Add(Me.CreateMenuItem("Default", Nothing, "DefaultFormat", True))
                mnuSub1a.Items.Add(Me.CreateMenuItem("Day + Month", Nothing, "MonthDay1", True))
                mnuSub1a.Items.Add(Me.CreateMenuItem("Day (+ Month)", Nothing, "MonthDay2", True))
                mnuSub1a.Items.Add(Me.CreateMenuItem("Month + Day", Nothing, "MonthDay3", True))
                mnuSub1a.Items.Add(Me.CreateMenuItem("(Month) + Day", Nothing, "MonthDay4", True))
            End If

            'graph1
            If View.Name = "viewAvail" Then
                Dim mnuSub2 = New DevExpress.Utils.Menu.DXSubMenuItem("Graph")
                Items.Add(mnuSub2)

                ' The Tag is the availability form's own checkbox, so clicking flips that control
                ' and the tick mirrors its current Checked value.
                mnuSub2.Items.Add(Me.CreateMenuCheckItem("Include unallocated pets", frmXMainAvailability.chkGraph.Checked, Nothing, frmXMainAvailability.chkGraph, True))
            End If

            'pets here
            If View.Name = "viewAvail" Then
                ' Same pattern as the Graph submenu, bound to the second checkbox on the
                ' availability form.
                Dim mnuSub2 = New DevExpress.Utils.Menu.DXSubMenuItem("Pets Here")
                Items.Add(mnuSub2)

                mnuSub2.Items.Add(Me.CreateMenuCheckItem("Include unallocated pets", frmXMainAvailability.chkPets.Checked, Nothing, frmXMainAvailability.chkPets, True))
            End If

            'Grid
            Dim mnuSub0 = New DevExpress.Utils.Menu.DXSubMenuItem("Grid")
            Items.Add(mnuSub0)

            ' Tagging with the grid control sends this item to the print-preview branch of
            ' OnMenuItemClick.
            mnuSub0.Items.Add(Me.CreateMenuItem("Print Preview", Nothing, View.GridControl, True))

            ' print columns
            Dim mnuSub3 = New DevExpress.Utils.Menu.DXSubMenuItem("Print Columns")
            ' Nested under Grid and listing only visible, customizable columns, so the print
            ' selection is a subset of the on-screen columns.
            mnuSub0.Items.Add(mnuSub3)

            For Each c In View.Columns
                If c.OptionsColumn.ShowInCustomizationForm And c.VisibleIndex >= 0 Then
                    ' Columns reuse ShowInExpressionEditor as their "include in print" flag. The
                    ' leading space in the caption is what lets OnMenuItemClick tell this item
                    ' from the Columns item, which carries the same GridColumn tag.
                    mnuSub3.Items.Add(Me.CreateMenuCheckItem(" " + c.Caption, c.OptionsColumn.ShowInExpressionEditor, Nothing, c, True))
                End If
            Next

        End Sub

        ''' <summary>
        ''' Lets the base menu's click handling run first; if it returns True the item is treated as
        ''' handled and nothing below runs.
        ''' </summary>
        Protected Overrides Sub OnMenuItemClick(ByVal sender As Object, ByVal e As EventArgs)
            If RaiseClickEvent(sender, Nothing) Then Return
            Dim item As DevExpress.Utils.Menu.DXMenuItem = sender
            ' Submenu headers carry no Tag, so clicking them does nothing.
            If item.Tag Is Nothing Then Return

            If TypeOf item.Tag Is DevExpress.XtraGrid.Columns.GridColumn Then
                'swop values
                Dim c As DevExpress.XtraGrid.Columns.GridColumn = item.Tag
                ' A leading space marks a print-column item, which flips only the print flag.
                ' Otherwise the column's visibility is flipped: hiding sets VisibleIndex to -1,
                ' and showing appends it after the last visible column, so with 5 visible columns
                ' it gets index 5.
                If Mid(item.Caption, 1, 1) = " " Then
                    'print columns
                    c.OptionsColumn.ShowInExpressionEditor = Not c.OptionsColumn.ShowInExpressionEditor
                Else
                    'columns
                    c.VisibleIndex = IIf(c.VisibleIndex >= 0, -1, View.VisibleColumns.Count)
                    ' Tab navigation follows visibility, so hidden columns can't take keyboard
                    ' focus.
                    c.OptionsColumn.TabStop = IIf(c.VisibleIndex >= 0, True, False)
                End If

            ElseIf TypeOf item.Tag Is DevExpress.XtraGrid.GridControl Then
                'Print columns
                Dim gc1 As New DevExpress.XtraGrid.GridControl
                ' The preview prints a copy of the grid, so hiding unselected columns never
                ' changes the grid the user is working in.
                Dim gv1 As New DevExpress.XtraGrid.Views.Grid.GridView
                gc1.MainView = gv1
                ' Copies the layout and columns of the source grid's first view without its event
                ' handlers (the False argument).
                gv1.Assign(DirectCast(item.Tag, DevExpress.XtraGrid.GridControl).Views(0), False)
                gv1.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
                For i = 0 To gv1.Columns.Count - 1
                    ' Only the copy's columns are hidden; the source view's columns keep their
                    ' visibility.
                    If Not gv1.Columns(i).OptionsColumn.ShowInExpressionEditor Then gv1.Columns(i).Visible = False
                Next
                ' A new BindingSource over the same data, plus the copy's own BindingContext,
                ' keeps the copy's current-row tracking separate from the source grid's.
                Dim bs1 As New System.Windows.Forms.BindingSource
                bs1.DataSource = CType(item.Tag, DevExpress.XtraGrid.GridControl).DataSource
                gc1.DataSource = bs1
                gc1.BindingContext = New System.Windows.Forms.BindingContext
                ' Forces the copy to build its columns and rows before the preview window asks for
                ' them.
                gc1.ForceInitialize()
                gc1.ShowPrintPreview()
            ElseIf TypeOf item.Tag Is DevExpress.XtraEditors.CheckEdit Then
                ' Late-bound toggle of the CheckEdit's Checked property; the form's own control
                ' changes as if the user had clicked it.
                item.Tag.checked = Not item.Tag.checked
            ElseIf TypeOf item.Tag Is String Then
                ' Stores the chosen format key in the shared setting for the views that read it.
                gAvailDateFormat = item.Tag
            End If
        End Sub

    End Class

#End Region

#Region "Access Index Enum"


    ''' <summary>
    ''' Access codes grouped by hundreds: 1xx for general functions, 2xx for record view, edit and
    ''' delete rights and day-to-day actions, 3xx for reports. Every value is explicit, so adding a
    ''' member never renumbers the others.
    ''' </summary>
    Public Enum access_index
        C_ACCESS_SYSTEMSETUP = 100
        C_ACCESS_DATABASEUTILITY = 101
        C_ACCESS_PREFERENCES = 102
        C_ACCESS_AUDIT = 103
        C_ACCESS_EXPORT = 104
        C_ACCESS_STANDBY = 105
        C_ACCESS_TRAINING = 106
        C_ACCESS_EVENTS = 107
        C_ACCESS_OUTLOOK = 108
        C_ACCESS_REPORTS = 109
        C_ACCESS_DATE_RANGE = 110
        C_ACCESS_QUOTE = 111
        C_ACCESS_CONNECTIONS = 112
        C_ACCESS_ONLINE = 113

        C_ACCESS_BOOKINGS_EDIT = 200
        C_ACCESS_BOOKINGS_DELETE = 201
        C_ACCESS_BOOKINGS_CANCEL = 202
        C_ACCESS_CUSTOMERS_EDIT = 203
        C_ACCESS_CUSTOMERS_DELETE = 204
        C_ACCESS_PETS_EDIT = 205
        C_ACCESS_PETS_DELETE = 206
        C_ACCESS_ADHOC_EDIT = 207
        C_ACCESS_ADHOC_DELETE = 208
        C_ACCESS_PAYMENTS_EDIT = 209
        C_ACCESS_PAYMENTS_DELETE = 210
        C_ACCESS_CHECKIN = 211
        C_ACCESS_CHECKOUT = 212
        C_ACCESS_ALLOCATERUN = 213
        C_ACCESS_ALLOCATEGROOMER = 214
        C_ACCESS_SERVICES_EDIT = 215
        C_ACCESS_SMS = 216
        C_ACCESS_QUERY = 217
        C_ACCESS_COLLAR = 218
        C_ACCESS_LABEL = 219
        C_ACCESS_DAILY_NOTES = 220
        C_ACCESS_DESIGNER = 221

        C_ACCESS_BOOKINGS_VIEW = 222
        C_ACCESS_CUSTOMERS_VIEW = 223
        C_ACCESS_PETS_VIEW = 224
        C_ACCESS_INVOICES_VIEW = 225
        C_ACCESS_ADHOC_VIEW = 226
        C_ACCESS_PAYMENTS_VIEW = 227
        C_ACCESS_DISPLAY_TOTALS = 228

        C_ACCESS_RPT_ADDRESS_BOOK = 300
        C_ACCESS_RPT_BLANK_FORMS = 301
        C_ACCESS_RPT_BOOKINGS = 302
        C_ACCESS_RPT_CHECK_IN = 303
        C_ACCESS_RPT_CHECK_OUT = 304
        C_ACCESS_RPT_CONTRACTS = 305
        C_ACCESS_RPT_CUSTOMERS = 306
        C_ACCESS_RPT_DEBTORS = 307
        C_ACCESS_RPT_FEEDING = 308
        C_ACCESS_RPT_FEED_CHART = 309
        C_ACCESS_RPT_DIARY = 310
        C_ACCESS_RPT_DIARY_DETAIL = 311
        C_ACCESS_RPT_INVOICES = 312
        C_ACCESS_RPT_MEDICATION = 313
        C_ACCESS_RPT_MEDIC_CHART = 314
        C_ACCESS_RPT_MOVEMENTS = 315
        C_ACCESS_RPT_NOSHOWS = 316
        C_ACCESS_RPT_PAYMENTS = 317
        C_ACCESS_RPT_PAYMENT_SUMMARY = 318
        C_ACCESS_RPT_PET_DETAILS = 319
        C_ACCESS_RPT_QUOTE = 320
        C_ACCESS_RPT_RUN_CARDS = 321
        C_ACCESS_RPT_RUNVIEW_SUMMARY = 322
        C_ACCESS_RPT_RUNVIEW_DETAIL = 323
        C_ACCESS_RPT_SALES = 324
        C_ACCESS_RPT_SERVICE_SUMMARY = 325
        C_ACCESS_RPT_SERVICES = 326
        C_ACCESS_RPT_TASKS = 327
        C_ACCESS_RPT_VETS = 328
        C_ACCESS_RPT_GROOMING_REMINDERS = 329
        C_ACCESS_RPT_INCOME_DETAIL = 330
        C_ACCESS_RPT_INCOME_SUMMARY = 331
        C_ACCESS_RPT_REVENUE_DETAIL = 332
        C_ACCESS_RPT_REVENUE_SUMMARY = 333
        C_ACCESS_RPT_DISCOUNT = 334
        C_ACCESS_RPT_RUN_OVERLOAD = 335
        C_ACCESS_RPT_LABOUR_FORECAST = 336
        C_ACCESS_RPT_FEED_CHART_EXT = 337
        C_ACCESS_RPT_REPORT_SERVICES = 338
        C_ACCESS_RPT_DAILY_LOG = 339
        C_ACCESS_RPT_CUSTSPEND = 340
        C_ACCESS_RPT_NEWCUST = 341
        C_ACCESS_RPT_UNCONFIRMED = 342
        C_ACCESS_RPT_STANDBY = 343
        C_ACCESS_RPT_STATEMENT = 344
        C_ACCESS_RPT_TRAINING = 345
        C_ACCESS_RPT_CLUBS = 346
        C_ACCESS_RPT_EVENTS = 347
        C_ACCESS_RPT_REGISTER = 348
        C_ACCESS_RPT_CUSTRETENTION = 349
        C_ACCESS_RPT_ACK = 350
        C_ACCESS_RPT_TRANSPORT = 351
        C_ACCESS_RPT_SALES_TOTALS = 352
        C_ACCESS_RPT_DAILY_NOTES = 353
        C_ACCESS_RPT_INOC_EXPIRY = 354
        C_ACCESS_RPT_PETS_HERE = 355
    End Enum

#End Region


    ''' <summary>
    ''' Tests whether s exactly matches one comma-separated entry. For "(A,B,C)" one leading and one
    ''' trailing character are dropped to give "A,B,C", then each piece is compared. The comparison
    ''' is exact, so with "A, B" the piece " B" does not match "B".
    ''' </summary>
    Private Function fn_in_list(ByVal s As String, ByVal sList As String) As Boolean

        If InStr(sList, "(") > 0 Then sList = Mid(sList, 2)
        If InStr(sList, ")") > 0 Then sList = Left(sList, Len(sList) - 1)

        For Each s1 As String In Split(sList, ",")
            If s = s1 Then Return True
        Next s1

        Return False

    End Function

    ''' <summary>
    ''' Resizes the search box while keeping its right edge fixed, and moves the optional
    ''' recent-items combo so it keeps the same gap to the box's left.
    ''' </summary>
    Public Sub pr_resize_search(ByVal mnuSearch As DevExpress.XtraEditors.TextEdit, Optional ByVal cmbRecent As DevExpress.XtraEditors.ComboBoxEdit = Nothing)
        Dim w As Integer = mnuSearch.CalcBestSize.Width
        Dim diff As Integer = 0
        ' The gap is measured before resizing so it can be restored afterwards.
        If cmbRecent IsNot Nothing Then diff = mnuSearch.Location.X - cmbRecent.Location.X
        ' When the text needs more than 100 pixels, the box grows to that width plus 30. Example:
        ' at X = 500 with width 130 and a best width of 150, the box becomes 180 wide and X = 500
        ' + 130 - 180 = 450.
        If w > 100 Then
            Dim a As Integer = mnuSearch.Location.X
            Dim b As Integer = mnuSearch.Width
            mnuSearch.Size = New Size(mnuSearch.CalcBestSize.Width + 30, mnuSearch.Height)
            mnuSearch.Location = New Point(a + b - mnuSearch.Width, mnuSearch.Location.Y)
            If cmbRecent IsNot Nothing Then cmbRecent.Location = New Point(mnuSearch.Location.X - diff, cmbRecent.Location.Y)
        ElseIf mnuSearch.Width > 130 Then
            Dim a As Integer = mnuSearch.Location.X
            Dim b As Integer = mnuSearch.Width
            mnuSearch.Size = New Size(130, mnuSearch.Height)
            mnuSearch.Location = New Point(a + b - mnuSearch.Width, mnuSearch.Location.Y)
            If cmbRecent IsNot Nothing Then cmbRecent.Location = New Point(mnuSearch.Location.X - diff, cmbRecent.Location.Y)
        End If
    End Sub

    ''' <summary>
    ''' Sets the customer's activity date to the latest invoice date among the customer's bookings,
    ''' or to null when none has one.
    ''' </summary>
    Public Sub pr_set_last_activity(ByVal iCustNo As Integer)
        ' The midnight value converted from "00:00" marks "no date found"; the check further down
        ' compares against the same text.
        Dim dtTemp As Date = "00:00"

        Dim rsTemp As OleDb.OleDbDataReader = fn_select("select max(bk_inv_date) from tblbooking where bk_cust_no=" & iCustNo)
        ' MAX with no GROUP BY always returns exactly one row, which holds NULL when no booking
        ' matches, so one Read without a check is enough.
        rsTemp.Read()
        If Not IsDBNull(rsTemp(0)) Then dtTemp = rsTemp(0)
        rsTemp.Close()

        If dtTemp = "00:00" Then
            fn_sql_write("update tblcustomer set cust_activity=null where cust_no=" & iCustNo)
        Else
            'SQL compatible format
            fn_sql_write("update tblcustomer set cust_activity=" & fn_SQLdate(dtTemp) & " where cust_no=" & iCustNo)
        End If
    End Sub

    ''' <summary>
    ''' Each weekday from Monday to Saturday reads its own gPrefs slot; Sunday is the only day left
    ''' and falls to Case Else.
    ''' </summary>
    Public Function fn_default_opening_time(ByVal ipDate As Date) As Date
        Dim s As String = ""

        Select Case ipDate.DayOfWeek
            Case DayOfWeek.Monday
                s = gPrefs(163)
            Case DayOfWeek.Tuesday
                s = gPrefs(165)
            Case DayOfWeek.Wednesday
                s = gPrefs(167)
            Case DayOfWeek.Thursday
                s = gPrefs(169)
            Case DayOfWeek.Friday
                s = gPrefs(171)
            Case DayOfWeek.Saturday
                s = gPrefs(173)
            Case Else
                s = gPrefs(175)
        End Select

        ' An empty preference becomes midnight. A time-only string such as "08:30" converts to a
        ' Date carrying that time of day; text that is not a time makes CDate throw.
        Return CDate(IIf(s = "", "00:00", s))

    End Function

    ''' <summary>
    ''' Mirrors fn_default_opening_time. For each day the slot index is one above that day's opening
    ''' slot, and an empty value also gives midnight.
    ''' </summary>
    Public Function fn_default_closing_time(ByVal ipDate As Date) As Date
        Dim s As String = ""

        Select Case ipDate.DayOfWeek
            Case DayOfWeek.Monday
                s = gPrefs(164)
            Case DayOfWeek.Tuesday
                s = gPrefs(166)
            Case DayOfWeek.Wednesday
                s = gPrefs(168)
            Case DayOfWeek.Thursday
                s = gPrefs(170)
            Case DayOfWeek.Friday
                s = gPrefs(172)
            Case DayOfWeek.Saturday
                s = gPrefs(174)
            Case Else
                s = gPrefs(176)
        End Select

        Return CDate(IIf(s = "", "00:00", s))

    End Function

    ''' <summary>
    ''' Disables all three editors and hides the date picker first, so a field whose flag isn't "Y"
    ''' stays inert. The label is enabled and captioned only when the flag is "Y".
    ''' </summary>
    Public Sub pr_set_custom_field(ByVal pref_flag As Integer, ByVal lbl As DevExpress.XtraEditors.LabelControl, ByVal txt As DevExpress.XtraEditors.TextEdit, ByVal chk As DevExpress.XtraEditors.CheckEdit, ByVal dtp As DevExpress.XtraEditors.DateEdit, ByVal pref_text As Integer, ByVal pref_type As Integer)
        txt.Enabled = False
        chk.Enabled = False
        dtp.Enabled = False
        dtp.Visible = False

        If gPrefs(pref_flag) = "Y" Then
            lbl.Enabled = True
            lbl.Text = gPrefs(pref_text)
            ' "Text" enables the text box and "Tick box" the checkbox. Any other type shows the
            ' date picker with its checkbox, but the picker stays disabled until
            ' pr_load_custom_data or pr_custom_check_changed enables it.
            If gPrefs(pref_type) = "Text" Then
                txt.Enabled = True
            ElseIf gPrefs(pref_type) = "Tick box" Then
                chk.Enabled = True
            Else
                chk.Enabled = True
                dtp.Visible = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Call this after pr_set_custom_field. The raw stored string always goes into the text box,
    ''' which acts as the field's value holder for every type.
    ''' </summary>
    Public Sub pr_load_custom_data(ByVal pref_flag As Integer, ByVal val As String, ByVal txt As DevExpress.XtraEditors.TextEdit, ByVal chk As DevExpress.XtraEditors.CheckEdit, ByVal dtp As DevExpress.XtraEditors.DateEdit, ByVal pref_text As Integer, ByVal pref_type As Integer)
        If gPrefs(pref_flag) = "Y" Then
            txt.Text = val
            If gPrefs(pref_type) = "Tick box" Then
                ' A tick-box value counts as checked only when it is exactly "Yes", the same text
                ' pr_custom_check_changed writes.
                chk.Checked = (txt.Text = "Yes")
            ElseIf gPrefs(pref_type) = "Date" Then
                ' The picker defaults to today. Only a stored string that parses as a date ticks
                ' the box, enables the picker and loads that date.
                dtp.DateTime = Today
                If IsDate(txt.Text) Then
                    chk.Checked = True
                    dtp.Enabled = True
                    dtp.DateTime = CDate(txt.Text)
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Writes editor state back into the text box. Tick boxes store "Yes" or "No"; any other type
    ''' is treated as a date field.
    ''' </summary>
    Public Sub pr_custom_check_changed(ByVal pref_type As Integer, ByVal txt As DevExpress.XtraEditors.TextEdit, ByVal chk As DevExpress.XtraEditors.CheckEdit, ByVal dtp As DevExpress.XtraEditors.DateEdit)
        If gPrefs(pref_type) = "Tick box" Then
            txt.Text = IIf(chk.Checked, "Yes", "No")
        Else
            ' The picker is enabled only while its checkbox is ticked. Unticking clears the stored
            ' text, so a later load leaves the box unticked because IsDate fails on empty text.
            dtp.Enabled = chk.Checked
            If dtp.Enabled Then
                ' The Date is converted implicitly to text, which pr_load_custom_data later reads
                ' back with IsDate and CDate.
                txt.Text = dtp.DateTime
            Else
                txt.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Encodes text for a URL query. Letters and digits pass through, a space becomes "+", and
    ''' every other character becomes "%" plus its hex code. Example: "a b&amp;" becomes "a+b%26".
    ''' </summary>
    Public Function URLEncode(ByVal Text As String) As String
        Dim intLoop As Integer
        Dim intDecimal As Integer
        Dim Replacement As String
        Dim NewText As String

        NewText = Text

        With NewText
            ' Walks from the end toward the start, so turning one character into three never
            ' shifts the positions still to be visited.
            For intLoop = Len(NewText) To 1 Step -1
                intDecimal = Asc(Mid$(NewText, intLoop, 1))
                Select Case intDecimal
                    Case 48 To 57, 65 To 90, 97 To 122            ' a-z, A-Z, and 0-9
                        ' Don't need to do anything
                    Case 32
                        'If Equals to a space
                        Mid(NewText, intLoop, 1) = "+"

                    Case Else
                        Replacement = Hex$(intDecimal)
                        ' Pads one-digit hex codes to two digits, so a tab (9) becomes "%09".
                        If Len(Replacement) = 1 Then
                            Replacement = "0" & Replacement
                        End If
                        NewText = Mid$(NewText, 1, intLoop - 1) & "%" & Replacement & Mid$(NewText, intLoop + 1)
                End Select
            Next intLoop
            URLEncode = NewText
        End With
    End Function

    ''' <summary>
    ''' Keeps only digits, strips leading zeros, then prefixes the country code from gPrefs unless
    ''' the digits already start with it. If that code were "44", "0123 456" would become "0123456",
    ''' then "123456", then "44123456".
    ''' </summary>
    Public Function fn_SMS_phone_number(ByVal sPhoneNum As String)
        Dim sTemp1 As String, sTemp2 As String, n1 As Integer, ch1 As Integer

        sTemp1 = sPhoneNum
        sTemp2 = ""

        'strip out all invalid chars. Only digits allowed
        With sTemp1
            For n1 = 1 To Len(sTemp1)
                ch1 = Asc(Mid$(sTemp1, n1, 1))
                Select Case ch1
                    Case 48 To 57                                  ' 0-9
                        sTemp2 = sTemp2 & Mid$(sTemp1, n1, 1)
                End Select
            Next n1
        End With

        'strip leading zeros
        sTemp1 = sTemp2
        n1 = 1
        ' n1 never advances: each leading zero is cut from the front and the loop checks the new
        ' first character again, stopping at a non-zero digit or an empty string.
        Do While n1 <= Len(sTemp1)
            ch1 = Asc(Mid$(sTemp1, n1, 1))
            Select Case ch1
                Case 48                 ' 0
                    sTemp1 = Mid$(sTemp1, n1 + 1)
                Case Else
                    Exit Do
            End Select
        Loop

        'add country code if required
        Dim sCountryCode As String = gPrefs(755)
        ' The check compares only the first characters, as many as the code has, so a number that
        ' already carries the code is not prefixed twice.
        If Mid$(sTemp1, 1, Len(sCountryCode)) <> sCountryCode Then
            sTemp1 = sCountryCode & sTemp1
        End If

        Return sTemp1
    End Function

    ''' <summary>
    ''' Fetches the given URL and returns the response body as text, or an empty string if the
    ''' request fails.
    ''' </summary>
    Public Function fn_send_sms(ByVal sURL As String) As String

        Dim req0 As System.Net.WebRequest = System.Net.WebRequest.Create(sURL)
        ' Waits at most 5000 ms for the response.
        req0.Timeout = 5000
        ' SecurityProtocol applies to the whole process, so the current value is saved here and
        ' restored after the request.
        Dim og00 As System.Net.SecurityProtocolType = Net.ServicePointManager.SecurityProtocol

        fn_send_sms = ""

        Try
            System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls11
            ' Allows both TLS 1.1 and TLS 1.2 for this request by OR-ing the flags.
            System.Net.ServicePointManager.SecurityProtocol = System.Net.ServicePointManager.SecurityProtocol Or Net.SecurityProtocolType.Tls12
            Using req1 As System.Net.WebResponse = req0.GetResponse()
            Using rd1 As System.IO.StreamReader = New System.IO.StreamReader(req1.GetResponseStream())
            Dim ret1 As String = rd1.ReadToEnd()

            fn_send_sms = ret1

            rd1.Close()
            End Using
            End Using

        Catch ex As Exception
            ' The error is only shown, not rethrown, so the function returns "" and execution goes
            ' on to restore the protocol setting.
            MsgBox("Error sending SMS: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try

        ' Runs after both success and a caught error, so other connections in the application get
        ' back their earlier protocol setting.
        Net.ServicePointManager.SecurityProtocol = og00

    End Function


End Module
End Namespace
