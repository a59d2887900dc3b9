''' <summary>
''' A root serves an expression only for its exact text, type and direction, and only where the visible
''' locations end with the workflow's arguments and variables in the order its contexts expect.
''' </summary>
Public Class ExpressionRootTests

    ''' <summary>
    ''' Builds a location list from alternating name and type arguments, so each even index holds a
    ''' name and the next index holds its type. An odd count fails at pairs(i + 1), and a non-Type
    ''' second item fails the CType cast.
    ''' </summary>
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
        ' A right-value expression (False) that reads no variable still needs the exact argument
        ' list, and it reports id 0.
        Assert.True(root.CanExecuteExpression(GetType(Boolean), "New Random().Next(0, 2) = 1", False, args, id))
        Assert.Equal(0, id)
        ' The same root reports id 1 for the text used as an assignment target (True).
        Assert.True(root.CanExecuteExpression(GetType(Boolean), "out_validationResult", True, args, id))
        Assert.Equal(1, id)
        ' The same text and type asked for as a right value has no match, and the failure sets id
        ' to -1.
        Assert.False(root.CanExecuteExpression(GetType(Boolean), "out_validationResult", False, args, id))
        Assert.Equal(-1, id)
        ' The names and types are unchanged, but the first two are swapped, so the order alone
        ' decides the rejection.
        Dim swapped = Refs("out_validationResult", GetType(Boolean), "in_extractedData", GetType(IDocumentData(Of Invoices)), "in_vendorName", GetType(String))
        Assert.False(root.CanExecuteExpression(GetType(Boolean), "out_validationResult", True, swapped, id))
        ' Keeping only the first two arguments also fails, so the list must be complete and not
        ' just a matching prefix.
        Assert.False(root.CanExecuteExpression(GetType(Boolean), "out_validationResult", True, args.Take(2).ToList(), id))
    End Sub

    <Fact>
    Public Sub ValidateInvoiceRootServesItsVariableOnlyInsideTheSequenceScope()
        Dim root As New Namespace_5286.ValidateInvoice_Expressions(New Sequence())
        Dim args = Refs("extractedData", GetType(IDocumentData(Of Invoices)), "invoiceToValidate", GetType(ILocalResource))
        ' The sequence variable documentData follows the workflow arguments, giving the scope the
        ' root's contexts expect.
        Dim scope = args.Concat(Refs("documentData", GetType(UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification.DocumentData))).ToList()
        Dim id As Integer
        ' invoiceToValidate is declared as ILocalResource but is served when requested as
        ' IResource. The requested expression type counts, not the variable's declared type.
        Assert.True(root.CanExecuteExpression(GetType(IResource), "invoiceToValidate", False, scope, id))
        Assert.Equal(0, id)
        Assert.True(root.CanExecuteExpression(GetType(UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification.DocumentData), "documentData", True, scope, id))
        Assert.Equal(1, id)
        ' Without the trailing documentData the lookup fails, even though this expression does not
        ' read that variable.
        Assert.False(root.CanExecuteExpression(GetType(IResource), "invoiceToValidate", False, args, id))
        ' Asking for the variable's own declared type instead of IResource is rejected.
        Assert.False(root.CanExecuteExpression(GetType(ILocalResource), "invoiceToValidate", False, scope, id))
    End Sub

    <Fact>
    Public Sub ExtractInvoiceRootMatchesTheExactExpressionType()
        Dim root As New Namespace_1490.ExtractInvoiceData_Expressions(New Sequence())
        Dim args = Refs("out_extractedData", GetType(IDocumentData(Of Invoices)), "in_invoiceFile", GetType(UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem), "out_updatedInvoiceFile", GetType(ILocalResource))
        Dim id As Integer
        Assert.True(root.CanExecuteExpression(GetType(ILocalResource), "in_invoiceFile.ToLocalResource", False, args, id))
        ' Id 2 shows that ids depend on the expression, not on the position of the argument the
        ' expression reads.
        Assert.Equal(2, id)
        ' IResource is not accepted where the expression was registered as ILocalResource.
        Assert.False(root.CanExecuteExpression(GetType(IResource), "in_invoiceFile.ToLocalResource", False, args, id))
        ' Reversing the three arguments breaks the required order.
        Assert.False(root.CanExecuteExpression(GetType(ILocalResource), "in_invoiceFile.ToLocalResource", False, args.AsEnumerable().Reverse().ToList(), id))
    End Sub

    <Fact>
    Public Sub MainRootServesEachExpressionOnlyInTheScopeThatDeclaresItsVariables()
        Dim task = GetType(UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
        Dim message = GetType(UiPath.MicrosoftOffice365.Models.Office365Message)
        ' The five event arguments lead every scope in this workflow. Main's variables, then
        ' nested scope variables, are appended after them.
        Dim args = Refs("UiPathEvent", GetType(String), "UiPathEventObjectType", GetType(String), "UiPathEventConnector", GetType(String), "UiPathAdditionalEventData", GetType(String), "UiPathEventObjectId", GetType(String))
        Dim main = args.Concat(Refs("transactionItem", GetType(UiPath.Core.QueueItem), "extractedData", GetType(IDocumentData(Of Invoices)), "accountName", GetType(String), "vendorInCoupa", GetType(String),
            "validationResult", GetType(Boolean), "discrepanciesIdentified", GetType(Boolean), "invoiceFile", GetType(UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem), "updatedInvoiceFile", GetType(ILocalResource),
            "taskObjectOutput", task, "taskObjectOutput_1", task, "taskObjectOutput_4", task, "taskObjectOutput_5", task, "approvalHR", GetType(String), "approvalSimple", GetType(String), "approvalFinance", GetType(String),
            "email", message, "email_1", message, "emailFromVendor", message, "taskObjectOutput_3", task, "taskObjectOutput_2", task, "taskObjectOutput_6", task, "validationPath", GetType(Boolean))).ToList()
        ' routing adds approvalLevel, and hr nests one level deeper with approvalTaskHR.
        Dim routing = main.Concat(Refs("approvalLevel", GetType(String))).ToList()
        Dim hr = routing.Concat(Refs("approvalTaskHR", task)).ToList()
        Dim root As New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions(New Sequence())
        Dim id As Integer
        Assert.True(root.CanExecuteExpression(GetType(Boolean), "validationPath = False", False, main, id))
        Assert.Equal(10, id)
        Assert.True(root.CanExecuteExpression(GetType(String), "approvalHR", True, hr, id))
        Assert.Equal(50, id)
        Assert.True(root.CanExecuteExpression(GetType(Boolean), "approvalLevel = ""HR""", False, routing, id))
        Assert.Equal(45, id)
        ' approvalHR as an assignment target needs approvalTaskHR in scope, so routing alone is
        ' not enough.
        Assert.False(root.CanExecuteExpression(GetType(String), "approvalHR", True, routing, id))
        ' An expression from the outer scope fails when an extra inner variable is appended, so
        ' extra trailing locations count as a mismatch.
        Assert.False(root.CanExecuteExpression(GetType(Boolean), "validationPath = False", False, routing, id))
        ' Swapping the first two event arguments keeps every name and type but breaks the declared
        ' order.
        Dim declared = Refs("UiPathEventConnector", GetType(String), "UiPathEvent", GetType(String)).Concat(main.Skip(2)).ToList()
        Assert.False(root.CanExecuteExpression(GetType(Boolean), "validationPath = False", False, declared, id))
    End Sub
End Class
