' Deletes one record from a table chosen by name, after checking for linked rows and asking the
' user to confirm. fn_delete first picks a per-table count query and message, using fn_GetCount to
' block the delete or to warn the user. It then shows a Yes/No confirmation. Only after that does
' it run the delete through fn_sql_write. Most named tables get several statements between
' pr_begin_transaction and pr_commit_transaction, so child rows, rate rows or references go with
' the parent. Any other table falls back to a single generic delete.
Namespace PA
Partial Public Module common
#Region "Globals"
#End Region

#Region "Database"

   ''' <summary>
   ''' sTable chooses both the dependency check and the delete branch. sKey is used only by the
   ''' generic fallback delete, as the key column name. lKey is concatenated straight into every SQL
   ''' statement. The result is Cancel when the delete is refused or declined, and OK once the
   ''' delete statements have been issued.
   ''' </summary>
   Public Function fn_delete(ByVal sTable As String, ByVal sKey As String, ByVal lKey As Integer) As DialogResult
      Dim ds As OleDb.OleDbDataReader
      Dim sSQL As String
      Dim sMessage As String
      Dim lCount As Integer
      Dim res As MsgBoxResult
      Dim iInvExtra As Integer
      Dim dPaid As Double

      ' Setting the default to Cancel makes each Exit Function in the warning prompts below return
      ' Cancel without doing anything more.
      fn_delete = Windows.Forms.DialogResult.Cancel

      'serves 2 purposes:
      '1. checks if any child records exist that would be orphaned by this
      '   delete and asks the caller if the delete should proceed.
      '2. if there are no children, asks the caller if they really want to delete
      Select Case sTable
         ' Species is checked against breeds, then runs, then run counts. Each deeper query
         ' replaces sSQL only when the previous count is zero, so sSQL keeps whichever query found
         ' children. For example, if 2 breeds link to the species, sSQL stays the breed query, the
         ' shared check re-counts 2 and shows the breed message.
         Case "tblspecies"
            sSQL = "select count(*) from tblbreed where breed_spec_no=" & lKey
            sMessage = "This record cannot be deleted as it is currently linked to one or more breeds."
            lCount = fn_GetCount(sSQL)
            If lCount = 0 Then
               sSQL = "select count(*) from tblrunspec where rsp_spec_no=" & lKey
               sMessage = "This record cannot be deleted as it is currently linked to one or more runs."
               lCount = fn_GetCount(sSQL)
               If lCount = 0 Then
                  sSQL = "select count(*) from tblbkrun where br_spec_no=" & lKey
                  sMessage = "This record cannot be deleted as it is currently linked to one or more run counts."
               End If
            End If
         Case "tblbillcategory"
            sSQL = "select count(*) from tblbreed where breed_billcat_no=" & lKey
            sMessage = "This record cannot be deleted as it is currently linked to one or more breeds."
         Case "tblbooking"
            sSQL = "select count(*) from tblpayment where pay_bk_no=" & lKey
            sMessage = "This record cannot be deleted as it is currently linked to one or more payments."
         Case "tblbreed"
            sSQL = "select count(*) from tblpet where pet_breed_no=" & lKey
            sMessage = "This record cannot be deleted as it is currently linked to one or more pets."
         Case "tblcolour"
            ' The colour is matched to pets through its description text (pet_petcolour =
            ' col_desc), not through its number.
            sSQL = "select count(*) from tblcolour, tblpet where pet_petcolour=col_desc and col_no=" & lKey
            sMessage = "This record cannot be deleted as it is currently linked to one or more pets."
         Case "tblcustomer"
            sSQL = "select count(*) from tblbooking where bk_cust_no=" & lKey
            sMessage = "This record cannot be deleted as it is currently linked to one or more bookings."
            ' Bookings are counted here directly. The pet query is only set up when there are
            ' none, and the shared check below runs it.
            lCount = fn_GetCount(sSQL)
            If lCount = 0 Then
               sSQL = "select count(*) from tblpet where pet_cust_no=" & lKey
               sMessage = "This record cannot be deleted as it is currently linked to one or more pets."
            End If
         ' A run with allocations is not blocked: answering Yes continues, and the allocations are
         ' re-pointed to run -1 in the delete branch. Clearing sSQL stops the shared blocking
         ' check from refusing the delete afterwards.
         Case "tblrun"
            sSQL = "select count(*) from tblrunoccupancy where ro_run_no=" & lKey
            sMessage = "This record can only be deleted if all its booking allocations are removed." & vbCrLf & "Would you like to remove allocations for this run now?"
            lCount = fn_GetCount(sSQL)
            If lCount > 0 Then
               If MsgBox(sMessage, MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                  Exit Function
               End If
            End If
            sSQL = ""
            sMessage = ""
         Case "tblservice"
            sSQL = "select count(*) from tblserviceitem where si_srv_no=" & lKey
            sMessage = "This record cannot be deleted as it is currently linked to one or more bookings."
         ' Linked pet inoculations only trigger a warning that includes the count. On Yes they are
         ' deleted with the inoculation further down.
         Case "tblinnoculation"
            sSQL = "select count(*) from tblpetinnoculation where pi_inn_no=" & lKey
            lCount = fn_GetCount(sSQL)
            If lCount > 0 Then
               sMessage = "Deleting this inoculation means it will also be removed from " & CStr(lCount) & " pets." & vbCrLf & "OK to delete?"
               If MsgBox(sMessage, MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                  Exit Function
               End If
            End If
            sSQL = ""
            sMessage = ""
         Case "tblpet"
            sSQL = "select count(*) from tblbookingitem where bi_pet_no=" & lKey
            sMessage = "This record cannot be deleted as it is currently linked to one or more bookings."
         Case "tblpetinsurer"
            sSQL = "select count(*) from tblpet where pet_pins_no=" & lKey
            sMessage = "This record cannot be deleted as it is currently linked to one or more pets."
         Case "tblrunsize"
            sSQL = "select count(*) from tblrun where run_rs_no=" & lKey
            sMessage = "This record cannot be deleted as it is currently linked to one or more runs."
         Case "tbltitle"
            sSQL = "select count(*) from tbltitle, tblcustomer where cust_title=title and title_no=" & lKey
            sMessage = "This record cannot be deleted as it is currently linked to one or more customers."
         ' If any pets use this vet, the warning states how many. Those pets are later set to vet
         ' 0 rather than blocking the delete.
         Case "tblvet"
            sSQL = "select count(pet_vet_no) from tblpet where pet_vet_no=" & lKey
            lCount = fn_GetCount(sSQL)
            If lCount > 0 Then
               sMessage = "Deleting this vet means " & CStr(lCount) & " pets will lose their vet details." & vbCrLf & "OK to delete?"
               If MsgBox(sMessage, MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                  Exit Function
               End If
            End If
            sSQL = ""
            sMessage = ""
         ' Same pattern as vets: customers keep their rows, and cust_src_no is reset to 0 in the
         ' delete branch.
         Case "tblsource"
            sSQL = "select count(cust_src_no) from tblcustomer where cust_src_no=" & lKey
            lCount = fn_GetCount(sSQL)
            If lCount > 0 Then
               sMessage = "Deleting this source means " & CStr(lCount) & " customers will lose this info." & vbCrLf & "OK to delete?"
               If MsgBox(sMessage, MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                  Exit Function
               End If
            End If
            sSQL = ""
            sMessage = ""
         ' These three tables have no dependency check and go straight to the confirmation prompt.
         Case "tblfeed"
            sSQL = ""
            sMessage = ""
         Case "tblpayment"
            sSQL = ""
            sMessage = ""
         Case "tblmsword"
            sSQL = ""
            sMessage = ""
         Case "tblruntype"
            sSQL = "select count(*) from tblrun where run_rt_no = " & lKey
            sMessage = "This record cannot be deleted as it is currently linked to one or more runs."
         Case "tbluser"
            ' The count is nonzero only when the row's initials equal gUser, so only the logged-on
            ' user's own record is refused. Single quotes in gUser are doubled so the literal
            ' stays well formed.
            sSQL = "select count(*) from tbluser where u_no = " & lKey & " and u_init='" & Replace(gUser, "'", "''") & "'"
            sMessage = "This record cannot be deleted whilst this user is logged on."
         Case "tblpickup"
            ' A pickup location counts as in use whether a booking references it as pickup or as
            ' drop-off.
            sSQL = "select count(*) from tblbooking where bk_pickup_no= " & lKey & " or bk_dropoff_no=" & lKey
            sMessage = "This record cannot be deleted as it is currently linked to one or more bookings."
         Case "tbltrainitem"
            sSQL = "select count(*) from tblbooking where bk_ti_no= " & lKey
            sMessage = "This record cannot be deleted as it is currently linked to one or more bookings."
         Case "tblevent"
            sSQL = "select count(*) from tblbooking where bk_ev_no= " & lKey
            sMessage = "This record cannot be deleted as it is currently linked to one or more bookings."
         Case "tblclub"
            sSQL = "select count(*) from tblbooking where bk_club_no= " & lKey
            sMessage = "This record cannot be deleted as it is currently linked to one or more bookings."
         Case "tblresource"
            sSQL = "select count(*) from tbldiary where d_resource_no= " & lKey
            sMessage = "This record cannot be deleted as it is currently linked to one or more booking diary entries."
         Case "tblpaymenttype"
            ' Payment types are linked to surcharges by description text, not by number.
            sSQL = "select count(*) from tblsurcharge, tblpaymenttype where pt_desc=sur_pay_type and pt_no= " & lKey
            sMessage = "This record cannot be deleted as it is currently linked to one or more payment surcharge entries."
         Case "tblscoretype"
            sSQL = "select count(*) from tblscorevalue where sv_st_no= " & lKey
            sMessage = "This record cannot be deleted as it is currently linked to one or more pet score values."
         Case "tblscorevalue"
            sSQL = "select count(*) from tblpetscore where ps_sv_no= " & lKey
            sMessage = "This record cannot be deleted as it is currently linked to one or more pets."
         ' Unlisted tables skip any check but are still confirmed and deleted by the generic
         ' branch at the end.
         Case Else
            sSQL = ""
            sMessage = ""
      End Select

      ' This is the shared blocking check. A nonzero count shows the table's message and cancels.
      ' Branches that cleared sSQL skip it.
      If sSQL <> "" Then
         lCount = fn_GetCount(sSQL)
         If lCount <> 0 Then
            MsgBox(sMessage, MsgBoxStyle.Critical)
            Return Windows.Forms.DialogResult.Cancel
         End If
      End If

      ' res holds the DialogResult converted to MsgBoxResult. The No member has the value 7 in
      ' both enums, so the comparison below catches the user's No.
      res = DevExpress.XtraEditors.XtraMessageBox.Show("Do you really want to delete this?", "PetAdmin (V" & fn_version() & ")", MessageBoxButtons.YesNo)
      If res = MsgBoxResult.No Then
         Return Windows.Forms.DialogResult.Cancel
      Else
         'some special processing for pets to remove inoculations.
         If sTable = "tblpet" Then
            ' The pet's inoculation links are removed before the pet, inside one transaction.
            pr_begin_transaction()
            fn_sql_write("delete from tblpetinnoculation where pi_pet_no=" & lKey)
            fn_sql_write("delete from tblpet where pet_no = " & lKey)
            pr_commit_transaction()
         ElseIf sTable = "tblbillcategory" Then
            pr_begin_transaction()
            fn_sql_write("delete from tblbillcategory where billcat_no=" & lKey)
            ' Rate rows are keyed by an r_billtype letter plus r_key. This branch uses C for bill
            ' categories, and the following branches use B for breeds, A for species, W for
            ' weights and R for run sizes.
            fn_sql_write("delete from tblrate where r_billtype='C' and r_key=" & lKey)
            pr_commit_transaction()
         ElseIf sTable = "tblbreed" Then
            pr_begin_transaction()
            fn_sql_write("delete from tblbreed where breed_no=" & lKey)
            fn_sql_write("delete from tblrate where r_billtype='B' and r_key=" & lKey)
            pr_commit_transaction()
         ElseIf sTable = "tblspecies" Then
            pr_begin_transaction()
            fn_sql_write("delete from tblspecies where spec_no=" & lKey)
            fn_sql_write("delete from tblrate where r_billtype='A' and r_key=" & lKey)
            pr_commit_transaction()
         ElseIf sTable = "tblweight" Then
            ' The band's bounds are read before the transaction starts. The update then stretches
            ' the next band down to this band's minimum, so no gap is left. Example: deleting
            ' 10–19 when 20–29 exists matches weight_min-1 = 19, which makes that band 10–29.
            ds = fn_select("select weight_min, weight_max from tblweight where weight_no=" & lKey)
            ds.Read()
            Dim iMin As Integer = ds.Item("weight_min")
            Dim iMax As Integer = ds.Item("weight_max")
            ds.Close()
            pr_begin_transaction()
            fn_sql_write("update tblweight set weight_min=" & iMin & " where weight_min-1=" & iMax)
            fn_sql_write("delete from tblweight where weight_no=" & lKey)
            fn_sql_write("delete from tblrate where r_billtype='W' and r_key=" & lKey)
            pr_commit_transaction()

         ElseIf sTable = "tblrunsize" Then
            pr_begin_transaction()
            fn_sql_write("delete from tblrunsize where rs_no=" & lKey)
            fn_sql_write("delete from tblrate where r_billtype='R' and r_key=" & lKey)
            pr_commit_transaction()

         ElseIf sTable = "tbluser" Then
            pr_begin_transaction()
            ' The user's security rows are removed before the user row itself.
            fn_sql_write("delete from tblsecurity where sec_u_no=" & lKey)
            fn_sql_write("delete from tbluser where u_no=" & lKey)
            pr_commit_transaction()
         ElseIf sTable = "tblservice" Then
            pr_begin_transaction()
            fn_sql_write("delete from tblservice where srv_no=" & lKey)
            ' Service rates are matched by r_srv_no, not by a bill type letter.
            fn_sql_write("delete from tblrate where r_srv_no=" & lKey)
            pr_commit_transaction()
         ElseIf sTable = "tblinvextra" Then
            ' The owning booking number must be read before the extra is deleted. That lets the
            ' booking totals be recalculated without it, in the same transaction.
            ds = fn_select("select ie_bk_no from tblinvextra where ie_no=" & lKey)
            ds.Read()
            iInvExtra = ds.Item("ie_bk_no")
            ds.Close()
            pr_begin_transaction()
            fn_sql_write("delete from tblinvextra where ie_no=" & lKey)
            pr_update_booking_totals(iInvExtra, Nothing, Nothing, Nothing, Nothing)
            pr_commit_transaction()
         ElseIf sTable = "tblbooking" Then
            pr_begin_transaction()
            ' Payments and invoice extras go first so no rows are left pointing at the deleted
            ' booking.
            fn_sql_write("delete from tblpayment where pay_bk_no=" & lKey)
            fn_sql_write("delete from tblinvextra where ie_bk_no=" & lKey)
            fn_sql_write("delete from tblbooking where bk_no=" & lKey)
            pr_commit_transaction()
         ElseIf sTable = "tblpayment" Then
            ' The booking number is captured before the payment row disappears, so the booking's
            ' paid amount can be recomputed afterwards.
            ds = fn_select("select * from tblpayment where pay_no=" & lKey)
            ds.Read()
            dPaid = ds.Item("pay_amount")
            iInvExtra = ds.Item("pay_bk_no")
            ds.Close()
            pr_begin_transaction()
            fn_sql_write("delete from tblpayment where pay_no=" & lKey)
            pr_update_booking_paid_amt(iInvExtra)
            pr_commit_transaction()
         ElseIf sTable = "tbltrainitem" Then
            pr_begin_transaction()
            fn_sql_write("delete from tbltrainitem where ti_no=" & lKey)
            ' Training days belonging to the item are deleted along with it.
            fn_sql_write("delete from tbltrainday where td_ti_no=" & lKey)
            pr_commit_transaction()
         ElseIf sTable = "tblcollar" Then
            pr_begin_transaction()
            fn_sql_write("delete from tblcollar where collar_no=" & lKey)
            fn_sql_write("delete from tblcollarfields where cf_collar_no=" & lKey)
            pr_commit_transaction()
         ElseIf sTable = "tblrun" Then
            pr_begin_transaction()
            ' Occupancy rows are kept but moved to run -1. This matches the earlier prompt
            ' offering to remove the allocations. The run's species links are deleted.
            fn_sql_write("update tblrunoccupancy set ro_run_no=-1 where ro_run_no=" & lKey)
            fn_sql_write("delete from tblrunspec where rsp_run_no=" & lKey)
            fn_sql_write("delete from tblrun where run_no=" & lKey)
            pr_commit_transaction()
         ElseIf sTable = "tblrunmap" Then
            pr_begin_transaction()
            fn_sql_write("delete from tblrunmap where rm_no=" & lKey)
            ' The run map's codes are deleted together with the map.
            fn_sql_write("delete from tblrunmapcode where rmc_rm_no=" & lKey)
            pr_commit_transaction()
         ElseIf sTable = "tblemailtemplate" Then
            pr_begin_transaction()
            fn_sql_write("delete from tblemailtemplate where et_no=" & lKey)
            pr_commit_transaction()
         ElseIf sTable = "tblvet" Then
            pr_begin_transaction()
            ' Pets stay, with vet number 0, as the earlier warning described.
            fn_sql_write("update tblpet set pet_vet_no=0 where pet_vet_no=" & lKey)
            fn_sql_write("delete from tblvet where vet_no=" & lKey)
            pr_commit_transaction()
         ElseIf sTable = "tblsource" Then
            pr_begin_transaction()
            ' Customers stay, with source 0, as the earlier warning described.
            fn_sql_write("update tblcustomer set cust_src_no=0 where cust_src_no=" & lKey)
            fn_sql_write("delete from tblsource where src_no=" & lKey)
            pr_commit_transaction()
         ElseIf sTable = "tblinnoculation" Then
            pr_begin_transaction()
            fn_sql_write("delete from tblpetinnoculation where pi_inn_no=" & lKey)
            fn_sql_write("delete from tblinnoculation where inn_no=" & lKey)
            pr_commit_transaction()
         Else
            ' The generic delete runs without a transaction. sTable and sKey are pasted in as
            ' identifiers, so they must be a real table and its key column.
            fn_sql_write("delete from " & sTable & " where " & sKey & "=" & lKey)
         End If


      End If

      ' Every path that reaches this point has issued its delete statements.
      Return Windows.Forms.DialogResult.OK
   End Function

#End Region

End Module
End Namespace
