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
Imports System.Net.Mail
Imports UiPath.Core
Imports UiPath.Core.Activities
Imports System.Xml.Serialization
Imports System.CodeDom
Imports System.Windows.Markup
Imports Microsoft.VisualBasic.CompilerServices
Imports UiPath.Orchestrator.Client.Models
Imports UiPath.Platform.ResourceHandling
Imports Microsoft.VisualBasic.Activities
Imports System.Xaml
Imports UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle
Imports UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction
Imports System.Data
Imports System.Linq
Imports System.Linq.Expressions
Imports UiPath.DocumentProcessing.Contracts.Extraction.Results
Imports UiPath.MicrosoftOffice365.Files.Models
Imports UiPath.MicrosoftOffice365.Models
Imports UiPath.Persistence.Activities.ExternalTask
Imports System.Collections
Imports Microsoft.VisualBasic
Imports UiPath
Imports UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData
Imports UiPath.IntelligentOCR.StudioWeb.Activities
Imports UiPath.MicrosoftOffice365.Mail.Models
Imports UiPath.MicrosoftOffice365
Imports UiPath.Persistence.Activities.Model.Task
Imports System.CodeDom.Compiler
Imports UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation
Imports System.Activities.DynamicUpdate
Imports System.Diagnostics.CodeAnalysis
Imports UiPath.DocumentProcessing.Contracts.Actions.Statuses
Imports UiPath.DocumentProcessing.Contracts.UserManagement
Imports UiPath.DocumentProcessing.Contracts.Utils
Imports UiPath.DocumentProcessing.Contracts.ValueTypes
Imports UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.SDK


