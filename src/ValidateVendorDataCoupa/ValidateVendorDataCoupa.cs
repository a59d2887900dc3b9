/*
 * Defines a workflow activity whose body is a tree of standard System.Activities statements, built
 * on demand and producing a single boolean output, out_validationResult. The constructor gives
 * in_vendorName a default expression and registers the namespaces and assemblies that the body's
 * text expressions may use. It also points Implementation at GetImplementation and sets the
 * compiled-expression root. Each time the runtime asks for the body, GetImplementation seeds a
 * fresh IdRefDictionary from ConstructorIdRefDictionary and passes every new node through Init,
 * which records the node under a fixed id. At run time the body draws a random 0 or 1 and, through
 * nested If branches, assigns a boolean literal to out_validationResult.
 */
#pragma warning disable
namespace _brirotix_AP_InvoiceProcessing
{
    using Microsoft.VisualBasic.Activities;
    using System;
    using System.Activities;
    using System.Activities.Expressions;
    using System.Activities.Validation;
    using System.Activities.XamlIntegration;
    using System.Collections.Generic;
    using System.ComponentModel;
    using System.Diagnostics;
    using System.Net.Mail;
    using System.Reflection;
    using System.Resources;
    using System.Runtime.CompilerServices;
    using System.Xml;
    using UiPath.Core;
    using UiPath.Core.Activities;
    using UiPath.IntelligentOCR.StudioWeb.Activities;
    using UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction;
    using UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification;
    using UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle;
    
    /// <summary>
    /// BrowsableAttribute(true) and CategoryAttribute are System.ComponentModel metadata that
    /// designer tools read to show the activity and group it under the given category name; the
    /// workflow runtime does not use them when executing the body.
    /// </summary>
    [BrowsableAttribute(true)]
    [CategoryAttribute("brirotix_AP_InvoiceProcessing")]
    public class ValidateVendorDataCoupa : System.Activities.Activity
    {
        /// <summary>
        /// Input carrying extracted invoice data, typed as IDocumentData over the Invoices bundle;
        /// a parent workflow binds it when placing this activity. Its Category value only groups it
        /// in property grids.
        /// </summary>
        [CategoryAttribute("Input")]
        public InArgument<IDocumentData<Invoices>> in_extractedData
        {
            // The getter is public, which lets the default metadata pass of
            // System.Activities.Activity find this property by reflection and register it as an
            // argument of the activity.
            get;
            // The public setter lets a parent workflow or a XAML loader assign the InArgument
            // binding.
            set;
        }
        
        /// <summary>
        /// Output that the body writes on each branch. The VisualBasicReference expressions inside
        /// GetImplementation refer to it by the text "out_validationResult", so renaming this
        /// property also means changing those expression texts and the compiled-expression root
        /// that evaluates them.
        /// </summary>
        [CategoryAttribute("Output")]
        public OutArgument<bool> out_validationResult
        {
            // Public so the metadata pass registers it as an argument and the caller can read the
            // result after execution.
            get;
            set;
        }
        
        /// <summary>
        /// Input for the vendor name. Unlike the other two arguments, it is given a default
        /// InArgument in the constructor, so it has a bound expression even when a caller sets
        /// nothing.
        /// </summary>
        [CategoryAttribute("Input")]
        public InArgument<string> in_vendorName
        {
            get;
            set;
        }
        
