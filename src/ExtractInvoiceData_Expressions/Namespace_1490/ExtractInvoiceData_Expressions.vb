' Evaluates the four expressions of an invoice-extraction workflow without parsing them at run
' time: it reads the input file as an IResource, converts it to a local resource, and exposes the
' two output arguments as writable locations. CanExecuteExpression matches an expression's text,
' type and direction against the workflow's variables and returns an id from 0 to 3. Both
' InvokeExpression overloads and GetExpressionTreeForExpression then branch on that id. Each id is
' served by one of two nested data-context classes: a read-only one for value expressions 0 and 2,
' and a writable one for reference expressions 1 and 3. Both classes find the three variables as
' the last three entries of the location list, and that offset depends on Validate having run
' first.
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Validation
Imports System.Activities.XamlIntegration
Imports System.Collections.Generic
Imports System.Runtime.CompilerServices
Imports System.Windows.Markup
Imports System.Reflection
Imports System.ComponentModel
Imports UiPath.MicrosoftOffice365.Files.Models
Imports UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle
Imports Invoices = UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices
Imports UiPath.Platform.ResourceHandling
Imports UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction

Namespace Namespace_1490
''' <summary>
''' Holds the workflow's root activity so that data-context lookups and cache calls are tied to it;
''' one instance serves every expression id.
''' </summary>
Public Class ExtractInvoiceData_Expressions
Implements ICompiledExpressionRoot

        ''' <summary>
        ''' Set once by the constructor and passed to every data-context helper; it is never Nothing
        ''' after construction.
        ''' </summary>
        Private rootActivity As System.Activities.Activity

        ''' <summary>
        ''' Filled on the first location-reference InvokeExpression call and reused afterwards; the
        ''' location-only overload never touches it.
        ''' </summary>
        Private dataContextActivities As Object

        ''' <summary>
        ''' Never reassigned, so every data-context lookup and cache call in this class passes True.
        ''' </summary>
        Private forImplementation As Boolean = True

        Public Sub New(rootActivity As System.Activities.Activity)
            MyBase.New()
            ' A missing root is rejected at once, because every later lookup and cache call takes
            ' it as an argument.
            If rootActivity Is Nothing Then
                Throw New ArgumentNullException("rootActivity")
            End If
            Me.rootActivity = rootActivity
        End Sub

        ''' <summary>
        ''' This method gets the language of the compiled expressions
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
        <EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        <BrowsableAttribute(False)> _
        Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
            ' Tells the runtime that the expression texts handled here are in Visual Basic.
            Return "VB"
        End Function

        ''' <summary>
        ''' The following method is used to execute compiled expressions with location references.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
        <EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        <BrowsableAttribute(False)> _
        Public Function InvokeExpression(expressionId As Integer, locations As IList(Of LocationReference), activityContext As ActivityContext) As Object _
            Implements ICompiledExpressionRoot.InvokeExpression
            ' Resolved only on the first call; later calls reuse the stored object for every id.
            If Me.dataContextActivities Is Nothing Then
                Me.dataContextActivities = ExtractInvoiceData_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(rootActivity, forImplementation)
            End If
            If expressionId = 0 Then
                ' The cache array has room for two contexts: slot 0 holds the read-only context
                ' shared by expressions 0 and 2, and slot 1 holds the writable one shared by
                ' expressions 1 and 3.
                Dim compiledDataContexts As CompiledDataContext() = ExtractInvoiceData_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 2)
                If compiledDataContexts(0) Is Nothing Then
                    ' A context is built only when its slot is empty. Passing True makes the
                    ' constructor derive the variable offset from the location count: with five
                    ' locations in scope the offset is 2, so in_invoiceFile is read from index 3.
                    compiledDataContexts(0) = New ExtractInvoiceData_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
                End If
                ' Reads in_invoiceFile and returns it typed as IResource.
                Return CType(compiledDataContexts(0), ExtractInvoiceData_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr0Get()
            ElseIf expressionId = 1 Then
                Dim compiledDataContexts As CompiledDataContext() = ExtractInvoiceData_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 2)
                If compiledDataContexts(1) Is Nothing Then
                    compiledDataContexts(1) = New ExtractInvoiceData_Expressions_TypedDataContext1(locations, activityContext, True)
                End If
                Dim rdc As ExtractInvoiceData_Expressions_TypedDataContext1 = CType(compiledDataContexts(1), ExtractInvoiceData_Expressions_TypedDataContext1)
                ' A reference expression returns a location built from the getter and setter
                ' delegates instead of a value, so the caller can write the out argument through
                ' it.
                Return rdc.GetLocation(Of IDocumentData(Of Invoices))(AddressOf rdc.ValueType___Expr1Get, AddressOf rdc.ValueType___Expr1Set, expressionId, rootActivity, activityContext)
            ElseIf expressionId = 2 Then
                ' Shares slot 0 with expression 0, so a context already placed there by expression
                ' 0 is reused here.
                Dim compiledDataContexts As CompiledDataContext() = ExtractInvoiceData_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 2)
                If compiledDataContexts(0) Is Nothing Then
                    compiledDataContexts(0) = New ExtractInvoiceData_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
                End If
                ' Returns the result of calling ToLocalResource on in_invoiceFile.
                Return CType(compiledDataContexts(0), ExtractInvoiceData_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr2Get()
            ElseIf expressionId = 3 Then
                Dim compiledDataContexts As CompiledDataContext() = ExtractInvoiceData_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 2)
                If compiledDataContexts(1) Is Nothing Then
                    compiledDataContexts(1) = New ExtractInvoiceData_Expressions_TypedDataContext1(locations, activityContext, True)
                End If
                Dim rdc As ExtractInvoiceData_Expressions_TypedDataContext1 = CType(compiledDataContexts(1), ExtractInvoiceData_Expressions_TypedDataContext1)
                ' Follows the same pattern as expression 1, but the location reads and writes
                ' out_updatedInvoiceFile as an ILocalResource.
                Return rdc.GetLocation(Of ILocalResource)(AddressOf rdc.ValueType___Expr3Get, AddressOf rdc.ValueType___Expr3Set, expressionId, rootActivity, activityContext)
            End If
            ' Ids outside 0 to 3 yield Nothing rather than an error.
            Return Nothing
        End Function

        ''' <summary>
        ''' The following method is used to execute compiled expressions with locations.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
        <EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        <BrowsableAttribute(False)> _
        Public Function InvokeExpression(expressionId As Integer, locations As IList(Of Location)) As Object _
            Implements ICompiledExpressionRoot.InvokeExpression

            ' With no activity context there is no cache, so each call builds a fresh context over
            ' the given locations and again derives the offset from their count.
            If expressionId = 0 Then
                Dim rdc = New ExtractInvoiceData_Expressions_TypedDataContext1_ForReadOnly(locations, True)
                Return rdc.ValueType___Expr0Get()
            ElseIf expressionId = 1 Then
                Dim rdc = New ExtractInvoiceData_Expressions_TypedDataContext1(locations, True)
                ' This GetLocation overload takes only the two delegates, because no id, root or
                ' context is available to pass.
                Return rdc.GetLocation(Of IDocumentData(Of Invoices))(AddressOf rdc.ValueType___Expr1Get, AddressOf rdc.ValueType___Expr1Set)
            ElseIf expressionId = 2 Then
                Dim rdc = New ExtractInvoiceData_Expressions_TypedDataContext1_ForReadOnly(locations, True)
                Return rdc.ValueType___Expr2Get()
            ElseIf expressionId = 3 Then
                Dim rdc = New ExtractInvoiceData_Expressions_TypedDataContext1(locations, True)
                Return rdc.GetLocation(Of ILocalResource)(AddressOf rdc.ValueType___Expr3Get, AddressOf rdc.ValueType___Expr3Set)
            End If
            ' Unknown ids fall through to Nothing here too.
            Return Nothing
        End Function

        ''' <summary>
        ''' The following method discovers if the string is a compiled expression and returns the type of the expression and its id to be used in the above methods.
        ''' It works both for locations and locationsreferences.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
        <EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        <BrowsableAttribute(False)> _
        Public Function CanExecuteExpression(type As Type, expressionText As String, isReference As Boolean, locations As IList(Of LocationReference), ByRef expressionId As Integer) As Boolean _
            Implements ICompiledExpressionRoot.CanExecuteExpression

            ' All four checks must pass: the direction, the exact requested type, the exact
            ' expression text, and a Validate call confirming that the last three locations are
            ' the expected variables. For example, the text "in_invoiceFile" requested as an
            ' IResource value maps to id 0, while the same text requested as a reference matches
            ' no branch. Validate also sets the shared expected count that the context
            ' constructors later rely on.
            If Not isReference AndAlso [type] = GetType(IResource) AndAlso expressionText = "in_invoiceFile" AndAlso ExtractInvoiceData_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 0
                Return True
            ElseIf isReference AndAlso [type] = GetType(IDocumentData(Of Invoices)) AndAlso expressionText = "out_extractedData" AndAlso ExtractInvoiceData_Expressions_TypedDataContext1.Validate(locations, True, 0) Then
                ' Only the two out arguments are offered as references, and the writable context
                ' class validates them.
                expressionId = 1
                Return True
            ElseIf Not isReference AndAlso [type] = GetType(ILocalResource) AndAlso expressionText = "in_invoiceFile.ToLocalResource" AndAlso ExtractInvoiceData_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 2
                Return True
            ElseIf isReference AndAlso [type] = GetType(ILocalResource) AndAlso expressionText = "out_updatedInvoiceFile" AndAlso ExtractInvoiceData_Expressions_TypedDataContext1.Validate(locations, True, 0) Then
                expressionId = 3
                Return True
            End If

            ' Any unmatched request sets the id to -1 so it cannot be mistaken for a valid one.
            expressionId = -1
            Return False
        End Function

        ''' <summary>
        ''' The following function returns the expressions that need to be observed by the state machine.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
        <EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        <BrowsableAttribute(False)> _
        Public Function GetRequiredLocations(expressionId As Integer) As IList(Of String) _
            Implements ICompiledExpressionRoot.GetRequiredLocations

            ' No id needs extra locations observed; a new empty list is returned for every id,
            ' including unknown ones.
            Return New List(Of String)()
        End Function

        ''' <summary>
        ''' The following method returns the lambda of the compiled expression.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
        <EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        <BrowsableAttribute(False)> _
        Public Function GetExpressionTreeForExpression(expressionId As Integer, locationReferences As IList(Of LocationReference)) As System.Linq.Expressions.Expression _
            Implements ICompiledExpressionRoot.GetExpressionTreeForExpression

            ' Each branch builds a context with the tree-only constructor, which sets no offset,
            ' and asks it for the lambda of that id.
            If expressionId = 0 Then
                Return (New ExtractInvoiceData_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr0GetTree()
            ElseIf expressionId = 1 Then
                Return (New ExtractInvoiceData_Expressions_TypedDataContext1(locationReferences)).__Expr1GetTree()
            ElseIf expressionId = 2 Then
                Return (New ExtractInvoiceData_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr2GetTree()
            ElseIf expressionId = 3 Then
                Return (New ExtractInvoiceData_Expressions_TypedDataContext1(locationReferences)).__Expr3GetTree()
            End If
            ' Unknown ids give Nothing.
            Return Nothing
        End Function


#Region "Type: ExtractInvoiceData_Expressions_TypedDataContext0_ForReadOnly"

        ''' <summary>
        ''' Base of the read-only chain. It describes a scope with no variables of its own and only
        ''' forwards cache and data-context calls to CompiledDataContext.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
        <EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        <BrowsableAttribute(False)> _
        Private Class ExtractInvoiceData_Expressions_TypedDataContext0_ForReadOnly
            Inherits CompiledDataContext

            ''' <summary>
            ''' Stays 0 unless SetLocationsOffset is called, which the derived read-only context
            ''' does through its own SetLocationsOffset.
            ''' </summary>
            Private locationsOffset As Integer

            ''' <summary>
            ''' Shared by all instances and set only by Validate, which always writes 0 at this
            ''' level.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer

            Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext)
                ' The offset is the number of locations beyond those this level expects; derived
                ' classes pass False, so this step is skipped for them.
                If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
            End Sub

            Public Sub New(locations As IList(Of Location), computelocationsOffset As Boolean)
                MyBase.New(locations)
                If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
            End Sub

            'This constructor is used for GetExpressionTreeForExpression
            Public Sub New(locationReferences As IList(Of LocationReference))
                ' Leaves the offset at its default of 0.
                MyBase.New(locationReferences)
            End Sub

            Friend Shared Function GetDataContextActivitiesHelper(compiledRoot As System.Activities.Activity, forImplementation As Boolean) As Object
                Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
            End Function

            ''' <summary>
            ''' Forwards directly to CompiledDataContext.GetCompiledDataContextCache;
            ''' InvokeExpression always passes a count of 2.
            ''' </summary>
            Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
                locationsOffset = locationsOffsetValue
            End Sub

            ''' <summary>
            ''' A list count is never negative, so the count test cannot fail. This level records
            ''' zero expected locations and returns True, which ends the validation chain.
            ''' </summary>
            Public Shared Function Validate(locationReferences As IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
                If validateLocationCount AndAlso locationReferences.Count < 0 Then Return False
                expectedLocationsCount = 0
                Return True
            End Function

        End Class

#End Region


#Region "Type: ExtractInvoiceData_Expressions_TypedDataContext0"

        ''' <summary>
        ''' Writable counterpart of the read-only base, with the same members and behaviour; the
        ''' writable context for ids 1 and 3 inherits from it.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
        <EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        <BrowsableAttribute(False)> _
        Private Class ExtractInvoiceData_Expressions_TypedDataContext0
            Inherits CompiledDataContext

            Private locationsOffset As Integer

            Private Shared expectedLocationsCount As Integer

            Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext)
                If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
            End Sub

            Public Sub New(locations As IList(Of Location), computelocationsOffset As Boolean)
                MyBase.New(locations)
                If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
            End Sub

            'This constructor is used for GetExpressionTreeForExpression
            Public Sub New(locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            Friend Shared Function GetDataContextActivitiesHelper(compiledRoot As System.Activities.Activity, forImplementation As Boolean) As Object
                Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
            End Function

            Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
                locationsOffset = locationsOffsetValue
            End Sub

            ''' <summary>
            ''' Behaves like the read-only base: it records zero expected locations and accepts any
            ''' list.
            ''' </summary>
            Public Shared Function Validate(locationReferences As IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
                If validateLocationCount AndAlso locationReferences.Count < 0 Then Return False
                expectedLocationsCount = 0
                Return True
            End Function

        End Class

#End Region


#Region "Type: ExtractInvoiceData_Expressions_TypedDataContext1_ForReadOnly"

        ''' <summary>
        ''' Read-only context for ids 0 and 2. Its properties expose the three workflow variables by
        ''' position, and its methods evaluate or describe the two value expressions.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
        <EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        <BrowsableAttribute(False)> _
        Private Class ExtractInvoiceData_Expressions_TypedDataContext1_ForReadOnly
            Inherits ExtractInvoiceData_Expressions_TypedDataContext0_ForReadOnly

            Private locationsOffset As Integer

            ''' <summary>
            ''' Becomes 3 once Validate runs. Until then it is 0, and a constructor asked to compute
            ''' the offset would take the full location count as the offset.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer

            Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
                ' Passing False stops the base from computing an offset of its own; this
                ' constructor sets the offset next and passes it down.
                MyBase.New(locations, activityContext, False)
                ' For example, with exactly 3 locations the offset is 0 and the variables sit at
                ' indexes 0, 1 and 2.
                If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
            End Sub

            Public Sub New(locations As IList(Of Location), computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
            End Sub

            'This constructor is used for GetExpressionTreeForExpression
            Public Sub New(locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' Each property reads the slot at its fixed position plus the offset and casts it to
            ''' the declared type.
            ''' </summary>
            Protected ReadOnly Property out_extractedData As IDocumentData(Of Invoices)
                Get
                    ' Index 0 plus the offset, so with an offset of 2 this reads location 2.
                    Return CType(GetVariableValue(0 + locationsOffset), IDocumentData(Of Invoices))
                End Get
            End Property


            ''' <summary>
            ''' Stored as O365DriveRemoteItem; the expressions that use it widen it to IResource.
            ''' </summary>
            Protected ReadOnly Property in_invoiceFile As O365DriveRemoteItem
                Get
                    Return CType(GetVariableValue(1 + locationsOffset), O365DriveRemoteItem)
                End Get
            End Property

            Protected ReadOnly Property out_updatedInvoiceFile As ILocalResource
                Get
                    Return CType(GetVariableValue(2 + locationsOffset), ILocalResource)
                End Get
            End Property

            ''' <summary>
            ''' The same forwarding helper as in the base; InvokeExpression calls it on this class
            ''' for ids 0 and 2.
            ''' </summary>
            Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            ''' <summary>
            ''' Stores the offset at this level and then passes it to the base, so both levels index
            ''' from the same point.
            ''' </summary>
            Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
                locationsOffset = locationsOffsetValue
                MyBase.SetLocationsOffset(locationsOffset)
            End Sub

            Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
                ' The lambda takes no parameters, since an array with upper bound -1 is empty. It
                ' reads in_invoiceFile through its getter on this instance, found by reflection
                ' among the non-public instance methods, and converts the result to IResource.
                Dim exprTree As System.Linq.Expressions.Expression(Of Func(Of IResource)) = System.Linq.Expressions.Expression.Lambda(Of Func(Of IResource))(
                   System.Linq.Expressions.Expression.Convert(
                      System.Linq.Expressions.Expression.[Property](
                            System.Linq.Expressions.Expression.Constant(Me, GetType(ExtractInvoiceData_Expressions_TypedDataContext1_ForReadOnly)),
                            GetType(ExtractInvoiceData_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_in_invoiceFile", BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New System.Type() {}, Nothing)
                      ), GetType(IResource)
                   ), New System.Linq.Expressions.ParameterExpression(-1) {})
                ' The finished lambda is handed to the base RewriteExpressionTree, and that result
                ' is returned.
                Return MyBase.RewriteExpressionTree(exprTree)
            End Function

            <System.Diagnostics.DebuggerHiddenAttribute()>
            Public Function __Expr0Get() As IResource
                Return in_invoiceFile
            End Function

            Public Function ValueType___Expr0Get() As IResource
                ' Value-type values are refreshed before the read, as in every ValueType wrapper
                ' here.
                MyBase.GetValueTypeValues()
                Return __Expr0Get()
            End Function

            Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
                ' Mirrors the expression 0 tree but wraps the converted property in a static call
                ' to ResourceExtensions.ToLocalResource, found by reflection as the overload that
                ' takes a single IResource.
                Dim exprTree As System.Linq.Expressions.Expression(Of Func(Of ILocalResource)) = System.Linq.Expressions.Expression.Lambda(Of Func(Of ILocalResource))(
                   System.Linq.Expressions.Expression.Call(
                         Nothing,
                         GetType(ResourceExtensions).GetMethod("ToLocalResource", BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static, Nothing, New System.Type() {GetType(IResource)}, Nothing),
                         New System.Linq.Expressions.Expression() {
                            System.Linq.Expressions.Expression.Convert(
                               System.Linq.Expressions.Expression.[Property](
                                     System.Linq.Expressions.Expression.Constant(Me, GetType(ExtractInvoiceData_Expressions_TypedDataContext1_ForReadOnly)),
                                     GetType(ExtractInvoiceData_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_in_invoiceFile", BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New System.Type() {}, Nothing)
                               ), GetType(IResource)
                            )
                         }
                   ), New System.Linq.Expressions.ParameterExpression(-1) {})
                Return MyBase.RewriteExpressionTree(exprTree)
            End Function

            <System.Diagnostics.DebuggerHiddenAttribute()>
            Public Function __Expr2Get() As ILocalResource
                ' ToLocalResource is called as an extension method on the O365DriveRemoteItem
                ' value.
                Return in_invoiceFile.ToLocalResource
            End Function

            Public Function ValueType___Expr2Get() As ILocalResource
                MyBase.GetValueTypeValues()
                Return __Expr2Get()
            End Function

            ''' <summary>
            ''' Shadows the base check. It requires at least three locations and then, when counting
            ''' is on, points the offset at the last three, so any earlier locations in scope are
            ''' ignored.
            ''' </summary>
            Public Shared Shadows Function Validate(locationReferences As IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
                If validateLocationCount AndAlso locationReferences.Count < 3 Then Return False
                ' With 5 locations the offset becomes 2, so indexes 2, 3 and 4 are checked; a
                ' passed-in offset is used only when validateLocationCount is False.
                If validateLocationCount Then offset = locationReferences.Count - 3
                ' Written before the name checks, so it becomes 3 even when a later check fails.
                expectedLocationsCount = 3
                ' Each position must match both the name and the exact type; if out_extractedData
                ' has any other type, the whole context is rejected.
                If locationReferences(offset + 0).Name <> "out_extractedData" OrElse locationReferences(offset + 0).Type <> GetType(IDocumentData(Of Invoices)) Then Return False
                If locationReferences(offset + 1).Name <> "in_invoiceFile" OrElse locationReferences(offset + 1).Type <> GetType(O365DriveRemoteItem) Then Return False
                If locationReferences(offset + 2).Name <> "out_updatedInvoiceFile" OrElse locationReferences(offset + 2).Type <> GetType(ILocalResource) Then Return False
                ' The chain ends by calling the base with counting off and the same offset.
                Return ExtractInvoiceData_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
            End Function

        End Class

#End Region


#Region "Type: ExtractInvoiceData_Expressions_TypedDataContext1"

        ''' <summary>
        ''' Writable context for ids 1 and 3. It exposes the same three variables as the read-only
        ''' context, each with a setter that writes back through the location at the same offset.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
        <EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        <BrowsableAttribute(False)> _
        Private Class ExtractInvoiceData_Expressions_TypedDataContext1
            Inherits ExtractInvoiceData_Expressions_TypedDataContext0

            Private locationsOffset As Integer

            Private Shared expectedLocationsCount As Integer

            ''' <summary>
            ''' Uses the same offset rule as the read-only context and relies on this class's own
            ''' Validate having set expectedLocationsCount to 3.
            ''' </summary>
            Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
            End Sub

            Public Sub New(locations As IList(Of Location), computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
            End Sub

            'This constructor is used for GetExpressionTreeForExpression
            Public Sub New(locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            Protected Property out_extractedData As IDocumentData(Of Invoices)
                Get
                    Return CType(GetVariableValue(0 + locationsOffset), IDocumentData(Of Invoices))
                End Get
                Set(value As IDocumentData(Of Invoices))
                    ' Writes go to the same index the getter reads, so reads and writes stay
                    ' aligned with the offset.
                    SetVariableValue(0 + locationsOffset, value)
                End Set
            End Property

            Protected Property in_invoiceFile As O365DriveRemoteItem
                Get
                    Return CType(GetVariableValue(1 + locationsOffset), O365DriveRemoteItem)
                End Get
                Set(value As O365DriveRemoteItem)
                    SetVariableValue(1 + locationsOffset, value)
                End Set
            End Property

            Protected Property out_updatedInvoiceFile As ILocalResource
                Get
                    Return CType(GetVariableValue(2 + locationsOffset), ILocalResource)
                End Get
                Set(value As ILocalResource)
                    SetVariableValue(2 + locationsOffset, value)
                End Set
            End Property

            Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            ''' <summary>
            ''' Keeps this class and its base on one offset.
            ''' </summary>
            Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
                locationsOffset = locationsOffsetValue
                MyBase.SetLocationsOffset(locationsOffset)
            End Sub

            ''' <summary>
            ''' The tree reads out_extractedData through its getter on this instance, with no
            ''' conversion because the property already has the requested type.
            ''' </summary>
            Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
                Dim exprTree As System.Linq.Expressions.Expression(Of Func(Of IDocumentData(Of Invoices))) = System.Linq.Expressions.Expression.Lambda(Of Func(Of IDocumentData(Of Invoices)))(
                   System.Linq.Expressions.Expression.[Property](
                         System.Linq.Expressions.Expression.Constant(Me, GetType(ExtractInvoiceData_Expressions_TypedDataContext1)),
                         GetType(ExtractInvoiceData_Expressions_TypedDataContext1).GetMethod("get_out_extractedData", BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New System.Type() {}, Nothing)
                   ), New System.Linq.Expressions.ParameterExpression(-1) {})
                Return MyBase.RewriteExpressionTree(exprTree)
            End Function

            ''' <summary>
            ''' DebuggerHidden keeps the debugger from stepping into this plain property read.
            ''' </summary>
            <System.Diagnostics.DebuggerHiddenAttribute()>
            Public Function __Expr1Get() As IDocumentData(Of Invoices)
                Return out_extractedData
            End Function

            ''' <summary>
            ''' Getter side of the location for id 1.
            ''' </summary>
            Public Function ValueType___Expr1Get() As IDocumentData(Of Invoices)
                MyBase.GetValueTypeValues()
                Return __Expr1Get()
            End Function

            <System.Diagnostics.DebuggerHiddenAttribute()>
            Public Sub __Expr1Set(value As IDocumentData(Of Invoices))
                out_extractedData = value
            End Sub

            ''' <summary>
            ''' Setter side of the location for id 1, passed to GetLocation together with
            ''' ValueType___Expr1Get.
            ''' </summary>
            Public Sub ValueType___Expr1Set(value As IDocumentData(Of Invoices))
                ' The set is wrapped in this order: GetValueTypeValues first, then the assignment,
                ' then SetValueTypeValues. The assignment writes the location itself, before
                ' that last call.
                MyBase.GetValueTypeValues()
                __Expr1Set(value)
                MyBase.SetValueTypeValues()
            End Sub

            ''' <summary>
            ''' Same shape as the expression 1 tree, but for out_updatedInvoiceFile.
            ''' </summary>
            Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
                Dim exprTree As System.Linq.Expressions.Expression(Of Func(Of ILocalResource)) = System.Linq.Expressions.Expression.Lambda(Of Func(Of ILocalResource))(
                   System.Linq.Expressions.Expression.[Property](
                         System.Linq.Expressions.Expression.Constant(Me, GetType(ExtractInvoiceData_Expressions_TypedDataContext1)),
                         GetType(ExtractInvoiceData_Expressions_TypedDataContext1).GetMethod("get_out_updatedInvoiceFile", BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New System.Type() {}, Nothing)
                   ), New System.Linq.Expressions.ParameterExpression(-1) {})
                Return MyBase.RewriteExpressionTree(exprTree)
            End Function

            <System.Diagnostics.DebuggerHiddenAttribute()>
            Public Function __Expr3Get() As ILocalResource
                Return out_updatedInvoiceFile
            End Function

            Public Function ValueType___Expr3Get() As ILocalResource
                MyBase.GetValueTypeValues()
                Return __Expr3Get()
            End Function

            <System.Diagnostics.DebuggerHiddenAttribute()>
            Public Sub __Expr3Set(value As ILocalResource)
                out_updatedInvoiceFile = value
            End Sub

            ''' <summary>
            ''' Setter side of the location for id 3, using the same three-step order as
            ''' ValueType___Expr1Set.
            ''' </summary>
            Public Sub ValueType___Expr3Set(value As ILocalResource)
                MyBase.GetValueTypeValues()
                __Expr3Set(value)
                MyBase.SetValueTypeValues()
            End Sub

            ''' <summary>
            ''' Applies the same rules as the read-only Validate, so a location list that passes one
            ''' passes the other; the two differ only in which class's shared count gets set.
            ''' </summary>
            Public Shared Shadows Function Validate(locationReferences As IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
                If validateLocationCount AndAlso locationReferences.Count < 3 Then Return False
                If validateLocationCount Then offset = locationReferences.Count - 3
                expectedLocationsCount = 3
                If locationReferences(offset + 0).Name <> "out_extractedData" OrElse locationReferences(offset + 0).Type <> GetType(IDocumentData(Of Invoices)) Then Return False
                If locationReferences(offset + 1).Name <> "in_invoiceFile" OrElse locationReferences(offset + 1).Type <> GetType(O365DriveRemoteItem) Then Return False
                If locationReferences(offset + 2).Name <> "out_updatedInvoiceFile" OrElse locationReferences(offset + 2).Type <> GetType(ILocalResource) Then Return False
                ' Ends at the writable base, which records zero expected locations and returns
                ' True.
                Return ExtractInvoiceData_Expressions_TypedDataContext0.Validate(locationReferences, False, offset)
            End Function

        End Class

#End Region

    End Class
End Namespace