Namespace Namespace_c8d3
Partial Public Class Main_AP_InvoiceProcessing_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    ''' <summary>
    ''' Set once in the constructor and never Nothing afterwards. Every cache lookup is keyed on
    ''' this root.
    ''' </summary>
    Private rootActivity As System.Activities.Activity
    
    ''' <summary>
    ''' Filled on the first InvokeExpression call that has an activity context, then reused.
    ''' </summary>
    Private dataContextActivities As Object
    
    Private forImplementation As Boolean = true
    
    Public Sub New(ByVal rootActivity As System.Activities.Activity)
        MyBase.New
        If (rootActivity Is Nothing) Then
            Throw New System.ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(ByVal type As System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' A branch matches only on the direction, the exact Type (Is compares identity), the exact
        ' text and a Validate of the visible locations by the context class InvokeExpression uses for
        ' that id. Branches run in id order, so a text, type and scope shared by two ids gives the
        ' lower id.
        If ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.Boolean)) _
                    AndAlso ((expressionText = "New Random().Next(0, 2) = 1") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 0
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.String)) _
                    AndAlso ((expressionText = "UiPathEvent") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 1
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.String)) _
                    AndAlso ((expressionText = "UiPathEventObjectType") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 2
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.String)) _
                    AndAlso ((expressionText = "UiPathEventConnector") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 3
            Return true
        ElseIf ((isReference = true) _
                    AndAlso ((type Is GetType(Global.UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem)) _
                    AndAlso ((expressionText = "invoiceFile") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.Validate(locations, true, 0)))) Then
            expressionId = 4
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.String)) _
                    AndAlso ((expressionText = "UiPathEventObjectId") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 5
            Return true
        ElseIf ((isReference = true) _
                    AndAlso ((type Is GetType(Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))) _
                    AndAlso ((expressionText = "extractedData") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.Validate(locations, true, 0)))) Then
            expressionId = 6
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem)) _
                    AndAlso ((expressionText = "invoiceFile") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 7
            Return true
        ElseIf ((isReference = true) _
                    AndAlso ((type Is GetType(Global.UiPath.Platform.ResourceHandling.ILocalResource)) _
                    AndAlso ((expressionText = "updatedInvoiceFile") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.Validate(locations, true, 0)))) Then
            expressionId = 8
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.Boolean)) _
                    AndAlso ((expressionText = "validationPath") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 9
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.Boolean)) _
                    AndAlso ((expressionText = "validationPath = False") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 10
            Return true
        ElseIf ((isReference = true) _
                    AndAlso ((type Is GetType(Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) _
                    AndAlso ((expressionText = "taskOutput") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext3.Validate(locations, true, 0)))) Then
            expressionId = 11
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.Int64)) _
                    AndAlso ((expressionText = "taskOutput.Id.Value") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 12
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.Int64)) _
                    AndAlso ((expressionText = "taskOutput.Id.Value") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 13
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) _
                    AndAlso ((expressionText = "taskOutput") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 14
            Return true
        ElseIf ((isReference = true) _
                    AndAlso ((type Is GetType(Global.UiPath.MicrosoftOffice365.Models.Office365Message)) _
                    AndAlso ((expressionText = "emailFromVendor") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.Validate(locations, true, 0)))) Then
            expressionId = 15
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.UiPath.MicrosoftOffice365.Models.Office365Message)) _
                    AndAlso ((expressionText = "emailFromVendor") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 16
            Return true
        ElseIf ((isReference = true) _
                    AndAlso ((type Is GetType(Global.UiPath.MicrosoftOffice365.Mail.Models.O365AttachmentLocalItem())) _
                    AndAlso ((expressionText = "attachments") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext4.Validate(locations, true, 0)))) Then
            expressionId = 17
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.UiPath.Platform.ResourceHandling.ILocalResource)) _
                    AndAlso ((expressionText = "attachments.FirstOrDefault.ToLocalResource") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 18
            Return true
        ElseIf ((isReference = true) _
                    AndAlso ((type Is GetType(Global.UiPath.Platform.ResourceHandling.ILocalResource)) _
                    AndAlso ((expressionText = "updatedInvoiceFile") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext4.Validate(locations, true, 0)))) Then
            expressionId = 19
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.Boolean)) _
                    AndAlso ((expressionText = "Not validationPath") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 20
            Return true
        ElseIf ((isReference = true) _
                    AndAlso ((type Is GetType(Global.System.Boolean)) _
                    AndAlso ((expressionText = "validationPath") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext4.Validate(locations, true, 0)))) Then
            expressionId = 21
            Return true
        ElseIf ((isReference = true) _
                    AndAlso ((type Is GetType(Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))) _
                    AndAlso ((expressionText = "extractedData") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.Validate(locations, true, 0)))) Then
            expressionId = 22
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.UiPath.Platform.ResourceHandling.ILocalResource)) _
                    AndAlso ((expressionText = "updatedInvoiceFile") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 23
            Return true
        ElseIf ((isReference = true) _
                    AndAlso ((type Is GetType(Global.System.String)) _
                    AndAlso ((expressionText = "vendorInCoupa") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.Validate(locations, true, 0)))) Then
            expressionId = 24
            Return true
        ElseIf ((isReference = true) _
                    AndAlso ((type Is GetType(Global.System.String)) _
                    AndAlso ((expressionText = "accountName") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.Validate(locations, true, 0)))) Then
            expressionId = 25
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.Boolean)) _
                    AndAlso ((expressionText = "validationPath") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 26
            Return true
        ElseIf ((isReference = true) _
                    AndAlso ((type Is GetType(Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) _
                    AndAlso ((expressionText = "taskOutput") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext5.Validate(locations, true, 0)))) Then
            expressionId = 27
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.Int64)) _
                    AndAlso ((expressionText = "taskOutput.Id.Value") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 28
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.Int64)) _
                    AndAlso ((expressionText = "taskOutput.Id.Value") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 29
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) _
                    AndAlso ((expressionText = "taskOutput") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 30
            Return true
        ElseIf ((isReference = true) _
                    AndAlso ((type Is GetType(Global.System.Boolean)) _
                    AndAlso ((expressionText = "validationResult") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.Validate(locations, true, 0)))) Then
            expressionId = 31
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))) _
                    AndAlso ((expressionText = "extractedData") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 32
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.String)) _
                    AndAlso ((expressionText = "vendorInCoupa") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 33
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.Boolean)) _
                    AndAlso ((expressionText = "Not validationResult") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 34
            Return true
        ElseIf ((isReference = true) _
                    AndAlso ((type Is GetType(Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) _
                    AndAlso ((expressionText = "taskObjectOutput") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext6.Validate(locations, true, 0)))) Then
            expressionId = 35
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.String)) _
                    AndAlso ((expressionText = "String.Format(""Vendor {0} of invoice {1} does not match Coupa vendor {2}"", extractedData.Data.VendorName, extractedData.Data.InvoiceNumber, vendorInCoupa)") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 36
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.Int64)) _
                    AndAlso ((expressionText = "taskObjectOutput.Id.Value") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 37
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.Int64)) _
                    AndAlso ((expressionText = "taskObjectOutput.Id.Value") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 38
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) _
                    AndAlso ((expressionText = "taskObjectOutput") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 39
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.String)) _
                    AndAlso ((expressionText = "String.Format(""Invoice {0} from {1} sent for approval"", extractedData.Data.InvoiceNumber, extractedData.Data.VendorName)") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 40
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.String)) _
                    AndAlso ((expressionText = "String.Format(""Invoice {0} from {1}, total {2}, goes to approval."", extractedData.Data.InvoiceNumber, extractedData.Data.VendorName, extractedData.Data.TotalAmount)") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 41
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.String)) _
                    AndAlso ((expressionText = "If(extractedData.Data.TotalAmount Is Nothing OrElse extractedData.Data.TotalAmount.Value.GetValueOrDefault() >= 10000, ""Finance"", If(extractedData.Data.TotalAmount.Value.GetValueOrDefault() >= 1000, ""HR"", ""Simple""))") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 42
            Return true
        ElseIf ((isReference = true) _
                    AndAlso ((type Is GetType(Global.System.String)) _
                    AndAlso ((expressionText = "approvalLevel") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext7.Validate(locations, true, 0)))) Then
            expressionId = 43
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.Boolean)) _
                    AndAlso ((expressionText = "approvalLevel <> ""Finance""") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 44
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.Boolean)) _
                    AndAlso ((expressionText = "approvalLevel = ""HR""") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 45
            Return true
        ElseIf ((isReference = true) _
                    AndAlso ((type Is GetType(Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) _
                    AndAlso ((expressionText = "approvalTaskHR") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext8.Validate(locations, true, 0)))) Then
            expressionId = 46
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.String)) _
                    AndAlso ((expressionText = "String.Format(""HR approval of invoice {0} from {1}, total {2}"", extractedData.Data.InvoiceNumber, extractedData.Data.VendorName, extractedData.Data.TotalAmount)") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 47
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.Int64)) _
                    AndAlso ((expressionText = "approvalTaskHR.Id.Value") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 48
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) _
                    AndAlso ((expressionText = "approvalTaskHR") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 49
            Return true
        ElseIf ((isReference = true) _
                    AndAlso ((type Is GetType(Global.System.String)) _
                    AndAlso ((expressionText = "approvalHR") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext8.Validate(locations, true, 0)))) Then
            expressionId = 50
            Return true
        ElseIf ((isReference = true) _
                    AndAlso ((type Is GetType(Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) _
                    AndAlso ((expressionText = "approvalTaskSimple") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext9.Validate(locations, true, 0)))) Then
            expressionId = 51
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.String)) _
                    AndAlso ((expressionText = "String.Format(""Approval of invoice {0} from {1}, total {2}"", extractedData.Data.InvoiceNumber, extractedData.Data.VendorName, extractedData.Data.TotalAmount)") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 52
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.Int64)) _
                    AndAlso ((expressionText = "approvalTaskSimple.Id.Value") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 53
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) _
                    AndAlso ((expressionText = "approvalTaskSimple") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 54
            Return true
        ElseIf ((isReference = true) _
                    AndAlso ((type Is GetType(Global.System.String)) _
                    AndAlso ((expressionText = "approvalSimple") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext9.Validate(locations, true, 0)))) Then
            expressionId = 55
            Return true
        ElseIf ((isReference = true) _
                    AndAlso ((type Is GetType(Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) _
                    AndAlso ((expressionText = "approvalTaskFinance") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext10.Validate(locations, true, 0)))) Then
            expressionId = 56
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.String)) _
                    AndAlso ((expressionText = "String.Format(""Finance approval of invoice {0} from {1}, total {2}"", extractedData.Data.InvoiceNumber, extractedData.Data.VendorName, extractedData.Data.TotalAmount)") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 57
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.Int64)) _
                    AndAlso ((expressionText = "approvalTaskFinance.Id.Value") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 58
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) _
                    AndAlso ((expressionText = "approvalTaskFinance") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 59
            Return true
        ElseIf ((isReference = true) _
                    AndAlso ((type Is GetType(Global.System.String)) _
                    AndAlso ((expressionText = "approvalFinance") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext10.Validate(locations, true, 0)))) Then
            expressionId = 60
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.String)) _
                    AndAlso ((expressionText = """Invoice approval ("" & approvalLevel & ""): "" & approvalHR & approvalSimple & approvalFinance") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 61
            Return true
        ElseIf ((isReference = true) _
                    AndAlso ((type Is GetType(Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) _
                    AndAlso ((expressionText = "taskObjectOutput_2") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.Validate(locations, true, 0)))) Then
            expressionId = 62
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.String)) _
                    AndAlso ((expressionText = "String.Format(""Two-way match of invoice {0} from {1}, total {2}"", extractedData.Data.InvoiceNumber, extractedData.Data.VendorName, extractedData.Data.TotalAmount)") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 63
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.Int64)) _
                    AndAlso ((expressionText = "taskObjectOutput_2.Id.Value") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 64
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.Int64)) _
                    AndAlso ((expressionText = "taskObjectOutput_2.Id.Value") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 65
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) _
                    AndAlso ((expressionText = "taskObjectOutput_2") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 66
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.Boolean)) _
                    AndAlso ((expressionText = "discrepanciesIdentified OrElse Not validationResult") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 67
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.String)) _
                    AndAlso ((expressionText = "String.Format(""Discrepancies in invoice {0}"", extractedData.Data.InvoiceNumber)") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 68
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.String)) _
                    AndAlso ((expressionText = "String.Format(""Invoice {0} from {1}, total {2}, does not match the vendor data in Coupa ({3})."", extractedData.Data.InvoiceNumber, extractedData.Data.VendorName, extractedData.Data.TotalAmount, vendorInCoupa)") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 69
            Return true
        ElseIf ((isReference = true) _
                    AndAlso ((type Is GetType(Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) _
                    AndAlso ((expressionText = "discrepanciesOutput") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext11.Validate(locations, true, 0)))) Then
            expressionId = 70
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.String)) _
                    AndAlso ((expressionText = "String.Format(""Resolve discrepancies of invoice {0} from {1}"", extractedData.Data.InvoiceNumber, extractedData.Data.VendorName)") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 71
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.Int64)) _
                    AndAlso ((expressionText = "discrepanciesOutput.Id.Value") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 72
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) _
                    AndAlso ((expressionText = "discrepanciesOutput") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 73
            Return true
        ElseIf ((isReference = true) _
                    AndAlso ((type Is GetType(Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) _
                    AndAlso ((expressionText = "taskObjectOutput_4") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.Validate(locations, true, 0)))) Then
            expressionId = 74
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.Int64)) _
                    AndAlso ((expressionText = "taskObjectOutput_4.Id.Value") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 75
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.Int64)) _
                    AndAlso ((expressionText = "taskObjectOutput_4.Id.Value") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 76
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) _
                    AndAlso ((expressionText = "taskObjectOutput_4") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 77
            Return true
        ElseIf ((isReference = true) _
                    AndAlso ((type Is GetType(Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation.CreatedValidationAction(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))) _
                    AndAlso ((expressionText = "createdDocumentValidationTask") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext12.Validate(locations, true, 0)))) Then
            expressionId = 78
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.String)) _
                    AndAlso ((expressionText = """Review Invoice "" & invoiceFile.FullName") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 79
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))) _
                    AndAlso ((expressionText = "extractedData") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 80
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.Int64)) _
                    AndAlso ((expressionText = "createdDocumentValidationTask.ActionData.Id.Value") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 81
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.System.Int64)) _
                    AndAlso ((expressionText = "createdDocumentValidationTask.ActionData.Id.Value") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 82
            Return true
        ElseIf ((isReference = false) _
                    AndAlso ((type Is GetType(Global.UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation.CreatedValidationAction(Of Global.UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))) _
                    AndAlso ((expressionText = "createdDocumentValidationTask") _
                    AndAlso Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 83
            Return true
        Else
            ' -1 with False tells the caller this text is not served by this root.
            expressionId = -1
            Return false
        End If
    End Function
    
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
            ' the writable form is in slot 5.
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
    
    ''' <summary>
    ''' Resolves one workflow expression, chosen solely by expressionId, against the values held in
    ''' locations. Ids 0 to 83 each have their own branch. Any other id falls through to Nothing
    ''' rather than throwing, so a caller that gets Nothing back cannot tell an unknown id from an
    ''' expression whose value is Nothing. Each id has to keep pointing at the same expression and
    ''' return type. Renumbering or swapping branches would silently bind a step to the wrong slot,
    ''' and no error would show.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Function InvokeExpression(expressionId As Integer, locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' Branches come in two shapes. A ForReadOnly context returns the computed value itself,
        ' for steps that only read. A writable context returns a Location built from a getter and
        ' setter pair, for steps that store a result. A step that needs a Location cannot use a
        ' plain value.
        If (expressionId = 0) Then
            ' A new context is built on every call and wraps the caller's locations, so nothing is
            ' kept between calls. The context type fixes which set of variables the expression can
            ' reach, so it has to agree with the locations handed in for that step.
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr0Get()
        End If
        If (expressionId = 1) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr1Get()
        End If
        If (expressionId = 2) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr2Get()
        End If
        If (expressionId = 3) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr3Get()
        End If
        If (expressionId = 4) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, true)
            ' Writable slot typed O365DriveRemoteItem. A step stores into it through
            ' ValueType___Expr4Set and reads it back through ValueType___Expr4Get.
            Return dataContext.GetLocation(Of UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem)(AddressOf dataContext.ValueType___Expr4Get, AddressOf dataContext.ValueType___Expr4Set)
        End If
        If (expressionId = 5) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr5Get()
        End If
        If (expressionId = 6) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, true)
            ' Writable slot for extracted invoice data, typed IDocumentData over the Invoices
            ' bundle. Id 22 binds a slot of the same type in the same context, but through its own
            ' getter and setter, so the two ids cannot be swapped.
            Return dataContext.GetLocation(Of UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))(AddressOf dataContext.ValueType___Expr6Get, AddressOf dataContext.ValueType___Expr6Set)
        End If
        If (expressionId = 7) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr7Get()
        End If
        If (expressionId = 8) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, true)
            ' Writable ILocalResource slot in context 2. Id 19 binds a slot of the same type in
            ' context 4. The two are reached through different contexts and are not
            ' interchangeable.
            Return dataContext.GetLocation(Of UiPath.Platform.ResourceHandling.ILocalResource)(AddressOf dataContext.ValueType___Expr8Get, AddressOf dataContext.ValueType___Expr8Set)
        End If
        If (expressionId = 9) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr9Get()
        End If
        If (expressionId = 10) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr10Get()
        End If
        If (expressionId = 11) Then
            ' Context 3 is used only by ids 11 to 14. Id 11 binds a writable ExternalTaskData
            ' slot, and ids 12 to 14 read within that same context.
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext3 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext3(locations, true)
            Return dataContext.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf dataContext.ValueType___Expr11Get, AddressOf dataContext.ValueType___Expr11Set)
        End If
        If (expressionId = 12) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr12Get()
        End If
        If (expressionId = 13) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr13Get()
        End If
        If (expressionId = 14) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr14Get()
        End If
        If (expressionId = 15) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, true)
            ' Writable Office365Message slot in context 2.
            Return dataContext.GetLocation(Of UiPath.MicrosoftOffice365.Models.Office365Message)(AddressOf dataContext.ValueType___Expr15Get, AddressOf dataContext.ValueType___Expr15Set)
        End If
        ' Context 4 covers ids 16 to 21. Reads and writable slots alternate here, so the branch
        ' shape must stay paired with its id.
        If (expressionId = 16) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr16Get()
        End If
        If (expressionId = 17) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4(locations, true)
            ' Writable slot holding an array of O365AttachmentLocalItem. The Location covers the
            ' whole array, so a write through it replaces the array reference rather than adding
            ' one item.
            Return dataContext.GetLocation(Of UiPath.MicrosoftOffice365.Mail.Models.O365AttachmentLocalItem())(AddressOf dataContext.ValueType___Expr17Get, AddressOf dataContext.ValueType___Expr17Set)
        End If
        If (expressionId = 18) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr18Get()
        End If
        If (expressionId = 19) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4(locations, true)
            Return dataContext.GetLocation(Of UiPath.Platform.ResourceHandling.ILocalResource)(AddressOf dataContext.ValueType___Expr19Get, AddressOf dataContext.ValueType___Expr19Set)
        End If
        If (expressionId = 20) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr20Get()
        End If
        If (expressionId = 21) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4(locations, true)
            ' Writable Boolean slot in context 4. Id 31 is a separate Boolean slot in context 2.
            Return dataContext.GetLocation(Of Boolean)(AddressOf dataContext.ValueType___Expr21Get, AddressOf dataContext.ValueType___Expr21Set)
        End If
        If (expressionId = 22) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))(AddressOf dataContext.ValueType___Expr22Get, AddressOf dataContext.ValueType___Expr22Set)
        End If
        If (expressionId = 23) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr23Get()
        End If
        If (expressionId = 24) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, true)
            ' Ids 24 and 25 are both writable String slots in context 2, each with its own getter
            ' and setter. Matching signatures do not make them the same slot.
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr24Get, AddressOf dataContext.ValueType___Expr24Set)
        End If
        If (expressionId = 25) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr25Get, AddressOf dataContext.ValueType___Expr25Set)
        End If
        If (expressionId = 26) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr26Get()
        End If
        If (expressionId = 27) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext5 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext5(locations, true)
            ' Another writable ExternalTaskData slot, here in context 5. The same type is also
            ' bound in contexts 3, 6, 8, 9, 10 and 11, and twice in context 2 (ids 62 and 74).
            ' Each has its own id and accessor pair, so changing one does not change the others.
            Return dataContext.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf dataContext.ValueType___Expr27Get, AddressOf dataContext.ValueType___Expr27Set)
        End If
        If (expressionId = 28) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr28Get()
        End If
        If (expressionId = 29) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr29Get()
        End If
        If (expressionId = 30) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr30Get()
        End If
        If (expressionId = 31) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of Boolean)(AddressOf dataContext.ValueType___Expr31Get, AddressOf dataContext.ValueType___Expr31Set)
        End If
        If (expressionId = 32) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr32Get()
        End If
        If (expressionId = 33) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr33Get()
        End If
        If (expressionId = 34) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr34Get()
        End If
        If (expressionId = 35) Then
            ' Context 6 covers ids 35 to 39. The writable ExternalTaskData slot at id 35 is
            ' followed by four reads in the same context.
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext6 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext6(locations, true)
            Return dataContext.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf dataContext.ValueType___Expr35Get, AddressOf dataContext.ValueType___Expr35Set)
        End If
        If (expressionId = 36) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr36Get()
        End If
        If (expressionId = 37) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr37Get()
        End If
        If (expressionId = 38) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr38Get()
        End If
        If (expressionId = 39) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr39Get()
        End If
        If (expressionId = 40) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr40Get()
        End If
        If (expressionId = 41) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr41Get()
        End If
        ' Context 7 is used by ids 42 to 45 and again by id 61. Id 43 is its one writable slot,
        ' of type String.
        If (expressionId = 42) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr42Get()
        End If
        If (expressionId = 43) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext7 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext7(locations, true)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr43Get, AddressOf dataContext.ValueType___Expr43Set)
        End If
        If (expressionId = 44) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr44Get()
        End If
        If (expressionId = 45) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr45Get()
        End If
        If (expressionId = 46) Then
            ' Contexts 8, 9 and 10 follow one layout. Each opens with a writable ExternalTaskData
            ' slot (ids 46, 51, 56), then has three reads, then a writable String slot (ids 50,
            ' 55, 60).
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext8 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext8(locations, true)
            Return dataContext.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf dataContext.ValueType___Expr46Get, AddressOf dataContext.ValueType___Expr46Set)
        End If
        If (expressionId = 47) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr47Get()
        End If
        If (expressionId = 48) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr48Get()
        End If
        If (expressionId = 49) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr49Get()
        End If
        If (expressionId = 50) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext8 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext8(locations, true)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr50Get, AddressOf dataContext.ValueType___Expr50Set)
        End If
        If (expressionId = 51) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext9 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext9(locations, true)
            Return dataContext.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf dataContext.ValueType___Expr51Get, AddressOf dataContext.ValueType___Expr51Set)
        End If
        If (expressionId = 52) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr52Get()
        End If
        If (expressionId = 53) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr53Get()
        End If
        If (expressionId = 54) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr54Get()
        End If
        If (expressionId = 55) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext9 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext9(locations, true)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr55Get, AddressOf dataContext.ValueType___Expr55Set)
        End If
        If (expressionId = 56) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext10 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext10(locations, true)
            Return dataContext.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf dataContext.ValueType___Expr56Get, AddressOf dataContext.ValueType___Expr56Set)
        End If
        If (expressionId = 57) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr57Get()
        End If
        If (expressionId = 58) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr58Get()
        End If
        If (expressionId = 59) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr59Get()
        End If
        If (expressionId = 60) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext10 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext10(locations, true)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr60Get, AddressOf dataContext.ValueType___Expr60Set)
        End If
        ' Id 61 goes back to context 7 after contexts 8 to 10, so branches are not grouped by
        ' context. The context type, not the position of the branch, decides which variables the
        ' expression sees.
        If (expressionId = 61) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr61Get()
        End If
        ' Ids 62 and 74 both bind ExternalTaskData in context 2, the context used by most
        ' branches. Each has its own accessors, and each is followed by reads in context 2.
        If (expressionId = 62) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf dataContext.ValueType___Expr62Get, AddressOf dataContext.ValueType___Expr62Set)
        End If
        If (expressionId = 63) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr63Get()
        End If
        If (expressionId = 64) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr64Get()
        End If
        If (expressionId = 65) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr65Get()
        End If
        If (expressionId = 66) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr66Get()
        End If
        If (expressionId = 67) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr67Get()
        End If
        If (expressionId = 68) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr68Get()
        End If
        If (expressionId = 69) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr69Get()
        End If
        If (expressionId = 70) Then
            ' Context 11 is used only by ids 70 to 73. The writable ExternalTaskData slot at id 70
            ' is followed by three reads.
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext11 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext11(locations, true)
            Return dataContext.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf dataContext.ValueType___Expr70Get, AddressOf dataContext.ValueType___Expr70Set)
        End If
        If (expressionId = 71) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr71Get()
        End If
        If (expressionId = 72) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr72Get()
        End If
        If (expressionId = 73) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr73Get()
        End If
        If (expressionId = 74) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf dataContext.ValueType___Expr74Get, AddressOf dataContext.ValueType___Expr74Set)
        End If
        If (expressionId = 75) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr75Get()
        End If
        If (expressionId = 76) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr76Get()
        End If
        If (expressionId = 77) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr77Get()
        End If
        If (expressionId = 78) Then
            ' Writable slot for the created validation action over the Invoices bundle, in context
            ' 12. Ids 79 to 83 read in that same context. This is the only branch typed
            ' CreatedValidationAction.
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext12 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext12(locations, true)
            Return dataContext.GetLocation(Of UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation.CreatedValidationAction(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))(AddressOf dataContext.ValueType___Expr78Get, AddressOf dataContext.ValueType___Expr78Set)
        End If
        If (expressionId = 79) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr79Get()
        End If
        If (expressionId = 80) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr80Get()
        End If
        If (expressionId = 81) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr81Get()
        End If
        If (expressionId = 82) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr82Get()
        End If
        If (expressionId = 83) Then
            Dim dataContext As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr83Get()
        End If
        ' Reached only when expressionId is outside 0 to 83.
        Return Nothing
    End Function
    
    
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
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext0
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
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext0_ForReadOnly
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
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext1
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

    ''' <summary>
    ''' Read-only typed view of the five trigger event variables: UiPathEvent,
    ''' UiPathEventObjectType, UiPathEventConnector, UiPathAdditionalEventData and
    ''' UiPathEventObjectId. Each property reads one slot from the location list at a fixed index
    ''' plus locationsOffset. Rows are only read here, never written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    <System.ComponentModel.BrowsableAttribute(False)>
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext1_ForReadOnly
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
    ''' 26 after the five trigger event slots of the base. Properties read and write through
    ''' GetVariableValue and SetVariableValue at a fixed index plus locationsOffset. The numbered
    ''' __Expr members expose single expressions to the compiled expression root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    <System.ComponentModel.BrowsableAttribute(False)>
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext2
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
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly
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
        
        
        Friend Function __Expr32GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))) = Function() Me.extractedData
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr32Get() As UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)
            Return Me.extractedData
        End Function
        
        Public Function ValueType___Expr32Get() As UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)
            Me.GetValueTypeValues()
            Return Me.__Expr32Get
        End Function
        
        Friend Function __Expr33GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() Me.vendorInCoupa
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr33Get() As String
            Return Me.vendorInCoupa
        End Function
        
        Public Function ValueType___Expr33Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr33Get
        End Function
        
        Friend Function __Expr34GetTree() As System.Linq.Expressions.Expression
            ' validationResult is the Boolean field copy, so the tree reads the field, not a slot.
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of Boolean)) = Function() Not Me.validationResult
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr34Get() As Boolean
            Return Not Me.validationResult
        End Function
        
        Public Function ValueType___Expr34Get() As Boolean
            Me.GetValueTypeValues()
            Return Me.__Expr34Get
        End Function
        
        Friend Function __Expr40GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() String.Format("Invoice {0} from {1} sent for approval", Me.extractedData.Data.InvoiceNumber, Me.extractedData.Data.VendorName)
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr40Get() As String
            Return String.Format("Invoice {0} from {1} sent for approval", Me.extractedData.Data.InvoiceNumber, Me.extractedData.Data.VendorName)
        End Function
        
        Public Function ValueType___Expr40Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr40Get
        End Function
        
        Friend Function __Expr41GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() String.Format("Invoice {0} from {1}, total {2}, goes to approval.", Me.extractedData.Data.InvoiceNumber, Me.extractedData.Data.VendorName, Me.extractedData.Data.TotalAmount)
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr41Get() As String
            Return String.Format("Invoice {0} from {1}, total {2}, goes to approval.", Me.extractedData.Data.InvoiceNumber, Me.extractedData.Data.VendorName, Me.extractedData.Data.TotalAmount)
        End Function
        
        Public Function ValueType___Expr41Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr41Get
        End Function
        
        Friend Function __Expr63GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() String.Format("Two-way match of invoice {0} from {1}, total {2}", Me.extractedData.Data.InvoiceNumber, Me.extractedData.Data.VendorName, Me.extractedData.Data.TotalAmount)
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr63Get() As String
            Return String.Format("Two-way match of invoice {0} from {1}, total {2}", Me.extractedData.Data.InvoiceNumber, Me.extractedData.Data.VendorName, Me.extractedData.Data.TotalAmount)
        End Function
        
        Public Function ValueType___Expr63Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr63Get
        End Function
        
        Friend Function __Expr64GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of Long)) = Function() Me.taskObjectOutput_2.Id.Value
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr64Get() As Long
            ' Throws when the task is Nothing or has no Id yet.
            Return Me.taskObjectOutput_2.Id.Value
        End Function
        
        Public Function ValueType___Expr64Get() As Long
            Me.GetValueTypeValues()
            Return Me.__Expr64Get
        End Function
        
        Friend Function __Expr65GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of Long)) = Function() Me.taskObjectOutput_2.Id.Value
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr65Get() As Long
            Return Me.taskObjectOutput_2.Id.Value
        End Function
        
        Public Function ValueType___Expr65Get() As Long
            Me.GetValueTypeValues()
            Return Me.__Expr65Get
        End Function
        
        Friend Function __Expr66GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) = Function() Me.taskObjectOutput_2
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr66Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Return Me.taskObjectOutput_2
        End Function
        
        Public Function ValueType___Expr66Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Me.GetValueTypeValues()
            Return Me.__Expr66Get
        End Function
        
        Friend Function __Expr67GetTree() As System.Linq.Expressions.Expression
            ' Both operands are Boolean field copies; OrElse short-circuits as in the text.
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of Boolean)) = Function() Me.discrepanciesIdentified OrElse Not Me.validationResult
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr67Get() As Boolean
            Return Me.discrepanciesIdentified OrElse Not Me.validationResult
        End Function
        
        Public Function ValueType___Expr67Get() As Boolean
            Me.GetValueTypeValues()
            Return Me.__Expr67Get
        End Function
        
        Friend Function __Expr68GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() String.Format("Discrepancies in invoice {0}", Me.extractedData.Data.InvoiceNumber)
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr68Get() As String
            Return String.Format("Discrepancies in invoice {0}", Me.extractedData.Data.InvoiceNumber)
        End Function
        
        Public Function ValueType___Expr68Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr68Get
        End Function
        
        Friend Function __Expr69GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() String.Format("Invoice {0} from {1}, total {2}, does not match the vendor data in Coupa ({3}).", Me.extractedData.Data.InvoiceNumber, Me.extractedData.Data.VendorName, Me.extractedData.Data.TotalAmount, Me.vendorInCoupa)
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr69Get() As String
            Return String.Format("Invoice {0} from {1}, total {2}, does not match the vendor data in Coupa ({3}).", Me.extractedData.Data.InvoiceNumber, Me.extractedData.Data.VendorName, Me.extractedData.Data.TotalAmount, Me.vendorInCoupa)
        End Function
        
        Public Function ValueType___Expr69Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr69Get
        End Function
        
        Friend Function __Expr75GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of Long)) = Function() Me.taskObjectOutput_4.Id.Value
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr75Get() As Long
            Return Me.taskObjectOutput_4.Id.Value
        End Function
        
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
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext3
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
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly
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
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly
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

        Friend Overloads Function __Expr18GetTree() As System.Linq.Expressions.Expression
            ' FirstOrDefault and ToLocalResource are extension calls, so the tree holds them as
            ' static method calls on the attachments array.
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Platform.ResourceHandling.ILocalResource)) = Function() Me.attachments.FirstOrDefault.ToLocalResource
            Return MyBase.RewriteExpressionTree(tree)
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
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext5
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
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly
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

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Keeps this level's copy and hands the same value down, so every level reads its
            ' fixed slots from one shift.
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr35GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) = Function() Me.taskObjectOutput
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr35Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Return Me.taskObjectOutput
        End Function
        
        Public Function ValueType___Expr35Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Me.GetValueTypeValues()
            Return Me.__Expr35Get
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr35Set(ByVal value As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            Me.taskObjectOutput = value
        End Sub
        
        Public Sub ValueType___Expr35Set(ByVal value As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            Me.GetValueTypeValues()
            Me.__Expr35Set(value)
            Me.SetValueTypeValues()
        End Sub
        
        ''' <summary>
        ''' True only when slot 27 of the last 28 references is validationTask, with its exact type,
        ''' and the base layout matches at the same offset.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 28)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 28)
            End If
            Main_AP_InvoiceProcessing_Expressions_TypedDataContext6.expectedLocationsCount = 28
            If ((locationReferences((offset + 27)).Name <> "validationTask") OrElse (locationReferences((offset + 27)).Type IsNot GetType(UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation.CreatedValidationAction(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)))) Then
                Return False
            End If
            ' The base checks its own slots at this same offset, without recounting.
            Return Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-only counterpart of TypedDataContext6: validationTask at slot 27 can be read but not
    ''' assigned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly
        Inherits Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property validationTask() As UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation.CreatedValidationAction(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)
            Get
                Return CType(Me.GetVariableValue((27 + Me.locationsOffset)),UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation.CreatedValidationAction(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Keeps this level's copy and hands the same value down, so every level reads its
            ' fixed slots from one shift.
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr36GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() String.Format("Vendor {0} of invoice {1} does not match Coupa vendor {2}", Me.extractedData.Data.VendorName, Me.extractedData.Data.InvoiceNumber, Me.vendorInCoupa)
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr36Get() As String
            Return String.Format("Vendor {0} of invoice {1} does not match Coupa vendor {2}", Me.extractedData.Data.VendorName, Me.extractedData.Data.InvoiceNumber, Me.vendorInCoupa)
        End Function
        
        Public Function ValueType___Expr36Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr36Get
        End Function
        
        Friend Function __Expr37GetTree() As System.Linq.Expressions.Expression
            ' Throws when taskObjectOutput is Nothing or has no Id yet.
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of Long)) = Function() Me.taskObjectOutput.Id.Value
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr37Get() As Long
            Return Me.taskObjectOutput.Id.Value
        End Function
        
        Public Function ValueType___Expr37Get() As Long
            Me.GetValueTypeValues()
            Return Me.__Expr37Get
        End Function
        
        Friend Function __Expr38GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of Long)) = Function() Me.taskObjectOutput.Id.Value
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr38Get() As Long
            Return Me.taskObjectOutput.Id.Value
        End Function
        
        Public Function ValueType___Expr38Get() As Long
            Me.GetValueTypeValues()
            Return Me.__Expr38Get
        End Function
        
        Friend Function __Expr39GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) = Function() Me.taskObjectOutput
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr39Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Return Me.taskObjectOutput
        End Function
        
        Public Function ValueType___Expr39Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Me.GetValueTypeValues()
            Return Me.__Expr39Get
        End Function
        
        ''' <summary>
        ''' True only when slot 27 of the last 28 references is validationTask, with its exact type,
        ''' and the base layout matches at the same offset.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 28)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 28)
            End If
            Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly.expectedLocationsCount = 28
            If ((locationReferences((offset + 27)).Name <> "validationTask") OrElse (locationReferences((offset + 27)).Type IsNot GetType(UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation.CreatedValidationAction(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices)))) Then
                Return False
            End If
            ' The base checks its own slots at this same offset, without recounting.
            Return Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Writable context of the approval routing scope: approvalLevel at slot 27, on top of the 27
    ''' root slots. TypedDataContext8, 9 and 10 build on it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext7
        Inherits Main_AP_InvoiceProcessing_Expressions_TypedDataContext2
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' Validate on this class must have run first: it sets expectedLocationsCount,
                ' and this scope's variables are the last expectedLocationsCount locations.
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext7.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext7.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected Property approvalLevel() As String
            Get
                Return CType(Me.GetVariableValue((27 + Me.locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((27 + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Keeps this level's copy and hands the same value down, so every level reads its
            ' fixed slots from one shift.
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr43GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() Me.approvalLevel
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr43Get() As String
            Return Me.approvalLevel
        End Function
        
        Public Function ValueType___Expr43Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr43Get
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr43Set(ByVal value As String)
            Me.approvalLevel = value
        End Sub
        
        Public Sub ValueType___Expr43Set(ByVal value As String)
            Me.GetValueTypeValues()
            Me.__Expr43Set(value)
            Me.SetValueTypeValues()
        End Sub
        
        ''' <summary>
        ''' True only when slot 27 of the last 28 references is approvalLevel, with its exact type,
        ''' and the base layout matches at the same offset.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 28)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 28)
            End If
            Main_AP_InvoiceProcessing_Expressions_TypedDataContext7.expectedLocationsCount = 28
            If ((locationReferences((offset + 27)).Name <> "approvalLevel") OrElse (locationReferences((offset + 27)).Type IsNot GetType(String))) Then
                Return False
            End If
            ' The base checks its own slots at this same offset, without recounting.
            Return Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.Validate(locationReferences, False, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only counterpart of TypedDataContext7.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly
        Inherits Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property approvalLevel() As String
            Get
                Return CType(Me.GetVariableValue((27 + Me.locationsOffset)),String)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Keeps this level's copy and hands the same value down, so every level reads its
            ' fixed slots from one shift.
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr42GetTree() As System.Linq.Expressions.Expression
            ' A missing TotalAmount field routes to Finance; an empty amount counts as 0.
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() If(Me.extractedData.Data.TotalAmount Is Nothing OrElse Me.extractedData.Data.TotalAmount.Value.GetValueOrDefault() >= 10000, "Finance", If(Me.extractedData.Data.TotalAmount.Value.GetValueOrDefault() >= 1000, "HR", "Simple"))
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr42Get() As String
            Return If(Me.extractedData.Data.TotalAmount Is Nothing OrElse Me.extractedData.Data.TotalAmount.Value.GetValueOrDefault() >= 10000, "Finance", If(Me.extractedData.Data.TotalAmount.Value.GetValueOrDefault() >= 1000, "HR", "Simple"))
        End Function
        
        Public Function ValueType___Expr42Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr42Get
        End Function
        
        Friend Function __Expr44GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of Boolean)) = Function() Me.approvalLevel <> "Finance"
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr44Get() As Boolean
            Return Me.approvalLevel <> "Finance"
        End Function
        
        Public Function ValueType___Expr44Get() As Boolean
            Me.GetValueTypeValues()
            Return Me.__Expr44Get
        End Function
        
        Friend Function __Expr45GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of Boolean)) = Function() Me.approvalLevel = "HR"
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr45Get() As Boolean
            Return Me.approvalLevel = "HR"
        End Function
        
        Public Function ValueType___Expr45Get() As Boolean
            Me.GetValueTypeValues()
            Return Me.__Expr45Get
        End Function
        
        Friend Function __Expr61GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() "Invoice approval (" & Me.approvalLevel & "): " & Me.approvalHR & Me.approvalSimple & Me.approvalFinance
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr61Get() As String
            Return "Invoice approval (" & Me.approvalLevel & "): " & Me.approvalHR & Me.approvalSimple & Me.approvalFinance
        End Function
        
        Public Function ValueType___Expr61Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr61Get
        End Function
        
        ''' <summary>
        ''' True only when slot 27 of the last 28 references is approvalLevel, with its exact type,
        ''' and the base layout matches at the same offset.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 28)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 28)
            End If
            Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly.expectedLocationsCount = 28
            If ((locationReferences((offset + 27)).Name <> "approvalLevel") OrElse (locationReferences((offset + 27)).Type IsNot GetType(String))) Then
                Return False
            End If
            ' The base checks its own slots at this same offset, without recounting.
            Return Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' HR branch of the approval scope: approvalTaskHR at slot 28, after approvalLevel. Id 50
    ''' writes the root variable approvalHR through the inherited property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext8
        Inherits Main_AP_InvoiceProcessing_Expressions_TypedDataContext7
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext8.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext8.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected Property approvalTaskHR() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                Return CType(Me.GetVariableValue((28 + Me.locationsOffset)),UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
            Set
                Me.SetVariableValue((28 + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Keeps this level's copy and hands the same value down, so every level reads its
            ' fixed slots from one shift.
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr46GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) = Function() Me.approvalTaskHR
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr46Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Return Me.approvalTaskHR
        End Function
        
        Public Function ValueType___Expr46Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Me.GetValueTypeValues()
            Return Me.__Expr46Get
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr46Set(ByVal value As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            Me.approvalTaskHR = value
        End Sub
        
        Public Sub ValueType___Expr46Set(ByVal value As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            Me.GetValueTypeValues()
            Me.__Expr46Set(value)
            Me.SetValueTypeValues()
        End Sub
        
        Friend Function __Expr50GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() Me.approvalHR
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr50Get() As String
            Return Me.approvalHR
        End Function
        
        Public Function ValueType___Expr50Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr50Get
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr50Set(ByVal value As String)
            Me.approvalHR = value
        End Sub
        
        Public Sub ValueType___Expr50Set(ByVal value As String)
            Me.GetValueTypeValues()
            Me.__Expr50Set(value)
            Me.SetValueTypeValues()
        End Sub
        
        ''' <summary>
        ''' True only when slot 28 of the last 29 references is approvalTaskHR, with its exact type,
        ''' and the base layout matches at the same offset.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 29)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 29)
            End If
            Main_AP_InvoiceProcessing_Expressions_TypedDataContext8.expectedLocationsCount = 29
            If ((locationReferences((offset + 28)).Name <> "approvalTaskHR") OrElse (locationReferences((offset + 28)).Type IsNot GetType(UiPath.Persistence.Activities.ExternalTask.ExternalTaskData))) Then
                Return False
            End If
            ' The base checks its own slots at this same offset, without recounting.
            Return Main_AP_InvoiceProcessing_Expressions_TypedDataContext7.Validate(locationReferences, False, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only counterpart of TypedDataContext8.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly
        Inherits Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property approvalTaskHR() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                Return CType(Me.GetVariableValue((28 + Me.locationsOffset)),UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Keeps this level's copy and hands the same value down, so every level reads its
            ' fixed slots from one shift.
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr47GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() String.Format("HR approval of invoice {0} from {1}, total {2}", Me.extractedData.Data.InvoiceNumber, Me.extractedData.Data.VendorName, Me.extractedData.Data.TotalAmount)
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr47Get() As String
            Return String.Format("HR approval of invoice {0} from {1}, total {2}", Me.extractedData.Data.InvoiceNumber, Me.extractedData.Data.VendorName, Me.extractedData.Data.TotalAmount)
        End Function
        
        Public Function ValueType___Expr47Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr47Get
        End Function
        
        Friend Function __Expr48GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of Long)) = Function() Me.approvalTaskHR.Id.Value
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr48Get() As Long
            Return Me.approvalTaskHR.Id.Value
        End Function
        
        Public Function ValueType___Expr48Get() As Long
            Me.GetValueTypeValues()
            Return Me.__Expr48Get
        End Function
        
        Friend Function __Expr49GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) = Function() Me.approvalTaskHR
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr49Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Return Me.approvalTaskHR
        End Function
        
        Public Function ValueType___Expr49Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Me.GetValueTypeValues()
            Return Me.__Expr49Get
        End Function
        
        ''' <summary>
        ''' True only when slot 28 of the last 29 references is approvalTaskHR, with its exact type,
        ''' and the base layout matches at the same offset.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 29)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 29)
            End If
            Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly.expectedLocationsCount = 29
            If ((locationReferences((offset + 28)).Name <> "approvalTaskHR") OrElse (locationReferences((offset + 28)).Type IsNot GetType(UiPath.Persistence.Activities.ExternalTask.ExternalTaskData))) Then
                Return False
            End If
            ' The base checks its own slots at this same offset, without recounting.
            Return Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Simple branch of the approval scope: approvalTaskSimple at slot 28. Id 55 writes the root
    ''' variable approvalSimple.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext9
        Inherits Main_AP_InvoiceProcessing_Expressions_TypedDataContext7
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext9.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext9.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected Property approvalTaskSimple() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                Return CType(Me.GetVariableValue((28 + Me.locationsOffset)),UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
            Set
                Me.SetVariableValue((28 + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Keeps this level's copy and hands the same value down, so every level reads its
            ' fixed slots from one shift.
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr51GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) = Function() Me.approvalTaskSimple
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr51Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Return Me.approvalTaskSimple
        End Function
        
        Public Function ValueType___Expr51Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Me.GetValueTypeValues()
            Return Me.__Expr51Get
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr51Set(ByVal value As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            Me.approvalTaskSimple = value
        End Sub
        
        Public Sub ValueType___Expr51Set(ByVal value As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            Me.GetValueTypeValues()
            Me.__Expr51Set(value)
            Me.SetValueTypeValues()
        End Sub
        
        Friend Function __Expr55GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() Me.approvalSimple
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr55Get() As String
            Return Me.approvalSimple
        End Function
        
        Public Function ValueType___Expr55Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr55Get
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr55Set(ByVal value As String)
            Me.approvalSimple = value
        End Sub
        
        Public Sub ValueType___Expr55Set(ByVal value As String)
            Me.GetValueTypeValues()
            Me.__Expr55Set(value)
            Me.SetValueTypeValues()
        End Sub
        
        ''' <summary>
        ''' True only when slot 28 of the last 29 references is approvalTaskSimple, with its exact type,
        ''' and the base layout matches at the same offset.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 29)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 29)
            End If
            Main_AP_InvoiceProcessing_Expressions_TypedDataContext9.expectedLocationsCount = 29
            If ((locationReferences((offset + 28)).Name <> "approvalTaskSimple") OrElse (locationReferences((offset + 28)).Type IsNot GetType(UiPath.Persistence.Activities.ExternalTask.ExternalTaskData))) Then
                Return False
            End If
            ' The base checks its own slots at this same offset, without recounting.
            Return Main_AP_InvoiceProcessing_Expressions_TypedDataContext7.Validate(locationReferences, False, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only counterpart of TypedDataContext9.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly
        Inherits Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property approvalTaskSimple() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                Return CType(Me.GetVariableValue((28 + Me.locationsOffset)),UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Keeps this level's copy and hands the same value down, so every level reads its
            ' fixed slots from one shift.
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr52GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() String.Format("Approval of invoice {0} from {1}, total {2}", Me.extractedData.Data.InvoiceNumber, Me.extractedData.Data.VendorName, Me.extractedData.Data.TotalAmount)
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr52Get() As String
            Return String.Format("Approval of invoice {0} from {1}, total {2}", Me.extractedData.Data.InvoiceNumber, Me.extractedData.Data.VendorName, Me.extractedData.Data.TotalAmount)
        End Function
        
        Public Function ValueType___Expr52Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr52Get
        End Function
        
        Friend Function __Expr53GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of Long)) = Function() Me.approvalTaskSimple.Id.Value
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr53Get() As Long
            Return Me.approvalTaskSimple.Id.Value
        End Function
        
        Public Function ValueType___Expr53Get() As Long
            Me.GetValueTypeValues()
            Return Me.__Expr53Get
        End Function
        
        Friend Function __Expr54GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) = Function() Me.approvalTaskSimple
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr54Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Return Me.approvalTaskSimple
        End Function
        
        Public Function ValueType___Expr54Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Me.GetValueTypeValues()
            Return Me.__Expr54Get
        End Function
        
        ''' <summary>
        ''' True only when slot 28 of the last 29 references is approvalTaskSimple, with its exact type,
        ''' and the base layout matches at the same offset.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 29)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 29)
            End If
            Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly.expectedLocationsCount = 29
            If ((locationReferences((offset + 28)).Name <> "approvalTaskSimple") OrElse (locationReferences((offset + 28)).Type IsNot GetType(UiPath.Persistence.Activities.ExternalTask.ExternalTaskData))) Then
                Return False
            End If
            ' The base checks its own slots at this same offset, without recounting.
            Return Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Finance branch of the approval scope: approvalTaskFinance at slot 28. Id 60 writes the root
    ''' variable approvalFinance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext10
        Inherits Main_AP_InvoiceProcessing_Expressions_TypedDataContext7
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext10.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext10.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected Property approvalTaskFinance() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                Return CType(Me.GetVariableValue((28 + Me.locationsOffset)),UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
            Set
                Me.SetVariableValue((28 + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Keeps this level's copy and hands the same value down, so every level reads its
            ' fixed slots from one shift.
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr56GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) = Function() Me.approvalTaskFinance
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr56Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Return Me.approvalTaskFinance
        End Function
        
        Public Function ValueType___Expr56Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Me.GetValueTypeValues()
            Return Me.__Expr56Get
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr56Set(ByVal value As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            Me.approvalTaskFinance = value
        End Sub
        
        Public Sub ValueType___Expr56Set(ByVal value As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            Me.GetValueTypeValues()
            Me.__Expr56Set(value)
            Me.SetValueTypeValues()
        End Sub
        
        Friend Function __Expr60GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() Me.approvalFinance
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr60Get() As String
            Return Me.approvalFinance
        End Function
        
        Public Function ValueType___Expr60Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr60Get
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr60Set(ByVal value As String)
            Me.approvalFinance = value
        End Sub
        
        Public Sub ValueType___Expr60Set(ByVal value As String)
            Me.GetValueTypeValues()
            Me.__Expr60Set(value)
            Me.SetValueTypeValues()
        End Sub
        
        ''' <summary>
        ''' True only when slot 28 of the last 29 references is approvalTaskFinance, with its exact type,
        ''' and the base layout matches at the same offset.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 29)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 29)
            End If
            Main_AP_InvoiceProcessing_Expressions_TypedDataContext10.expectedLocationsCount = 29
            If ((locationReferences((offset + 28)).Name <> "approvalTaskFinance") OrElse (locationReferences((offset + 28)).Type IsNot GetType(UiPath.Persistence.Activities.ExternalTask.ExternalTaskData))) Then
                Return False
            End If
            ' The base checks its own slots at this same offset, without recounting.
            Return Main_AP_InvoiceProcessing_Expressions_TypedDataContext7.Validate(locationReferences, False, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only counterpart of TypedDataContext10.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly
        Inherits Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property approvalTaskFinance() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                Return CType(Me.GetVariableValue((28 + Me.locationsOffset)),UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Keeps this level's copy and hands the same value down, so every level reads its
            ' fixed slots from one shift.
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr57GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() String.Format("Finance approval of invoice {0} from {1}, total {2}", Me.extractedData.Data.InvoiceNumber, Me.extractedData.Data.VendorName, Me.extractedData.Data.TotalAmount)
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr57Get() As String
            Return String.Format("Finance approval of invoice {0} from {1}, total {2}", Me.extractedData.Data.InvoiceNumber, Me.extractedData.Data.VendorName, Me.extractedData.Data.TotalAmount)
        End Function
        
        Public Function ValueType___Expr57Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr57Get
        End Function
        
        Friend Function __Expr58GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of Long)) = Function() Me.approvalTaskFinance.Id.Value
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr58Get() As Long
            Return Me.approvalTaskFinance.Id.Value
        End Function
        
        Public Function ValueType___Expr58Get() As Long
            Me.GetValueTypeValues()
            Return Me.__Expr58Get
        End Function
        
        Friend Function __Expr59GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) = Function() Me.approvalTaskFinance
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr59Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Return Me.approvalTaskFinance
        End Function
        
        Public Function ValueType___Expr59Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Me.GetValueTypeValues()
            Return Me.__Expr59Get
        End Function
        
        ''' <summary>
        ''' True only when slot 28 of the last 29 references is approvalTaskFinance, with its exact type,
        ''' and the base layout matches at the same offset.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 29)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 29)
            End If
            Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly.expectedLocationsCount = 29
            If ((locationReferences((offset + 28)).Name <> "approvalTaskFinance") OrElse (locationReferences((offset + 28)).Type IsNot GetType(UiPath.Persistence.Activities.ExternalTask.ExternalTaskData))) Then
                Return False
            End If
            ' The base checks its own slots at this same offset, without recounting.
            Return Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Writable context of the discrepancy scope: discrepanciesOutput at slot 27.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext11
        Inherits Main_AP_InvoiceProcessing_Expressions_TypedDataContext2
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext11.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext11.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected Property discrepanciesOutput() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                Return CType(Me.GetVariableValue((27 + Me.locationsOffset)),UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
            Set
                Me.SetVariableValue((27 + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Keeps this level's copy and hands the same value down, so every level reads its
            ' fixed slots from one shift.
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr70GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)) = Function() Me.discrepanciesOutput
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr70Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Return Me.discrepanciesOutput
        End Function
        
        Public Function ValueType___Expr70Get() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Me.GetValueTypeValues()
            Return Me.__Expr70Get
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr70Set(ByVal value As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            Me.discrepanciesOutput = value
        End Sub
        
        Public Sub ValueType___Expr70Set(ByVal value As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            Me.GetValueTypeValues()
            Me.__Expr70Set(value)
            Me.SetValueTypeValues()
        End Sub
        
        ''' <summary>
        ''' True only when slot 27 of the last 28 references is discrepanciesOutput, with its exact type,
        ''' and the base layout matches at the same offset.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 28)) Then
                Return False
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 28)
            End If
            Main_AP_InvoiceProcessing_Expressions_TypedDataContext11.expectedLocationsCount = 28
            If ((locationReferences((offset + 27)).Name <> "discrepanciesOutput") OrElse (locationReferences((offset + 27)).Type IsNot GetType(UiPath.Persistence.Activities.ExternalTask.ExternalTaskData))) Then
                Return False
            End If
            ' The base checks its own slots at this same offset, without recounting.
            Return Main_AP_InvoiceProcessing_Expressions_TypedDataContext2.Validate(locationReferences, False, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only context of the discrepancy scope: discrepanciesOutput at slot 27 can be read but
    ''' not assigned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly
        Inherits Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly
        
        Private locationsOffset As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property discrepanciesOutput() As UiPath.Persistence.Activities.ExternalTask.ExternalTaskData
            Get
                Return CType(Me.GetVariableValue((27 + Me.locationsOffset)),UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Keeps this level's copy and hands the same value down, so every level reads its
            ' fixed slots from one shift.
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr71GetTree() As System.Linq.Expressions.Expression
            Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() String.Format("Resolve discrepancies of invoice {0} from {1}", Me.extractedData.Data.InvoiceNumber, Me.extractedData.Data.VendorName)
            Return MyBase.RewriteExpressionTree(tree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr71Get() As String
            Return String.Format("Resolve discrepancies of invoice {0} from {1}", Me.extractedData.Data.InvoiceNumber, Me.extractedData.Data.VendorName)
        End Function
        
        Public Function ValueType___Expr71Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr71Get
        End Function
        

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
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext12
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
    Partial Private Class Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly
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
