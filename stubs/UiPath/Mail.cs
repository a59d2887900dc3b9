// Stand-in for the host's Outlook 365 mail (UiPath.MicrosoftOffice365): a sent message is printed; waiting for a reply
// asks at the console for the path of the reply's attachment.
using System;
using System.Activities;
using UiPath.MicrosoftOffice365.Mail.Models;
using UiPath.MicrosoftOffice365.Models;
using UiPath.Platform;
using UiPath.Platform.ResourceHandling;

namespace UiPath.MicrosoftOffice365.Models
{
    public class Office365Message
    {
        public string Subject { get; set; }
        public string[] AttachmentPaths { get; set; } = Array.Empty<string>();
    }
}

namespace UiPath.MicrosoftOffice365.Mail.Models
{
    /// <summary>A mail attachment saved on this machine.</summary>
    public class O365AttachmentLocalItem : ILocalResource
    {
        public O365AttachmentLocalItem(string localPath) { LocalPath = System.IO.Path.GetFullPath(localPath); }

        public string LocalPath { get; }
        public string FullName => LocalPath;
    }
}

namespace UiPath.MicrosoftOffice365.Activities.Mail
{
    public sealed class SendMail : Activity
    {
        public InArgument<string> To { get; set; }
        public InArgument<string> Subject { get; set; }
        public InArgument<string> Body { get; set; }

        protected override void Execute(ActivityContext context)
        {
            Console.WriteLine($"Mail to {To.Get(context)}: {Subject.Get(context)}{Environment.NewLine}  {Body.Get(context)}");
        }
    }

    /// <summary>Waits for the reply to a mail: the path typed at the console is the reply's attachment.</summary>
    public sealed class WaitForReply : Activity
    {
        public InArgument<string> Subject { get; set; }
        public OutArgument<Office365Message> Reply { get; set; }

        protected override void Execute(ActivityContext context)
        {
            var subject = "RE: " + Subject.Get(context);
            var path = ConsolePrompt.Ask($"Reply '{subject}' attachment path?");
            Reply.Set(context, new Office365Message { Subject = subject, AttachmentPaths = new[] { path } });
        }
    }

    public sealed class DownloadAttachments : Activity
    {
        public InArgument<Office365Message> Email { get; set; }
        public OutArgument<O365AttachmentLocalItem[]> Attachments { get; set; }

        protected override void Execute(ActivityContext context)
        {
            Attachments.Set(context, Array.ConvertAll(Email.Get(context).AttachmentPaths, p => new O365AttachmentLocalItem(p)));
        }
    }
}
