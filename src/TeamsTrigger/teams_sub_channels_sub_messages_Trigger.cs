/*
 * Describes one Teams channel message payload in two matching forms. The first is a JSON bundle of
 * type definitions and compiler options returned as constant strings by CompilerConfiguration. The
 * second is plain C# classes that Newtonsoft.Json can fill from a message. Both forms list the
 * same nine types with the same property names, nesting, collection flags and date converters.
 * Because the strings are fixed literals, a change to a class has no effect on the bundle text
 * unless that text is edited to match.
 */
using System;
using System.Collections.Generic;
using Newtonsoft.Json;
using UiPath.IntegrationService.Activities.Runtime.Helpers;

/// <summary>
/// Neither method takes input or reads state, so each call returns identical text.
/// </summary>
internal static class CompilerConfiguration
{
    /// <summary>
    /// Returns a "Types" map keyed by type name plus "Version" 1. Each entry has "Name",
    /// "Properties" and a null "BaseType".
    /// </summary>
    public static string GetBundleJson()
    {
        // A property type is either an assembly-qualified "ClrType" or a "DefinitionName" naming
        // another key in this map. For example, mentions.mentioned leads to "mentioned", whose
        // user property leads to "user". Doubled quotes are single quotes in this verbatim string,
        // so the \r\n and \" sequences inside the converter arguments stay escapes within the JSON
        // itself. Only mentions and attachments carry IsCollection with List`1, matching the two
        // List<T> properties below.
        return @"{""Types"":{""user"":{""Name"":""user"",""Properties"":[{""Name"":""displayName"",""Type"":{""ClrType"":""System.String, System.Private.CoreLib""}},{""Name"":""userIdentityType"",""Type"":{""ClrType"":""System.String, System.Private.CoreLib""}},{""Name"":""id"",""Type"":{""ClrType"":""System.String, System.Private.CoreLib""}}],""BaseType"":null},""mentioned"":{""Name"":""mentioned"",""Properties"":[{""Name"":""user"",""Type"":{""DefinitionName"":""user""}}],""BaseType"":null},""mentions"":{""Name"":""mentions"",""Properties"":[{""Name"":""mentioned"",""Type"":{""DefinitionName"":""mentioned""}},{""Name"":""id"",""Type"":{""ClrType"":""System.Nullable`1[[System.Int32, System.Private.CoreLib]], System.Private.CoreLib""}},{""Name"":""mentionText"",""Type"":{""ClrType"":""System.String, System.Private.CoreLib""}}],""BaseType"":null},""body"":{""Name"":""body"",""Properties"":[{""Name"":""contentType"",""Type"":{""ClrType"":""System.String, System.Private.CoreLib""}},{""Name"":""content"",""Type"":{""ClrType"":""System.String, System.Private.CoreLib""}}],""BaseType"":null},""channelIdentity"":{""Name"":""channelIdentity"",""Properties"":[{""Name"":""channelId"",""Type"":{""ClrType"":""System.String, System.Private.CoreLib""}},{""Name"":""teamId"",""Type"":{""ClrType"":""System.String, System.Private.CoreLib""}}],""BaseType"":null},""hostedContents"":{""Name"":""hostedContents"",""Properties"":[{""Name"":""temporaryId"",""Type"":{""ClrType"":""System.String, System.Private.CoreLib""}}],""BaseType"":null},""attachments"":{""Name"":""attachments"",""Properties"":[{""Name"":""contentUrl"",""Type"":{""ClrType"":""System.String, System.Private.CoreLib""}},{""Name"":""id"",""Type"":{""ClrType"":""System.String, System.Private.CoreLib""}},{""Name"":""contentType"",""Type"":{""ClrType"":""System.String, System.Private.CoreLib""}},{""Name"":""name"",""Type"":{""ClrType"":""System.String, System.Private.CoreLib""}}],""BaseType"":null},""from"":{""Name"":""from"",""Properties"":[{""Name"":""user"",""Type"":{""DefinitionName"":""user""}}],""BaseType"":null},""teams_sub_channels_sub_messages_Trigger"":{""Name"":""teams_sub_channels_sub_messages_Trigger"",""Properties"":[{""Name"":""mentions"",""Type"":{""DefinitionName"":""mentions""},""IsCollection"":true,""CollectionGenericType"":{""ClrType"":""System.Collections.Generic.List`1, System.Private.CoreLib""}},{""Name"":""body"",""Type"":{""DefinitionName"":""body""}},{""Name"":""channelIdentity"",""Type"":{""DefinitionName"":""channelIdentity""}},{""Name"":""hostedContents"",""Type"":{""DefinitionName"":""hostedContents""}},{""Name"":""attachments"",""Type"":{""DefinitionName"":""attachments""},""IsCollection"":true,""CollectionGenericType"":{""ClrType"":""System.Collections.Generic.List`1, System.Private.CoreLib""}},{""Name"":""from"",""Type"":{""DefinitionName"":""from""}},{""Name"":""lastModifiedDateTime"",""Type"":{""ClrType"":""System.Nullable`1[[System.DateTimeOffset, System.Private.CoreLib]], System.Private.CoreLib""},""Attributes"":{""Values"":[{""Type"":{""ClrType"":""Newtonsoft.Json.JsonConverterAttribute, Newtonsoft.Json""},""ConstructorArguments"":[{""Value"":""{\r\n  \""ClrType\"": \""UiPath.IntegrationService.Activities.Runtime.Helpers.DateTimeOffsetMaskDeserializer, UiPath.IntegrationService.Activities.Runtime\""\r\n}"",""Type"":{""ClrType"":""System.Activities.DesignViewModels.EntityTypeReference, System.Activities.ViewModels""}},{""Value"":""\""yyyy-MM-dd'T'HH:mm:ss.SSSZ\"""",""Type"":{""ClrType"":""System.String, System.Private.CoreLib""}}],""NamedArguments"":[]}]}},{""Name"":""importance"",""Type"":{""ClrType"":""System.String, System.Private.CoreLib""}},{""Name"":""createdDateTime"",""Type"":{""ClrType"":""System.Nullable`1[[System.DateTimeOffset, System.Private.CoreLib]], System.Private.CoreLib""},""Attributes"":{""Values"":[{""Type"":{""ClrType"":""Newtonsoft.Json.JsonConverterAttribute, Newtonsoft.Json""},""ConstructorArguments"":[{""Value"":""{\r\n  \""ClrType\"": \""UiPath.IntegrationService.Activities.Runtime.Helpers.DateTimeOffsetMaskDeserializer, UiPath.IntegrationService.Activities.Runtime\""\r\n}"",""Type"":{""ClrType"":""System.Activities.DesignViewModels.EntityTypeReference, System.Activities.ViewModels""}},{""Value"":""\""yyyy-MM-dd'T'HH:mm:ss.SSSZ\"""",""Type"":{""ClrType"":""System.String, System.Private.CoreLib""}}],""NamedArguments"":[]}]}},{""Name"":""locale"",""Type"":{""ClrType"":""System.String, System.Private.CoreLib""}},{""Name"":""messageType"",""Type"":{""ClrType"":""System.String, System.Private.CoreLib""}},{""Name"":""id"",""Type"":{""ClrType"":""System.String, System.Private.CoreLib""}},{""Name"":""odataContext"",""Type"":{""ClrType"":""System.String, System.Private.CoreLib""}},{""Name"":""lastEditedDateTime"",""Type"":{""ClrType"":""System.Nullable`1[[System.DateTimeOffset, System.Private.CoreLib]], System.Private.CoreLib""},""Attributes"":{""Values"":[{""Type"":{""ClrType"":""Newtonsoft.Json.JsonConverterAttribute, Newtonsoft.Json""},""ConstructorArguments"":[{""Value"":""{\r\n  \""ClrType\"": \""UiPath.IntegrationService.Activities.Runtime.Helpers.DateTimeOffsetMaskDeserializer, UiPath.IntegrationService.Activities.Runtime\""\r\n}"",""Type"":{""ClrType"":""System.Activities.DesignViewModels.EntityTypeReference, System.Activities.ViewModels""}},{""Value"":""\""yyyy-MM-dd'T'HH:mm:ss.SSSZ\"""",""Type"":{""ClrType"":""System.String, System.Private.CoreLib""}}],""NamedArguments"":[]}]}},{""Name"":""webUrl"",""Type"":{""ClrType"":""System.String, System.Private.CoreLib""}},{""Name"":""etag"",""Type"":{""ClrType"":""System.String, System.Private.CoreLib""}}],""BaseType"":null}},""Version"":1}";
    }

    /// <summary>
    /// Returns the assembly name, the target namespace, a null OriginalHash and a MetadataHash. The
    /// namespace string equals the namespace declared below.
    /// </summary>
    public static string GetCompilerOptionsJson()
    {
        return "{\"Version\":1,\"AssemblyName\":\"C2AAC668FCD_teams_su.aVZliCyrSK1Et8fe1G6Coy3\",\"Namespace\":\"UiPath.IntegrationService.Activities.SWEntities.C2AAC668FCD_teams_sub_channels_sub_messages_Trigger.Bundle\",\"OriginalHash\":null,\"MetadataHash\":\"m+5jnxJgJIjsofAC5G2bvdoDLjiZeRzOLcMRi11QAD5sohCVvb3f+joOV/ZhxKkwcNI2E6DyUzqn7C6My5BAPQ==\"}";
    }
}

namespace UiPath.IntegrationService.Activities.SWEntities.C2AAC668FCD_teams_sub_channels_sub_messages_Trigger.Bundle
{
    /// <summary>
    /// Shared by mentioned and from, which both wrap it under a property named user.
    /// </summary>
    public class user
    {
        public string displayName { get; set; }
        public string userIdentityType { get; set; }
        public string id { get; set; }
    }

    /// <summary>
    /// A single-property wrapper, so reaching the user's name takes
    /// mentions[i].mentioned.user.displayName.
    /// </summary>
    public class mentioned
    {
        public user user { get; set; }
    }

    /// <summary>
    /// One element of the trigger's mentions list.
    /// </summary>
    public class mentions
    {
        public mentioned mentioned { get; set; }
        /// <summary>
        /// Nullable, so an id missing from the JSON stays null instead of becoming 0.
        /// </summary>
        public Int32? id { get; set; }
        public string mentionText { get; set; }
    }

    public class body
    {
        public string contentType { get; set; }
        public string content { get; set; }
    }

    /// <summary>
    /// Holds the channel and team identifiers as plain strings, with no parsing or checks.
    /// </summary>
    public class channelIdentity
    {
        public string channelId { get; set; }
        public string teamId { get; set; }
    }

    /// <summary>
    /// Modelled as one object, not a list, unlike attachments, in both the class and the bundle.
    /// </summary>
    public class hostedContents
    {
        public string temporaryId { get; set; }
    }

    /// <summary>
    /// One element of the trigger's attachments list. All four fields are strings, so contentUrl is
    /// not checked as a URL.
    /// </summary>
    public class attachments
    {
        public string contentUrl { get; set; }
        public string id { get; set; }
        public string contentType { get; set; }
        public string name { get; set; }
    }

    /// <summary>
    /// Same shape as mentioned, kept as its own type so each bundle entry maps to one class.
    /// </summary>
    public class from
    {
        public user user { get; set; }
    }

    /// <summary>
    /// Root type; its properties are read from the top-level JSON object. No property is set in a
    /// constructor, so the lists and nested objects stay null when their keys are absent.
    /// </summary>
    public class teams_sub_channels_sub_messages_Trigger
    {
        public List<mentions> mentions { get; set; }
        public body body { get; set; }
        public channelIdentity channelIdentity { get; set; }
        public hostedContents hostedContents { get; set; }
        public List<attachments> attachments { get; set; }
        public from from { get; set; }
        /// <summary>
        /// Newtonsoft passes the mask string to the DateTimeOffsetMaskDeserializer constructor; how
        /// the mask is applied is decided by that class. The bundle lists the same converter type
        /// and mask for this property.
        /// </summary>
        [JsonConverter(typeof(DateTimeOffsetMaskDeserializer), "yyyy-MM-dd'T'HH:mm:ss.SSSZ")]
        public DateTimeOffset? lastModifiedDateTime { get; set; }
        public string importance { get; set; }
        /// <summary>
        /// Same converter and mask as lastModifiedDateTime; a missing value leaves the nullable
        /// property null.
        /// </summary>
        [JsonConverter(typeof(DateTimeOffsetMaskDeserializer), "yyyy-MM-dd'T'HH:mm:ss.SSSZ")]
        public DateTimeOffset? createdDateTime { get; set; }
        public string locale { get; set; }
        public string messageType { get; set; }
        public string id { get; set; }
        /// <summary>
        /// There is no JsonProperty attribute, so Newtonsoft fills this only from a key whose name
        /// matches odataContext, ignoring case.
        /// </summary>
        public string odataContext { get; set; }
        /// <summary>
        /// Third date field with the identical converter arguments; all three must change together
        /// and in the bundle to stay consistent.
        /// </summary>
        [JsonConverter(typeof(DateTimeOffsetMaskDeserializer), "yyyy-MM-dd'T'HH:mm:ss.SSSZ")]
        public DateTimeOffset? lastEditedDateTime { get; set; }
        public string webUrl { get; set; }
        /// <summary>
        /// Kept as an opaque string, like the other text fields here.
        /// </summary>
        public string etag { get; set; }
    }
}
