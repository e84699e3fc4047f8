Namespace PA
Partial Public Class frmXMainAvailability
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub pr_refresh_all()
        bLoaded = False

        ' one page per service that preferences show on the availability screen
        boarding.PageVisible = (gPrefs(808) = "Y")
        grooming.PageVisible = (gPrefs(809) = "Y")
        hydrotherapy.PageVisible = (gPrefs(810) = "Y")
        training.PageVisible = (gPrefs(811) = "Y")
        clubs.PageVisible = (gPrefs(813) = "Y")
        _events.PageVisible = (gPrefs(814) = "Y")
        daycamp.PageVisible = (gPrefs(833) = "Y")
        walking.PageVisible = (gPrefs(837) = "Y")

        Dim bVisible As Boolean = False
        For n As Integer = 0 To tabAvail.TabPages.Count - 1
            If tabAvail.TabPages(n).PageVisible Then bVisible = True
        Next
        ' With no service enabled, the whole tab control is hidden.
        tabAvail.Visible = bVisible

        pr_set_icons_16(ImageCollection1)

        bLoaded = True
        pr_refresh_gridstyle()
        pr_refresh_data()
    End Sub

    Public Sub pr_refresh_gridstyle()
        gScheme.LoadScheme(gGridStyle, viewAvail)
        gScheme.LoadScheme(gGridStyle, viewOthers)
    End Sub

    Public Sub pr_refresh_data()
        pr_load_data()
    End Sub

    'the diary columns of the selected tab: its active resources
    Private Sub pr_load_diary_resources()

        SchedulerStorage1.Resources.Clear()
        SchedulerStorage1.Resources.DataSource = Nothing

        SchedulerStorage1.Resources.Mappings.Id = "res_no"
        SchedulerStorage1.Resources.Mappings.Caption = "res_desc"
        SchedulerStorage1.Resources.DataSource = fn_select_da_param("select res_no, res_desc, res_start_time, res_end_time " &
                                                                    "from tblresource where res_bk_type=? and res_inactive <> 'Y' order by 2",
                                                                    fn_dbbktype(tabAvail.SelectedTabPage.Text))

    End Sub

End Class
End Namespace
