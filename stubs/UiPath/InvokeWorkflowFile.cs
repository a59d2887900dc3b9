// Stand-in for the host's Invoke Workflow File activity (UiPath.Core.Activities): runs another workflow of the
// project as its own root, binding its arguments by name.
using System;
using System.Activities;
using System.Collections.Generic;
using System.Linq;

namespace UiPath.Core.Activities
{
    public sealed class InvokeWorkflowFile : Activity
    {
        /// <summary>Maps a workflow file path to a new instance of its class; the host that runs the project sets it.</summary>
        public static Func<string, Activity> WorkflowFileResolver { get; set; }

        public string WorkflowFileName { get; set; }

        public Dictionary<string, Argument> Arguments { get; set; } = new Dictionary<string, Argument>();

        protected override void Execute(ActivityContext context)
        {
            var workflow = WorkflowFileResolver?.Invoke(WorkflowFileName)
                ?? throw new InvalidOperationException($"No workflow is known at '{WorkflowFileName}'.");
            var inputs = Arguments.Where(a => a.Value is InArgument).ToDictionary(a => a.Key, a => ((InArgument)a.Value).Get(context));
            var outputs = WorkflowInvoker.Invoke(workflow, inputs);
            foreach (var output in Arguments.Where(a => a.Value is OutArgument))
            {
                ((OutArgument)output.Value).Set(context, outputs[output.Key]);
            }
        }
    }
}
