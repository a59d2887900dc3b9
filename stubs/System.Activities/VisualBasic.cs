// Stand-in for the workflow engine's Visual Basic expression activities (Microsoft.VisualBasic.Activities):
// the text is served by the workflow's compiled expression root, never interpreted.
using System.Activities;

namespace Microsoft.VisualBasic.Activities
{
    public sealed class VisualBasicValue<TResult> : Activity<TResult>
    {
        public VisualBasicValue() { }

        public VisualBasicValue(string expressionText) { ExpressionText = expressionText; }

        public string ExpressionText { get; set; }

        internal override TResult Evaluate(ActivityContext context) => (TResult)context.EvaluateText(typeof(TResult), ExpressionText, false);
    }

    public sealed class VisualBasicReference<TResult> : Activity<Location<TResult>>
    {
        public VisualBasicReference() { }

        public VisualBasicReference(string expressionText) { ExpressionText = expressionText; }

        public string ExpressionText { get; set; }

        internal override Location<TResult> Evaluate(ActivityContext context) => (Location<TResult>)context.EvaluateText(typeof(TResult), ExpressionText, true);
    }
}
