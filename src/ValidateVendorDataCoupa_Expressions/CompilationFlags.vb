''' <summary>
''' Constants here are compiled into callers; rebuild them after changing values.
''' </summary>
Public Module CompilationFlags

    ' Enable this to have current directory helper
    Public Const EnableCurrentDirectoryWrapper As Boolean = True

End Module
