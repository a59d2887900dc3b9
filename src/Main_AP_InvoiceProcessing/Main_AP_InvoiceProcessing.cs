/*
 * Builds the top-level accounts-payable workflow in code. The constructor sets empty defaults for
 * the webhook inputs, the expression imports and the assembly list, then leaves the body to
 * GetImplementation until the runtime asks for it. GetImplementation declares every shared
 * variable on one outer sequence and chains the steps in run order. Small static helpers build the
 * VB expressions, the scoped sequences, the create-assign-wait task chains and the workflow-file
 * calls. Data moves between steps only through those named variables and the webhook arguments, so
 * each expression string must name something that is in scope where it runs.
 */
using System.Activities;
using System.Activities.Statements;
using System.Collections.Generic;
using Microsoft.VisualBasic.Activities;
using UiPath.Core;
using UiPath.Core.Activities;
using UiPath.IntegrationService.Activities.Runtime.Activities;
using UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction;
using UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation;
using UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle;
using UiPath.MicrosoftOffice365.Activities.Mail;
using UiPath.MicrosoftOffice365.Files.Models;
using UiPath.MicrosoftOffice365.Mail.Models;
using UiPath.MicrosoftOffice365.Models;
using UiPath.Persistence.Activities;
using UiPath.Persistence.Activities.ExternalTask;
using UiPath.Platform.ResourceHandling;

