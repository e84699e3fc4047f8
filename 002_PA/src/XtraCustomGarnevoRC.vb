' Declares an empty public class in the PA namespace, with no members or behavior.
Namespace PA
Public Class XtraCustomGarnevoRC

End Class
End Namespace
