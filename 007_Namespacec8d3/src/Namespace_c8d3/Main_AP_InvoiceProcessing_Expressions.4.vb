Imports System.Activities
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports UiPath.IntelligentOCR.StudioWeb.Activities
Imports UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation
Imports UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle
Imports UiPath.Platform.ResourceHandling
Imports System.Activities.DynamicUpdate
Imports System.Activities.Expressions
Imports System.Activities.XamlIntegration
namespace Namespace_c8d3
Partial Public Class Main_AP_InvoiceProcessing_Expressions

    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext4
        Inherits Main_AP_InvoiceProcessing_Expressions_TypedDataContext2

        ''' <summary>
        ''' The assignment sits between GetValueTypeValues and SetValueTypeValues. The Get wrappers
        ''' make only the first call, so a read never writes values back.
        ''' </summary>
        Public Overloads Sub ValueType___Expr17Set(ByVal value As UiPath.MicrosoftOffice365.Mail.Models.O365AttachmentLocalItem())
            MyBase.GetValueTypeValues()
            Me.__Expr17Set(value)
            MyBase.SetValueTypeValues()
        End Sub

        Friend Overloads Function __Expr19GetTree() As System.Linq.Expressions.Expression
            ' The getter is looked up by name on TypedDataContext2 with DeclaredOnly, so
            ' updatedInvoiceFile must stay declared on that class. If it is renamed or moved,
            ' GetMethod returns Nothing and building the tree throws.
            Dim operand As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Platform.ResourceHandling.ILocalResource)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Platform.ResourceHandling.ILocalResource))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext4)), GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext2).GetMethod("get_updatedInvoiceFile", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.DeclaredOnly Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static, Nothing, New Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression() {})
            Return MyBase.RewriteExpressionTree(operand)
        End Function

        <DebuggerHidden()>
        Public Overloads Function __Expr19Get() As UiPath.Platform.ResourceHandling.ILocalResource
            ' This getter and the tree in __Expr19GetTree must read the same member.
            Return Me.updatedInvoiceFile
        End Function

        Public Overloads Function ValueType___Expr19Get() As UiPath.Platform.ResourceHandling.ILocalResource
            ' Refreshes values before the read and writes nothing back.
            MyBase.GetValueTypeValues()
            Return Me.__Expr19Get()
        End Function

        <DebuggerHidden()>
        Public Overloads Sub __Expr19Set(ByVal value As UiPath.Platform.ResourceHandling.ILocalResource)
            Me.updatedInvoiceFile = value
        End Sub

        Public Overloads Sub ValueType___Expr19Set(ByVal value As UiPath.Platform.ResourceHandling.ILocalResource)
            MyBase.GetValueTypeValues()
            Me.__Expr19Set(value)
            MyBase.SetValueTypeValues()
        End Sub

        Friend Overloads Function __Expr21GetTree() As System.Linq.Expressions.Expression
            ' validationPath is bound as a field, not a property, and GetField is given no Public
            ' flag. It must stay a non-public instance field declared directly on
            ' TypedDataContext2.
            Dim operand As System.Linq.Expressions.Expression(Of System.Func(Of Boolean)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Boolean))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext4)), GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext2).GetField("validationPath", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.DeclaredOnly)), New System.Linq.Expressions.ParameterExpression() {})
            Return MyBase.RewriteExpressionTree(operand)
        End Function

        <DebuggerHidden()>
        Public Overloads Function __Expr21Get() As Boolean
            Return Me.validationPath
        End Function

        Public Overloads Function ValueType___Expr21Get() As Boolean
            MyBase.GetValueTypeValues()
            Return Me.__Expr21Get()
        End Function

        <DebuggerHidden()>
        Public Overloads Sub __Expr21Set(ByVal value As Boolean)
            Me.validationPath = value
        End Sub

        Public Overloads Sub ValueType___Expr21Set(ByVal value As Boolean)
            MyBase.GetValueTypeValues()
            Me.__Expr21Set(value)
            MyBase.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Returns True only when the reference at offset+27 is named attachments with the
        ''' attachment array type and the base class layout also matches at the same offset.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' The count check runs only when validateLocationCount is True. When it is False, the
            ' caller's offset must already keep offset+27 inside the list.
            If (validateLocationCount AndAlso (locationReferences.Count < 28)) Then
                Return False
            End If
            If validateLocationCount Then
                ' With 30 references the offset is 2. This context's own variable is then checked
                ' at index 29, the last one, and the base slots are checked shifted by the same 2.
                offset = (locationReferences.Count - 28)
            End If
            Main_AP_InvoiceProcessing_Expressions_TypedDataContext4.expectedLocationsCount = 28
            ' The type is compared with Is, so only the exact array type O365AttachmentLocalItem()
            ' passes. The base Validate gets False so it reuses this offset instead of recomputing
            ' one from the count.
            Return If(((locationReferences((offset + 27)).Name = "attachments") AndAlso (locationReferences((offset + 27)).Type Is GetType(UiPath.MicrosoftOffice365.Mail.Models.O365AttachmentLocalItem()))), Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.Validate(locationReferences, False, offset), False)
        End Function
    End Class

    ''' <summary>
    ''' Read-only counterpart of TypedDataContext4. Its attachments property has no setter, so
    ''' expressions built on it can read the attachments but never assign them.
    ''' </summary>
    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), EditorBrowsableAttribute(EditorBrowsableState.Never), BrowsableAttribute(False)>
    Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly
        Inherits Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly
        ''' <summary>
        ''' This offset is added to every slot index. It is 0 when the location list has exactly
        ''' expectedLocationsCount entries.
        ''' </summary>
        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' The base is given False so it does not compute an offset of its own. The offset computed
        ''' here reaches it through SetLocationsOffset.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' expectedLocationsCount is written only by Validate. Until Validate has run it is
                ' 0, so the offset becomes locations.Count and every 27+offset lookup lands past
                ' the end of the list.
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' This overload never sets an offset, so every slot lookup uses offset 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Protected Overloads ReadOnly Property attachments() As UiPath.MicrosoftOffice365.Mail.Models.O365AttachmentLocalItem()
            Get
                ' Index 27 is the last of the 28 expected slots. With 28 locations the offset is 0
                ' and this reads index 27; with 31 locations it reads index 30.
                Return CType(MyBase.GetVariableValue((27 + Me.locationsOffset)),UiPath.MicrosoftOffice365.Mail.Models.O365AttachmentLocalItem())
            End Get
        End Property

        friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As System.Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As System.Boolean, compiledDataContextCount As System.Int32) As System.Activities.XamlIntegration.CompiledDataContext()
               Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities,activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Keeps its own copy for this class's slot lookups and forwards the same value, so
        ''' variables read through the base shift by the same amount.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Friend Overloads Function __Expr16GetTree() As System.Linq.Expressions.Expression
            Dim operand As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.MicrosoftOffice365.Models.Office365Message)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.MicrosoftOffice365.Models.Office365Message))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly)), GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_emailFromVendor", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.DeclaredOnly Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static, Nothing, New Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression() {})
            Return MyBase.RewriteExpressionTree(operand)
        End Function

        <DebuggerHidden()>
        Public Overloads Function __Expr16Get() As UiPath.MicrosoftOffice365.Models.Office365Message
            Return Me.emailFromVendor
        End Function

        Public Overloads Function ValueType___Expr16Get() As UiPath.MicrosoftOffice365.Models.Office365Message
            MyBase.GetValueTypeValues()
            Return Me.__Expr16Get()
        End Function

        <DebuggerHidden()>
        Public Overloads Function __Expr18Get() As UiPath.Platform.ResourceHandling.ILocalResource
            ' Only the first attachment is taken and any further ones are ignored. An empty array
            ' makes FirstOrDefault return Nothing before ToLocalResource is applied. A Nothing
            ' array makes FirstOrDefault throw ArgumentNullException.
            Return Me.attachments.FirstOrDefault.ToLocalResource
        End Function

        Public Overloads Function ValueType___Expr18Get() As UiPath.Platform.ResourceHandling.ILocalResource
            MyBase.GetValueTypeValues()
            Return Me.__Expr18Get()
        End Function

        Friend Overloads Function __Expr20GetTree() As System.Linq.Expressions.Expression
            ' The field read is wrapped in Expression.Not so the tree and __Expr20Get give the
            ' same result. Both must negate the same field.
            Dim operand As System.Linq.Expressions.Expression(Of System.Func(Of Boolean)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Boolean))(System.Linq.Expressions.Expression.Not(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly)), GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly).GetField("validationPath", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.DeclaredOnly))), New System.Linq.Expressions.ParameterExpression() {})
            Return MyBase.RewriteExpressionTree(operand)
        End Function

        <DebuggerHidden()>
        Public Overloads Function __Expr20Get() As Boolean
            Return Not Me.validationPath
        End Function

        Public Overloads Function ValueType___Expr20Get() As Boolean
            MyBase.GetValueTypeValues()
            Return Me.__Expr20Get()
        End Function

        ''' <summary>
        ''' Performs the same check as the writable context's Validate, and records 28 in this
        ''' class's own shared field.
        ''' </summary>
        Public Shared Overloads Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As System.Boolean, offset As System.Int32) As System.Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 28)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 28)
            End If
            Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount = 28
            Return If(((locationReferences((offset + 27)).Name = "attachments") AndAlso (locationReferences((offset + 27)).Type Is GetType(UiPath.MicrosoftOffice365.Mail.Models.O365AttachmentLocalItem()))), Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, False, offset), False)
        End Function
    End Class
    ''' <summary>
    ''' Writable context whose last slot holds taskOutput. The setter stores through
    ''' SetVariableValue at the same index the getter reads.
    ''' </summary>
    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), EditorBrowsableAttribute(EditorBrowsableState.Never), BrowsableAttribute(False)>
    Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext5
        Inherits Main_AP_InvoiceProcessing_Expressions_TypedDataContext2

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' Same rule as the other contexts: Validate on this class must have run first, or
                ' the offset equals locations.Count.
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext5.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext5.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Protected Overloads Property taskOutput() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                ' CType throws InvalidCastException if the stored value is not an
                ' ExternalTaskData. A Nothing value passes through unchanged.
                Return CType(MyBase.GetVariableValue((27 + Me.locationsOffset)),UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
            Set(ByVal value As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
                ' The write goes to the slot the getter reads, so the offset must be set before
                ' either accessor runs.
                MyBase.SetVariableValue((27 + Me.locationsOffset), value)
            End Set
        End Property

        friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As System.Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As System.Boolean, compiledDataContextCount As System.Int32) As System.Activities.XamlIntegration.CompiledDataContext()
               Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities,activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Friend Overloads Function __Expr27GetTree() As System.Linq.Expressions.Expression
            ' get_taskOutput is looked up on TypedDataContext5 itself, not on the base, because
            ' the property is declared in this class.
            Dim operand As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext5)), GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext5).GetMethod("get_taskOutput", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.DeclaredOnly Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static, Nothing, New Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression() {})
            Return MyBase.RewriteExpressionTree(operand)
        End Function

        <DebuggerHidden()>
        Public Overloads Function __Expr27Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Return Me.taskOutput
        End Function

        Public Overloads Function ValueType___Expr27Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            MyBase.GetValueTypeValues()
            Return Me.__Expr27Get()
        End Function

        <DebuggerHidden()>
        Public Overloads Sub __Expr27Set(ByVal value As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            Me.taskOutput = value
        End Sub

        Public Overloads Sub ValueType___Expr27Set(ByVal value As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            MyBase.GetValueTypeValues()
            Me.__Expr27Set(value)
            MyBase.SetValueTypeValues()
        End Sub

        Public Shared Overloads Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 28)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 28)
            End If
            Main_AP_InvoiceProcessing_Expressions_TypedDataContext5.expectedLocationsCount = 28
            ' The slot name and type must match taskOutput exactly. Any mismatch returns False
            ' before the base layout is checked.
            Return If(((locationReferences((offset + 27)).Name = "taskOutput") AndAlso (locationReferences((offset + 27)).Type Is GetType(UiPath.Persistence.Activities.ExternalTask.ExternalTaskData))), Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.Validate(locationReferences, False, offset), False)
        End Function
    End Class

    ''' <summary>
    ''' Read-only counterpart of TypedDataContext5. Here taskOutput can be read but not assigned.
    ''' </summary>
    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), EditorBrowsableAttribute(EditorBrowsableState.Never), BrowsableAttribute(False)>
    Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly
        Inherits Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly
        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Protected Overloads ReadOnly Property taskOutput() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                Return CType(MyBase.GetVariableValue((27 + Me.locationsOffset)),UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
        End Property

        friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As System.Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As System.Boolean, compiledDataContextCount As System.Int32) As System.Activities.XamlIntegration.CompiledDataContext()
               Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities,activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Friend Overloads Function __Expr28GetTree() As System.Linq.Expressions.Expression
            ' The tree follows the getter below step for step: taskOutput, then TaskData.Id, then
            ' Nullable.Value. A task without an Id throws InvalidOperationException when the tree
            ' is evaluated.
            Dim operand As System.Linq.Expressions.Expression(Of System.Func(Of Long)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Long))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly)), GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly).GetMethod("get_taskOutput", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.DeclaredOnly Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static, Nothing, New Type() {}, Nothing)), GetType(UiPath.Persistence.Activities.Model.Task.TaskData).GetMethod("get_Id", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New Type() {}, Nothing)), GetType(System.Nullable(Of Long)).GetMethod("get_Value", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression() {})
            Return MyBase.RewriteExpressionTree(operand)
        End Function

        <DebuggerHidden()>
        Public Overloads Function __Expr28Get() As Long
            ' DirectCast throws InvalidCastException unless taskOutput is a TaskData. A Nothing
            ' taskOutput passes the cast and then fails on Id with a NullReferenceException.
            ' Id.Value throws InvalidOperationException when the task has no Id yet.
            Return DirectCast(Me.taskOutput, UiPath.Persistence.Activities.Model.Task.TaskData).Id.Value
        End Function

        Public Overloads Function ValueType___Expr28Get() As Long
            MyBase.GetValueTypeValues()
            Return Me.__Expr28Get()
        End Function

        Friend Overloads Function __Expr29GetTree() As System.Linq.Expressions.Expression
            Dim operand As System.Linq.Expressions.Expression(Of System.Func(Of Long)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Long))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly)), GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly).GetMethod("get_taskOutput", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.DeclaredOnly Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static, Nothing, New Type() {}, Nothing)), GetType(UiPath.Persistence.Activities.Model.Task.TaskData).GetMethod("get_Id", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New Type() {}, Nothing)), GetType(System.Nullable(Of Long)).GetMethod("get_Value", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression() {})
            Return MyBase.RewriteExpressionTree(operand)
        End Function

        <DebuggerHidden()>
        Public Overloads Function __Expr29Get() As Long
            ' Identical to __Expr28Get and fails in the same ways on a missing task, a
            ' non-TaskData value or an empty Id.
            Return DirectCast(Me.taskOutput, UiPath.Persistence.Activities.Model.Task.TaskData).Id.Value
        End Function

        Public Overloads Function ValueType___Expr29Get() As Long
            MyBase.GetValueTypeValues()
            Return Me.__Expr29Get()
        End Function

        Friend Overloads Function __Expr30GetTree() As System.Linq.Expressions.Expression
            ' Returns the whole ExternalTaskData, so a Nothing taskOutput is returned as Nothing
            ' rather than throwing.
            Dim operand As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly)), GetType(Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly).GetMethod("get_taskOutput", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.DeclaredOnly Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static, Nothing, New Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression() {})
            Return MyBase.RewriteExpressionTree(operand)
        End Function

        <DebuggerHidden()>
        Public Overloads Function __Expr30Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Return Me.taskOutput
        End Function

        Public Overloads Function ValueType___Expr30Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            MyBase.GetValueTypeValues()
            Return Me.__Expr30Get()
        End Function

        Public Shared Overloads Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As System.Boolean, offset As System.Int32) As System.Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 28)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 28)
            End If
            Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly.expectedLocationsCount = 28
            Return If(((locationReferences((offset + 27)).Name = "taskOutput") AndAlso (locationReferences((offset + 27)).Type Is GetType(UiPath.Persistence.Activities.ExternalTask.ExternalTaskData))), Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, False, offset), False)
        End Function
    End Class

    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), EditorBrowsableAttribute(EditorBrowsableState.Never), BrowsableAttribute(False)>
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext6
        Inherits Main_AP_InvoiceProcessing_Expressions_TypedDataContext2

        ''' <summary>
        ''' Context whose last slot holds validationTask. Its offsets follow the same rules as the
        ''' other contexts in this file.
        ''' </summary>
        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext6.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext6.expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Protected Overloads Property validationTask() As CreatedValidationAction(Of Invoices)
            Get
                ' A stored value that is not a CreatedValidationAction(Of Invoices) throws
                ' InvalidCastException on read. Nothing is returned as Nothing.
                Return CType(MyBase.GetVariableValue((27 + Me.locationsOffset)),CreatedValidationAction(Of Invoices))
            End Get
            Set(ByVal value As CreatedValidationAction(Of Invoices))
                ' The write goes to the same slot the getter reads. This offset must be set before
                ' either accessor is used.
                MyBase.SetVariableValue((27 + Me.locationsOffset), value)
            End Set
        End Property

    End Class

End Class
End Namespace
