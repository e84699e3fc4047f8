' Provides four shared wrappers, each passing its arguments unchanged to the matching common
' method (same name without the trailing 1) and returning that method's result as is.
#Region "Imports"
#End Region


Namespace PA
Public Class pa_common

#Region "Public Methods"
    Public Shared Function fn_SQLdate1(ByVal sDate As DateTime) As String

        Return common.fn_SQLdate(sDate)

    End Function

    ''' <summary>
    ''' The data reader comes straight from common.fn_select; this wrapper neither opens nor closes
    ''' it.
    ''' </summary>
    Public Shared Function fn_select1(ByVal sSQL As String) As OleDb.OleDbDataReader

        Return common.fn_select(sSQL)

    End Function

    Public Shared Function fn_sql_write1(ByVal sSQL As String) As Integer

        Return common.fn_sql_write(sSQL)

    End Function

    Public Shared Function fn_iif1(ByVal sTest As String, ByVal sTrue As String, ByVal sFalse As String) As String

        Return common.fn_iif(sTest, sTrue, sFalse)

    End Function


#End Region

End Class
'public class
End Namespace
'namespace
