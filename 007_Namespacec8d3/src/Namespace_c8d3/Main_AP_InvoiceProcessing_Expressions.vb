Option Strict Off
Option Explicit On

Imports System
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements
Imports System.Activities.Validation
Imports System.Activities.XamlIntegration
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Net.Mail
Imports UiPath.Core
Imports UiPath.Core.Activities
Imports System.Xml.Serialization


Namespace Namespace_c8d3
Partial Public Class Main_AP_InvoiceProcessing_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    ''' <summary>
    ''' Resolves one expression by its id. Read-only ids return the computed value. Writable ids
    ''' return a location object built by GetLocation from a getter and setter pair. Valid ids run
    ''' from 0 to 83, and anything else falls through to Nothing at the end. Each id block returns,
    ''' so the blocks can be reordered freely, but an id must keep its pairing of context class,
    ''' slot index and, for writable ids, GetLocation type argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' The data context activity list is filled once per instance and reused by every later
        ' call. It is always built through the TypedDataContext0_ForReadOnly helper, whichever
        ' context class the requested id needs.
        If (Me.dataContextActivities Is Nothing) Then
            Me.dataContextActivities = Main_AP_InvoiceProcessing_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        If (expressionId = 0) Then
            ' The last argument, 22, equals the number of distinct cache slots used in this
            ' method, 0 to 21. Every call passes the same count. A new context class needs its own
            ' slot, and this count would then have to be raised in every call.
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            ' The context object for a slot is created only when the slot is empty. Once the slot
            ' is filled, the locations and activityContext passed to a later call are not used to
            ' build a new one.
            If (cachedCompiledDataContext(0) Is Nothing) Then
                cachedCompiledDataContext(0) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            ' Slot 0 belongs only to TypedDataContext2_ForReadOnly. If another class were stored
            ' in this slot, this CType would throw InvalidCastException.
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr0Get
        End If
        ' Ids 0, 1, 2, 3, 5, 7, 9, 10, 23, 26, 32 to 34, 40, 41 and 63 to 69 all share slot 0. Ids
        ' 75 to 77 share it as well, so they all read through one TypedDataContext2_ForReadOnly
        ' instance.
        If (expressionId = 1) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(0) Is Nothing) Then
                cachedCompiledDataContext(0) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr1Get
        End If
        If (expressionId = 2) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(0) Is Nothing) Then
                cachedCompiledDataContext(0) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr2Get
        End If
        If (expressionId = 3) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(0) Is Nothing) Then
                cachedCompiledDataContext(0) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr3Get
        End If
        If (expressionId = 4) Then
            ' The writable TypedDataContext2 is kept in slot 1, apart from its read-only
            ' counterpart in slot 0. An id that reads a variable and an id that assigns it
            ' therefore go through two different context instances.
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            ' Slot 1 is shared by ids 4, 6, 8, 15, 22, 24, 25, 31, 62 and 74, all of which return
            ' locations.
            If (cachedCompiledDataContext(1) Is Nothing) Then
                cachedCompiledDataContext(1) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = CType(cachedCompiledDataContext(1),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2)
            ' The type argument must match the declared type of the expression, here
            ' O365DriveRemoteItem. A mismatch with the getter and setter signatures will not bind
            ' to AddressOf.
            Return dataContext.GetLocation(Of UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem)(AddressOf dataContext.ValueType___Expr4Get, AddressOf dataContext.ValueType___Expr4Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 5) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(0) Is Nothing) Then
                cachedCompiledDataContext(0) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr5Get
        End If
        If (expressionId = 6) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(1) Is Nothing) Then
                cachedCompiledDataContext(1) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = CType(cachedCompiledDataContext(1),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2)
            ' Ids 6 and 22 both return a location of the same IDocumentData type from the same
            ' slot 1 context, through different getter and setter pairs.
            Return dataContext.GetLocation(Of UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))(AddressOf dataContext.ValueType___Expr6Get, AddressOf dataContext.ValueType___Expr6Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 7) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(0) Is Nothing) Then
                cachedCompiledDataContext(0) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr7Get
        End If
        If (expressionId = 8) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(1) Is Nothing) Then
                cachedCompiledDataContext(1) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = CType(cachedCompiledDataContext(1),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2)
            ' Ids 8 and 19 both expose an ILocalResource location, but 8 goes through
            ' TypedDataContext2 in slot 1 and 19 through TypedDataContext4 in slot 5.
            Return dataContext.GetLocation(Of UiPath.Platform.ResourceHandling.ILocalResource)(AddressOf dataContext.ValueType___Expr8Get, AddressOf dataContext.ValueType___Expr8Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 9) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(0) Is Nothing) Then
                cachedCompiledDataContext(0) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr9Get
        End If
        If (expressionId = 10) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(0) Is Nothing) Then
                cachedCompiledDataContext(0) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr10Get
        End If
        If (expressionId = 11) Then
            ' TypedDataContext3 uses slot 2 for its writable form and slot 3 for its read-only
            ' form. Only ids 11 to 14 use this pair.
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(2) Is Nothing) Then
                cachedCompiledDataContext(2) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext3(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext3 = CType(cachedCompiledDataContext(2),Main_AP_InvoiceProcessing_Expressions_TypedDataContext3)
            ' ExternalTaskData locations appear under several context classes: ids 11, 27, 35, 46,
            ' 51, 56, 62, 70 and 74. Each is bound to the slot of its own class, so moving an id
            ' to another class means changing the class name, the slot index and the cast
            ' together.
            Return dataContext.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf dataContext.ValueType___Expr11Get, AddressOf dataContext.ValueType___Expr11Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 12) Then
            ' Read-only ids 12 to 14 share slot 3.
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(3) Is Nothing) Then
                cachedCompiledDataContext(3) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly = CType(cachedCompiledDataContext(3),Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr12Get
        End If
        If (expressionId = 13) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(3) Is Nothing) Then
                cachedCompiledDataContext(3) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly = CType(cachedCompiledDataContext(3),Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr13Get
        End If
        If (expressionId = 14) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(3) Is Nothing) Then
                cachedCompiledDataContext(3) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly = CType(cachedCompiledDataContext(3),Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr14Get
        End If
        If (expressionId = 15) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(1) Is Nothing) Then
                cachedCompiledDataContext(1) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = CType(cachedCompiledDataContext(1),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2)
            ' An Office365Message location is exposed only here, through slot 1.
            Return dataContext.GetLocation(Of UiPath.MicrosoftOffice365.Models.Office365Message)(AddressOf dataContext.ValueType___Expr15Get, AddressOf dataContext.ValueType___Expr15Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 16) Then
            ' Ids 16 to 21 use the TypedDataContext4 pair. The read-only form is in slot 4, and
            ' the writable form is in slot 5. Unlike the other pairs, the read-only form of this
            ' class takes the lower slot.
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(4) Is Nothing) Then
                cachedCompiledDataContext(4) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly = CType(cachedCompiledDataContext(4),Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly)
            Return dataContext.ValueType___Expr16Get
        End If
        If (expressionId = 17) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(5) Is Nothing) Then
                cachedCompiledDataContext(5) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext4(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext4 = CType(cachedCompiledDataContext(5),Main_AP_InvoiceProcessing_Expressions_TypedDataContext4)
            ' The location type here is an array of O365AttachmentLocalItem, not a single item.
            Return dataContext.GetLocation(Of UiPath.MicrosoftOffice365.Mail.Models.O365AttachmentLocalItem())(AddressOf dataContext.ValueType___Expr17Get, AddressOf dataContext.ValueType___Expr17Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 18) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(4) Is Nothing) Then
                cachedCompiledDataContext(4) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly = CType(cachedCompiledDataContext(4),Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly)
            Return dataContext.ValueType___Expr18Get
        End If
        If (expressionId = 19) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(5) Is Nothing) Then
                cachedCompiledDataContext(5) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext4(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext4 = CType(cachedCompiledDataContext(5),Main_AP_InvoiceProcessing_Expressions_TypedDataContext4)
            Return dataContext.GetLocation(Of UiPath.Platform.ResourceHandling.ILocalResource)(AddressOf dataContext.ValueType___Expr19Get, AddressOf dataContext.ValueType___Expr19Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 20) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(4) Is Nothing) Then
                cachedCompiledDataContext(4) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly = CType(cachedCompiledDataContext(4),Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly)
            Return dataContext.ValueType___Expr20Get
        End If
        If (expressionId = 21) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(5) Is Nothing) Then
                cachedCompiledDataContext(5) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext4(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext4 = CType(cachedCompiledDataContext(5),Main_AP_InvoiceProcessing_Expressions_TypedDataContext4)
            ' Ids 21 and 31 are the only Boolean locations, and they come from different context
            ' classes, TypedDataContext4 and TypedDataContext2.
            Return dataContext.GetLocation(Of Boolean)(AddressOf dataContext.ValueType___Expr21Get, AddressOf dataContext.ValueType___Expr21Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 22) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(1) Is Nothing) Then
                cachedCompiledDataContext(1) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = CType(cachedCompiledDataContext(1),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2)
            Return dataContext.GetLocation(Of UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))(AddressOf dataContext.ValueType___Expr22Get, AddressOf dataContext.ValueType___Expr22Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 23) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(0) Is Nothing) Then
                cachedCompiledDataContext(0) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr23Get
        End If
        If (expressionId = 24) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(1) Is Nothing) Then
                cachedCompiledDataContext(1) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = CType(cachedCompiledDataContext(1),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2)
            ' Ids 24 and 25 are String locations from the same slot 1 context.
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr24Get, AddressOf dataContext.ValueType___Expr24Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 25) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(1) Is Nothing) Then
                cachedCompiledDataContext(1) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = CType(cachedCompiledDataContext(1),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr25Get, AddressOf dataContext.ValueType___Expr25Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 26) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(0) Is Nothing) Then
                cachedCompiledDataContext(0) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr26Get
        End If
        If (expressionId = 27) Then
            ' Ids 27 to 30 use the TypedDataContext5 pair, with writable slot 6 and read-only slot
            ' 7.
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext5.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(6) Is Nothing) Then
                cachedCompiledDataContext(6) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext5(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext5 = CType(cachedCompiledDataContext(6),Main_AP_InvoiceProcessing_Expressions_TypedDataContext5)
            Return dataContext.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf dataContext.ValueType___Expr27Get, AddressOf dataContext.ValueType___Expr27Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 28) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(7) Is Nothing) Then
                cachedCompiledDataContext(7) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly = CType(cachedCompiledDataContext(7),Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly)
            Return dataContext.ValueType___Expr28Get
        End If
        If (expressionId = 29) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(7) Is Nothing) Then
                cachedCompiledDataContext(7) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly = CType(cachedCompiledDataContext(7),Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly)
            Return dataContext.ValueType___Expr29Get
        End If
        If (expressionId = 30) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(7) Is Nothing) Then
                cachedCompiledDataContext(7) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly = CType(cachedCompiledDataContext(7),Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly)
            Return dataContext.ValueType___Expr30Get
        End If
        If (expressionId = 31) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(1) Is Nothing) Then
                cachedCompiledDataContext(1) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = CType(cachedCompiledDataContext(1),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2)
            Return dataContext.GetLocation(Of Boolean)(AddressOf dataContext.ValueType___Expr31Get, AddressOf dataContext.ValueType___Expr31Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 32) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(0) Is Nothing) Then
                cachedCompiledDataContext(0) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr32Get
        End If
        If (expressionId = 33) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(0) Is Nothing) Then
                cachedCompiledDataContext(0) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr33Get
        End If
        If (expressionId = 34) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(0) Is Nothing) Then
                cachedCompiledDataContext(0) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr34Get
        End If
        If (expressionId = 35) Then
            ' Ids 35 to 39 use the TypedDataContext6 pair, with writable slot 8 and read-only slot
            ' 9.
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext6.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(8) Is Nothing) Then
                cachedCompiledDataContext(8) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext6(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext6 = CType(cachedCompiledDataContext(8),Main_AP_InvoiceProcessing_Expressions_TypedDataContext6)
            Return dataContext.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf dataContext.ValueType___Expr35Get, AddressOf dataContext.ValueType___Expr35Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 36) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(9) Is Nothing) Then
                cachedCompiledDataContext(9) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly = CType(cachedCompiledDataContext(9),Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly)
            Return dataContext.ValueType___Expr36Get
        End If
        If (expressionId = 37) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(9) Is Nothing) Then
                cachedCompiledDataContext(9) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly = CType(cachedCompiledDataContext(9),Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly)
            Return dataContext.ValueType___Expr37Get
        End If
        If (expressionId = 38) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(9) Is Nothing) Then
                cachedCompiledDataContext(9) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly = CType(cachedCompiledDataContext(9),Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly)
            Return dataContext.ValueType___Expr38Get
        End If
        If (expressionId = 39) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(9) Is Nothing) Then
                cachedCompiledDataContext(9) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly = CType(cachedCompiledDataContext(9),Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly)
            Return dataContext.ValueType___Expr39Get
        End If
        If (expressionId = 40) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(0) Is Nothing) Then
                cachedCompiledDataContext(0) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr40Get
        End If
        If (expressionId = 41) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(0) Is Nothing) Then
                cachedCompiledDataContext(0) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr41Get
        End If
        If (expressionId = 42) Then
            ' The TypedDataContext7 pair serves ids 42 to 45 and also id 61. The read-only form is
            ' in slot 10 and the writable form in slot 11, so the read-only slot is again the
            ' lower one.
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(10) Is Nothing) Then
                cachedCompiledDataContext(10) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly = CType(cachedCompiledDataContext(10),Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly)
            Return dataContext.ValueType___Expr42Get
        End If
        If (expressionId = 43) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext7.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(11) Is Nothing) Then
                cachedCompiledDataContext(11) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext7(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext7 = CType(cachedCompiledDataContext(11),Main_AP_InvoiceProcessing_Expressions_TypedDataContext7)
            ' Id 43 is the only writable id in the TypedDataContext7 group.
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr43Get, AddressOf dataContext.ValueType___Expr43Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 44) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(10) Is Nothing) Then
                cachedCompiledDataContext(10) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly = CType(cachedCompiledDataContext(10),Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly)
            Return dataContext.ValueType___Expr44Get
        End If
        If (expressionId = 45) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(10) Is Nothing) Then
                cachedCompiledDataContext(10) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly = CType(cachedCompiledDataContext(10),Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly)
            Return dataContext.ValueType___Expr45Get
        End If
        If (expressionId = 46) Then
            ' Ids 46 to 50 use the TypedDataContext8 pair, with writable slot 12 and read-only
            ' slot 13. Ids 46 and 50 both share slot 12.
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext8.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(12) Is Nothing) Then
                cachedCompiledDataContext(12) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext8(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext8 = CType(cachedCompiledDataContext(12),Main_AP_InvoiceProcessing_Expressions_TypedDataContext8)
            Return dataContext.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf dataContext.ValueType___Expr46Get, AddressOf dataContext.ValueType___Expr46Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 47) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(13) Is Nothing) Then
                cachedCompiledDataContext(13) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly = CType(cachedCompiledDataContext(13),Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly)
            Return dataContext.ValueType___Expr47Get
        End If
        If (expressionId = 48) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(13) Is Nothing) Then
                cachedCompiledDataContext(13) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly = CType(cachedCompiledDataContext(13),Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly)
            Return dataContext.ValueType___Expr48Get
        End If
        If (expressionId = 49) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(13) Is Nothing) Then
                cachedCompiledDataContext(13) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly = CType(cachedCompiledDataContext(13),Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly)
            Return dataContext.ValueType___Expr49Get
        End If
        If (expressionId = 50) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext8.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(12) Is Nothing) Then
                cachedCompiledDataContext(12) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext8(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext8 = CType(cachedCompiledDataContext(12),Main_AP_InvoiceProcessing_Expressions_TypedDataContext8)
            ' Id 50 returns a String location from the same slot 12 instance that id 46 uses for
            ' its ExternalTaskData location.
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr50Get, AddressOf dataContext.ValueType___Expr50Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 51) Then
            ' Ids 51 to 55 use the TypedDataContext9 pair, with writable slot 14 and read-only
            ' slot 15. This follows the same layout as the TypedDataContext8 group.
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext9.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(14) Is Nothing) Then
                cachedCompiledDataContext(14) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext9(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext9 = CType(cachedCompiledDataContext(14),Main_AP_InvoiceProcessing_Expressions_TypedDataContext9)
            Return dataContext.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf dataContext.ValueType___Expr51Get, AddressOf dataContext.ValueType___Expr51Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 52) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(15) Is Nothing) Then
                cachedCompiledDataContext(15) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly = CType(cachedCompiledDataContext(15),Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly)
            Return dataContext.ValueType___Expr52Get
        End If
        If (expressionId = 53) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(15) Is Nothing) Then
                cachedCompiledDataContext(15) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly = CType(cachedCompiledDataContext(15),Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly)
            Return dataContext.ValueType___Expr53Get
        End If
        If (expressionId = 54) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(15) Is Nothing) Then
                cachedCompiledDataContext(15) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly = CType(cachedCompiledDataContext(15),Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly)
            Return dataContext.ValueType___Expr54Get
        End If
        If (expressionId = 55) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext9.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(14) Is Nothing) Then
                cachedCompiledDataContext(14) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext9(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext9 = CType(cachedCompiledDataContext(14),Main_AP_InvoiceProcessing_Expressions_TypedDataContext9)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr55Get, AddressOf dataContext.ValueType___Expr55Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 56) Then
            ' Ids 56 to 60 use the TypedDataContext10 pair, with writable slot 16 and read-only
            ' slot 17.
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext10.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(16) Is Nothing) Then
                cachedCompiledDataContext(16) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext10(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext10 = CType(cachedCompiledDataContext(16),Main_AP_InvoiceProcessing_Expressions_TypedDataContext10)
            Return dataContext.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf dataContext.ValueType___Expr56Get, AddressOf dataContext.ValueType___Expr56Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 57) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(17) Is Nothing) Then
                cachedCompiledDataContext(17) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly = CType(cachedCompiledDataContext(17),Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly)
            Return dataContext.ValueType___Expr57Get
        End If
        If (expressionId = 58) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(17) Is Nothing) Then
                cachedCompiledDataContext(17) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly = CType(cachedCompiledDataContext(17),Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly)
            Return dataContext.ValueType___Expr58Get
        End If
        If (expressionId = 59) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(17) Is Nothing) Then
                cachedCompiledDataContext(17) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly = CType(cachedCompiledDataContext(17),Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly)
            Return dataContext.ValueType___Expr59Get
        End If
        If (expressionId = 60) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext10.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(16) Is Nothing) Then
                cachedCompiledDataContext(16) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext10(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext10 = CType(cachedCompiledDataContext(16),Main_AP_InvoiceProcessing_Expressions_TypedDataContext10)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr60Get, AddressOf dataContext.ValueType___Expr60Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 61) Then
            ' Id 61 falls outside the numeric run of the TypedDataContext7 group but still reads
            ' from slot 10.
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(10) Is Nothing) Then
                cachedCompiledDataContext(10) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly = CType(cachedCompiledDataContext(10),Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly)
            Return dataContext.ValueType___Expr61Get
        End If
        If (expressionId = 62) Then
            ' Id 62, like id 74, goes back to the slot 1 TypedDataContext2 instance after the ids
            ' that use other classes.
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(1) Is Nothing) Then
                cachedCompiledDataContext(1) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = CType(cachedCompiledDataContext(1),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2)
            Return dataContext.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf dataContext.ValueType___Expr62Get, AddressOf dataContext.ValueType___Expr62Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 63) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(0) Is Nothing) Then
                cachedCompiledDataContext(0) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr63Get
        End If
        If (expressionId = 64) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(0) Is Nothing) Then
                cachedCompiledDataContext(0) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr64Get
        End If
        If (expressionId = 65) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(0) Is Nothing) Then
                cachedCompiledDataContext(0) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr65Get
        End If
        If (expressionId = 66) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(0) Is Nothing) Then
                cachedCompiledDataContext(0) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr66Get
        End If
        If (expressionId = 67) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(0) Is Nothing) Then
                cachedCompiledDataContext(0) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr67Get
        End If
        If (expressionId = 68) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(0) Is Nothing) Then
                cachedCompiledDataContext(0) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr68Get
        End If
        If (expressionId = 69) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(0) Is Nothing) Then
                cachedCompiledDataContext(0) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr69Get
        End If
        If (expressionId = 70) Then
            ' Ids 70 to 73 use the TypedDataContext11 pair, with writable slot 18 and read-only
            ' slot 19.
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext11.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(18) Is Nothing) Then
                cachedCompiledDataContext(18) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext11(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext11 = CType(cachedCompiledDataContext(18),Main_AP_InvoiceProcessing_Expressions_TypedDataContext11)
            Return dataContext.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf dataContext.ValueType___Expr70Get, AddressOf dataContext.ValueType___Expr70Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 71) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(19) Is Nothing) Then
                cachedCompiledDataContext(19) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly = CType(cachedCompiledDataContext(19),Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly)
            Return dataContext.ValueType___Expr71Get
        End If
        If (expressionId = 72) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(19) Is Nothing) Then
                cachedCompiledDataContext(19) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly = CType(cachedCompiledDataContext(19),Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly)
            Return dataContext.ValueType___Expr72Get
        End If
        If (expressionId = 73) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(19) Is Nothing) Then
                cachedCompiledDataContext(19) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly = CType(cachedCompiledDataContext(19),Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly)
            Return dataContext.ValueType___Expr73Get
        End If
        If (expressionId = 74) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(1) Is Nothing) Then
                cachedCompiledDataContext(1) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = CType(cachedCompiledDataContext(1),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2)
            Return dataContext.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf dataContext.ValueType___Expr74Get, AddressOf dataContext.ValueType___Expr74Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 75) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(0) Is Nothing) Then
                cachedCompiledDataContext(0) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr75Get
        End If
        If (expressionId = 76) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(0) Is Nothing) Then
                cachedCompiledDataContext(0) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr76Get
        End If
        If (expressionId = 77) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(0) Is Nothing) Then
                cachedCompiledDataContext(0) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0),Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr77Get
        End If
        If (expressionId = 78) Then
            ' Ids 78 to 83 use the TypedDataContext12 pair, with writable slot 20 and read-only
            ' slot 21. Slot 21 is the highest index in use and is the reason the cache count
            ' passed above is 22.
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext12.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(20) Is Nothing) Then
                cachedCompiledDataContext(20) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext12(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext12 = CType(cachedCompiledDataContext(20),Main_AP_InvoiceProcessing_Expressions_TypedDataContext12)
            ' A CreatedValidationAction location is exposed only here.
            Return dataContext.GetLocation(Of UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation.CreatedValidationAction(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))(AddressOf dataContext.ValueType___Expr78Get, AddressOf dataContext.ValueType___Expr78Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 79) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(21) Is Nothing) Then
                cachedCompiledDataContext(21) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly = CType(cachedCompiledDataContext(21),Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly)
            Return dataContext.ValueType___Expr79Get
        End If
        If (expressionId = 80) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(21) Is Nothing) Then
                cachedCompiledDataContext(21) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly = CType(cachedCompiledDataContext(21),Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly)
            Return dataContext.ValueType___Expr80Get
        End If
        If (expressionId = 81) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(21) Is Nothing) Then
                cachedCompiledDataContext(21) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly = CType(cachedCompiledDataContext(21),Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly)
            Return dataContext.ValueType___Expr81Get
        End If
        If (expressionId = 82) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(21) Is Nothing) Then
                cachedCompiledDataContext(21) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly = CType(cachedCompiledDataContext(21),Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly)
            Return dataContext.ValueType___Expr82Get
        End If
        If (expressionId = 83) Then
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 22)
            If (cachedCompiledDataContext(21) Is Nothing) Then
                cachedCompiledDataContext(21) = New Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly = CType(cachedCompiledDataContext(21),Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly)
            Return dataContext.ValueType___Expr83Get
        End If
        ' An id outside 0 to 83, including a negative one, returns Nothing instead of throwing, so
        ' the caller receives an empty result.
        Return Nothing
    End Function
End Class
End Namespace
