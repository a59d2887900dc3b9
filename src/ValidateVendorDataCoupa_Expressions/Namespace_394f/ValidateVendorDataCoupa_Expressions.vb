Imports System.Activities.XamlIntegration
Imports System.Activities
Imports System.Linq.Expressions

Namespace Global.Namespace_394f

''' <summary>
''' Resolves the four expressions of the vendor check against its arguments: the condition
''' New Random().Next(0, 2) = 1 (id 0, read-only) and out_validationResult (ids 1 to 3, writable).
''' The ids must match in CanExecuteExpression, both InvokeExpression overloads and
''' GetExpressionTreeForExpression.
''' </summary>
Public Class ValidateVendorDataCoupa_Expressions
    Implements ICompiledExpressionRoot

    ''' <summary>
    ''' The workflow activity whose expressions this object serves. It is passed as the compiled
    ''' root to every data-context lookup and to each GetLocation call, so it must stay the same for
    ''' the object's whole life.
    ''' </summary>
    Dim rootActivity As Activity
    ''' <summary>
    ''' Loaded lazily by the first call to the activity-context overload of InvokeExpression and
    ''' reused by every later call. It is held as Object because it is only handed back, untouched,
    ''' to the cache helper.
    ''' </summary>
    Dim dataContextActivities As Object
    ''' <summary>
    ''' Always True. The same flag goes to both GetDataContextActivities and
    ''' GetCompiledDataContextCache, so the two lookups describe the same set of activities.
    ''' </summary>
    Dim forImplementation As Boolean = True

    ''' <summary>
    ''' Rejects a null root right away, because every later lookup and every GetLocation call passes
    ''' the root along.
    ''' </summary>
    Public Sub New(ByVal rootActivity As Activity)
        If rootActivity Is Nothing Then
            Throw New ArgumentNullException("rootActivity")
        End If

        Me.rootActivity = rootActivity
    End Sub

    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Function GetLanguage() As String Implements ICompiledExpressionRoot.GetLanguage
        ' Tells the runtime that the expression texts matched in CanExecuteExpression are Visual
        ' Basic, such as "New Random().Next(0, 2) = 1".
        Return "VB"
    End Function

    ''' <summary>
    ''' Runtime path with an ActivityContext. It turns an id from CanExecuteExpression into a value
    ''' (id 0) or a location (ids 1 to 3). Typed data contexts are kept in a two-slot array tied to
    ''' the activity context, so repeated evaluations in the same context reuse one context object
    ''' instead of building a new one each time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext) As Object Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression

        ' The activity list does not depend on the expression id, so it is fetched once and shared
        ' by all four branches.
        If dataContextActivities Is Nothing Then
            dataContextActivities = ValidateVendorDataCoupa_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(rootActivity, forImplementation)
        End If


        ' Only id 0 is a plain value. It goes through the read-only chain, which has getters but
        ' no setters for the arguments.
        If expressionId = 0 Then
            ' Read-only contexts use cache slot 0 and writable contexts slot 1.
            Dim cdc() As CompiledDataContext = ValidateVendorDataCoupa_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)

            ' On a cache miss the context is built with computelocationsOffset True. This places
            ' the three arguments at the end of the visible locations: with 5 locations the offset
            ' is 5 - 3 = 2, so the arguments sit at indexes 2, 3 and 4.
            If cdc(0) Is Nothing Then
                cdc(0) = New ValidateVendorDataCoupa_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
            End If
            ' Returns the Boolean itself, not a location. A condition only needs its result.
            Return (CType(cdc(0), ValidateVendorDataCoupa_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr0Get)
        ElseIf expressionId = 1 Then
            ' Asks for the cache with the same arguments and the same count of 2 as the id 0
            ' branch. The writable context then goes into slot 1, next to the read-only one in
            ' slot 0.
            Dim cdc() As CompiledDataContext = ValidateVendorDataCoupa_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)

            ' Ids 1, 2 and 3 all use slot 1, so whichever of them runs first in an activity
            ' context creates the one context the others reuse.
            If cdc(1) Is Nothing Then
                cdc(1) = New ValidateVendorDataCoupa_Expressions_TypedDataContext1(locations, activityContext, True)
            End If
            Dim context As ValidateVendorDataCoupa_Expressions_TypedDataContext1 = CType(cdc(1), ValidateVendorDataCoupa_Expressions_TypedDataContext1)
            ' Wraps the getter and setter pair in a location, so the runtime can both read and
            ' assign out_validationResult through it. The id, root and context let that location
            ' be tied to this expression and activity.
            Return (context.GetLocation(Of Boolean)(AddressOf context.ValueType___Expr1Get, AddressOf context.ValueType___Expr1Set, expressionId, rootActivity, activityContext))
        ElseIf expressionId = 2 Then
            ' Follows the same path as id 1. Only the getter and setter pair differs, and every
            ' pair reads and writes the same argument slot.
            Dim cdc() As CompiledDataContext = ValidateVendorDataCoupa_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)

            If cdc(1) Is Nothing Then
                cdc(1) = New ValidateVendorDataCoupa_Expressions_TypedDataContext1(locations, activityContext, True)
            End If
            Dim context As ValidateVendorDataCoupa_Expressions_TypedDataContext1 = CType(cdc(1), ValidateVendorDataCoupa_Expressions_TypedDataContext1)
            Return (context.GetLocation(Of Boolean)(AddressOf context.ValueType___Expr2Get, AddressOf context.ValueType___Expr2Set, expressionId, rootActivity, activityContext))
        ElseIf expressionId = 3 Then
            ' Same cache lookup and slot as ids 1 and 2. Only the Expr3 accessor pair differs.
            Dim cdc() As CompiledDataContext = ValidateVendorDataCoupa_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)

            If cdc(1) Is Nothing Then
                cdc(1) = New ValidateVendorDataCoupa_Expressions_TypedDataContext1(locations, activityContext, True)
            End If
            Dim context As ValidateVendorDataCoupa_Expressions_TypedDataContext1 = CType(cdc(1), ValidateVendorDataCoupa_Expressions_TypedDataContext1)
            Return (context.GetLocation(Of Boolean)(AddressOf context.ValueType___Expr3Get, AddressOf context.ValueType___Expr3Set, expressionId, rootActivity, activityContext))

        End If


        ' An id outside 0 to 3 gives Nothing rather than an exception. Callers should only pass
        ' ids that CanExecuteExpression handed out.
        Return Nothing
    End Function

    ''' <summary>
    ''' Overload that gets resolved Location objects instead of references and no activity context.
    ''' Nothing is cached here: each call builds a fresh typed context over the given list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location)) As Object Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression

        If expressionId = 0 Then
            ' The offset comes from the shared expectedLocationsCount that Validate sets to 3.
            ' CanExecuteExpression must therefore have run before this, or the count read here
            ' would still be 0.
            Dim context As ValidateVendorDataCoupa_Expressions_TypedDataContext1_ForReadOnly = New ValidateVendorDataCoupa_Expressions_TypedDataContext1_ForReadOnly(locations, True)
            Return (context.ValueType___Expr0Get)
        ElseIf expressionId = 1 Then
            Dim context As ValidateVendorDataCoupa_Expressions_TypedDataContext1 = New ValidateVendorDataCoupa_Expressions_TypedDataContext1(locations, True)
            ' Without an activity context, GetLocation takes only the getter and setter delegates.
            Return (context.GetLocation(Of Boolean)(AddressOf context.ValueType___Expr1Get, AddressOf context.ValueType___Expr1Set))
        ElseIf expressionId = 2 Then
            Dim context As ValidateVendorDataCoupa_Expressions_TypedDataContext1 = New ValidateVendorDataCoupa_Expressions_TypedDataContext1(locations, True)
            ' Id 2 builds its own context and wraps the Expr2 pair. That pair reads and writes the
            ' same slot as id 1.
            Return (context.GetLocation(Of Boolean)(AddressOf context.ValueType___Expr2Get, AddressOf context.ValueType___Expr2Set))
        ElseIf expressionId = 3 Then
            Dim context As ValidateVendorDataCoupa_Expressions_TypedDataContext1 = New ValidateVendorDataCoupa_Expressions_TypedDataContext1(locations, True)
            ' Id 3 follows the same pattern with the Expr3 pair.
            Return (context.GetLocation(Of Boolean)(AddressOf context.ValueType___Expr3Get, AddressOf context.ValueType___Expr3Set))

        End If


        ' Unknown ids again give Nothing.
        Return Nothing
    End Function


    ''' <summary>
    ''' Maps a request to an id. A request matches only when all of these agree: value or reference
    ''' use, the exact Boolean type, the exact expression text, and the argument layout that
    ''' Validate checks. The id is returned ByRef, and the other methods use it to pick the matching
    ''' branch.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Function CanExecuteExpression(ByVal type As Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' The three writes share one text, so the first of them (id 1) always answers.
        If ((isReference = False) _
                    AndAlso ((type Is GetType(Boolean)) _
                    AndAlso ((expressionText = "New Random().Next(0, 2) = 1") _
                    AndAlso ValidateVendorDataCoupa_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0)))) Then
            ' A Boolean value request with the random-draw text, over locations that end with the
            ' three expected arguments, is id 0.
            expressionId = 0
            Return True
        ElseIf ((isReference = True) _
                    AndAlso ((type Is GetType(Boolean)) _
                    AndAlso ((expressionText = "out_validationResult") _
                    AndAlso ValidateVendorDataCoupa_Expressions_TypedDataContext1.Validate(locations, True, 0)))) Then
            ' A Boolean reference request for "out_validationResult" is id 1. The runtime then
            ' receives a writable location for that argument.
            expressionId = 1
            Return True
        ElseIf ((isReference = True) _
                    AndAlso ((type Is GetType(Boolean)) _
                    AndAlso ((expressionText = "out_validationResult") _
                    AndAlso ValidateVendorDataCoupa_Expressions_TypedDataContext1.Validate(locations, True, 0)))) Then
            expressionId = 2
            Return True
        ElseIf ((isReference = True) _
                    AndAlso ((type Is GetType(Boolean)) _
                    AndAlso ((expressionText = "out_validationResult") _
                    AndAlso ValidateVendorDataCoupa_Expressions_TypedDataContext1.Validate(locations, True, 0)))) Then
            expressionId = 3
            Return True

        Else
            ' Any other request gets -1 and False. For example, a Boolean value request
            ' (isReference False) for "out_validationResult" fails the text test of the first
            ' branch and the reference test of the others, so it ends here.
            expressionId = -1
            Return False

        End If

    End Function

    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Function GetRequiredLocations(ByVal expressionId As Integer) As Global.System.Collections.Generic.IList(Of String) Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        ' None of the four expressions reports extra named locations, so every id gets an empty
        ' list.
        Return New List(Of String)()
    End Function


    ''' <summary>
    ''' Builds a LINQ expression tree for an id. It uses a new context made from references only.
    ''' That constructor sets no offset, so the offset stays 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference)) As Expression Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression

        ' Id 0's tree is the random-draw comparison and reads no arguments.
        If expressionId = 0 Then
            Dim context As ValidateVendorDataCoupa_Expressions_TypedDataContext1_ForReadOnly = New ValidateVendorDataCoupa_Expressions_TypedDataContext1_ForReadOnly(locationReferences)
            Return context.__Expr0GetTree()
        ElseIf expressionId = 1 Then
            ' Ids 1 to 3 each give a tree that reads the out_validationResult field of the new
            ' context.
            Dim context As ValidateVendorDataCoupa_Expressions_TypedDataContext1 = New ValidateVendorDataCoupa_Expressions_TypedDataContext1(locationReferences)
            Return context.__Expr1GetTree()
        ElseIf expressionId = 2 Then
            Dim context As ValidateVendorDataCoupa_Expressions_TypedDataContext1 = New ValidateVendorDataCoupa_Expressions_TypedDataContext1(locationReferences)
            Return context.__Expr2GetTree()
        ElseIf expressionId = 3 Then
            Dim context As ValidateVendorDataCoupa_Expressions_TypedDataContext1 = New ValidateVendorDataCoupa_Expressions_TypedDataContext1(locationReferences)
            Return context.__Expr3GetTree()

        End If


        ' An unknown id gives Nothing, as in both InvokeExpression overloads.
        Return Nothing
    End Function

    ''' <summary>
    ''' Base of the writable chain. It declares no variables, so it expects 0 locations of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class ValidateVendorDataCoupa_Expressions_TypedDataContext0
        Inherits CompiledDataContext

        ''' <summary>
        ''' Index of the first location this level owns. It is private to this class, so each
        ''' derived level keeps its own copy, set through SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Shared by every instance and written only by Validate. The constructors read it, so its
        ''' value depends on which Validate ran last.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Constructor with an activity context. When asked, it computes the offset as the location
        ''' count minus this level's expected count, which is 0, so the offset equals the count.
        ''' Derived levels pass False so that their own count of 3 is used instead.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - ValidateVendorDataCoupa_Expressions_TypedDataContext0.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Same offset rule for a list of resolved Location objects.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - ValidateVendorDataCoupa_Expressions_TypedDataContext0.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Constructor that only wraps references, for building expression trees. No offset is
        ''' computed.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)

        End Sub

        ''' <summary>
        ''' Thin wrapper so that the outer class can reach the library's GetDataContextActivities
        ''' through the typed context.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        ''' <summary>
        ''' Returns the per-context cache array. compiledDataContextCount sets its length, and the
        ''' outer class always passes 2.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Each derived level stores its own offset first and then chains here, so every level in
        ''' the chain ends up holding the same value.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' This level declares no locations of its own, so there is nothing to match. It records an
        ''' expected count of 0 and returns True.
        ''' </summary>
        Public Overloads Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal [offset] As Integer) As Boolean

            If validateLocationCount AndAlso locationReferences.Count < 0 Then
                Return False
            Else
                ValidateVendorDataCoupa_Expressions_TypedDataContext0.expectedLocationsCount = 0

                Return True
            End If
        End Function
    End Class

    ''' <summary>
    ''' Read-only twin of TypedDataContext0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class ValidateVendorDataCoupa_Expressions_TypedDataContext0_ForReadOnly
        Inherits CompiledDataContext

        ''' <summary>
        ''' The read-only chain keeps its own offset and shared count, separate from the writable
        ''' chain, so the two never overwrite each other's fields.
        ''' </summary>
        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Same rule as the writable base: offset is the count minus 0, and only when the caller
        ''' asks for it.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - ValidateVendorDataCoupa_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Same rule for resolved Location objects.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - ValidateVendorDataCoupa_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Constructor that only wraps references, for the id 0 tree. No offset is set.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)

        End Sub

        ''' <summary>
        ''' Reached from the outer class to load the activity list once, before any expression runs.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        ''' <summary>
        ''' Same cache lookup as the writable base. The array it returns is indexed by the outer
        ''' class as slot 0 and slot 1.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the offset that the read-only level above passes down.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' No locations of its own. It sets the expected count to 0 and accepts.
        ''' </summary>
        Public Overloads Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal [offset] As Integer) As Boolean

            If validateLocationCount AndAlso locationReferences.Count < 0 Then
                Return False
            Else
                ValidateVendorDataCoupa_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0

                Return True
            End If
        End Function
    End Class

    ''' <summary>
    ''' Adds the three arguments at variable indexes 0 to 2, counted from the offset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class ValidateVendorDataCoupa_Expressions_TypedDataContext1
        Inherits ValidateVendorDataCoupa_Expressions_TypedDataContext0

        ''' <summary>
        ''' This level's own offset, separate from the private field of the same name in the base.
        ''' SetLocationsOffset writes both.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Set to 3 by Validate and read by the constructors. Validate must run before
        ''' construction, or the offset is computed from 0.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Passes False to the base so that it does not compute an offset from its count of 0, then
        ''' computes one here. With 7 locations the offset is 4: in_extractedData is at 4,
        ''' out_validationResult at 5 and in_vendorName at 6.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - ValidateVendorDataCoupa_Expressions_TypedDataContext1.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Same two-step offset rule for resolved Location objects.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - ValidateVendorDataCoupa_Expressions_TypedDataContext1.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Constructor that only wraps references, for trees. The offset stays 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)

        End Sub

        ''' <summary>
        ''' The Boolean out_validationResult is held as a field copy: GetValueTypeValues loads it from
        ''' its slot before an expression runs and SetValueTypeValues writes it back.
        ''' </summary>
        Protected out_validationResult As Boolean

        ''' <summary>
        ''' in_extractedData is read from and written to index 0 past the offset, with a cast to its
        ''' document-data type.
        ''' </summary>
        Protected Property in_extractedData() As Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)
            Get
                Return CType(MyBase.GetVariableValue((0 + locationsOffset)), Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))
            End Get
            Set(ByVal value As Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))
                MyBase.SetVariableValue((0 + locationsOffset), value)
            End Set
        End Property

        ''' <summary>
        ''' in_vendorName is at index 2 past the offset. Index 1 belongs to the Boolean that is held
        ''' in a field.
        ''' </summary>
        Protected Property in_vendorName() As String
            Get
                Return CType(MyBase.GetVariableValue((2 + locationsOffset)), String)
            End Get
            Set(ByVal value As String)
                MyBase.SetVariableValue((2 + locationsOffset), value)
            End Set
        End Property

        ''' <summary>
        ''' Refreshes the field from index 1 past the offset before an expression reads it. If the
        ''' slot holds Nothing, the Visual Basic conversion gives False.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            out_validationResult = CType(MyBase.GetVariableValue((1 + locationsOffset)), Boolean)
            MyBase.GetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Pushes the field back to its slot, then lets the base do the same for its own level.
        ''' Without this step an assignment would stay only in the field.
        ''' </summary>
        Protected Overrides Sub SetValueTypeValues()
            MyBase.SetVariableValue((1 + locationsOffset), out_validationResult)
            MyBase.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Shadows the base helper of the same name. The call is the same, and it is reached
        ''' through this type by the writable branches.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Keeps this level's offset and the base's offset equal, so lookups at every level point
        ''' at the same three slots.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

