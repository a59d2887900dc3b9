// The start: a stand-in for the host that runs this project's workflows. It maps a workflow file path to its
// class through the project's MapFilePathToActivity, runs it with the given inputs and prints each output.
using System;
using System.Activities;
using System.Collections.Generic;
using System.ComponentModel;
using System.IO;
using System.Linq;
using Newtonsoft.Json;
using UiPath.Core.Activities;
using UiPath.IntegrationService.Activities.Runtime.Activities;
using UiPath.IntegrationService.Activities.SWEntities.C2AAC668FCD_teams_sub_channels_sub_messages_Trigger.Bundle;
using UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction;
using UiPath.MicrosoftOffice365.Files.Models;
using UiPath.Platform.ResourceHandling;
using FileMap = UiPath.MapFilePathToActivity_93063903935340c8aab522ec692cb083;

namespace Robot
{
    public static class Program
    {
        /// <summary>Usage: Robot &lt;Workflow.xaml&gt; [name=value ...] [--trigger=payload.json]. Exits 0 when the workflow ran to its end.</summary>
        public static int Main(string[] args)
        {
            if (args.Length == 0)
            {
                Console.Error.WriteLine("usage: Robot <Workflow.xaml> [name=value ...] [--trigger=payload.json]");
                return 2;
            }
            InvokeWorkflowFile.WorkflowFileResolver = FileMap.MapFilePathToActivity;
            try
            {
                var workflow = FileMap.MapFilePathToActivity(args[0]);
                if (workflow == null)
                {
                    Console.Error.WriteLine($"error: no workflow is known at '{args[0]}'");
                    return 2;
                }
                var arguments = WorkflowInvoker.GetArguments(workflow);
                var inputs = new Dictionary<string, object>();
                foreach (var pair in args.Skip(1).SelectMany(a => a.StartsWith(TriggerOption) ? TriggerInputs(a.Substring(TriggerOption.Length)) : new[] { a }))
                {
                    int eq = pair.IndexOf('=');
                    var name = eq < 0 ? pair : pair.Substring(0, eq);
                    var argument = arguments.FirstOrDefault(a => a.Name == name);
                    if (eq < 0 || argument == null)
                    {
                        Console.Error.WriteLine($"error: '{args[0]}' has no input named '{name}'");
                        return 2;
                    }
                    inputs[name] = Convert(pair.Substring(eq + 1), WorkflowInvoker.ArgumentType(argument));
                }
                foreach (var output in WorkflowInvoker.Invoke(workflow, inputs))
                {
                    Console.WriteLine($"{output.Key} = {Format(output.Value)}");
                }
                return 0;
            }
            catch (Exception e)
            {
                Console.Error.WriteLine($"error: {e.Message}");
                return 1;
            }
        }

        private const string TriggerOption = "--trigger=";

        /// <summary>
        /// A Teams channel-message payload as the trigger event: the connector service records the files its
        /// attachments name, and the event arguments become the workflow's inputs.
        /// </summary>
        private static string[] TriggerInputs(string payloadFile)
        {
            var payload = File.ReadAllText(payloadFile);
            var message = JsonConvert.DeserializeObject<teams_sub_channels_sub_messages_Trigger>(payload, new JsonSerializerSettings { DateParseHandling = DateParseHandling.None });
            ConnectorEventObjects.Record(message.id, message.attachments?.Select(a => a.name).ToArray() ?? Array.Empty<string>());
            return new[]
            {
                "UiPathEventConnector=uipath-microsoft-teams",
                "UiPathEvent=CREATED",
                "UiPathEventObjectType=channels/messages",
                "UiPathEventObjectId=" + message.id,
                "UiPathAdditionalEventData=" + payload,
            };
        }

        /// <summary>A typed input from its text: a file path for resources, a path inside the drive folder for a drive item.</summary>
        private static object Convert(string text, Type type)
        {
            if (type == typeof(IResource) || type == typeof(ILocalResource)) return new LocalResource(text);
            if (type == typeof(O365DriveRemoteItem)) return new O365DriveRemoteItem(text);
            return TypeDescriptor.GetConverter(type).ConvertFromInvariantString(text);
        }

        /// <summary>Extracted document data prints as the fields it holds, one a line.</summary>
        private static string Format(object value)
        {
            var dataType = value?.GetType().GetInterfaces().FirstOrDefault(i => i.IsGenericType && i.GetGenericTypeDefinition() == typeof(IDocumentData<>));
            return dataType == null ? value?.ToString() ?? "(null)" : dataType.GetProperty(nameof(IDocumentData<object>.Data)).GetValue(value)?.ToString();
        }
    }
}
