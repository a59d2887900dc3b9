/*
 * Declines every compiled-expression query the workflow engine makes for the WrapUpProcessing
 * workflow. CanExecuteExpression issues no id, so the two InvokeExpression overloads,
 * GetRequiredLocations and GetExpressionTreeForExpression answer null or an empty list for any
 * input.
 */
using System;
using System.Activities;
using System.Activities.XamlIntegration;
using System.Collections.Generic;
using System.Linq.Expressions;

namespace Namespace_da1c
{
    /// <summary>
    /// Compiled-expression root of WrapUpProcessing. Its tree holds literals only, so this root serves no
    /// expression text: CanExecuteExpression always answers false.
    /// </summary>
    public class WrapUpProcessing_Expressions : ICompiledExpressionRoot
    {
        private readonly Activity rootActivity;

        public WrapUpProcessing_Expressions(Activity rootActivity)
        {
            // Rejects a null root at construction with ArgumentNullException.
            this.rootActivity = rootActivity ?? throw new ArgumentNullException(nameof(rootActivity));
        }

        public string GetLanguage() => "VB";

        public bool CanExecuteExpression(Type type, string expressionText, bool isReference, IList<LocationReference> locations, out int expressionId)
        {
            // On the declining path the out id is set to -1, since C# requires every out parameter
            // to be assigned before return.
            expressionId = -1;
            return false;
        }

        public object InvokeExpression(int expressionId, IList<LocationReference> locations, ActivityContext activityContext) => null;

        public object InvokeExpression(int expressionId, IList<Location> locations) => null;

        public IList<string> GetRequiredLocations(int expressionId) => new List<string>();

        public Expression GetExpressionTreeForExpression(int expressionId, IList<LocationReference> locationReferences) => null;
    }
}
