// Stand-in for the workflow engine's control-flow activities (System.Activities.Statements).
using System.Collections.ObjectModel;
using System.Linq;
using System.Threading;

namespace System.Activities.Statements
{
    /// <summary>Runs its activities in order; its variables form a new scope for them.</summary>
    public sealed class Sequence : Activity
    {
        public Collection<Activity> Activities { get; } = new Collection<Activity>();

        public Collection<Variable> Variables { get; } = new Collection<Variable>();

        protected internal override void Execute(ActivityContext context)
        {
            var scope = Variables.Count == 0 ? context : context.Push(Variables.ToList());
            foreach (var activity in Activities)
            {
                activity.Execute(scope);
            }
        }
    }

    public sealed class If : Activity
    {
        public InArgument<bool> Condition { get; set; }
        public Activity Then { get; set; }
        public Activity Else { get; set; }

        protected internal override void Execute(ActivityContext context)
        {
            (Condition.Get(context) ? Then : Else)?.Execute(context);
        }
    }

    /// <summary>Evaluates Value, then the location of To, and writes the value there.</summary>
    public sealed class Assign : Activity
    {
        public OutArgument To { get; set; }
        public InArgument Value { get; set; }

        protected internal override void Execute(ActivityContext context)
        {
            To.Set(context, Value.Get(context));
        }
    }

    /// <summary>Blocks the run for its duration.</summary>
    public sealed class Delay : Activity
    {
        public InArgument<TimeSpan> Duration { get; set; }

        protected internal override void Execute(ActivityContext context)
        {
            Thread.Sleep(Duration.Get(context));
        }
    }

    /// <summary>Prints its text as a line of the run's output.</summary>
    public sealed class WriteLine : Activity
    {
        public InArgument<string> Text { get; set; }

        protected internal override void Execute(ActivityContext context)
        {
            Console.WriteLine(Text.Get(context));
        }
    }
}
