' Declares a public class with no members inside namespace PA.
Namespace PA
''' <summary>
''' Instances expose only members inherited from Object.
''' </summary>
Public Class XtraEmpty

End Class
End Namespace
