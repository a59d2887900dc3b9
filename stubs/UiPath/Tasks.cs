// Stand-in for the host's task centre (UiPath.Persistence.Activities): tasks live in this run; a wait prints the task
// and takes its outcome typed at the console.
using System;
using System.Activities;
using System.Threading;
using UiPath.Persistence.Activities.ExternalTask;
using UiPath.Platform;

namespace UiPath.Persistence.Activities.Model.Task
{
    public class TaskData
    {
        private static long lastId;

        /// <summary>A new task id, unique in this run.</summary>
        internal static long NextId() => Interlocked.Increment(ref lastId);

        public long? Id { get; set; }
    }
}

namespace UiPath.Persistence.Activities.ExternalTask
{
    public class ExternalTaskData : Model.Task.TaskData
    {
        public string Title { get; set; }
    }
}

namespace UiPath.Persistence.Activities
{
    /// <summary>Creates a task in the task centre; it gets an id.</summary>
    public sealed class CreateExternalTask : Activity
    {
        public OutArgument<ExternalTaskData> TaskObject { get; set; }
        public InArgument<string> Title { get; set; }

        protected override void Execute(ActivityContext context)
        {
            var task = new ExternalTaskData { Id = Model.Task.TaskData.NextId(), Title = Title.Get(context) };
            Console.WriteLine($"Task {task.Id} created: {task.Title}");
            TaskObject.Set(context, task);
        }
    }

    public sealed class AssignTask : Activity
    {
        public InArgument<long> TaskId { get; set; }
        public InArgument<string> UserNameOrEmail { get; set; }

        protected override void Execute(ActivityContext context)
        {
            Console.WriteLine($"Task {TaskId.Get(context)} assigned to {UserNameOrEmail.Get(context)}");
        }
    }

    public sealed class AddTaskComment : Activity
    {
        public InArgument<long> TaskId { get; set; }
        public InArgument<string> Comment { get; set; }

        protected override void Execute(ActivityContext context)
        {
            Console.WriteLine($"Task {TaskId.Get(context)} comment: {Comment.Get(context)}");
        }
    }

    /// <summary>Waits for a person to complete the task: its outcome is the answer typed at the console.</summary>
    public sealed class WaitForExternalTaskAndResume : Activity
    {
        public InArgument<ExternalTaskData> TaskInput { get; set; }
        public OutArgument<string> TaskAction { get; set; }

        protected override void Execute(ActivityContext context)
        {
            var task = TaskInput.Get(context);
            var outcome = ConsolePrompt.Ask($"Task {task.Id} ({task.Title}) outcome?");
            TaskAction?.Set(context, outcome);
        }
    }
}