#Region "Bidirectional Lambdas"

        ''' <summary>
        ''' Builds a lambda that reads the out_validationResult field of this very context, placed
        ''' in the tree as a constant. The binding flags include NonPublic because the field is
        ''' Protected. The base then rewrites the tree.
        ''' </summary>
        Friend Function __Expr1GetTree() As Expression
            Dim expr1 As Expression(Of Global.System.Func(Of Boolean)) = Expression.Lambda(Of Global.System.Func(Of Boolean))(Expression.Field(Expression.Constant(Me, GetType(ValidateVendorDataCoupa_Expressions_TypedDataContext1)), GetType(ValidateVendorDataCoupa_Expressions_TypedDataContext1).GetField("out_validationResult", (Global.System.Reflection.BindingFlags.NonPublic Or (Global.System.Reflection.BindingFlags.Public Or (Global.System.Reflection.BindingFlags.Instance Or Global.System.Reflection.BindingFlags.[Static]))))))
            Return MyBase.RewriteExpressionTree(expr1)
        End Function


        <Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr1Get() As Boolean
            ' Reads only the field, so a caller must refresh it first through
            ' ValueType___Expr1Get.
            Return (out_validationResult)
        End Function

        ''' <summary>
        ''' Loading the field first matters because a cached context keeps the field from its last
        ''' use. Without the load the getter could return that older value.
        ''' </summary>
        Public Function ValueType___Expr1Get() As Boolean
            GetValueTypeValues()
            Return __Expr1Get()
        End Function


        <Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Sub __Expr1Set(ByVal value As Boolean)
            ' Writes only the field. The slot is updated by SetValueTypeValues in the wrapper
            ' below.
            out_validationResult = value
        End Sub

        ''' <summary>
        ''' Load, assign, write back, in that order. The load keeps the field in step with the slot,
        ''' and the final write makes the new value visible to the workflow.
        ''' </summary>
        Public Sub ValueType___Expr1Set(ByVal value As Boolean)
            GetValueTypeValues()
            __Expr1Set(value)
            SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Same tree as id 1. All three writable ids resolve to the field of slot 1 past the
        ''' offset.
        ''' </summary>
        Friend Function __Expr2GetTree() As Expression
            Dim expr2 As Expression(Of Global.System.Func(Of Boolean)) = Expression.Lambda(Of Global.System.Func(Of Boolean))(Expression.Field(Expression.Constant(Me, GetType(ValidateVendorDataCoupa_Expressions_TypedDataContext1)), GetType(ValidateVendorDataCoupa_Expressions_TypedDataContext1).GetField("out_validationResult", (Global.System.Reflection.BindingFlags.NonPublic Or (Global.System.Reflection.BindingFlags.Public Or (Global.System.Reflection.BindingFlags.Instance Or Global.System.Reflection.BindingFlags.[Static]))))))
            Return MyBase.RewriteExpressionTree(expr2)
        End Function


        <Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr2Get() As Boolean
            Return (out_validationResult)
        End Function

        ''' <summary>
        ''' Same load-then-read order as the id 1 getter.
        ''' </summary>
        Public Function ValueType___Expr2Get() As Boolean
            GetValueTypeValues()
            Return __Expr2Get()
        End Function


        <Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Sub __Expr2Set(ByVal value As Boolean)
            out_validationResult = value
        End Sub

        ''' <summary>
        ''' Same load, assign and write-back sequence as id 1, so assigning through id 2 updates the
        ''' same argument.
        ''' </summary>
        Public Sub ValueType___Expr2Set(ByVal value As Boolean)
            GetValueTypeValues()
            __Expr2Set(value)
            SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Same tree as ids 1 and 2.
        ''' </summary>
        Friend Function __Expr3GetTree() As Expression
            Dim expr3 As Expression(Of Global.System.Func(Of Boolean)) = Expression.Lambda(Of Global.System.Func(Of Boolean))(Expression.Field(Expression.Constant(Me, GetType(ValidateVendorDataCoupa_Expressions_TypedDataContext1)), GetType(ValidateVendorDataCoupa_Expressions_TypedDataContext1).GetField("out_validationResult", (Global.System.Reflection.BindingFlags.NonPublic Or (Global.System.Reflection.BindingFlags.Public Or (Global.System.Reflection.BindingFlags.Instance Or Global.System.Reflection.BindingFlags.[Static]))))))
            Return MyBase.RewriteExpressionTree(expr3)
        End Function


        <Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr3Get() As Boolean
            Return (out_validationResult)
        End Function

        ''' <summary>
        ''' Same load-then-read order as ids 1 and 2.
        ''' </summary>
        Public Function ValueType___Expr3Get() As Boolean
            GetValueTypeValues()
            Return __Expr3Get()
        End Function


        <Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Sub __Expr3Set(ByVal value As Boolean)
            out_validationResult = value
        End Sub

        ''' <summary>
        ''' Same sequence again. Any of the three ids ends by writing out_validationResult back to
        ''' its slot.
        ''' </summary>
        Public Sub ValueType___Expr3Set(ByVal value As Boolean)
            GetValueTypeValues()
            __Expr3Set(value)
            SetValueTypeValues()
        End Sub

