// Stand-in for the workflow engine's validation namespace (System.Activities.Validation): the workflow
// classes import it; nothing in this project validates a tree before running it.
namespace System.Activities.Validation
{
    public sealed class ValidationSettings
    {
    }
}
