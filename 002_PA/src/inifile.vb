' Persists per-form window placement and grid column layout in an XML settings document, held in
' memory in gIniDoc and stored as pa.xml in the data folder. Each value is a Control element with
' a Name attribute inside a Form element under a Forms root. fn_ini_read and pr_ini_write load the
' file on first use and create any missing Form or Control node on demand. pr_load_form and
' pr_load_grid read settings when a form or grid is set up, and pr_save_form and pr_save_grid
' write them back, each ending with pr_ini_savefile. Loading recovers from an unreadable file
' through a backup copy or a fresh blank document.
Imports DevExpress.XtraGrid.Views.Grid

Namespace PA
Module inifile
    ''' <summary>
    ''' Set by pr_ini_write and cleared after a successful save, so pr_ini_savefile writes the file
    ''' only when some write happened since the last save.
    ''' </summary>
    private bChanged as boolean = false

    ''' <summary>
    ''' Stays Nothing until the first fn_ini_read or pr_ini_write calls pr_ini_loadfile.
    ''' </summary>
    public gIniDoc As System.Xml.XmlDocument
    public sIniFile as string = ""

    private sub pr_form_controls(c as control)
    End Sub

    Sub pr_dump_form_controls(frm as form)
    end sub
    ''' <summary>
    ''' Restores the saved position and size of frm, then appends version details to its caption;
    ''' any conversion error inside the Try leaves the remaining placement unchanged.
    ''' </summary>
    Sub pr_load_form(frm As Form)

        Try
            common.pr_dump_screen("Enter", frm.Name, "", "")

            Dim sLoc As String
            Dim sSize As String

            ' sSize holds the saved Y here. If the top-left corner would be negative or at or
            ' beyond the primary screen width or height, the form goes to 0,0; e.g. X=2000 on a
            ' 1920-wide screen gives (0,0).
            sLoc = fn_ini_read(frm.Name, "locationX")
            If sLoc <> "" Then
                sSize = fn_ini_read(frm.Name, "locationY")
                If CDbl(sLoc) < 0 Or CDbl(sSize) < 0 Or CDbl(sLoc) >= My.Computer.Screen.Bounds.Size.Width Or CDbl(sSize) >= My.Computer.Screen.Bounds.Size.Height Then
                    frm.Location = New System.Drawing.Point(0, 0)
                Else
                    frm.Location = New System.Drawing.Point(CInt(sLoc), CInt(sSize))
                End If
            End If
            ' Width and height are applied only to sizable borders, so fixed-size forms keep their
            ' designed size.
            sLoc = fn_ini_read(frm.Name, "sizeWidth")
            If sLoc <> "" Then
                sSize = fn_ini_read(frm.Name, "sizeHeight")
                'Only set sizable forms
                If frm.FormBorderStyle = FormBorderStyle.Sizable Then
                    frm.Width = CInt(sLoc)
                    frm.Height = CInt(sSize)
                End If
            End If
        Catch ex As Exception
        End Try

        ' Outside the Try, so the caption is extended even when restoring placement failed.
        pr_version(frm)
        pr_dump_form_controls(frm)

    End Sub
    ''' <summary>
    ''' The caption becomes e.g. "Main (V1.2.3) - (Access 32-bit)" when gSQLServer is empty, "SQL"
    ''' otherwise; frmXDatabase gets " - (" with no database kind.
    ''' </summary>
    Sub pr_version(frm As Form)
        frm.Text = frm.Text & " (V" & fn_version() & ")"
        If frm.Name = "frmXDatabase" Then
            frm.Text = frm.Text & " - ("
        Else
            frm.Text = frm.Text & IIf(gSQLServer = "", " - (Access ", " - (SQL ")
        End If

        If System.Environment.Is64BitProcess Then
            frm.Text = frm.Text & "64-bit)"
        Else
            frm.Text = frm.Text & "32-bit)"
        End If
    End Sub
    Function fn_version() As String
        fn_version = Left(Application.ProductVersion, InStrRev(Application.ProductVersion, ".") - 1)
    End Function

    Sub pr_save_form(frm As Form)
        Try
            common.pr_dump_screen("Leave", frm.Name, "", "")
        Catch ex As Exception

        End Try

        ' A minimized form's Bounds are not its normal placement, so RestoreBounds are saved
        ' instead and the next pr_load_form reopens at the normal size.
        Dim rBounds As System.Drawing.Rectangle = frm.Bounds
        If frm.WindowState = FormWindowState.Minimized Then rBounds = frm.RestoreBounds
        pr_ini_write(frm.Name, "locationX", CStr(rBounds.X))
        pr_ini_write(frm.Name, "locationY", CStr(rBounds.Y))
        pr_ini_write(frm.Name, "sizeWidth", CStr(rBounds.Width))
        pr_ini_write(frm.Name, "sizeHeight", CStr(rBounds.Height))
        pr_ini_savefile()

    End Sub
    ''' <summary>
    ''' Keys are the view name, bktype, a suffix and the column name under the form's node, matching
    ''' pr_save_grid, so one view can keep separate layouts per bktype.
    ''' </summary>
    Sub pr_load_grid(frm As Form, v As GridView,Optional ByVal bktype As String = "")
        Dim i As Integer
        Dim sValue As String
        Dim x As Integer
        Dim bVisibleFound As Boolean

        ' Makes sure the Columns collection is filled before saved values are applied.
        v.GridControl.ForceInitialize()
        Try
            For i = 0 To v.Columns.Count - 1
                ' Lets saved widths narrower than the designed minimum take effect.
                v.Columns.Item(i).MinWidth = 0
                sValue = fn_ini_read(frm.Name, v.Name & bktype & "_" & v.Columns.Item(i).Name)
                If sValue <> "" Then v.Columns.Item(i).Width = CInt(sValue)
                sValue = fn_ini_read(frm.Name, v.Name & bktype & "_index_" & v.Columns.Item(i).Name)
                ' Tag temporarily holds the saved VisibleIndex: -2 means nothing saved, and a
                ' saved -1 (a hidden column) hides the column in the next loop.
                v.Columns.Item(i).Tag = -2
                If sValue <> "" Then v.Columns.Item(i).Tag = sValue
                sValue = fn_ini_read(frm.Name, v.Name & bktype & "_tabstop_" & v.Columns.Item(i).Name)
                If sValue <> "" Then v.Columns.Item(i).OptionsColumn.TabStop = IIf(sValue = "True", True, False)
                sValue = fn_ini_read(frm.Name, v.Name & bktype & "_preview_" & v.Columns.Item(i).Name)
                If sValue <> "" Then v.Columns.Item(i).OptionsColumn.ShowInExpressionEditor = IIf(sValue = "True", True, False)
            Next
            ' For each position i the first column whose saved index equals i gets VisibleIndex i,
            ' so saved indexes 1, -1, 0 for A, B, C put C first, A second and hide B.
            For i = 0 To v.Columns.Count - 1
                If v.Columns.Item(i).Tag = -1 Then v.Columns.Item(i).Visible = False
                For x = 0 To v.Columns.Count - 1
                    If v.Columns.Item(x).Tag = i Then
                        v.Columns.Item(x).VisibleIndex = i
                        Exit For
                    End If
                Next
            Next
            'So that if all columns have somehow been turned off, then turn them all back on!
            'So you can access the root grid through the customisation menu
            bVisibleFound = False
            For i = 0 To v.Columns.Count - 1
                If v.Columns.Item(i).Visible Then
                    bVisibleFound = True
                    Exit For
                End If
            Next
            ' Only columns offered in the customization form are shown again.
            If Not bVisibleFound Then
                For i = 0 To v.Columns.Count - 1
                    If v.Columns.Item(i).OptionsColumn.ShowInCustomizationForm Then v.Columns.Item(i).Visible = True
                Next
            End If
            'Also force the status column to be visible
            For i = 0 To v.Columns.Count - 1
                If v.Columns.Item(i).Caption = "Status" Then
                    v.Columns.Item(i).Visible = True
                    Exit For
                End If
            Next

            Dim c As String
            ' Sort entries are read by position: sortix_i names the column and sortorder_i holds
            ' the numeric ColumnSortOrder; names matching no column are skipped.
            c = fn_ini_read(frm.Name, v.Name & bktype & "_sortcount")
            If c <> "" Then
                For i = 0 To CInt(c) - 1
                    sValue = fn_ini_read(frm.Name, v.Name & bktype & "_sortix_" & CStr(i))
                    If sValue <> "" Then
                        For x = 0 To v.Columns.Count - 1
                            If v.Columns.Item(x).Name = sValue Then
                                sValue = fn_ini_read(frm.Name, v.Name & bktype & "_sortorder_" & CStr(i))
                                If sValue <> "" Then v.Columns.Item(x).SortOrder = CInt(sValue)
                                Exit For
                            End If
                        Next
                    End If
                Next
            End If

            ' viewDaily keeps its own styling; the scheme is also skipped if any earlier step
            ' threw, since the whole body shares one Try.
            If v.Name <> "viewDaily" Then gScheme.LoadScheme(gGridStyle, v)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Writes the keys that pr_load_grid reads; a hidden column saves VisibleIndex -1, which
    ''' reloads as hidden.
    ''' </summary>
    Sub pr_save_grid(frm As Form, v As GridView,Optional ByVal bktype As String = "")
        Dim i As Integer

        For i = 0 To v.Columns.Count - 1
            pr_ini_write(frm.Name, v.Name & bktype & "_" & v.Columns.Item(i).Name, CStr(v.Columns.Item(i).Width))
            pr_ini_write(frm.Name, v.Name & bktype & "_index_" & v.Columns.Item(i).Name, CStr(v.Columns.Item(i).VisibleIndex))
            pr_ini_write(frm.Name, v.Name & bktype & "_tabstop_" & v.Columns.Item(i).Name, CStr(v.Columns.Item(i).OptionsColumn.TabStop))
            pr_ini_write(frm.Name, v.Name & bktype & "_preview_" & v.Columns.Item(i).Name, CStr(v.Columns.Item(i).OptionsColumn.ShowInExpressionEditor))
        Next

        ' The count is always written, even zero, so a reload reads exactly this many
        ' sortix/sortorder pairs.
        pr_ini_write(frm.Name, v.Name & bktype & "_sortcount", CStr(v.SortedColumns.Count))
        For i = 0 To v.SortedColumns.Count - 1
            pr_ini_write(frm.Name, v.Name & bktype & "_sortix_" & CStr(i), v.SortedColumns.Item(i).Name)
            pr_ini_write(frm.Name, v.Name & bktype & "_sortorder_" & CStr(i), CStr(CInt(v.SortedColumns.Item(i).SortOrder)))
        Next
        pr_ini_savefile()

    End Sub
    ''' <summary>
    ''' Produces an indented document with an empty Forms root, which the read and write functions
    ''' use as DocumentElement.
    ''' </summary>
    Private Sub pr_create_blank_xml_file(ByVal sFile As String)
        Dim xmlw As System.Xml.XmlWriter
        Dim xmlset As New System.Xml.XmlWriterSettings

        xmlset.Indent = True
        xmlw = System.Xml.XmlWriter.Create(sFile, xmlset)

        With xmlw
            .WriteStartDocument()
            .WriteStartElement("Forms")
            .WriteEndElement()
            .WriteEndDocument()
            .Close()
        End With
    End Sub
    Private Sub pr_ini_loadfile()
		Dim sf as string = common.fn_folder("data") & "\pa.xml"

        gIniDoc = New Xml.XmlDocument

        If Not IO.File.Exists(sf) Then
            pr_create_blank_xml_file(sf)
        End If

        Dim sbackup as object = common.fn_folder("data") & "\pa_backup.xml"

        ' If pa.xml will not parse, it is kept as pa_error_ plus a yyyyMMdd_HHmmss timestamp,
        ' replaced by pa_backup.xml or a blank file and loaded again; if that also fails the user
        ' is told and a blank file is used.
        Try
            gIniDoc.Load(sf)
        Catch ex As Exception
            Dim errfile As String = common.fn_folder("data") & string.Format("\pa_error_{0:yyyyMMdd_HHmmss}.xml", Now)
            IO.File.Copy(sf, errfile)
            IO.File.Delete(sf)
            If IO.File.Exists(sbackup) Then
                IO.File.Copy(sbackup, sf)
            Else
                pr_create_blank_xml_file(sf)
            End If

            'reload
            Try
                gIniDoc.Load(sf)
            Catch ex2 As Exception
                'corrupt backup file?
                MsgBox("Failed to load your screen/colour settings. Resetting back to defaults.", MsgBoxStyle.Exclamation)
                IO.File.Delete(sf)
                pr_create_blank_xml_file(sf)
                gIniDoc.Load(sf)
            End Try

        End Try

        'save backup copy of the file
        'but check it's working first
        Dim m_xmld As System.Xml.XmlDocument
        ' The backup is refreshed only after the current file parses in a separate document, so a
        ' file that fails to parse never replaces the backup.
        m_xmld = New Xml.XmlDocument
        Try
            m_xmld.Load(sf)
            If IO.File.Exists(sbackup) Then IO.File.Delete(sbackup)
            IO.File.Copy(sf, sbackup)
        Catch ex As Exception

        End Try

    End Sub
    Public Sub pr_ini_savefile()

        Try
            ' Errors are swallowed and bChanged stays true, so a later call tries the save again.
            If Not bchanged Then Exit Sub
            gIniDoc.Save(common.fn_folder("data") & "\pa.xml")
            bchanged = false
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Returns the text of the matching Control node, or "" when the key is new or anything fails.
    ''' Missing Form and Control nodes are appended empty as a side effect without setting bChanged,
    ''' so they reach disk only with a later save after a write.
    ''' </summary>
    Function fn_ini_read(sForm As String, sName As String) As String
        Try
            If gIniDoc Is Nothing Then pr_ini_loadfile()

            Dim element As System.Xml.XmlNode
            Dim valueNode As System.Xml.XmlNode

            element = gIniDoc.SelectSingleNode("/Forms/Form[@Name='" & sForm & "']")
            If element Is Nothing Then
                Dim sEnv As String = System.Environment.NewLine
                Dim xmlString As String = "<Form Name='" & sForm & "'>" & sEnv & "</Form>" & sEnv
                Dim xmlDocFrag As System.Xml.XmlDocumentFragment = gIniDoc.CreateDocumentFragment
                xmlDocFrag.InnerXml = xmlString
                Dim root As System.Xml.XmlNode = gIniDoc.DocumentElement
                ' element refers to the newly appended Form node.
                element = root.AppendChild(xmlDocFrag)
            End If
            valueNode = element.SelectSingleNode("Control[@Name='" & sName & "']")
            If valueNode Is Nothing Then
                Dim sEnv As String = System.Environment.NewLine
                Dim xmlString As String = "<Control Name='" & sName & "'>" & sEnv & "</Control>" & sEnv
                Dim xmlDocFrag As System.Xml.XmlDocumentFragment = gIniDoc.CreateDocumentFragment
                xmlDocFrag.InnerXml = xmlString
                valueNode = element.AppendChild(xmlDocFrag)
                ' Clears the newline placed inside the new Control, so a new key reads as "".
                valueNode.InnerText = ""
            End If

            fn_ini_read = valueNode.InnerText
        Catch ex As Exception
            fn_ini_read = ""
        End Try
    End Function
    ''' <summary>
    ''' The address of an outside service: the Global ini value sName, or sDefault when none is set.
    ''' </summary>
    Function fn_service_url(sName As String, sDefault As String) As String
        Dim sUrl As String = fn_ini_read("Global", sName)
        Return If(sUrl = "", sDefault, sUrl)
    End Function
    ''' <summary>
    ''' Uses the same find-or-create lookup as fn_ini_read, then sets the text and marks the
    ''' document changed even when the value is unchanged; nothing reaches disk until
    ''' pr_ini_savefile.
    ''' </summary>
    Sub pr_ini_write(sForm As String, sName As String, sValue As String)
        Try
            If gIniDoc Is Nothing Then pr_ini_loadfile()

            Dim element As System.Xml.XmlNode
            Dim valueNode As System.Xml.XmlNode

            element = gIniDoc.SelectSingleNode("/Forms/Form[@Name='" & sForm & "']")
            If element Is Nothing Then
                Dim sEnv As String = System.Environment.NewLine
                Dim xmlString As String = "<Form Name='" & sForm & "'>" & sEnv & "</Form>" & sEnv
                Dim xmlDocFrag As System.Xml.XmlDocumentFragment = gIniDoc.CreateDocumentFragment
                xmlDocFrag.InnerXml = xmlString
                Dim root As System.Xml.XmlNode = gIniDoc.DocumentElement
                element = root.AppendChild(xmlDocFrag)
            End If
            valueNode = element.SelectSingleNode("Control[@Name='" & sName & "']")
            If valueNode Is Nothing Then
                Dim sEnv As String = System.Environment.NewLine
                Dim xmlString As String = "<Control Name='" & sName & "'>" & sEnv & "</Control>" & sEnv
                Dim xmlDocFrag As System.Xml.XmlDocumentFragment = gIniDoc.CreateDocumentFragment
                xmlDocFrag.InnerXml = xmlString
                valueNode = element.AppendChild(xmlDocFrag)
                valueNode.InnerText = ""
            End If

            valueNode.InnerText = sValue
            bChanged = true
        Catch ex As Exception
        End Try

    End Sub
End Module

End Namespace
