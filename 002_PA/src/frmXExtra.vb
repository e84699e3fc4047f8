Namespace PA
''' <summary>
''' Adds or modifies the extra charge held in common.gExtra. The caller reads gExtra after OK; with a
''' count (batch extras) the title says how many pets it is for.
''' </summary>
Public Class frmXExtra
    Dim pAction As String
    Dim iCount As Integer

    Public Overloads Function ShowDialog(ByVal ipAction As String) As DialogResult
        Return ShowDialog(ipAction, 0)
    End Function

    Public Overloads Function ShowDialog(ByVal ipAction As String, ByVal ipCount As Integer) As DialogResult
        pAction = ipAction
        iCount = ipCount
        Return MyBase.ShowDialog()
    End Function

    Private Sub frmXExtra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim rdr As OleDb.OleDbDataReader

        pr_load_form(Me)

        cmbDesc.Properties.Items.Clear()
        rdr = fn_select("select ex_desc, ex_net_amt, ex_vat_percentage, ex_vat2_percentage from tblextra order by ex_desc")
        Do While rdr.Read
            cmbDesc.Properties.Items.Add(New comboPair(New Object() {rdr("ex_net_amt"), rdr("ex_vat_percentage"), rdr("ex_vat2_percentage")}, rdr("ex_desc").ToString))
        Loop
        rdr.Close()

        If pAction = "Modify" Then
            Me.Text = "Modify Extra"
            cmbDesc.Text = gExtra.sDesc
            spinPrice.Value = gExtra.dPrice
            spinQuantity.Value = gExtra.iQuantity
            spinVat.Value = gExtra.dVatPercent
            spinVat2.Value = gExtra.dVat2Percent
        Else
            Me.Text = "Add Extra"
            If iCount > 0 Then Me.Text = "Add Extra (" & iCount & " pets)"
            gExtra.iIeNo = 0
            spinQuantity.Value = 1
        End If
        spinVat.Visible = (gPrefs(1) = "Y")
        lblVat.Visible = spinVat.Visible
        spinVat2.Visible = spinVat.Visible
        lblVat2.Visible = spinVat.Visible
        pr_total()
    End Sub

    Private Sub cmbDesc_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDesc.SelectedIndexChanged
        If cmbDesc.SelectedIndex < 0 Then Exit Sub
        Dim aValues() As Object = CType(cmbDesc.SelectedItem, comboPair).Value
        If Not IsDBNull(aValues(0)) Then spinPrice.Value = aValues(0)
        If Not IsDBNull(aValues(1)) Then spinVat.Value = aValues(1)
        If Not IsDBNull(aValues(2)) Then spinVat2.Value = aValues(2)
    End Sub

    Private Sub spin_EditValueChanged(sender As Object, e As EventArgs) Handles spinPrice.EditValueChanged, spinQuantity.EditValueChanged
        pr_total()
    End Sub

    Private Sub pr_total()
        lblTotal.Text = String.Format("Total: {0:c}", spinPrice.Value * spinQuantity.Value)
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If Trim(cmbDesc.Text) = "" Then
            MsgBox("Please enter a description.", MsgBoxStyle.Exclamation)
            cmbDesc.Focus()
            Exit Sub
        End If
        If spinQuantity.Value <= 0 Then
            MsgBox("Please enter a quantity.", MsgBoxStyle.Exclamation)
            spinQuantity.Focus()
            Exit Sub
        End If
        gExtra.sDesc = Trim(cmbDesc.Text)
        gExtra.dPrice = spinPrice.Value
        gExtra.iQuantity = spinQuantity.Value
        gExtra.dTotal = gExtra.dPrice * gExtra.iQuantity
        gExtra.dVatPercent = spinVat.Value
        gExtra.dVat2Percent = spinVat2.Value
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmXExtra_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        pr_save_form(Me)
        Me.Dispose()
    End Sub
End Class
End Namespace
