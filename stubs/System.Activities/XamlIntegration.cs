// Stand-in for the workflow engine's compiled-expression contract (System.Activities.XamlIntegration).
using System.Collections.Generic;
using System.Linq.Expressions;

namespace System.Activities.XamlIntegration
{
    /// <summary>Implemented by the generated expression roots; the engine asks CanExecuteExpression, then InvokeExpression.</summary>
    public interface ICompiledExpressionRoot
    {
        string GetLanguage();
        bool CanExecuteExpression(Type type, string expressionText, bool isReference, IList<LocationReference> locations, out int expressionId);
        object InvokeExpression(int expressionId, IList<LocationReference> locations, ActivityContext activityContext);
        object InvokeExpression(int expressionId, IList<Location> locations);
        IList<string> GetRequiredLocations(int expressionId);
        Expression GetExpressionTreeForExpression(int expressionId, IList<LocationReference> locationReferences);
    }

    /// <summary>Base of the generated typed data contexts: reads and writes the scope's locations by index.</summary>
    public abstract class CompiledDataContext
    {
        private readonly IList<Location> locations;

        protected CompiledDataContext(IList<LocationReference> locationReferences, ActivityContext activityContext)
        {
            locations = activityContext.Locations;
        }

        protected CompiledDataContext(IList<Location> locations)
        {
            this.locations = locations;
        }

        protected CompiledDataContext(IList<LocationReference> locationReferences)
        {
        }

        protected object GetVariableValue(int index) => locations[index].Value;

        protected void SetVariableValue(int index, object value) => locations[index].Value = value;

        protected virtual void GetValueTypeValues() { }

        protected virtual void SetValueTypeValues() { }

        /// <summary>
        /// The tree comes back unchanged here. The real method rewrites it so that variable
        /// accesses go through the data context's locations.
        /// </summary>
        protected Expression RewriteExpressionTree(Expression originalExpression) => originalExpression;

        /// <summary>
        /// This stub ignores the expression id, root activity and context, and only wraps the two
        /// delegates in a plain location. The real method builds a location that records them so it
        /// can be found again.
        /// </summary>
        public Location<T> GetLocation<T>(Func<T> getMethod, Action<T> setMethod, int expressionId, Activity compiledRootActivity, ActivityContext activityContext) => new Location<T>(getMethod, setMethod);

        public Location<T> GetLocation<T>(Func<T> getMethod, Action<T> setMethod) => new Location<T>(getMethod, setMethod);

        protected static object GetDataContextActivities(Activity compiledRoot, bool forImplementation) => compiledRoot;

        /// <summary>One cache per scope execution and root, so a context never outlives its scope.</summary>
        protected static CompiledDataContext[] GetCompiledDataContextCache(object dataContextActivities, ActivityContext activityContext, Activity compiledRoot, bool forImplementation, int compiledDataContextCount)
        {
            if (!activityContext.Cache.TryGetValue(compiledRoot, out var cache))
            {
                cache = new CompiledDataContext[compiledDataContextCount];
                activityContext.Cache.Add(compiledRoot, cache);
            }
            return cache;
        }
    }
}
