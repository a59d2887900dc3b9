/*
 * Wraps invoice data extraction as a reusable workflow activity: it takes an invoice file from a
 * Microsoft 365 drive, runs extraction on it, and returns both the typed extraction results and a
 * local-resource form of the same file. The constructor records the namespaces and assemblies that
 * the Visual Basic expression texts in the body are resolved against, registers a
 * compiled-expression root, and installs GetImplementation as the body factory. When the workflow
 * runtime asks for the body, GetImplementation builds a two-step Sequence, extraction then
 * assignment, and registers every node it creates through Init in IdRefDictionary. The three
 * arguments are the only channel between the caller and that body, and the inner activities reach
 * them by name through expression text, so renaming a property without changing those strings
 * breaks the binding.
 */
using System.Activities;

namespace _brirotix_AP_InvoiceProcessing
{
    #pragma warning disable

    #line hidden
    /// <summary>
    /// Browsable(true) keeps the activity visible to design-time tools that honour component-model
    /// attributes, and Category groups it under the project's name; neither attribute changes how
    /// the activity runs.
    /// </summary>
    [global::System.ComponentModel.BrowsableAttribute(true)]
    [global::System.ComponentModel.CategoryAttribute("brirotix_AP_InvoiceProcessing")]
    public class ExtractInvoiceData : global::System.Activities.Activity
    {
        /// <summary>
        /// Filled by the extraction step's ExtractionResults binding, which names this property in
        /// its expression text; its type parameter is the same Invoices bundle type given to the
        /// extraction activity, and the reference expression only type-checks while the two match.
        /// </summary>
        [global::System.ComponentModel.CategoryAttribute("Output")]
        public OutArgument<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData<global::UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices>> out_extractedData { get; set; }

        /// <summary>
        /// Read twice in the body: first as the extraction's file input, converted to IResource by
        /// a Visual Basic value expression, then as the receiver of ToLocalResource in the final
        /// assignment. Nothing in this class checks it for null before the extraction reads it.
        /// </summary>
        [global::System.ComponentModel.CategoryAttribute("Input")]
        public InArgument<global::UiPath.MicrosoftOffice365.Files.Models.O365DriveRemoteItem> in_invoiceFile { get; set; }

        /// <summary>
        /// Set only by the final Assign, which runs after the extraction step has completed; if
        /// extraction faults, the Sequence stops and this argument is never assigned.
        /// </summary>
        [global::System.ComponentModel.CategoryAttribute("Output")]
        public OutArgument<global::UiPath.Platform.ResourceHandling.ILocalResource> out_updatedInvoiceFile { get; set; }

        private global::System.Resources.ResourceManager _rm = new global::System.Resources.ResourceManager(@"_brirotix_AP_InvoiceProcessing.ExtractInvoiceData", typeof(ExtractInvoiceData).Assembly);

