/*
 * Starts the main workflow from a channel message payload, saved to a JSON file and passed as a
 * trigger argument, with typed answers for its prompts, and checks the exit code and printed
 * lines. The payload's attachment name is looked up in the drive folder, so invoices are written
 * there first. One test deserialises the payload directly to check how dates and absent fields are
 * read.
 */
using System;
using System.IO;
using System.Linq;
using Newtonsoft.Json;
using UiPath.IntegrationService.Activities.SWEntities.C2AAC668FCD_teams_sub_channels_sub_messages_Trigger.Bundle;
using Xunit;

namespace Jobs.Tests
{
    public class MainProcessTests
    {
        private const string Invoice = "InvoiceNumber: INV-1001\nVendorName: ACME Corp\nTotalAmount: 1250.50\n";

        /// <summary>
        /// The created time is UTC with a Z suffix; the modified time has milliseconds and a +0200
        /// offset written with no colon.
        /// </summary>
        private static string Payload(string attachment) => "{\"id\":\"1733050200000\",\"messageType\":\"message\"," +
            "\"createdDateTime\":\"2026-12-01T09:30:00.000Z\",\"lastModifiedDateTime\":\"2026-12-01T11:30:00.250+0200\"," +
            "\"body\":{\"contentType\":\"html\",\"content\":\"New invoice\"},\"from\":{\"user\":{\"displayName\":\"Dana\",\"id\":\"u1\"}}," +
            "\"attachments\":[{\"id\":\"a1\",\"contentType\":\"reference\",\"name\":\"" + attachment + "\"}]}";

        private static string PayloadFile(string attachment)
        {
            // Saved in the drive folder's parent under a fresh GUID name, so each run gets its own
            // payload file and it is not a drive item.
            var path = Path.Combine(RobotRun.Drive, "..", Guid.NewGuid() + ".json");
            File.WriteAllText(path, Payload(attachment));
            return "--trigger=" + path;
        }

        [Fact]
        public void MainRunsTheWholeProcessFromAChannelMessage()
        {
            RobotRun.DriveFile("main-invoice.txt", Invoice);
            var corrected = Path.Combine(RobotRun.Drive, RobotRun.DriveFile("main-corrected.txt", Invoice));
            // Answers are typed lines read in order by the prompts: the corrected file's path
            // first, then eight Approve lines.
            var run = RobotRun.Start(corrected + "\n" + string.Concat(Enumerable.Repeat("Approve\n", 8)), "Main_AP_InvoiceProcessing.xaml", PayloadFile("main-invoice.txt"));
            Assert.True(run.Code == 0, run.Err);
            Assert.Contains("uipath-microsoft-teams CREATED channels/messages 1733050200000: main-invoice.txt", run.Out);
            Assert.Contains("Vendor ACME Corp of invoice INV-1001 does not match Coupa vendor COUPA-VENDOR-1", run.Out);
            Assert.Contains("Mail to ap-team@example.com: Invoice INV-1001 from ACME Corp sent for approval", run.Out);
            Assert.Contains("created: HR approval of invoice INV-1001 from ACME Corp, total 1250.5", run.Out);
            Assert.Contains("Invoice approval (HR): Approve", run.Out);
            Assert.Contains("Mail to vendor@example.com: Discrepancies in invoice INV-1001", run.Out);
            Assert.Contains("created: Review Invoice main-invoice.txt", run.Out);
            Assert.Contains("  TotalAmount = 1250.5", run.Out);
            // Output ends with a prompt's question: nothing more is printed after it.
            Assert.EndsWith("outcome? ", run.Out);
        }

        [Fact]
        public void EitherBranchGoesOnWithTheInvoiceItLeavesAndEndOfInputStopsTheRun()
        {
            RobotRun.DriveFile("branch-invoice.txt", Invoice);
            var corrected = Path.Combine(RobotRun.Drive, RobotRun.DriveFile("branch-corrected.txt", "InvoiceNumber: INV-1001-C\nVendorName: ACME Corporation\nTotalAmount: 12500\n"));
            bool seenTask = false, seenVendor = false;
            // The branch taken varies from run to run, so the run is repeated, at most 60 times,
            // until both branches have been seen.
            for (int i = 0; i < 60 && !(seenTask && seenVendor); i++)
            {
                // Three answers reach the vendor-data task; the approval that follows meets the end of input.
                var run = RobotRun.Start(corrected + "\nOK\nOK\n", "Main_AP_InvoiceProcessing.xaml", PayloadFile("branch-invoice.txt"));
                // End of input at a prompt stops the run with code 1 and its question in stderr.
                Assert.Equal(1, run.Code);
                Assert.Contains("End of input while waiting for an answer to: Task", run.Err);
                // A prompt for the reply's attachment marks the vendor branch, which goes on with
                // the corrected file's invoice.
                if (run.Out.Contains("Reply 'RE: Invoice correction needed' attachment path?"))
                {
                    seenVendor = true;
                    Assert.DoesNotContain("Validate the extracted invoice data", run.Out);
                    Assert.Contains("Vendor ACME Corporation of invoice INV-1001-C does not match", run.Out);
                }
                else
                {
                    // The other branch creates a validation task and keeps the invoice it started
                    // with.
                    seenTask = true;
                    Assert.Contains("created: Validate the extracted invoice data", run.Out);
                    Assert.Contains("Vendor ACME Corp of invoice INV-1001 does not match", run.Out);
                }
            }
            Assert.True(seenTask && seenVendor);
        }

        [Fact]
        public void AnAttachmentThatIsNotInTheDriveStopsTheRunNamingIt()
        {
            var run = RobotRun.Start("", "Main_AP_InvoiceProcessing.xaml", PayloadFile("not-there.pdf"));
            Assert.Equal(1, run.Code);
            // The not-found error quotes the drive item's name, which is the attachment name from
            // the payload.
            Assert.Contains("'not-there.pdf'", run.Err);
        }

        [Fact]
        public void PayloadDatesAreReadThroughTheMaskAndAbsentArraysStayNull()
        {
            // With and without date parsing, the created time comes out as the same UTC instant.
            foreach (var settings in new[] { new JsonSerializerSettings { DateParseHandling = DateParseHandling.None }, new JsonSerializerSettings() })
            {
                var message = JsonConvert.DeserializeObject<teams_sub_channels_sub_messages_Trigger>(Payload("x.txt"), settings);
                Assert.Equal(new DateTimeOffset(2026, 12, 1, 9, 30, 0, TimeSpan.Zero), message.createdDateTime);
                // Fields and arrays absent from the payload stay null rather than empty.
                Assert.Null(message.lastEditedDateTime);
                Assert.Null(message.mentions);
                Assert.Equal("x.txt", Assert.Single(message.attachments).name);
                Assert.Equal("Dana", message.from.user.displayName);
            }
            // With date parsing off, the offset and milliseconds of the modified time are read as
            // written.
            var withOffset = JsonConvert.DeserializeObject<teams_sub_channels_sub_messages_Trigger>(Payload("x.txt"), new JsonSerializerSettings { DateParseHandling = DateParseHandling.None });
            Assert.Equal(new DateTimeOffset(2026, 12, 1, 11, 30, 0, 250, TimeSpan.FromHours(2)), withOffset.lastModifiedDateTime);
            Assert.Equal(TimeSpan.FromHours(2), withOffset.lastModifiedDateTime.Value.Offset);
        }
    }
}
