using System.Activities;
using System.Collections.Generic;

namespace _brirotix_AP_InvoiceProcessing
{
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("brirotix_AP_InvoiceProcessing")]
    public partial class Main_AP_InvoiceProcessing : System.Activities.Activity
    {
        #region Properties

        /// <summary>
        /// Maps nodes created during construction to their id references; must be assigned before
        /// InitFromConstructor runs, since the auto-property starts null.
        /// </summary>
        internal Dictionary<object, string> ConstructorIdRefDictionary
        {
            get;
            set;
        }


        private object InitFromConstructor(object node, string idRef)
        {
            // Dictionary.Add throws when the same node is registered twice, and on a null node.
            ConstructorIdRefDictionary.Add(node, idRef);
            // Returns the node so registration can wrap an expression inline.
            return node;
        }


        internal Dictionary<object, string> IdRefDictionary
        {
            get;
            set;
        }
        private object Init(object node, string idRef)
        {
            IdRefDictionary.Add(node, idRef);
            return node;
        }

        #endregion
    }
}
