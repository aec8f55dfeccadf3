// Stand-in for the Infragistics WinForms controls, written for this program. This file: ValueList,
// the list of value/text pairs a grid column shows as a drop-down (the cell keeps the data value,
// the grid shows and offers the display text).
using System;
using System.Collections;
using System.Collections.Generic;
using System.Globalization;

namespace Infragistics.Win
{
    public class ValueListItem
    {
        private string displayText;

        public ValueListItem(object dataValue, string displayText)
        {
            DataValue = dataValue;
            this.displayText = displayText;
        }

        public object DataValue { get; set; }

        public string DisplayText
        {
            get { return displayText ?? Convert.ToString(DataValue, CultureInfo.CurrentCulture) ?? ""; }
            set { displayText = value; }
        }

        public override string ToString() { return DisplayText; }
    }

    public class ValueListItemsCollection : IEnumerable<ValueListItem>
    {
        private readonly List<ValueListItem> items = new List<ValueListItem>();

        public ValueListItem Add(object dataValue, string displayText)
        {
            ValueListItem item = new ValueListItem(dataValue, displayText);
            items.Add(item);
            return item;
        }

        public IEnumerator<ValueListItem> GetEnumerator() { return items.GetEnumerator(); }

        IEnumerator IEnumerable.GetEnumerator() { return items.GetEnumerator(); }
    }

    public class ValueList
    {
        private readonly ValueListItemsCollection valueListItems = new ValueListItemsCollection();

        public ValueListItemsCollection ValueListItems { get { return valueListItems; } }

        // The item whose data value equals the given one; a number read from the database may come
        // as another numeric type than the list holds, so values that print alike count as equal.
        internal ValueListItem FindByDataValue(object value)
        {
            if (value == null || value is DBNull) return null;
            foreach (ValueListItem item in valueListItems)
                if (Equals(item.DataValue, value)) return item;
            string text = Convert.ToString(value, CultureInfo.InvariantCulture);
            foreach (ValueListItem item in valueListItems)
                if (string.Equals(Convert.ToString(item.DataValue, CultureInfo.InvariantCulture), text, StringComparison.OrdinalIgnoreCase))
                    return item;
            return null;
        }

        internal ValueListItem FindByText(string text)
        {
            foreach (ValueListItem item in valueListItems)
                if (string.Equals(item.DisplayText, text, StringComparison.CurrentCultureIgnoreCase)) return item;
            return null;
        }
    }
}
