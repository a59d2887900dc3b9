/*
 * Starts the extraction and validation workflows through RobotRun on files written to its drive
 * folder, checking exit codes and printed outputs, and checks the change notifications raised when
 * an extracted field is set. Output is compared with carriage returns removed, so the expected
 * text holds on either line ending.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction;
using UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle;
using Xunit;

namespace Jobs.Tests
{
    public class InvoiceDataTests
    {
        /// <summary>
        /// The expected output leaves out the Remark line, so keys the extraction does not know are
        /// dropped.
        /// </summary>
        private const string Invoice = "InvoiceNumber: INV-1001\nVendorName: ACME Corp\nDocumentDate: 2026-11-30\nTotalAmount: 1250.50\nRemark: not a field\n";

        [Fact]
        public void ExtractInvoiceDataReadsTheDriveFileIntoInvoices()
        {
            var file = RobotRun.DriveFile("extract.txt", Invoice);
            var run = RobotRun.Start("", "ExtractInvoiceData.xaml", "in_invoiceFile=" + file);
            Assert.Equal(0, run.Code);
            // Fields print in a fixed order rather than the file's, and 1250.50 is parsed as a
            // number, so it prints as 1250.5.
            Assert.Contains("out_extractedData = \n  VendorName = ACME Corp\n  InvoiceNumber = INV-1001\n  DocumentDate = 11/30/2026 00:00:00\n  TotalAmount = 1250.5\n", run.Out.Replace("\r", ""));
            // A drive file resolves to the drive folder joined with its name.
            Assert.Contains("out_updatedInvoiceFile = " + System.IO.Path.Combine(RobotRun.Drive, file), run.Out);
        }

        [Fact]
        public void ValidateInvoiceClassifiesThenExtractsALocalFile()
        {
            // This workflow takes a full local path, so the returned name is joined to the drive
            // folder.
            var file = System.IO.Path.Combine(RobotRun.Drive, RobotRun.DriveFile("validate.txt", "TotalAmount: 99\nVendorName: Globex\n"));
            var run = RobotRun.Start("", "ValidateInvoice.xaml", "invoiceToValidate=" + file);
            Assert.Equal((0, "extractedData = \n  VendorName = Globex\n  TotalAmount = 99\n"), (run.Code, run.Out.Replace("\r", "")));
        }

        [Fact]
        public void ADocumentWithoutFieldsLeavesThemEmpty()
        {
            var file = RobotRun.DriveFile("blank.txt", "Dear customer,\nno fields here\n");
            var run = RobotRun.Start("", "ExtractInvoiceData.xaml", "in_invoiceFile=" + file);
            Assert.Equal(0, run.Code);
            Assert.StartsWith("out_extractedData = \nout_updatedInvoiceFile = ", run.Out.Replace("\r", ""));
        }

        [Fact]
        public void AMissingDriveFileStopsTheRunNamingIt()
        {
            // No such file is under the drive folder; the not-found error names the path and the
            // run exits with 1.
            var run = RobotRun.Start("", "ExtractInvoiceData.xaml", "in_invoiceFile=nowhere/invoice.txt");
            Assert.Equal(1, run.Code);
            Assert.Contains("nowhere/invoice.txt", run.Err);
        }

        [Fact]
        public void SettingAFieldNotifiesOldAndNewValuesOnlyOnChange()
        {
            var events = new List<string>();
            var items = new Items();
            items.PropertyChanging += (s, e) => events.Add($"changing {e.PropertyName} {Pair((ITuple)e)}");
            items.PropertyChanged += (s, e) => events.Add($"changed {e.PropertyName} {Pair((ITuple)e)}");
            var first = new ExtractedFieldNoMultivalues<double?> { Value = 2 };
            var second = new ExtractedFieldNoMultivalues<double?> { Value = 3 };
            items.ItemsQuantities = first;
            // Setting the same instance again raises no events.
            items.ItemsQuantities = first;
            items.ItemsQuantities = second;
            Assert.Equal(new[] { "changing ItemsQuantities (null, 2)", "changed ItemsQuantities (null, 2)", "changing ItemsQuantities (2, 3)", "changed ItemsQuantities (2, 3)" }, events);

            var invoice = new Invoices();
            var seen = new List<string>();
            // The changing handler runs before the store, so it sees no number yet; the
            // self-assignment adds nothing.
            invoice.PropertyChanging += (s, e) => seen.Add($"{e.PropertyName} {Pair((ITuple)e)} now {invoice.InvoiceNumber}");
            invoice.PropertyChanged += (s, e) => seen.Add($"{e.PropertyName} {Pair((ITuple)e)} now {invoice.InvoiceNumber}");
            invoice.InvoiceNumber = new ExtractedField<string> { Value = "A-1" };
            invoice.InvoiceNumber = invoice.InvoiceNumber;
            Assert.Equal(new[] { "InvoiceNumber (null, A-1) now ", "InvoiceNumber (null, A-1) now A-1" }, seen);
        }

        /// <summary>
        /// Each event argument is read as a tuple of old then new value.
        /// </summary>
        private static string Pair(ITuple tuple) => $"({tuple[0] ?? "null"}, {tuple[1] ?? "null"})";
    }
}
