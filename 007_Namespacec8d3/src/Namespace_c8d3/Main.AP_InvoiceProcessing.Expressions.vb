Imports System
Imports System.Activities
Imports System.Activities.Statements
Imports System.Activities.Expressions
Imports System.Activities.Validation
Imports System.Activities.XamlIntegration
Imports System.Collections.Generic
Imports System.Data
Imports System.Linq
Imports System.Linq.Expressions
Imports System.Net.Mail
Imports System.Windows.Markup
Imports UiPath.Core
Imports UiPath.Core.Activities
Imports UiPath.DocumentProcessing.Contracts.Extraction.Results
Imports UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction
Imports UiPath.MicrosoftOffice365.Files.Models
Imports UiPath.MicrosoftOffice365.Models
Imports UiPath.Persistence.Activities.ExternalTask
Imports UiPath.Platform.ResourceHandling

Namespace Namespace_c8d3
Partial Public Class Main_AP_InvoiceProcessing_Expressions
    Implements ICompiledExpressionRoot
    
    Private Partial Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext2
        Inherits Main_AP_InvoiceProcessing_Expressions_TypedDataContext1
        
        Public Sub ValueType___Expr62Set(ByVal value As Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            ' The order is refresh, assign, then write back. This keeps the Boolean fields in step
            ' with the slots on both sides of the assignment, so the write-back does not overwrite
            ' a slot with an older field value.
            Me.GetValueTypeValues()
            Me.__Expr62Set(value)
            Me.SetValueTypeValues()
        End Sub
        
        Friend Function __Expr74GetTree() As Global.System.Linq.Expressions.Expression
            ' The tree reaches taskObjectOutput_4 through its getter, which is looked up by name
            ' with instance and non-public binding flags. Renaming the property makes GetMethod
            ' return Nothing, and building the tree then fails at run time rather than at build
            ' time.
            Dim expr As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) = System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext2)), GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext2).GetMethod("get_taskObjectOutput_4", (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic), Nothing, New Global.System.Type(-1) {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(expr)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr74Get() As Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            ' Must return the same variable as the tree in __Expr74GetTree, so that both ways of
            ' evaluating this expression agree.
            Dim v As Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData = Me.taskObjectOutput_4
            Return v
        End Function
        
        ''' <summary>
        ''' The Boolean fields are refreshed even though the value read here is not one of them.
        ''' Every ValueType___ wrapper follows the same pattern.
        ''' </summary>
        Public Function ValueType___Expr74Get() As Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Me.GetValueTypeValues()
            Return Me.__Expr74Get
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr74Set(ByVal value As Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            ' Assigns the variable through its slot directly. The surrounding
            ' ValueType___Expr74Set is what keeps the Boolean field copies in step.
            Me.taskObjectOutput_4 = value
        End Sub
        
        Public Sub ValueType___Expr74Set(ByVal value As Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            Me.GetValueTypeValues()
            Me.__Expr74Set(value)
            Me.SetValueTypeValues()
        End Sub
        
        Protected Overrides Sub GetValueTypeValues()
            ' Booleans are held as field copies, not read through the slot each time. This pulls
            ' the current slot values in before an expression runs; skipping it leaves the fields
            ' with whatever was loaded on the previous call.
            Me.validationResult = CType(Me.GetVariableValue((9 + Me.locationsOffset)),Boolean)
            Me.discrepanciesIdentified = CType(Me.GetVariableValue((10 + Me.locationsOffset)),Boolean)
            Me.validationPath = CType(Me.GetVariableValue((26 + Me.locationsOffset)),Boolean)
            ' This class's own slots are read first, and then the base refreshes its value-typed
            ' slots using the same offset.
            MyBase.GetValueTypeValues()
        End Sub
        
        Protected Overrides Sub SetValueTypeValues()
            ' Copies the fields back after a setter has run. Without this, a change to
            ' validationResult, discrepanciesIdentified or validationPath would stay in the field
            ' and never reach the workflow variable.
            Me.SetVariableValue((9 + Me.locationsOffset), Me.validationResult)
            Me.SetVariableValue((10 + Me.locationsOffset), Me.discrepanciesIdentified)
            Me.SetVariableValue((26 + Me.locationsOffset), Me.validationPath)
            ' The base writes back its own value-typed slots as well, so one call flushes every
            ' level.
            MyBase.SetValueTypeValues()
        End Sub
        
        Public Overloads Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Returns False rather than throwing when the list is too short, so a scope that
            ' cannot hold all 27 slots is rejected before any index below is read. Without this
            ' guard, a short list would raise an out-of-range error inside the name checks.
            If ((validateLocationCount _
                        AndAlso (locationReferences.Count < 27))  _
                        = true) Then
                Return false
            End If
            If (validateLocationCount = true) Then
                ' When counting, this context's slots are taken to be the last 27 of the list. For
                ' example, 30 references give an offset of 3, so transactionItem is checked at
                ' index 8 and validationPath at index 29. When validateLocationCount is False, the
                ' offset passed in is used unchanged.
                offset = (locationReferences.Count - 27)
            End If
            expectedLocationsCount = 27
            ' Each slot must match on both name and exact type, because Is compares Type objects
            ' for identity, not assignability. Renaming a workflow variable, reordering it or
            ' changing its type makes this return False.
            If (((locationReferences((offset + 5)).Name = "transactionItem")  _
                        AndAlso (locationReferences((offset + 5)).Type Is GetType(Global.UiPath.Core.QueueItem)))  _
                        = false) Then
                Return false
            End If
            If (((locationReferences((offset + 6)).Name = "extractedData")  _
                        AndAlso (locationReferences((offset + 6)).Type Is GetType(Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))))  _
                        = false) Then
                Return false
            End If
            If (((locationReferences((offset + 7)).Name = "accountName")  _
                        AndAlso (locationReferences((offset + 7)).Type Is GetType(Global.System.String)))  _
                        = false) Then
                Return false
            End If
            If (((locationReferences((offset + 8)).Name = "vendorInCoupa")  _
                        AndAlso (locationReferences((offset + 8)).Type Is GetType(Global.System.String)))  _
                        = false) Then
                Return false
            End If
            If (((locationReferences((offset + 11)).Name = "invoiceFile")  _
                        AndAlso (locationReferences((offset + 11)).Type Is GetType(Global.UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem)))  _
                        = false) Then
                Return false
            End If
            If (((locationReferences((offset + 12)).Name = "updatedInvoiceFile")  _
                        AndAlso (locationReferences((offset + 12)).Type Is GetType(Global.UiPath.Platform.ResourceHandling.ILocalResource)))  _
                        = false) Then
                Return false
            End If
            If (((locationReferences((offset + 13)).Name = "taskObjectOutput")  _
                        AndAlso (locationReferences((offset + 13)).Type Is GetType(Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)))  _
                        = false) Then
                Return false
            End If
            If (((locationReferences((offset + 14)).Name = "taskObjectOutput_1")  _
                        AndAlso (locationReferences((offset + 14)).Type Is GetType(Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)))  _
                        = false) Then
                Return false
            End If
            If (((locationReferences((offset + 15)).Name = "taskObjectOutput_4")  _
                        AndAlso (locationReferences((offset + 15)).Type Is GetType(Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)))  _
                        = false) Then
                Return false
            End If
            If (((locationReferences((offset + 16)).Name = "taskObjectOutput_5")  _
                        AndAlso (locationReferences((offset + 16)).Type Is GetType(Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)))  _
                        = false) Then
                Return false
            End If
            If (((locationReferences((offset + 17)).Name = "approvalHR")  _
                        AndAlso (locationReferences((offset + 17)).Type Is GetType(Global.System.String)))  _
                        = false) Then
                Return false
            End If
            If (((locationReferences((offset + 18)).Name = "approvalSimple")  _
                        AndAlso (locationReferences((offset + 18)).Type Is GetType(Global.System.String)))  _
                        = false) Then
                Return false
            End If
            If (((locationReferences((offset + 19)).Name = "approvalFinance")  _
                        AndAlso (locationReferences((offset + 19)).Type Is GetType(Global.System.String)))  _
                        = false) Then
                Return false
            End If
            If (((locationReferences((offset + 20)).Name = "email")  _
                        AndAlso (locationReferences((offset + 20)).Type Is GetType(Global.UiPath.MicrosoftOffice365.Models.Office365Message)))  _
                        = false) Then
                Return false
            End If
            If (((locationReferences((offset + 21)).Name = "email_1")  _
                        AndAlso (locationReferences((offset + 21)).Type Is GetType(Global.UiPath.MicrosoftOffice365.Models.Office365Message)))  _
                        = false) Then
                Return false
            End If
            If (((locationReferences((offset + 22)).Name = "emailFromVendor")  _
                        AndAlso (locationReferences((offset + 22)).Type Is GetType(Global.UiPath.MicrosoftOffice365.Models.Office365Message)))  _
                        = false) Then
                Return false
            End If
            If (((locationReferences((offset + 23)).Name = "taskObjectOutput_3")  _
                        AndAlso (locationReferences((offset + 23)).Type Is GetType(Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)))  _
                        = false) Then
                Return false
            End If
            If (((locationReferences((offset + 24)).Name = "taskObjectOutput_2")  _
                        AndAlso (locationReferences((offset + 24)).Type Is GetType(Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)))  _
                        = false) Then
                Return false
            End If
            If (((locationReferences((offset + 25)).Name = "taskObjectOutput_6")  _
                        AndAlso (locationReferences((offset + 25)).Type Is GetType(Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)))  _
                        = false) Then
                Return false
            End If
            ' The three Boolean slots are checked last. Their indices 9, 10 and 26 must stay the
            ' same as those used in GetValueTypeValues and SetValueTypeValues, or the fields would
            ' mirror the wrong variables.
            If (((locationReferences((offset + 9)).Name = "validationResult")  _
                        AndAlso (locationReferences((offset + 9)).Type Is GetType(Global.System.Boolean)))  _
                        = false) Then
                Return false
            End If
            If (((locationReferences((offset + 10)).Name = "discrepanciesIdentified")  _
                        AndAlso (locationReferences((offset + 10)).Type Is GetType(Global.System.Boolean)))  _
                        = false) Then
                Return false
            End If
            If (((locationReferences((offset + 26)).Name = "validationPath")  _
                        AndAlso (locationReferences((offset + 26)).Type Is GetType(Global.System.Boolean)))  _
                        = false) Then
                Return false
            End If
            ' Passes False so the base check does not recompute an offset from the count. It tests
            ' its own slots at the same shift found here, so both levels agree on where every
            ' variable sits.
            Return Main_AP_InvoiceProcessing_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
        
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Partial Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_AP_InvoiceProcessing_Expressions_TypedDataContext1_ForReadOnly
        
        ''' <summary>
        ''' Read-only counterpart of the context above. It keeps its own private offset, which is
        ''' passed down to the base through SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Separate from the shared count in the writable context. Each class has its own.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Protected validationResult As Boolean
        
        Protected discrepanciesIdentified As Boolean
        
        Protected validationPath As Boolean
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False stops the base from computing its own offset. The offset is computed once here
            ' and pushed down through SetLocationsOffset, so all levels index with the same shift.
            MyBase.New(locations, activityContext, false)
            If (computelocationsOffset = true) Then
                ' The offset is the number of locations that precede this context's slots. For
                ' example, 30 locations with an expected count of 27 give 3, so transactionItem is
                ' read from index 8.
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            ' Same rule as the constructor above, applied to a list of Location values instead of
            ' references.
            MyBase.New(locations, false)
            If (computelocationsOffset = true) Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' No offset is set here, so locationsOffset stays 0 and each property reads the index
        ''' exactly as written.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Indices 5 to 25 here must match the ones Validate checks for the same names. These
        ''' properties have no setter, so expressions evaluated in this context cannot assign these
        ''' variables.
        ''' </summary>
        Protected ReadOnly Property transactionItem() As Global.UiPath.Core.QueueItem
            Get
                ' CType of Nothing to a reference type gives Nothing, so an empty slot comes back
                ' as Nothing without an exception.
                Return CType(Me.GetVariableValue((5 + Me.locationsOffset)),UiPath.Core.QueueItem)
            End Get
        End Property
        
        Protected ReadOnly Property extractedData() As Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)
            Get
                Return CType(Me.GetVariableValue((6 + Me.locationsOffset)),UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))
            End Get
        End Property
        
        Protected ReadOnly Property accountName() As String
            Get
                Return CType(Me.GetVariableValue((7 + Me.locationsOffset)),String)
            End Get
        End Property
        
        Protected ReadOnly Property vendorInCoupa() As String
            Get
                Return CType(Me.GetVariableValue((8 + Me.locationsOffset)),String)
            End Get
        End Property
        
        Protected ReadOnly Property invoiceFile() As Global.UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem
            Get
                Return CType(Me.GetVariableValue((11 + Me.locationsOffset)),UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem)
            End Get
        End Property
        
        Protected ReadOnly Property updatedInvoiceFile() As Global.UiPath.Platform.ResourceHandling.ILocalResource
            Get
                Return CType(Me.GetVariableValue((12 + Me.locationsOffset)),UiPath.Platform.ResourceHandling.ILocalResource)
            End Get
        End Property
        
        Protected ReadOnly Property taskObjectOutput() As Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                Return CType(Me.GetVariableValue((13 + Me.locationsOffset)),UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
        End Property
        
        Protected ReadOnly Property taskObjectOutput_1() As Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                Return CType(Me.GetVariableValue((14 + Me.locationsOffset)),UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
        End Property
        
        Protected ReadOnly Property taskObjectOutput_4() As Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                Return CType(Me.GetVariableValue((15 + Me.locationsOffset)),UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
        End Property
        
        Protected ReadOnly Property taskObjectOutput_5() As Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                Return CType(Me.GetVariableValue((16 + Me.locationsOffset)),UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
        End Property
        
        Protected ReadOnly Property approvalHR() As String
            Get
                Return CType(Me.GetVariableValue((17 + Me.locationsOffset)),String)
            End Get
        End Property
        
        Protected ReadOnly Property approvalSimple() As String
            Get
                Return CType(Me.GetVariableValue((18 + Me.locationsOffset)),String)
            End Get
        End Property
        
        Protected ReadOnly Property approvalFinance() As String
            Get
                Return CType(Me.GetVariableValue((19 + Me.locationsOffset)),String)
            End Get
        End Property
        
        Protected ReadOnly Property email() As Global.UiPath.MicrosoftOffice365.Models.Office365Message
            Get
                Return CType(Me.GetVariableValue((20 + Me.locationsOffset)),UiPath.MicrosoftOffice365.Models.Office365Message)
            End Get
        End Property
        
        Protected ReadOnly Property email_1() As Global.UiPath.MicrosoftOffice365.Models.Office365Message
            Get
                Return CType(Me.GetVariableValue((21 + Me.locationsOffset)),UiPath.MicrosoftOffice365.Models.Office365Message)
            End Get
        End Property
        
        Protected ReadOnly Property emailFromVendor() As Global.UiPath.MicrosoftOffice365.Models.Office365Message
            Get
                Return CType(Me.GetVariableValue((22 + Me.locationsOffset)),UiPath.MicrosoftOffice365.Models.Office365Message)
            End Get
        End Property
        
        Protected ReadOnly Property taskObjectOutput_3() As Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                Return CType(Me.GetVariableValue((23 + Me.locationsOffset)),UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
        End Property
        
        Protected ReadOnly Property taskObjectOutput_2() As Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                Return CType(Me.GetVariableValue((24 + Me.locationsOffset)),UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
        End Property
        
        Protected ReadOnly Property taskObjectOutput_6() As Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                Return CType(Me.GetVariableValue((25 + Me.locationsOffset)),UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
        End Property
        
        Friend Shared Overloads Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            ' Only forwards its arguments. Caching is whatever
            ' CompiledDataContext.GetCompiledDataContextCache provides.
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Stores the value locally and then forwards it, because each class level indexes
            ' through its own private offset field. If the forward is skipped, the base reads
            ' unshifted indices.
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr0GetTree() As Global.System.Linq.Expressions.Expression
            ' Random.Next excludes its upper bound, so Next(0, 2) yields only 0 or 1 and the
            ' comparison with 1 is true about half the time. A new Random is created on every
            ' evaluation.
            Dim expr As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Boolean)) = System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.System.Boolean))(System.Linq.Expressions.Expression.Equal(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.[New](GetType(Global.System.Random)), GetType(Global.System.Random).GetMethod("Next", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)), Nothing, New Global.System.Type() {GetType(Integer), GetType(Integer)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Constant(0, GetType(Integer)), System.Linq.Expressions.Expression.Constant(2, GetType(Integer))}), System.Linq.Expressions.Expression.Constant(1, GetType(Integer)), false, Nothing), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(expr)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr0Get() As Boolean
            ' Must stay the same draw as in __Expr0GetTree, so that both evaluation paths produce
            ' the same kind of result.
            Dim v As Boolean = ((New Global.System.Random).Next(0, 2) = 1)
            Return v
        End Function
        
        Public Function ValueType___Expr0Get() As Boolean
            Me.GetValueTypeValues()
            Return Me.__Expr0Get
        End Function
        
        Friend Function __Expr1GetTree() As Global.System.Linq.Expressions.Expression
            ' The getter is looked up on TypedDataContext1_ForReadOnly, so UiPathEvent must remain
            ' reachable from that type under the given binding flags. Otherwise GetMethod returns
            ' Nothing and building the tree fails.
            Dim expr As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_UiPathEvent", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)), Nothing, New Global.System.Type(-1) {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(expr)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr1Get() As String
            Dim v As String = Me.UiPathEvent
            Return v
        End Function
        
        Public Function ValueType___Expr1Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr1Get
        End Function
        
        Friend Function __Expr2GetTree() As Global.System.Linq.Expressions.Expression
            ' Same lookup rule as above, applied to UiPathEventObjectType on the base read-only
            ' context.
            Dim expr As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_UiPathEventObjectType", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)), Nothing, New Global.System.Type(-1) {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(expr)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr2Get() As String
            Dim v As String = Me.UiPathEventObjectType
            Return v
        End Function
        
        Public Function ValueType___Expr2Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr2Get
        End Function
        
        Friend Function __Expr3GetTree() As Global.System.Linq.Expressions.Expression
            ' Same lookup rule, applied to UiPathEventConnector.
            Dim expr As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_UiPathEventConnector", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)), Nothing, New Global.System.Type(-1) {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(expr)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr3Get() As String
            Dim v As String = Me.UiPathEventConnector
            Return v
        End Function
        
        Public Function ValueType___Expr3Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr3Get
        End Function
        
        Friend Function __Expr5GetTree() As Global.System.Linq.Expressions.Expression
            ' Same lookup rule, applied to UiPathEventObjectId.
            Dim expr As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of String))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_UiPathEventObjectId", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)), Nothing, New Global.System.Type(-1) {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(expr)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr5Get() As String
            Dim v As String = Me.UiPathEventObjectId
            Return v
        End Function
        
        Public Function ValueType___Expr5Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr5Get
        End Function
        
        Friend Function __Expr7GetTree() As Global.System.Linq.Expressions.Expression
            ' Looked up on this class, because invoiceFile is declared here rather than on the
            ' base.
            Dim expr As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem)) = System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_invoiceFile", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)), Nothing, New Global.System.Type(-1) {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(expr)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr7Get() As Global.UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem
            Dim v As Global.UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem = Me.invoiceFile
            Return v
        End Function
        
        Public Function ValueType___Expr7Get() As Global.UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem
            Me.GetValueTypeValues()
            Return Me.__Expr7Get
        End Function
        
        Friend Function __Expr9GetTree() As Global.System.Linq.Expressions.Expression
            ' Reads the validationPath field by name through GetField. Renaming the field breaks
            ' this lookup at run time.
            Dim expr As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Boolean)) = System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Boolean))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly).GetField("validationPath", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)))), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(expr)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr9Get() As Boolean
            Dim v As Boolean = Me.validationPath
            Return v
        End Function
        
        Public Function ValueType___Expr9Get() As Boolean
            ' Refreshes the field copies before the read, so the Boolean reflects the workflow
            ' variable rather than an earlier copy.
            Me.GetValueTypeValues()
            Return Me.__Expr9Get
        End Function
        
        Friend Function __Expr10GetTree() As Global.System.Linq.Expressions.Expression
            ' For a Boolean operand, Expression.Not is logical negation. That matches
            ' validationPath = False in __Expr10Get.
            Dim expr As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Boolean)) = System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Boolean))(System.Linq.Expressions.Expression.Not(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly).GetField("validationPath", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic))))), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(expr)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr10Get() As Boolean
            ' Comparing with False is the same as Not validationPath. It must stay the inverse of
            ' __Expr9Get, because both read the same field.
            Dim v As Boolean = (Me.validationPath = false)
            Return v
        End Function
        
        Public Function ValueType___Expr10Get() As Boolean
            Me.GetValueTypeValues()
            Return Me.__Expr10Get
        End Function
        
        Friend Function __Expr23GetTree() As Global.System.Linq.Expressions.Expression
            ' The getter is looked up by name on this class, so renaming updatedInvoiceFile breaks
            ' the tree at run time.
            Dim expr As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.UiPath.Platform.ResourceHandling.ILocalResource)) = System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.UiPath.Platform.ResourceHandling.ILocalResource))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_updatedInvoiceFile", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)), Nothing, New Global.System.Type(-1) {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(expr)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr23Get() As Global.UiPath.Platform.ResourceHandling.ILocalResource
            Dim v As Global.UiPath.Platform.ResourceHandling.ILocalResource = Me.updatedInvoiceFile
            Return v
        End Function
        
        Public Function ValueType___Expr23Get() As Global.UiPath.Platform.ResourceHandling.ILocalResource
            Me.GetValueTypeValues()
            Return Me.__Expr23Get
        End Function
        
        Friend Function __Expr26GetTree() As Global.System.Linq.Expressions.Expression
            ' Reads the same field as __Expr9GetTree, so any rename has to be made in both places.
            Dim expr As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Boolean)) = System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Boolean))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly).GetField("validationPath", (System.Reflection.BindingFlags.Instance Or (System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)))), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return Me.RewriteExpressionTree(expr)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr26Get() As Boolean
            Dim v As Boolean = Me.validationPath
            Return v
        End Function
        
        Public Function ValueType___Expr26Get() As Boolean
            Me.GetValueTypeValues()
            Return Me.__Expr26Get
        End Function
        
    End Class
    
End Class
End Namespace
