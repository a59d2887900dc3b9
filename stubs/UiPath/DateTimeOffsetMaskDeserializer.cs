// Stand-in for the connector runtime's date converter (UiPath.IntegrationService.Activities.Runtime.Helpers):
// reads dates written with a Java-style mask such as yyyy-MM-dd'T'HH:mm:ss.SSSZ.
using System;
using System.Globalization;
using System.Text.RegularExpressions;
using Newtonsoft.Json;

namespace UiPath.IntegrationService.Activities.Runtime.Helpers
{
    public class DateTimeOffsetMaskDeserializer : JsonConverter
    {
        private readonly string format;

        public DateTimeOffsetMaskDeserializer(string mask)
        {
            // SSS is milliseconds and Z a zone offset in the mask; .NET writes them fff and zzz.
            format = mask.Replace("SSS", "fff").Replace("Z", "zzz");
        }

        public override bool CanConvert(Type objectType) => objectType == typeof(DateTimeOffset) || objectType == typeof(DateTimeOffset?);

        /// <summary>Reads a date written with the mask; a date the reader has already parsed is taken as it is.</summary>
        public override object ReadJson(JsonReader reader, Type objectType, object existingValue, JsonSerializer serializer)
        {
            switch (reader.Value)
            {
                case DateTimeOffset parsed: return parsed;
                case DateTime parsed: return new DateTimeOffset(parsed);
            }
            var text = (string)reader.Value;
            if (string.IsNullOrEmpty(text))
            {
                return null;
            }
            // A zone written as Z or +hhmm is brought to the +hh:mm form that zzz reads.
            text = Regex.Replace(Regex.Replace(text, "Z$", "+00:00"), @"([+-]\d\d)(\d\d)$", "$1:$2");
            return DateTimeOffset.ParseExact(text, format, CultureInfo.InvariantCulture);
        }

        public override void WriteJson(JsonWriter writer, object value, JsonSerializer serializer)
        {
            writer.WriteValue(((DateTimeOffset)value).ToString(format, CultureInfo.InvariantCulture));
        }
    }
}
