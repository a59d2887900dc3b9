// Stand-in for the connector service behind webhook triggers (UiPath.IntegrationService.Activities.Runtime): it keeps the
// files that each event's object carries, and resolves an event to its file in the drive folder.
using System;
using System.Activities;
using System.Collections.Concurrent;
using System.IO;
using System.Linq;
using UiPath.MicrosoftOffice365.Files.Models;

namespace UiPath.IntegrationService.Activities.Runtime.Activities
{
    public static class ConnectorEventObjects
    {
        private static readonly ConcurrentDictionary<string, string[]> Attachments = new ConcurrentDictionary<string, string[]>();

        /// <summary>Called by the trigger: the object an event names, with the names of the files it carries.</summary>
        public static void Record(string objectId, string[] attachmentNames) => Attachments[objectId] = attachmentNames;

        internal static string[] AttachmentsOf(string objectId) => objectId != null && Attachments.TryGetValue(objectId, out var names) ? names : Array.Empty<string>();
    }

    /// <summary>The invoice file of the event that started the process: the drive file that the event object's attachment names.</summary>
    public sealed class GetEventFile : Activity
    {
        public InArgument<string> UiPathEvent { get; set; }
        public InArgument<string> UiPathEventObjectType { get; set; }
        public InArgument<string> UiPathEventConnector { get; set; }
        public OutArgument<O365DriveRemoteItem> File { get; set; }
        public InArgument<string> UiPathEventObjectId { get; set; }

        protected override void Execute(ActivityContext context)
        {
            var objectId = UiPathEventObjectId.Get(context);
            var name = ConnectorEventObjects.AttachmentsOf(objectId).FirstOrDefault()
                ?? throw new InvalidOperationException($"The {UiPathEventObjectType.Get(context)} '{objectId}' carries no attachment.");
            var item = new O365DriveRemoteItem(name);
            if (!System.IO.File.Exists(item.LocalPath))
            {
                throw new FileNotFoundException($"The drive folder has no file '{name}' that the event's attachment names.", item.LocalPath);
            }
            Console.WriteLine($"{UiPathEventConnector.Get(context)} {UiPathEvent.Get(context)} {UiPathEventObjectType.Get(context)} {objectId}: {name}");
            File.Set(context, item);
        }
    }
}