        public ExtractInvoiceData()
        {
            // Starts empty; GetImplementation copies it into IdRefDictionary each time the body is
            // built, so any entry placed here would carry over into every fresh build.
            this.ConstructorIdRefDictionary = new global::System.Collections.Generic.Dictionary<object, string>();
            // Namespaces imported for the Visual Basic expression texts in the body, such as
            // in_invoiceFile, out_extractedData and in_invoiceFile.ToLocalResource; types those
            // expressions use, like IResource and ILocalResource, are found through these imports,
            // so removing a namespace an expression needs stops it from resolving.
            global::System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new global::System.Collections.Generic.List<string>
            {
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
                "System.Drawing",
                "System.IO",
                "System.Linq",
                "System.Net.Mail",
                "System.Xml",
                "System.Xml.Linq",
                "UiPath.Core",
                "UiPath.Core.Activities",
                "System.Windows.Markup",
                "GlobalVariablesNamespace",
                "GlobalConstantsNamespace",
                "System.Runtime.Serialization",
                "UiPath.Platform.ResourceHandling",
                "UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction",
                "UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification",
                "UiPath.DocumentProcessing.Contracts.DataExtraction",
                "UiPath.DocumentProcessing.Contracts.Results",
                "UiPath.DocumentProcessing.Contracts.Dom",
                "UiPath.IntelligentOCR.StudioWeb.Activities",
                "UiPath.DocumentProcessing.Contracts",
                "UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle",
                "System.ComponentModel",
                "System.Reflection",
                "System.Linq.Expressions",
                "UiPath.MicrosoftOffice365.Files.Models",
                "UiPath.Platform",
                "UiPath.MicrosoftOffice365"
            });
            // Assemblies that the same expressions may load types from. Each entry gives a simple
            // assembly name only, with no version or public key token.
            global::System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new global::System.Collections.Generic.List<global::System.Activities.Expressions.AssemblyReference>
            {
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"Microsoft.VisualBasic")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"mscorlib")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Activities")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.ComponentModel.TypeConverter")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Core")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Data")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Data.Common")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Data.DataSetExtensions")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Drawing")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Drawing.Common")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Drawing.Primitives")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Linq")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Net.Mail")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.ObjectModel")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Private.CoreLib")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Xaml")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Xml")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Xml.Linq")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"UiPath.System.Activities")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"UiPath.Studio.Constants")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Private.ServiceModel")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Private.DataContractSerialization")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Runtime.Serialization.Formatters")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Runtime.Serialization.Primitives")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"UiPath.Platform")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"UiPath.IntelligentOCR.StudioWeb.Activities")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"UiPath.DocumentProcessing.Contracts")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"ExtendedExtractionRe.SAYcC2kuBuI1ynX43rW6qN4")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.ComponentModel.EventBasedAsync")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"PresentationFramework")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"WindowsBase")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.ComponentModel")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.ComponentModel.Primitives")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Reflection.DispatchProxy")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Reflection.TypeExtensions")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Reflection.Metadata")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"UiPath.Workflow")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Memory.Data")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Console")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Security.Permissions")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Configuration.ConfigurationManager")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Memory")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Private.Uri")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"System.Linq.Expressions")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"UiPath.MicrosoftOffice365")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"UiPath.CodedWorkflows")
                },
                new global::System.Activities.Expressions.AssemblyReference
                {
                    AssemblyName = new global::System.Reflection.AssemblyName(@"UiPath.MicrosoftOffice365.Activities")
                }
            });
            // Assigns the method group rather than calling it, so the runtime invokes
            // GetImplementation whenever it needs the body; each invocation produces a new tree of
            // activity objects and a new IdRefDictionary.
            this.Implementation = this.GetImplementation;
            // Registers a compiled-expression root built from this instance, so the runtime can
            // evaluate the body's Visual Basic expression texts through it instead of parsing them
            // at run time; edits to the expression texts in GetImplementation have to stay in step
            // with that root.
            global::System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_1490.ExtractInvoiceData_Expressions(this));
        }

        /// <summary>
        /// Builds the body: a Sequence whose first child extracts data from in_invoiceFile into
        /// out_extractedData and whose second child assigns the local-resource form of
        /// in_invoiceFile to out_updatedInvoiceFile. Every node is passed through Init with a
        /// string id before it is placed in the tree.
        /// </summary>
        private global::System.Activities.Activity GetImplementation()
        {
            // Replaced on every call rather than cleared, so nodes from a previous build never
            // remain in the map; the constructor's entries are copied in first and the nodes of
            // this build are added on top.
            this.IdRefDictionary = new global::System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // A Sequence runs its children one after another in the listed order, and an unhandled
            // fault in one child ends it without running the rest, which is why the output file is
            // only assigned once extraction has succeeded.
            return (global::System.Activities.Activity)this.Init(new global::System.Activities.Statements.Sequence
            {
                Activities =
                {
                    (global::System.Activities.Activity)this.Init(new global::UiPath.IntelligentOCR.StudioWeb.Activities.ExtractDocumentDataWithDocumentData<global::UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices>
                    {
                        // Project id, document type, timeout and validation settings are all fixed
                        // literals, so every run of this activity uses the same extraction
                        // configuration and only the input file varies.
                        ProjectId = new global::System.Activities.InArgument<string>(new global::System.Activities.Expressions.Literal<string>
                        {
                            Value = @"00000000-0000-0000-0000-000000000000", Result = null, DisplayName = @"Literal<String>"
                        }),
                        DocType = new global::System.Activities.InArgument<string>(new global::System.Activities.Expressions.Literal<string>
                        {
                            // The document type is given as plain text, while the result shape
                            // comes from the Invoices type argument on the activity; both are set
                            // here and nowhere else in this class.
                            Value = @"invoices", Result = null, DisplayName = @"Literal<String>"
                        }),
                        Prompt = null,
                        GptPromptWithVariables = new global::System.Collections.Generic.Dictionary<string, global::System.Activities.InArgument<string>>(),
                        FileInput = new global::System.Activities.InArgument<global::UiPath.Platform.ResourceHandling.IResource>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<global::UiPath.Platform.ResourceHandling.IResource>(@"in_invoiceFile")),
                        TimeoutInSeconds = new global::System.Activities.InArgument<int>(new global::System.Activities.Expressions.Literal<int>
                        {
                            // 3600 seconds gives the extraction up to 60 minutes before its
                            // timeout applies.
                            Value = 3600, Result = null, DisplayName = @"Literal<Int32>"
                        }),
                        ApplyAutoValidation = new global::System.Activities.InArgument<bool>(new global::System.Activities.Expressions.Literal<bool>
                        {
                            // Auto-validation is switched off for every run, and the nullable
                            // threshold below is given a concrete 0 rather than being left null.
                            Value = false, Result = null, DisplayName = @"Literal<Boolean>"
                        }),
                        AutoValidationConfidenceThreshold = new global::System.Activities.InArgument<global::System.Nullable<int>>(new global::System.Activities.Expressions.Literal<global::System.Nullable<int>>
                        {
                            Value = 0, Result = null, DisplayName = @"Literal<Nullable<Int32>>"
                        }),
                        GenerateData = new global::System.Activities.InArgument<bool>(new global::System.Activities.Expressions.Literal<bool>
                        {
                            // Data generation is requested on every run; like the other settings,
                            // it cannot be changed by the caller because it is a literal, not an
                            // argument.
                            Value = true, Result = null, DisplayName = @"Literal<Boolean>"
                        }),
                        ExtractionResults = new global::System.Activities.OutArgument<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData<global::UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices>>(new global::Microsoft.VisualBasic.Activities.VisualBasicReference<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData<global::UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices>>
                        {
                            // The result is written through a reference expression naming
                            // out_extractedData, so the activity's own output argument receives
                            // the extraction result directly, with no intermediate variable in the
                            // Sequence.
                            ExpressionText = @"out_extractedData", Result = null, DisplayName = @"VisualBasicReference<IDocumentData<Invoices>>"
                        }),
                        PersistenceId = null,
                        ExtractorDocumentType = null,
                        DocumentBounds = null,
                        DocumentText = null,
                        DocumentObjectModel = null,
                        DocumentPath = null,
                        PredictionId = null,
                        ExtractorResult = null,
                        DisplayName = @"Extract Document Data"
                    }, "ExtractDocumentDataWithDocumentData`1_3"),
                    (global::System.Activities.Activity)this.Init(new global::System.Activities.Statements.Assign
                    {
                        // Reads in_invoiceFile again rather than anything the extraction produced,
                        // calling ToLocalResource on it and storing the ILocalResource in
                        // out_updatedInvoiceFile, so the caller gets the same file back in
                        // local-resource form.
                        To = new global::System.Activities.OutArgument<global::UiPath.Platform.ResourceHandling.ILocalResource>(new global::Microsoft.VisualBasic.Activities.VisualBasicReference<global::UiPath.Platform.ResourceHandling.ILocalResource>
                        {
                            ExpressionText = @"out_updatedInvoiceFile", Result = null, DisplayName = @"VisualBasicReference<ILocalResource>"
                        }),
                        Value = new global::System.Activities.InArgument<global::UiPath.Platform.ResourceHandling.ILocalResource>(new global::Microsoft.VisualBasic.Activities.VisualBasicValue<global::UiPath.Platform.ResourceHandling.ILocalResource>(@"in_invoiceFile.ToLocalResource")),
                        DisplayName = @"Assign"
                    }, "Assign_1")
                },
                DisplayName = @"ExtractInvoiceData"
            }, "Sequence_1");
        }

        /// <summary>
        /// Template map from node to id, created empty in the constructor; GetImplementation only
        /// reads from it when seeding IdRefDictionary.
        /// </summary>
        internal global::System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }

        private object InitFromConstructor(object node, string idRef)
        {
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }

        /// <summary>
        /// Node-to-id map for the most recent body build; it stays null until GetImplementation
        /// first runs, because only that method assigns it.
        /// </summary>
        internal global::System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }

        /// <summary>
        /// Records a node under its id and returns the same node, which lets each object
        /// initializer in GetImplementation be wrapped inline. Dictionary.Add throws
        /// ArgumentException if the same node object is registered twice in one build, so each node
        /// may pass through here only once per call.
        /// </summary>
        private object Init(object node, string idRef)
        {
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
    }

    #pragma warning restore

    #line default
}