namespace _brirotix_AP_InvoiceProcessing
{
    /// <summary>
    /// 
    /// Virtual Function
    /// Webhook event of an entity was received. This webhook will start in response only to trigger entities of the published version of the connector.
    /// 
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("brirotix_AP_InvoiceProcessing")]
    public partial class Main_AP_InvoiceProcessing: System.Activities.Activity
    {
        
        /// <summary>
        /// UiPath Event
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        public System.Activities.InArgument<string> UiPathEvent { get; set; }
        
        /// <summary>
        /// UiPath Event: Object Type
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        public System.Activities.InArgument<string> UiPathEventObjectType { get; set; }
        
        /// <summary>
        /// UiPath Event Connector
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        public System.Activities.InArgument<string> UiPathEventConnector { get; set; }
        
        /// <summary>
        /// UiPath Event: Additional Data
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        public System.Activities.InArgument<string> UiPathAdditionalEventData { get; set; }
        
        /// <summary>
        /// UiPath Event: Object ID
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        public System.Activities.InArgument<string> UiPathEventObjectId { get; set; }
        
        /// <summary>
        /// Refers to the resource file that has localized values
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("_brirotix_AP_InvoiceProcessing.Main_AP_InvoiceProcessing", typeof(Main_AP_InvoiceProcessing).Assembly);
        
        /// <summary>
        /// Filled by nothing in this constructor; it starts empty and keys are compared by object
        /// reference unless the key type overrides equality.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }
        
        /// <summary>
        /// The constructor only configures the activity: it fills in argument defaults, registers
        /// expression namespaces and assemblies, defers building the body, and binds the compiled
        /// expressions. No workflow step runs here, and the order of these steps is fixed by the
        /// dependency of the last two on the earlier ones.
        /// </summary>
        public Main_AP_InvoiceProcessing()
        {
            // Starts empty on every construction so that each activity instance keeps its own map
            // from objects to string identifiers; sharing one map across instances would mix up
            // references between separate runs.
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // Each input argument gets a fresh InArgument with no expression, so when a webhook
            // event leaves a value out, the argument reads as null rather than throwing. An
            // EvaluationOrder of -1 leaves the evaluation order unset, so the runtime decides when
            // this argument is evaluated.
            UiPathEventConnector = new System.Activities.InArgument<string>() { Expression = null, EvaluationOrder = -1 };
            // The event name gets the same empty default; anything reading it inside the body must
            // cope with null when the trigger sends no event name.
            UiPathEvent = new System.Activities.InArgument<string>() { Expression = null, EvaluationOrder = -1 };
            // The object type defaults to an empty argument, so a null object type has to be
            // handled wherever the body branches on it.
            UiPathEventObjectType = new System.Activities.InArgument<string>() { Expression = null, EvaluationOrder = -1 };
            // The object ID defaults to an empty argument as well; a lookup keyed on it receives
            // null if the webhook carried no identifier.
            UiPathEventObjectId = new System.Activities.InArgument<string>() { Expression = null, EvaluationOrder = -1 };
            // The extra event data defaults to an empty argument; when present it is a single
            // string, and any parsing of it happens inside the body, not here.
            UiPathAdditionalEventData = new System.Activities.InArgument<string>() { Expression = null, EvaluationOrder = -1 };
            // Registers the namespaces that expression text in the workflow body may use without
            // qualifying type names. Several entries appear twice; registration takes the list as
            // given, and removing one namespace that an expression relies on makes that expression
            // fail to resolve. The two global namespaces near the top of the list make
            // project-wide variables and constants visible to expressions.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<string>() {
                    "System.Activities",
                    "System.Activities.Statements",
                    "System.Activities.Expressions",
                    "System.Activities.Validation",
                    "System.Activities.XamlIntegration",
                    "Microsoft.VisualBasic",
                    "Microsoft.VisualBasic.Activities",
                    "System",
                    "System.Collections",
                    "System.Collections.Generic",
                    "System.Collections.ObjectModel",
                    "System.Data",
                    "System.Diagnostics",
                    "System.Linq",
                    "System.Net.Mail",
                    "System.Xml",
                    "System.Text",
                    "System.Xml.Linq",
                    "UiPath.Core",
                    "UiPath.Core.Activities",
                    "GlobalVariablesNamespace",
                    "GlobalConstantsNamespace",
                    "System.Reflection",
                    "UiPath.Process.Activities",
                    "UiPath.Platform.ResourceHandling",
                    "System.Linq.Expressions",
                    "System.Runtime.Serialization",
                    "UiPath.Platform",
                    "UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction",
                    "UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle",
                    "System.ComponentModel",
                    "UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification",
                    "UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction",
                    "UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification",
                    "UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle",
                    "System.ComponentModel",
                    "UiPath.IntelligentOCR.StudioWeb.Activities",
                    "System.Numerics",
                    "UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation",
                    "UiPath.IntelligentOCR.Actions.Abstractions",
                    "UiPath.Persistence.Activities.Tasks",
                    "UiPath.Persistence.Activities.Model.Task",
                    "UiPath.Persistence.Activities",
                    "UiPath.Persistence.Activities.Model.TaskTimer",
                    "UiPath.DocumentProcessing.Contracts.Actions",
                    "UiPath.Persistence.Activities.ExternalTask",
                    "UiPath.Persistence.Activities.BaseTask",
                    "UiPath.MicrosoftOffice365.Files.Models",
                    "UiPath.MicrosoftOffice365.Activities.Files.Filters",
                    "UiPath.MicrosoftOffice365.Activities.Contracts",
                    "UiPath.MicrosoftOffice365.Files.Enums",
                    "UiPath.MicrosoftOffice365.Activities.Filters",
                    "UiPath.MicrosoftOffice365.Activities.Utilities",
                    "UiPath.Productivity.Activities.Diagnostics",
                    "UiPath.MicrosoftOffice365.Activities.Files.Triggers",
                    "UiPath.Shared.Activities",
                    "UiPath.Shared.Activities.ConnectionService.Contracts",
                    "UiPath.MicrosoftOffice365.Activities",
                    "UiPath.MicrosoftOffice365",
                    "UiPath.Persistence.Activities.Delay",
                    "UiPath.Persistence.Activities.Queue",
                    "UiPath.Core.Activities.Orchestrator",
                    "UiPath.IntegrationService.Activities.Runtime.Models",
                    "UiPath.IntegrationService.Activities.Runtime.Helpers.TypeDetailsCustomization",
                    "UiPath.IntegrationService.Activities.Runtime.Activities",
                    "UiPath.Platform.Activities",
                    "UiPath.MicrosoftOffice365.Activities.Mail.Models",
                    "UiPath.MicrosoftOffice365.Models",
                    "UiPath.Shared.Services.Graph.Mail.Models",
                    "UiPath.MicrosoftOffice365.Activities.Mail.Enums",
                    "UiPath.Shared.Activities.Utils",
                    "UiPath.MicrosoftOffice365.Activities.Mail.Filters",
                    "UiPath.MicrosoftOffice365.Mail.Enums",
                    "UiPath.Productivity.Activities.Persistence",
                    "UiPath.MicrosoftOffice365.Activities.Files.Models",
                    "UiPath.MicrosoftOffice365.Activities.Files.Contracts",
                    "UiPath.MicrosoftOffice365.Activities.Mail",
                    "UiPath.MicrosoftOffice365.Activities.Mail.Triggers",
                    "UiPath.Shared.Services.Graph.Mail.Contracts",
                    "UiPath.MicrosoftOffice365.Mail.Models",
                    "UiPath.MicrosoftOffice365.Activities.Files.Enums",
                    "UiPath.Sdk.Activities",
                    "UiPath.Sdk.Activities.DependencyInjection.Contracts",
                    "UiPath.Sdk.Activities.DependencyInjection",
                    "UiPath.Persistence.Activities.Model.Apps",
                    "UiPath.Persistence.Activities.UserAction",
                    "UiPath.Process.Activities.Shared",
                    "UiPath.Activities.System.BPO",
                    "System.Activities.Runtime.Collections"});
            // Lists the assemblies that expression text is resolved against; each is named only by
            // its simple assembly name, with no version or public key, so whichever matching
            // assembly the host has loaded is used. An assembly that holds types used by an
            // expression must stay in this list even if nothing in the C# code refers to it
            // directly.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>() {
                    new System.Activities.Expressions.AssemblyReference() {
                        // Each entry wraps one AssemblyName in an AssemblyReference, and the order
                        // of entries carries no meaning for lookup.
                        AssemblyName = new System.Reflection.AssemblyName("Microsoft.CSharp")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Core")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Data")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Data.Common")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Linq")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Net.Mail")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.ServiceModel")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.ServiceModel.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Xaml")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Xml")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Reflection.DispatchProxy")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Reflection.TypeExtensions")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Reflection.Metadata")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("UiPath.Process.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("UiPath.Platform")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Memory.Data")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Console")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Security.Permissions")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Configuration.ConfigurationManager")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Memory")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Private.Uri")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Linq.Expressions")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("UiPath.CodedWorkflows")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("ExtendedExtractionRe.SAYcC2kuBuI1ynX43rW6qN4")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("UiPath.IntelligentOCR.StudioWeb.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.EventBasedAsync")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("PresentationFramework")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("WindowsBase")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Primitives")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Collections")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Collections.NonGeneric")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Numerics")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("UiPath.IntelligentOCR")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("UiPath.Persistence.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("UiPath.DocumentProcessing.Contracts")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Linq.Async")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("UiPath.MicrosoftOffice365")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("UiPath.MicrosoftOffice365.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("UiPath.OCR.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("UiPath.IntegrationService.Activities.Runtime")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("C2AAC668FCD_teams_su.aVZliCyrSK1Et8fe1G6Coy3")}});
            // Implementation is assigned as a delegate, so the activity tree from
            // GetImplementation is built only when the workflow runtime asks for it, not in this
            // constructor. That lets the argument defaults, namespaces and references above be in
            // place before any child activity is created.
            this.Implementation = () => this.GetImplementation();
            // Binds the compiled expression root to this instance, so expressions in the body run
            // precompiled code instead of being compiled from text at run time. It has to follow
            // the Implementation assignment and the namespace and reference setup, because the
            // root is built with a reference to this fully configured activity. If the expressions
            // class and the body fall out of step, the runtime cannot match an expression to its
            // compiled form.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_c8d3.Main_AP_InvoiceProcessing_Expressions(this));
        }

        /// <summary>
        /// Builds the process: the trigger's invoice file is extracted, sent down the validation-task path or the
        /// vendor-correction path, checked against the vendor data, routed for approval, matched, reviewed in a
        /// validation action, created in Coupa, paid and wrapped up. Variable order is the slot order of the
        /// compiled root's data contexts; each expression text is one that the root serves.
        /// </summary>
        private Activity GetImplementation()
        {
            // A fresh copy of the constructor baseline is made on every build. Registering the
            // outer sequence at the end therefore cannot collide with an entry left by an earlier
            // call to this method.
            this.IdRefDictionary = new Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // Every step below runs inside this one sequence, in list order. Its variables are
            // visible to each step and to the nested sequences that the helpers create.
            var main = new Sequence { DisplayName = "Main_AP_InvoiceProcessing" };
            // Each variable sits on the outer sequence, so the VB strings below can reach these
            // names from anywhere in the tree unless a nested scope declares the same name.
            // validationPath is the only variable with a default, and that default is evaluated
            // when the sequence starts. Random.Next(0, 2) returns 0 or 1, so the comparison is
            // true on about half of all runs, and it decides which review branch the invoice takes
            // first.
            foreach (var variable in new Variable[]
            {
                new Variable<QueueItem> { Name = "transactionItem" },
                new Variable<IDocumentData<Invoices>> { Name = "extractedData" },
                new Variable<string> { Name = "accountName" },
                new Variable<string> { Name = "vendorInCoupa" },
                new Variable<bool> { Name = "validationResult" },
                new Variable<bool> { Name = "discrepanciesIdentified" },
                new Variable<O365DriveRemoteItem> { Name = "invoiceFile" },
                new Variable<ILocalResource> { Name = "updatedInvoiceFile" },
                new Variable<ExternalTaskData> { Name = "taskObjectOutput" },
                new Variable<ExternalTaskData> { Name = "taskObjectOutput_1" },
                new Variable<ExternalTaskData> { Name = "taskObjectOutput_4" },
                new Variable<ExternalTaskData> { Name = "taskObjectOutput_5" },
                new Variable<string> { Name = "approvalHR" },
                new Variable<string> { Name = "approvalSimple" },
                new Variable<string> { Name = "approvalFinance" },
                new Variable<Office365Message> { Name = "email" },
                new Variable<Office365Message> { Name = "email_1" },
                new Variable<Office365Message> { Name = "emailFromVendor" },
                new Variable<ExternalTaskData> { Name = "taskObjectOutput_3" },
                new Variable<ExternalTaskData> { Name = "taskObjectOutput_2" },
                new Variable<ExternalTaskData> { Name = "taskObjectOutput_6" },
                new Variable<bool> { Name = "validationPath", Default = new VisualBasicValue<bool>("New Random().Next(0, 2) = 1") },
            })
            {
                // Each Variable<T> is added through its non-generic base, which is what lets
                // variables of mixed types share one array.
                main.Variables.Add(variable);
            }
            // The list order is the run order. After the file is fetched and extracted,
            // validationPath picks a branch. If it is true, a validation task runs in its own
            // taskOutput scope. If it is false, the vendor is mailed, the reply is awaited, the
            // first attachment becomes updatedInvoiceFile, validationPath is flipped to true, and
            // the data is validated again. Because the false branch sets the flag, the
            // confirmation task runs after either branch. The vendor check writes
            // validationResult, and a false result opens a vendor-data task before the approval
            // mail goes out.
            var steps = new List<Activity>
            {
                new GetEventFile
                {
                    // Each webhook input is read by name from this activity's own arguments. A
                    // value the trigger left out arrives as null, because the constructor gives
                    // each argument an empty default. GetEventFile writes its file into
                    // invoiceFile, which the extraction workflow then reads as in_invoiceFile.
                    UiPathEvent = Value<string>("UiPathEvent"),
                    UiPathEventObjectType = Value<string>("UiPathEventObjectType"),
                    UiPathEventConnector = Value<string>("UiPathEventConnector"),
                    File = Reference<O365DriveRemoteItem>("invoiceFile"),
                    UiPathEventObjectId = Value<string>("UiPathEventObjectId"),
                    DisplayName = "Get Invoice From Event",
                },
                InvokeWorkflow("ExtractInvoiceData.xaml",
                    ("out_extractedData", Reference<IDocumentData<Invoices>>("extractedData")),
                    ("in_invoiceFile", Value<O365DriveRemoteItem>("invoiceFile")),
                    ("out_updatedInvoiceFile", Reference<ILocalResource>("updatedInvoiceFile"))),
                new If { Condition = Value<bool>("validationPath"), Then = Scope<ExternalTaskData>("taskOutput", "Validation Task", TaskSteps("taskOutput", "Validate the extracted invoice data", "ap.clerk", "Check the fields against the invoice file", null)) },
                new If
                {
                    Condition = Value<bool>("validationPath = False"),
                    Then = Steps("Vendor Correction",
                        new SendMail { To = "vendor@example.com", Subject = "Invoice correction needed", Body = "Please reply with the corrected invoice attached.", DisplayName = "Mail Vendor" },
                        new WaitForReply { Subject = "Invoice correction needed", Reply = Reference<Office365Message>("emailFromVendor"), DisplayName = "Wait For Vendor Reply" },
                        Scope<O365AttachmentLocalItem[]>("attachments", "Take Corrected Invoice",
                            new DownloadAttachments { Email = Value<Office365Message>("emailFromVendor"), Attachments = Reference<O365AttachmentLocalItem[]>("attachments") },
                            new Assign { To = Reference<ILocalResource>("updatedInvoiceFile"), Value = Value<ILocalResource>("attachments.FirstOrDefault.ToLocalResource") },
                            new Assign { To = Reference<bool>("validationPath"), Value = Value<bool>("Not validationPath") }),
                        InvokeWorkflow("ValidateInvoice.xaml",
                            ("extractedData", Reference<IDocumentData<Invoices>>("extractedData")),
                            ("invoiceToValidate", Value<ILocalResource>("updatedInvoiceFile")))),
                },
                new Assign { To = Reference<string>("vendorInCoupa"), Value = new InArgument<string>("COUPA-VENDOR-1"), DisplayName = "Vendor In Coupa" },
                new Assign { To = Reference<string>("accountName"), Value = new InArgument<string>("AP-2000"), DisplayName = "Account Name" },
                new If { Condition = Value<bool>("validationPath"), Then = Scope<ExternalTaskData>("taskOutput", "Confirmation Task", TaskSteps("taskOutput", "Confirm the invoice for processing", "ap.reviewer", "The invoice passed validation", null)) },
                InvokeWorkflow("ValidateVendorDataCoupa.xaml",
                    ("out_validationResult", Reference<bool>("validationResult")),
                    ("in_extractedData", Value<IDocumentData<Invoices>>("extractedData")),
                    ("in_vendorName", Value<string>("vendorInCoupa"))),
                new If
                {
                    Condition = Value<bool>("Not validationResult"),
                    Then = Scope<CreatedValidationAction<Invoices>>("validationTask", "Vendor Data Task",
                        TaskSteps("taskObjectOutput", Value<string>("String.Format(\"Vendor {0} of invoice {1} does not match Coupa vendor {2}\", extractedData.Data.VendorName, extractedData.Data.InvoiceNumber, vendorInCoupa)"), "vendor.master", "Compare the vendor data in Coupa", null)),
                },
                new SendMail
                {
                    To = "ap-team@example.com",
                    Subject = Value<string>("String.Format(\"Invoice {0} from {1} sent for approval\", extractedData.Data.InvoiceNumber, extractedData.Data.VendorName)"),
                    Body = Value<string>("String.Format(\"Invoice {0} from {1}, total {2}, goes to approval.\", extractedData.Data.InvoiceNumber, extractedData.Data.VendorName, extractedData.Data.TotalAmount)"),
                    DisplayName = "Mail AP Team",
                },
                Scope<string>("approvalLevel", "Approval Routing",
                    new Assign { To = Reference<string>("approvalLevel"), Value = Value<string>("If(extractedData.Data.TotalAmount Is Nothing OrElse extractedData.Data.TotalAmount.Value.GetValueOrDefault() >= 10000, \"Finance\", If(extractedData.Data.TotalAmount.Value.GetValueOrDefault() >= 1000, \"HR\", \"Simple\"))") },
                    new If
                    {
                        Condition = Value<bool>("approvalLevel <> \"Finance\""),
                        Then = new If
                        {
                            Condition = Value<bool>("approvalLevel = \"HR\""),
                            Then = Approval("approvalTaskHR", "HR Approval", "String.Format(\"HR approval of invoice {0} from {1}, total {2}\", extractedData.Data.InvoiceNumber, extractedData.Data.VendorName, extractedData.Data.TotalAmount)", "hr.approver", "approvalHR"),
                            Else = Approval("approvalTaskSimple", "Simple Approval", "String.Format(\"Approval of invoice {0} from {1}, total {2}\", extractedData.Data.InvoiceNumber, extractedData.Data.VendorName, extractedData.Data.TotalAmount)", "approver", "approvalSimple"),
                        },
                        Else = Approval("approvalTaskFinance", "Finance Approval", "String.Format(\"Finance approval of invoice {0} from {1}, total {2}\", extractedData.Data.InvoiceNumber, extractedData.Data.VendorName, extractedData.Data.TotalAmount)", "finance.approver", "approvalFinance"),
                    },
                    new WriteLine { Text = Value<string>("\"Invoice approval (\" & approvalLevel & \"): \" & approvalHR & approvalSimple & approvalFinance") }),
            };
            // The Approval Routing step that closes the list sets approvalLevel from TotalAmount.
            // Nothing, or 10000 and up, gives Finance; 1000 up to below 10000 gives HR; anything
            // lower gives Simple. So 2500 goes to HR, and a present amount whose Value is null
            // counts as 0 and goes to Simple. Only the chosen branch writes its outcome variable,
            // and VB's & turns the two unset ones into empty text in the log line. The match task
            // below is added straight to the outer sequence and writes the outer variable
            // taskObjectOutput_2, with no scope of its own.
            steps.AddRange(TaskSteps("taskObjectOutput_2", Value<string>("String.Format(\"Two-way match of invoice {0} from {1}, total {2}\", extractedData.Data.InvoiceNumber, extractedData.Data.VendorName, extractedData.Data.TotalAmount)"), "ap.clerk", "Match the invoice against the purchase order", null));
            // This branch runs when discrepanciesIdentified is true or the vendor check returned
            // false; OrElse stops at the first true operand. It mails the vendor with the fixed
            // vendorInCoupa value in the body. It then opens a discrepancy task with no comment
            // and no outcome, so the workflow waits for that task but keeps nothing from it.
            steps.Add(new If
            {
                Condition = Value<bool>("discrepanciesIdentified OrElse Not validationResult"),
                Then = Steps("Discrepancies",
                    new SendMail
                    {
                        To = "vendor@example.com",
                        Subject = Value<string>("String.Format(\"Discrepancies in invoice {0}\", extractedData.Data.InvoiceNumber)"),
                        Body = Value<string>("String.Format(\"Invoice {0} from {1}, total {2}, does not match the vendor data in Coupa ({3}).\", extractedData.Data.InvoiceNumber, extractedData.Data.VendorName, extractedData.Data.TotalAmount, vendorInCoupa)"),
                        DisplayName = "Mail Vendor Discrepancies",
                    },
                    Scope<ExternalTaskData>("discrepanciesOutput", "Discrepancy Task",
                        TaskSteps("discrepanciesOutput", Value<string>("String.Format(\"Resolve discrepancies of invoice {0} from {1}\", extractedData.Data.InvoiceNumber, extractedData.Data.VendorName)"), "ap.clerk", null, null))),
            });
            // Payment approval is another unscoped chain, using the outer variable
            // taskObjectOutput_4. The plain string title converts implicitly to an
            // InArgument<string>. A null outcome means the action the approver picks is not
            // stored.
            steps.AddRange(TaskSteps("taskObjectOutput_4", "Approve the payment of the invoice", "finance.approver", "Payment follows the approval", null));
            // This step uses its own chain rather than TaskSteps because the action comes from
            // CreateValidationAction, whose id sits under ActionData.Id and not directly under Id.
            // The scope's variable receives the created action, and the title appends
            // invoiceFile.FullName to a fixed prefix. The wait step reads the same variable, so
            // the closing files run only after the reviewer completes the action.
            steps.Add(Scope<CreatedValidationAction<Invoices>>("createdDocumentValidationTask", "Document Validation",
                new CreateValidationAction<Invoices>
                {
                    ValidationAction = Reference<CreatedValidationAction<Invoices>>("createdDocumentValidationTask"),
                    ActionTitle = Value<string>("\"Review Invoice \" & invoiceFile.FullName"),
                    DocumentData = Value<IDocumentData<Invoices>>("extractedData"),
                },
                new AssignTask { TaskId = Value<long>("createdDocumentValidationTask.ActionData.Id.Value"), UserNameOrEmail = "ap.reviewer" },
                new AddTaskComment { TaskId = Value<long>("createdDocumentValidationTask.ActionData.Id.Value"), Comment = "Review the extracted fields" },
                new WaitForValidationActionAndResume<Invoices> { ValidationAction = Value<CreatedValidationAction<Invoices>>("createdDocumentValidationTask") }));
            // The three closing files run one after another once document validation has resumed.
            // Each is called with an empty argument set, and its display name is derived from its
            // file name.
            steps.Add(InvokeWorkflow("CreateInvoiceInCoupa.xaml"));
            steps.Add(InvokeWorkflow("ProcessPayment.xaml"));
            steps.Add(InvokeWorkflow("WrapUpProcessing.xaml"));
            // Steps are added to the outer sequence in list order, which is also the order in
            // which they run.
            foreach (var step in steps)
            {
                main.Activities.Add(step);
            }
            // Only the outer sequence is registered, under Sequence_1. Init would throw if this
            // exact object were already in IdRefDictionary, which the fresh copy made at the top
            // rules out for each build.
            return (Activity)this.Init(main, "Sequence_1");
        }

        /// <summary>
        /// Wraps VB text as a readable value. VisualBasicValue&lt;T&gt; is an Activity&lt;T&gt;,
        /// and its implicit conversion to InArgument&lt;T&gt; lets it stand wherever an input is
        /// expected. The text is resolved against the variables in scope and the imports set in the
        /// constructor, so a misspelt name shows up when the tree is prepared, not when this class
        /// compiles.
        /// </summary>
        private static InArgument<T> Value<T>(string expressionText) => new VisualBasicValue<T>(expressionText);

        /// <summary>
        /// Wraps VB text as a writable location so that the receiving activity can store into the
        /// named variable. The text must name an assignable location, such as a variable, not a
        /// computed expression.
        /// </summary>
        private static OutArgument<T> Reference<T>(string expressionText) => new OutArgument<T>(new VisualBasicReference<T>(expressionText));

        /// <summary>
        /// Gives the sequence no variable of its own, so everything inside reads and writes the
        /// enclosing scopes. Vendor Correction and Discrepancies are built this way.
        /// </summary>
        private static Activity Steps(string displayName, params Activity[] activities) => Scope(displayName, null, activities);

        /// <summary>A sequence that declares one variable: a scope of its own for the compiled root.</summary>
        private static Activity Scope<T>(string variable, string displayName, params Activity[] activities) => Scope(displayName, new Variable<T> { Name = variable }, activities);

        /// <summary>
        /// Steps and Scope&lt;T&gt; both build their sequences here; a null variable skips the
        /// declaration.
        /// </summary>
        private static Activity Scope(string displayName, Variable variable, Activity[] activities)
        {
            // Each call makes a new Sequence, so the two scopes that both declare taskOutput hold
            // separate variables that never see each other.
            var sequence = new Sequence { DisplayName = displayName };
            // Only Scope<T> passes a variable. When it does, the name is visible to the children
            // added below and to nothing outside this sequence.
            if (variable != null)
            {
                sequence.Variables.Add(variable);
            }
            // Children are added in the order given, which is the order they run. An empty params
            // array gives a sequence that does nothing when it runs.
            foreach (var activity in activities)
            {
                sequence.Activities.Add(activity);
            }
            return sequence;
        }

        /// <summary>
        /// Builds one approval branch. The scope declares a variable named after task, TaskSteps
        /// creates the task into it, and outcome names the outer string that receives the
        /// approver's action, such as approvalHR for the HR branch. title is VB text, not a
        /// literal, so its String.Format runs only when that branch is taken.
        /// </summary>
        private static Activity Approval(string task, string displayName, string title, string approver, string outcome) =>
            Scope<ExternalTaskData>(task, displayName, TaskSteps(task, Value<string>(title), approver, null, outcome));

        /// <summary>
        /// Creates a task into <paramref name="task"/>, assigns it, comments on it when a comment is given, and waits
        /// for its outcome.
        /// </summary>
        private static Activity[] TaskSteps(string task, InArgument<string> title, string assignee, string comment, string outcome)
        {
            // The created task is written to the variable named by task, and later steps read its
            // id as task plus ".Id.Value". So task must name an ExternalTaskData location in
            // scope; for taskOutput the id text becomes taskOutput.Id.Value.
            var steps = new List<Activity>
            {
                new CreateExternalTask
                {
                    // A writable reference is used here because CreateExternalTask stores the new
                    // task in this variable for the steps that follow.
                    TaskObject = Reference<ExternalTaskData>(task),
                    Title = title,
                },
                new AssignTask { TaskId = Value<long>(task + ".Id.Value"), UserNameOrEmail = assignee },
            };
            // A null comment skips this step, so the chain has three steps instead of four.
            if (comment != null)
            {
                // The id is read through the same variable as the assign step, so the comment
                // lands on the task created above. The plain comment string converts implicitly to
                // an input argument.
                steps.Add(new AddTaskComment { TaskId = Value<long>(task + ".Id.Value"), Comment = comment });
            }
            // A null outcome leaves TaskAction unset, so the chosen action is not kept; otherwise
            // it is written to the named string variable. The wait reads the task from the same
            // variable the create step filled.
            steps.Add(new WaitForExternalTaskAndResume { TaskInput = Value<ExternalTaskData>(task), TaskAction = outcome == null ? null : Reference<string>(outcome) });
            // The steps are returned as an array so callers can pass them straight to a params
            // Activity[] parameter or to AddRange.
            return steps.ToArray();
        }

        /// <summary>
        /// Each tuple pairs an argument name in the invoked file with an in or out argument built
        /// by Value or Reference. Calling with no tuples leaves the argument set empty.
        /// </summary>
        private static InvokeWorkflowFile InvokeWorkflow(string workflowFileName, params (string Name, Argument Argument)[] arguments)
        {
            // The display name is derived from the file name; for example, ProcessPayment.xaml
            // shows as Invoke ProcessPayment.xaml.
            var invoke = new InvokeWorkflowFile { WorkflowFileName = workflowFileName, DisplayName = "Invoke " + workflowFileName };
            foreach (var argument in arguments)
            {
                // Arguments are keyed by name, so passing the same name twice throws on Add.
                invoke.Arguments.Add(argument.Name, argument.Argument);
            }
            return invoke;
        }

        #region Properties

        /// <summary>
        /// Entries added here go into the constructor-time map that GetImplementation copies at the
        /// start of every build, so they appear in each build's IdRefDictionary.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            // Dictionary.Add throws when the same node is registered twice, and on a null node.
            ConstructorIdRefDictionary.Add(node, idRef);
            // Returns the node so registration can wrap an expression inline.
            return node;
        }


        /// <summary>
        /// This map is replaced with a fresh copy on every GetImplementation call, so it holds the
        /// ids of the latest build only.
        /// </summary>
        internal Dictionary<object, string> IdRefDictionary
        {
            get;
            set;
        }
        /// <summary>
        /// Registers a node under its id and hands the same object back, so a return statement can
        /// wrap the call. Registering a node that is already present throws ArgumentException from
        /// Dictionary.Add instead of overwriting its id.
        /// </summary>
        private object Init(object node, string idRef)
        {
            IdRefDictionary.Add(node, idRef);
            return node;
        }

        #endregion
    }
}
