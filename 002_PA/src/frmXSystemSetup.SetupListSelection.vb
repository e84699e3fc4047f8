' Switches the system-setup form's shared grid to whichever lookup list the user picks in
' lstSetup. One handler saves the current grid layout, clears the grid's data and columns, and
' binds a new source chosen by the selected entry. It then renames and hides columns and restores
' the layout for the new columns. Most entries bind an SQL query through fn_select_da. Runs are
' assembled by hand into the form-level arRuns list, and rates and text reports are handed to
' their own populate routines. Services and SMS codes are finally rewritten into readable text
' inside the bound rows.
Namespace PA
Partial Class frmXSystemSetup
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fires on every change of the list selection, including the selection being cleared. The
    ''' order matters: save the old layout, clear, bind, caption, load the layout, then translate
    ''' cell values.
    ''' </summary>
    Private Sub lstSetup_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lstSetup.SelectedIndexChanged

        ' A cleared selection leaves the grid and its layout untouched, because there is nothing
        ' to switch to.
        If lstSetup.SelectedItem Is Nothing Then Exit Sub

        ' Called while the grid still has the previous list's columns, so the layout stored
        ' belongs to the list being left. pr_load_grid further down is its counterpart and runs
        ' only after the new columns exist.
        inifile.pr_save_grid(Me, viewSetup, "")

        ' sql is assigned only by branches that query directly into the grid. The rates and
        ' text-report branches leave it unset, which later skips the bring-to-front and value
        ' translation. a is shared as the loop counter by the runs merge and the translation
        ' loops.
        Dim sql As String = "", a As Integer

        ' All three group boxes take the selected entry's text as their title, whichever of them
        ' ends up in front.
        grpSetup.Text = lstSetup.SelectedItem
        grpRates.Text = lstSetup.SelectedItem
        grpReports.Text = lstSetup.SelectedItem

        ' Unbinding and clearing the columns lets the grid generate columns from the next data
        ' source's field names. Every Columns("name") lookup below depends on those generated
        ' names matching the query's column names exactly.
        gcSetup.DataSource = Nothing
        viewSetup.Columns.Clear()

        ' Breeds and runs swap the plain remove item for the mnuRemoveBreed menu. The Breeds and
        ' Runs branches relabel its sub-items, so one menu serves both lists.
        If lstSetup.SelectedItem = C_SETUP_BREEDS Or lstSetup.SelectedItem = C_SETUP_RUNS Then
            mnuRemove.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            mnuRemoveBreed.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Else
            mnuRemove.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            mnuRemoveBreed.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If

        Select Case lstSetup.SelectedItem
            ' This branch shows the pattern most branches follow: query with "order by 2" to sort
            ' by the description column, bind, then hide the key column. The key still gets an
            ' "ID" caption, so it reads properly if shown again from the column chooser.
            Case C_SETUP_ANIMALS
                sql = "select spec_no, spec_desc, spec_alert, spec_alert_peak, spec_alert_low from tblspecies order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("spec_no").Visible = False
                viewSetup.Columns("spec_no").Caption = "ID"
                viewSetup.Columns("spec_desc").Caption = "Animal Type"
                viewSetup.Columns("spec_alert").Caption = "Alert number"
                ' The two extra alert columns take their captions from gRate1 and gRate2, so the
                ' headers follow whatever rate names those globals hold.
                viewSetup.Columns("spec_alert_peak").Caption = "Alert number (" & gRate1 & ")"
                viewSetup.Columns("spec_alert_low").Caption = "Alert number (" & gRate2 & ")"

            Case C_SETUP_BREEDS
                ' Inner joins to species and bill category, so a breed lacking a matching species
                ' or category row does not appear in the list.
                sql = "select breed_no, breed_desc, spec_desc, billcat_desc from tblbreed , tblspecies, tblbillcategory where breed_spec_no=spec_no and breed_billcat_no=billcat_no order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("breed_no").Visible = False
                viewSetup.Columns("breed_no").Caption = "ID"
                viewSetup.Columns("breed_desc").Caption = "Breed Name"
                viewSetup.Columns("spec_desc").Caption = "Animal"
                viewSetup.Columns("billcat_desc").Caption = "Category"
                ' These relabel the shared remove menu's sub-items for breeds; the Runs branch
                ' sets them to its own wording.
                mnuRemoveBreedSingle.Caption = "Breed"
                mnuBreedsFor.Caption = "Breeds for"

            Case C_SETUP_CATEGORIES
                sql = "select billcat_no, billcat_desc from tblbillcategory order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("billcat_no").Visible = False
                viewSetup.Columns("billcat_no").Caption = "ID"
                viewSetup.Columns("billcat_desc").Caption = "Category Name"

            Case C_SETUP_COLLARS
                ' Collars and labels share tblcollar and differ only by collar_type, 'C' here and
                ' 'L' in the Labels branch.
                sql = "select collar_no, collar_desc, collar_default from tblcollar where collar_type='C' order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("collar_no").Visible = False
                viewSetup.Columns("collar_no").Caption = "ID"
                viewSetup.Columns("collar_desc").Caption = "Description"
                viewSetup.Columns("collar_default").Caption = "Default"

            Case C_SETUP_COLOURS
                sql = "select col_no, col_desc from tblcolour order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("col_no").Visible = False
                viewSetup.Columns("col_no").Caption = "ID"
                viewSetup.Columns("col_desc").Caption = "Colour"

            Case C_SETUP_EXTRAS
                ' When gPrefs(1) is "Y", tax percentage columns are added. A second tax column is
                ' included only when gPrefs(5) is non-blank. Their headers come from gPrefs(4) and
                ' gPrefs(5), so the captions always match the names stored there.
                If gPrefs(1) = "Y" Then
                    If gPrefs(5) = "" Then
                        sql = "select ex_no, ex_desc, ex_net_amt, ex_vat_percentage from tblextra order by 2"
                        gcSetup.DataSource = fn_select_da(sql)
                        viewSetup.Columns("ex_vat_percentage").Caption = gPrefs(4)
                    Else
                        sql = "select ex_no, ex_desc, ex_net_amt, ex_vat_percentage, ex_vat2_percentage from tblextra order by 2"
                        gcSetup.DataSource = fn_select_da(sql)
                        viewSetup.Columns("ex_vat_percentage").Caption = gPrefs(4)
                        viewSetup.Columns("ex_vat2_percentage").Caption = gPrefs(5)
                    End If
                Else
                    sql = "select ex_no, ex_desc, ex_net_amt from tblextra order by 2"
                    gcSetup.DataSource = fn_select_da(sql)
                End If
                ' These settings apply to all three query shapes, because ex_no, ex_desc and
                ' ex_net_amt are in each of them.
                viewSetup.Columns("ex_no").Visible = False
                viewSetup.Columns("ex_no").Caption = "ID"
                viewSetup.Columns("ex_desc").Caption = "Description"
                viewSetup.Columns("ex_net_amt").Caption = "Amount"
                ' Format "C" shows the amount as currency in the current culture, for example 12.5
                ' as £12.50 under a UK culture.
                viewSetup.Columns("ex_net_amt").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                viewSetup.Columns("ex_net_amt").DisplayFormat.FormatString = "C"

            Case C_SETUP_FEEDS
                ' Inner join to species, so a feed whose fd_spec_no matches no species is not
                ' listed.
                sql = "select fd_no, fd_feedtype, spec_desc from tblfeed , tblspecies where fd_spec_no = spec_no order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("fd_no").Visible = False
                viewSetup.Columns("fd_no").Caption = "ID"
                viewSetup.Columns("fd_feedtype").Caption = "Food Type"
                viewSetup.Columns("spec_desc").Caption = "Animal Type"

            Case C_SETUP_GROOMERS
                ' tblresource holds several resource kinds told apart by res_bk_type. Groomers are
                ' 'G', and the Hydro, Walking and Day Camp branches use 'H', 'W' and 'P' with the
                ' same columns.
                sql = "select res_no, res_desc, res_start_time, res_end_time, res_inactive from tblresource where res_bk_type='G' order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("res_no").Visible = False
                viewSetup.Columns("res_no").Caption = "ID"
                viewSetup.Columns("res_desc").Caption = "Name"
                viewSetup.Columns("res_start_time").Caption = "Start Time"
                ' editTime is a repository editor set on both time columns. The same editor is
                ' used for the club time and the other resource lists.
                viewSetup.Columns("res_start_time").ColumnEdit = editTime
                viewSetup.Columns("res_end_time").Caption = "End Time"
                viewSetup.Columns("res_end_time").ColumnEdit = editTime
                viewSetup.Columns("res_inactive").Caption = "Inactive"

            Case C_SETUP_INOCULATIONS
                ' Unlike the breed and feed joins, this is a left join. An inoculation with no
                ' species, or an unmatched one, still appears with a blank Animal cell.
                sql = "select inn_no, inn_desc, inn_duration_months, spec_desc, inn_mandatory from tblinnoculation left join tblspecies on tblinnoculation.inn_spec_no=tblspecies.spec_no order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("inn_no").Visible = False
                viewSetup.Columns("inn_no").Caption = "ID"
                viewSetup.Columns("inn_desc").Caption = "Description"
                viewSetup.Columns("inn_duration_months").Caption = "Duration"
                viewSetup.Columns("spec_desc").Caption = "Animal"
                viewSetup.Columns("inn_mandatory").Caption = "Mandatory"

            Case C_SETUP_LABELS
                sql = "select collar_no, collar_desc, collar_default from tblcollar where collar_type='L' order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("collar_no").Visible = False
                viewSetup.Columns("collar_no").Caption = "ID"
                viewSetup.Columns("collar_desc").Caption = "Description"
                viewSetup.Columns("collar_default").Caption = "Default"

            Case C_SETUP_LABELS_SHEET
                ' Label sheet sizes are shown as stored, with no display format applied.
                sql = "select ls_no, ls_name, ls_height, ls_width from tbllabelsheet order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("ls_no").Visible = False
                viewSetup.Columns("ls_no").Caption = "ID"
                viewSetup.Columns("ls_name").Caption = "Name"
                viewSetup.Columns("ls_height").Caption = "Height"
                viewSetup.Columns("ls_width").Caption = "Width"

            Case C_SETUP_PAYMENT_REFS
                sql = "select pr_no, pr_desc from tblpaymentref order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("pr_no").Visible = False
                viewSetup.Columns("pr_no").Caption = "ID"
                viewSetup.Columns("pr_desc").Caption = "Description"

            Case C_SETUP_PAYMENT_TYPES
                sql = "select pt_no, pt_desc from tblpaymenttype order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("pt_no").Visible = False
                viewSetup.Columns("pt_no").Caption = "ID"
                viewSetup.Columns("pt_desc").Caption = "Description"

            Case C_SETUP_RATES
                ' Rates fill their own display through pr_populate_rates and leave sql unset, so
                ' the grid code after the Select is skipped for them.
                pr_populate_rates(C_SETUP_RATES)

            Case C_SETUP_RATES_FUTURE
                pr_populate_rates(C_SETUP_RATES_FUTURE)

            Case C_SETUP_RUN_TYPE
                sql = "select rt_no, rt_desc from tblruntype order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("rt_no").Visible = False
                viewSetup.Columns("rt_no").Caption = "ID"
                ' The column caption reuses the list entry's constant text, so the header always
                ' matches the entry that was picked.
                viewSetup.Columns("rt_desc").Caption = C_SETUP_RUN_TYPE

            Case C_SETUP_RUN_MAP
                sql = "select rm_no, rm_name, rm_landscape, rm_A4 from tblrunmap order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("rm_no").Visible = False
                viewSetup.Columns("rm_no").Caption = "ID"
                viewSetup.Columns("rm_name").Caption = "Map Name"
                ' rm_landscape and rm_A4 are bound as stored. Only the headers call them
                ' orientation and paper size; no conversion is done here.
                viewSetup.Columns("rm_landscape").Caption = "Orientation"
                viewSetup.Columns("rm_A4").Caption = "Paper Size"

            Case C_SETUP_RUN_CLOSED_DATES
                ' Joined to tblrun so the grid shows the run's code instead of rc_run_no. Closures
                ' whose run no longer exists drop out of the inner join.
                sql = "select rc_no, run_code, rc_start_date, rc_end_date from tblrunclosed, tblrun where rc_run_no=run_no order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("rc_no").Visible = False
                viewSetup.Columns("rc_no").Caption = "ID"
                viewSetup.Columns("run_code").Caption = "Run Code"
                viewSetup.Columns("rc_start_date").Caption = "Closed From"
                viewSetup.Columns("rc_end_date").Caption = "Closed To"

            Case C_SETUP_RUNS

                ' Runs are read into Runs objects rather than bound directly, because each run
                ' needs a comma-joined list of species, which one row-per-run query cannot give.
                ' run_no = -1 is left out of the list.
                sql = "select run_no, run_code, run_max_no, rt_desc, rs_desc, run_group, run_inactive, run_online from tblrun, tblruntype, tblrunsize where run_rt_no=rt_no and run_rs_no=rs_no and run_no <> -1 order by 2"
                ' arRuns is a form-level list that is emptied and refilled on each visit, so it
                ' always mirrors the latest read. spec_desc starts as "" and is filled by the
                ' second query.
                Dim rdr40 As OleDb.OleDbDataReader = fn_select(sql)
                arRuns.Clear()
                While rdr40.Read
                    arRuns.Add(New Runs(rdr40("run_no"), rdr40("run_code"), "", rdr40("run_max_no"), rdr40("rt_desc"), rdr40("rs_desc"), rdr40("run_group"), rdr40("run_inactive"), rdr40("run_online")))
                End While
                rdr40.Close()
                ' tblrunspec can link a run to several species. Each species row is matched
                ' against every run in arRuns, and its name is appended to that run's spec_desc.
                rdr40 = fn_select("select rsp_run_no, spec_desc from tblrunspec, tblspecies where rsp_spec_no=spec_no")
                While rdr40.Read
                    For a = 0 To arRuns.Count - 1
                        If rdr40("rsp_run_no") = arRuns(a).run_no Then
                            ' The first species found sets the text and later ones are joined with
                            ' ", ". For example, run 5 with rows for Dog then Cat ends as "Dog,
                            ' Cat". Species appear in whatever order the reader returns them,
                            ' since this query has no order by.
                            If arRuns(a).spec_desc = "" Then
                                arRuns(a).spec_desc = rdr40("spec_desc")
                            Else
                                arRuns(a).spec_desc = arRuns(a).spec_desc & ", " & rdr40("spec_desc")
                            End If
                        End If
                    Next
                End While
                ' The first reader is closed before fn_select is called again and the second is
                ' closed here, so no reader stays open once the lists are built.
                rdr40.Close()
                ' With no runs, a query that can return no rows ("where 0=1") is bound instead. It
                ' uses the same column names as the Runs objects, so the caption lines below still
                ' find every column they name.
                If arRuns.Count = 0 Then
                    gcSetup.DataSource = fn_select_da("select run_no, run_code, '' as spec_desc, run_max_no, '' as rt_desc, '' as rs_desc, run_group, run_inactive, run_online from tblrun where 0=1")
                Else
                    gcSetup.DataSource = arRuns
                End If
                viewSetup.Columns("run_no").Visible = False
                viewSetup.Columns("run_no").Caption = "ID"
                viewSetup.Columns("run_code").Caption = "Run Code"
                viewSetup.Columns("spec_desc").Caption = "Animal"
                viewSetup.Columns("run_max_no").Caption = "Max no. allowed"
                viewSetup.Columns("rt_desc").Caption = "Type"
                viewSetup.Columns("rs_desc").Caption = "Size"
                viewSetup.Columns("run_group").Caption = "Group"
                viewSetup.Columns("run_inactive").Caption = "Inactive"
                viewSetup.Columns("run_online").Caption = "Online Bookings"
                ' The same sub-items renamed to "Breed" in the Breeds branch are renamed for runs
                ' here.
                mnuRemoveBreedSingle.Caption = "Run"
                mnuBreedsFor.Caption = "Runs for"

            Case C_SETUP_USERS
                ' fn_iif's result is spliced in as the computed u_status column. It is given the
                ' u_state test and the 'OK' and 'Inactive' literals, so Status is derived in SQL
                ' rather than read from a stored column.
                sql = "select u_no, u_init, u_name, u_timeout, " & fn_iif("u_state=''", "'OK'", "'Inactive'") & " as u_status from tbluser order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("u_no").Visible = False
                viewSetup.Columns("u_no").Caption = "ID"
                viewSetup.Columns("u_init").Caption = "Initials"
                viewSetup.Columns("u_name").Caption = "Name"
                viewSetup.Columns("u_timeout").Caption = "Timeout"
                viewSetup.Columns("u_status").Caption = "Status"

            Case C_SETUP_SERVICES
                ' Same tax-column rule as Extras: gPrefs(1) "Y" adds the first tax column, and a
                ' non-blank gPrefs(5) adds the second.
                If gPrefs(1) = "Y" Then
                    If gPrefs(5) = "" Then
                        sql = "select srv_no,srv_code,srv_desc,srv_bk_type,srv_bill_type,srv_inactive,srv_position,srv_system,srv_vat_percentage from tblservice order by 2"
                        gcSetup.DataSource = fn_select_da(sql)
                        viewSetup.Columns("srv_vat_percentage").Caption = gPrefs(4)
                    Else
                        sql = "select srv_no,srv_code,srv_desc,srv_bk_type,srv_bill_type,srv_inactive,srv_position,srv_system,srv_vat_percentage,srv_vat2_percentage from tblservice order by 2"
                        gcSetup.DataSource = fn_select_da(sql)
                        viewSetup.Columns("srv_vat_percentage").Caption = gPrefs(4)
                        viewSetup.Columns("srv_vat2_percentage").Caption = gPrefs(5)
                    End If
                Else
                    sql = "select srv_no,srv_code,srv_desc,srv_bk_type,srv_bill_type,srv_inactive,srv_position,srv_system from tblservice order by 2"
                    gcSetup.DataSource = fn_select_da(sql)
                End If
                ' srv_bk_type and srv_bill_type arrive as stored codes. They are converted to text
                ' by the loop after pr_load_grid, not here.
                viewSetup.Columns("srv_no").Visible = False
                viewSetup.Columns("srv_no").Caption = "ID"
                viewSetup.Columns("srv_code").Caption = "Service"
                viewSetup.Columns("srv_desc").Caption = "Description"
                viewSetup.Columns("srv_bk_type").Caption = "Booking Type"
                viewSetup.Columns("srv_bill_type").Caption = "Bill Method"
                viewSetup.Columns("srv_inactive").Caption = "Inactive"
                viewSetup.Columns("srv_position").Caption = "List Order"
                viewSetup.Columns("srv_system").Caption = "System"
                ' srv_position gets a caption but is hidden. It stays in the data source yet is
                ' not shown by default.
                viewSetup.Columns("srv_position").Visible = False

            Case C_SETUP_SALES_TAX
                sql = "select vat_no, vat_code, vat_desc, vat_percentage from tblvatrate order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("vat_no").Visible = False
                viewSetup.Columns("vat_no").Caption = "ID"
                viewSetup.Columns("vat_code").Caption = "Sales Tax Code"
                viewSetup.Columns("vat_desc").Caption = "Description"
                viewSetup.Columns("vat_percentage").Caption = "Sales Tax %"

            Case C_SETUP_SOURCE
                sql = "select src_no, src_desc from tblsource order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("src_no").Visible = False
                viewSetup.Columns("src_no").Caption = "ID"
                viewSetup.Columns("src_desc").Caption = "How customer found us"

            Case C_SETUP_SURCHARGES
                ' sur_percentage is fetched but hidden, and Value shows sur_amount. The percentage
                ' stays in the row data without taking a grid column.
                sql = "select sur_no, sur_pay_type, sur_desc, sur_type, sur_percentage, sur_amount from tblsurcharge order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("sur_no").Visible = False
                viewSetup.Columns("sur_no").Caption = "ID"
                viewSetup.Columns("sur_percentage").Visible = False
                viewSetup.Columns("sur_pay_type").Caption = "Payment Type"
                viewSetup.Columns("sur_desc").Caption = "Description"
                viewSetup.Columns("sur_type").Caption = "Surcharge Type"
                viewSetup.Columns("sur_amount").Caption = "Value"

            Case C_SETUP_TEXT_REPORTS
                pr_populate_text_reports()

            Case C_SETUP_TITLES
                sql = "select title_no, title from tbltitle order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("title_no").Visible = False
                viewSetup.Columns("title_no").Caption = "ID"
                viewSetup.Columns("title").Caption = "Title"

            Case C_SETUP_WEIGHTS
                ' Ordered by column 3, weight_max, so bands list by their upper bound rather than
                ' by description as elsewhere.
                sql = "select weight_no, weight_min, weight_max from tblweight order by 3"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("weight_no").Visible = False
                viewSetup.Columns("weight_no").Caption = "ID"
                viewSetup.Columns("weight_min").Caption = "Weight From"
                viewSetup.Columns("weight_max").Caption = "Weight To"

            Case C_SETUP_RUN_SIZE
                sql = "select rs_no, rs_desc from tblrunsize order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("rs_no").Visible = False
                viewSetup.Columns("rs_no").Caption = "ID"
                viewSetup.Columns("rs_desc").Caption = C_SETUP_RUN_SIZE

            Case C_SETUP_PICKUP
                ' The same fn_iif splicing as the Users branch builds pickup_type from
                ' pickup_ratetype, turning the stored code into 'per Booking' or 'per Pet' text in
                ' SQL.
                sql = "select pickup_no, pickup_zonecode, pickup_rate, " & fn_iif("pickup_ratetype='B'", "'per Booking'", "'per Pet'") & " as pickup_type, pickup_inactive from tblpickup order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("pickup_no").Visible = False
                viewSetup.Columns("pickup_no").Caption = "ID"
                viewSetup.Columns("pickup_zonecode").Caption = "Zone Code"
                viewSetup.Columns("pickup_rate").Caption = "Charge Rate"
                ' Same currency display as the Extras amount.
                viewSetup.Columns("pickup_rate").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                viewSetup.Columns("pickup_rate").DisplayFormat.FormatString = "C"
                viewSetup.Columns("pickup_type").Caption = "Charge Type"
                viewSetup.Columns("pickup_inactive").Caption = "Inactive"

            Case C_SETUP_PICKUP_STATUS
                ' Ordered by column 1, the key, so statuses keep their stored order instead of
                ' sorting alphabetically.
                sql = "select ps_no, ps_status from tblpickupstatus order by 1"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("ps_no").Visible = False
                viewSetup.Columns("ps_no").Caption = "ID"
                viewSetup.Columns("ps_status").Caption = "Status/Description"

            Case C_SETUP_TRAINING
                sql = "select tr_no, tr_name, tr_duration, tr_places from tbltraining order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("tr_no").Visible = False
                viewSetup.Columns("tr_no").Caption = "ID"
                viewSetup.Columns("tr_name").Caption = "Course"
                viewSetup.Columns("tr_duration").Caption = "Duration"
                viewSetup.Columns("tr_places").Caption = "Max Places"

            Case C_SETUP_EVENT_LOCATIONS
                sql = "select loc_no, loc_name from tbllocation order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("loc_no").Visible = False
                viewSetup.Columns("loc_no").Caption = "ID"
                viewSetup.Columns("loc_name").Caption = "Location"

            Case C_SETUP_CLUBS
                sql = "select club_no, club_name, club_day, club_time, club_places from tblclub order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("club_no").Visible = False
                viewSetup.Columns("club_no").Caption = "ID"
                viewSetup.Columns("club_name").Caption = "Club"
                viewSetup.Columns("club_day").Caption = "Day"
                viewSetup.Columns("club_time").Caption = "Time"
                viewSetup.Columns("club_time").ColumnEdit = editTime
                viewSetup.Columns("club_places").Caption = "Places"

            Case C_SETUP_HYDRO
                ' Same tblresource query and column setup as Groomers, filtered on 'H'. Only the
                ' name caption differs.
                sql = "select res_no, res_desc, res_start_time, res_end_time, res_inactive from tblresource where res_bk_type='H' order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("res_no").Visible = False
                viewSetup.Columns("res_no").Caption = "ID"
                viewSetup.Columns("res_desc").Caption = "Pool/User"
                viewSetup.Columns("res_start_time").Caption = "Start Time"
                viewSetup.Columns("res_start_time").ColumnEdit = editTime
                viewSetup.Columns("res_end_time").Caption = "End Time"
                viewSetup.Columns("res_end_time").ColumnEdit = editTime
                viewSetup.Columns("res_inactive").Caption = "Inactive"

            Case C_SETUP_WALKING
                ' Same layout again, with res_bk_type 'W'.
                sql = "select res_no, res_desc, res_start_time, res_end_time, res_inactive from tblresource where res_bk_type='W' order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("res_no").Visible = False
                viewSetup.Columns("res_no").Caption = "ID"
                viewSetup.Columns("res_desc").Caption = "Walker"
                viewSetup.Columns("res_start_time").Caption = "Start Time"
                viewSetup.Columns("res_start_time").ColumnEdit = editTime
                viewSetup.Columns("res_end_time").Caption = "End Time"
                viewSetup.Columns("res_end_time").ColumnEdit = editTime
                viewSetup.Columns("res_inactive").Caption = "Inactive"

            Case C_SETUP_DAY_CAMP
                ' Same layout again, with res_bk_type 'P'.
                sql = "select res_no, res_desc, res_start_time, res_end_time, res_inactive from tblresource where res_bk_type='P' order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("res_no").Visible = False
                viewSetup.Columns("res_no").Caption = "ID"
                viewSetup.Columns("res_desc").Caption = "Resource"
                viewSetup.Columns("res_start_time").Caption = "Start Time"
                viewSetup.Columns("res_start_time").ColumnEdit = editTime
                viewSetup.Columns("res_end_time").Caption = "End Time"
                viewSetup.Columns("res_end_time").ColumnEdit = editTime
                viewSetup.Columns("res_inactive").Caption = "Inactive"

            Case C_SETUP_SMS
                ' sms_bk_type holds a code that is converted through fn_bktype after the layout is
                ' loaded.
                sql = "select sms_no, sms_code, sms_text, sms_auto_days, sms_auto_trigger, sms_bk_type from tblsms order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("sms_no").Visible = False
                viewSetup.Columns("sms_no").Caption = "ID"
                viewSetup.Columns("sms_code").Caption = "Code"
                viewSetup.Columns("sms_text").Caption = "SMS Text"
                viewSetup.Columns("sms_auto_trigger").Caption = "Auto Send"
                viewSetup.Columns("sms_bk_type").Caption = "Booking Type"
                ' sms_auto_days is hidden and also removed from the customization form, so users
                ' cannot bring it back from the column chooser.
                viewSetup.Columns("sms_auto_days").Visible = False
                viewSetup.Columns("sms_auto_days").OptionsColumn.ShowInCustomizationForm = False

            Case C_SETUP_DAILYNOTES
                sql = "select comm_no, comm_code, comm_text from tblcomments order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("comm_no").Visible = False
                viewSetup.Columns("comm_no").Caption = "ID"
                viewSetup.Columns("comm_code").Caption = "Code"
                viewSetup.Columns("comm_text").Caption = "Daily Notes Text"
                ' editNotes is the repository editor used for the note text cells.
                viewSetup.Columns("comm_text").ColumnEdit = editNotes

            Case C_SETUP_PET_SCORE_TYPES
                sql = "select st_no, st_desc from tblscoretype order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                ' Score types, values and results hide their key but, unlike the other lists, give
                ' it no "ID" caption.
                viewSetup.Columns("st_no").Visible = False
                viewSetup.Columns("st_desc").Caption = "Description"

            Case C_SETUP_PET_SCORE_VALUES
                ' Inner join, so score values whose sv_st_no matches no score type are omitted.
                ' Sorting by column 2 groups values under their type's description.
                sql = "select sv_no, st_desc, sv_desc, sv_value from tblscoretype, tblscorevalue where st_no=sv_st_no order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("sv_no").Visible = False
                viewSetup.Columns("st_desc").Caption = "Type"
                viewSetup.Columns("sv_desc").Caption = "Description"
                viewSetup.Columns("sv_value").Caption = "Value"

            Case C_SETUP_PET_SCORE_RESULTS
                sql = "select sr_no, sr_desc, sr_min, sr_max from tblscoreresult order by 2"
                gcSetup.DataSource = fn_select_da(sql)
                viewSetup.Columns("sr_no").Visible = False
                viewSetup.Columns("sr_desc").Caption = "Description"
                viewSetup.Columns("sr_min").Caption = "Min. Value"
                viewSetup.Columns("sr_max").Caption = "Max. Value"

            Case Else
                ' An entry with no branch warns and leaves before pr_load_grid. The grid is left
                ' with no data and no columns, while the previous list's layout has already been
                ' saved.
                MsgBox("Missing option.", MsgBoxStyle.Exclamation)
                Exit Sub
        End Select

        ' Runs after the columns exist, so the saved widths, order and visibility can apply to
        ' them. For branches that bound nothing directly, it applies to whatever the populate
        ' routine left in viewSetup.
        inifile.pr_load_grid(Me, viewSetup, "")

        ' Skipped for the rates and text-report branches, which keep their own group box in front
        ' and need no value translation.
        If sql <> "" Then

            ' Raises the grid's group box above the rates and reports group boxes that share its
            ' area.
            grpSetup.BringToFront()

            ' Groups the cell writes below so the view updates once at EndDataUpdate instead of
            ' once per write.
            viewSetup.BeginDataUpdate()
            If lstSetup.SelectedItem = C_SETUP_SERVICES Then
                Dim strX As String
                ' Each row's code is overwritten with display text through SetRowCellValue, so the
                ' change goes into the bound rows themselves. The loop walks the view's row
                ' handles from 0 to RowCount - 1.
                For a = 0 To viewSetup.RowCount - 1
                    strX = viewSetup.GetRowCellValue(a, "srv_bk_type")
                    ' fn_bktype turns the booking-type code into the text written back into the
                    ' cell.
                    viewSetup.SetRowCellValue(a, "srv_bk_type", fn_bktype(strX, ""))

                    strX = viewSetup.GetRowCellValue(a, "srv_bill_type")
                    ' Bill-method letters are mapped one by one, for example "B" becomes "Breed"
                    ' and "R" becomes the run-size entry's text. A letter matching none of the
                    ' five tests is left as stored.
                    If strX = "B" Then viewSetup.SetRowCellValue(a, "srv_bill_type", "Breed")
                    If strX = "R" Then viewSetup.SetRowCellValue(a, "srv_bill_type", C_SETUP_RUN_SIZE)
                    If strX = "W" Then viewSetup.SetRowCellValue(a, "srv_bill_type", "Weight")
                    If strX = "C" Then viewSetup.SetRowCellValue(a, "srv_bill_type", "Category")
                    If strX = "A" Then viewSetup.SetRowCellValue(a, "srv_bill_type", "Animal")
                Next
            ElseIf lstSetup.SelectedItem = C_SETUP_SMS Then
                Dim strX As String
                ' Same in-place rewrite for SMS rows, with only the booking-type code converted.
                For a = 0 To viewSetup.RowCount - 1
                    strX = viewSetup.GetRowCellValue(a, "sms_bk_type")
                    viewSetup.SetRowCellValue(a, "sms_bk_type", fn_bktype(strX, ""))
                Next
            End If
            ' Closes the BeginDataUpdate above. Both sit inside the same If, so every begin is
            ' matched by an end.
            viewSetup.EndDataUpdate()
        End If
    End Sub

End Class
End Namespace
