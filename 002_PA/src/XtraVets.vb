' Builds a printable list of vet practices from tblvet, ordered by practice name, and fills three
' multi-line cells per row from separate address, contact and phone columns. The constructor loads
' the rows, binds the notes cell and hooks margin changes to pr_margin_change. The first
' BeforePrint records the starting sort cell. Later clicks on the three header cells pass that
' cell and the clicked one to pr_column_sort, then remember the clicked one for the next click.
' After printing, pr_get_report_defaults is called with the report's name.
Imports DevExpress.XtraReports.UI

Namespace PA
Public Class XtraVets
    Dim currentSortCell As XRTableCell ' save current sorted column
    ''' <summary>
    ''' Stays False until the first BeforePrint, so the starting sort cell is captured only once.
    ''' </summary>
    Dim bLoaded As Boolean = False 'this flags whether or not this sheet is being opened for the first time
    Public Sub New()
        Me.InitializeComponent()
        Me.Name = "XtraVets"
        Me.DataSource = Nothing
        ' Rows arrive ordered by vet_practice_name, which is the order shown before any column
        ' click.
        Me.DataSource = fn_select_da("select * from tblvet order by vet_practice_name")
        Me.DataMember = Me.DataMember
        Me.vet_notes.DataBindings.Add("Text", Me.DataSource, "vet_notes")
        AddHandler Me.PrintingSystem.AfterMarginsChange, New DevExpress.XtraPrinting.MarginsChangeEventHandler(AddressOf pr_margin_change)
    End Sub

    Private Sub XtraVets_AfterPrint(sender As Object, e As EventArgs) Handles Me.AfterPrint
        pr_get_report_defaults("PetAdmin", Me.Name, Me)
    End Sub

    Private Sub XtraVets_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        'check if this form called for the first time
        If bLoaded = False Then
            'save the current sort column the first time the XtraReport opens
            currentSortCell = fn_before_print_sort(Me, Detail)
        End If
        ' Set after the check so later BeforePrint passes skip fn_before_print_sort and keep the
        ' cell chosen by clicks.
        bLoaded = True
    End Sub

    Private Sub XrTableCell1_PreviewClick(sender As Object, e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles _
       XrTableCell1.PreviewClick, XrTableCell4.PreviewClick, XrTableCell5.PreviewClick

        ' this Sub supports the clickable column sort.
        ' passing control to the subroutine "Column Click" , which will modify the sorting based on the column clicked
        pr_column_sort(Me, Detail, currentSortCell, sender)

        ' Must follow the pr_column_sort call, which needs the previously sorted cell. Updating
        ' first would pass the clicked cell as both old and new.
        currentSortCell = sender ' set currentSortCell to current Cell
    End Sub
    ''' <summary>
    ''' Joins only the non-empty address columns, each followed by a line break, so blank parts
    ''' leave no gaps. For example, vet_addr1 "1 High St", three empty middle lines and postcode
    ''' "AB1 2CD" give "1 High St", break, "AB1 2CD", break. If a lookup throws, the catch keeps the
    ''' lines already joined.
    ''' </summary>
    Private Sub vet_addr_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles vet_addr.BeforePrint

        Dim sAddress As String
        Dim sBigAddress As String = ""
        Try
            sAddress = GetCurrentColumnValue("vet_addr1").ToString
            If sAddress <> "" Then
                sBigAddress &= sAddress & vbCrLf
            End If
            sAddress = GetCurrentColumnValue("vet_addr2").ToString
            If sAddress <> "" Then
                sBigAddress &= sAddress & vbCrLf
            End If
            sAddress = GetCurrentColumnValue("vet_addr2a").ToString
            If sAddress <> "" Then
                sBigAddress &= sAddress & vbCrLf
            End If
            sAddress = GetCurrentColumnValue("vet_addr2b").ToString
            If sAddress <> "" Then
                sBigAddress &= sAddress & vbCrLf
            End If
            sAddress = GetCurrentColumnValue("vet_addr3").ToString
            If sAddress <> "" Then
                sBigAddress &= sAddress & vbCrLf
            End If
            sAddress = GetCurrentColumnValue("vet_postcode").ToString
            If sAddress <> "" Then
                sBigAddress &= sAddress & vbCrLf
            End If
        Catch ex As Exception

        End Try
        vet_addr.Text = sBigAddress
    End Sub
    Private Sub vet_name_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles vet_name.BeforePrint

        Dim sLine As String
        Dim sbig As String = ""
        Try
            ' The practice name gets two line breaks, leaving a blank line before website and
            ' email.
            sLine = GetCurrentColumnValue("vet_practice_name").ToString
            If sLine <> "" Then
                sbig &= sLine & vbCrLf & vbCrLf
            End If
            sLine = GetCurrentColumnValue("vet_website").ToString
            If sLine <> "" Then
                sbig &= sLine & vbCrLf
            End If
            sLine = GetCurrentColumnValue("vet_email").ToString
            If sLine <> "" Then
                sbig &= sLine & vbCrLf
            End If
        Catch ex As Exception

        End Try
        vet_name.Text = sbig
    End Sub

    ''' <summary>
    ''' Same pattern: both phone numbers and the fax, one per line, with empty values skipped.
    ''' </summary>
    Private Sub vet_telno_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles vet_telno.BeforePrint

        Dim sLine As String
        Dim sbig As String = ""
        Try
            sLine = GetCurrentColumnValue("vet_telno_1").ToString
            If sLine <> "" Then
                sbig &= sLine & vbCrLf
            End If
            sLine = GetCurrentColumnValue("vet_telno_2").ToString
            If sLine <> "" Then
                sbig &= sLine & vbCrLf
            End If
            sLine = GetCurrentColumnValue("vet_faxno").ToString
            If sLine <> "" Then
                sbig &= sLine & vbCrLf
            End If
        Catch ex As Exception

        End Try
        vet_telno.Text = sbig
    End Sub


End Class
End Namespace
