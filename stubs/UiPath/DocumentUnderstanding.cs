// Stand-in for the document understanding service and its activities (UiPath.IntelligentOCR.StudioWeb.Activities):
// no ML here. A document is read as text, one "Field: value" line per field; a field absent from the text stays empty.
using System;
using System.Activities;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction;
using UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification;
using UiPath.Platform.ResourceHandling;

namespace UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction
{
    public interface IDocumentData<T>
    {
        T Data { get; }
    }

    public class ExtendedExtractionResultsForDocumentData
    {
        /// <summary>The fields that hold a value, one "Name = value" line each.</summary>
        public override string ToString() => string.Concat(DocumentFields.FieldProperties(GetType())
            .Select(p => (p.Name, Value: p.GetValue(this)))
            .Where(f => f.Value != null)
            .Select(f => $"{Environment.NewLine}  {f.Name} = {f.Value}"));
    }

    public class ExtractedField<T>
    {
        public T Value { get; set; }

        public override string ToString() => Convert.ToString(Value, CultureInfo.InvariantCulture);
    }

    public class ExtractedFieldNoMultivalues<T> : ExtractedField<T>
    {
    }

    internal sealed class DocumentData<T> : IDocumentData<T>
    {
        internal DocumentData(T data) { Data = data; }

        public T Data { get; }
    }
}

namespace UiPath.IntelligentOCR.StudioWeb.Activities.DocumentClassification
{
    public class DocumentData
    {
        /// <summary>The name of the document type the classifier recognised.</summary>
        public string DocumentType { get; set; }

        public override string ToString() => DocumentType;
    }
}

namespace UiPath.IntelligentOCR.StudioWeb.Activities
{
    internal static class DocumentFields
    {
        /// <summary>The document's "Field: value" lines, keyed by field name.</summary>
        internal static Dictionary<string, string> ReadFields(IResource file)
        {
            var fields = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
            foreach (var line in File.ReadLines(file.ToLocalResource().LocalPath))
            {
                int colon = line.IndexOf(':');
                if (colon > 0 && line.Substring(colon + 1).Trim().Length > 0)
                {
                    fields[line.Substring(0, colon).Trim()] = line.Substring(colon + 1).Trim();
                }
            }
            return fields;
        }

        internal static IEnumerable<System.Reflection.PropertyInfo> FieldProperties(Type documentType) =>
            documentType.GetProperties().Where(p => p.PropertyType.IsGenericType && typeof(ExtractedField<>).MakeGenericType(p.PropertyType.GetGenericArguments()).IsAssignableFrom(p.PropertyType));
    }

    public sealed class ClassifyDocument : Activity
    {
        /// <summary>
        /// Of its inputs this stub reads only FileInput. The project, classifier, endpoint, key,
        /// prompt, timeout and confidence inputs are ignored, while the real activity classifies
        /// through the service they name.
        /// </summary>
        public InArgument<string> ProjectId { get; set; }
        public InArgument<string> ClassifierId { get; set; }
        public InArgument<string> Endpoint { get; set; }
        public InArgument<string> ApiKey { get; set; }
        public InArgument<string> Prompt { get; set; }
        public Dictionary<string, InArgument<string>> GptPromptWithVariables { get; set; }
        public InArgument<IResource> FileInput { get; set; }
        public InArgument<int> TimeoutInSeconds { get; set; }
        public InArgument<float> MinimumConfidence { get; set; }
        public OutArgument<DocumentData> ClassificationResults { get; set; }

        /// <summary>Answers the document type whose fields the text holds most of; none when it holds none.</summary>
        protected override void Execute(ActivityContext context)
        {
            var fields = DocumentFields.ReadFields(FileInput.Get(context));
            // Each extraction type scores the number of its field names found in the text. For
            // example, if type A has 2 fields present and type B has 1, A wins. On a tie, the type
            // enumerated first wins.
            var best = AppDomain.CurrentDomain.GetAssemblies().SelectMany(a => a.GetTypes())
                .Where(t => t.IsSubclassOf(typeof(ExtendedExtractionResultsForDocumentData)))
                .Select(t => (Type: t, Count: DocumentFields.FieldProperties(t).Count(p => fields.ContainsKey(p.Name))))
                .Where(c => c.Count > 0)
                .OrderByDescending(c => c.Count)
                .FirstOrDefault();
            ClassificationResults.Set(context, best.Type == null ? null : new DocumentData { DocumentType = best.Type.Name });
        }
    }

    public sealed class ExtractDocumentDataWithDocumentData<T> : Activity where T : ExtendedExtractionResultsForDocumentData, new()
    {
        /// <summary>
        /// Only FileInput is read. Validation, confidence and persistence inputs have no effect in
        /// this stub, and the result is filled straight from the text's lines.
        /// </summary>
        public InArgument<string> ProjectId { get; set; }
        public InArgument<string> DocType { get; set; }
        public InArgument<string> Prompt { get; set; }
        public Dictionary<string, InArgument<string>> GptPromptWithVariables { get; set; }
        public InArgument<IResource> FileInput { get; set; }
        public InArgument<int> TimeoutInSeconds { get; set; }
        public InArgument<bool> ApplyAutoValidation { get; set; }
        public InArgument<int?> AutoValidationConfidenceThreshold { get; set; }
        public InArgument<bool> GenerateData { get; set; }
        public OutArgument<IDocumentData<T>> ExtractionResults { get; set; }
        public InArgument<string> PersistenceId { get; set; }
        public InArgument<string> ExtractorDocumentType { get; set; }
        public InArgument<string> DocumentBounds { get; set; }
        public InArgument<string> DocumentText { get; set; }
        public InArgument<string> DocumentObjectModel { get; set; }
        public InArgument<string> DocumentPath { get; set; }
        public InArgument<string> PredictionId { get; set; }
        public InArgument<string> ExtractorResult { get; set; }

        /// <summary>Fills each field of T that the text states, converted to the field's value type, through T's setters.</summary>
        protected override void Execute(ActivityContext context)
        {
            var fields = DocumentFields.ReadFields(FileInput.Get(context));
            var data = new T();
            foreach (var property in DocumentFields.FieldProperties(typeof(T)))
            {
                if (fields.TryGetValue(property.Name, out var text))
                {
                    var valueType = property.PropertyType.GetGenericArguments()[0];
                    var target = Nullable.GetUnderlyingType(valueType) ?? valueType;
                    var field = Activator.CreateInstance(property.PropertyType);
                    property.PropertyType.GetProperty("Value").SetValue(field, Convert.ChangeType(text, target, CultureInfo.InvariantCulture));
                    property.SetValue(data, field);
                }
            }
            ExtractionResults.Set(context, new DocumentData<T>(data));
        }
    }
}
