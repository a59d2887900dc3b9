/*
 * Holds an invoice's extracted fields and reports each change of a value to listeners. Each field
 * is an ExtractedField wrapper of a string, nullable date or nullable double, and there is also an
 * observable collection of Items. Each property setter compares the held and new value, and only
 * when they differ builds one Tuple of (old, new), raises PropertyChanging, stores the value, then
 * raises PropertyChanged with that same tuple. The two raise methods wrap the name and tuple in
 * the internal PropertyValueChangingEventArgs and PropertyValueChangedEventArgs. These act as the
 * standard event args and also expose the tuple through ITuple, so a handler can read the old
 * value at index 0 and the new one at index 1. Nothing is raised when the new value equals the
 * held one or when no handler is attached.
 */
#pragma warning disable

namespace UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle {
    
    
    /// <summary>
    /// This class represents the object data extracted from data extraction json output or manually deserialized data
    /// </summary>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
    public class Invoices : global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtendedExtractionResultsForDocumentData, global::System.ComponentModel.INotifyPropertyChanging, global::System.ComponentModel.INotifyPropertyChanged {
        
        /// <summary>
        /// Every backing field starts out null, since the class assigns none at construction, so
        /// each getter returns null until its setter has been given a non-null value; readers must
        /// handle that before touching the wrapper.
        /// </summary>
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> _fldVendorName;
        
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> _fldVendorAddress;
        
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> _fldBillingName;
        
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> _fldBillingAddress;
        
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> _fldShippingAddress;
        
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> _fldInvoiceNumber;
        
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> _fldPurchaseOrderNumber;
        
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> _fldVendorVATNumber;
        
        /// <summary>
        /// The type argument here is a nullable DateTime, so a date field can be absent at two
        /// levels: this reference can be null, and the type argument itself admits null.
        /// </summary>
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<global::System.DateTime>> _fldDocumentDate;
        
        /// <summary>
        /// Amounts use a nullable double, so binary floating-point rounding (0.1 plus 0.2 is not
        /// exactly 0.3) is carried by whatever code sums or compares them; this class does no
        /// arithmetic on them.
        /// </summary>
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<double>> _fldTaxAmount;
        
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<double>> _fldTotalAmount;
        
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> _fldPaymentTerms;
        
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<double>> _fldNetAmount;
        
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<global::System.DateTime>> _fldDueDate;
        
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<double>> _fldDiscountAmount;
        
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<double>> _fldShippingCharges;
        
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> _fldPaymentAddress;
        
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> _fldBillingVATNumber;
        
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<global::System.DateTime>> _fldShippingDate;
        
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> _fldVendorEmailAddress;
        
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> _fldBankName;
        
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> _fldBankAccountNumber;
        
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> _fldBankIBAN;
        
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> _fldSWIFTCode;
        
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> _fldBankAddress;
        
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> _fldBankRoutingNumber;
        
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<double>> _fldTaxRate;
        
        private global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> _fldShippingMethod;
        
        /// <summary>
        /// Unlike the other fields this holds a collection rather than an ExtractedField; replacing
        /// the whole collection goes through the Items setter and raises this class's events, while
        /// adding or removing entries in the held collection raises only that collection's own
        /// CollectionChanged event, so a listener that needs both must subscribe to both.
        /// </summary>
        private global::System.Collections.ObjectModel.ObservableCollection<UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Items> _fldItems;
        
        /// <summary>
        /// Raised before a property's backing field is replaced; the args are a
        /// PropertyValueChangingEventArgs, so a handler can cast them to ITuple to read the pending
        /// old and new values.
        /// </summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public event global::System.ComponentModel.PropertyChangingEventHandler PropertyChanging;
        