        /// <summary>
        /// Bound to the resource base name that matches this class's full name, in this class's own
        /// assembly. ResourceManager loads nothing at construction, so a missing resource set only
        /// surfaces when a Get method is called.
        /// </summary>
        private ResourceManager _rm = new ResourceManager("_brirotix_AP_InvoiceProcessing.ValidateVendorDataCoupa", typeof(ValidateVendorDataCoupa).Assembly);
        /// <summary>
        /// Order matters here: the id map is created first because GetImplementation copies it and
        /// InitFromConstructor writes to it. Implementation and the compiled-expression root are
        /// set before any caller can ask for the body.
        /// </summary>
        public ValidateVendorDataCoupa()
        {
            // Starts empty. GetImplementation copies all of its entries into every IdRefDictionary
            // it creates, so any id registered here appears in the id map of each tree that is
            // built afterwards.
            ConstructorIdRefDictionary = new Dictionary<object, string>();
            // The default binding uses a Literal<string> expression, which needs no text
            // compilation. A caller that assigns in_vendorName replaces this whole InArgument,
            // default value included.
            this.in_vendorName = new InArgument<string>
            {
                Expression = new Literal<string>
                {
                    Value = "",
                    Result = null,
                    DisplayName = "Literal<String>",
                },
                EvaluationOrder = -1,
            };
            
            // Attaches these namespaces to the activity as the import list for the text
            // expressions in its implementation, such as the VisualBasicValue condition and the
            // VisualBasicReference targets built in GetImplementation.
            TextExpression.SetNamespacesForImplementation(this, new List<string>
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
                "System.Reflection",
                "UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction",
                "UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle",
                "System.ComponentModel",
                "UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification",
                "System.Linq.Expressions",
                "System.Runtime.Serialization",
                "System.Numerics",
            });
            // Attaches the assembly references that go with the namespace imports above; together
            // they define which types the implementation's text expressions can bind to.
            TextExpression.SetReferencesForImplementation(this, new List<AssemblyReference>
            {
                new AssemblyReference
                {
                    // Each AssemblyName here is built from a simple name only, so no version,
                    // culture or public key token is pinned in these references.
                    AssemblyName = new AssemblyName("Microsoft.VisualBasic"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("mscorlib"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Activities"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.ComponentModel.TypeConverter"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Core"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Data"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Data.Common"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Data.DataSetExtensions"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Drawing"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Drawing.Common"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Drawing.Primitives"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Linq"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Net.Mail"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.ObjectModel"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Private.CoreLib"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Xaml"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Xml"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Xml.Linq"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("UiPath.System.Activities"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("UiPath.Studio.Constants"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Reflection.DispatchProxy"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Reflection.TypeExtensions"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Reflection.Metadata"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Memory.Data"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Console"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Security.Permissions"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Configuration.ConfigurationManager"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.ComponentModel"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Memory"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Private.Uri"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("UiPath.IntelligentOCR.StudioWeb.Activities"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("ExtendedExtractionRe.SAYcC2kuBuI1ynX43rW6qN4"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.ComponentModel.EventBasedAsync"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("PresentationFramework"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("WindowsBase"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.ComponentModel.Primitives"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Linq.Async"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Private.ServiceModel"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Collections"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Collections.NonGeneric"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Linq.Expressions"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Private.DataContractSerialization"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Runtime.Serialization.Formatters"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Runtime.Serialization.Primitives"),
                },
                new AssemblyReference
                {
                    AssemblyName = new AssemblyName("System.Runtime.Numerics"),
                },
            });
            // Implementation is a Func<Activity>, and the lambda defers building the tree until
            // the runtime requests it. GetImplementation creates new objects on every call, so
            // each request yields a separate tree with its own IdRefDictionary.
            this.Implementation = () => this.GetImplementation();
            // Registers an object from Namespace_394f, constructed with this activity, as the
            // compiled-expression root for the implementation. The runtime consults this object to
            // evaluate the text expressions in the body. Setting it in the constructor puts it in
            // place before the first call to Implementation.
            CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_394f.ValidateVendorDataCoupa_Expressions(this));
        }
        
        /// <summary>
        /// Builds ten nodes: five Sequences, two Ifs and three Assigns. Random.Next(0, 2) excludes
        /// its upper bound and so yields only 0 or 1, drawn from a new Random on each evaluation.
        /// Trace for a draw of 1: If_1 runs Sequence_2, If_2 tests the literal true, and Assign_2
        /// writes false. Trace for a draw of 0: Sequence_3 runs Assign_1, which writes false.
        /// Assign_3, the only assignment of true, sits in If_2's Else and is reached only if that
        /// literal condition changes.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // This must come before the first Init call, because Init adds to IdRefDictionary and
            // would throw NullReferenceException on a null map. Copying the constructor map also
            // throws ArgumentNullException if ConstructorIdRefDictionary is null.
            this.IdRefDictionary = new Dictionary<object, string>(ConstructorIdRefDictionary);
            // The tree is built fresh on every call and each node is registered under a fixed id
            // such as "If_1" or "Assign_2". Init keys its Dictionary on the node, so each node
            // may be registered only once per build; a repeated node throws.
            return (System.Activities.Activity)this.Init(
                new System.Activities.Statements.Sequence
                {
                    Activities = 
                    {
                        (System.Activities.Activity)this.Init(
                            new System.Activities.Statements.If
                            {
                                Condition = new VisualBasicValue<bool>("New Random().Next(0, 2) = 1"),
                                Then = (System.Activities.Activity)this.Init(
                                    new System.Activities.Statements.Sequence
                                    {
                                        Activities = 
                                        {
                                            (System.Activities.Activity)this.Init(
                                                new System.Activities.Statements.If
                                                {
                                                    Condition = new InArgument<bool>
                                                    {
                                                        Expression = new Literal<bool>
                                                        {
                                                            Value = true,
                                                            Result = null,
                                                            DisplayName = "Literal<Boolean>",
                                                        },
                                                        EvaluationOrder = -1,
                                                    },
                                                    Then = (System.Activities.Activity)this.Init(
                                                        new System.Activities.Statements.Sequence
                                                        {
                                                            Activities = 
                                                            {
                                                                (System.Activities.Activity)this.Init(
                                                                    new System.Activities.Statements.Assign
                                                                    {
                                                                        To = new OutArgument<bool>
                                                                        {
                                                                            Expression = new VisualBasicReference<bool>
                                                                            {
                                                                                ExpressionText = "out_validationResult",
                                                                                Result = null,
                                                                                DisplayName = "VisualBasicReference<Boolean>",
                                                                            },
                                                                            EvaluationOrder = -1,
                                                                        },
                                                                        Value = new InArgument<bool>
                                                                        {
                                                                            Expression = new Literal<bool>
                                                                            {
                                                                                Value = false,
                                                                                Result = null,
                                                                                DisplayName = "Literal<Boolean>",
                                                                            },
                                                                            EvaluationOrder = -1,
                                                                        },
                                                                        DisplayName = "Assign",
                                                                    }, 
                                                                    "Assign_2")
                                                            },
                                                            DisplayName = "Then",
                                                        }, 
                                                        "Sequence_4"),
                                                    Else = (System.Activities.Activity)this.Init(
                                                        new System.Activities.Statements.Sequence
                                                        {
                                                            Activities = 
                                                            {
                                                                (System.Activities.Activity)this.Init(
                                                                    new System.Activities.Statements.Assign
                                                                    {
                                                                        To = new OutArgument<bool>
                                                                        {
                                                                            Expression = new VisualBasicReference<bool>
                                                                            {
                                                                                ExpressionText = "out_validationResult",
                                                                                Result = null,
                                                                                DisplayName = "VisualBasicReference<Boolean>",
                                                                            },
                                                                            EvaluationOrder = -1,
                                                                        },
                                                                        Value = new InArgument<bool>
                                                                        {
                                                                            Expression = new Literal<bool>
                                                                            {
                                                                                Value = true,
                                                                                Result = null,
                                                                                DisplayName = "Literal<Boolean>",
                                                                            },
                                                                            EvaluationOrder = -1,
                                                                        },
                                                                        DisplayName = "Assign",
                                                                    }, 
                                                                    "Assign_3")
                                                            },
                                                            DisplayName = "Else",
                                                        }, 
                                                        "Sequence_5"),
                                                    DisplayName = "If",
                                                }, 
                                                "If_2")
                                        },
                                        DisplayName = "Then",
                                    }, 
                                    "Sequence_2"),
                                Else = (System.Activities.Activity)this.Init(
                                    new System.Activities.Statements.Sequence
                                    {
                                        Activities = 
                                        {
                                            (System.Activities.Activity)this.Init(
                                                new System.Activities.Statements.Assign
                                                {
                                                    To = new OutArgument<bool>
                                                    {
                                                        Expression = new VisualBasicReference<bool>
                                                        {
                                                            ExpressionText = "out_validationResult",
                                                            Result = null,
                                                            DisplayName = "VisualBasicReference<Boolean>",
                                                        },
                                                        EvaluationOrder = -1,
                                                    },
                                                    Value = new InArgument<bool>
                                                    {
                                                        Expression = new Literal<bool>
                                                        {
                                                            Value = false,
                                                            Result = null,
                                                            DisplayName = "Literal<Boolean>",
                                                        },
                                                        EvaluationOrder = -1,
                                                    },
                                                    DisplayName = "Assign",
                                                }, 
                                                "Assign_1")
                                        },
                                        DisplayName = "Else",
                                    }, 
                                    "Sequence_3"),
                                DisplayName = "If",
                            }, 
                            "If_1")
                    },
                    DisplayName = "ValidateVendorDataCoupa",
                    Variables = 
                    {
                        
                    },
                }, 
                "Sequence_1");
        }
        
        /// <summary>
        /// Ids recorded while the activity is being constructed. It is internal, so other code in
        /// the same assembly can read or replace it.
        /// </summary>
        internal Dictionary<object, string> ConstructorIdRefDictionary
        {
            // GetImplementation reads this map on every build, so replacing it affects only trees
            // built after the replacement.
            get;
            set;
        }
        
        /// <summary>
        /// Works like Init but writes to the constructor-time map instead of the per-build map. It
        /// returns the node unchanged so that a registration can wrap an object initializer inline.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            // Dictionary.Add throws ArgumentException when the node is already a key and
            // ArgumentNullException when the node is null. Nothing in this class clears this map,
            // so a node can be registered here at most once for the lifetime of the activity.
            this.ConstructorIdRefDictionary.Add(node, idRef);
            // The node comes back typed as object, so callers have to cast it back, as each Init
            // call in GetImplementation does with its (System.Activities.Activity) cast.
            return node;
        }
        
        /// <summary>
        /// Maps each node of the most recently built tree to its id, together with the copied
        /// constructor entries. GetImplementation replaces it at the start of every build, so it
        /// never describes an earlier tree.
        /// </summary>
        internal Dictionary<object, string> IdRefDictionary
        {
            // Settable because GetImplementation assigns a new map at the start of every build.
            get;
            set;
        }
        
        /// <summary>
        /// Records the node, then returns it so the call can sit inline inside a parent's object
        /// initializer. C# evaluates each argument before Init runs, so children are registered
        /// before their parents. In GetImplementation the order is Assign_2, Sequence_4, Assign_3,
        /// Sequence_5, If_2, Sequence_2, Assign_1, Sequence_3, If_1 and finally Sequence_1.
        /// </summary>
        private object Init(object node, string idRef)
        {
            // A duplicate or null node throws here, in the same way as in InitFromConstructor. A
            // failed Add aborts the whole build, because the exception propagates out of
            // GetImplementation before any tree is returned.
            this.IdRefDictionary.Add(node, idRef);
            // Returning the same instance keeps the node that is registered identical to the one
            // placed in the tree, so lookups by node in IdRefDictionary match the nodes in the
            // tree that GetImplementation returns.
            return node;
        }
    }
}
#pragma warning restore
