// Stand-in for the host platform's resource handling (UiPath.Platform.ResourceHandling): a resource is a
// file, and a local resource is a file on this machine's disk.
using System.IO;
using UiPath.MicrosoftOffice365.Files.Models;

namespace UiPath.Platform.ResourceHandling
{
    public interface IResource
    {
        string FullName { get; }
    }

    public interface ILocalResource : IResource
    {
        string LocalPath { get; }
    }

    public sealed class LocalResource : ILocalResource
    {
        public LocalResource(string localPath) { LocalPath = Path.GetFullPath(localPath); }

        public string LocalPath { get; }
        public string FullName => LocalPath;

        public override string ToString() => LocalPath;
    }

    public static class ResourceExtensions
    {
        /// <summary>The local file behind a resource; a file that is not there stops the run with its path.</summary>
        public static ILocalResource ToLocalResource(this IResource resource)
        {
            var local = resource as ILocalResource ?? new LocalResource(((O365DriveRemoteItem)resource).LocalPath);
            if (!File.Exists(local.LocalPath))
            {
                throw new FileNotFoundException($"No file at '{resource.FullName}' ({local.LocalPath}).", local.LocalPath);
            }
            return local;
        }
    }
}

namespace UiPath.MicrosoftOffice365.Files.Models
{
    using UiPath.Platform.ResourceHandling;

    /// <summary>A file of the cloud drive, which here is the local folder that O365_DRIVE_FOLDER names (default ./drive).</summary>
    public sealed class O365DriveRemoteItem : IResource
    {
        public O365DriveRemoteItem(string fullName) { FullName = fullName; }

        public static string DriveFolder => Path.GetFullPath(System.Environment.GetEnvironmentVariable("O365_DRIVE_FOLDER") ?? "drive");

        public string FullName { get; }
        public string LocalPath => Path.Combine(DriveFolder, FullName);

        public override string ToString() => FullName;
    }
}
