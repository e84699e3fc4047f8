' Provides the dialog for designing a collar or label layout as a grid of 18 label cells, each
' holding a field name or a "Text=" literal with its own font size. A caller opens it through one
' of the ShowDialog overloads, which set the action, type and key before the form loads. Load uses
' those values to set captions and, for "Modify", to fill the grid from the database.
' Double-clicking a cell places the selected field there, and OK writes the description, default
' flag and every filled cell in one transaction.
Namespace PA
Public Class frmXCollar

    ''' <summary>
    ''' Indexed 1 to 18 to match the cell numbers used as cf_position; btnOK_Click fills both arrays
    ''' through pr_build_collarfields_list and reads only positions 1 to 18.
    ''' </summary>
    Dim aFields(18) As String
    Dim aSizes(18) As Integer

    ''' <summary>
    ''' Only the value "Modify" selects the update and load paths; any other value is treated as a
    ''' new design.
    ''' </summary>
    Dim pAction As String
    Dim pKey As Integer
    Dim pType As String

    ''' <summary>
    ''' Opens for a new design: pKey stays -1 until btnOK_Click inserts the tblcollar row and reads
    ''' its identity.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal ipAction As String, ByVal ipType As String) As Windows.Forms.DialogResult

        pAction = ipAction
        pType = ipType
        pKey = -1
        Return MyBase.ShowDialog()

    End Function

    ''' <summary>
    ''' Opens for an existing design, whose collar_no in ipKey is used to load and later overwrite
    ''' it.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal ipAction As String, ByVal ipType As String, ByVal ipKey As Integer) As Windows.Forms.DialogResult

        pAction = ipAction
        pType = ipType
        pKey = ipKey
        Return MyBase.ShowDialog()

    End Function

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Dim a As Integer
        Dim [default] As String

        ' check we have entered a collar description
        If txtCollar.Text = "" Then
            MsgBox("Please enter a description for the design.", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' build up collar fields
        pr_build_collarfields_list(Me.panel, aFields, aSizes)

        ' set default
        [default] = IIf(chkDefault.Checked, "Y", "")

        ' update data
        pr_begin_transaction()

        ' Modify deletes every existing field row for this design and then reinserts from the
        ' grid, so cells cleared in the grid disappear from the table.
        If pAction = "Modify" Then
            fn_sql_write("update tblcollar set collar_desc='" & fn_Quotes(txtCollar.Text) & "', collar_default='" & [default] & "' where collar_no = " & CStr(pKey))
            fn_sql_write("delete from tblcollarfields where cf_collar_no=" & CStr(pKey))
        Else
            fn_sql_write("insert into tblcollar (collar_desc, collar_default, collar_type) values ('" & fn_Quotes(txtCollar.Text) & "','" & [default] & "','" & fn_Quotes(pType) & "')")
            ' The new identity must be read before the field rows are written, because they
            ' reference it through cf_collar_no.
            pKey = fn_GetIdentity()
        End If

        For a = 1 To 18
            ' Empty cells get no row; the cell index becomes cf_position, so aFields(5) is stored
            ' at position 5.
            If aFields(a) <> "" Then
                fn_sql_write("insert into tblcollarfields (cf_collar_no, cf_desc, cf_position, cf_fontsize) values (" & CStr(pKey) & ",'" & fn_Quotes(aFields(a)) & "'," & CStr(a) & "," & CStr(aSizes(a)) & ")")
            End If
        Next

        If [default] = "Y" Then
            ' Clears the flag on every other design of the same type, excluding this key, so after
            ' commit this is the only default among designs of its type.
            fn_sql_write("update tblcollar set collar_default='' where collar_default='Y' and collar_type='" & fn_Quotes(pType) & "' and collar_no<>" & CStr(pKey))
        End If

        pr_commit_transaction()

        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub cmbField_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbField.SelectedIndexChanged

        Dim lblctl As Control

        ' enable text box if selected
        If cmbField.SelectedItem = "<Text>" Then
            cmbText.Visible = True
            lblInstructions.Text = "(enter text and a font size then double click on a cell to add/modify)"
            cmbText.Properties.Items.Clear()
            For Each lblctl In Me.panel.Controls
                If Mid(lblctl.Name, 1, 3) = "lbl" Then
                    If Mid(lblctl.Text, 1, 5) = "Text=" Then
                        cmbText.Properties.Items.Add(Mid(lblctl.Text, 6))
                    End If
                End If
            Next lblctl
        Else
            cmbText.Visible = False
            lblInstructions.Text = "(select a field and a font size then double click on a cell to add/modify/remove)"
        End If

    End Sub

    Private Sub frmXCollar_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Layout state is saved before the form disposes itself on close.
        pr_save_form(Me)

        Me.Dispose()

    End Sub

    Private Sub frmCollar_Load(sender As Object, e As EventArgs) Handles Me.Load

        Dim ctl As Control

        pr_load_form(Me)

        ' Type "C" means collar; any other type is shown as a label.
        If pType = "C" Then
            Me.Text = "Edit Collar"
            chkDefault.Text = "Set as default collar"
        Else
            Me.Text = "Edit Label"
            chkDefault.Text = "Set as default label"
        End If

        pr_version(Me)

        ' default font
        cmbFont.SelectedIndex = 0

        pr_load_fields()

        ' clear designed 
        For Each ctl In panel.Controls
            CType(ctl, DevExpress.XtraEditors.LabelControl).Text = ""
        Next

        ' load data
        If pAction = "Modify" Then
            pr_load_data()
        End If

    End Sub

    Private Sub pr_load_fields()

        ' "<Empty>" clears a cell and "<Text>" switches to literal text; the remaining entries are
        ' placed as field names.
        cmbField.Properties.Items.Clear()
        cmbField.Properties.Items.Add("<Empty>")
        cmbField.Properties.Items.Add("<Text>")
        cmbField.Properties.Items.Add("Pet Name")
        cmbField.Properties.Items.Add("Pet ID")
        cmbField.Properties.Items.Add("Pet Breed")
        cmbField.Properties.Items.Add("Pet Colour")
        cmbField.Properties.Items.Add("Pet D.O.B.")
        cmbField.Properties.Items.Add("Pet Age")
        cmbField.Properties.Items.Add("Pet Warning")
        cmbField.Properties.Items.Add("Pet Sex")
        cmbField.Properties.Items.Add("Pet Neutered")
        cmbField.Properties.Items.Add("Pet In Season")
        cmbField.Properties.Items.Add("Pet Microchip")
        cmbField.Properties.Items.Add("Vet Name")
        cmbField.Properties.Items.Add("Vet Phone")
        cmbField.Properties.Items.Add("Owner Full Name")
        cmbField.Properties.Items.Add("Owner Surname")
        cmbField.Properties.Items.Add("Owner ID")
        cmbField.Properties.Items.Add("Owner Address 1")
        cmbField.Properties.Items.Add("Owner Address 2")
        cmbField.Properties.Items.Add("Owner Address 3")
        cmbField.Properties.Items.Add("Owner Address 4")
        cmbField.Properties.Items.Add("Owner Address 5")
        cmbField.Properties.Items.Add("Owner Postcode")
        cmbField.Properties.Items.Add("Owner Home Phone")
        cmbField.Properties.Items.Add("Owner Work Phone")
        cmbField.Properties.Items.Add("Owner Mobile")
        cmbField.Properties.Items.Add("Owner Mobile2")
        cmbField.Properties.Items.Add("Owner Email")
        cmbField.Properties.Items.Add("Owner Email2")
        cmbField.Properties.Items.Add("Owner Warning")
        cmbField.Properties.Items.Add("Owner Contact1 Name")
        cmbField.Properties.Items.Add("Owner Contact1 Phone")
        cmbField.Properties.Items.Add("Owner Contact2 Name")
        cmbField.Properties.Items.Add("Owner Contact2 Phone")

    End Sub

    Private Sub pr_load_data()

        Dim data As OleDb.OleDbDataReader

        ' Expects exactly one row for pKey; Read is called once and its result is not checked.
        data = fn_select("select * from tblcollar where collar_no=" & CStr(pKey))

        data.Read()
        txtCollar.Text = data.Item("collar_desc")
        chkDefault.Checked = IIf(data.Item("collar_default") = "Y", True, False)
        data.Close()

        ' Fills the panel cells from the design's stored field rows.
        pr_load_collar_fields(pKey, Me.panel)

    End Sub

    Private Sub lbl_DoubleClick(sender As Object, e As EventArgs) Handles lbl18.DoubleClick, lbl17.DoubleClick, lbl16.DoubleClick, lbl15.DoubleClick, lbl14.DoubleClick, lbl13.DoubleClick, lbl12.DoubleClick, lbl11.DoubleClick, lbl10.DoubleClick, lbl9.DoubleClick, lbl8.DoubleClick, lbl7.DoubleClick, lbl6.DoubleClick, lbl5.DoubleClick, lbl4.DoubleClick, lbl3.DoubleClick, lbl2.DoubleClick, lbl1.DoubleClick

        ' All 18 cells share this handler; the sender is the LabelControl that was double-clicked.
        pr_doubleclick(sender)

    End Sub

    Private Sub pr_doubleclick(lbl As DevExpress.XtraEditors.LabelControl)

        ' The cell number decides alignment: 1, 4, 7, 10, 13, 16 are left, 2, 5, 8, 11, 14, 17
        ' centre, and the rest right, so lbl5 gives 2.
        Dim act As Integer ' 1=left, 2=center, 3=right

        ' find align
        act = 3
        If lbl.Name = "lbl1" Or lbl.Name = "lbl4" Or lbl.Name = "lbl7" Or lbl.Name = "lbl10" Or lbl.Name = "lbl13" Or lbl.Name = "lbl16" Then
            act = 1
        ElseIf lbl.Name = "lbl2" Or lbl.Name = "lbl5" Or lbl.Name = "lbl8" Or lbl.Name = "lbl11" Or lbl.Name = "lbl14" Or lbl.Name = "lbl17" Then
            act = 2
        End If

        ' add
        If cmbField.SelectedItem = "<Empty>" Then
            lbl.Text = ""
        Else
            ' Before placing the field, any cell in the same alignment group already showing it is
            ' cleared, so a field appears once per group; literal text never matches "<Text>" and
            ' is not cleared this way.
            If act = 1 Then
                If lbl1.Text = cmbField.SelectedItem Then lbl1.Text = ""
                If lbl4.Text = cmbField.SelectedItem Then lbl4.Text = ""
                If lbl7.Text = cmbField.SelectedItem Then lbl7.Text = ""
                If lbl10.Text = cmbField.SelectedItem Then lbl10.Text = ""
                If lbl13.Text = cmbField.SelectedItem Then lbl13.Text = ""
                If lbl16.Text = cmbField.SelectedItem Then lbl16.Text = ""
            ElseIf act = 2 Then
                If lbl2.Text = cmbField.SelectedItem Then lbl2.Text = ""
                If lbl5.Text = cmbField.SelectedItem Then lbl5.Text = ""
                If lbl8.Text = cmbField.SelectedItem Then lbl8.Text = ""
                If lbl11.Text = cmbField.SelectedItem Then lbl11.Text = ""
                If lbl14.Text = cmbField.SelectedItem Then lbl14.Text = ""
                If lbl17.Text = cmbField.SelectedItem Then lbl17.Text = ""
            Else
                If lbl3.Text = cmbField.SelectedItem Then lbl3.Text = ""
                If lbl6.Text = cmbField.SelectedItem Then lbl6.Text = ""
                If lbl9.Text = cmbField.SelectedItem Then lbl9.Text = ""
                If lbl12.Text = cmbField.SelectedItem Then lbl12.Text = ""
                If lbl15.Text = cmbField.SelectedItem Then lbl15.Text = ""
                If lbl18.Text = cmbField.SelectedItem Then lbl18.Text = ""
            End If
            If cmbField.SelectedItem = "<Text>" Then
                ' The prefix lets the save and text-list code tell literals apart from field
                ' names.
                lbl.Text = "Text=" & cmbText.SelectedItem
            Else
                lbl.Text = cmbField.SelectedItem
            End If

            ' set font
            lbl.Font = New System.Drawing.Font(lbl.Font.FontFamily, cmbFont.SelectedIndex * 4 + 8, lbl.Font.Style)
        End If

    End Sub

End Class
End Namespace
