Imports UiPath.Core
Imports UiPath.Core.Activities
Imports UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle
Imports UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction

Namespace Namespace_c8d3
Partial Public Class Main_AP_InvoiceProcessing_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot

    ''' <summary>
    ''' Read-only typed view of the five trigger event variables: UiPathEvent,
    ''' UiPathEventObjectType, UiPathEventConnector, UiPathAdditionalEventData and
    ''' UiPathEventObjectId. Each property reads one slot from the location list at a fixed index
    ''' plus locationsOffset. Rows are only read here, never written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    <System.ComponentModel.BrowsableAttribute(False)>
    Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_AP_InvoiceProcessing_Expressions_TypedDataContext0_ForReadOnly

        ''' <summary>
        ''' Shift added to every fixed slot index so that slot 0 maps to the first of this type's
        ''' variables in a longer location list. It stays 0 unless a constructor with
        ''' computelocationsOffset set to True, or SetLocationsOffset, assigns it.
        ''' </summary>
        Private locationsOffset As Integer


        ' Expected number of locations for this type
        Private Shared expectedLocationsCount As Integer


        ''' <summary>
        ''' False is passed to the base constructor so that the base does not compute an offset from
        ''' its own expected count. The offset is computed once here and pushed down through
        ''' SetLocationsOffset.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                ' This context's variables are taken to be the last entries of the list. For
                ' example, 12 locations with an expected count of 5 gives offset 7, so UiPathEvent
                ' is read from index 7 and UiPathEventObjectId from index 11. A list shorter than
                ' the expected count gives a negative offset.
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Same offset rule as the LocationReference overload, applied to runtime Location objects
        ''' instead of references.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' This overload never sets an offset, so slots are read from index 0 unless
        ''' SetLocationsOffset is called later.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Protected ReadOnly Property UiPathEvent() As System.String
            Get
                ' CStr converts the stored value. The fixed index 0 must match the order that
                ' Validate checks, or a different variable is read.
                Return CStr(Me.GetVariableValue(0 + Me.locationsOffset))
            End Get
        End Property

        Protected ReadOnly Property UiPathEventObjectType() As System.String
            Get
                Return CStr(Me.GetVariableValue(1 + Me.locationsOffset))
            End Get
        End Property

        Protected ReadOnly Property UiPathEventConnector() As System.String
            Get
                Return CStr(Me.GetVariableValue(2 + Me.locationsOffset))
            End Get
        End Property

        Protected ReadOnly Property UiPathAdditionalEventData() As System.String
            Get
                Return CStr(Me.GetVariableValue(3 + Me.locationsOffset))
            End Get
        End Property

        Protected ReadOnly Property UiPathEventObjectId() As System.String
            Get
                Return CStr(Me.GetVariableValue(4 + Me.locationsOffset))
            End Get
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As System.Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As System.Int32) As System.Activities.XamlIntegration.CompiledDataContext()
            ' The method below is internal to WF. Do not call under any circumstance!
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the offset here and forwards the same value to the base class. Base and derived
        ''' contexts therefore always index from one shared shift.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub


        ''' <summary>
        ''' Returns True only if this type's five variables and everything the base type checks are
        ''' found with the expected names and exact types. With validateLocationCount set to True,
        ''' the offset argument is ignored and recomputed. With False, the caller's offset is used
        ''' unchecked, and it must leave at least five entries after it, or indexing throws.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            Dim locationsCount As Integer = locationReferences.Count
            ' Fewer than five references cannot hold this type's variables, so validation fails
            ' before any indexing.
            If (validateLocationCount AndAlso (locationsCount < 5)) Then
                Return False
            End If
            If validateLocationCount Then
                ' The five variables are expected as the last five references. For example, 9
                ' references give offset 4, so UiPathEvent must be at index 4 and
                ' UiPathEventObjectId at index 8.
                offset = locationsCount - 5
            End If

            ' Populate Expected location count so we can compute the location offset for the derived contexts
            expectedLocationsCount = 5


            ' Names are compared exactly, and types with Is, so a variable declared as Object or
            ' as a type derived from String fails. The shared expectedLocationsCount has already
            ' been set at this point, even if this check then fails.
            If (((Not (locationReferences(offset + 0).Name = "UiPathEvent") _
                        OrElse Not (locationReferences(offset + 0).Type Is GetType(System.String))) _
                        OrElse (Not (locationReferences(offset + 1).Name = "UiPathEventObjectType") _
                        OrElse Not (locationReferences(offset + 1).Type Is GetType(System.String)))) _
                        OrElse (Not (locationReferences(offset + 2).Name = "UiPathEventConnector") _
                        OrElse Not (locationReferences(offset + 2).Type Is GetType(System.String)))) Then
                Return False
            ElseIf ((Not (locationReferences(offset + 3).Name = "UiPathAdditionalEventData") _
                        OrElse Not (locationReferences(offset + 3).Type Is GetType(System.String))) _
                        OrElse (Not (locationReferences(offset + 4).Name = "UiPathEventObjectId") _
                        OrElse Not (locationReferences(offset + 4).Type Is GetType(System.String)))) Then
                Return False
            Else
                ' The base context is checked at the same offset, with count validation switched
                ' off, so both layers agree on one shift.
                Return Main_AP_InvoiceProcessing_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
            End If
        End Function

    End Class

    ''' <summary>
    ''' Typed read/write context for the invoice workflow's own variables. These occupy slots 5 to
    ''' 25 after the five trigger event slots of the base. Properties read and write through
    ''' GetVariableValue and SetVariableValue at a fixed index plus locationsOffset. The numbered
    ''' __Expr members expose single expressions to the compiled expression root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    <System.ComponentModel.BrowsableAttribute(False)>
    Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext2
        Inherits Main_AP_InvoiceProcessing_Expressions_TypedDataContext1

        ''' <summary>
        ''' Shift for this layer. It is set together with the base offsets through
        ''' SetLocationsOffset so that slot 5 here and slot 0 in the base count from the same point.
        ''' </summary>
        Private locationsOffset As Integer


        ' Expected number of locations for this type
        Private Shared expectedLocationsCount As Integer


        ' Lifted variables from base contexts
        Protected validationResult As Boolean


        ''' <summary>
        ''' Like validationResult, this is a plain field and not a location slot. Its value is only
        ''' current after the base has filled the lifted fields.
        ''' </summary>
        Protected discrepanciesIdentified As Boolean


        Protected validationPath As Boolean


        ''' <summary>
        ''' Passes False upward and computes the offset once at this level, as in the read-only
        ''' context, using this type's expected count.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Protected Property transactionItem() As UiPath.Core.QueueItem
            Get
                ' CType on the stored object throws InvalidCastException if the slot holds a value
                ' of another type. The index must therefore stay aligned with the declared
                ' variable order.
                Return CType(Me.GetVariableValue(5 + Me.locationsOffset), UiPath.Core.QueueItem)
            End Get
            Set(ByVal value As UiPath.Core.QueueItem)
                Me.SetVariableValue(5 + Me.locationsOffset, value)
            End Set
        End Property

        Protected Property extractedData() As UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Invoices)
            Get
                Return CType(Me.GetVariableValue(6 + Me.locationsOffset), UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Invoices))
            End Get
            Set(ByVal value As UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Invoices))
                Me.SetVariableValue(6 + Me.locationsOffset, value)
            End Set
        End Property

        Protected Property accountName() As System.String
            Get
                Return CStr(Me.GetVariableValue(7 + Me.locationsOffset))
            End Get
            Set(ByVal value As System.String)
                Me.SetVariableValue(7 + Me.locationsOffset, value)
            End Set
        End Property

        Protected Property vendorInCoupa() As System.String
            Get
                Return CStr(Me.GetVariableValue(8 + Me.locationsOffset))
            End Get
            Set(ByVal value As System.String)
                Me.SetVariableValue(8 + Me.locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' The index jumps from 8 to 11 here. Each property owns its index independently, so
        ''' renumbering one must not shift the others.
        ''' </summary>
        Protected Property invoiceFile() As UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem
            Get
                Return CType(Me.GetVariableValue(11 + Me.locationsOffset), UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem)
            End Get
            Set(ByVal value As UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem)
                Me.SetVariableValue(11 + Me.locationsOffset, value)
            End Set
        End Property

        Protected Property updatedInvoiceFile() As UiPath.Platform.ResourceHandling.ILocalResource
            Get
                Return CType(Me.GetVariableValue(12 + Me.locationsOffset), UiPath.Platform.ResourceHandling.ILocalResource)
            End Get
            Set(ByVal value As UiPath.Platform.ResourceHandling.ILocalResource)
                Me.SetVariableValue(12 + Me.locationsOffset, value)
            End Set
        End Property

        Protected Property taskObjectOutput() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                Return CType(Me.GetVariableValue(13 + Me.locationsOffset), UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
            Set(ByVal value As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
                Me.SetVariableValue(13 + Me.locationsOffset, value)
            End Set
        End Property

        Protected Property taskObjectOutput_1() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                Return CType(Me.GetVariableValue(14 + Me.locationsOffset), UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
            Set(ByVal value As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
                Me.SetVariableValue(14 + Me.locationsOffset, value)
            End Set
        End Property

        Protected Property taskObjectOutput_4() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                Return CType(Me.GetVariableValue(15 + Me.locationsOffset), UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
            Set(ByVal value As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
                Me.SetVariableValue(15 + Me.locationsOffset, value)
            End Set
        End Property

        Protected Property taskObjectOutput_5() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                Return CType(Me.GetVariableValue(16 + Me.locationsOffset), UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
            Set(ByVal value As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
                Me.SetVariableValue(16 + Me.locationsOffset, value)
            End Set
        End Property

        Protected Property approvalHR() As System.String
            Get
                Return CStr(Me.GetVariableValue(17 + Me.locationsOffset))
            End Get
            Set(ByVal value As System.String)
                Me.SetVariableValue(17 + Me.locationsOffset, value)
            End Set
        End Property

        Protected Property approvalSimple() As System.String
            Get
                Return CStr(Me.GetVariableValue(18 + Me.locationsOffset))
            End Get
            Set(ByVal value As System.String)
                Me.SetVariableValue(18 + Me.locationsOffset, value)
            End Set
        End Property

        Protected Property approvalFinance() As System.String
            Get
                Return CStr(Me.GetVariableValue(19 + Me.locationsOffset))
            End Get
            Set(ByVal value As System.String)
                Me.SetVariableValue(19 + Me.locationsOffset, value)
            End Set
        End Property

        Protected Property email() As UiPath.MicrosoftOffice365.Models.Office365Message
            Get
                Return CType(Me.GetVariableValue(20 + Me.locationsOffset), UiPath.MicrosoftOffice365.Models.Office365Message)
            End Get
            Set(ByVal value As UiPath.MicrosoftOffice365.Models.Office365Message)
                Me.SetVariableValue(20 + Me.locationsOffset, value)
            End Set
        End Property

        Protected Property email_1() As UiPath.MicrosoftOffice365.Models.Office365Message
            Get
                Return CType(Me.GetVariableValue(21 + Me.locationsOffset), UiPath.MicrosoftOffice365.Models.Office365Message)
            End Get
            Set(ByVal value As UiPath.MicrosoftOffice365.Models.Office365Message)
                Me.SetVariableValue(21 + Me.locationsOffset, value)
            End Set
        End Property

        Protected Property emailFromVendor() As UiPath.MicrosoftOffice365.Models.Office365Message
            Get
                Return CType(Me.GetVariableValue(22 + Me.locationsOffset), UiPath.MicrosoftOffice365.Models.Office365Message)
            End Get
            Set(ByVal value As UiPath.MicrosoftOffice365.Models.Office365Message)
                Me.SetVariableValue(22 + Me.locationsOffset, value)
            End Set
        End Property

        Protected Property taskObjectOutput_3() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                Return CType(Me.GetVariableValue(23 + Me.locationsOffset), UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
            Set(ByVal value As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
                Me.SetVariableValue(23 + Me.locationsOffset, value)
            End Set
        End Property

        Protected Property taskObjectOutput_2() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                Return CType(Me.GetVariableValue(24 + Me.locationsOffset), UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
            Set(ByVal value As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
                Me.SetVariableValue(24 + Me.locationsOffset, value)
            End Set
        End Property

        Protected Property taskObjectOutput_6() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                Return CType(Me.GetVariableValue(25 + Me.locationsOffset), UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
            Set(ByVal value As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
                Me.SetVariableValue(25 + Me.locationsOffset, value)
            End Set
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As System.Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As System.Int32) As System.Activities.XamlIntegration.CompiledDataContext()
            ' The method below is internal to WF. Do not call under any circumstance!
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub


        ''' <summary>
        ''' Returns the expression as a tree rather than as a compiled delegate, so that the base
        ''' can rewrite it. It must read the same member as __Expr4Get, or the tree and the direct
        ''' call disagree.
        ''' </summary>
        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem)) = Function() Me.invoiceFile
            Return MyBase.RewriteExpressionTree(tree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()>
        Public Function __Expr4Get() As UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem
            Return Me.invoiceFile
        End Function


        ''' <summary>
        ''' GetValueTypeValues runs before the read so that lifted fields are refreshed first. For a
        ''' location-backed property like invoiceFile, the result still comes from the slot.
        ''' </summary>
        Public Function ValueType___Expr4Get() As UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem
            GetValueTypeValues()
            Return __Expr4Get()
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()>
        Public Sub __Expr4Set(ByVal value As UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem)
            Me.invoiceFile = value
        End Sub


        ''' <summary>
        ''' Order matters: refresh, assign, then SetValueTypeValues. The last call writes the lifted
        ''' fields back after the assignment has run.
        ''' </summary>
        Public Sub ValueType___Expr4Set(ByVal value As UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem)
            GetValueTypeValues()
            __Expr4Set(value)
            SetValueTypeValues()
        End Sub

        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Invoices))) = Function() Me.extractedData
            Return MyBase.RewriteExpressionTree(tree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()>
        Public Function __Expr6Get() As UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Invoices)
            Return Me.extractedData
        End Function


        Public Function ValueType___Expr6Get() As UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Invoices)
            GetValueTypeValues()
            Return __Expr6Get()
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()>
        Public Sub __Expr6Set(ByVal value As UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Invoices))
            Me.extractedData = value
        End Sub


        Public Sub ValueType___Expr6Set(ByVal value As UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Invoices))
            GetValueTypeValues()
            __Expr6Set(value)
            SetValueTypeValues()
        End Sub

        Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Platform.ResourceHandling.ILocalResource)) = Function() Me.updatedInvoiceFile
            Return MyBase.RewriteExpressionTree(tree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()>
        Public Function __Expr8Get() As UiPath.Platform.ResourceHandling.ILocalResource
            Return Me.updatedInvoiceFile
        End Function


        Public Function ValueType___Expr8Get() As UiPath.Platform.ResourceHandling.ILocalResource
            GetValueTypeValues()
            Return __Expr8Get()
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()>
        Public Sub __Expr8Set(ByVal value As UiPath.Platform.ResourceHandling.ILocalResource)
            Me.updatedInvoiceFile = value
        End Sub


        Public Sub ValueType___Expr8Set(ByVal value As UiPath.Platform.ResourceHandling.ILocalResource)
            GetValueTypeValues()
            __Expr8Set(value)
            SetValueTypeValues()
        End Sub

        Friend Function __Expr15GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.MicrosoftOffice365.Models.Office365Message)) = Function() Me.emailFromVendor
            Return MyBase.RewriteExpressionTree(tree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()>
        Public Function __Expr15Get() As UiPath.MicrosoftOffice365.Models.Office365Message
            Return Me.emailFromVendor
        End Function


        Public Function ValueType___Expr15Get() As UiPath.MicrosoftOffice365.Models.Office365Message
            GetValueTypeValues()
            Return __Expr15Get()
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()>
        Public Sub __Expr15Set(ByVal value As UiPath.MicrosoftOffice365.Models.Office365Message)
            Me.emailFromVendor = value
        End Sub


        Public Sub ValueType___Expr15Set(ByVal value As UiPath.MicrosoftOffice365.Models.Office365Message)
            GetValueTypeValues()
            __Expr15Set(value)
            SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Reads the same extractedData slot as __Expr6. Two expression ids can point at one
        ''' variable.
        ''' </summary>
        Friend Function __Expr22GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Invoices))) = Function() Me.extractedData
            Return MyBase.RewriteExpressionTree(tree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()>
        Public Function __Expr22Get() As UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Invoices)
            Return Me.extractedData
        End Function


        Public Function ValueType___Expr22Get() As UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Invoices)
            GetValueTypeValues()
            Return __Expr22Get()
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()>
        Public Sub __Expr22Set(ByVal value As UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Invoices))
            Me.extractedData = value
        End Sub


        Public Sub ValueType___Expr22Set(ByVal value As UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Invoices))
            GetValueTypeValues()
            __Expr22Set(value)
            SetValueTypeValues()
        End Sub

        Friend Function __Expr24GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function() Me.vendorInCoupa
            Return MyBase.RewriteExpressionTree(tree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()>
        Public Function __Expr24Get() As System.String
            Return Me.vendorInCoupa
        End Function


        Public Function ValueType___Expr24Get() As System.String
            GetValueTypeValues()
            Return __Expr24Get()
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()>
        Public Sub __Expr24Set(ByVal value As System.String)
            Me.vendorInCoupa = value
        End Sub


        Public Sub ValueType___Expr24Set(ByVal value As System.String)
            GetValueTypeValues()
            __Expr24Set(value)
            SetValueTypeValues()
        End Sub

        Friend Function __Expr25GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function() Me.accountName
            Return MyBase.RewriteExpressionTree(tree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()>
        Public Function __Expr25Get() As System.String
            Return Me.accountName
        End Function


        Public Function ValueType___Expr25Get() As System.String
            GetValueTypeValues()
            Return __Expr25Get()
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()>
        Public Sub __Expr25Set(ByVal value As System.String)
            Me.accountName = value
        End Sub


        Public Sub ValueType___Expr25Set(ByVal value As System.String)
            GetValueTypeValues()
            __Expr25Set(value)
            SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' validationResult is a lifted field, not a slot. The tree reads the field value as it
        ''' stands when evaluated.
        ''' </summary>
        Friend Function __Expr31GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of System.Boolean)) = Function() Me.validationResult
            Return MyBase.RewriteExpressionTree(tree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()>
        Public Function __Expr31Get() As System.Boolean
            Return Me.validationResult
        End Function


        ''' <summary>
        ''' Without the preceding GetValueTypeValues call, __Expr31Get would return whatever the
        ''' field last held rather than the current workflow value.
        ''' </summary>
        Public Function ValueType___Expr31Get() As System.Boolean
            GetValueTypeValues()
            Return __Expr31Get()
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()>
        Public Sub __Expr31Set(ByVal value As System.Boolean)
            Me.validationResult = value
        End Sub


        ''' <summary>
        ''' The assignment only changes the field. SetValueTypeValues afterwards is what carries the
        ''' new Boolean back out.
        ''' </summary>
        Public Sub ValueType___Expr31Set(ByVal value As System.Boolean)
            GetValueTypeValues()
            __Expr31Set(value)
            SetValueTypeValues()
        End Sub

        Friend Function __Expr62GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) = Function() Me.taskObjectOutput_2
            Return MyBase.RewriteExpressionTree(tree)
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()>
        Public Function __Expr62Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Return Me.taskObjectOutput_2
        End Function


        Public Function ValueType___Expr62Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            GetValueTypeValues()
            Return __Expr62Get()
        End Function


        <System.Diagnostics.DebuggerHiddenAttribute()>
        Public Sub __Expr62Set(ByVal value As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            Me.taskObjectOutput_2 = value
        End Sub

    End Class

End Class
End Namespace
