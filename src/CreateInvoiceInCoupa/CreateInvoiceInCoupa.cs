/*
 * Defines a workflow activity whose body is built on demand and, as built here, is a sequence
 * holding a single thirty-second delay. The constructor sets up what text expressions need: the
 * namespaces and assembly references used to resolve them, plus a compiled-expression root object.
 * It then points Implementation at GetImplementation, so the runtime asks for the activity tree
 * only when it needs it. GetImplementation starts a fresh id map from the constructor-time map and
 * tags each node it creates with a string id through Init.
 */
namespace _brirotix_AP_InvoiceProcessing
{
    using System;
    using System.Activities;
    using System.Activities.Expressions;
    using System.Activities.Statements;
    using System.Activities.Validation;
    using System.Activities.XamlIntegration;


    using System.Collections.Generic;

    using System.Collections.ObjectModel;


    using System.Diagnostics;
    using Activity = System.Activities.Activity;




    using System.Net.Mail;

    using System.Xml;


    using UiPath.Core;

    using UiPath.Core.Activities;

    using System.Windows.Markup;

    using GlobalVariablesNamespace;

    using GlobalConstantsNamespace;

    using System.Reflection;

    using UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction;

    using UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle;

    using System.ComponentModel;

    using UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification;






    /// <summary>
    /// Browsable keeps the activity visible in property browsers, and Category groups it under the
    /// project's name there.
    /// </summary>
    [System.ComponentModel.Browsable(true)]
    [System.ComponentModel.Category("brirotix_AP_InvoiceProcessing")]
    public class CreateInvoiceInCoupa : System.Activities.Activity
    {

        /// <summary>
        /// Input bound by the caller, typed to document data from the Invoices extraction bundle;
        /// the Category attribute files it under Input in the designer's property grid.
        /// </summary>
        [System.ComponentModel.Category("Input")]
        public System.Activities.InArgument<UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.IDocumentData<UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Invoices>> in_extractedData { get; set; }

        /// <summary>
        /// Looks up resources under a base name equal to this class's full name, searching only the
        /// assembly that defines this class.
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("_brirotix_AP_InvoiceProcessing.CreateInvoiceInCoupa", typeof(CreateInvoiceInCoupa).Assembly);

        /// <summary>
        /// Setup order matters: the id map and the expression settings are in place before
        /// Implementation is assigned.
        /// </summary>
        public CreateInvoiceInCoupa()
        {
            // Created here because GetImplementation copies it on every build; a null map at that
            // point would make the copy constructor throw.
            ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // These namespaces let type names in the implementation's text expressions resolve
            // without full qualification.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<string>(new string[] {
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
                    "System.Reflection",
                    "UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction",
                    "UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle",
                    "System.ComponentModel",
                    "UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification"}));
            // Assemblies that the expressions may bind against; a type in an assembly missing from
            // this list cannot be resolved by the expression services.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>(new System.Activities.Expressions.AssemblyReference[] {
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("mscorlib")},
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
                        AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Drawing")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Common")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Primitives")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Linq")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Net.Mail")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib")},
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
                        AssemblyName = new System.Reflection.AssemblyName("UiPath.IntelligentOCR.StudioWeb.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("ExtendedExtractionRe.SAYcC2kuBuI1ynX43rW6qN4")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.EventBasedAsync")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("PresentationFramework")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("WindowsBase")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel")},
                    new System.Activities.Expressions.AssemblyReference() {
                        AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Primitives")}}));
            // Implementation is a delegate, so each call to GetImplementation builds a brand-new
            // tree with new node objects rather than reusing one instance.
            this.Implementation = this.GetImplementation;
            // Registers a CreateInvoiceInCoupa_Expressions instance, built with this activity, as
            // the object that supplies compiled expressions for the implementation.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_bd0d.CreateInvoiceInCoupa_Expressions(this));
        }

        /// <summary>
        /// Builds Sequence → Delay, tags each node through Init, and returns the tagged sequence as
        /// the body.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // Starting from a copy keeps constructor-time entries while preventing per-build
            // entries from piling up in the shared constructor map; it also discards the previous
            // build's map, whose node keys are gone anyway.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(ConstructorIdRefDictionary);

            Sequence sequence = new Sequence();

            Delay delay = new Delay();

            InArgument<System.TimeSpan> duration = new InArgument<System.TimeSpan>();

            // The TimeSpan type converter parses "00:00:30" as hours:minutes:seconds, giving 0 h,
            // 0 min, 30 s, a 30-second TimeSpan; ConvertFrom returns object, so the cast unboxes
            // it.
            Literal<System.TimeSpan> literal = new Literal<System.TimeSpan>() { Value = (TimeSpan)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:30")};
            literal.Result = null;
            literal.DisplayName = "Literal<TimeSpan>";
            // The literal becomes the delay's duration, so every run waits the same fixed 30
            // seconds.
            duration.Expression = literal;
            duration.EvaluationOrder = -1;
            delay.Duration = duration;
            delay.DisplayName = "Delay";
            // Init returns its argument as object, so the cast restores Delay for Add; the node is
            // recorded under "Delay_1" in IdRefDictionary.
            sequence.Activities.Add((Delay)Init(delay, "Delay_1"));

            sequence.DisplayName = "CreateInvoiceInCoupa";
            // The root is tagged "Sequence_1"; Dictionary.Add would throw ArgumentException if
            // this same sequence object were already a key, which the fresh map from the start of
            // the method rules out.
            return (Sequence)Init(sequence, "Sequence_1");

        }

		/// <summary>
		/// Entries added during construction; GetImplementation uses it as the seed for each
		/// build's map.
		/// </summary>
		internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }

		/// <summary>
		/// Records a node created during construction against its id and hands the same node back,
		/// so calls can be wrapped inline around a constructor expression.
		/// </summary>
		private object InitFromConstructor(object node, string idRef)
		{
			// Add rejects a second entry for the same node object with ArgumentException instead
			// of overwriting it.
			ConstructorIdRefDictionary.Add(node, idRef);
			return node;
		}

		/// <summary>
		/// Maps each node of the most recently built tree to its id; GetImplementation replaces it
		/// on every build.
		/// </summary>
		internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }

		/// <summary>
		/// Same pattern as InitFromConstructor but writes to the per-build map, so ids recorded
		/// here last only until the next build replaces it.
		/// </summary>
		private object Init(object node, string idRef)
		{
			IdRefDictionary.Add(node, idRef);
			return node;
		}
	}
}
