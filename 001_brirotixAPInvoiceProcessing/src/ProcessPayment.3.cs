namespace _brirotix_AP_InvoiceProcessing
{
    public partial class ProcessPayment
    {
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }

        /// <summary>
        /// Records a node's ID for the current build and returns the same node so it can be used
        /// inline.
        /// </summary>
        private object Init(object node, string idRef)
        {
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
