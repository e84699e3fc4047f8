' Looks up addresses for a postcode and copies a chosen one into a form's address fields or into a
' multi-line string. The web lookup sends the space-free postcode to a postcode service, parses
' the XML reply and fills a list box whose first entry is always a cancel item. The parsed node
' lists and the premise flag stay in module fields so the later bits routines can read the row the
' user picks, which means a web search must run before them. An Australian variant reads a local
' postcode table instead and later splits the chosen list text back into fields. Controls are
' found by name through a recursive walk of the form.
Imports System.Net
Imports System.Xml
Namespace PA
Module postcode
    ''' <summary>
    ''' Node lists kept from the last web search; list box row i maps to index i-1 here because row
    ''' 0 is the cancel entry.
    ''' </summary>
    Dim _line1 As System.Xml.XmlNodeList
    Dim _line2 As System.Xml.XmlNodeList
    Dim _town As System.Xml.XmlNodeList
    Dim _county As System.Xml.XmlNodeList
    Dim _county2 As System.Xml.XmlNodeList
    Dim _postcode As System.Xml.XmlNodeList
    Dim _addresses As System.Xml.XmlNodeList
    ''' <summary>
    ''' Set by the last web search: True when the key carried the "p-" prefix, which selects the
    ''' rapid endpoint with full premise lines and makes the bits routines skip the house number
    ''' prompt.
    ''' </summary>
    Dim bPremise As Boolean = False
    ''' <summary>
    ''' On a service error shows its message, sets bError and leaves the list as it was; otherwise
    ''' rebuilds the list and clears bError.
    ''' </summary>
    Public Sub pr_search_crafty(lbList As DevExpress.XtraEditors.ListBoxControl, sPostcode As String, ByRef bError As Boolean)
        ' Spaces are stripped before the postcode goes into the query, e.g. "AB1 2CD" becomes
        ' "AB12CD".
        Dim sReturn As String = ReplaceSubString(sPostcode, " ", "")
        Dim sKey As String = gPrefs(13)
        ' The "p-" prefix is removed before the key is sent, and it switches on premise mode.
        If Mid(sKey, 1, 2) = "p-" Then
            sKey = Mid$(sKey, 3)
            bPremise = True
        Else
            bPremise = False
        End If
        sReturn = inifile.fn_service_url("PostcodeURL", "https://pcls1.craftyclicks.co.uk") & "/xml/" & IIf(bPremise, "rapid", "basic") & "address?postcode=" & sReturn & "&key=" & sKey & "&response=data_formatted&lines=2"
        ' The current protocol setting is saved, TLS 1.2 is forced for this request, then the
        ' saved value is put back.
        Dim iProtocol As Integer = ServicePointManager.SecurityProtocol
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
        Dim sResult As String = GetPageAsString(sReturn)
        ServicePointManager.SecurityProtocol = iProtocol
        Dim xDoc As New XmlDocument

        xDoc.LoadXml(sResult)
        Dim _error_code As System.Xml.XmlNodeList
        Dim _error_msg As System.Xml.XmlNodeList
        _error_code = xDoc.GetElementsByTagName("error_code")
        _error_msg = xDoc.GetElementsByTagName("error_msg")
        ' Any error_code element counts as failure, even when no error_msg text comes with it.
        If _error_code.Count > 0 Then
            If _error_msg.Count > 0 Then
                MsgBox(_error_msg(0).InnerText, vbInformation)
            Else
                MsgBox("Error accessing post code data.", vbInformation)
            End If
            bError = True
            Exit Sub
        End If

        lbList.Items.Clear()
        ' Index 0 is the cancel entry, so each address row sits one place after its node index.
        lbList.Items.Add("<Cancel and go back>")
        _line1 = xDoc.GetElementsByTagName("line_1")
        _line2 = xDoc.GetElementsByTagName("line_2")
        _town = xDoc.GetElementsByTagName("town")
        _county = xDoc.GetElementsByTagName("postal_county")
        _postcode = xDoc.GetElementsByTagName("postcode")
        ' Each row joins its non-empty parts with ", ". Town, county (only when preference 16 is
        ' "Y") and postcode come from the first record for every row.
        For iCnt As Integer = 0 To _line1.Count - 1
            sReturn = ""
            If _line1(iCnt).InnerText <> "" Then sReturn = sReturn & IIf(sReturn = "", "", ", ") & _line1(iCnt).InnerText
            If _line2(iCnt).InnerText <> "" Then sReturn = sReturn & IIf(sReturn = "", "", ", ") & _line2(iCnt).InnerText
            If _town(0).InnerText <> "" Then sReturn = sReturn & IIf(sReturn = "", "", ", ") & _town(0).InnerText
            If gPrefs(16) = "Y" Then
                If _county(0).InnerText <> "" Then sReturn = sReturn & IIf(sReturn = "", "", ", ") & _county(0).InnerText
            End If
            If _postcode(0).InnerText <> "" Then sReturn = sReturn & IIf(sReturn = "", "", ", ") & _postcode(0).InnerText
            lbList.Items.Add(sReturn)
        Next
        bError = False
    End Sub
    ''' <summary>
    ''' Delegates unchanged to the web search.
    ''' </summary>
    Public Sub pr_search_worldaddress(lbList As DevExpress.XtraEditors.ListBoxControl, sPostcode As String, ByRef bError As Boolean)
        pr_search_crafty(lbList, sPostcode, bError)
    End Sub
    Public Sub pr_crafty_bits(lb As DevExpress.XtraEditors.ListBoxControl, frm As Form)

        Dim ctl As Control
        Dim ctladdr1 As Control = Nothing
        Dim ctlAddr2 As Control = Nothing
        Dim ctlAddr2a As Control = Nothing
        Dim ctlAddr2b As Control = Nothing
        Dim ctlCounty As Control = Nothing
        Dim ctlPostcode As Control = Nothing

        ' Choosing the cancel entry changes nothing.
        If lb.SelectedIndex = 0 Then Exit Sub
        Dim iIndex As Integer = lb.SelectedIndex - 1
        ' Each top-level control is searched recursively, and the first match found for each name
        ' is kept.
        For Each ctl In frm.Controls
            If ctladdr1 Is Nothing Then ctladdr1 = fn_control(ctl, "txtAddr1")
            If ctlAddr2 Is Nothing Then ctlAddr2 = fn_control(ctl, "txtAddr2")
            If ctlAddr2a Is Nothing Then ctlAddr2a = fn_control(ctl, "txtAddr2a")
            If ctlAddr2b Is Nothing Then ctlAddr2b = fn_control(ctl, "txtAddr2b")
            If ctlCounty Is Nothing Then ctlCounty = fn_control(ctl, "txtCounty")
            If ctlPostcode Is Nothing Then ctlPostcode = fn_control(ctl, "txtPostcode")
        Next
        If bPremise Then
            ctladdr1.Text = _line1(iIndex).InnerText
            ctlAddr2.Text = _line2(iIndex).InnerText
            ctlAddr2a.Text = ""
        Else
            ' Without premise data the user types the house number or name. The default is the
            ' first word of the current first line when numeric, else the whole line; an empty
            ' answer, including Cancel, leaves the form unchanged.
            Dim sHouse As String()
            sHouse = Split(ctladdr1.Text, " ")
            Dim sHouseno As String = sHouse(0)
            If Not IsNumeric(sHouse(0)) Then sHouseno = ctladdr1.Text
            Dim sName As String = InputBox("Please enter the house number or name:", "PetAdmin", sHouseno)
            If sName = "" Then Exit Sub
            If IsNumeric(sName) Then
                ctladdr1.Text = sName & " " & _line1(iIndex).InnerText
                ctlAddr2.Text = _line2(iIndex).InnerText
                ctlAddr2a.Text = ""
            Else
                If InStr(LCase(ctladdr1.Text), LCase(_line1(iIndex).InnerText)) = 0 Then
                    ctladdr1.Text = sName
                    ctlAddr2.Text = _line1(iIndex).InnerText
                    ctlAddr2a.Text = _line2(iIndex).InnerText
                Else
                    ctladdr1.Text = sName & " " & _line1(iIndex).InnerText
                    ctlAddr2.Text = _line2(iIndex).InnerText
                    ctlAddr2a.Text = ""
                End If
            End If
        End If
        ' Town and postcode always come from the first record, whichever row was picked.
        ctlAddr2b.Text = _town(0).InnerText
        If gPrefs(16) = "Y" Then
            ctlCounty.Text = _county(0).InnerText
        Else
            ctlCounty.Text = ""
        End If
        ctlPostcode.Text = _postcode(0).InnerText

        ' Each text is lowered and then proper-cased, e.g. "HIGH STREET" becomes "High Street";
        ' only the postcode is upper-cased.
        ctladdr1.Text = StrConv(LCase(ctladdr1.Text), vbProperCase)
        ctlAddr2.Text = StrConv(LCase(ctlAddr2.Text), vbProperCase)
        ctlAddr2a.Text = StrConv(LCase(ctlAddr2a.Text), vbProperCase)
        ctlAddr2b.Text = StrConv(LCase(ctlAddr2b.Text), vbProperCase)
        ctlCounty.Text = StrConv(LCase(ctlCounty.Text), vbProperCase)
        ctlPostcode.Text = UCase(ctlPostcode.Text)
    End Sub
    ''' <summary>
    ''' Uses the same choices as pr_crafty_bits but builds a CRLF-separated address, skipping empty
    ''' parts, instead of filling controls. Returns "" for the cancel entry or an empty answer.
    ''' </summary>
    Public Function fn_crafty_bits(lb As DevExpress.XtraEditors.ListBoxControl) As String
        Dim sReturn As String
        If lb.SelectedIndex = 0 Then Return ""
        Dim iIndex As Integer = lb.SelectedIndex - 1
        Dim sAddr1 As String = ""
        Dim sAddr2 As String = ""
        Dim sAddr2a As String = ""
        Dim sTown As String = ""
        Dim sCY As String = ""
        Dim sPostcode As String = ""
        If bPremise Then
            sAddr1 = _line1(iIndex).InnerText
            sAddr2 = _line2(iIndex).InnerText
            sAddr2a = ""
        Else
            Dim sHouse As String()
            sHouse = Split(sAddr1, " ")
            Dim sHouseno As String = sHouse(0)
            If Not IsNumeric(sHouse(0)) Then sHouseno = sAddr1
            Dim sName As String = InputBox("Please enter the house number or name:", "PetAdmin", sHouseno)
            If sName = "" Then Return ""
            If IsNumeric(sName) Then
                sAddr1 = sName & " " & _line1(iIndex).InnerText
                sAddr2 = _line2(iIndex).InnerText
                sAddr2a = ""
            Else
                If InStr(LCase(sAddr1), LCase(_line1(iIndex).InnerText)) = 0 Then
                    sAddr1 = sName
                    sAddr2 = _line1(iIndex).InnerText
                    sAddr2a = _line2(iIndex).InnerText
                Else
                    sAddr1 = sName & " " & _line1(iIndex).InnerText
                    sAddr2 = _line2(iIndex).InnerText
                    sAddr2a = ""
                End If
            End If
        End If
        sTown = _town(0).InnerText
        If gPrefs(16) = "Y" Then
            sCY = _county(0).InnerText
        Else
            sCY = ""
        End If
        sPostcode = _postcode(0).InnerText

        sAddr1 = StrConv(LCase(sAddr1), vbProperCase)
        sAddr2 = StrConv(LCase(sAddr2), vbProperCase)
        sAddr2a = StrConv(LCase(sAddr2a), vbProperCase)
        sTown = StrConv(LCase(sTown), vbProperCase)
        sCY = StrConv(LCase(sCY), vbProperCase)
        sPostcode = UCase(sPostcode)

        ' Each kept part ends with CRLF, so a non-empty result ends with a line break.
        sReturn = ""
        If sAddr1 <> "" Then sReturn = sReturn & sAddr1 & vbCrLf
        If sAddr2 <> "" Then sReturn = sReturn & sAddr2 & vbCrLf
        If sAddr2a <> "" Then sReturn = sReturn & sAddr2a & vbCrLf
        If sTown <> "" Then sReturn = sReturn & sTown & vbCrLf
        If sCY <> "" Then sReturn = sReturn & sCY & vbCrLf
        If sPostcode <> "" Then sReturn = sReturn & sPostcode & vbCrLf

        Return sReturn
    End Function
    Public Sub pr_worldaddress_bits(lb As DevExpress.XtraEditors.ListBoxControl, frm As Form)
        pr_crafty_bits(lb, frm)
    End Sub
    ''' <summary>
    ''' Needs the local postcode table loaded, checked by a row count first. An empty table or an
    ''' empty postcode shows a message and sets bError.
    ''' </summary>
    Public Sub pr_Xsearch_AUS(frm As Form, lbList As DevExpress.XtraEditors.ListBoxControl, sPostcode As String, ByRef bError As Boolean)
        Dim iCount As Integer = 0
        Dim myReader As OleDb.OleDbDataReader
        myReader = fn_select("select count(*) as pcount from tblauspostcode")
        If myReader.Read Then iCount = myReader("pcount")
        myReader.Close()

        If iCount = 0 Then
            MsgBox("No postcode data found - please load the data via the Preferences screen.")
            bError = True
            Exit Sub
        End If
        If sPostcode = "" Then
            MsgBox("Please enter the postcode first.", MsgBoxStyle.Exclamation)
            bError = True
            Exit Sub
        End If
        Dim sSQL As String = "select aus_postcode, aus_locality, aus_state from tblauspostcode "
        ' Matches the entered text anywhere in the stored postcode. Single quotes are doubled so
        ' the value stays inside the SQL string literal.
        sSQL = sSQL & "where aus_postcode like '%" & Replace(sPostcode, "'", "''") & "%' order by 1"
        myReader = fn_select(sSQL)

        ' bError starts True and is cleared by the first row read, so it stays True only when
        ' nothing matched.
        bError = True
        lbList.Items.Clear()
        lbList.Items.Add("<Cancel and go back>")
        Do While myReader.Read
            ' Row text is postcode, state and locality joined by single spaces; the AUS bits
            ' routines split it again on the first two spaces.
            lbList.Items.Add(myReader("aus_postcode") & " " & myReader("aus_state") & " " & myReader("aus_locality"))
            bError = False
        Loop
        myReader.Close()
        If bError Then
            MsgBox("No matches found for this postcode.", MsgBoxStyle.Information)
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Runs no search: it only shows an information message and sets bError so the caller gets no
    ''' result.
    ''' </summary>
    Public Sub pr_Xsearch_paf(lbList As DevExpress.XtraEditors.ListBoxControl, sPostcode As String, ByRef bError As Boolean)
        MsgBox("FOR UK CUSTOMERS ONLY" & vbCrLf & vbCrLf & _
               "This button invokes a postcode search facility." & vbCrLf & _
               "This data is available for an annual license fee." & vbCrLf & _
               "If you are interested in this facility or require further information" & vbCrLf & _
               "then please contact the PetAdmin team.", MsgBoxStyle.Information)
        bError = True
    End Sub
    Public Sub pr_XAUS_bits(lb As DevExpress.XtraEditors.ListBoxControl, frm As Form)
        If lb.SelectedIndex = 0 Then Exit Sub

        Dim ctl As Control
        ' Positions of the first two spaces. For "2000 NSW SYDNEY" they are 5 and 9, giving
        ' postcode "2000", state "NSW " with its trailing space, and locality "SYDNEY". A locality
        ' holding spaces stays whole, since it takes everything after the second space.
        Dim iComma1 As Integer = InStr(1, lb.SelectedItem, " ")
        Dim iComma2 As Integer = InStr(iComma1 + 1, lb.SelectedItem, " ")
        ' Every top-level control is searched, and each control found is written again on every
        ' pass.
        For Each ctlItem As Control In frm.Controls
            ctl = fn_control(ctlItem, "txtAddr2")
            If Not ctl Is Nothing Then ctl.Text = Mid(lb.SelectedItem, iComma2 + 1)
            ctl = fn_control(ctlItem, "txtAddr2a")
            If Not ctl Is Nothing Then ctl.Text = Mid(lb.SelectedItem, iComma1 + 1, iComma2 - iComma1)
            ctl = fn_control(ctlItem, "txtAddr2b")
            If Not ctl Is Nothing Then ctl.Text = "AUSTRALIA"
            ctl = fn_control(ctlItem, "txtCounty")
            If Not ctl Is Nothing Then ctl.Text = ""
            ctl = fn_control(ctlItem, "txtPostcode")
            If Not ctl Is Nothing Then ctl.Text = Mid(lb.SelectedItem, 1, iComma1 - 1)
        Next

    End Sub
    ''' <summary>
    ''' Returns locality, state, "AUSTRALIA" and postcode on separate lines, split the same way as
    ''' pr_XAUS_bits. Returns "" for the cancel entry.
    ''' </summary>
    Public Function fn_XAUS_bits(lb As DevExpress.XtraEditors.ListBoxControl) As String
        If lb.SelectedIndex = 0 Then Return ""

        Dim iComma1 As Integer = InStr(1, lb.SelectedItem, " ")
        Dim iComma2 As Integer = InStr(iComma1 + 1, lb.SelectedItem, " ")

        Dim sReturn As String = Mid(lb.SelectedItem, iComma2 + 1) & vbCrLf & Mid(lb.SelectedItem, iComma1 + 1, iComma2 - iComma1) & vbCrLf & "AUSTRALIA" & vbCrLf & Mid(lb.SelectedItem, 1, iComma1 - 1)
        Return sReturn

    End Function
    ''' <summary>
    ''' Depth-first search by Name that checks the control itself before its children. Returns the
    ''' first match, or Nothing when no control in that branch has the name.
    ''' </summary>
    Private Function fn_control(ByRef c As Control, ByVal n As String) As Control

        If c.Name = n Then Return c
        If c.HasChildren Then
            For Each cc As Control In c.Controls
                Dim o = fn_control(cc, n)
                If Not o Is Nothing Then Return o
            Next
        End If
        Return Nothing
    End Function
    Public Sub pr_paf_bits(ix As Integer, frm As Form)
    End Sub
    ''' <summary>
    ''' Replaces each match by rebuilding the string around it, then searches again from the same
    ''' position so text moved into place is checked too. Example: removing spaces from "A  B" gives
    ''' "A B" and then "AB".
    ''' </summary>
    Private Function ReplaceSubString(ByVal txtstr As String, ByVal findstr As String, ByVal repl As String) As String

        Dim i As Integer
        i = 1

        ' Initialize counter variable.
        i = InStr(i, txtstr, findstr)
        ' Get first occurrence. 

        Do While i > 0
            ' Loop if substring is found.
            If Len(Mid(txtstr, i)) = 0 Then
                Exit Do
            End If

            txtstr = Left(txtstr, i - 1) & repl & Mid(txtstr, i + Len(findstr))
            i = InStr(i, txtstr, findstr)
            ' Get next occurrence.
        Loop

        ReplaceSubString = txtstr
        Exit Function

    End Function
End Module
End Namespace
