// Stand-ins for host namespaces that the workflow classes import but whose members they never call.
namespace UiPath.Core
{
    /// <summary>An item of a host work queue.</summary>
    public class QueueItem
    {
    }
}

namespace GlobalVariablesNamespace
{
    /// <summary>The project's global variables; this project declares none.</summary>
    public static class GlobalVariables
    {
    }
}

namespace GlobalConstantsNamespace
{
    /// <summary>The project's global constants; this project declares none.</summary>
    public static class GlobalConstants
    {
    }
}
