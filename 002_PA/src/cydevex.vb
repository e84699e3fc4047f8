' Loads heating and minimum-fee settings from cydevex.xml in the data folder into module
' variables, then uses them to rebuild two kinds of extra line in an invoice line list.
' pr_init_cydevex must run before the two pricing routines, since they read the H_ values it
' fills, and it parses the file only while gCydevexDoc is Nothing. pr_cydevex_heating replaces any
' heating line with one charged per distinct run and date inside the heating season.
' pr_cydevex_minfees replaces any minimum-fee line with a top-up when the total falls short. Both
' put removed line numbers into arDel and set a flag saying whether they added a line.
Imports System.Xml

Namespace PA
Module cydevex
    Public gCydevexDoc As XmlDocument
    Public H_HeatingExtrasDesc As String = ""
    ''' <summary>
    ''' Set by pr_cydevex_heating and pr_cydevex_minfees to report whether their last call added a
    ''' line.
    ''' </summary>
    Public bCydevexHeat, bCydevexMinFee As Boolean
    Public H_HeatingCost As Double = 0
    Public H_HeatingTaxRate As Double = 0
    Public H_MinFeesExtrasDesc As String = ""
    Public H_MinFeeAmount As Double = 0
    Public H_MinFeeTaxRate As Double = 0
    ''' <summary>
    ''' Season bounds as day and month; an end month below the start month means the season wraps
    ''' past year end.
    ''' </summary>
    Public H_HeatingStartDay As Integer = 0
    Public H_HeatingStartMonth As Integer = 0
    Public H_HeatingEndDay As Integer = 0
    Public H_HeatingEndMonth As Integer = 0

    Public Function fn_cydevex() As Boolean
        If My.Computer.FileSystem.FileExists(fn_folder("data") & "\cydevex.xml") Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Sub pr_init_cydevex()
        Dim rootnode As XmlNode
        If Not fn_cydevex() Then Return
        If gCydevexDoc Is Nothing Then
            Try
                Dim docPath As String = fn_folder("data") & "\cydevex.xml"
                gCydevexDoc = New XmlDocument
                ' Stops the document from resolving external resources such as DTDs while loading.
                gCydevexDoc.XmlResolver = Nothing
                gCydevexDoc.Load(docPath)
                Try
                    rootnode = gCydevexDoc.SelectSingleNode("/Cydevex")
                    H_HeatingExtrasDesc = rootnode.SelectSingleNode("HeatingExtrasDesc").InnerText
                    H_MinFeesExtrasDesc = rootnode.SelectSingleNode("H_MinFeesExtrasDesc").InnerText
                    ' Text is converted implicitly to numbers, so a missing node or unparsable
                    ' value throws here; values assigned before the failure are kept.
                    H_HeatingCost = rootnode.SelectSingleNode("H_HeatingCost").InnerText
                    H_HeatingTaxRate = rootnode.SelectSingleNode("H_HeatingTaxRate").InnerText
                    H_MinFeeAmount = rootnode.SelectSingleNode("H_MinFeeAmount").InnerText
                    H_MinFeeTaxRate = rootnode.SelectSingleNode("H_MinFeeTaxRate").InnerText
                    H_HeatingStartDay = rootnode.SelectSingleNode("H_HeatingStartDay").InnerText
                    H_HeatingStartMonth = rootnode.SelectSingleNode("H_HeatingStartMonth").InnerText
                    H_HeatingEndDay = rootnode.SelectSingleNode("H_HeatingEndDay").InnerText
                    H_HeatingEndMonth = rootnode.SelectSingleNode("H_HeatingEndMonth").InnerText
                Catch ex As Exception
                    MsgBox("Failed to load Cydevex's variables.")
                End Try
            Catch ex As Exception
                MsgBox("Failed to access Cydevex's file.")
                Return
            End Try
        End If
    End Sub
    Public Sub pr_cydevex_heating(ByRef arInv As ArrayList, ByRef arDel As ArrayList)
        Dim inv As frmXInvoice.InvRecord
        Dim arDates As ArrayList
        Dim c1, c2 As comboPair
        Dim dExtrasCost As Double
        Dim iMonth, iDay As Integer
        Dim iCount As Integer = 0
        bCydevexHeat = False
        Dim iLoop As Integer = 0
        ' Index advances only when nothing is removed, so RemoveAt does not skip the next line.
        While iLoop < arInv.Count
            inv = arInv(iLoop)
            If inv.srv_code = fn_Quotes(H_HeatingExtrasDesc) Then
                If inv.ie_no <> 0 Then
                    ' Lines with a nonzero ie_no are handed back in arDel for the caller to
                    ' delete; lines with zero are only dropped from the list.
                    arDel.Add(inv.ie_no)
                End If
                arInv.RemoveAt(iLoop)
            Else
                iLoop = iLoop + 1
            End If
        End While
        arDates = New ArrayList
        For iLoop = 0 To UBound(gBk.aPets, 1) - 1
            For iLoop2 As Integer = 0 To UBound(gBk.aPets(iLoop).aRuns, 1) - 1
                arDates.Add(New comboPair(gBk.aPets(iLoop).aRuns(iLoop2).iRun, CStr(gBk.aPets(iLoop).aRuns(iLoop2).dDate)))
            Next
        Next
        ' Sorting by run, then date, places identical pairs next to each other for the duplicate
        ' pass below.
        arDates.Sort(New comboPairComparer)
        iLoop = 0
        ' Drops pairs equal to their predecessor, so the same run on the same date counts once
        ' even when listed twice.
        While iLoop < arDates.Count
            If iLoop > 0 Then
                c1 = arDates(iLoop - 1)
                c2 = arDates(iLoop)
                If c1.Value = c2.Value And c1.Description = c2.Description Then
                    arDates.RemoveAt(iLoop)
                Else
                    iLoop = iLoop + 1
                End If
            Else
                iLoop = iLoop + 1
            End If
        End While
        For iLoop = 0 To arDates.Count - 1
            c1 = arDates(iLoop)
            iDay = DatePart("d", c1.Description)
            iMonth = DatePart("m", c1.Description)
            ' Example: season 15 Nov to 10 Mar takes the wrap branches; 2 Dec counts (12 > 11), 20
            ' Feb counts (2 < 3), 12 Mar does not (day 12 > 10).
            If H_HeatingStartMonth <= H_HeatingEndMonth Then
                If iMonth >= H_HeatingStartMonth And iMonth <= H_HeatingEndMonth Then
                    If ((iMonth > H_HeatingStartMonth) Or iDay >= H_HeatingStartDay) And ((iMonth < H_HeatingEndMonth) Or iDay <= H_HeatingEndDay) Then
                        iCount = iCount + 1
                    End If
                End If
            ElseIf iMonth >= H_HeatingStartMonth Then
                If (iMonth > H_HeatingStartMonth) Or iDay >= H_HeatingStartDay Then
                    iCount = iCount + 1
                End If
            ElseIf iMonth <= H_HeatingEndMonth Then
                If (iMonth < H_HeatingEndMonth) Or (iDay <= H_HeatingEndDay) Then
                    iCount = iCount + 1
                End If
            End If
        Next
        If iCount > 0 Then
            ' Example: 3 qualifying dates at 5.00 give one line with quantity 3 and amount 15.00.
            dExtrasCost = iCount * H_HeatingCost
            arInv.Add(New frmXInvoice.InvRecord(0, "", "", fn_Quotes(H_HeatingExtrasDesc), 0, "", H_HeatingCost, iCount, dExtrasCost, 0, "E", H_HeatingTaxRate, 0, 0, 0))
            bCydevexHeat = True
        End If
    End Sub
    Public Sub pr_cydevex_minfees(ByRef arInv As ArrayList, ByRef arDel As ArrayList, ByVal dTotal As Double)
        Dim iLoop As Integer
        Dim inv As frmXInvoice.InvRecord
        Dim dExtrasCost As Double = 0
        bCydevexMinFee = False
        iLoop = 0
        While iLoop < arInv.Count
            inv = arInv(iLoop)
            If inv.srv_code = fn_Quotes(H_MinFeesExtrasDesc) Then
                If inv.ie_no <> 0 Then
                    arDel.Add(inv.ie_no)
                End If
                ' The old top-up is subtracted from dTotal below, which is treated as already
                ' including it; with several such lines only the last cost is kept.
                dExtrasCost = inv.ii_cost
                arInv.RemoveAt(iLoop)
            Else
                iLoop = iLoop + 1
            End If
        End While
        ' Example: total 40 containing an old top-up of 10 and minimum 50 gives 30 < 50, so the
        ' new top-up is 20. When not short, the old line stays removed and nothing is added.
        If dTotal - dExtrasCost < H_MinFeeAmount Then
            dExtrasCost = H_MinFeeAmount - (dTotal - dExtrasCost)
            arInv.Add(New frmXInvoice.InvRecord(0, "", "", fn_Quotes(H_MinFeesExtrasDesc), 0, "", dExtrasCost, 1, dExtrasCost, 0, "E", H_MinFeeTaxRate, 0, 0, 0))
            bCydevexMinFee = True
        End If
    End Sub
    Public Class comboPairComparer
        Implements IComparer

        ''' <summary>
        ''' Orders by Value, then by Description parsed as a date; the sign of the Value difference
        ''' gives the order.
        ''' </summary>
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
            Dim c1, c2 As comboPair
            c1 = CType(x, comboPair)
            c2 = CType(y, comboPair)
            If c1.Value = c2.Value Then
                Return DateTime.Compare(CDate(c1.Description), CDate(c2.Description))
            Else
                Return (c1.Value - c2.Value)
            End If
        End Function
    End Class
End Module
End Namespace
