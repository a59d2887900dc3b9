/*
 * ProcessPayment is a workflow activity whose body is a sequence holding one 30-second delay and
 * nothing else. The constructor registers the namespaces and assemblies that text expressions
 * resolve against, attaches the compiled expression root, and points Implementation at
 * GetImplementation. Each time the runtime asks for the body, GetImplementation builds a fresh
 * activity tree and records every node it creates, with a string id, in IdRefDictionary. The
 * constructor must run first, because each build starts from a copy of ConstructorIdRefDictionary.
 */
namespace _brirotix_AP_InvoiceProcessing
{
    [System.ComponentModel.Browsable(true)]
    [System.ComponentModel.Category("brirotix_AP_InvoiceProcessing")]
    public partial class ProcessPayment : System.Activities.Activity
    {
        /// <summary>
        /// Looks up resources under the "_brirotix_AP_InvoiceProcessing.ProcessPayment" base name in
        /// this class's own assembly.
        /// </summary>
        private System.Resources.ResourceManager _rm = new System.Resources.ResourceManager("_brirotix_AP_InvoiceProcessing.ProcessPayment", typeof(ProcessPayment).Assembly);

        public ProcessPayment()
        {
            // Created empty before anything else, because GetImplementation copies it and would
            // fail if it were still null.
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // These namespaces let type names in this activity's text expressions resolve without
            // full qualification; they are attached to this activity, not set globally.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new string[] {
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
            // The assemblies searched when resolving types from the namespaces above; an assembly
            // missing here can leave an expression type unresolved.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Activities.Expressions.AssemblyReference[] {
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
                            AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants")}});
            // Assigns the method rather than a built tree, so the runtime gets a new tree from
            // GetImplementation whenever it requests the body.
            this.Implementation = this.GetImplementation;
            // Binds a ProcessPayment_Expressions instance to this activity, so its expressions are
            // evaluated through that compiled code instead of being parsed from text at run time.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new _brirotix_AP_InvoiceProcessing_ProcessPayment_ProcessPayment_MReuMAbu9kagQyb9wLhkIw.ProcessPayment_Expressions(this));
        }
        
        private System.Activities.Activity GetImplementation()
        {
            // Starts each build from a copy of the constructor-time entries, replacing the
            // previous build's map so ids from an earlier call do not carry over.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            System.Activities.Statements.Sequence sequence = new System.Activities.Statements.Sequence();
            System.Activities.Statements.Delay delay = new System.Activities.Statements.Delay();
            // The TimeSpan converter reads "00:00:30" as hours:minutes:seconds, giving 30 seconds;
            // as a literal it is the same on every run.
            delay.Duration = new System.Activities.InArgument<System.TimeSpan>() {
                        Expression = new System.Activities.Expressions.Literal<System.TimeSpan>() {
                            Value = ((System.TimeSpan)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.TimeSpan)).ConvertFrom("00:00:30"))), Result = null, DisplayName = "Literal<TimeSpan>"}, EvaluationOrder = -1};
            delay.DisplayName = "Delay";
            // Init records the delay under "Delay_1" and hands the same object back, so
            // registration fits inline; the cast is needed because Init returns object.
            sequence.Activities.Add(((System.Activities.Statements.Delay)(this.Init(delay, "Delay_1"))));
            sequence.DisplayName = "ProcessPayment";
            // The sequence is registered last, as "Sequence_1", after its child, so one build adds
            // exactly two entries to the copied map.
            return ((System.Activities.Statements.Sequence)(this.Init(sequence, "Sequence_1")));
        }


        /// <summary>
        /// Maps tree nodes to string ids; its contents are the starting point of every
        /// IdRefDictionary built later.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }

        /// <summary>
        /// Records a node created during construction and returns it unchanged so the call can wrap
        /// the expression that built it.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            // Dictionary.Add throws ArgumentException if this node is already present, so each
            // node can be registered only once.
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }


        /// <summary>
        /// Holds the node-to-id map for the most recent build only; it is replaced on each
        /// GetImplementation call.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }

        private object Init(object node, string idRef)
        {
            // Add throws on a node already in this build's map; nodes are new objects on each
            // call, so only registering the same object twice within one build would trigger it.
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
