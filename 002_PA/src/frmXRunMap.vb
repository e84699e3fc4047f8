' Lets the user place run-code labels on a map image and either save that layout or view it filled
' with the pets staying on a chosen date. ShowDialog records the action (View, Add or Modify) and
' the map key, and Load then shows either the view panel or the edit panel. In edit mode, btnAdd
' arms bMouseDown, mouse moves float txtCell over the picture and MouseUp drops a new label; keys
' move or delete the red selected label, and btnOK stores the image as PNG and each label's
' position as a fraction of the picture size. In view mode a map picked in listMap is rebuilt
' through pr_load_edit, pr_load_map_data fills each label with pet names, and pr_print_map draws
' the labels onto a bitmap for an XtraReport. Run-code labels are recognised by the "xxx" name
' prefix, and their Tag holds the run number.
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraReports.UI
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Drawing.Printing

Namespace PA
Public Class frmXRunMap
    Inherits DevExpress.XtraEditors.XtraForm
    '---- Form Variables
    Private C_TIMESTAMP_VALUE = -77
    ''' <summary>
    ''' Text shown on the timestamp label in edit mode; it pairs with C_TIMESTAMP_VALUE, the pseudo
    ''' run number that is stored as rmc_run_no and matched against arPets in pr_load_map_data.
    ''' </summary>
    Private C_TIMESTAMP_DESC = "<Timestamp>"
    ''' <summary>
    ''' Pixels per inch that pr_resize uses to turn paper inches into a picMap size.
    ''' </summary>
    Private C_DPI As Double = 98
    ''' <summary>
    ''' Margins are in hundredths of an inch: pr_resize divides them by 100 (50 becomes 0.5 inch),
    ''' and pr_print_map passes them unchanged to Printing.Margins, which uses the same unit.
    ''' </summary>
    Private C_LEFT_MARGIN As Integer = 50
    Private C_RIGHT_MARGIN As Integer = 50
    Private C_TOP_MARGIN As Integer = 50
    Private C_BOTTOM_MARGIN As Integer = 50
    Private editLab As Label

    ''' <summary>
    ''' A new report is built on each print call.
    ''' </summary>
    Private rep As XtraReport
    ''' <summary>
    ''' Set by btnAdd and cleared by the first MouseUp; while it is true, MouseMove shows txtCell
    ''' under the cursor.
    ''' </summary>
    Private bMouseDown As Boolean
    Private sMapFile As String
    ''' <summary>
    ''' "View", "Add" or "Modify"; ShowDialog sets it before Load runs, and every mode branch reads
    ''' it.
    ''' </summary>
    Private pAction As String
    ''' <summary>
    ''' The rm_no of the current map: 0 for Add until btnOK reads the new identity, and replaced by
    ''' pr_load_map each time a map is picked in view mode.
    ''' </summary>
    Private pKey As Integer
    ''' <summary>
    ''' A comboPair list of run number to pet name, rebuilt by pr_load_map_data, with the timestamp
    ''' entry appended last.
    ''' </summary>
    Private arPets As New ArrayList
    ''' <summary>
    ''' Breed descriptions that line up by index with arPets; the list is one entry shorter because
    ''' the timestamp entry has no breed.
    ''' </summary>
    Private arBreeds As New ArrayList

    ''' <summary>
    ''' Used for Add and View, where there is no existing map; the key is reset to 0.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal ipAction As String) As System.Windows.Forms.DialogResult
        pAction = ipAction
        pKey = 0
        ShowDialog = MyBase.ShowDialog()
    End Function

    ''' <summary>
    ''' Used for Modify; ipKey is the rm_no that pr_load_edit reads.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal ipAction As String, ByVal ipKey As Integer) As System.Windows.Forms.DialogResult
        pAction = ipAction
        pKey = ipKey
        ShowDialog = MyBase.ShowDialog()
    End Function

    ''' <summary>
    ''' Saves the form state, and in view mode also persists the format and breed choices that Load
    ''' reads back. Dispose runs here, so a closed instance cannot be shown again.
    ''' </summary>
    Private Sub frmXSystemEdit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        pr_save_form(Me)
        If pAction = "View" Then
            pr_ini_write(Me.Name, "cmbFormat", CStr(cmbFormat.SelectedItem))
            pr_ini_write(Me.Name, "chkBreed", CStr(IIf(chkBreed.Checked, "Y", "")))
        End If
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' KeyPreview (set in Load) lets the form see these keys even when a child control has focus.
    ''' The selected label is the first "xxx" control coloured red by pr_label_click; Shift makes
    ''' each arrow press move 5 pixels instead of 1.
    ''' </summary>
    Private Sub frmXRunMap_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        'Listen for the DEL key to identiy labels to remove
        ' - Also listen for the arrow keys to move labels
        If pAction = "View" Then
            Exit Sub
        End If
        ' Stops Delete and the arrow keys from acting on labels while the user is editing the map
        ' name.
        If txtName.ContainsFocus Then
            Exit Sub
        End If
        Dim selectedControl As Control = Nothing
        For Each c As Control In scrollPanel.Controls
            If Mid(c.Name, 1, 3) = "xxx" And c.ForeColor = Color.Red Then
                selectedControl = c
                Exit For
            End If
        Next

        If selectedControl Is Nothing Then
            Exit Sub
        End If

        Dim iScale As Integer = 1
        If e.Shift Then
            iScale = 5
        End If

        Select Case e.KeyCode
            Case Keys.Delete
                ' Disposing removes the label from scrollPanel, so the next btnOK no longer writes
                ' a row for it.
                selectedControl.Dispose()

            Case Keys.Left
                ' Label locations are relative to the scrolled panel, so this only stops the label
                ' at the visible left edge.
                If selectedControl.Location.X - iScale < 0 Then
                    Exit Sub
                End If
                selectedControl.Location = New Point(selectedControl.Location.X - iScale, selectedControl.Location.Y)

            Case Keys.Right
                ' Scroll offset is added to get the position on the picture, and txtCell's width
                ' stands in for the label width. Example: X 600, scroll 100, width 80, step 1
                ' gives 781, which is blocked when picMap is 780 wide.
                If selectedControl.Location.X + iScale + Me.txtCell.Width + scrollPanel.HorizontalScroll.Value > Me.picMap.Width Then
                    Exit Sub
                End If
                selectedControl.Location = New Point(selectedControl.Location.X + iScale, selectedControl.Location.Y)

            Case Keys.Up
                If selectedControl.Location.Y - iScale < 0 Then
                    Exit Sub
                End If
                selectedControl.Location = New Point(selectedControl.Location.X, selectedControl.Location.Y - iScale)

            Case Keys.Down
                ' Same bound as for Right, on the vertical axis, using txtCell's height and the
                ' vertical scroll offset.
                If selectedControl.Location.Y + iScale + Me.txtCell.Height + scrollPanel.VerticalScroll.Value > Me.picMap.Height Then
                    Exit Sub
                End If
                selectedControl.Location = New Point(selectedControl.Location.X, selectedControl.Location.Y + iScale)
        End Select
    End Sub

    Private Sub frmXRunMap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pr_load_form(Me)
        MyBase.KeyPreview = True
        pr_PopulateXCombo(cmbRunCode, "tblrun", "")
        ' The timestamp pseudo entry is appended after the runs so it can be placed like any run
        ' code.
        cmbRunCode.Properties.Items.Add(New comboPair(C_TIMESTAMP_VALUE, CStr(C_TIMESTAMP_DESC)))

        If pAction = "View" Then
            ' Restores the choices that FormClosing wrote in view mode.
            cmbFormat.SelectedItem = fn_ini_read(Me.Name, "cmbFormat")
            chkBreed.Checked = (fn_ini_read(Me.Name, "chkBreed") = "Y")
            ' The picture stays hidden until a map is picked in listMap.
            picMap.Visible = False
            PanelView.Visible = True
            PanelEdit.Visible = False
            btnOK.Visible = False
            btnCancel.Text = "Close"
            dtpDate.DateTime = Today
            pr_load_view()
        Else
            lblNoMapsDefined.Visible = False
            PanelView.Visible = False
            PanelEdit.Visible = True
            If pAction = "Add" Then
                ' Index 0 is not landscape and A4, matching the encoding in btnOK. The first
                ' SelectedIndexChanged exits because the paper size is still -1; the second one
                ' runs pr_resize.
                cmbOrientation.SelectedIndex = 0
                cmbPaperSize.SelectedIndex = 0
                cmbFontSize.SelectedItem = "10"
            Else    'Modify
                pr_load_edit()
            End If
            ' Keeps the panel from scrolling when a control becomes active, which would shift the
            ' scroll values used in every label coordinate.
            scrollPanel.AlwaysScrollActiveControlIntoView = False
        End If
    End Sub

    ''' <summary>
    ''' Loads the map settings, image and label positions for pKey; used both for Modify and by
    ''' pr_load_map in view mode. Orientation and paper size are set first so pr_resize has sized
    ''' picMap before stored fractions are multiplied by its size, and the font size is set before
    ''' labels use it.
    ''' </summary>
    Private Sub pr_load_edit()
        'load a particular record
        Dim lrsrunmap As OleDb.OleDbDataReader
        lrsrunmap = fn_select("select rm_name, rm_landscape, rm_A4, rm_font_size from tblrunmap where rm_no=" & pKey)
        ' Read is not checked, so a row for pKey is expected to exist.
        lrsrunmap.Read()
        txtName.Text = CStr(lrsrunmap("rm_name"))
        ' "Y" selects index 1, the reverse of the encoding btnOK writes.
        If lrsrunmap("rm_landscape") = "Y" Then
            cmbOrientation.SelectedIndex = 1
        Else
            cmbOrientation.SelectedIndex = 0
        End If
        If lrsrunmap("rm_A4") = "Y" Then
            cmbPaperSize.SelectedIndex = 0
        Else
            cmbPaperSize.SelectedIndex = 1
        End If
        cmbFontSize.SelectedItem = CStr(lrsrunmap("rm_font_size"))
        lrsrunmap.Close()

        Dim lDataAdapter As New OleDb.OleDbDataAdapter("select rm_map from tblrunmap where rm_no=" & pKey, gConn)
        Dim ds As New DataSet
        lDataAdapter.Fill(ds, "tblrunmap")
        Dim bytearray As Byte() = CType(ds.Tables("tblrunmap").Rows(0)("rm_map"), Byte())
        Dim oldImage As Image = picMap.Image
        ' The MemoryStream is not closed because Image.FromStream needs the stream kept open for
        ' the image's lifetime. The old image is disposed only after the new one is in place.
        picMap.Image = Image.FromStream(New MemoryStream(bytearray))
        If oldImage IsNot Nothing Then
            oldImage.Dispose()
        End If

        'delete the previous run code labels
        Dim i As Integer = scrollPanel.Controls.Count - 1
        Dim j As Integer
        ' Counts down because each Dispose removes the control from the collection and shifts the
        ' later indices.
        For j = i To 0 Step -1
            If Mid(scrollPanel.Controls(j).Name, 1, 3) = "xxx" Then
                scrollPanel.Controls(j).Dispose()
            End If
        Next

        'finally re-load all the run code labels
        lrsrunmap = fn_select("select * from tblrun, tblrunmapcode where rmc_run_no=run_no and rmc_rm_no=" & pKey)
        Do While lrsrunmap.Read()

            Dim runLabel As New Label
            With runLabel
                .Location = New Point(CInt(lrsrunmap("rmc_x") * picMap.Width), CInt(lrsrunmap("rmc_y") * picMap.Height))
                .AutoSize = True
                .Font = New Font("Arial", CSng(cmbFontSize.SelectedItem), FontStyle.Regular)
                .Text = CStr(lrsrunmap("run_code"))
                .Tag = lrsrunmap("run_no")
                ' A new Label's Name is empty, so each run label ends up named "xxx"; only the
                ' prefix is ever tested.
                .Name = "xxx" & .Name
                scrollPanel.Controls.Add(runLabel)
                AddHandler runLabel.Click, AddressOf pr_label_click
                ' Keeps the picture behind the labels in z-order so the labels stay visible and
                ' clickable.
                picMap.SendToBack()
            End With
        Loop
        lrsrunmap.Close()

        'Now do the Timestamp label
        lrsrunmap = fn_select("select * from tblrunmapcode where rmc_run_no=" & C_TIMESTAMP_VALUE & " and rmc_rm_no=" & CStr(pKey))

        Do While lrsrunmap.Read()

            Dim stampLabel As New Label
            With stampLabel
                .Location = New Point(CInt(lrsrunmap("rmc_x") * picMap.Width), CInt(lrsrunmap("rmc_y") * picMap.Height))
                .AutoSize = True
                .Font = New Font("Arial", CSng(cmbFontSize.SelectedItem), FontStyle.Regular)
                .Text = CStr(C_TIMESTAMP_DESC)
                .Tag = C_TIMESTAMP_VALUE
                .Name = "xxx" & .Name
                scrollPanel.Controls.Add(stampLabel)
                AddHandler stampLabel.Click, AddressOf pr_label_click
                picMap.SendToBack()
            End With
        Loop
        lrsrunmap.Close()
    End Sub

    ''' <summary>
    ''' Click handler for every run label. All labels are reset to black first, so at most one label
    ''' is red, and that is the one KeyUp acts on.
    ''' </summary>
    Private Sub pr_label_click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If pAction = "View" Then
            Exit Sub
        End If
        Dim i As Integer = scrollPanel.Controls.Count - 1
        Dim j As Integer
        'DeSelect all run code labels
        For j = i To 0 Step -1
            If Mid(scrollPanel.Controls(j).Name, 1, 3) = "xxx" Then
                scrollPanel.Controls(j).ForeColor = Color.Black
            End If
        Next
        'Select this one
        CType(sender, Label).ForeColor = Color.Red
    End Sub

    ''' <summary>
    ''' The chosen file only replaces the picture; positions of labels already placed are not
    ''' rescaled.
    ''' </summary>
    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        dlgBrowse.InitialDirectory = fn_folder("image")
        dlgBrowse.Filter = "Image files (*.JPG)|*.JPG|All Files (*.*)|*.*"
        dlgBrowse.Title = "Select the image for the run map"
        If dlgBrowse.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                sMapFile = dlgBrowse.FileName
                picMap.Image = Image.FromFile(sMapFile)
            Catch Excep As Exception
                MsgBox("Error loading image, please try again.")
            End Try
        Else
            Exit Sub
        End If
        '------ END OF CODE
    End Sub

    ''' <summary>
    ''' Validates the entries, then saves in a fixed order: the map row first so pKey exists, then
    ''' the image, then a full replacement of the label rows.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'perform all the relevant data validation checks on the user entries.
        '------ CHECK 1 - Name has been entered
        If txtName.Text = "" Then
            MsgBox("Please enter a map name.", MsgBoxStyle.Exclamation)
            txtName.Focus()
            Exit Sub
        End If
        If picMap.Image Is Nothing Then
            MsgBox("Please load a map image from a file.", MsgBoxStyle.Exclamation)
            btnAdd.Focus()
            Exit Sub
        End If

        '------ CHECK 2 - Make sure the record does not already exist.
        Dim lstrsql As String
        ' Both sides are compared trimmed and lowercased, so names differing only in case or
        ' surrounding spaces count as duplicates; in Modify the row being edited is excluded.
        lstrsql = "select count(*) from tblrunmap where " & fn_SQLlowercase("rm_name") & " = '" & fn_Quotes(LCase(Trim(txtName.Text))) & "'"
        If pAction = "Modify" Then
            lstrsql = lstrsql & " and (rm_no <> " & pKey & ")"
        End If

        Dim lRecCount As Object = fn_GetCount(lstrsql)

        If lRecCount > 0 Then
            MsgBox("The record you are trying to insert or modify already exists.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim lcStrLandscape, lcStrA4 As String
        ' Stored as "Y"/"N": orientation index 0 means not landscape, and paper size index 1 means
        ' not A4.
        lcStrLandscape = CStr(IIf(cmbOrientation.SelectedIndex = 0, "N", "Y"))
        lcStrA4 = CStr(IIf(cmbPaperSize.SelectedIndex = 1, "N", "Y"))

        Select Case pAction
            Case "Add"
                fn_sql_write("insert into tblrunmap (rm_name, rm_landscape, rm_a4, rm_font_size) values ('" & fn_Quotes(txtName.Text) & "', '" & lcStrLandscape & "', '" & lcStrA4 & "', " & cmbFontSize.SelectedItem & " )")
                ' The new identity becomes the key for the image and label writes below, and
                ' gParamKey passes it back to the caller.
                pKey = fn_GetIdentity()
                gParamKey = pKey

            Case "Modify"
                fn_sql_write("update tblrunmap set rm_name='" & fn_Quotes(txtName.Text) & "', rm_landscape='" & lcStrLandscape & "', rm_a4='" & lcStrA4 & "', rm_font_size=" & cmbFontSize.SelectedItem & " where rm_no =" & pKey)
        End Select

        Dim stream As New MemoryStream()
        ' The image is always re-encoded as PNG, whatever format the file was loaded from.
        picMap.Image.Save(stream, System.Drawing.Imaging.ImageFormat.Png)
        Dim bytes As Byte() = stream.ToArray()
        stream.Dispose()

        ' OleDb binds parameters by position, not name, so the "@info" marker for Access and "?"
        ' for SQL Server both receive the single byte array.
        If gSQLServer = "" Then
            'Access
            Dim Command As New OleDb.OleDbCommand("update tblrunmap set rm_map=@info where rm_no=" & CStr(pKey), gConn)
            Command.Parameters.Add("@info", OleDb.OleDbType.LongVarBinary, bytes.Length).Value = bytes
            Command.ExecuteNonQuery()
        Else
            'SQL Server
            Dim lComm As New OleDb.OleDbCommand("update tblrunmap set rm_map=? where rm_no=" & CStr(pKey), gConn)
            lComm.Parameters.Add("@info", OleDb.OleDbType.LongVarBinary, bytes.Length).Value = bytes
            lComm.ExecuteNonQuery()
        End If

        ' All label rows are deleted and rewritten, so labels removed on screen disappear from the
        ' table too.
        fn_sql_write("delete from tblrunmapcode where rmc_rm_no=" & CStr(pKey))
        For Each lLabel As Control In scrollPanel.Controls
            If Mid(lLabel.Name, 1, 3) = "xxx" Then
                ' Adding the scroll offset and dividing by the picture size gives a fraction that
                ' is independent of paper size: X 150 with scroll 45 on a width of 780 stores
                ' 0.25. Tag is a run number or the timestamp value.
                fn_sql_write("insert into tblrunmapcode (rmc_rm_no, rmc_run_no, rmc_x, rmc_y) values (" & pKey & ", " & lLabel.Tag & ", " & ((lLabel.Location.X + scrollPanel.HorizontalScroll.Value) / picMap.Width) & ", " & ((lLabel.Location.Y + scrollPanel.VerticalScroll.Value) / picMap.Height) & ") ")
            End If
        Next lLabel
        ' Setting DialogResult closes the modal form, which runs FormClosing.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' pr_resize needs both combos, so each handler waits until the other one has a selection.
    ''' </summary>
    Private Sub cmbOrientation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbOrientation.SelectedIndexChanged
        If cmbPaperSize.SelectedIndex < 0 Then
            Exit Sub
        End If
        pr_resize()
    End Sub

    Private Sub cmbPaperSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPaperSize.SelectedIndexChanged
        If cmbOrientation.SelectedIndex < 0 Then
            Exit Sub
        End If
        pr_resize()
    End Sub

    Private Sub cmbFontSize_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFontSize.SelectedIndexChanged
        ' The preview box and every placed label take the new size; pr_load_edit and pr_print_map
        ' also read this combo.
        txtCell.Font = New Font("Arial", CSng(cmbFontSize.SelectedItem), FontStyle.Regular)
        For Each c As Control In scrollPanel.Controls
            If Mid(c.Name, 1, 3) = "xxx" Then
                c.Font = New Font("Arial", CSng(cmbFontSize.SelectedItem), FontStyle.Regular)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sizes picMap to the printable area of the chosen page. A4 landscape: (11.7 - 0.5 - 0.5) * 98
    ''' = 1048.6, which rounds to 1049 wide, and 7.3 * 98 = 715.4, which rounds to 715 high. The
    ''' Else branch covers Letter portrait (735 x 980) and any unmatched selection.
    ''' </summary>
    Private Sub pr_resize()
        'break points for maps are ....
        '   A4 Landscape    --->    11.7 x 8.3
        '   A4 Portrait     --->    8.3 x 11.7
        '   Letter Landscape --->   11 x 8.5
        '   Letter Portrait  --->   8.5 x 11
        Dim iWidth, iHeight As Double

        'Work out the breakpoints
        ' Subtract 0.5 of an inch for margins from each dimension
        ' Also remember to conversion factor = pixels per inch
        If cmbOrientation.SelectedItem = "Landscape" And cmbPaperSize.SelectedItem = "A4" Then
            iWidth = (11.7 - C_LEFT_MARGIN / 100 - C_RIGHT_MARGIN / 100) * C_DPI
            iHeight = (8.3 - C_TOP_MARGIN / 100 - C_BOTTOM_MARGIN / 100) * C_DPI
        ElseIf cmbOrientation.SelectedItem = "Landscape" And cmbPaperSize.SelectedItem = "Letter" Then
            iWidth = (11 - C_LEFT_MARGIN / 100 - C_RIGHT_MARGIN / 100) * C_DPI
            iHeight = (8.5 - C_TOP_MARGIN / 100 - C_BOTTOM_MARGIN / 100) * C_DPI
        ElseIf cmbOrientation.SelectedItem = "Portrait" And cmbPaperSize.SelectedItem = "A4" Then
            iWidth = (8.3 - C_LEFT_MARGIN / 100 - C_RIGHT_MARGIN / 100) * C_DPI
            iHeight = (11.7 - C_TOP_MARGIN / 100 - C_BOTTOM_MARGIN / 100) * C_DPI
        Else
            iWidth = (8.5 - C_LEFT_MARGIN / 100 - C_RIGHT_MARGIN / 100) * C_DPI
            iHeight = (11 - C_TOP_MARGIN / 100 - C_BOTTOM_MARGIN / 100) * C_DPI
        End If
        picMap.Size = New Size(CInt(iWidth), CInt(iHeight))
    End Sub

    ''' <summary>
    ''' Arms placement only when there is an image and a run code; the label itself is created on
    ''' the next MouseUp.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If picMap.Image Is Nothing Then
            Exit Sub
        End If
        If CType(cmbRunCode.SelectedIndex, Integer) < 0 Then
            Exit Sub
        End If
        bMouseDown = True
        '----- Set focus to the scroll panel incase user got to Save button
        scrollPanel.Focus()
    End Sub

    Private Sub picMap_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picMap.MouseMove
        'The label is always shown while the moue is down
        If bMouseDown Then
            txtCell.Visible = True
            ' Converts the picture-relative mouse position to form coordinates by adding the panel
            ' offsets and subtracting the scroll, then adds 5 pixels so the box sits beside the
            ' cursor.
            txtCell.Location = New Point(e.X + Me.PanelMain.Location.X + PanelPic.Location.X - CInt(scrollPanel.HorizontalScroll.Value) + 5, e.Y + Me.PanelMain.Location.Y + PanelPic.Location.Y - CInt(scrollPanel.VerticalScroll.Value) + 5)
        Else
            txtCell.Visible = False
        End If
    End Sub

    Private Sub cmbRunCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRunCode.SelectedIndexChanged
        ' txtCell carries the text and run number (or timestamp value) that MouseUp copies onto
        ' the new label.
        txtCell.Text = CType(cmbRunCode.SelectedItem, comboPair).Description
        txtCell.Tag = CType(cmbRunCode.SelectedItem, comboPair).Value
    End Sub

    ''' <summary>
    ''' Handles both the panel and the picture. The flag is cleared first, so only one label is
    ''' created per btnAdd press; the location uses the event position, panel offset, scroll and a
    ''' fixed 10/15 nudge.
    ''' </summary>
    Private Sub picMap_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles scrollPanel.MouseUp, picMap.MouseUp
        If Not bMouseDown Then
            Exit Sub
        Else
            bMouseDown = False
        End If

        Dim Label_editLab As New Label
        With Label_editLab
            .Location = New Point(e.X - Me.PanelMain.Location.X + 10 - CInt(scrollPanel.HorizontalScroll.Value), e.Y - Me.PanelMain.Location.Y + 15 - CInt(scrollPanel.VerticalScroll.Value))
            .AutoSize = True
            .Font = New Font("Arial", CSng(cmbFontSize.SelectedItem), FontStyle.Regular)
            .Text = txtCell.Text
            .Tag = txtCell.Tag
            .Name = "xxx" & .Name
        End With
        AddHandler Label_editLab.Click, AddressOf pr_label_click
        scrollPanel.Controls.Add(Label_editLab)
        picMap.SendToBack()
        txtCell.Visible = False
    End Sub

    ''' <summary>
    ''' Fills listMap with all map names in sorted order; the reader is closed before the list is
    ''' filled.
    ''' </summary>
    Private Sub pr_load_view()
        'load the list of run maps
        Dim larmaps As New ArrayList

        listMap.Items.Clear()
        Dim lRS As OleDb.OleDbDataReader
        lRS = fn_select("select rm_name from tblrunmap order by 1")
        Do While lRS.Read
            larmaps.Add(lRS("rm_name"))
        Loop
        lRS.Close()
        Dim lMap As String
        For Each lMap In larmaps
            listMap.Items.Add(lMap)
        Next
    End Sub

    ''' <summary>
    ''' Each selection reloads the whole map and its occupancy.
    ''' </summary>
    Private Sub listMap_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listMap.SelectedIndexChanged
        picMap.Visible = True
        lblNoMapsDefined.Visible = False
        Call pr_load_map()
    End Sub

    Private Sub pr_load_map()
        Dim lRS As OleDb.OleDbDataReader
        If listMap.SelectedIndex < 0 Then
            Exit Sub
        End If
        'initialise the scroll bars
        scrollPanel.HorizontalScroll.Value = 0
        scrollPanel.VerticalScroll.Value = 0

        ' The key is looked up by name; btnOK's duplicate check keeps names unique.
        lRS = fn_select("select rm_no from tblrunmap where rm_name='" & fn_Quotes(CStr(listMap.SelectedItem)) & "'")
        lRS.Read()
        pKey = CInt(lRS("rm_no"))
        lRS.Close()
        pr_load_edit()
        pr_load_map_data()
    End Sub

    ''' <summary>
    ''' Refills the labels for the new date on the map already loaded.
    ''' </summary>
    Private Sub dtpDate_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpDate.EditValueChanged
        pr_load_map_data()
    End Sub

    ''' <summary>
    ''' Matches bookings with status '', V or O whose run occupancy falls on the chosen date,
    ''' skipping rows where ro_gap is 'Y'. Each label is cleared and hidden, then shown only if some
    ''' entry shares its run number. Several pets in one run are joined by the separator: "Pet1
    ''' (Breed1)  Pet2  (Breed2)" on Same Line with breeds on.
    ''' </summary>
    Private Sub pr_load_map_data()
        'Load the appropriate data given the run map selected and given the start date of the booking which was selected.
        Dim lrs As OleDb.OleDbDataReader
        arPets.Clear()
        arBreeds.Clear()
        lrs = fn_select("select ro_run_no, pet_name, breed_desc from tblpet, tblbreed, tblrunoccupancy, tblbooking, tblbookingitem where bk_no = bi_bk_no and bk_status in ('','V','O') and bi_pet_no = pet_no and pet_breed_no = breed_no and ro_bk_no = bk_no and ro_pet_no = pet_no and ro_gap <> 'Y' and ro_date = " & fn_SQLdate(dtpDate.DateTime))

        Do While lrs.Read
            arPets.Add(New comboPair(lrs("ro_run_no"), CStr(lrs("pet_name"))))
            arBreeds.Add(lrs("breed_desc"))
        Loop
        lrs.Close()
        'add in the timestamp item
        arPets.Add(New comboPair(C_TIMESTAMP_VALUE, String.Format("{0:dd MMMM yyyy HH:mm}", DateAndTime.Now)))
        Dim sAddEntry As String
        ' "Same Line" joins entries with two spaces; any other format puts each one on a new line.
        If cmbFormat.SelectedItem = "Same Line" Then
            sAddEntry = "  "
        Else
            sAddEntry = vbNewLine
        End If

        For Each lLabel As Control In scrollPanel.Controls
            If Mid(lLabel.Name, 1, 3) = "xxx" Then
                lLabel.Text = ""
                lLabel.Visible = False
                lLabel.Height = txtCell1.Height
                For x As Integer = 0 To arPets.Count - 1
                    If lLabel.Tag = CType(arPets(x), comboPair).Value Then
                        If lLabel.Text <> "" Then
                            lLabel.Text = lLabel.Text & sAddEntry & CType(arPets(x), comboPair).Description
                        Else
                            lLabel.Text = CType(arPets(x), comboPair).Description
                            lLabel.Visible = True
                        End If
                        ' The index check skips the timestamp entry, which has no matching breed.
                        If chkBreed.Checked AndAlso x < arBreeds.Count Then
                            lLabel.Text = lLabel.Text & sAddEntry & "(" & arBreeds(x) & ")"
                        End If
                    End If
                Next
            End If
        Next lLabel

    End Sub

    ''' <summary>
    ''' Sets a MemoEdit's height to fit its text: the content height is computed for the current
    ''' text width, then widened to full control bounds including borders, and applied only if it
    ''' differs.
    ''' </summary>
    Private Sub SizeMemoEdit(ByVal me1 As DevExpress.XtraEditors.MemoEdit)
        Dim viewInfo As MemoEditViewInfo = TryCast(me1.GetViewInfo(), MemoEditViewInfo)
        ' Calculate the new height of the MemoEdit according to the text contained by it. 
        ' The resulting value is based on the editing control bounds. 
        ' The calculated height also includes the heights of the MemoEdit borders. 

        'using the memoedit
        Dim cache As New GraphicsCache(me1.CreateGraphics())
        Dim calculatedHeight As Integer = CType(viewInfo, IHeightAdaptable).CalcHeight(cache, viewInfo.MaskBoxRect.Width)

        ' Convert the bounds of the rectangle occupied by the MemoEdit content area 
        ' to the entire control bounds. The resulting rectangle includes 
        ' the MemoEdit borders. 
        Dim editBounds As New ObjectInfoArgs()
        editBounds.Bounds = New Rectangle(0, 0, viewInfo.ClientRect.Width, calculatedHeight)
        Dim bounds As Rectangle = viewInfo.BorderPainter.CalcBoundsByClientRectangle(editBounds)
        cache.Dispose()
        ' Set the control heigth according to the calculated value. 
        If bounds.Height <> me1.Height Then
            me1.Height = bounds.Height
        End If
    End Sub

    ''' <summary>
    ''' Preview, Print and PrintNow differ only in the mode passed to pr_print_map.
    ''' </summary>
    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        pr_print_map("Preview")
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        pr_print_map("Print")
    End Sub

    Private Sub btnPrintNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintNow.Click
        pr_print_map("PrintNow")
    End Sub

    ''' <summary>
    ''' Builds a one-band report whose picture box fills the page inside the margins, and draws the
    ''' label texts onto a copy of the map. Each label position is scaled from picMap to the
    ''' printable area and then reduced by 1.5%: with both widths at 1000, X 400 becomes 394.
    ''' </summary>
    Private Sub pr_print_map(ByVal ip_mode As String)
        'Create a memory object that holds the relevant image on each run map
        If picMap.Image Is Nothing Then Exit Sub

        rep = New XtraReport
        If cmbPaperSize.SelectedItem = "A4" Then
            rep.PaperKind = PaperKind.A4
        Else
            rep.PaperKind = PaperKind.Letter
        End If
        If cmbOrientation.SelectedItem = "Landscape" Then
            rep.Landscape = True
        Else
            rep.Landscape = False
        End If

        rep.Margins = New System.Drawing.Printing.Margins(C_LEFT_MARGIN, C_RIGHT_MARGIN, C_TOP_MARGIN, C_BOTTOM_MARGIN)

        rep.Bands.Clear()
        Dim mainband As New DetailBand
        rep.Bands.Add(mainband)

        Dim pic As New DevExpress.XtraReports.UI.XRPictureBox
        pic.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage

        pic.LocationF = New PointF(0, 0)
        Dim oSizeWidth As Double = rep.PageSize.Width - rep.Margins.Left - rep.Margins.Right
        Dim oSizeHeight As Double = rep.PageSize.Height - rep.Margins.Top - rep.Margins.Bottom

        pic.SizeF = New SizeF(CSng(oSizeWidth), CSng(oSizeHeight))
        'Create the image
        Dim sglLeft As Double = -1.5
        Dim sglTop As Double = -1.5
        Dim lbrush As New SolidBrush(Color.Black)
        ' Drawing happens on a resized copy, so the on-screen picture stays unchanged.
        Dim bitmap As Bitmap = New Bitmap(picMap.Image, picMap.Size)
        Dim gr As Graphics = Graphics.FromImage(bitmap)


        For Each lLabel As Control In scrollPanel.Controls
            ' Empty labels are unoccupied runs hidden by pr_load_map_data, so they are not drawn.
            If Mid(lLabel.Name, 1, 3) = "xxx" And lLabel.Text <> "" Then
                Dim sngConvertedX As Double = ((lLabel.Location.X + scrollPanel.HorizontalScroll.Value) * oSizeWidth / picMap.Width)
                Dim sngConvertedY As Double = ((lLabel.Location.Y + scrollPanel.VerticalScroll.Value) * oSizeHeight / picMap.Height)
                sngConvertedX = sngConvertedX + (sglLeft * sngConvertedX / 100)
                sngConvertedY = sngConvertedY + (sglTop * sngConvertedY / 100)
                gr.DrawString(lLabel.Text, New Font("Arial", CSng(cmbFontSize.SelectedItem), FontStyle.Regular), lbrush, New PointF(CSng(sngConvertedX), CSng(sngConvertedY)))

            End If
        Next

        'Finally create a memory stream to put the encoded image into
        Dim stream As New MemoryStream()
        bitmap.Save(stream, System.Drawing.Imaging.ImageFormat.Png)
        pic.Image = Image.FromStream(stream)
        gr.Dispose()
        bitmap.Dispose()
        mainband.Controls.Add(pic)
        ' Preview opens the viewer, Print shows the printer dialog, and any other mode prints
        ' straight away.
        If ip_mode = "Preview" Then
            rep.ShowPreview()
        ElseIf ip_mode = "Print" Then
            rep.PrintDialog()
        Else
            rep.Print()
        End If

    End Sub

    Private Sub cmbFormat_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFormat.SelectedIndexChanged
        ' Without any maps there is nothing loaded to refresh.
        If listMap.Items.Count = 0 Then
            Exit Sub
        End If
        pr_load_map_data()
    End Sub

    Private Sub chkBreed_CheckedChanged(sender As Object, e As EventArgs) Handles chkBreed.CheckedChanged
        ' Same guard as for the format combo; the breed toggle only changes label text.
        If listMap.Items.Count = 0 Then
            Exit Sub
        End If
        pr_load_map_data()
    End Sub
End Class
End Namespace
