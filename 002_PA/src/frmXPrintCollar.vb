' Prints a pet's collar or label on a chosen printer, using a stored layout that places up to 18
' text fields. ShowDialog must be the entry point, because it stores the pet number and type
' before Load runs, and Load branches on that type. Load fills the printer, layout and size lists
' from saved ini values, the pet record and printer-name matches. btnPrint_Click copies the chosen
' layout into aFields, then starts a PrintDocument whose PrintPage handler fetches the pet's
' record and draws each field in a three-column grid. FormClosing writes the printer and size
' choices back to the ini.
Imports DevExpress.XtraEditors
Imports System.Data.OleDb

Namespace PA
Public Class frmXPrintCollar

    Dim pPrinter As String
    Dim iPetNo As Int32
    Dim sType As String
    ''' <summary>
    ''' Both arrays are indexed by cf_position (0 to 18), but the drawing loop reads only positions
    ''' 1 to 18.
    ''' </summary>
    Dim aFields(18) As String
    Dim aSizes(18) As Integer

    ''' <summary>
    ''' Hides the base ShowDialog so the pet number and type are set before Load. If the plain
    ''' ShowDialog is called, sType stays Nothing and Load takes the label branch.
    ''' </summary>
    Function ShowDialog(ByVal pPetNo As Int32, ByVal pType As String) As DialogResult
        iPetNo = pPetNo
        sType = pType
        Return MyBase.ShowDialog
    End Function

    Private Sub btnCancel_Click() Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click() Handles btnPrint.Click
        Dim aData As OleDbDataReader
        Dim iCollar As Int32

        If cmbPrinter.SelectedIndex < 0 Then
            MsgBox("Please select a printer.", MsgBoxStyle.Information)
            cmbPrinter.Focus()
            Exit Sub
        End If

        ' The size list is visible only in collar mode, so labels skip this check.
        If cmbSize.Visible And cmbSize.SelectedIndex < 0 Then
            MsgBox("Please select a collar size.", MsgBoxStyle.Information)
            cmbSize.Focus()
            Exit Sub
        End If

        If cmbCollar.SelectedIndex < 0 Then
            MsgBox("Please select a " & IIf(sType = "C", "collar", "label") & ".", MsgBoxStyle.Information)
            cmbCollar.Focus()
            Exit Sub
        End If

        ' The pair's Value is the collar_no that Load added from tblcollar.
        iCollar = CType(cmbCollar.SelectedItem, comboPair).Value

        ' Every slot is blanked so that positions the layout does not define stay empty and are
        ' skipped when drawing.
        Dim index As Integer
        For index = 0 To 18
            aFields(index) = ""
            aSizes(index) = 0
        Next

        ' Each row drops its description into its own position, and a later row with the same
        ' position overwrites an earlier one. A position outside 0 to 18 raises an index error.
        aData = fn_select("select * from tblcollarfields where cf_collar_no=" & iCollar)
        While aData.Read
            aFields(aData.Item("cf_position")) = aData.Item("cf_desc")
            aSizes(aData.Item("cf_position")) = aData.Item("cf_fontsize")
        End While
        aData.Close()

        'set up the new document
        Dim pd As New System.Drawing.Printing.PrintDocument
        'select the printer
        pd.PrinterSettings.PrinterName = CStr(cmbPrinter.SelectedItem)
        'add a print page handler procedure
        AddHandler pd.PrintPage, AddressOf PrintPageHandler
        'add a querypagesettings handler procedure
        AddHandler pd.QueryPageSettings, AddressOf QueryPageSettingsHandler
        'print the document
        pd.Print()
        'remove the querypagesettings handler
        RemoveHandler pd.QueryPageSettings, AddressOf QueryPageSettingsHandler
        'remove the print page handler
        RemoveHandler pd.PrintPage, AddressOf PrintPageHandler

        ' The pet's stored collar size is changed only for collars when the default box is ticked,
        ' and only after printing has been started.
        If sType = "C" And chkDefault.Checked Then
            fn_sql_write("update tblpet set pet_collar_size=" & cmbSize.SelectedItem & " where pet_no=" & CStr(iPetNo))
        End If
        Me.Close()

    End Sub

    Private Sub QueryPageSettingsHandler(ByVal sender As Object, ByVal e As System.Drawing.Printing.QueryPageSettingsEventArgs)
        ' Every page is forced to landscape before it is printed.
        e.PageSettings.Landscape = True
    End Sub

    ''' <summary>
    ''' Called by PrintDocument for each page. It resolves each layout field to text from one joined
    ''' pet row and draws it, then reports that no further pages follow.
    ''' </summary>
    Private Sub PrintPageHandler(ByVal sender As Object, ByVal args As System.Drawing.Printing.PrintPageEventArgs)
        'add text

        Dim iCollarSize As Integer
        ' The number of passes is the selected size divided by 6, rounded to the nearest integer
        ' with ties going to even. For example, 15 gives 2.5, which becomes 2, and 21 gives 3.5,
        ' which becomes 4.
        iCollarSize = cmbSize.SelectedItem / 6

        ' Labels always get a single pass, whatever the size list holds.
        If sType = "L" Then iCollarSize = 1
        Dim iCount, iPrintWidth, iIndex As Integer
        Dim sPrint As String
        Dim sizePrint As SizeF
        Dim sOutput As OleDbDataReader
        Dim fontY As Single
        iPrintWidth = args.MarginBounds.Width
        ' The right and centre columns are measured against the page width less 50, and the margin
        ' width is overwritten.
        iPrintWidth = args.PageBounds.Width - 50
        ' The right join keeps the pet row even when it has no vet, in which case the vet columns
        ' come back null.
        sOutput = fn_select("select x.*, tblvet.* from tblvet right join (select * from tblpet, tblbreed, tblcustomer where pet_breed_no=breed_no and pet_cust_no=cust_no and pet_no=" & iPetNo & ")x on x.pet_vet_no = tblvet.vet_no")
        ' Only the first row is used, since pet_no selects a single pet.
        sOutput.Read()

        Dim fontText As New Font("Microsoft San Serif", 9)

        ' The outer loop repeats the whole 18-position grid iCollarSize times.
        For iCount = 1 To iCollarSize
            For iIndex = 1 To 18
                If aFields(iIndex) <> "" Then
                    sPrint = aFields(iIndex)
                    ' A description starting with "Text=" is printed literally without the prefix.
                    ' For example, "Text=Call me" prints "Call me".
                    If Mid(sPrint, 1, 5) = "Text=" Then
                        sPrint = Mid(sPrint, 6)
                    Else
                        ' With pet number -1, database fields print their own names, such as "Pet
                        ' Name", instead of values.
                        If iPetNo = -1 Then
                        Else
                            ' A description that matches no case is printed unchanged.
                            Select Case sPrint
                                Case "Pet Name"
                                    sPrint = sOutput.Item("pet_name")
                                Case "Pet ID"
                                    sPrint = sOutput.Item("pet_no")
                                Case "Pet Breed"
                                    sPrint = sOutput.Item("breed_desc")

                                Case "Pet Colour"
                                    sPrint = sOutput.Item("pet_petcolour")
                                Case "Pet D.O.B."
                                    ' The date 1/1/1970 is treated as an unknown birth date and
                                    ' prints only "Born: ".
                                    sPrint = "Born: " & IIf(sOutput.Item("pet_dob") = #1/1/1970#, "", sOutput.Item("pet_dob"))
                                Case "Pet Age"
                                    ' Age is the number of whole days divided by 365, truncated.
                                    ' For example, 800 days gives 2.19, which prints "2 yrs old".
                                    sPrint = IIf(sOutput.Item("pet_dob") = #1/1/1970#, "", CStr(Int(DateDiff(Microsoft.VisualBasic.DateInterval.Day, CDate(sOutput.Item("pet_dob")), Today()) / 365)) & " yrs old")
                                Case "Pet Warning"
                                    sPrint = sOutput.Item("pet_warning")

                                Case "Pet Sex"
                                    sPrint = IIf(sOutput.Item("pet_sex") = "M", "Male", IIf(sOutput.Item("pet_sex") = "F", "Female", "?"))

                                Case "Pet Neutered"
                                    ' The word depends on sex: "Neutered" for M, "Spayed" for F,
                                    ' and "Neut/Spayed" for any other sex, all only when the
                                    ' neutered flag is "Y".
                                    sPrint = IIf(sOutput.Item("pet_sex") = "M" And sOutput.Item("pet_neutered") = "Y", "Neutered", IIf(sOutput.Item("pet_sex") = "F" And sOutput.Item("pet_neutered") = "Y", "Spayed", IIf(sOutput.Item("pet_neutered") = "Y", "Neut/Spayed", "")))
                                Case "Pet In Season"
                                    sPrint = IIf(sOutput.Item("pet_in_season") = "Y", "In season", "")
                                Case "Pet Microchip"
                                    sPrint = sOutput.Item("pet_microchip")

                                Case "Vet Name"
                                    ' ToString turns a null vet column from the right join into an
                                    ' empty string.
                                    sPrint = sOutput.Item("vet_practice_name").ToString()
                                Case "Vet Phone"
                                    sPrint = sOutput.Item("vet_telno_1").ToString()

                                Case "Owner Full Name"
                                    sPrint = sOutput.Item("cust_title") & " " & sOutput.Item("cust_forename") & " " & sOutput.Item("cust_surname")
                                Case "Owner Surname"
                                    sPrint = sOutput.Item("cust_surname")
                                Case "Owner ID"
                                    sPrint = sOutput.Item("cust_no")

                                Case "Owner Address 1"
                                    sPrint = sOutput.Item("cust_addr1")
                                Case "Owner Address 2"
                                    sPrint = sOutput.Item("cust_addr2")
                                Case "Owner Address 3"
                                    sPrint = sOutput.Item("cust_addr2a")
                                Case "Owner Address 4"
                                    sPrint = sOutput.Item("cust_addr2b")
                                Case "Owner Address 5"
                                    sPrint = sOutput.Item("cust_addr3")
                                Case "Owner Postcode"
                                    sPrint = sOutput.Item("cust_postcode")

                                Case "Owner Home Phone"
                                    sPrint = sOutput.Item("cust_telno_home")
                                Case "Owner Work Phone"
                                    sPrint = sOutput.Item("cust_telno_work")
                                Case "Owner Mobile"
                                    sPrint = sOutput.Item("cust_telno_mobile")
                                Case "Owner Mobile2"
                                    sPrint = sOutput.Item("cust_telno_mobile2")
                                Case "Owner Email"
                                    sPrint = sOutput.Item("cust_email")
                                Case "Owner Email2"
                                    sPrint = sOutput.Item("cust_email2")
                                Case "Owner Warning"
                                    sPrint = sOutput.Item("cust_warning")

                                Case "Owner Contact1 Name"
                                    sPrint = sOutput.Item("cust_contact_name")
                                Case "Owner Contact1 Phone"
                                    sPrint = sOutput.Item("cust_contact_telno")
                                Case "Owner Contact2 Name"
                                    sPrint = sOutput.Item("cust_contact2_name")
                                Case "Owner Contact2 Phone"
                                    sPrint = sOutput.Item("cust_contact2_telno")
                            End Select
                        End If
                    End If
                    sizePrint = args.Graphics.MeasureString(sPrint, fontText)
                    ' Rows are 20 units apart and three positions share a row. Positions 1 to 3
                    ' draw at y 0, 4 to 6 at y 20, and so on up to 16 to 18 at y 100.
                    fontY = Math.Truncate((iIndex - 1) / 3) * 20

                    ' The first position of each triple is left-aligned at x 0, the third is
                    ' right-aligned, and the middle one is centred. For example, position 5 gives
                    ' (5-1) Mod 3 = 1 and 5 Mod 3 = 2, so it is centred.
                    If ((iIndex - 1) Mod 3 = 0) Then
                        args.Graphics.DrawString(sPrint, fontText, Brushes.Black, 0, fontY)
                    ElseIf iIndex Mod 3 = 0 Then
                        args.Graphics.DrawString(sPrint, fontText, Brushes.Black, 0 + (iPrintWidth - sizePrint.Width), fontY)
                    Else
                        args.Graphics.DrawString(sPrint, fontText, Brushes.Black, 0 + ((iPrintWidth - sizePrint.Width) / 2), fontY)
                    End If
                Else
                    If iIndex Mod 3 = 0 Then
                    End If
                End If
            Next
        Next
        sOutput.Close()
        fontText.Dispose()
        ' The whole output goes on one page.
        args.HasMorePages = False
    End Sub

    ''' <summary>
    ''' The printer is saved under the type prefix, so collar and label printers are remembered
    ''' separately.
    ''' </summary>
    Private Sub frmXPrintCollar_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        pr_ini_write(Me.Name, sType & "printer", cmbPrinter.SelectedItem)
        If sType = "C" Then pr_ini_write(Me.Name, "collarsize", cmbSize.SelectedItem)
        pr_save_form(Me)
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Builds the form for the type set by ShowDialog, then preselects a printer, layout and size
    ''' from saved or matching values.
    ''' </summary>
    Private Sub frmXPrintCollar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim iItem As Integer
        Dim sDefault As String
        Dim aData As OleDbDataReader

        pr_load_form(Me)
        If sType = "C" Then
            Me.Text = "Print Collar"
            lblType.Text = "Collar"
            lblSize.Visible = True
            lblSize1.Visible = True
            lblSize2.Visible = True
            lblCollarSize.Visible = True
            cmbSize.Visible = True
            chkDefault.Visible = True
        Else
            Me.Text = "Print Label"
            lblType.Text = "Label"
            lblSize.Visible = False
            lblSize1.Visible = False
            lblSize2.Visible = False
            lblCollarSize.Visible = False
            cmbSize.Visible = False
            chkDefault.Visible = False
        End If

        pr_version(Me)
        cmbPrinter.Properties.Items.Clear()
        ' The pPrinter field is reused as the loop variable over installed printer names.
        For Each pPrinter In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            cmbPrinter.Properties.Items.Add(pPrinter)
        Next
        ' The printer saved for this type wins first, if it is still installed.
        sDefault = fn_ini_read(Me.Name, sType & "printer")
        If sDefault <> "" Then
            For iItem = 0 To cmbPrinter.Properties.Items.Count - 1
                If sDefault = cmbPrinter.Properties.Items(iItem) Then
                    cmbPrinter.SelectedIndex = iItem
                    Exit For
                End If
            Next
        End If

        ' Otherwise the first printer whose lower-cased name contains the type's keyword is
        ' picked.
        If cmbPrinter.SelectedIndex < 0 Then
            For iItem = 0 To cmbPrinter.Properties.Items.Count - 1
                If sType = "C" Then
                    If InStr(LCase(cmbPrinter.Properties.Items(iItem)), "petdetect") > 0 Then
                        cmbPrinter.SelectedIndex = iItem
                        Exit For
                    End If
                Else
                    If InStr(LCase(cmbPrinter.Properties.Items(iItem)), "dymo") > 0 Then
                        cmbPrinter.SelectedIndex = iItem
                        Exit For
                    End If
                End If
            Next
        End If
        iItem = 0
        cmbCollar.Properties.Items.Clear()
        ' Layouts flagged as default sort first. If several rows are flagged "Y", the last one
        ' read stays selected.
        aData = fn_select("select collar_no, collar_desc, collar_default from tblcollar where collar_type='" & Replace(sType, "'", "''") & "' order by collar_default desc, collar_desc")
        While aData.Read
            cmbCollar.Properties.Items.Add(New comboPair(aData.Item("collar_no"), aData.Item("collar_desc")))
            If aData.Item("collar_default") = "Y" Then cmbCollar.SelectedIndex = iItem
            iItem = iItem + 1
        End While
        aData.Close()

        ' If no pet row is found, such as for -1, lblSize keeps its designer text.
        aData = fn_select("select pet_name, pet_collar_size from tblpet where pet_no=" & iPetNo)
        If aData.Read() Then
            sf.Text = aData.Item("pet_name")
            lblSize.Text = aData.Item("pet_collar_size")
        End If
        aData.Close()
        ' A stored size of "0" means none is recorded, so the list is left for the ini fallback.
        If lblSize.Text <> "0" Then
            For iItem = 0 To cmbSize.Properties.Items.Count - 1
                If lblSize.Text = cmbSize.Properties.Items(iItem) Then
                    cmbSize.SelectedIndex = iItem
                    Exit For
                End If
            Next
        End If
        ' The size last saved in the ini is used only when the pet's own size did not match an
        ' entry.
        If cmbSize.SelectedIndex < 0 Then
            sDefault = fn_ini_read(Me.Name, "collarsize")
            If sDefault <> "" Then
                For iItem = 0 To cmbSize.Properties.Items.Count - 1
                    If sDefault = cmbSize.Properties.Items(iItem) Then
                        cmbSize.SelectedIndex = iItem
                        Exit For
                    End If
                Next
            End If
        End If
    End Sub

End Class
End Namespace
