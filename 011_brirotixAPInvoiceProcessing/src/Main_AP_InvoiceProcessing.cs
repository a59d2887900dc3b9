using System.Activities;
using System.Collections.Generic;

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
        /// UiPath Event Connector
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        public System.Activities.InArgument<string> UiPathEventConnector { get; set; }
        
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
        /// UiPath Event: Object ID
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        public System.Activities.InArgument<string> UiPathEventObjectId { get; set; }
        
        /// <summary>
        /// UiPath Event: Additional Data
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        public System.Activities.InArgument<string> UiPathAdditionalEventData { get; set; }
        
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
            System.Activities.InArgument<string> __UiPathEventConnectorDefaultValue = new System.Activities.InArgument<string>();
            __UiPathEventConnectorDefaultValue.Expression = null;
            __UiPathEventConnectorDefaultValue.EvaluationOrder = -1;
            UiPathEventConnector = __UiPathEventConnectorDefaultValue;
            // The event name gets the same empty default; anything reading it inside the body must
            // cope with null when the trigger sends no event name.
            System.Activities.InArgument<string> __UiPathEventDefaultValue = new System.Activities.InArgument<string>();
            __UiPathEventDefaultValue.Expression = null;
            __UiPathEventDefaultValue.EvaluationOrder = -1;
            UiPathEvent = __UiPathEventDefaultValue;
            // The object type defaults to an empty argument, so a null object type has to be
            // handled wherever the body branches on it.
            System.Activities.InArgument<string> __UiPathEventObjectTypeDefaultValue = new System.Activities.InArgument<string>();
            __UiPathEventObjectTypeDefaultValue.Expression = null;
            __UiPathEventObjectTypeDefaultValue.EvaluationOrder = -1;
            UiPathEventObjectType = __UiPathEventObjectTypeDefaultValue;
            // The object ID defaults to an empty argument as well; a lookup keyed on it receives
            // null if the webhook carried no identifier.
            System.Activities.InArgument<string> __UiPathEventObjectIdDefaultValue = new System.Activities.InArgument<string>();
            __UiPathEventObjectIdDefaultValue.Expression = null;
            __UiPathEventObjectIdDefaultValue.EvaluationOrder = -1;
            UiPathEventObjectId = __UiPathEventObjectIdDefaultValue;
            // The extra event data defaults to an empty argument; when present it is a single
            // string, and any parsing of it happens inside the body, not here.
            System.Activities.InArgument<string> __UiPathAdditionalEventDataDefaultValue = new System.Activities.InArgument<string>();
            __UiPathAdditionalEventDataDefaultValue.Expression = null;
            __UiPathAdditionalEventDataDefaultValue.EvaluationOrder = -1;
            UiPathAdditionalEventData = __UiPathAdditionalEventDataDefaultValue;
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

        #region Properties

        private object InitFromConstructor(object node, string idRef)
        {
            // Dictionary.Add throws when the same node is registered twice, and on a null node.
            ConstructorIdRefDictionary.Add(node, idRef);
            // Returns the node so registration can wrap an expression inline.
            return node;
        }


        internal Dictionary<object, string> IdRefDictionary
        {
            get;
            set;
        }
        private object Init(object node, string idRef)
        {
            IdRefDictionary.Add(node, idRef);
            return node;
        }

        #endregion
    }
}
