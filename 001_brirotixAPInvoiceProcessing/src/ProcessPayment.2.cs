namespace _brirotix_AP_InvoiceProcessing
{
    public partial class ProcessPayment
    {
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }

        /// <summary>
        /// Registers a node created during construction under its ID; duplicates throw, as
        /// Dictionary.Add does.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
