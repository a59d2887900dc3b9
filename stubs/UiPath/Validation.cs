// Stand-in for the document validation actions of the host's task centre (UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation):
// an action gets an id when created; a wait prints it with its data and takes the reviewer's answer at the console.
using System;
using System.Activities;
using UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction;
using UiPath.Persistence.Activities.Model.Task;
using UiPath.Platform;

namespace UiPath.IntelligentOCR.StudioWeb.Activities.DataValidation
{
    public class ValidationActionData
    {
        public long? Id { get; set; }
        public string Title { get; set; }
    }

    public class CreatedValidationAction<T>
    {
        public ValidationActionData ActionData { get; set; }
        public IDocumentData<T> DocumentData { get; set; }
    }

    public sealed class CreateValidationAction<T> : Activity
    {
        public OutArgument<CreatedValidationAction<T>> ValidationAction { get; set; }
        public InArgument<string> ActionTitle { get; set; }
        public InArgument<IDocumentData<T>> DocumentData { get; set; }

        protected override void Execute(ActivityContext context)
        {
            var action = new CreatedValidationAction<T>
            {
                ActionData = new ValidationActionData { Id = TaskData.NextId(), Title = ActionTitle.Get(context) },
                DocumentData = DocumentData.Get(context),
            };
            Console.WriteLine($"Validation action {action.ActionData.Id} created: {action.ActionData.Title}");
            ValidationAction.Set(context, action);
        }
    }

    /// <summary>Shows the action's fields and waits for the reviewer to confirm them; the data comes back as validated.</summary>
    public sealed class WaitForValidationActionAndResume<T> : Activity
    {
        public InArgument<CreatedValidationAction<T>> ValidationAction { get; set; }
        public OutArgument<IDocumentData<T>> ValidatedExtractionResults { get; set; }

        protected override void Execute(ActivityContext context)
        {
            var action = ValidationAction.Get(context);
            Console.WriteLine($"Validation action {action.ActionData.Id} ({action.ActionData.Title}) holds:{(action.DocumentData == null ? null : action.DocumentData.Data)}");
            ConsolePrompt.Ask($"Validation action {action.ActionData.Id} ({action.ActionData.Title}) outcome?");
            ValidatedExtractionResults?.Set(context, action.DocumentData);
        }
    }
}