        /// <summary>
        /// Raises PropertyChanging for the named property and passes the tuple unchanged into the
        /// event args. It is virtual, so a subclass may override it; an override that does not call
        /// this base version silences the event while the setter still goes on to assign the field.
        /// </summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        protected virtual void OnPropertyChanging(string propertyName, global::System.Runtime.CompilerServices.ITuple tuple) {
            // With no handler attached the method returns before allocating event args, so a set
            // on an unobserved instance costs only the equality check and the tuple.
            if ((this.PropertyChanging == null)) {
                return;
            }
            // Handlers run synchronously on the caller's thread, in subscription order, before the
            // setter assigns; an exception from any of them skips the later handlers, the
            // assignment and the PropertyChanged call, and reaches whoever called the setter.
            this.PropertyChanging(this, new PropertyValueChangingEventArgs(propertyName, tuple));
        }
        
        /// <summary>
        /// Raised after a property's backing field has been replaced; the args are a
        /// PropertyValueChangedEventArgs carrying the same tuple instance that the matching
        /// PropertyChanging event carried.
        /// </summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public event global::System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        /// <summary>
        /// Mirrors OnPropertyChanging but runs after the assignment, so handlers that read the
        /// property get the new value; an override that skips the base call keeps the new value
        /// stored but hides the change from listeners.
        /// </summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        protected virtual void OnPropertyChanged(string propertyName, global::System.Runtime.CompilerServices.ITuple tuple) {
            // Returns early when no listener is attached, so no PropertyValueChangedEventArgs is
            // created.
            if ((this.PropertyChanged == null)) {
                return;
            }
            // An exception from a handler here propagates out of the setter after the field
            // already holds the new value, so the change is kept even though the caller sees a
            // failure.
            this.PropertyChanged(this, new PropertyValueChangedEventArgs(propertyName, tuple));
        }
        
        /// <summary>
        /// VendorName and every other property follow one pattern: the getter returns the stored
        /// reference as is, and the setter acts only when the new value differs from the held one.
        /// Because the getter hands out the held wrapper itself, any state a caller changes through
        /// that reference alters this instance without passing through the setter and raises no
        /// event.
        /// </summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> VendorName {
            get {
                return this._fldVendorName;
            }
            set {
                // EqualityComparer.Default uses IEquatable<T> when the type implements it and
                // Equals otherwise, so whether two distinct ExtractedField objects count as equal
                // depends on the equality that type defines. Two nulls compare equal, so setting
                // null on a null field raises nothing, while going from null to a value, or back,
                // raises both events.
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string>>.Default.Equals(this._fldVendorName, value) != true)) {
                    // The tuple is built before the field changes, so Item1 holds the old value
                    // and Item2 the new one; setting VendorName from wrapper A to wrapper B yields
                    // (A, B), which handlers read as index 0 = A and index 1 = B.
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldVendorName, value);
                    // Raising before the assignment lets a Changing handler still read the old
                    // value through the getter; moving this call after the assignment would show
                    // handlers the new value instead.
                    this.OnPropertyChanging("VendorName", tuple);
                    // The assignment sits between the two events; if a PropertyChanging handler
                    // throws, control never reaches this line and the field keeps its old value.
                    this._fldVendorName = value;
                    // The same tuple object is passed to both events, so a listener on each can
                    // match the two notifications by reference.
                    this.OnPropertyChanged("VendorName", tuple);
                }
            }
        }
        
        /// <summary>
        /// The name passed to the events is a string literal, not nameof, so renaming this property
        /// means changing the literal too, or listeners that filter on the name will stop seeing
        /// its changes.
        /// </summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> VendorAddress {
            get {
                return this._fldVendorAddress;
            }
            set {
                // If a PropertyChanging handler sets this same property again, the nested set runs
                // to completion first. Example: an outer set goes from A to B and the handler sets
                // C. The nested events carry (A, C) and the field becomes C, then the outer set
                // assigns B and raises Changed with (A, B), though the field briefly held C.
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string>>.Default.Equals(this._fldVendorAddress, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldVendorAddress, value);
                    this.OnPropertyChanging("VendorAddress", tuple);
                    this._fldVendorAddress = value;
                    this.OnPropertyChanged("VendorAddress", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> BillingName {
            get {
                return this._fldBillingName;
            }
            set {
                // When this runs from a PropertyChanged handler for the same property, the field
                // already holds the new value. Setting that value again finds the two equal and
                // raises nothing. Setting a third value raises a nested pair of events before the
                // outer handler returns.
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string>>.Default.Equals(this._fldBillingName, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldBillingName, value);
                    this.OnPropertyChanging("BillingName", tuple);
                    this._fldBillingName = value;
                    this.OnPropertyChanged("BillingName", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> BillingAddress {
            get {
                return this._fldBillingAddress;
            }
            set {
                // A PropertyChanging handler cannot veto the change except by throwing; returning
                // normally always lets the assignment proceed.
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string>>.Default.Equals(this._fldBillingAddress, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldBillingAddress, value);
                    this.OnPropertyChanging("BillingAddress", tuple);
                    this._fldBillingAddress = value;
                    this.OnPropertyChanged("BillingAddress", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> ShippingAddress {
            get {
                return this._fldShippingAddress;
            }
            set {
                // Subscribers receive this instance as the sender, so one handler attached to
                // several Invoices objects can tell which of them changed.
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string>>.Default.Equals(this._fldShippingAddress, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldShippingAddress, value);
                    this.OnPropertyChanging("ShippingAddress", tuple);
                    this._fldShippingAddress = value;
                    this.OnPropertyChanged("ShippingAddress", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> InvoiceNumber {
            get {
                return this._fldInvoiceNumber;
            }
            set {
                // The tuple elements are typed object; here they hold ExtractedField<string>
                // references, so a handler reading index 0 or 1 must cast back to that type, and
                // either element can be null when the field was or becomes unset.
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string>>.Default.Equals(this._fldInvoiceNumber, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldInvoiceNumber, value);
                    this.OnPropertyChanging("InvoiceNumber", tuple);
                    this._fldInvoiceNumber = value;
                    this.OnPropertyChanged("InvoiceNumber", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> PurchaseOrderNumber {
            get {
                return this._fldPurchaseOrderNumber;
            }
            set {
                // This setter checks nothing about the wrapper's content and accepts null; any
                // rule about what a purchase order number may contain has to live in the code that
                // builds or reads the wrapper.
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string>>.Default.Equals(this._fldPurchaseOrderNumber, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldPurchaseOrderNumber, value);
                    this.OnPropertyChanging("PurchaseOrderNumber", tuple);
                    this._fldPurchaseOrderNumber = value;
                    this.OnPropertyChanged("PurchaseOrderNumber", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> VendorVATNumber {
            get {
                return this._fldVendorVATNumber;
            }
            set {
                // Nothing here locks, so if two threads set this property at once, each runs its
                // own compare, events and assignment, and the field ends up with whichever
                // assignment happens last.
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string>>.Default.Equals(this._fldVendorVATNumber, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldVendorVATNumber, value);
                    this.OnPropertyChanging("VendorVATNumber", tuple);
                    this._fldVendorVATNumber = value;
                    this.OnPropertyChanged("VendorVATNumber", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<global::System.DateTime>> DocumentDate {
            get {
                return this._fldDocumentDate;
            }
            set {
                // The comparer compares wrapper objects, not the dates inside them: two different
                // ExtractedField instances holding the same date count as a change unless
                // ExtractedField's own equality says otherwise, so assigning a fresh wrapper with
                // an unchanged date can still raise both events.
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<global::System.DateTime>>>.Default.Equals(this._fldDocumentDate, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldDocumentDate, value);
                    this.OnPropertyChanging("DocumentDate", tuple);
                    this._fldDocumentDate = value;
                    this.OnPropertyChanged("DocumentDate", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<double>> TaxAmount {
            get {
                return this._fldTaxAmount;
            }
            set {
                // With wrapper W1 held and W2 assigned, the Changing args report Length 2, index 0
                // = W1 and index 1 = W2; after the call the getter returns W2, and the Changed
                // args report the same two entries.
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<double>>>.Default.Equals(this._fldTaxAmount, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldTaxAmount, value);
                    this.OnPropertyChanging("TaxAmount", tuple);
                    this._fldTaxAmount = value;
                    this.OnPropertyChanged("TaxAmount", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<double>> TotalAmount {
            get {
                return this._fldTotalAmount;
            }
            set {
                // Setting TotalAmount does not touch TaxAmount, NetAmount or any other amount; no
                // setter here derives or recalculates a related field, so any consistency between
                // them is up to the caller.
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<double>>>.Default.Equals(this._fldTotalAmount, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldTotalAmount, value);
                    this.OnPropertyChanging("TotalAmount", tuple);
                    this._fldTotalAmount = value;
                    this.OnPropertyChanged("TotalAmount", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> PaymentTerms {
            get {
                return this._fldPaymentTerms;
            }
            set {
                // Each property raises events only under its own name, so a listener watching
                // PaymentTerms sees nothing when another field changes; listeners that treat a
                // null or empty name as all properties never get one from this class, since every
                // call passes a fixed name.
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string>>.Default.Equals(this._fldPaymentTerms, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldPaymentTerms, value);
                    this.OnPropertyChanging("PaymentTerms", tuple);
                    this._fldPaymentTerms = value;
                    this.OnPropertyChanged("PaymentTerms", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<double>> NetAmount {
            get {
                return this._fldNetAmount;
            }
            set {
                // Setting null over a held NetAmount wrapper is a change like any other: the
                // events report (old wrapper, null), and afterwards the getter returns null rather
                // than an empty wrapper.
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<double>>>.Default.Equals(this._fldNetAmount, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldNetAmount, value);
                    this.OnPropertyChanging("NetAmount", tuple);
                    this._fldNetAmount = value;
                    this.OnPropertyChanged("NetAmount", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<global::System.DateTime>> DueDate {
            get {
                return this._fldDueDate;
            }
            set {
                // DueDate is stored independently of DocumentDate; nothing here compares the two,
                // so a due date earlier than the document date is kept as given.
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<global::System.DateTime>>>.Default.Equals(this._fldDueDate, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldDueDate, value);
                    this.OnPropertyChanging("DueDate", tuple);
                    this._fldDueDate = value;
                    this.OnPropertyChanged("DueDate", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<double>> DiscountAmount {
            get {
                return this._fldDiscountAmount;
            }
            set {
                // The property itself is not virtual, so a subclass cannot change this setter; its
                // only hooks are the two virtual raise methods that the setter calls.
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<double>>>.Default.Equals(this._fldDiscountAmount, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldDiscountAmount, value);
                    this.OnPropertyChanging("DiscountAmount", tuple);
                    this._fldDiscountAmount = value;
                    this.OnPropertyChanged("DiscountAmount", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<double>> ShippingCharges {
            get {
                return this._fldShippingCharges;
            }
            set {
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<double>>>.Default.Equals(this._fldShippingCharges, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldShippingCharges, value);
                    this.OnPropertyChanging("ShippingCharges", tuple);
                    this._fldShippingCharges = value;
                    this.OnPropertyChanged("ShippingCharges", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> PaymentAddress {
            get {
                return this._fldPaymentAddress;
            }
            set {
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string>>.Default.Equals(this._fldPaymentAddress, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldPaymentAddress, value);
                    this.OnPropertyChanging("PaymentAddress", tuple);
                    this._fldPaymentAddress = value;
                    this.OnPropertyChanged("PaymentAddress", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> BillingVATNumber {
            get {
                return this._fldBillingVATNumber;
            }
            set {
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string>>.Default.Equals(this._fldBillingVATNumber, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldBillingVATNumber, value);
                    this.OnPropertyChanging("BillingVATNumber", tuple);
                    this._fldBillingVATNumber = value;
                    this.OnPropertyChanged("BillingVATNumber", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<global::System.DateTime>> ShippingDate {
            get {
                return this._fldShippingDate;
            }
            set {
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<global::System.DateTime>>>.Default.Equals(this._fldShippingDate, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldShippingDate, value);
                    this.OnPropertyChanging("ShippingDate", tuple);
                    this._fldShippingDate = value;
                    this.OnPropertyChanged("ShippingDate", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> VendorEmailAddress {
            get {
                return this._fldVendorEmailAddress;
            }
            set {
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string>>.Default.Equals(this._fldVendorEmailAddress, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldVendorEmailAddress, value);
                    this.OnPropertyChanging("VendorEmailAddress", tuple);
                    this._fldVendorEmailAddress = value;
                    this.OnPropertyChanged("VendorEmailAddress", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> BankName {
            get {
                return this._fldBankName;
            }
            set {
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string>>.Default.Equals(this._fldBankName, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldBankName, value);
                    this.OnPropertyChanging("BankName", tuple);
                    this._fldBankName = value;
                    this.OnPropertyChanged("BankName", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> BankAccountNumber {
            get {
                return this._fldBankAccountNumber;
            }
            set {
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string>>.Default.Equals(this._fldBankAccountNumber, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldBankAccountNumber, value);
                    this.OnPropertyChanging("BankAccountNumber", tuple);
                    this._fldBankAccountNumber = value;
                    this.OnPropertyChanged("BankAccountNumber", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> BankIBAN {
            get {
                return this._fldBankIBAN;
            }
            set {
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string>>.Default.Equals(this._fldBankIBAN, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldBankIBAN, value);
                    this.OnPropertyChanging("BankIBAN", tuple);
                    this._fldBankIBAN = value;
                    this.OnPropertyChanged("BankIBAN", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> SWIFTCode {
            get {
                return this._fldSWIFTCode;
            }
            set {
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string>>.Default.Equals(this._fldSWIFTCode, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldSWIFTCode, value);
                    this.OnPropertyChanging("SWIFTCode", tuple);
                    this._fldSWIFTCode = value;
                    this.OnPropertyChanged("SWIFTCode", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> BankAddress {
            get {
                return this._fldBankAddress;
            }
            set {
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string>>.Default.Equals(this._fldBankAddress, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldBankAddress, value);
                    this.OnPropertyChanging("BankAddress", tuple);
                    this._fldBankAddress = value;
                    this.OnPropertyChanged("BankAddress", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> BankRoutingNumber {
            get {
                return this._fldBankRoutingNumber;
            }
            set {
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string>>.Default.Equals(this._fldBankRoutingNumber, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldBankRoutingNumber, value);
                    this.OnPropertyChanging("BankRoutingNumber", tuple);
                    this._fldBankRoutingNumber = value;
                    this.OnPropertyChanged("BankRoutingNumber", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<double>> TaxRate {
            get {
                return this._fldTaxRate;
            }
            set {
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<global::System.Nullable<double>>>.Default.Equals(this._fldTaxRate, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldTaxRate, value);
                    this.OnPropertyChanging("TaxRate", tuple);
                    this._fldTaxRate = value;
                    this.OnPropertyChanged("TaxRate", tuple);
                }
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string> ShippingMethod {
            get {
                return this._fldShippingMethod;
            }
            set {
                if ((global::System.Collections.Generic.EqualityComparer<global::UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedField<string>>.Default.Equals(this._fldShippingMethod, value) != true)) {
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldShippingMethod, value);
                    this.OnPropertyChanging("ShippingMethod", tuple);
                    this._fldShippingMethod = value;
                    this.OnPropertyChanged("ShippingMethod", tuple);
                }
            }
        }
        
        /// <summary>
        /// Items replaces the whole collection through the same compare, tuple and raise steps as
        /// the scalar fields, and its getter returns null until a collection has been assigned.
        /// </summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public global::System.Collections.ObjectModel.ObservableCollection<UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Items> Items {
            get {
                return this._fldItems;
            }
            set {
                // ObservableCollection does not override Equals, so this comparison is by
                // reference: assigning a new collection with the very same entries still counts as
                // a change and raises both events, while assigning the instance already held
                // raises none.
                if ((global::System.Collections.Generic.EqualityComparer<global::System.Collections.ObjectModel.ObservableCollection<UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle.Items>>.Default.Equals(this._fldItems, value) != true)) {
                    // The tuple keeps references to both collections, so a handler reading index 0
                    // gets the old collection object itself, not a snapshot of its contents.
                    global::System.Tuple<object, object> tuple = new global::System.Tuple<object, object>(this._fldItems, value);
                    this.OnPropertyChanging("Items", tuple);
                    // After this line the instance no longer references the old collection, but
                    // any CollectionChanged handlers attached to that collection stay attached; a
                    // listener that follows item changes has to move its subscription to the new
                    // collection, for example in its PropertyChanged handler.
                    this._fldItems = value;
                    this.OnPropertyChanged("Items", tuple);
                }
            }
        }
    }
    
    /// <summary>
    /// Event args for PropertyChanging that also implement ITuple by delegating to the tuple given
    /// at construction, so a handler typed against PropertyChangingEventArgs can cast to ITuple to
    /// reach the old and new values. The class is internal, so outside this assembly that cast is
    /// the only way to read them.
    /// </summary>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
    internal class PropertyValueChangingEventArgs : global::System.ComponentModel.PropertyChangingEventArgs, global::System.Runtime.CompilerServices.ITuple {
        /// <summary>
        /// Held by reference and readonly, so the args always expose the tuple they were created
        /// with; Invoices passes this same tuple to the matching Changed args.
        /// </summary>
        private readonly global::System.Runtime.CompilerServices.ITuple _tuple;
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public object this[int index] {
            get {
                return this._tuple[index];
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public int Length {
            get {
                return this._tuple.Length;
            }
        }
        
        /// <summary>
        /// Passes the name to the base args, where PropertyName reads it, and keeps the tuple
        /// without checking it; a null tuple is accepted here and only fails, with a
        /// NullReferenceException, when Length or the indexer is read.
        /// </summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public PropertyValueChangingEventArgs(string propertyName, global::System.Runtime.CompilerServices.ITuple tuple) : 
                base(propertyName) {
            this._tuple = tuple;
        }
    }
    
    /// <summary>
    /// Same shape as PropertyValueChangingEventArgs but derived from PropertyChangedEventArgs, so
    /// it travels on the standard PropertyChanged event; handlers that only know
    /// INotifyPropertyChanged still get the name and can cast to ITuple for the values.
    /// </summary>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
    internal class PropertyValueChangedEventArgs : global::System.ComponentModel.PropertyChangedEventArgs, global::System.Runtime.CompilerServices.ITuple {
        private readonly global::System.Runtime.CompilerServices.ITuple _tuple;
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public object this[int index] {
            get {
                return this._tuple[index];
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public int Length {
            get {
                return this._tuple.Length;
            }
        }
        
        /// <summary>
        /// Created by OnPropertyChanged once per set that changes a value, after the field has been
        /// assigned; the tuple it wraps is the one the matching Changing args already carried.
        /// </summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.ComponentModel.Design.Serialization.CodeDomSerializer", "17.0.2.0")]
        public PropertyValueChangedEventArgs(string propertyName, global::System.Runtime.CompilerServices.ITuple tuple) : 
                base(propertyName) {
            this._tuple = tuple;
        }
    }
}
#pragma warning restore
