' Lets a workflow runtime evaluate four fixed expressions over three workflow variables
' (extractedData, invoiceToValidate and documentData) by calling typed property code instead of
' interpreting expression text. CanExecuteExpression matches an expression's result type, text and
' read-or-reference mode against the expected variable layout and returns an id. The two
' InvokeExpression overloads and GetExpressionTreeForExpression then dispatch on that id to a
' nested data context. The nested classes form two parallel inheritance chains, one read-write for
' reference expressions and one read-only for value expressions; each level adds variables and
' checks their names and types at the end of the location list. Every context finds its variables
' by an offset from the end of that list, computed from a shared count that only the static
' Validate methods record, so Validate must have run for a layout before contexts compute offsets
' for it.
Imports System.Activities.XamlIntegration
Imports System.Activities
Imports System.Linq.Expressions

Public Class ValidateInvoice_Expressions
    Implements ICompiledExpressionRoot

    ''' <summary>
    ''' Root activity whose expressions this instance serves. It is set once in the constructor, is
    ''' never null afterwards, and is passed to every cache lookup and location so results stay tied
    ''' to this root.
    ''' </summary>
    Dim rootActivity As Activity
    ''' <summary>
    ''' Filled lazily on the first InvokeExpression call that has an activity context and reused on
    ''' every later call. It is kept as Object because it is only handed back to the cache helpers,
    ''' never inspected here.
    ''' </summary>
    Dim dataContextActivities As Object
    ''' <summary>
    ''' Passed unchanged to every data-context and cache lookup; nothing in this class ever changes
    ''' it.
    ''' </summary>
    Dim forImplementation As Boolean = True

    Public Sub New(ByVal rootActivity As Activity)
        ' Rejecting null here means the lazy lookup in InvokeExpression can rely on a root being
        ' present.
        If rootActivity Is Nothing Then
            Throw New ArgumentNullException("rootActivity")
        End If

        Me.rootActivity = rootActivity
    End Sub

    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Function GetLanguage() As String Implements ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function

    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext) As Object Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression

        ' Computed once per instance, then reused. The level-0 read-only helper is called, but
        ' every helper in this class forwards to the same CompiledDataContext method, so the class
        ' named does not change the result.
        If dataContextActivities Is Nothing Then
            dataContextActivities = ValidateInvoice_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(rootActivity, forImplementation)
        End If


        ' Value expressions (ids 0 and 2) use cache slot 0 with a read-only context; reference
        ' expressions (ids 1 and 3) use slot 1 with a read-write context. The count 2 passed to
        ' the cache helper sizes the cache for exactly these two slots.
        If expressionId = 0 Then
            ' The cache is keyed by this activity context, so repeated evaluations in the same
            ' context reuse one data context instead of rebuilding it and recomputing its offset.
            Dim cdc() As CompiledDataContext = ValidateInvoice_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)

            If cdc(0) Is Nothing Then
                ' True makes the constructor compute the offset from the end of the locations
                ' list, using the count recorded when CanExecuteExpression validated this layout.
                cdc(0) = New ValidateInvoice_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            ' Reads invoiceToValidate through the read-only context and returns it typed as
            ' IResource.
            Return (CType(cdc(0), ValidateInvoice_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr0Get)
        ElseIf expressionId = 1 Then
            Dim cdc() As CompiledDataContext = ValidateInvoice_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)

            If cdc(1) Is Nothing Then
                cdc(1) = New ValidateInvoice_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            Dim context As ValidateInvoice_Expressions_TypedDataContext2 = CType(cdc(1), ValidateInvoice_Expressions_TypedDataContext2)
            ' A reference expression returns a location rather than a value; reads and writes
            ' through it call the getter and setter wrappers, which reach documentData at offset +
            ' 2 in the variable list.
            Return (context.GetLocation(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification.DocumentData)(AddressOf context.ValueType___Expr1Get, AddressOf context.ValueType___Expr1Set, expressionId, rootActivity, activityContext))
        ElseIf expressionId = 2 Then
            Dim cdc() As CompiledDataContext = ValidateInvoice_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)

            If cdc(0) Is Nothing Then
                cdc(0) = New ValidateInvoice_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Return (CType(cdc(0), ValidateInvoice_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr2Get)
        ElseIf expressionId = 3 Then
            Dim cdc() As CompiledDataContext = ValidateInvoice_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 2)

            If cdc(1) Is Nothing Then
                cdc(1) = New ValidateInvoice_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            Dim context As ValidateInvoice_Expressions_TypedDataContext2 = CType(cdc(1), ValidateInvoice_Expressions_TypedDataContext2)
            ' Same pattern as id 1, but the location's getter and setter go to extractedData at
            ' offset + 0.
            Return (context.GetLocation(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))(AddressOf context.ValueType___Expr3Get, AddressOf context.ValueType___Expr3Set, expressionId, rootActivity, activityContext))

        End If


        ' Any id outside 0 to 3 falls through to Nothing rather than raising an error.
        Return Nothing
    End Function

    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location)) As Object Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression

        ' This overload has no activity context, so it builds a fresh data context over the
        ' supplied Location objects on every call and never touches the cache or
        ' dataContextActivities.
        If expressionId = 0 Then
            Dim context As ValidateInvoice_Expressions_TypedDataContext2_ForReadOnly = New ValidateInvoice_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return (context.ValueType___Expr0Get)
        ElseIf expressionId = 1 Then
            Dim context As ValidateInvoice_Expressions_TypedDataContext2 = New ValidateInvoice_Expressions_TypedDataContext2(locations, True)
            ' Without a root or activity context, GetLocation receives only the two delegates.
            Return (context.GetLocation(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification.DocumentData)(AddressOf context.ValueType___Expr1Get, AddressOf context.ValueType___Expr1Set))
        ElseIf expressionId = 2 Then
            Dim context As ValidateInvoice_Expressions_TypedDataContext2_ForReadOnly = New ValidateInvoice_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return (context.ValueType___Expr2Get)
        ElseIf expressionId = 3 Then
            Dim context As ValidateInvoice_Expressions_TypedDataContext2 = New ValidateInvoice_Expressions_TypedDataContext2(locations, True)
            Return (context.GetLocation(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))(AddressOf context.ValueType___Expr3Get, AddressOf context.ValueType___Expr3Set))

        End If


        ' Unknown ids yield Nothing here as well.
        Return Nothing
    End Function


    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Function CanExecuteExpression(ByVal type As Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' Types are compared by identity with Is, so a request for an implementing or derived type
        ' does not match; asking for ILocalResource, for example, fails the IResource test.
        ' Branches are tried in order and the first match wins, so a value request for
        ' invoiceToValidate as IResource always receives id 0. Validate is called with counting
        ' on, so its offset argument of 0 is replaced by one computed from the list length.
        If ((isReference = False) _
                    AndAlso ((type Is GetType(Global.UiPath.Platform.ResourceHandling.IResource)) _
                    AndAlso ((expressionText = "invoiceToValidate") _
                    AndAlso ValidateInvoice_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0)))) Then
            expressionId = 0
            Return True
        ElseIf ((isReference = True) _
                    AndAlso ((type Is GetType(Global.UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification.DocumentData)) _
                    AndAlso ((expressionText = "documentData") _
                    AndAlso ValidateInvoice_Expressions_TypedDataContext2.Validate(locations, True, 0)))) Then
            expressionId = 1
            Return True
        ElseIf ((isReference = False) _
                    AndAlso ((type Is GetType(Global.UiPath.Platform.ResourceHandling.IResource)) _
                    AndAlso ((expressionText = "invoiceToValidate") _
                    AndAlso ValidateInvoice_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0)))) Then
            expressionId = 2
            Return True
        ElseIf ((isReference = True) _
                    AndAlso ((type Is GetType(Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))) _
                    AndAlso ((expressionText = "extractedData") _
                    AndAlso ValidateInvoice_Expressions_TypedDataContext2.Validate(locations, True, 0)))) Then
            expressionId = 3
            Return True

        Else
            ' -1 marks no match; callers must check the Boolean result before using the id.
            expressionId = -1
            Return False

        End If

    End Function

    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Function CanExecuteExpression(ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean
        Throw New Global.System.NotImplementedException()
    End Function

    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Function GetRequiredLocations(ByVal expressionId As Integer) As Global.System.Collections.Generic.IList(Of String) Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations

        ' No expression needs extra named locations, so every id, unknown ones included, gets a
        ' new empty list.
        Return New List(Of String)()
    End Function


    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference)) As Expression Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression

        ' Contexts here are built from location references alone, with no activity context and no
        ' offset computation; each tree captures the context instance as a constant and reads one
        ' of its properties.
        If expressionId = 0 Then
            Dim context As ValidateInvoice_Expressions_TypedDataContext2_ForReadOnly = New ValidateInvoice_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return context.__Expr0GetTree()
        ElseIf expressionId = 1 Then
            Dim context As ValidateInvoice_Expressions_TypedDataContext2 = New ValidateInvoice_Expressions_TypedDataContext2(locationReferences)
            Return context.__Expr1GetTree()
        ElseIf expressionId = 2 Then
            Dim context As ValidateInvoice_Expressions_TypedDataContext2_ForReadOnly = New ValidateInvoice_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return context.__Expr2GetTree()
        ElseIf expressionId = 3 Then
            Dim context As ValidateInvoice_Expressions_TypedDataContext2 = New ValidateInvoice_Expressions_TypedDataContext2(locationReferences)
            Return context.__Expr3GetTree()

        End If


        ' Unknown ids produce no tree.
        Return Nothing
    End Function

    ''' <summary>
    ''' Root of the read-write chain. It declares no variables, records an expected count of 0 and
    ''' ends the Validate chain; its two shared helpers forward unchanged to the CompiledDataContext
    ''' statics.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class ValidateInvoice_Expressions_TypedDataContext0
        Inherits CompiledDataContext

        ''' <summary>
        ''' Offset from the start of the location list to the first trailing variable. Each level
        ''' keeps its own private copy, and SetLocationsOffset on the most derived level writes the
        ''' same value into all of them.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Shared by all instances of this class and written only by Validate. Constructors
        ''' subtract it from the location count, so the value recorded by the most recent validation
        ''' applies to every later instance.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            ' Derived classes pass False here and set the offset themselves, so this level never
            ' overwrites it using its own count of 0.
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - ValidateInvoice_Expressions_TypedDataContext0.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - ValidateInvoice_Expressions_TypedDataContext0.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Used only for building expression trees; the offset stays at its default of 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)

        End Sub

        ''' <summary>
        ''' Returns the opaque value that InvokeExpression stores in dataContextActivities and later
        ''' passes to the cache helper.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
        End Sub

        Public Overloads Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal [offset] As Integer) As Boolean

            ' Last step of every Validate chain in this hierarchy: records that this level adds no
            ' locations and accepts the layout already checked by the levels above.
            If validateLocationCount AndAlso locationReferences.Count < 0 Then
                Return False
            Else
                ValidateInvoice_Expressions_TypedDataContext0.expectedLocationsCount = 0

                Return True
            End If
        End Function
    End Class

    ''' <summary>
    ''' Read-only mirror of the level-0 base; its behaviour is the same, and it roots the chain used
    ''' for value expressions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class ValidateInvoice_Expressions_TypedDataContext0_ForReadOnly
        Inherits CompiledDataContext

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - ValidateInvoice_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - ValidateInvoice_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)

        End Sub

        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
        End Sub

        Public Overloads Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal [offset] As Integer) As Boolean

            If validateLocationCount AndAlso locationReferences.Count < 0 Then
                Return False
            Else
                ValidateInvoice_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0

                Return True
            End If
        End Function
    End Class

    ''' <summary>
    ''' Adds extractedData and invoiceToValidate as the first two trailing variables, with getters
    ''' and setters so reference expressions can write them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class ValidateInvoice_Expressions_TypedDataContext1
        Inherits ValidateInvoice_Expressions_TypedDataContext0

        ''' <summary>
        ''' Shadows the base field of the same name; this level's properties index from this copy.
        ''' </summary>
        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False stops the base constructor from computing an offset with its own smaller
            ' expected count before this level sets the correct one.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - ValidateInvoice_Expressions_TypedDataContext1.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - ValidateInvoice_Expressions_TypedDataContext1.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)

        End Sub

        Protected Property extractedData() As Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)
            Get
                ' Index 0 plus offset. With five locations and a level-2 context expecting 3, the
                ' offset is 5 - 3 = 2, so extractedData is read from index 2.
                Return CType(MyBase.GetVariableValue((0 + locationsOffset)), Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))
            End Get
            Set(ByVal value As Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))
                MyBase.SetVariableValue((0 + locationsOffset), value)
            End Set
        End Property

        Protected Property invoiceToValidate() As Global.UiPath.Platform.ResourceHandling.ILocalResource
            Get
                ' Index 1 plus offset, index 3 in the five-location example. The CType cast throws
                ' if that slot holds a non-null value that is not an ILocalResource.
                Return CType(MyBase.GetVariableValue((1 + locationsOffset)), Global.UiPath.Platform.ResourceHandling.ILocalResource)
            End Get
            Set(ByVal value As Global.UiPath.Platform.ResourceHandling.ILocalResource)
                MyBase.SetVariableValue((1 + locationsOffset), value)
            End Set
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Declared Shadows rather than Overrides, so a call binds to the method of the class
        ''' making it. Each level stores the value and passes it to MyBase, which leaves every
        ''' level's locationsOffset equal.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        Public Overloads Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal [offset] As Integer) As Boolean

            ' Fewer than two references cannot hold this level's variables. The count test applies
            ' only when counting is on; when a derived level calls in, the offset it passes is
            ' trusted as given.
            If validateLocationCount AndAlso locationReferences.Count < 2 Then
                Return False
            Else
                If validateLocationCount Then
                    ' Variables are taken from the end of the list: five references give offset 3,
                    ' so extractedData must be at index 3 and invoiceToValidate at index 4.
                    [offset] = locationReferences.Count - 2
                End If
                ' Recorded before the name and type checks, so it is set even when the layout is
                ' then rejected.
                ValidateInvoice_Expressions_TypedDataContext1.expectedLocationsCount = 2

                ' Both the name and the exact type must match; the type is compared by identity,
                ' not assignability.
                If (locationReferences([offset] + 0).Name <> "extractedData" _
                            OrElse (locationReferences([offset] + 0).Type IsNot GetType(Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)))) Then
                    Return False
                ElseIf (locationReferences([offset] + 1).Name <> "invoiceToValidate" _
                            OrElse (locationReferences([offset] + 1).Type IsNot GetType(Global.UiPath.Platform.ResourceHandling.ILocalResource))) Then
                    Return False
                Else

                    ' Continues down the chain with the same offset and with counting off, so the
                    ' base does not recompute the offset.
                    Return ValidateInvoice_Expressions_TypedDataContext0.Validate(locationReferences, False, [offset])
                End If
            End If
        End Function
    End Class

    ''' <summary>
    ''' Read-only counterpart of level 1: the same indices and the same checks, but its properties
    ''' have no setters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class ValidateInvoice_Expressions_TypedDataContext1_ForReadOnly
        Inherits ValidateInvoice_Expressions_TypedDataContext0_ForReadOnly

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                ' The offset is the location count minus this class's recorded count, 2 when a
                ' context of this exact class is built.
                SetLocationsOffset(locations.Count - ValidateInvoice_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - ValidateInvoice_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)

        End Sub

        Protected ReadOnly Property extractedData() As Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)
            Get
                ' Reads offset + 0; being read-only, this chain cannot change extractedData.
                Return CType(MyBase.GetVariableValue((0 + locationsOffset)), Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))
            End Get
        End Property

        Protected ReadOnly Property invoiceToValidate() As Global.UiPath.Platform.ResourceHandling.ILocalResource
            Get
                Return CType(MyBase.GetVariableValue((1 + locationsOffset)), Global.UiPath.Platform.ResourceHandling.ILocalResource)
            End Get
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        Public Overloads Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal [offset] As Integer) As Boolean

            ' Same layout rules as the read-write level 1: two trailing references, named
            ' extractedData and invoiceToValidate, in that order.
            If validateLocationCount AndAlso locationReferences.Count < 2 Then
                Return False
            Else
                If validateLocationCount Then
                    [offset] = locationReferences.Count - 2
                End If
                ValidateInvoice_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 2

                If (locationReferences([offset] + 0).Name <> "extractedData" _
                            OrElse (locationReferences([offset] + 0).Type IsNot GetType(Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)))) Then
                    Return False
                ElseIf (locationReferences([offset] + 1).Name <> "invoiceToValidate" _
                            OrElse (locationReferences([offset] + 1).Type IsNot GetType(Global.UiPath.Platform.ResourceHandling.ILocalResource))) Then
                    Return False
                Else

                    ' Hands the same offset down to the read-only level 0 with counting off.
                    Return ValidateInvoice_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, [offset])
                End If
            End If
        End Function
    End Class

    ''' <summary>
    ''' Top of the read-write chain and the class used for reference expressions 1 and 3; it adds
    ''' documentData as the third trailing variable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class ValidateInvoice_Expressions_TypedDataContext2
        Inherits ValidateInvoice_Expressions_TypedDataContext1

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                ' Example: with five locations and an expected count of 3 the offset is 2, so
                ' extractedData, invoiceToValidate and documentData come from indices 2, 3 and 4.
                SetLocationsOffset(locations.Count - ValidateInvoice_Expressions_TypedDataContext2.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - ValidateInvoice_Expressions_TypedDataContext2.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)

        End Sub

        Protected Property documentData() As Global.UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification.DocumentData
            Get
                ' Index 2 plus offset, the last of the three trailing locations.
                Return CType(MyBase.GetVariableValue((2 + locationsOffset)), Global.UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification.DocumentData)
            End Get
            Set(ByVal value As Global.UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification.DocumentData)
                MyBase.SetVariableValue((2 + locationsOffset), value)
            End Set
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Start of the offset chain: sets this level's copy, then level 1's through MyBase, and
        ''' level 1 in turn sets level 0's.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

#Region "Bidirectional Lambdas"


        Friend Function __Expr1GetTree() As Expression
            ' Builds a parameterless lambda that reads documentData on this instance, captured as
            ' a constant. The getter is found by reflection with NonPublic in the flags because
            ' the property is Protected, so renaming the property also requires changing the
            ' "get_documentData" string.
            Dim expr1 As Expression(Of Global.System.Func(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification.DocumentData)) = Expression.Lambda(GetType(Global.System.Func(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification.DocumentData)), Expression.[Property](Expression.Constant(Me, GetType(ValidateInvoice_Expressions_TypedDataContext2)), CType(GetType(ValidateInvoice_Expressions_TypedDataContext2).GetMethod("get_documentData", (Global.System.Reflection.BindingFlags.NonPublic Or (Global.System.Reflection.BindingFlags.Public Or (Global.System.Reflection.BindingFlags.Instance Or Global.System.Reflection.BindingFlags.[Static])))), Global.System.Reflection.MethodInfo)))
            Return MyBase.RewriteExpressionTree(expr1)
        End Function


        <Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr1Get() As Global.UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification.DocumentData
            Return (documentData)
        End Function

        Public Function ValueType___Expr1Get() As Global.UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification.DocumentData
            ' Runs the base-class GetValueTypeValues hook before the plain read; InvokeExpression
            ' hands this wrapper, not __Expr1Get, to GetLocation as the getter.
            GetValueTypeValues()
            Return __Expr1Get()
        End Function


        <Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Sub __Expr1Set(ByVal value As Global.UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification.DocumentData)
            documentData = value
        End Sub

        Public Sub ValueType___Expr1Set(ByVal value As Global.UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification.DocumentData)
            ' The write is bracketed by GetValueTypeValues before and SetValueTypeValues after;
            ' this wrapper is the setter delegate given to GetLocation.
            GetValueTypeValues()
            __Expr1Set(value)
            SetValueTypeValues()
        End Sub

        Friend Function __Expr3GetTree() As Expression
            ' The getter is looked up on level 1, where extractedData is declared, while the
            ' constant is typed as level 2; the property is inherited, so the call binds on this
            ' instance.
            Dim expr3 As Expression(Of Global.System.Func(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))) = Expression.Lambda(GetType(Global.System.Func(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))), Expression.[Property](Expression.Constant(Me, GetType(ValidateInvoice_Expressions_TypedDataContext2)), CType(GetType(ValidateInvoice_Expressions_TypedDataContext1).GetMethod("get_extractedData", (Global.System.Reflection.BindingFlags.NonPublic Or (Global.System.Reflection.BindingFlags.Public Or (Global.System.Reflection.BindingFlags.Instance Or Global.System.Reflection.BindingFlags.[Static])))), Global.System.Reflection.MethodInfo)))
            Return MyBase.RewriteExpressionTree(expr3)
        End Function


        <Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr3Get() As Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)
            Return (extractedData)
        End Function

        Public Function ValueType___Expr3Get() As Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)
            ' Same wrapping as expression 1, applied to extractedData.
            GetValueTypeValues()
            Return __Expr3Get()
        End Function


        <Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Sub __Expr3Set(ByVal value As Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))
            extractedData = value
        End Sub

        Public Sub ValueType___Expr3Set(ByVal value As Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))
            ' Same bracketing as expression 1's setter, so a write through the location returned
            ' for id 3 updates extractedData at offset + 0.
            GetValueTypeValues()
            __Expr3Set(value)
            SetValueTypeValues()
        End Sub


#End Region

        ''' <summary>
        ''' Checks only documentData at offset + 2 and leaves the first two trailing references to
        ''' level 1, passing it the same offset.
        ''' </summary>
        Public Overloads Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal [offset] As Integer) As Boolean

            If validateLocationCount AndAlso locationReferences.Count < 3 Then
                Return False
            Else
                If validateLocationCount Then
                    ' Example: four references give offset 1, so documentData must be at index 3,
                    ' while level 1 expects extractedData at 1 and invoiceToValidate at 2.
                    [offset] = locationReferences.Count - 3
                End If
                ' Set before the check, so constructors of this class use 3 even after a rejected
                ' layout.
                ValidateInvoice_Expressions_TypedDataContext2.expectedLocationsCount = 3

                If (locationReferences([offset] + 2).Name <> "documentData" _
                            OrElse (locationReferences([offset] + 2).Type IsNot GetType(Global.UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification.DocumentData))) Then
                    Return False
                Else

                    Return ValidateInvoice_Expressions_TypedDataContext1.Validate(locationReferences, False, [offset])
                End If
            End If
        End Function
    End Class

    ''' <summary>
    ''' Top of the read-only chain and the class used for value expressions 0 and 2; it adds
    ''' documentData without a setter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class ValidateInvoice_Expressions_TypedDataContext2_ForReadOnly
        Inherits ValidateInvoice_Expressions_TypedDataContext1_ForReadOnly

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                ' The offset uses this class's recorded count of 3 and is then passed down to both
                ' read-only base levels.
                SetLocationsOffset(locations.Count - ValidateInvoice_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - ValidateInvoice_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)

        End Sub

        Protected ReadOnly Property documentData() As Global.UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification.DocumentData
            Get
                ' Index 2 plus offset, matching the read-write level 2.
                Return CType(MyBase.GetVariableValue((2 + locationsOffset)), Global.UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification.DocumentData)
            End Get
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            ' Same chain as the read-write side: this level's copy first, then each base level's.
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

