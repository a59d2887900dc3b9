Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements
Imports System.Activities.Validation
Imports System.Activities.XamlIntegration
Imports System.CodeDom
Imports System.ComponentModel
Imports System.Windows.Markup
Imports Microsoft.VisualBasic.CompilerServices
Imports UiPath.Orchestrator.Client.Models
Imports System.Net.Mail
Imports UiPath.Platform.ResourceHandling

Namespace Namespace_c8d3
Partial Public Class Main_AP_InvoiceProcessing_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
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
            Dim c2 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return c2.ValueType___Expr0Get()
        End If
        If (expressionId = 1) Then
            Dim c3 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return c3.ValueType___Expr1Get()
        End If
        If (expressionId = 2) Then
            Dim c4 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return c4.ValueType___Expr2Get()
        End If
        If (expressionId = 3) Then
            Dim c5 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return c5.ValueType___Expr3Get()
        End If
        If (expressionId = 4) Then
            Dim c6 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, true)
            ' Writable slot typed O365DriveRemoteItem. A step stores into it through
            ' ValueType___Expr4Set and reads it back through ValueType___Expr4Get.
            Return c6.GetLocation(Of UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem)(AddressOf c6.ValueType___Expr4Get, AddressOf c6.ValueType___Expr4Set)
        End If
        If (expressionId = 5) Then
            Dim c7 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return c7.ValueType___Expr5Get()
        End If
        If (expressionId = 6) Then
            Dim c8 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, true)
            ' Writable slot for extracted invoice data, typed IDocumentData over the Invoices
            ' bundle. Id 22 binds a slot of the same type in the same context, but through its own
            ' getter and setter, so the two ids cannot be swapped.
            Return c8.GetLocation(Of UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))(AddressOf c8.ValueType___Expr6Get, AddressOf c8.ValueType___Expr6Set)
        End If
        If (expressionId = 7) Then
            Dim c9 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return c9.ValueType___Expr7Get()
        End If
        If (expressionId = 8) Then
            Dim c10 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, true)
            ' Writable ILocalResource slot in context 2. Id 19 binds a slot of the same type in
            ' context 4. The two are reached through different contexts and are not
            ' interchangeable.
            Return c10.GetLocation(Of UiPath.Platform.ResourceHandling.ILocalResource)(AddressOf c10.ValueType___Expr8Get, AddressOf c10.ValueType___Expr8Set)
        End If
        If (expressionId = 9) Then
            Dim c11 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return c11.ValueType___Expr9Get()
        End If
        If (expressionId = 10) Then
            Dim c12 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return c12.ValueType___Expr10Get()
        End If
        If (expressionId = 11) Then
            ' Context 3 is used only by ids 11 to 14. Id 11 binds a writable ExternalTaskData
            ' slot, and ids 12 to 14 read within that same context.
            Dim c13 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext3 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext3(locations, true)
            Return c13.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf c13.ValueType___Expr11Get, AddressOf c13.ValueType___Expr11Set)
        End If
        If (expressionId = 12) Then
            Dim c14 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return c14.ValueType___Expr12Get()
        End If
        If (expressionId = 13) Then
            Dim c15 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return c15.ValueType___Expr13Get()
        End If
        If (expressionId = 14) Then
            Dim c16 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return c16.ValueType___Expr14Get()
        End If
        If (expressionId = 15) Then
            Dim c17 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, true)
            ' Writable Office365Message slot in context 2.
            Return c17.GetLocation(Of UiPath.MicrosoftOffice365.Models.Office365Message)(AddressOf c17.ValueType___Expr15Get, AddressOf c17.ValueType___Expr15Set)
        End If
        ' Context 4 covers ids 16 to 21. Reads and writable slots alternate here, so the branch
        ' shape must stay paired with its id.
        If (expressionId = 16) Then
            Dim c18 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly(locations, true)
            Return c18.ValueType___Expr16Get()
        End If
        If (expressionId = 17) Then
            Dim c19 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4(locations, true)
            ' Writable slot holding an array of O365AttachmentLocalItem. The Location covers the
            ' whole array, so a write through it replaces the array reference rather than adding
            ' one item.
            Return c19.GetLocation(Of UiPath.MicrosoftOffice365.Mail.Models.O365AttachmentLocalItem())(AddressOf c19.ValueType___Expr17Get, AddressOf c19.ValueType___Expr17Set)
        End If
        If (expressionId = 18) Then
            Dim c20 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly(locations, true)
            Return c20.ValueType___Expr18Get()
        End If
        If (expressionId = 19) Then
            Dim c21 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4(locations, true)
            Return c21.GetLocation(Of UiPath.Platform.ResourceHandling.ILocalResource)(AddressOf c21.ValueType___Expr19Get, AddressOf c21.ValueType___Expr19Set)
        End If
        If (expressionId = 20) Then
            Dim c22 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4_ForReadOnly(locations, true)
            Return c22.ValueType___Expr20Get()
        End If
        If (expressionId = 21) Then
            Dim c23 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext4(locations, true)
            ' Writable Boolean slot in context 4. Id 31 is a separate Boolean slot in context 2.
            Return c23.GetLocation(Of Boolean)(AddressOf c23.ValueType___Expr21Get, AddressOf c23.ValueType___Expr21Set)
        End If
        If (expressionId = 22) Then
            Dim c24 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, true)
            Return c24.GetLocation(Of UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))(AddressOf c24.ValueType___Expr22Get, AddressOf c24.ValueType___Expr22Set)
        End If
        If (expressionId = 23) Then
            Dim c25 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return c25.ValueType___Expr23Get()
        End If
        If (expressionId = 24) Then
            Dim c26 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, true)
            ' Ids 24 and 25 are both writable String slots in context 2, each with its own getter
            ' and setter. Matching signatures do not make them the same slot.
            Return c26.GetLocation(Of String)(AddressOf c26.ValueType___Expr24Get, AddressOf c26.ValueType___Expr24Set)
        End If
        If (expressionId = 25) Then
            Dim c27 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, true)
            Return c27.GetLocation(Of String)(AddressOf c27.ValueType___Expr25Get, AddressOf c27.ValueType___Expr25Set)
        End If
        If (expressionId = 26) Then
            Dim c28 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return c28.ValueType___Expr26Get()
        End If
        If (expressionId = 27) Then
            Dim c29 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext5 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext5(locations, true)
            ' Another writable ExternalTaskData slot, here in context 5. The same type is also
            ' bound in contexts 3, 6, 8, 9, 10 and 11, and twice in context 2 (ids 62 and 74).
            ' Each has its own id and accessor pair, so changing one does not change the others.
            Return c29.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf c29.ValueType___Expr27Get, AddressOf c29.ValueType___Expr27Set)
        End If
        If (expressionId = 28) Then
            Dim c30 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return c30.ValueType___Expr28Get()
        End If
        If (expressionId = 29) Then
            Dim c31 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return c31.ValueType___Expr29Get()
        End If
        If (expressionId = 30) Then
            Dim c32 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return c32.ValueType___Expr30Get()
        End If
        If (expressionId = 31) Then
            Dim c33 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, true)
            Return c33.GetLocation(Of Boolean)(AddressOf c33.ValueType___Expr31Get, AddressOf c33.ValueType___Expr31Set)
        End If
        If (expressionId = 32) Then
            Dim c34 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return c34.ValueType___Expr32Get()
        End If
        If (expressionId = 33) Then
            Dim c35 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return c35.ValueType___Expr33Get()
        End If
        If (expressionId = 34) Then
            Dim c36 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return c36.ValueType___Expr34Get()
        End If
        If (expressionId = 35) Then
            ' Context 6 covers ids 35 to 39. The writable ExternalTaskData slot at id 35 is
            ' followed by four reads in the same context.
            Dim c37 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext6 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext6(locations, true)
            Return c37.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf c37.ValueType___Expr35Get, AddressOf c37.ValueType___Expr35Set)
        End If
        If (expressionId = 36) Then
            Dim c38 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return c38.ValueType___Expr36Get()
        End If
        If (expressionId = 37) Then
            Dim c39 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return c39.ValueType___Expr37Get()
        End If
        If (expressionId = 38) Then
            Dim c40 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return c40.ValueType___Expr38Get()
        End If
        If (expressionId = 39) Then
            Dim c41 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return c41.ValueType___Expr39Get()
        End If
        If (expressionId = 40) Then
            Dim c42 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return c42.ValueType___Expr40Get()
        End If
        If (expressionId = 41) Then
            Dim c43 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return c43.ValueType___Expr41Get()
        End If
        ' Context 7 is used by ids 42 to 45 and again by id 61. It is the only numbered context
        ' here with no ExternalTaskData slot. Id 43 is its one writable slot, of type String.
        If (expressionId = 42) Then
            Dim c44 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly(locations, true)
            Return c44.ValueType___Expr42Get()
        End If
        If (expressionId = 43) Then
            Dim c45 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext7 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext7(locations, true)
            Return c45.GetLocation(Of String)(AddressOf c45.ValueType___Expr43Get, AddressOf c45.ValueType___Expr43Set)
        End If
        If (expressionId = 44) Then
            Dim c46 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly(locations, true)
            Return c46.ValueType___Expr44Get()
        End If
        If (expressionId = 45) Then
            Dim c47 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly(locations, true)
            Return c47.ValueType___Expr45Get()
        End If
        If (expressionId = 46) Then
            ' Contexts 8, 9 and 10 follow one layout. Each opens with a writable ExternalTaskData
            ' slot (ids 46, 51, 56), then has three reads, then a writable String slot (ids 50,
            ' 55, 60).
            Dim c48 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext8 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext8(locations, true)
            Return c48.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf c48.ValueType___Expr46Get, AddressOf c48.ValueType___Expr46Set)
        End If
        If (expressionId = 47) Then
            Dim c49 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly(locations, true)
            Return c49.ValueType___Expr47Get()
        End If
        If (expressionId = 48) Then
            Dim c50 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly(locations, true)
            Return c50.ValueType___Expr48Get()
        End If
        If (expressionId = 49) Then
            Dim c51 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext8_ForReadOnly(locations, true)
            Return c51.ValueType___Expr49Get()
        End If
        If (expressionId = 50) Then
            Dim c52 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext8 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext8(locations, true)
            Return c52.GetLocation(Of String)(AddressOf c52.ValueType___Expr50Get, AddressOf c52.ValueType___Expr50Set)
        End If
        If (expressionId = 51) Then
            Dim c53 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext9 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext9(locations, true)
            Return c53.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf c53.ValueType___Expr51Get, AddressOf c53.ValueType___Expr51Set)
        End If
        If (expressionId = 52) Then
            Dim c54 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly(locations, true)
            Return c54.ValueType___Expr52Get()
        End If
        If (expressionId = 53) Then
            Dim c55 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly(locations, true)
            Return c55.ValueType___Expr53Get()
        End If
        If (expressionId = 54) Then
            Dim c56 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext9_ForReadOnly(locations, true)
            Return c56.ValueType___Expr54Get()
        End If
        If (expressionId = 55) Then
            Dim c57 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext9 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext9(locations, true)
            Return c57.GetLocation(Of String)(AddressOf c57.ValueType___Expr55Get, AddressOf c57.ValueType___Expr55Set)
        End If
        If (expressionId = 56) Then
            Dim c58 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext10 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext10(locations, true)
            Return c58.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf c58.ValueType___Expr56Get, AddressOf c58.ValueType___Expr56Set)
        End If
        If (expressionId = 57) Then
            Dim c59 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly(locations, true)
            Return c59.ValueType___Expr57Get()
        End If
        If (expressionId = 58) Then
            Dim c60 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly(locations, true)
            Return c60.ValueType___Expr58Get()
        End If
        If (expressionId = 59) Then
            Dim c61 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext10_ForReadOnly(locations, true)
            Return c61.ValueType___Expr59Get()
        End If
        If (expressionId = 60) Then
            Dim c62 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext10 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext10(locations, true)
            Return c62.GetLocation(Of String)(AddressOf c62.ValueType___Expr60Get, AddressOf c62.ValueType___Expr60Set)
        End If
        ' Id 61 goes back to context 7 after contexts 8 to 10, so branches are not grouped by
        ' context. The context type, not the position of the branch, decides which variables the
        ' expression sees.
        If (expressionId = 61) Then
            Dim c63 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext7_ForReadOnly(locations, true)
            Return c63.ValueType___Expr61Get()
        End If
        ' Ids 62 and 74 both bind ExternalTaskData in context 2, the context used by most
        ' branches. Each has its own accessors, and each is followed by reads in context 2.
        If (expressionId = 62) Then
            Dim c64 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, true)
            Return c64.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf c64.ValueType___Expr62Get, AddressOf c64.ValueType___Expr62Set)
        End If
        If (expressionId = 63) Then
            Dim c65 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return c65.ValueType___Expr63Get()
        End If
        If (expressionId = 64) Then
            Dim c66 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return c66.ValueType___Expr64Get()
        End If
        If (expressionId = 65) Then
            Dim c67 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return c67.ValueType___Expr65Get()
        End If
        If (expressionId = 66) Then
            Dim c68 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return c68.ValueType___Expr66Get()
        End If
        If (expressionId = 67) Then
            Dim c69 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return c69.ValueType___Expr67Get()
        End If
        If (expressionId = 68) Then
            Dim c70 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return c70.ValueType___Expr68Get()
        End If
        If (expressionId = 69) Then
            Dim c71 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return c71.ValueType___Expr69Get()
        End If
        If (expressionId = 70) Then
            ' Context 11 is used only by ids 70 to 73. The writable ExternalTaskData slot at id 70
            ' is followed by three reads.
            Dim c72 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext11 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext11(locations, true)
            Return c72.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf c72.ValueType___Expr70Get, AddressOf c72.ValueType___Expr70Set)
        End If
        If (expressionId = 71) Then
            Dim c73 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly(locations, true)
            Return c73.ValueType___Expr71Get()
        End If
        If (expressionId = 72) Then
            Dim c74 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly(locations, true)
            Return c74.ValueType___Expr72Get()
        End If
        If (expressionId = 73) Then
            Dim c75 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext11_ForReadOnly(locations, true)
            Return c75.ValueType___Expr73Get()
        End If
        If (expressionId = 74) Then
            Dim c76 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2(locations, true)
            Return c76.GetLocation(Of UiPath.Persistence.Activities.ExternalTask.ExternalTaskData)(AddressOf c76.ValueType___Expr74Get, AddressOf c76.ValueType___Expr74Set)
        End If
        If (expressionId = 75) Then
            Dim c77 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return c77.ValueType___Expr75Get()
        End If
        If (expressionId = 76) Then
            Dim c78 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return c78.ValueType___Expr76Get()
        End If
        If (expressionId = 77) Then
            Dim c79 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return c79.ValueType___Expr77Get()
        End If
        If (expressionId = 78) Then
            ' Writable slot for the created validation action over the Invoices bundle, in context
            ' 12. Ids 79 to 83 read in that same context. This is the only branch typed
            ' CreatedValidationAction.
            Dim c80 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext12 = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext12(locations, true)
            Return c80.GetLocation(Of UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation.CreatedValidationAction(Of UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices))(AddressOf c80.ValueType___Expr78Get, AddressOf c80.ValueType___Expr78Set)
        End If
        If (expressionId = 79) Then
            Dim c81 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly(locations, true)
            Return c81.ValueType___Expr79Get()
        End If
        If (expressionId = 80) Then
            Dim c82 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly(locations, true)
            Return c82.ValueType___Expr80Get()
        End If
        If (expressionId = 81) Then
            Dim c83 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly(locations, true)
            Return c83.ValueType___Expr81Get()
        End If
        If (expressionId = 82) Then
            Dim c84 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly(locations, true)
            Return c84.ValueType___Expr82Get()
        End If
        If (expressionId = 83) Then
            Dim c85 As Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly = New Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions.Main_AP_InvoiceProcessing_Expressions_TypedDataContext12_ForReadOnly(locations, true)
            Return c85.ValueType___Expr83Get()
        End If
        ' Reached only when expressionId is outside 0 to 83.
        Return Nothing
    End Function
    
End Class
End Namespace
