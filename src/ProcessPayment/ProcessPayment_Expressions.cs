/*
 * Answers the workflow engine's compiled-expression queries for the ProcessPayment workflow by
 * turning every one down. The engine calls CanExecuteExpression first and passes InvokeExpression
 * an id obtained from it. No id is ever issued here, so the invoke, required-location and
 * expression-tree members give null or an empty list whatever id arrives.
 */
using System;
using System.Activities;
using System.Activities.XamlIntegration;
using System.Collections.Generic;
using System.Linq.Expressions;

namespace _brirotix_AP_InvoiceProcessing_ProcessPayment_ProcessPayment_MReuMAbu9kagQyb9wLhkIw
{
    /// <summary>
    /// Compiled-expression root of ProcessPayment. Its tree holds literals only, so this root serves no
    /// expression text: CanExecuteExpression always answers false.
    /// </summary>
    public class ProcessPayment_Expressions : ICompiledExpressionRoot
    {
        private readonly Activity rootActivity;

        public ProcessPayment_Expressions(Activity rootActivity)
        {
            // A null root throws here, so every instance holds an activity.
            this.rootActivity = rootActivity ?? throw new ArgumentNullException(nameof(rootActivity));
        }

        public string GetLanguage() => "VB";

        public bool CanExecuteExpression(Type type, string expressionText, bool isReference, IList<LocationReference> locations, out int expressionId)
        {
            // -1 is not a usable id; a caller must check the false result before using it.
            expressionId = -1;
            return false;
        }

        public object InvokeExpression(int expressionId, IList<LocationReference> locations, ActivityContext activityContext) => null;

        public object InvokeExpression(int expressionId, IList<Location> locations) => null;

        public IList<string> GetRequiredLocations(int expressionId) => new List<string>();

        public Expression GetExpressionTreeForExpression(int expressionId, IList<LocationReference> locationReferences) => null;
    }
}
