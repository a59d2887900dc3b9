// Stand-in for the workflow engine (System.Activities): a plain interpreter that runs activity trees
// in order on the calling thread. Only the members that this project's code calls are here.
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Linq;
using System.Reflection;
using System.Activities.Expressions;

namespace System.Activities
{
    public abstract class Activity
    {
        protected Activity() { DisplayName = GetType().Name; }

        public string DisplayName { get; set; }

        protected Func<Activity> Implementation { get; set; }

        internal Activity BuildImplementation() => Implementation?.Invoke();

        /// <summary>Runs this activity in the scope of <paramref name="context"/>.</summary>
        protected internal virtual void Execute(ActivityContext context)
        {
            // The real System.Activities Activity has no Execute method. In this stub, an activity
            // that does not override Execute throws when it is run inside a tree instead of
            // running.
            throw new NotSupportedException($"'{DisplayName}' cannot run inside a tree; invoke it as a workflow.");
        }
    }

    public abstract class Activity<TResult> : Activity
    {
        public OutArgument<TResult> Result { get; set; }

        internal abstract TResult Evaluate(ActivityContext context);
    }

    /// <summary>The scope an activity runs in: the workflow's arguments, then each enclosing scope's variables.</summary>
    public class ActivityContext
    {
        internal ActivityContext(Activity root, IEnumerable<LocationReference> references, IEnumerable<Location> locations)
        {
            Root = root;
            References = references.ToList();
            Locations = locations.ToList();
        }

        internal Activity Root { get; }
        internal List<LocationReference> References { get; }
        internal List<Location> Locations { get; }
        internal Dictionary<Activity, XamlIntegration.CompiledDataContext[]> Cache { get; } = new Dictionary<Activity, XamlIntegration.CompiledDataContext[]>();

        internal ActivityContext Push(IReadOnlyList<Variable> variables)
        {
            var scope = new ActivityContext(Root, References.Concat(variables), Locations.Concat(variables.Select(v => v.CreateLocation())));
            for (int i = 0; i < variables.Count; i++)
            {
                if (variables[i].DefaultExpression != null)
                {
                    scope.Locations[References.Count + i].Value = variables[i].EvaluateDefault(scope);
                }
            }
            return scope;
        }

        internal object EvaluateText(Type type, string expressionText, bool isReference)
        {
            var root = CompiledExpressionInvoker.GetCompiledExpressionRootForImplementation(Root);
            if (root == null || !root.CanExecuteExpression(type, expressionText, isReference, References, out int id))
            {
                throw new InvalidOperationException($"No compiled expression serves the expression '{expressionText}' in '{Root.DisplayName}'.");
            }
            return root.InvokeExpression(id, References, this);
        }
    }

    public class LocationReference
    {
        public LocationReference(string name, Type type)
        {
            Name = name;
            Type = type;
        }

        public string Name { get; set; }
        public Type Type { get; }
    }

    public abstract class Location
    {
        public object Value
        {
            get => GetValue();
            set => SetValue(value);
        }

        internal abstract object GetValue();
        internal abstract void SetValue(object value);
    }

    public class Location<T> : Location
    {
        private readonly Func<T> getter;
        private readonly Action<T> setter;
        private T value;

        internal Location() { }

        internal Location(Func<T> getter, Action<T> setter)
        {
            this.getter = getter;
            this.setter = setter;
        }

        public new T Value
        {
            get => getter != null ? getter() : value;
            set { if (setter != null) setter(value); else this.value = value; }
        }

        internal override object GetValue() => Value;
        internal override void SetValue(object newValue) => Value = newValue == null ? default : (T)newValue;
    }

    public abstract class Variable : LocationReference
    {
        internal Variable(Type type) : base(null, type) { }

        internal abstract Activity DefaultExpression { get; }
        internal abstract Location CreateLocation();
        internal abstract object EvaluateDefault(ActivityContext context);
    }

    public sealed class Variable<T> : Variable
    {
        public Variable() : base(typeof(T)) { }

        public Activity<T> Default { get; set; }

        internal override Activity DefaultExpression => Default;
        internal override Location CreateLocation() => new Location<T>();
        internal override object EvaluateDefault(ActivityContext context) => Default.Evaluate(context);
    }

    public abstract class Argument
    {
        /// <summary>
        /// This stub stores EvaluationOrder but never reads it, so arguments follow the declaration
        /// order that GetArguments gives. In the real engine it sets the order in which arguments
        /// are evaluated.
        /// </summary>
        public int EvaluationOrder { get; set; }

