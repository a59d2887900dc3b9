' Exposes one public compile-time Boolean constant whose value is True.
Namespace ___brirotix_AP_InvoiceProcessing.Main_AP_InvoiceProcessing__

    Public Module CompilationFlags

        Public Const EnableCurrentDirectoryWrapper As Boolean = True

    End Module

End Namespace
