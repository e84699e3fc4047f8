' Declares a public class inside the PA namespace that has no members.
Namespace PA
Public Class XtraCustomRoundSto

End Class
End Namespace