        internal abstract Type ArgumentType { get; }
        internal abstract Activity ExpressionActivity { get; }
    }

    public abstract class InArgument : Argument
    {
        public object Get(ActivityContext context) => GetObject(context);

        internal abstract object GetObject(ActivityContext context);
    }

    public sealed class InArgument<T> : InArgument
    {
        public InArgument() { }

        public InArgument(T constValue) { Expression = new Literal<T>(constValue); }

        public InArgument(Activity<T> expression) { Expression = expression; }

        public Activity<T> Expression { get; set; }

        internal override Type ArgumentType => typeof(T);
        internal override Activity ExpressionActivity => Expression;

        public new T Get(ActivityContext context) => Expression == null ? default : Expression.Evaluate(context);

        internal override object GetObject(ActivityContext context) => Get(context);

        public static implicit operator InArgument<T>(Activity<T> expression) => new InArgument<T>(expression);

        public static implicit operator InArgument<T>(T constValue) => new InArgument<T>(constValue);
    }

    public abstract class OutArgument : Argument
    {
        /// <summary>Writes through the bound location; an unbound argument drops the value.</summary>
        public void Set(ActivityContext context, object value)
        {
            var location = GetLocation(context);
            if (location != null) location.Value = value;
        }

        internal abstract Location GetLocation(ActivityContext context);
    }

    public sealed class OutArgument<T> : OutArgument
    {
        public OutArgument() { }

        public OutArgument(Activity<Location<T>> expression) { Expression = expression; }

        public Activity<Location<T>> Expression { get; set; }

        internal override Type ArgumentType => typeof(T);
        internal override Activity ExpressionActivity => Expression;

        public void Set(ActivityContext context, T value) => Set(context, (object)value);

        internal override Location GetLocation(ActivityContext context) => Expression?.Evaluate(context);
    }

    /// <summary>Runs a workflow as a root with named inputs and returns its named outputs.</summary>
    public static class WorkflowInvoker
    {
        public static IDictionary<string, object> Invoke(Activity workflow, IDictionary<string, object> inputs)
        {
            var arguments = GetArguments(workflow);
            foreach (var name in inputs.Keys)
            {
                if (!arguments.Any(a => a.Name == name))
                {
                    throw new ArgumentException($"'{workflow.DisplayName}' has no argument named '{name}'.", nameof(inputs));
                }
            }
            var references = arguments.Select(a => new LocationReference(a.Name, ArgumentType(a))).ToList();
            var locations = references.Select(r => (Location)Activator.CreateInstance(typeof(Location<>).MakeGenericType(r.Type), true)).ToList();
            var context = new ActivityContext(workflow, references, locations);
            for (int i = 0; i < arguments.Count; i++)
            {
                if (inputs.TryGetValue(arguments[i].Name, out var value))
                {
                    locations[i].Value = value;
                }
                else if (arguments[i].GetValue(workflow) is InArgument given && given.ExpressionActivity != null)
                {
                    locations[i].Value = given.GetObject(context);
                }
            }
            // The run starts only from the tree that Implementation builds, so a workflow that
            // sets no Implementation gets null here and cannot run. The real WorkflowInvoker also
            // runs an activity without an implementation tree, such as a code activity.
            workflow.BuildImplementation().Execute(context);
            var outputs = new Dictionary<string, object>();
            for (int i = 0; i < arguments.Count; i++)
            {
                if (typeof(OutArgument).IsAssignableFrom(arguments[i].PropertyType))
                {
                    outputs[arguments[i].Name] = locations[i].Value;
                }
            }
            return outputs;
        }

        /// <summary>The workflow's argument properties, in the order the class declares them.</summary>
        public static IList<PropertyInfo> GetArguments(Activity workflow) =>
            workflow.GetType().GetProperties(BindingFlags.Public | BindingFlags.Instance)
                .Where(p => typeof(Argument).IsAssignableFrom(p.PropertyType))
                .OrderBy(p => p.MetadataToken)
                .ToList();

        /// <summary>
        /// The real WorkflowInvoker has no such member. This one assumes that the argument property
        /// is generic and that its first type argument is the value type.
        /// </summary>
        public static Type ArgumentType(PropertyInfo argument) => argument.PropertyType.GetGenericArguments()[0];
    }
}
