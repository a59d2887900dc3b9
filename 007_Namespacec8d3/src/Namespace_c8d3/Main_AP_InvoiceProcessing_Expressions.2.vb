Option Strict Off
Option Explicit On
Option Infer On

Imports System
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements
Imports System.Activities.Validation
Imports System.Activities.XamlIntegration
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Windows.Markup
Imports Microsoft.VisualBasic.Activities
Imports Microsoft.VisualBasic.CompilerServices
Imports System.Xaml

Namespace Namespace_c8d3
    Partial Public Class Main_AP_InvoiceProcessing_Expressions
        Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
        <System.ComponentModel.BrowsableAttribute(false)>  _
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Public Function GetRequiredLocations(ByVal expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
            ' The same empty new list is returned for every id, so no expression declares required
            ' locations. The caller receives a fresh list each time.
            Return New List(Of String)()
        End Function
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
        <System.ComponentModel.BrowsableAttribute(false)>  _
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
            ' Each expression id is bound to one data context type and one tree getter. Moving a
            ' pairing returns a different expression for that id. A new context is built on every
            ' call, and nothing is cached.
            If (expressionId = 0) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr0GetTree
            End If
            If (expressionId = 1) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr1GetTree
            End If
            If (expressionId = 2) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr2GetTree
            End If
            If (expressionId = 3) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr3GetTree
            End If
            If (expressionId = 4) Then
                ' Ids 4, 6, 8 and others use the non-ReadOnly context, while most ids use the
                ' ForReadOnly one. Keep each id with the variant it is paired with here.
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locationReferences).__Expr4GetTree
            End If
            If (expressionId = 5) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr5GetTree
            End If
            If (expressionId = 6) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locationReferences).__Expr6GetTree
            End If
            If (expressionId = 7) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr7GetTree
            End If
            If (expressionId = 8) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locationReferences).__Expr8GetTree
            End If
            If (expressionId = 9) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr9GetTree
            End If
            If (expressionId = 10) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr10GetTree
            End If
            If (expressionId = 11) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext3(locationReferences).__Expr11GetTree
            End If
            If (expressionId = 12) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr12GetTree
            End If
            If (expressionId = 13) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr13GetTree
            End If
            If (expressionId = 14) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr14GetTree
            End If
            If (expressionId = 15) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locationReferences).__Expr15GetTree
            End If
            If (expressionId = 16) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr16GetTree
            End If
            If (expressionId = 17) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext4(locationReferences).__Expr17GetTree
            End If
            If (expressionId = 18) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr18GetTree
            End If
            If (expressionId = 19) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext4(locationReferences).__Expr19GetTree
            End If
            If (expressionId = 20) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr20GetTree
            End If
            If (expressionId = 21) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext4(locationReferences).__Expr21GetTree
            End If
            If (expressionId = 22) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locationReferences).__Expr22GetTree
            End If
            If (expressionId = 23) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr23GetTree
            End If
            If (expressionId = 24) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locationReferences).__Expr24GetTree
            End If
            If (expressionId = 25) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locationReferences).__Expr25GetTree
            End If
            If (expressionId = 26) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr26GetTree
            End If
            If (expressionId = 27) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext5(locationReferences).__Expr27GetTree
            End If
            If (expressionId = 28) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly(locationReferences).__Expr28GetTree
            End If
            If (expressionId = 29) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly(locationReferences).__Expr29GetTree
            End If
            If (expressionId = 30) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly(locationReferences).__Expr30GetTree
            End If
            If (expressionId = 31) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locationReferences).__Expr31GetTree
            End If
            If (expressionId = 32) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr32GetTree
            End If
            If (expressionId = 33) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr33GetTree
            End If
            If (expressionId = 34) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr34GetTree
            End If
            If (expressionId = 35) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext6(locationReferences).__Expr35GetTree
            End If
            If (expressionId = 36) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr36GetTree
            End If
            If (expressionId = 37) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr37GetTree
            End If
            If (expressionId = 38) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr38GetTree
            End If
            If (expressionId = 39) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr39GetTree
            End If
            If (expressionId = 40) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr40GetTree
            End If
            If (expressionId = 41) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr41GetTree
            End If
            If (expressionId = 42) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly(locationReferences).__Expr42GetTree
            End If
            If (expressionId = 43) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext7(locationReferences).__Expr43GetTree
            End If
            If (expressionId = 44) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly(locationReferences).__Expr44GetTree
            End If
            If (expressionId = 45) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly(locationReferences).__Expr45GetTree
            End If
            If (expressionId = 46) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext8(locationReferences).__Expr46GetTree
            End If
            If (expressionId = 47) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly(locationReferences).__Expr47GetTree
            End If
            If (expressionId = 48) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly(locationReferences).__Expr48GetTree
            End If
            If (expressionId = 49) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly(locationReferences).__Expr49GetTree
            End If
            If (expressionId = 50) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext8(locationReferences).__Expr50GetTree
            End If
            If (expressionId = 51) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext9(locationReferences).__Expr51GetTree
            End If
            If (expressionId = 52) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly(locationReferences).__Expr52GetTree
            End If
            If (expressionId = 53) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly(locationReferences).__Expr53GetTree
            End If
            If (expressionId = 54) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly(locationReferences).__Expr54GetTree
            End If
            If (expressionId = 55) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext9(locationReferences).__Expr55GetTree
            End If
            If (expressionId = 56) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext10(locationReferences).__Expr56GetTree
            End If
            If (expressionId = 57) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly(locationReferences).__Expr57GetTree
            End If
            If (expressionId = 58) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly(locationReferences).__Expr58GetTree
            End If
            If (expressionId = 59) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly(locationReferences).__Expr59GetTree
            End If
            If (expressionId = 60) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext10(locationReferences).__Expr60GetTree
            End If
            If (expressionId = 61) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly(locationReferences).__Expr61GetTree
            End If
            If (expressionId = 62) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locationReferences).__Expr62GetTree
            End If
            If (expressionId = 63) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr63GetTree
            End If
            If (expressionId = 64) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr64GetTree
            End If
            If (expressionId = 65) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr65GetTree
            End If
            If (expressionId = 66) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr66GetTree
            End If
            If (expressionId = 67) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr67GetTree
            End If
            If (expressionId = 68) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr68GetTree
            End If
            If (expressionId = 69) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr69GetTree
            End If
            If (expressionId = 70) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext11(locationReferences).__Expr70GetTree
            End If
            If (expressionId = 71) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly(locationReferences).__Expr71GetTree
            End If
            If (expressionId = 72) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly(locationReferences).__Expr72GetTree
            End If
            If (expressionId = 73) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly(locationReferences).__Expr73GetTree
            End If
            If (expressionId = 74) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locationReferences).__Expr74GetTree
            End If
            If (expressionId = 75) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr75GetTree
            End If
            If (expressionId = 76) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr76GetTree
            End If
            If (expressionId = 77) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr77GetTree
            End If
            If (expressionId = 78) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext12(locationReferences).__Expr78GetTree
            End If
            If (expressionId = 79) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly(locationReferences).__Expr79GetTree
            End If
            If (expressionId = 80) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly(locationReferences).__Expr80GetTree
            End If
            If (expressionId = 81) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly(locationReferences).__Expr81GetTree
            End If
            If (expressionId = 82) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly(locationReferences).__Expr82GetTree
            End If
            If (expressionId = 83) Then
                Return New Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly(locationReferences).__Expr83GetTree
            End If
            ' Any id outside 0 to 83, including negative ids, gives Nothing rather than an
            ' exception.
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Root context with no variables of its own. It only holds the offset and forwards the
        ''' cache helpers to CompiledDataContext.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
        <System.ComponentModel.BrowsableAttribute(false)>  _
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext0
            Inherits System.Activities.XamlIntegration.CompiledDataContext
            
            Private locationsOffset As Integer
            
            Private Shared expectedLocationsCount As Integer
            
            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext)
                If computelocationsOffset Then
                    ' Because the expected count here is 0 once Validate has run, the offset
                    ' equals locations.Count.
                    Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext0.expectedLocationsCount))
                End If
            End Sub
            
            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations)
                If computelocationsOffset Then
                    Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext0.expectedLocationsCount))
                End If
            End Sub
            
            Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
            End Sub
            
            ''' <summary>
            ''' Forwards to CompiledDataContext.GetDataContextActivities without changing the
            ''' arguments.
            ''' </summary>
            Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
                Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
            End Function
            
            ''' <summary>
            ''' Forwards to CompiledDataContext.GetCompiledDataContextCache.
            ''' compiledDataContextCount is passed through unchanged.
            ''' </summary>
            Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
                Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function
            
            Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
            End Sub
            
            ''' <summary>
            ''' This check never rejects, because a list count is never negative. Its only effect is
            ''' to set the expected count to 0.
            ''' </summary>
            Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                    Return False
                Else
                    Main_AP_InvoiceProcessing_Expressions_TypedDataContext0.expectedLocationsCount = 0
                    Return True
                End If
            End Function
        End Class
        
        ''' <summary>
        ''' Same layout as the root context, kept as a separate type so that read-only use has its
        ''' own Shared expected count.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
        <System.ComponentModel.BrowsableAttribute(false)>  _
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext0_ForReadOnly
            Inherits System.Activities.XamlIntegration.CompiledDataContext
            
            Private locationsOffset As Integer
            
            Private Shared expectedLocationsCount As Integer
            
            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext)
                If computelocationsOffset Then
                    Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
                End If
            End Sub
            
            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations)
                If computelocationsOffset Then
                    Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
                End If
            End Sub
            
            Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
            End Sub
            
            Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
                Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
            End Function
            
            Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
                Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function
            
            Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
            End Sub
            
            Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                    Return False
                Else
                    ' This count is separate from the non-ReadOnly root's count, because each type
                    ' has its own Shared field.
                    Main_AP_InvoiceProcessing_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
                    Return True
                End If
            End Function
        End Class
        
        ''' <summary>
        ''' Typed data context that exposes the five trigger-event variables as String properties.
        ''' Each read or write maps to a location index given by the computed offset.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
        <System.ComponentModel.BrowsableAttribute(false)>  _
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext1
            Inherits Main_AP_InvoiceProcessing_Expressions_TypedDataContext0
            
            ''' <summary>
            ''' This shadows the base field of the same name. Each level keeps its own copy, and the
            ''' two agree only through SetLocationsOffset.
            ''' </summary>
            Private locationsOffset As Integer
            
            ''' <summary>
            ''' Holds the number of trigger variables this level expects, which is 5 once Validate
            ''' has run. Before that it is 0.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer
            
            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
                ' False stops the base from working out its own offset from its own expected count
                ' of 0. SetLocationsOffset below then hands one agreed offset to the base.
                MyBase.New(locations, activityContext, false)
                If computelocationsOffset Then
                    ' The offset is the number of locations that come before the trigger
                    ' variables. For example, 7 locations minus 5 expected gives offset 2, so
                    ' UiPathEvent is read at index 2.
                    Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext1.expectedLocationsCount))
                End If
            End Sub
            
            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, false)
                If computelocationsOffset Then
                    Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext1.expectedLocationsCount))
                End If
            End Sub
            
            Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
                ' This constructor never sets an offset, so locationsOffset stays 0 and the
                ' properties read indexes 0 to 4 directly.
                MyBase.New(locationReferences)
            End Sub
            
            Protected Property UiPathEvent() As String
                Get
                    ' The index is the fixed position plus the offset. With offset 3, UiPathEvent
                    ' is read at 3 and UiPathEventObjectId at 7. Under Option Strict Off, CType
                    ' converts the stored Object to String at run time.
                    Return CType(Me.GetVariableValue((0 + Me.locationsOffset)),String)
                End Get
                Set
                    ' Writes go to the same index as the getter, so the getter and setter must
                    ' keep the same position number.
                    Me.SetVariableValue((0 + Me.locationsOffset), value)
                End Set
            End Property
            
            Protected Property UiPathEventObjectType() As String
                Get
                    Return CType(Me.GetVariableValue((1 + Me.locationsOffset)),String)
                End Get
                Set
                    Me.SetVariableValue((1 + Me.locationsOffset), value)
                End Set
            End Property
            
            Protected Property UiPathEventConnector() As String
                Get
                    Return CType(Me.GetVariableValue((2 + Me.locationsOffset)),String)
                End Get
                Set
                    Me.SetVariableValue((2 + Me.locationsOffset), value)
                End Set
            End Property
            
            Protected Property UiPathAdditionalEventData() As String
                Get
                    Return CType(Me.GetVariableValue((3 + Me.locationsOffset)),String)
                End Get
                Set
                    Me.SetVariableValue((3 + Me.locationsOffset), value)
                End Set
            End Property
            
            Protected Property UiPathEventObjectId() As String
                Get
                    Return CType(Me.GetVariableValue((4 + Me.locationsOffset)),String)
                End Get
                Set
                    Me.SetVariableValue((4 + Me.locationsOffset), value)
                End Set
            End Property
            
            ''' <summary>
            ''' Shadows the base helper with an identical forward to
            ''' CompiledDataContext.GetCompiledDataContextCache, so calls through this type reach
            ''' the same cache.
            ''' </summary>
            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
                Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function
            
            ''' <summary>
            ''' This stores the offset in this class's own private field and then passes the same
            ''' value to the base. Both levels therefore index from the same start.
            ''' </summary>
            Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                ' The base keeps a separate private locationsOffset, and this field does not
                ' update it, so this call is what keeps the two in agreement.
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub
            
            ''' <summary>
            ''' Checks that the workflow's location references end with the five trigger variables,
            ''' in this exact order and all typed String, and fixes the layout the properties read
            ''' from. It returns False on the first mismatch. It also sets the Shared expected count
            ''' as a side effect, so it must run before any constructor is called with
            ''' computelocationsOffset True.
            ''' </summary>
            Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                ' With fewer than five references, the indexed reads below would go out of range,
                ' so this case is rejected first.
                If (validateLocationCount AndAlso (locationReferences.Count < 5)) Then
                    Return False
                Else
                    If validateLocationCount Then
                        ' When the count is checked, the five trigger variables are taken to be
                        ' the last five references. For example, 8 references give offset 3, so
                        ' positions 3 to 7 are tested. When the count is not checked, the caller's
                        ' offset is used as given. Offset is ByVal, so this change never reaches
                        ' the caller.
                        offset = (locationReferences.Count - 5)
                    End If
                    ' This value is Shared, so it is one value for every instance. The
                    ' constructors subtract it from locations.Count, so if Validate never ran, the
                    ' value stays 0 and the offset would equal Count, pointing past the last
                    ' location.
                    Main_AP_InvoiceProcessing_Expressions_TypedDataContext1.expectedLocationsCount = 5
                    ' The names and order tested here must stay in step with the fixed indexes 0
                    ' to 4 used by the properties. Reordering one side without the other makes a
                    ' property read a different trigger variable.
                    If ((locationReferences((offset + 0)).Name <> "UiPathEvent") _
                                OrElse (locationReferences((offset + 0)).Type IsNot GetType(String))) Then
                        Return False
                    ElseIf ((locationReferences((offset + 1)).Name <> "UiPathEventObjectType") _
                                OrElse (locationReferences((offset + 1)).Type IsNot GetType(String))) Then
                        Return False
                    ElseIf ((locationReferences((offset + 2)).Name <> "UiPathEventConnector") _
                                OrElse (locationReferences((offset + 2)).Type IsNot GetType(String))) Then
                        Return False
                    ElseIf ((locationReferences((offset + 3)).Name <> "UiPathAdditionalEventData") _
                                OrElse (locationReferences((offset + 3)).Type IsNot GetType(String))) Then
                        Return False
                    ElseIf ((locationReferences((offset + 4)).Name <> "UiPathEventObjectId") _
                                OrElse (locationReferences((offset + 4)).Type IsNot GetType(String))) Then
                        Return False
                    Else
                        ' The base context declares no variables of its own. It is passed False so
                        ' that it does not redo the count test, and its Validate always returns
                        ' True here. The result therefore depends only on the five checks above.
                        Return Main_AP_InvoiceProcessing_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
                    End If
                End If
            End Function
        End Class
    End Class
End Namespace
