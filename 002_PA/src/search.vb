' Adds a record to the result list when its field matches the search text, either as a prefix or
' anywhere, chosen by a module-level option.
Namespace PA
Partial Module search


    Private sSearchOption As String

    Private Sub pr_check(ByVal arResult As Collections.ArrayList, ByVal r As SearchRecord, ByVal sField As String, ByVal s As String)

        ' Any other option value, including an unset one, falls through to matching anywhere in
        ' the field.
        If sSearchOption = "Search starts" Then
            If Left$(sField, Len(s)) = s Then
                arResult.Add(r)
            End If
        Else
            If InStr(sField, s) > 0 Then
                arResult.Add(r)
            End If
        End If
    End Sub



End Module
End Namespace
