''' <summary>
''' A root serves an expression only for its exact text, type and direction, and only where the visible
''' locations end with the workflow's arguments and variables in the order its contexts expect.
''' </summary>
Public Class ExpressionRootTests

    Private Shared Function Refs(ParamArray pairs As Object()) As List(Of LocationReference)
        Dim list As New List(Of LocationReference)
        For i As Integer = 0 To pairs.Length - 1 Step 2
            list.Add(New LocationReference(CStr(pairs(i)), CType(pairs(i + 1), Type)))
        Next
        Return list
    End Function

    <Fact>
    Public Sub VendorCheckRootNeedsItsArgumentsInDeclaredOrder()
        Dim root As New Namespace_394f.ValidateVendorDataCoupa_Expressions(New Sequence())
        Dim args = Refs("in_extractedData", GetType(IDocumentData(Of Invoices)), "out_validationResult", GetType(Boolean), "in_vendorName", GetType(String))
        Dim id As Integer
        Assert.True(root.CanExecuteExpression(GetType(Boolean), "New Random().Next(0, 2) = 1", False, args, id))
        Assert.Equal(0, id)
        Assert.True(root.CanExecuteExpression(GetType(Boolean), "out_validationResult", True, args, id))
        Assert.Equal(1, id)
        Assert.False(root.CanExecuteExpression(GetType(Boolean), "out_validationResult", False, args, id))
        Assert.Equal(-1, id)
        Dim swapped = Refs("out_validationResult", GetType(Boolean), "in_extractedData", GetType(IDocumentData(Of Invoices)), "in_vendorName", GetType(String))
        Assert.False(root.CanExecuteExpression(GetType(Boolean), "out_validationResult", True, swapped, id))
        Assert.False(root.CanExecuteExpression(GetType(Boolean), "out_validationResult", True, args.Take(2).ToList(), id))
    End Sub

    <Fact>
    Public Sub ValidateInvoiceRootServesItsVariableOnlyInsideTheSequenceScope()
        Dim root As New Namespace_5286.ValidateInvoice_Expressions(New Sequence())
        Dim args = Refs("extractedData", GetType(IDocumentData(Of Invoices)), "invoiceToValidate", GetType(ILocalResource))
        Dim scope = args.Concat(Refs("documentData", GetType(UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification.DocumentData))).ToList()
        Dim id As Integer
        Assert.True(root.CanExecuteExpression(GetType(IResource), "invoiceToValidate", False, scope, id))
        Assert.Equal(0, id)
        Assert.True(root.CanExecuteExpression(GetType(UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification.DocumentData), "documentData", True, scope, id))
        Assert.Equal(1, id)
        Assert.False(root.CanExecuteExpression(GetType(IResource), "invoiceToValidate", False, args, id))
        Assert.False(root.CanExecuteExpression(GetType(ILocalResource), "invoiceToValidate", False, scope, id))
    End Sub

    <Fact>
    Public Sub ExtractInvoiceRootMatchesTheExactExpressionType()
        Dim root As New Namespace_1490.ExtractInvoiceData_Expressions(New Sequence())
        Dim args = Refs("out_extractedData", GetType(IDocumentData(Of Invoices)), "in_invoiceFile", GetType(UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem), "out_updatedInvoiceFile", GetType(ILocalResource))
        Dim id As Integer
        Assert.True(root.CanExecuteExpression(GetType(ILocalResource), "in_invoiceFile.ToLocalResource", False, args, id))
        Assert.Equal(2, id)
        Assert.False(root.CanExecuteExpression(GetType(IResource), "in_invoiceFile.ToLocalResource", False, args, id))
        Assert.False(root.CanExecuteExpression(GetType(ILocalResource), "in_invoiceFile.ToLocalResource", False, args.AsEnumerable().Reverse().ToList(), id))
    End Sub
End Class