#End Region

        ''' <summary>
        ''' Checks that the last three visible locations are the arguments in_extractedData,
        ''' out_validationResult and in_vendorName, in that order and with exact types.
        ''' </summary>
        Public Overloads Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal [offset] As Integer) As Boolean

            ' Fewer than three visible locations cannot hold all three arguments. With 2 locations
            ' the check returns False before any index is read.
            If validateLocationCount AndAlso locationReferences.Count < 3 Then
                Return False
            Else
                If validateLocationCount Then
                    ' The arguments are taken from the end of the list. With 5 locations the
                    ' offset is 2. When the count is not being checked, the caller's offset is
                    ' used as given.
                    [offset] = locationReferences.Count - 3
                End If
                ' Records the count that the constructors will subtract. It has to be set here,
                ' before a context is built.
                ValidateVendorDataCoupa_Expressions_TypedDataContext1.expectedLocationsCount = 3

                ' Both the name and the exact Type object must match. A different generic argument
                ' or a derived type fails the IsNot test.
                If (locationReferences([offset] + 0).Name <> "in_extractedData" _
                            OrElse (locationReferences([offset] + 0).Type IsNot GetType(Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)))) Then
                    Return False
                ElseIf (locationReferences([offset] + 1).Name <> "out_validationResult" _
                            OrElse (locationReferences([offset] + 1).Type IsNot GetType(Boolean))) Then
                    Return False
                ElseIf (locationReferences([offset] + 2).Name <> "in_vendorName" _
                            OrElse (locationReferences([offset] + 2).Type IsNot GetType(String))) Then
                    Return False
                Else

                    ' Chains to the base level with its count check off and the same offset. The
                    ' base accepts, since it owns no locations.
                    Return ValidateVendorDataCoupa_Expressions_TypedDataContext0.Validate(locationReferences, False, [offset])
                End If
            End If
        End Function
    End Class

    ''' <summary>
    ''' Read-only twin of TypedDataContext1, used for the condition (id 0).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class ValidateVendorDataCoupa_Expressions_TypedDataContext1_ForReadOnly
        Inherits ValidateVendorDataCoupa_Expressions_TypedDataContext0_ForReadOnly

        ''' <summary>
        ''' Read-only level offset, set through this class's SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Set to 3 by this class's Validate, which CanExecuteExpression calls for id 0 before the
        ''' outer class constructs this context.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Same two-step offset rule as the writable level: False to the base, then the count minus
        ''' 3.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - ValidateVendorDataCoupa_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Same rule for resolved Location objects, used by the overload that has no activity
        ''' context.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - ValidateVendorDataCoupa_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Constructor that only wraps references, for the id 0 tree.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)

        End Sub

        ''' <summary>
        ''' The Boolean out_validationResult is held as a field copy: GetValueTypeValues loads it from
        ''' its slot before an expression runs.
        ''' </summary>
        Protected out_validationResult As Boolean

        ''' <summary>
        ''' Getter only. This chain serves a value expression, so the arguments cannot be assigned
        ''' through it.
        ''' </summary>
        Protected ReadOnly Property in_extractedData() As Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)
            Get
                Return CType(MyBase.GetVariableValue((0 + locationsOffset)), Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))
            End Get
        End Property

        ''' <summary>
        ''' in_vendorName is at index 2 past the offset, as in the writable level.
        ''' </summary>
        Protected ReadOnly Property in_vendorName() As String
            Get
                Return CType(MyBase.GetVariableValue((2 + locationsOffset)), String)
            End Get
        End Property

        ''' <summary>
        ''' Loads the Boolean from index 1 past the offset. No SetValueTypeValues is declared on
        ''' this level, so nothing is written back.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            out_validationResult = CType(MyBase.GetVariableValue((1 + locationsOffset)), Boolean)
            MyBase.GetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Reached by the id 0 branch to get the shared two-slot cache.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Keeps this level's offset and the base's equal.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

#Region "Bidirectional Lambdas"

        Friend Function __Expr0GetTree() As Expression
            ' The tree is the comparison Random.Next(0, 2) = 1 on a newly built Random. It reads
            ' none of the arguments, and the base rewrites it.
            Dim expr0 As Expression(Of Global.System.Func(Of Boolean)) = Expression.Lambda(Of Global.System.Func(Of Boolean))(Expression.Equal(Expression.Call(Expression.[New](GetType(Global.System.Random)), GetType(Global.System.Random).GetMethod("Next", New Global.System.Type() {GetType(Integer), GetType(Integer)}), Expression.Constant(0), Expression.Constant(2)), Expression.Constant(1)))
            Return MyBase.RewriteExpressionTree(expr0)
        End Function


        <Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr0Get() As Boolean
            ' Next(0, 2) returns 0 or 1, because the upper bound is exclusive, so the result is
            ' True only when the draw is 1. A new Random is made on every evaluation.
            Return (New Global.System.Random().Next(0, 2) = 1)
        End Function

        Public Function ValueType___Expr0Get() As Boolean
            ' Runs the same load step as the writable getters before evaluating, although the
            ' condition reads none of the arguments.
            GetValueTypeValues()
            Return __Expr0Get()
        End Function

#End Region

        ''' <summary>
        ''' Checks that the last three visible locations are the arguments in_extractedData,
        ''' out_validationResult and in_vendorName, in that order and with exact types.
        ''' </summary>
        Public Overloads Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal [offset] As Integer) As Boolean

            ' Same layout check as the writable level. Fewer than three locations means no match.
            If validateLocationCount AndAlso locationReferences.Count < 3 Then
                Return False
            Else
                If validateLocationCount Then
                    ' With 3 locations the offset is 0, so the arguments are the whole list.
                    [offset] = locationReferences.Count - 3
                End If
                ' Sets the count that this chain's constructors subtract when computing the
                ' offset.
                ValidateVendorDataCoupa_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 3

                ' Checks the exact name and type at each of the three positions in turn. The first
                ' mismatch returns False.
                If (locationReferences([offset] + 0).Name <> "in_extractedData" _
                            OrElse (locationReferences([offset] + 0).Type IsNot GetType(Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)))) Then
                    Return False
                ElseIf (locationReferences([offset] + 1).Name <> "out_validationResult" _
                            OrElse (locationReferences([offset] + 1).Type IsNot GetType(Boolean))) Then
                    Return False
                ElseIf (locationReferences([offset] + 2).Name <> "in_vendorName" _
                            OrElse (locationReferences([offset] + 2).Type IsNot GetType(String))) Then
                    Return False
                Else

                    ' Hands the same offset to the read-only base, which owns no locations and
                    ' accepts.
                    Return ValidateVendorDataCoupa_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, [offset])
                End If
            End If
        End Function
    End Class

End Class
End Namespace
