' Declares class XtraCustomBMLongStay in namespace PA; this declaration itself adds no members.
Namespace PA
Public Class XtraCustomBMLongStay

End Class
End Namespace
