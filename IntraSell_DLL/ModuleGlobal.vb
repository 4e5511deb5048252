''' <summary>
''' A public module that declares no members, so callers get nothing from it.
''' </summary>
Public Module ModuleGlobal

End Module
