/*
 * Defines a workflow activity whose body is one named Sequence with no child activities, so
 * running it finishes at once without doing any work. The constructor sets up the expression
 * support the workflow runtime uses: a compiled-expression root, the assemblies that text
 * expressions may reference and the namespaces they import. It then gives the runtime a delegate,
 * so the body is built only when the runtime asks for it. Each node built is recorded against a
 * string id in a dictionary that is seeded from ids recorded during construction and replaced on
 * each build.
 */
using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Activities.XamlIntegration;
using System.Collections.Generic;
using System.ComponentModel;
using System.Diagnostics;
using System.Reflection;
using System.Resources;

namespace _brirotix_AP_InvoiceProcessing
{
    /// <summary>
    /// Browsable(true) and the category attribute let designers list this activity and group it
    /// under that category name.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("brirotix_AP_InvoiceProcessing")]
    public class WrapUpProcessing : System.Activities.Activity
    {
        /// <summary>
        /// Lookups through this manager search the assembly that holds this class for resources
        /// under the given base name.
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("_brirotix_AP_InvoiceProcessing.WrapUpProcessing", typeof(_brirotix_AP_InvoiceProcessing.WrapUpProcessing).Assembly);
        public WrapUpProcessing()
        {
            // Must exist before any node is recorded with InitFromConstructor, and before
            // GetImplementation copies it.
            this.ConstructorIdRefDictionary = new Dictionary<object, string>();
            // Registered on this instance so that expressions in the body are evaluated through
            // this compiled root object.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_da1c.WrapUpProcessing_Expressions(this));
            // These assemblies, together with the namespaces set below, form the context in which
            // the body's text expressions are resolved.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Activities.Expressions.AssemblyReference[] {
            new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new AssemblyName("Microsoft.VisualBasic")},
            new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new AssemblyName("mscorlib")},
            new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new AssemblyName("System")},
            new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new AssemblyName("System.Activities")},
            new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new AssemblyName("System.ComponentModel.TypeConverter")},
            new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new AssemblyName("System.Core")},
            new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new AssemblyName("System.Data")},
            new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new AssemblyName("System.Data.Common")},
            new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new AssemblyName("System.Data.DataSetExtensions")},
            new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new AssemblyName("System.Drawing")},
            new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new AssemblyName("System.Drawing.Common")},
            new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new AssemblyName("System.Drawing.Primitives")},
            new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new AssemblyName("System.Linq")},
            new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new AssemblyName("System.Net.Mail")},
            new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new AssemblyName("System.ObjectModel")},
            new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new AssemblyName("System.Private.CoreLib")},
            new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new AssemblyName("System.Xaml")},
            new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new AssemblyName("System.Xml")},
            new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new AssemblyName("System.Xml.Linq")},
            new System.Activities.Expressions.AssemblyReference() {
                    AssemblyName = new AssemblyName("UiPath.System.Activities")}});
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
            "GlobalConstantsNamespace"});
            // Assigning the method as a delegate defers building the body, and each call builds a
            // fresh Sequence and a fresh id map.
            this.Implementation = this.GetImplementation;
        }
        private System.Activities.Activity GetImplementation()
        {
            // A new copy on each build keeps the ids recorded in the constructor and drops those
            // of any earlier build, so Init cannot clash with an earlier build's nodes.
            this.IdRefDictionary = new Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // The sequence holds no activities, so it completes as soon as it is scheduled.
            System.Activities.Statements.Sequence node = new System.Activities.Statements.Sequence() {
                    DisplayName = "WrapUpProcessing"};
            // "Sequence_1" ties the runtime node to its id in the workflow definition; the node
            // may be registered only once per build.
            return (System.Activities.Statements.Sequence)this.Init(node, "Sequence_1");
        }

        /// <summary>
        /// Holds the ids recorded while the constructor runs and is the seed copied into
        /// IdRefDictionary on every build.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary
        {
            get;
            set;
        }

        private object InitFromConstructor(object node, string idRef)
        {
            // Dictionary.Add throws ArgumentException if the same node object is recorded twice.
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }

        /// <summary>
        /// Maps each node of the current build to its id, and GetImplementation replaces it rather
        /// than clearing it.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary
        {
            get;
            set;
        }

        private object Init(object node, string idRef)
        {
            // A node recorded twice in one build throws ArgumentException. Returning the node lets
            // a caller register and cast it in one expression, as GetImplementation does with its
            // Sequence.
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
