Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Diagnostics.CodeAnalysis
Imports System.Linq

Imports UiPath.DocumentProcessing.Contracts.Actions.Statuses
Imports UiPath.DocumentProcessing.Contracts.UserManagement
Imports UiPath.DocumentProcessing.Contracts.Utils
Imports UiPath.DocumentProcessing.Contracts.ValueTypes
Imports UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle
Imports UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.SDK
Imports UiPath.Platform.ResourceHandling


Namespace Namespace_c8d3
Partial Public Class Main_AP_InvoiceProcessing_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot

    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly
        Inherits Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly

        ''' <summary>
        ''' The tree form and __Expr72Get below must describe the same expression, or the tree and
        ''' the compiled delegate would give different results for the same activity.
        ''' </summary>
        Friend Function [__Expr72GetTree]() As System.Linq.Expressions.Expression 
            ' Reading Id.Value assumes the discrepancy task already has an Id, so this is only
            ' valid after that task exists.
            Dim expressionTree0 As System.Linq.Expressions.Expression(Of System.Func(Of Long)) = (Function() (Me.discrepanciesOutput.Id.Value)) 
            Return MyBase.RewriteExpressionTree(expressionTree0)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function [__Expr72Get]() As Long
            Return Me.discrepanciesOutput.Id.Value
        End Function
        ''' <summary>
        ''' The ValueType___ form refreshes value-type locations before reading, so a stale copy is
        ''' never returned.
        ''' </summary>
        Public Function ValueType___Expr72Get() As Long
            Call Me.GetValueTypeValues()
            Return [__Expr72Get]()
        End Function
        Friend Function [__Expr73GetTree]() As System.Linq.Expressions.Expression 
            Dim expressionTree0 As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) = (Function() (Me.discrepanciesOutput)) 
            Return MyBase.RewriteExpressionTree(expressionTree0)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function [__Expr73Get]() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Return Me.discrepanciesOutput
        End Function
        Public Function ValueType___Expr73Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Call Me.GetValueTypeValues()
            Return [__Expr73Get]()
        End Function

        ''' <summary>
        ''' Stays 0 until Validate runs, and the constructors subtract it from the location count,
        ''' so Validate must run before any instance computes its offset.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' The last 28 location references belong to this context. Example: 30 references give
        ''' offset 2, so slot 27 is read at index 29.
        ''' </summary>
        Public Shared Shadows Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            ' Fewer than 28 references cannot hold this context's slots, so it is rejected instead
            ' of indexing out of range.
            If (validateLocationCount AndAlso (locationReferences.Count < 28)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 28) 
            End If
            expectedLocationsCount = 28
            ' IsNot compares the exact Type, so a subtype or a renamed variable in slot 27 fails
            ' validation.
            If ((locationReferences(offset + 27).Name <> "discrepanciesOutput") OrElse (locationReferences(offset + 27).Type IsNot GetType(UiPath.Persistence.Activities.ExternalTask.ExternalTaskData))) Then
                Return False
            End If
            ' The base is passed False with the same offset so it checks its lower slots in this
            ' same window rather than recomputing its own.
            Return Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, False, offset)
        End Function

    End Class

    <System.CodeDom.Compiler.GeneratedCode("UiPath.Workflow", "6.0.0.0"),
     System.ComponentModel.Browsable(False),
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext12
        Inherits Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2

        Private locationsOffset As Integer
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset as boolean)
            ' The base is told not to compute an offset because SetLocationsOffset below sets it
            ' for both levels at once.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                ' Example: 31 locations minus the expected 28 gives offset 3, so slot 27 maps to
                ' location 30.
                SetLocationsOffset(locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext12.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset as boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext12.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Get and Set use the same slot 27 plus offset, so both must change together if the layout
        ''' moves.
        ''' </summary>
        Protected Shadows Property createdDocumentValidationTask As UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation.CreatedValidationAction(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)
            Get
                Return CType(MyBase.GetVariableValue(27 + locationsOffset), UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation.CreatedValidationAction(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))
            End Get

            Set
                MyBase.SetVariableValue(27 + locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' This only forwards to the framework's compiled data context cache and adds no behaviour
        ''' of its own.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) as System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' The base must get the same offset, or inherited slots would be read from a different
        ''' window than slot 27.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            mybase.SetLocationsOffset(locationsOffset)
        End Sub

        Friend Function [__Expr78GetTree]() As System.Linq.Expressions.Expression 
            Dim expressionTree0 As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation.CreatedValidationAction(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))) = (Function() (Me.createdDocumentValidationTask)) 
            Return MyBase.RewriteExpressionTree(expressionTree0)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function [__Expr78Get]() As UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation.CreatedValidationAction(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)
            Return Me.createdDocumentValidationTask
        End Function
        ''' <summary>
        ''' The read-write getter also refreshes value-type locations first, just like the read-only
        ''' variant.
        ''' </summary>
        Public Function ValueType___Expr78Get() As UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation.CreatedValidationAction(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)
            Call Me.GetValueTypeValues()
            Return [__Expr78Get]()
        End Function
        <System.Diagnostics.DebuggerHidden()>
        Public Sub [__Expr78Set](value As UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation.CreatedValidationAction(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))
            Me.createdDocumentValidationTask = value
        End Sub
        ''' <summary>
        ''' The order matters: refresh value-type locations, assign, then write them back. Skipping
        ''' the last step loses the assignment for value-type slots.
        ''' </summary>
        Public Sub ValueType___Expr78Set(value As UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation.CreatedValidationAction(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))
            Call Me.GetValueTypeValues()
            Call [__Expr78Set](value)
            Call Me.SetValueTypeValues()
        End Sub

        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' This does the same window check as the class above, but slot 27 here must be
        ''' createdDocumentValidationTask.
        ''' </summary>
        Public Shared Shadows Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 28)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 28) 
            End If
            expectedLocationsCount = 28
            If ((locationReferences(offset + 27).Name <> "createdDocumentValidationTask") OrElse (locationReferences(offset + 27).Type IsNot GetType(UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation.CreatedValidationAction(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)))) Then
                Return False
            End If
            ' It delegates to the writable base TypedDataContext2, which matches this class's
            ' inheritance rather than the ForReadOnly chain.
            Return Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.Validate(locationReferences, False, offset)
        End Function

    End Class

    <System.CodeDom.Compiler.GeneratedCode("UiPath.Workflow", "6.0.0.0"),
     System.ComponentModel.Browsable(False),
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly
        Inherits Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly

        ''' <summary>
        ''' The read-only variant keeps its own offset, because its constructors compute it
        ''' independently of the writable class.
        ''' </summary>
        Private locationsOffset As Integer
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset as boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset as boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' There is only a getter here, so expressions in this context can read the validation task
        ''' but never replace it.
        ''' </summary>
        Protected ReadOnly Shadows Property createdDocumentValidationTask As UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation.CreatedValidationAction(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)
            Get
                Return CType(MyBase.GetVariableValue(27 + locationsOffset), UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation.CreatedValidationAction(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))
            End Get

        End Property

        Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) as System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            mybase.SetLocationsOffset(locationsOffset)
        End Sub

        Friend Function [__Expr79GetTree]() As System.Linq.Expressions.Expression 
            ' The task title is built from FullName. For example, a FullName of "inv_001.pdf"
            ' gives "Review Invoice inv_001.pdf". If invoiceFile is Nothing, this raises
            ' NullReferenceException.
            Dim expressionTree0 As System.Linq.Expressions.Expression(Of System.Func(Of String)) = (Function() ("Review Invoice " & Me.invoiceFile.FullName)) 
            Return MyBase.RewriteExpressionTree(expressionTree0)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function [__Expr79Get]() As String
            Return "Review Invoice " & Me.invoiceFile.FullName
        End Function
        Public Function ValueType___Expr79Get() As String
            Call Me.GetValueTypeValues()
            Return [__Expr79Get]()
        End Function
        Friend Function [__Expr80GetTree]() As System.Linq.Expressions.Expression 
            Dim expressionTree0 As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))) = (Function() (Me.extractedData)) 
            Return MyBase.RewriteExpressionTree(expressionTree0)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function [__Expr80Get]() As UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)
            Return Me.extractedData
        End Function
        Public Function ValueType___Expr80Get() As UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)
            Call Me.GetValueTypeValues()
            Return [__Expr80Get]()
        End Function
        Friend Function [__Expr81GetTree]() As System.Linq.Expressions.Expression 
            ' This is a chained access, so it fails if createdDocumentValidationTask or its
            ' ActionData is Nothing, or if Id has no value.
            Dim expressionTree0 As System.Linq.Expressions.Expression(Of System.Func(Of Long)) = (Function() (Me.createdDocumentValidationTask.ActionData.Id.Value)) 
            Return MyBase.RewriteExpressionTree(expressionTree0)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function [__Expr81Get]() As Long
            Return Me.createdDocumentValidationTask.ActionData.Id.Value
        End Function
        Public Function ValueType___Expr81Get() As Long
            Call Me.GetValueTypeValues()
            Return [__Expr81Get]()
        End Function
        Friend Function [__Expr82GetTree]() As System.Linq.Expressions.Expression 
            ' This has the same body as __Expr81, but each number is its own entry point bound to
            ' a separate expression, so the two are not merged.
            Dim expressionTree0 As System.Linq.Expressions.Expression(Of System.Func(Of Long)) = (Function() (Me.createdDocumentValidationTask.ActionData.Id.Value)) 
            Return MyBase.RewriteExpressionTree(expressionTree0)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function [__Expr82Get]() As Long
            Return Me.createdDocumentValidationTask.ActionData.Id.Value
        End Function
        Public Function ValueType___Expr82Get() As Long
            Call Me.GetValueTypeValues()
            Return [__Expr82Get]()
        End Function
        Friend Function [__Expr83GetTree]() As System.Linq.Expressions.Expression 
            Dim expressionTree0 As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation.CreatedValidationAction(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))) = (Function() (Me.createdDocumentValidationTask)) 
            Return MyBase.RewriteExpressionTree(expressionTree0)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function [__Expr83Get]() As UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation.CreatedValidationAction(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)
            Return Me.createdDocumentValidationTask
        End Function
        Public Function ValueType___Expr83Get() As UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation.CreatedValidationAction(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)
            Call Me.GetValueTypeValues()
            Return [__Expr83Get]()
        End Function

        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Validation for the read-only variant expects the same 28-slot window and slot name as
        ''' TypedDataContext12.
        ''' </summary>
        Public Shared Shadows Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 28)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 28) 
            End If
            expectedLocationsCount = 28
            If ((locationReferences(offset + 27).Name <> "createdDocumentValidationTask") OrElse (locationReferences(offset + 27).Type IsNot GetType(UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation.CreatedValidationAction(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)))) Then
                Return False
            End If
            ' Delegating to the ForReadOnly base keeps the whole chain read-only.
            Return Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, False, offset)
        End Function

    End Class

End Class
End Namespace
