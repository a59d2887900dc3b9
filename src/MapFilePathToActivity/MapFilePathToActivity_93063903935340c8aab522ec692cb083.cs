/*
 * Maps a workflow file path, relative to the project root, to a new instance of the compiled
 * activity type for that file. The path is normalized to forward slashes and then compared in turn
 * against a fixed set of known names. On a match, the type is loaded by assembly name and type
 * name through Activator, and the object is returned as an Activity. Unknown paths and null both
 * give null.
 */
using System;
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        /// <summary>
        /// Each matching call constructs a fresh instance, so callers share no activity object
        /// between calls.
        /// </summary>
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // Doubled backslashes are collapsed first, then every backslash is turned into a
            // slash, so "IP_232\\File.xaml" becomes "IP_232/File.xaml". A null path stays null
            // through the whole chain, matches nothing and reaches the final null return.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');

            // Comparisons are ordinal and case-sensitive and nothing is trimmed, so
            // "getinvoice.xaml" or "./GetInvoice.xaml" finds no match.
            if (relativePath == "Main_AP_InvoiceProcessing.xaml")
            {
                // If the assembly cannot be found, the type cannot be loaded or the object is not
                // an Activity, the call throws rather than returning null.
                return (Activity)Activator.CreateInstance("brirotix_AP_InvoiceProcessing_Main_AP_InvoiceProcessing", "_brirotix_AP_InvoiceProcessing.Main_AP_InvoiceProcessing").Unwrap();
            }
            // Entries in the subfolder use a dot before the folder part in the assembly name,
            // where the root-level entries use an underscore.
            if (relativePath == "IP_232/InvoiceProcessingMainView.xaml")
            {
                return (Activity)Activator.CreateInstance("brirotix_AP_InvoiceProcessing.IP_232_InvoiceProcessingMainView", "_brirotix_AP_InvoiceProcessing.IP_232.InvoiceProcessingMainView").Unwrap();
            }
            // In the type name, each space and parenthesis of the file name becomes an underscore,
            // giving "Copy__1_".
            if (relativePath == "IP_232/Main_AP_InvoiceProcessing - Copy (1).xaml")
            {
                return (Activity)Activator.CreateInstance("brirotix_AP_InvoiceProcessing.IP_232_Main_AP_InvoiceProcessing___Copy__1_", "_brirotix_AP_InvoiceProcessing.IP_232.Main_AP_InvoiceProcessing___Copy__1_").Unwrap();
            }
            if (relativePath == "CreateInvoiceInCoupa.xaml")
            {
                return (Activity)Activator.CreateInstance("brirotix_AP_InvoiceProcessing_CreateInvoiceInCoupa", "_brirotix_AP_InvoiceProcessing.CreateInvoiceInCoupa").Unwrap();
            }
            if (relativePath == "ExtractInvoiceData.xaml")
            {
                return (Activity)Activator.CreateInstance("brirotix_AP_InvoiceProcessing_ExtractInvoiceData", "_brirotix_AP_InvoiceProcessing.ExtractInvoiceData").Unwrap();
            }
            if (relativePath == "GetInvoice.xaml")
            {
                return (Activity)Activator.CreateInstance("brirotix_AP_InvoiceProcessing_GetInvoice", "_brirotix_AP_InvoiceProcessing.GetInvoice").Unwrap();
            }
            if (relativePath == "GetUpdatedInvoice.xaml")
            {
                return (Activity)Activator.CreateInstance("brirotix_AP_InvoiceProcessing_GetUpdatedInvoice", "_brirotix_AP_InvoiceProcessing.GetUpdatedInvoice").Unwrap();
            }
            if (relativePath == "IdentifyVendorInCoupa.xaml")
            {
                return (Activity)Activator.CreateInstance("brirotix_AP_InvoiceProcessing_IdentifyVendorInCoupa", "_brirotix_AP_InvoiceProcessing.IdentifyVendorInCoupa").Unwrap();
            }
            if (relativePath == "NotifyVendor.xaml")
            {
                return (Activity)Activator.CreateInstance("brirotix_AP_InvoiceProcessing_NotifyVendor", "_brirotix_AP_InvoiceProcessing.NotifyVendor").Unwrap();
            }
            if (relativePath == "PerformTwoWayMatch.xaml")
            {
                return (Activity)Activator.CreateInstance("brirotix_AP_InvoiceProcessing_PerformTwoWayMatch", "_brirotix_AP_InvoiceProcessing.PerformTwoWayMatch").Unwrap();
            }
            if (relativePath == "ProcessPayment.xaml")
            {
                return (Activity)Activator.CreateInstance("brirotix_AP_InvoiceProcessing_ProcessPayment", "_brirotix_AP_InvoiceProcessing.ProcessPayment").Unwrap();
            }
            if (relativePath == "ValidateInvoice.xaml")
            {
                return (Activity)Activator.CreateInstance("brirotix_AP_InvoiceProcessing_ValidateInvoice", "_brirotix_AP_InvoiceProcessing.ValidateInvoice").Unwrap();
            }
            if (relativePath == "ValidateVendorDataCoupa.xaml")
            {
                return (Activity)Activator.CreateInstance("brirotix_AP_InvoiceProcessing_ValidateVendorDataCoupa", "_brirotix_AP_InvoiceProcessing.ValidateVendorDataCoupa").Unwrap();
            }
            if (relativePath == "WrapUpProcessing.xaml")
            {
                return (Activity)Activator.CreateInstance("brirotix_AP_InvoiceProcessing_WrapUpProcessing", "_brirotix_AP_InvoiceProcessing.WrapUpProcessing").Unwrap();
            }
            
            // Reached for any path not listed above, including an empty string.
            return null;
        }
    }
}
