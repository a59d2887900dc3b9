/*
 * Takes an input file resource, classifies it and then extracts invoice fields from it, returning
 * the extracted invoice data through an output argument. The work happens in a two-step Sequence
 * that the runtime builds on demand rather than in the constructor. Both steps read the input
 * through VB expressions that name the argument "invoiceToValidate". Results are written through
 * VB references to the "documentData" sequence variable and the "extractedData" output argument.
 * The constructor must register the imported namespaces, the assembly references and the
 * compiled-expression root before the runtime prepares the tree, because those expression texts
 * are resolved against them.
 */
using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Reflection;
using Microsoft.VisualBasic.Activities;
using UiPath.IntelligentOCR.StudioWeb.Activities;
using UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction;
using UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle;
using UiPath.Platform.ResourceHandling;
using DocumentData = UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification.DocumentData;

namespace _brirotix_AP_InvoiceProcessing
{
    /// <summary>
    /// Category groups this activity under the project's name wherever activities are listed by
    /// category.
    /// </summary>
    [Browsable(true)]
    [Category("brirotix_AP_InvoiceProcessing")]
    public class ValidateInvoice : Activity
    {
        /// <summary>
        /// Both the classification and extraction steps use this one value, so changing it moves
        /// both steps to another project together.
        /// </summary>
        private const string ProjectId = "00000000-0000-0000-0000-000000000000";
        /// <summary>
        /// Only the classification step receives this endpoint; the extraction step sets none here.
        /// </summary>
        private const string Endpoint = "https://cloud.uipath.com/example-org/DefaultTenant/du_/";

        /// <summary>
        /// Static and shared, so every instance registers the identical list in its constructor.
        /// </summary>
        private static readonly string[] ImportedNamespaces =
        {
            "System.Activities", "System.Activities.Statements", "System.Activities.Expressions", "System.Activities.Validation",
            "System.Activities.XamlIntegration", "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System",
            "System.Collections", "System.Collections.Generic", "System.Collections.ObjectModel", "System.Data",
            "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Xml",
            "System.Xml.Linq", "UiPath.Core", "UiPath.Core.Activities", "System.Windows.Markup",
            "GlobalVariablesNamespace", "GlobalConstantsNamespace", "System.Runtime.Serialization",
            "UiPath.Platform.ResourceHandling", "UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification",
            "UiPath.DocumentProcessing.Contracts.Dom", "UiPath.DocumentProcessing.Contracts.Classification",
            "UiPath.IntelligentOCR.StudioWeb.Activities", "UiPath.DocumentProcessing.Contracts", "System.Reflection",
            "System.Linq.Expressions", "UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction",
            "UiPath.DocumentProcessing.Contracts.DataExtraction", "UiPath.DocumentProcessing.Contracts.Results",
            "UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle",
            "System.ComponentModel", "UiPath.Platform"
        };

        /// <summary>
        /// Each entry is parsed into an AssemblyName in the constructor, so a string that is not a
        /// parsable assembly name makes construction of the activity throw.
        /// </summary>
        private static readonly string[] ReferencedAssemblies =
        {
            "Microsoft.VisualBasic", "mscorlib", "System", "System.Activities", "System.ComponentModel.TypeConverter",
            "System.Core", "System.Data", "System.Data.Common", "System.Data.DataSetExtensions", "System.Drawing",
            "System.Drawing.Common", "System.Drawing.Primitives", "System.Linq", "System.Net.Mail", "System.ObjectModel",
            "System.Private.CoreLib", "System.Xaml", "System.Xml", "System.Xml.Linq", "UiPath.System.Activities",
            "UiPath.Studio.Constants", "System.Private.ServiceModel", "System.Private.DataContractSerialization",
            "System.Runtime.Serialization.Formatters", "System.Runtime.Serialization.Primitives", "UiPath.Platform",
            "UiPath.IntelligentOCR.StudioWeb.Activities", "UiPath.DocumentProcessing.Contracts",
            "System.Reflection.DispatchProxy", "System.Reflection.TypeExtensions", "System.Reflection.Metadata",
            "System.Memory.Data", "System.Console", "System.Security.Permissions",
            "System.Configuration.ConfigurationManager", "System.ComponentModel", "System.Memory", "System.Private.Uri",
            "System.Linq.Expressions", "ExtendedExtractionRe.SAYcC2kuBuI1ynX43rW6qN4",
            "System.ComponentModel.EventBasedAsync", "PresentationFramework", "WindowsBase",
            "System.ComponentModel.Primitives", "UiPath.CodedWorkflows"
        };

