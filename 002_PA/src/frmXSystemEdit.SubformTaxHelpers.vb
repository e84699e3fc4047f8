' Places a subform panel at sfService's position and sizes the form around it, and fills or resets
' tax-rate combos so each holds at least one item with the first one selected.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils

Namespace PA
Partial Public Class frmXSystemEdit
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub pr_size_subform(ByVal sf As DevExpress.XtraEditors.GroupControl)

        sf.Visible = False
        sf.Left = sfService.Left
        sf.Top = sfService.Top

        ' Width repeats the panel's left margin on the right and adds 6. For example, Left 10 and
        ' Width 300 give 326.
        Me.Width = sf.Left + sf.Width + sf.Left + 6
        Me.Height = Me.btnOK.Top + Me.btnOK.Height + 40

    End Sub

    Private Sub pr_set_tax(ByVal cmb As DevExpress.XtraEditors.ComboBoxEdit, _
                           ByVal lblRate As DevExpress.XtraEditors.LabelControl, _
                           ByVal lblName As DevExpress.XtraEditors.LabelControl)

        cmb.Visible = True
        lblRate.Visible = True


        ' A combo whose name contains "2" is labelled with gPrefs(5), and any other combo with
        ' gPrefs(4).
        If InStr(1, cmb.Name, "2") > 0 Then

            lblName.Text = "(" & gPrefs(5) & ")"

        Else

            lblName.Text = "(" & gPrefs(4) & ")"

        End If

        lblName.Visible = True

        pr_PopulateXCombo(cmb, "tblvatrate", "")

        ' Adds "0" when the table yields no rates, so SelectedIndex 0 below stays valid.
        If cmb.Properties.Items.Count = 0 Then
            cmb.Properties.Items.Add("0")
        End If

        cmb.SelectedIndex = 0

    End Sub

    Private Sub pr_clear_tax(ByVal cmb As DevExpress.XtraEditors.ComboBoxEdit)

        cmb.Properties.Items.Clear()
        cmb.Properties.Items.Add("0")
        cmb.SelectedIndex = 0

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel

    End Sub


End Class
End Namespace
