' The namespace that frmXMainFiling.RunCountsAndNavigation.vb imports (no member of it is used): declared so that the import does not
' resolve to mscorlib's inaccessible Interop class.
Namespace Interop
End Namespace