        /// <summary>
        /// Set by the extraction step through the VB reference "extractedData", so renaming this
        /// property also requires changing that expression string.
        /// </summary>
        [Category("Output")]
        public OutArgument<IDocumentData<Invoices>> extractedData { get; set; }

        /// <summary>
        /// Read by both steps through the VB value "invoiceToValidate", which is typed as
        /// IResource; renaming the property also requires changing both expression strings.
        /// </summary>
        [Category("Input")]
        public InArgument<ILocalResource> invoiceToValidate { get; set; }

        public ValidateInvoice()
        {
            // The VB expressions below ("invoiceToValidate", "documentData", "extractedData") are
            // compiled against these namespaces and assemblies, so removing an entry that one of
            // them needs makes expression compilation fail when the workflow is prepared.
            TextExpression.SetNamespacesForImplementation(this, ImportedNamespaces);
            // Wraps each name in an AssemblyReference and materializes the list, so the conversion
            // runs once, here at construction.
            TextExpression.SetReferencesForImplementation(this, ReferencedAssemblies
                .Select(name => new AssemblyReference { AssemblyName = new AssemblyName(name) })
                .ToList());
            // The activity tree is built lazily by the runtime through this delegate, so the child
            // activities are not created in the constructor.
            Implementation = GetImplementation;
            // Installs an expressions object built around this instance as the root for the
            // implementation's compiled expressions, so the VB texts in the child activities are
            // evaluated through it.
            CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_5286.ValidateInvoice_Expressions(this));
        }

        /// <summary>
        /// Builds a new tree, with its own variable and children, each time the runtime invokes it.
        /// </summary>
        private Activity GetImplementation()
        {
            // Receives the classification result from the first step; the second step never reads
            // it, so its only effect is to hold that output for the duration of the sequence.
            var documentData = new Variable<DocumentData> { Name = "documentData" };

            var sequence = new Sequence { DisplayName = "ValidateInvoice" };
            // The variable is declared on the sequence so that it is in scope for the
            // "documentData" reference inside the classification step.
            sequence.Variables.Add(documentData);
            // Classification runs before extraction because Sequence executes children in order;
            // both steps read the same input file independently.
            sequence.Activities.Add(CreateClassifyDocument());
            // The extraction result does not pass through a variable; it goes straight to the
            // extractedData output argument.
            sequence.Activities.Add(CreateExtractDocumentData());
            return sequence;
        }

        private ClassifyDocument CreateClassifyDocument()
        {
            // Timeout is 3600 seconds, that is one hour, and MinimumConfidence is 50. ApiKey and
            // Prompt are left null, and the prompt-variable map is empty.
            return new ClassifyDocument
            {
                ProjectId = new InArgument<string>(ProjectId),
                ClassifierId = new InArgument<string>("ml-classification"),
                Endpoint = new InArgument<string>(Endpoint),
                ApiKey = null,
                GptPromptWithVariables = new Dictionary<string, InArgument<string>>(),
                Prompt = null,
                FileInput = new InArgument<IResource>(new VisualBasicValue<IResource>("invoiceToValidate")),
                TimeoutInSeconds = new InArgument<int>(3600),
                MinimumConfidence = new InArgument<float>(50f),
                ClassificationResults = new OutArgument<DocumentData>(new VisualBasicReference<DocumentData>("documentData")),
                DisplayName = "Classify Document",
            };
        }

        private ExtractDocumentDataWithDocumentData<Invoices> CreateExtractDocumentData()
        {
            // Auto-validation is switched off and its threshold is 0, supplied as a nullable int
            // through Literal<int?>. GenerateData is true, and the timeout is the same one hour as
            // classification.
            return new ExtractDocumentDataWithDocumentData<Invoices>
            {
                ProjectId = new InArgument<string>(ProjectId),
                DocType = new InArgument<string>("invoices"),
                Prompt = null,
                GptPromptWithVariables = new Dictionary<string, InArgument<string>>(),
                FileInput = new InArgument<IResource>(new VisualBasicValue<IResource>("invoiceToValidate")),
                TimeoutInSeconds = new InArgument<int>(3600),
                ApplyAutoValidation = new InArgument<bool>(false),
                AutoValidationConfidenceThreshold = new InArgument<int?>(new Literal<int?>(0)),
                GenerateData = new InArgument<bool>(true),
                ExtractionResults = new OutArgument<IDocumentData<Invoices>>(new VisualBasicReference<IDocumentData<Invoices>>("extractedData")),
                DisplayName = "Extract Document Data",
            };
        }
    }
}
