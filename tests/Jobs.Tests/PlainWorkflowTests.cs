/*
 * Starts the smaller workflows through RobotRun and checks their timing, exit codes and output,
 * then calls the path-to-workflow map directly. Exit code 0 is a finished run, 1 a run stopped by
 * an error and 2 a refused path or input.
 */
using System.Diagnostics;
using Xunit;
using FileMap = UiPath.MapFilePathToActivity_93063903935340c8aab522ec692cb083;

namespace Jobs.Tests
{
    public class PlainWorkflowTests
    {
        [Theory]
        [InlineData("ProcessPayment.xaml")]
        [InlineData("CreateInvoiceInCoupa.xaml")]
        public void DelayWorkflowsWaitThirtySecondsThenEnd(string path)
        {
            // The upper bound leaves ten seconds for start-up around the thirty-second wait.
            var clock = Stopwatch.StartNew();
            var run = RobotRun.Start("", path);
            Assert.Equal(0, run.Code);
            Assert.InRange(clock.Elapsed.TotalSeconds, 30, 40);
        }

        [Fact]
        public void WrapUpProcessingRunsItsEmptySequence()
        {
            // The tuple compares the code and both captured streams at once: nothing is written to
            // either.
            Assert.Equal((0, "", ""), RobotRun.Start("", "WrapUpProcessing.xaml"));
        }

        [Fact]
        public void VendorCheckAnswersFalseOnEitherRandomBranch()
        {
            // The workflow picks a branch at random, so it is run eight times, and each run must
            // answer False.
            for (int i = 0; i < 8; i++)
            {
                var run = RobotRun.Start("", "ValidateVendorDataCoupa.xaml", "in_vendorName=ACME");
                Assert.Equal(0, run.Code);
                Assert.Equal("out_validationResult = False", run.Out.Trim());
            }
        }

        [Theory]
        [InlineData("Main_AP_InvoiceProcessing.xaml", typeof(_brirotix_AP_InvoiceProcessing.Main_AP_InvoiceProcessing))]
        [InlineData("ProcessPayment.xaml", typeof(_brirotix_AP_InvoiceProcessing.ProcessPayment))]
        [InlineData("ValidateInvoice.xaml", typeof(_brirotix_AP_InvoiceProcessing.ValidateInvoice))]
        [InlineData("ExtractInvoiceData.xaml", typeof(_brirotix_AP_InvoiceProcessing.ExtractInvoiceData))]
        [InlineData("WrapUpProcessing.xaml", typeof(_brirotix_AP_InvoiceProcessing.WrapUpProcessing))]
        [InlineData("CreateInvoiceInCoupa.xaml", typeof(_brirotix_AP_InvoiceProcessing.CreateInvoiceInCoupa))]
        [InlineData("ValidateVendorDataCoupa.xaml", typeof(_brirotix_AP_InvoiceProcessing.ValidateVendorDataCoupa))]
        [InlineData("./ProcessPayment.xaml", null)]
        [InlineData("processpayment.xaml", null)]
        public void MapGivesANewInstanceForEachHeldWorkflowAndNullForOtherPaths(string path, System.Type type)
        {
            // Each listed path yields an instance of its class and a second call another instance;
            // matching is exact, so a ./ prefix or other letter case gives null.
            var first = FileMap.MapFilePathToActivity(path);
            Assert.Equal(type, first?.GetType());
            Assert.True(first == null || !ReferenceEquals(first, FileMap.MapFilePathToActivity(path)));
        }

        [Theory]
        [InlineData("IP_232\\InvoiceProcessingMainView.xaml")]
        [InlineData("IP_232\\\\InvoiceProcessingMainView.xaml")]
        public void MapReadsBackslashesAsSlashes(string path)
        {
            // The subfolder workflow is listed but not part of this code: a match goes looking for its assembly.
            Assert.Throws<System.IO.FileNotFoundException>(() => FileMap.MapFilePathToActivity(path));
        }

        [Fact]
        public void StartReportsAListedWorkflowWhosePartIsNotHere()
        {
            // The path is listed but its class cannot be loaded, so the run exits with 1 and the
            // error names the class.
            var run = RobotRun.Start("", "GetInvoice.xaml");
            Assert.Equal(1, run.Code);
            Assert.Contains("brirotix_AP_InvoiceProcessing_GetInvoice", run.Err);
        }

        [Theory]
        [InlineData("Unknown.xaml")]
        [InlineData("WrapUpProcessing.xaml", "nope=1")]
        [InlineData("ValidateVendorDataCoupa.xaml", "in_vendorName")]
        public void StartRefusesAnUnknownPathOrInput(params string[] args)
        {
            var run = RobotRun.Start("", args);
            Assert.Equal(2, run.Code);
            // The last argument's name before any equals sign must appear in the error: the path
            // itself, the unknown input nope, or in_vendorName given without a value.
            Assert.Contains(args[^1].Split('=')[0], run.Err);
        }
    }
}