#Region "Bidirectional Lambdas"


        Friend Function __Expr0GetTree() As Expression
            ' The property returns ILocalResource but the lambda must return IResource, so the
            ' tree wraps the property read in a Convert to IResource.
            Dim expr0 As Expression(Of Global.System.Func(Of Global.UiPath.Platform.ResourceHandling.IResource)) = Expression.Lambda(GetType(Global.System.Func(Of Global.UiPath.Platform.ResourceHandling.IResource)), Global.System.Linq.Expressions.Expression.Convert(Expression.[Property](Expression.Constant(Me, GetType(ValidateInvoice_Expressions_TypedDataContext2_ForReadOnly)), CType(GetType(ValidateInvoice_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_invoiceToValidate", (Global.System.Reflection.BindingFlags.NonPublic Or (Global.System.Reflection.BindingFlags.Public Or (Global.System.Reflection.BindingFlags.Instance Or Global.System.Reflection.BindingFlags.[Static])))), Global.System.Reflection.MethodInfo)), GetType(Global.UiPath.Platform.ResourceHandling.IResource)))
            Return MyBase.RewriteExpressionTree(expr0)
        End Function


        <Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr0Get() As Global.UiPath.Platform.ResourceHandling.IResource
            ' The ILocalResource value widens to IResource on return.
            Return (invoiceToValidate)
        End Function

        Public Function ValueType___Expr0Get() As Global.UiPath.Platform.ResourceHandling.IResource
            ' Value expressions only read, so there is no setter or SetValueTypeValues call on
            ' this side.
            GetValueTypeValues()
            Return __Expr0Get()
        End Function

        Friend Function __Expr2GetTree() As Expression
            ' Identical to expression 0's tree: both read invoiceToValidate through level 1's
            ' getter.
            Dim expr2 As Expression(Of Global.System.Func(Of Global.UiPath.Platform.ResourceHandling.IResource)) = Expression.Lambda(GetType(Global.System.Func(Of Global.UiPath.Platform.ResourceHandling.IResource)), Global.System.Linq.Expressions.Expression.Convert(Expression.[Property](Expression.Constant(Me, GetType(ValidateInvoice_Expressions_TypedDataContext2_ForReadOnly)), CType(GetType(ValidateInvoice_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_invoiceToValidate", (Global.System.Reflection.BindingFlags.NonPublic Or (Global.System.Reflection.BindingFlags.Public Or (Global.System.Reflection.BindingFlags.Instance Or Global.System.Reflection.BindingFlags.[Static])))), Global.System.Reflection.MethodInfo)), GetType(Global.UiPath.Platform.ResourceHandling.IResource)))
            Return MyBase.RewriteExpressionTree(expr2)
        End Function


        <Global.System.Diagnostics.DebuggerHiddenAttribute()> _
        Public Function __Expr2Get() As Global.UiPath.Platform.ResourceHandling.IResource
            Return (invoiceToValidate)
        End Function

        Public Function ValueType___Expr2Get() As Global.UiPath.Platform.ResourceHandling.IResource
            ' Same read as expression 0, reached only through InvokeExpression and
            ' GetExpressionTreeForExpression with id 2.
            GetValueTypeValues()
            Return __Expr2Get()
        End Function


#End Region

        ''' <summary>
        ''' Same rules as the read-write level 2: at least three references, documentData last, and
        ''' the remaining two checked by the read-only level 1.
        ''' </summary>
        Public Overloads Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal [offset] As Integer) As Boolean

            If validateLocationCount AndAlso locationReferences.Count < 3 Then
                Return False
            Else
                If validateLocationCount Then
                    [offset] = locationReferences.Count - 3
                End If
                ' Recorded before the name and type check, so it is set even when the layout is
                ' rejected.
                ValidateInvoice_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 3

                If (locationReferences([offset] + 2).Name <> "documentData" _
                            OrElse (locationReferences([offset] + 2).Type IsNot GetType(Global.UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification.DocumentData))) Then
                    Return False
                Else

                    ' Continues with the same offset and counting off, so all three trailing
                    ' references are checked against one shared offset.
                    Return ValidateInvoice_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, [offset])
                End If
            End If
        End Function
    End Class
End Class
