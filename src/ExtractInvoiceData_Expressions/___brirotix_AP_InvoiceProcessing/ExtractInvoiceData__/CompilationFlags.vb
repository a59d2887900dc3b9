' Holds one public compile-time Boolean constant, fixed at True.
Namespace ___brirotix_AP_InvoiceProcessing.ExtractInvoiceData__

    Public Module CompilationFlags
        ''' <summary>
        ''' Being Const, callers compile its value in directly.
        ''' </summary>
        Public Const EnableCurrentDirectoryWrapper As Boolean = True
    End Module

End Namespace
