/*
 * Holds seven extracted fields, four with text values and three with nullable double values, and
 * reports each change through property-change notifications. Every property setter follows one
 * pattern. It compares the incoming field with the stored one and stops if they are equal.
 * Otherwise it builds a single (old, new) tuple, raises PropertyChanging, stores the value and
 * then raises PropertyChanged with that same tuple. Handlers of PropertyChanging still read the
 * old value, and handlers of PropertyChanged read the new one.
 */
namespace UiPath.IntelligentOCR.StudioWeb.Activities.SWEntities.ExtendedExtractionResultsForDocumentData.Invoices.Bundle {
    /// <summary>
    /// Adds no behavior to the inherited extraction-results type beyond these seven fields and
    /// their before/after change events.
    /// </summary>
    public class Items : UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtendedExtractionResultsForDocumentData, System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged {
        /// <summary>
        /// Backing fields stay null until a setter assigns them, because the constructor sets
        /// nothing.
        /// </summary>
        private UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedFieldNoMultivalues<string> _fldItemsDescriptions;
        private UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedFieldNoMultivalues<System.Nullable<double>> _fldItemsQuantities;
        private UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedFieldNoMultivalues<System.Nullable<double>> _fldItemsUnitPrices;
        private UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedFieldNoMultivalues<System.Nullable<double>> _fldItemsLineAmounts;
        private UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedFieldNoMultivalues<string> _fldItemsCustomerPurchaseOrderNumbers;
        private UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedFieldNoMultivalues<string> _fldItemsLineNumbers;
        private UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedFieldNoMultivalues<string> _fldItemsPartNumber;
        public event System.ComponentModel.PropertyChangingEventHandler PropertyChanging;
        /// <summary>
        /// Raises nothing when there are no subscribers. Otherwise it wraps the property name and
        /// tuple in PropertyValueChangingEventArgs, so handlers get the old and new values as well
        /// as the name. It is virtual, so a subclass can override it and change or suppress the
        /// notification.
        /// </summary>
        protected virtual void OnPropertyChanging(string propertyName, System.Runtime.CompilerServices.ITuple tuple) {
            if (PropertyChanging == null) {
                return;
            }
            PropertyChanging.Invoke(this, new PropertyValueChangingEventArgs(propertyName, tuple));
        }
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        /// <summary>
        /// Mirrors OnPropertyChanging and is called after the backing field has been updated, so
        /// the sender already holds the new value when handlers run.
        /// </summary>
        protected virtual void OnPropertyChanged(string propertyName, System.Runtime.CompilerServices.ITuple tuple) {
            if (PropertyChanged == null) {
                return;
            }
            PropertyChanged.Invoke(this, new PropertyValueChangedEventArgs(propertyName, tuple));
        }
        public UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedFieldNoMultivalues<string> ItemsDescriptions {
            get {
                return _fldItemsDescriptions;
            }
            set {
                // Compares with the default equality comparer for the field type, so assigning the
                // value already stored raises no events. For example, setting null over null, or
                // assigning the same instance again, returns here.
                if (System.Collections.Generic.EqualityComparer<UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedFieldNoMultivalues<string>>.Default.Equals(_fldItemsDescriptions, value)) {
                    return;
                }
                // Built once and shared by both events, so they report the same pair: Item1 is the
                // previous field and Item2 the incoming one. For example, replacing null with a
                // field f gives (null, f) in both events.
                System.Tuple<object, object> values = new System.Tuple<object, object>(_fldItemsDescriptions, value);
                // Must run before the assignment, or PropertyChanging handlers would see the new
                // value in place instead of the old one.
                OnPropertyChanging("ItemsDescriptions", values);
                _fldItemsDescriptions = value;
                // Runs only after the assignment, so a handler that reads ItemsDescriptions gets
                // the value it was just told about.
                OnPropertyChanged("ItemsDescriptions", values);
            }
        }
        /// <summary>
        /// Same compare, notify-before, store, notify-after sequence as ItemsDescriptions, applied
        /// to a field whose values are nullable doubles.
        /// </summary>
        public UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedFieldNoMultivalues<System.Nullable<double>> ItemsQuantities {
            get {
                return _fldItemsQuantities;
            }
            set {
                if (System.Collections.Generic.EqualityComparer<UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedFieldNoMultivalues<System.Nullable<double>>>.Default.Equals(_fldItemsQuantities, value)) {
                    return;
                }
                System.Tuple<object, object> values = new System.Tuple<object, object>(_fldItemsQuantities, value);
                OnPropertyChanging("ItemsQuantities", values);
                _fldItemsQuantities = value;
                OnPropertyChanged("ItemsQuantities", values);
            }
        }
        /// <summary>
        /// Same setter pattern as ItemsQuantities. The equality check depends only on the field
        /// object, not on the numbers inside it.
        /// </summary>
        public UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedFieldNoMultivalues<System.Nullable<double>> ItemsUnitPrices {
            get {
                return _fldItemsUnitPrices;
            }
            set {
                if (System.Collections.Generic.EqualityComparer<UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedFieldNoMultivalues<System.Nullable<double>>>.Default.Equals(_fldItemsUnitPrices, value)) {
                    return;
                }
                System.Tuple<object, object> values = new System.Tuple<object, object>(_fldItemsUnitPrices, value);
                OnPropertyChanging("ItemsUnitPrices", values);
                _fldItemsUnitPrices = value;
                OnPropertyChanged("ItemsUnitPrices", values);
            }
        }
        /// <summary>
        /// Same setter pattern as ItemsQuantities, again keyed on the field object rather than its
        /// numeric contents.
        /// </summary>
        public UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedFieldNoMultivalues<System.Nullable<double>> ItemsLineAmounts {
            get {
                return _fldItemsLineAmounts;
            }
            set {
                if (System.Collections.Generic.EqualityComparer<UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedFieldNoMultivalues<System.Nullable<double>>>.Default.Equals(_fldItemsLineAmounts, value)) {
                    return;
                }
                System.Tuple<object, object> values = new System.Tuple<object, object>(_fldItemsLineAmounts, value);
                OnPropertyChanging("ItemsLineAmounts", values);
                _fldItemsLineAmounts = value;
                OnPropertyChanged("ItemsLineAmounts", values);
            }
        }
        /// <summary>
        /// Same setter pattern for a text-valued field. Both events carry the name
        /// ItemsCustomerPurchaseOrderNumbers, which handlers must match exactly.
        /// </summary>
        public UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedFieldNoMultivalues<string> ItemsCustomerPurchaseOrderNumbers {
            get {
                return _fldItemsCustomerPurchaseOrderNumbers;
            }
            set {
                if (System.Collections.Generic.EqualityComparer<UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedFieldNoMultivalues<string>>.Default.Equals(_fldItemsCustomerPurchaseOrderNumbers, value)) {
                    return;
                }
                System.Tuple<object, object> values = new System.Tuple<object, object>(_fldItemsCustomerPurchaseOrderNumbers, value);
                OnPropertyChanging("ItemsCustomerPurchaseOrderNumbers", values);
                _fldItemsCustomerPurchaseOrderNumbers = value;
                OnPropertyChanged("ItemsCustomerPurchaseOrderNumbers", values);
            }
        }
        /// <summary>
        /// Same setter pattern for a text-valued field, reported under the name ItemsLineNumbers.
        /// </summary>
        public UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedFieldNoMultivalues<string> ItemsLineNumbers {
            get {
                return _fldItemsLineNumbers;
            }
            set {
                if (System.Collections.Generic.EqualityComparer<UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedFieldNoMultivalues<string>>.Default.Equals(_fldItemsLineNumbers, value)) {
                    return;
                }
                System.Tuple<object, object> values = new System.Tuple<object, object>(_fldItemsLineNumbers, value);
                OnPropertyChanging("ItemsLineNumbers", values);
                _fldItemsLineNumbers = value;
                OnPropertyChanged("ItemsLineNumbers", values);
            }
        }
        /// <summary>
        /// Same setter pattern for a text-valued field. The event name here is singular,
        /// ItemsPartNumber, matching the property name.
        /// </summary>
        public UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedFieldNoMultivalues<string> ItemsPartNumber {
            get {
                return _fldItemsPartNumber;
            }
            set {
                if (System.Collections.Generic.EqualityComparer<UiPath.IntelligentOCR.StudioWeb.Activities.DataExtraction.ExtractedFieldNoMultivalues<string>>.Default.Equals(_fldItemsPartNumber, value)) {
                    return;
                }
                System.Tuple<object, object> values = new System.Tuple<object, object>(_fldItemsPartNumber, value);
                OnPropertyChanging("ItemsPartNumber", values);
                _fldItemsPartNumber = value;
                OnPropertyChanged("ItemsPartNumber", values);
            }
        }
        /// <summary>
        /// Leaves all seven fields null and raises no events. Only later assignments through the
        /// setters trigger notifications.
        /// </summary>
        public Items() {
        }
    }
}
