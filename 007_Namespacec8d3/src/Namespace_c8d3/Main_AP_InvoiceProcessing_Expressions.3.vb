Option Strict Off
Imports System
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements
Imports System.Activities.Validation
Imports System.Activities.XamlIntegration
Imports System.Collections
Imports System.Collections.Generic
Imports System.Diagnostics
Imports System.Linq
Imports System.Linq.Expressions
Imports System.Net.Mail
Imports System.Windows.Markup
Imports Microsoft.VisualBasic
Imports UiPath.Persistence.Activities.ExternalTask
Imports UiPath
Imports UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData
Imports UiPath.IntelligentOCR.StudioWeb.Activities
Imports UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction
Imports UiPath.MicrosoftOffice365.Mail.Models
Imports UiPath.MicrosoftOffice365
Imports UiPath.Persistence.Activities.Model.Task
Namespace Namespace_c8d3
Partial Public Class Main_AP_InvoiceProcessing_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext1_ForReadOnly
        
        ''' <summary>
        ''' The Boolean copies are loaded first so that an expression reading them sees current
        ''' values.
        ''' </summary>
        Public Function ValueType___Expr75Get() As Long
            Me.GetValueTypeValues
            Return Me.__Expr75Get
        End Function
        
        Friend Function __Expr76GetTree() As System.Linq.Expressions.Expression
            ' The tree must describe the same read as __Expr76Get. Getters are found by name
            ' through reflection, and only among non-public instance members. Renaming
            ' taskObjectOutput_4 or making it Public leaves GetMethod with Nothing, and the tree
            ' cannot be built. The empty Type array selects the parameterless getter.
            Dim lambdaExpression As System.Linq.Expressions.Expression(Of System.Func(Of Long)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Long))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_taskObjectOutput_4", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type(-1) {}, Nothing)), GetType(UiPath.Persistence.Activities.Model.Task.TaskData).GetMethod("get_Id", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type(-1) {}, Nothing)), GetType(System.Nullable(Of Long)).GetMethod("get_Value", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type(-1) {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambdaExpression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr76Get() As Long
            ' This throws in three cases: an Id with no value fails at Nullable.Value, a Nothing
            ' task fails with NullReferenceException, and a value that is not a TaskData fails the
            ' cast.
            Return CType(Me.taskObjectOutput_4,UiPath.Persistence.Activities.Model.Task.TaskData).Id.Value
        End Function
        
        Public Function ValueType___Expr76Get() As Long
            Me.GetValueTypeValues
            Return Me.__Expr76Get
        End Function
        
        Friend Function __Expr77GetTree() As System.Linq.Expressions.Expression
            ' This returns the variable itself, with no Id access, so it does not fail on a task
            ' with no Id.
            Dim lambdaExpression As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly)), GetType(Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_taskObjectOutput_4", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type(-1) {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambdaExpression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr77Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Return Me.taskObjectOutput_4
        End Function
        
        Public Function ValueType___Expr77Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Me.GetValueTypeValues
            Return Me.__Expr77Get
        End Function
        
        Protected Overrides Sub GetValueTypeValues()
            ' Boolean variables are value types, so they are copied into fields before an
            ' expression reads them. The slot numbers 9, 10 and 26 must match those checked in
            ' Validate.
            Me.validationResult = CType(Me.GetVariableValue(9+Me.locationsOffset),Boolean)
            Me.discrepanciesIdentified = CType(Me.GetVariableValue(10+Me.locationsOffset),Boolean)
            Me.validationPath = CType(Me.GetVariableValue(26+Me.locationsOffset),Boolean)
            MyBase.GetValueTypeValues
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' With fewer than 27 locations this scope's slots 0 to 26 cannot exist, so the layout
            ' is rejected before any indexing.
            If ((validateLocationCount _
                        AndAlso (locationReferences.Count < 27))  _
                        AndAlso true) Then
                Return false
            End If
            ' When the count is not checked, the offset is used as the caller gave it, and the
            ' indexes below are reached without a bounds check.
            If validateLocationCount Then
                offset = (locationReferences.Count - 27)
            End If
            expectedLocationsCount = 27
            ' Each check requires both the name and the exact type at its slot. A subtype or a
            ' renamed variable fails validation.
            If ((Not (locationReferences(offset+5).Name = "transactionItem")  OrElse (Not (locationReferences(offset+5).Type Is GetType(UiPath.Core.QueueItem))  AndAlso true))  AndAlso true) Then
                Return false
            End If
            If ((Not (locationReferences(offset+6).Name = "extractedData")  OrElse (Not (locationReferences(offset+6).Type Is GetType(UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)))  AndAlso true))  AndAlso true) Then
                Return false
            End If
            If ((Not (locationReferences(offset+7).Name = "accountName")  OrElse (Not (locationReferences(offset+7).Type Is GetType(String))  AndAlso true))  AndAlso true) Then
                Return false
            End If
            If ((Not (locationReferences(offset+8).Name = "vendorInCoupa")  OrElse (Not (locationReferences(offset+8).Type Is GetType(String))  AndAlso true))  AndAlso true) Then
                Return false
            End If
            If ((Not (locationReferences(offset+11).Name = "invoiceFile")  OrElse (Not (locationReferences(offset+11).Type Is GetType(UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem))  AndAlso true))  AndAlso true) Then
                Return false
            End If
            If ((Not (locationReferences(offset+12).Name = "updatedInvoiceFile")  OrElse (Not (locationReferences(offset+12).Type Is GetType(UiPath.Platform.ResourceHandling.ILocalResource))  AndAlso true))  AndAlso true) Then
                Return false
            End If
            If ((Not (locationReferences(offset+13).Name = "taskObjectOutput")  OrElse (Not (locationReferences(offset+13).Type Is GetType(UiPath.Persistence.Activities.ExternalTask.ExternalTaskData))  AndAlso true))  AndAlso true) Then
                Return false
            End If
            If ((Not (locationReferences(offset+14).Name = "taskObjectOutput_1")  OrElse (Not (locationReferences(offset+14).Type Is GetType(UiPath.Persistence.Activities.ExternalTask.ExternalTaskData))  AndAlso true))  AndAlso true) Then
                Return false
            End If
            If ((Not (locationReferences(offset+15).Name = "taskObjectOutput_4")  OrElse (Not (locationReferences(offset+15).Type Is GetType(UiPath.Persistence.Activities.ExternalTask.ExternalTaskData))  AndAlso true))  AndAlso true) Then
                Return false
            End If
            If ((Not (locationReferences(offset+16).Name = "taskObjectOutput_5")  OrElse (Not (locationReferences(offset+16).Type Is GetType(UiPath.Persistence.Activities.ExternalTask.ExternalTaskData))  AndAlso true))  AndAlso true) Then
                Return false
            End If
            If ((Not (locationReferences(offset+17).Name = "approvalHR")  OrElse (Not (locationReferences(offset+17).Type Is GetType(String))  AndAlso true))  AndAlso true) Then
                Return false
            End If
            If ((Not (locationReferences(offset+18).Name = "approvalSimple")  OrElse (Not (locationReferences(offset+18).Type Is GetType(String))  AndAlso true))  AndAlso true) Then
                Return false
            End If
            If ((Not (locationReferences(offset+19).Name = "approvalFinance")  OrElse (Not (locationReferences(offset+19).Type Is GetType(String))  AndAlso true))  AndAlso true) Then
                Return false
            End If
            If ((Not (locationReferences(offset+20).Name = "email")  OrElse (Not (locationReferences(offset+20).Type Is GetType(UiPath.MicrosoftOffice365.Models.Office365Message))  AndAlso true))  AndAlso true) Then
                Return false
            End If
            If ((Not (locationReferences(offset+21).Name = "email_1")  OrElse (Not (locationReferences(offset+21).Type Is GetType(UiPath.MicrosoftOffice365.Models.Office365Message))  AndAlso true))  AndAlso true) Then
                Return false
            End If
            If ((Not (locationReferences(offset+22).Name = "emailFromVendor")  OrElse (Not (locationReferences(offset+22).Type Is GetType(UiPath.MicrosoftOffice365.Models.Office365Message))  AndAlso true))  AndAlso true) Then
                Return false
            End If
            If ((Not (locationReferences(offset+23).Name = "taskObjectOutput_3")  OrElse (Not (locationReferences(offset+23).Type Is GetType(UiPath.Persistence.Activities.ExternalTask.ExternalTaskData))  AndAlso true))  AndAlso true) Then
                Return false
            End If
            If ((Not (locationReferences(offset+24).Name = "taskObjectOutput_2")  OrElse (Not (locationReferences(offset+24).Type Is GetType(UiPath.Persistence.Activities.ExternalTask.ExternalTaskData))  AndAlso true))  AndAlso true) Then
                Return false
            End If
            If ((Not (locationReferences(offset+25).Name = "taskObjectOutput_6")  OrElse (Not (locationReferences(offset+25).Type Is GetType(UiPath.Persistence.Activities.ExternalTask.ExternalTaskData))  AndAlso true))  AndAlso true) Then
                Return false
            End If
            ' The three Boolean slots are checked after the rest. They are the same slots
            ' GetValueTypeValues copies into fields.
            If ((Not (locationReferences(offset+9).Name = "validationResult")  OrElse (Not (locationReferences(offset+9).Type Is GetType(Boolean))  AndAlso true))  AndAlso true) Then
                Return false
            End If
            If ((Not (locationReferences(offset+10).Name = "discrepanciesIdentified")  OrElse (Not (locationReferences(offset+10).Type Is GetType(Boolean))  AndAlso true))  AndAlso true) Then
                Return false
            End If
            If ((Not (locationReferences(offset+26).Name = "validationPath")  OrElse (Not (locationReferences(offset+26).Type Is GetType(Boolean))  AndAlso true))  AndAlso true) Then
                Return false
            End If
            ' The parent is told not to re-check the count and to keep this offset, so the lower
            ' slots are read on the same base.
            Return Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds one read-write variable, taskOutput, at slot 27 on top of the slots checked by
    ''' TypedDataContext2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext3
        Inherits Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2
        
        ''' <summary>
        ''' This value is added to each fixed slot number. It is set only through
        ''' SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' There is one value per class, shared by every instance and overwritten by each Validate
        ''' call. The last call decides the offset for instances built afterward.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False is passed so that only this level computes the offset, from its own expected
            ' count. SetLocationsOffset then hands that single value down the chain.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' The offset is the number of extra locations ahead of this scope's 28; with 30
                ' locations it is 2. A count below 28 gives a negative offset, a layout that
                ' Validate rejects when it checks the count.
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' This constructor sets no offset, so locationsOffset stays 0 and slot numbers are used as
        ''' absolute indexes.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' taskOutput takes slot 27, the first past the 27 slots the parent validates. The
        ''' attachments property of TypedDataContext4 uses the same number 27 in its own location
        ''' list.
        ''' </summary>
        Protected Property taskOutput() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                Return CType(Me.GetVariableValue(27+Me.locationsOffset),UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
            
            Set
                Me.SetVariableValue((27+Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Overloads Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            ' This only forwards to CompiledDataContext.GetCompiledDataContextCache. Being Shared,
            ' it can be called before any instance exists.
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Each level keeps a private copy of the offset and forwards it to the parent, so
            ' every property in the chain adds the same value to its fixed slot number.
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr11GetTree() As System.Linq.Expressions.Expression
            ' The tree reads taskOutput through its non-public getter. Renaming the property or
            ' making it Public breaks the lookup.
            Dim lambdaExpression As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext3)), GetType(Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext3).GetMethod("get_taskOutput", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type(-1) {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambdaExpression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr11Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Return Me.taskOutput
        End Function
        
        Public Function ValueType___Expr11Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            ' The parent's Boolean copies are loaded before the read, as in every ValueType
            ' wrapper.
            MyBase.GetValueTypeValues
            Return Me.__Expr11Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr11Set(ByVal value As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            Me.taskOutput = value
        End Sub
        
        Public Sub ValueType___Expr11Set(ByVal value As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            ' The load before and the write-back after bracket the assignment, keeping the
            ' parent's copied value-type fields and the workflow variables in step.
            MyBase.GetValueTypeValues
            Me.__Expr11Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount _
                        AndAlso (locationReferences.Count < 28))  _
                        AndAlso true) Then
                Return false
            End If
            If validateLocationCount Then
                ' This scope's slots sit at the end of the list, so any extra locations come first
                ' and shift every index. With 30 locations the offset is 30 - 28 = 2, so
                ' taskOutput is read from index 29 and validationPath from 28.
                offset = (locationReferences.Count - 28)
            End If
            ' expectedLocationsCount is Shared and starts at 0. The constructors that compute an
            ' offset read it, so Validate must run first; otherwise the offset comes out as the
            ' full location count.
            expectedLocationsCount = 28
            ' taskOutput must sit at slot 27, with exactly ExternalTaskData as its type.
            If ((Not (locationReferences(offset+27).Name = "taskOutput")  OrElse (Not (locationReferences(offset+27).Type Is GetType(UiPath.Persistence.Activities.ExternalTask.ExternalTaskData))  AndAlso true))  AndAlso true) Then
                Return false
            End If
            ' The parent check reuses this offset with the count check off, so both levels index
            ' the list from the same base. Passing True would make the parent recompute it from
            ' its own count of 27 (30 - 27 = 3) and look one slot off.
            Return Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' This class has the same slot layout as TypedDataContext3, but taskOutput can only be read
    ''' here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly
        Inherits Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Expressions in this context only read taskOutput, so no setter is offered.
        ''' </summary>
        Protected ReadOnly Property taskOutput() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                Return CType(Me.GetVariableValue(27+Me.locationsOffset),UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
        End Property
        
        Friend Shared Overloads Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr12GetTree() As System.Linq.Expressions.Expression
            ' This mirrors __Expr12Get. The getter names in the tree must stay in step with the
            ' property and with TaskData.Id.
            Dim lambdaExpression As System.Linq.Expressions.Expression(Of System.Func(Of Long)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Long))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly).GetMethod("get_taskOutput", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type(-1) {}, Nothing)), GetType(UiPath.Persistence.Activities.Model.Task.TaskData).GetMethod("get_Id", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type(-1) {}, Nothing)), GetType(System.Nullable(Of Long)).GetMethod("get_Value", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type(-1) {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambdaExpression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr12Get() As Long
            ' This has the same failure cases as __Expr76Get: an Id with no value, a Nothing
            ' taskOutput, or a value that is not a TaskData.
            Return CType(Me.taskOutput,UiPath.Persistence.Activities.Model.Task.TaskData).Id.Value
        End Function
        
        Public Function ValueType___Expr12Get() As Long
            MyBase.GetValueTypeValues
            Return Me.__Expr12Get
        End Function
        
        Friend Function __Expr13GetTree() As System.Linq.Expressions.Expression
            Dim lambdaExpression As System.Linq.Expressions.Expression(Of System.Func(Of Long)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Long))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly).GetMethod("get_taskOutput", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type(-1) {}, Nothing)), GetType(UiPath.Persistence.Activities.Model.Task.TaskData).GetMethod("get_Id", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type(-1) {}, Nothing)), GetType(System.Nullable(Of Long)).GetMethod("get_Value", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type(-1) {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambdaExpression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr13Get() As Long
            ' This reads the same value as __Expr12Get, taskOutput's Id, and fails in the same
            ' cases.
            Return CType(Me.taskOutput,UiPath.Persistence.Activities.Model.Task.TaskData).Id.Value
        End Function
        
        Public Function ValueType___Expr13Get() As Long
            MyBase.GetValueTypeValues
            Return Me.__Expr13Get
        End Function
        
        Friend Function __Expr14GetTree() As System.Linq.Expressions.Expression
            Dim lambdaExpression As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly).GetMethod("get_taskOutput", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type(-1) {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambdaExpression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr14Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Return Me.taskOutput
        End Function
        
        Public Function ValueType___Expr14Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            MyBase.GetValueTypeValues
            Return Me.__Expr14Get
        End Function
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount _
                        AndAlso (locationReferences.Count < 28))  _
                        AndAlso true) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 28)
            End If
            expectedLocationsCount = 28
            If ((Not (locationReferences(offset+27).Name = "taskOutput")  OrElse (Not (locationReferences(offset+27).Type Is GetType(UiPath.Persistence.Activities.ExternalTask.ExternalTaskData))  AndAlso true))  AndAlso true) Then
                Return false
            End If
            Return Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext4
        Inherits Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected Property attachments() As UiPath.MicrosoftOffice365.Mail.Models.O365AttachmentLocalItem()
            Get
                Return CType(Me.GetVariableValue(27+Me.locationsOffset),UiPath.MicrosoftOffice365.Mail.Models.O365AttachmentLocalItem())
            End Get
            
            Set
                Me.SetVariableValue((27+Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Overloads Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr17GetTree() As System.Linq.Expressions.Expression
            ' The same lookup rule applies: get_attachments is searched among non-public instance
            ' members only, so the property must keep its name and stay non-public.
            Dim lambdaExpression As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.MicrosoftOffice365.Mail.Models.O365AttachmentLocalItem())) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.MicrosoftOffice365.Mail.Models.O365AttachmentLocalItem()))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4)), GetType(Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4).GetMethod("get_attachments", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type(-1) {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambdaExpression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr17Get() As UiPath.MicrosoftOffice365.Mail.Models.O365AttachmentLocalItem()
            Return Me.attachments
        End Function
        
        Public Function ValueType___Expr17Get() As UiPath.MicrosoftOffice365.Mail.Models.O365AttachmentLocalItem()
            MyBase.GetValueTypeValues
            Return Me.__Expr17Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr17Set(ByVal value() As UiPath.MicrosoftOffice365.Mail.Models.O365AttachmentLocalItem)
            ' The array is written straight into the variable at slot 27 plus the offset.
            Me.attachments = value
        End Sub
    End Class
End Class
End Namespace
