// The start: a stand-in for the host that runs this project's workflows. It maps a workflow file path to its
// class through the project's MapFilePathToActivity, runs it with the given inputs and prints each output.
using System;
using System.Activities;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using UiPath.Core.Activities;
using UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction;
using UiPath.MicrosoftOffice365.Files.Models;
using UiPath.Platform.ResourceHandling;
using FileMap = UiPath.MapFilePathToActivity_93063903935340c8aab522ec692cb083;

namespace Robot
{
    public static class Program
    {
        /// <summary>Usage: Robot &lt;Workflow.xaml&gt; [name=value ...]. Exits 0 when the workflow ran to its end.</summary>
        public static int Main(string[] args)
        {
            if (args.Length == 0)
            {
                Console.Error.WriteLine("usage: Robot <Workflow.xaml> [name=value ...]");
                return 2;
            }
            InvokeWorkflowFile.WorkflowFileResolver = FileMap.MapFilePathToActivity;
            var workflow = FileMap.MapFilePathToActivity(args[0]);
            if (workflow == null)
            {
                Console.Error.WriteLine($"error: no workflow is known at '{args[0]}'");
                return 2;
            }
            var arguments = WorkflowInvoker.GetArguments(workflow);
            var inputs = new Dictionary<string, object>();
            foreach (var pair in args.Skip(1))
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
            try
            {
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
            if (dataType == null) return value?.ToString() ?? "(null)";
            var data = dataType.GetProperty(nameof(IDocumentData<object>.Data)).GetValue(value);
            return string.Concat(data.GetType().GetProperties()
                .Select(p => (p.Name, Value: p.GetValue(data)))
                .Where(f => f.Value is not null && !(f.Value is System.Collections.ICollection))
                .Select(f => $"{Environment.NewLine}  {f.Name} = {f.Value}"));
        }
    }
}
