// Stand-in for the workflow engine's expression support (System.Activities.Expressions).
using System.Collections.Generic;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Activities.XamlIntegration;

namespace System.Activities.Expressions
{
    public sealed class Literal<T> : Activity<T>
    {
        public Literal() { }

        public Literal(T value) { Value = value; }

        public T Value { get; set; }

        internal override T Evaluate(ActivityContext context) => Value;
    }

    public class AssemblyReference
    {
        public AssemblyName AssemblyName { get; set; }
    }

    /// <summary>Keeps the imports a workflow's expression text was compiled with.</summary>
    public static class TextExpression
    {
        /// <summary>
        /// This stub keeps these imports and assembly references but never reads them. The real
        /// engine uses them when it compiles expression text.
        /// </summary>
        private static readonly ConditionalWeakTable<object, IList<string>> Namespaces = new ConditionalWeakTable<object, IList<string>>();
        private static readonly ConditionalWeakTable<object, IList<AssemblyReference>> References = new ConditionalWeakTable<object, IList<AssemblyReference>>();

        public static void SetNamespacesForImplementation(object target, IList<string> namespaces) => Namespaces.AddOrUpdate(target, namespaces);

        public static void SetReferencesForImplementation(object target, IList<AssemblyReference> references) => References.AddOrUpdate(target, references);
    }

    /// <summary>Binds a workflow to the compiled root that serves its expression text.</summary>
    public static class CompiledExpressionInvoker
    {
        private static readonly ConditionalWeakTable<object, ICompiledExpressionRoot> Roots = new ConditionalWeakTable<object, ICompiledExpressionRoot>();

        public static void SetCompiledExpressionRootForImplementation(object target, ICompiledExpressionRoot compiledExpressionRoot) => Roots.AddOrUpdate(target, compiledExpressionRoot);

        public static ICompiledExpressionRoot GetCompiledExpressionRootForImplementation(object target) => Roots.TryGetValue(target, out var root) ? root : null;
    }
}
