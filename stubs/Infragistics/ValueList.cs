// Stand-in for the Infragistics WinForms controls: ValueList and its items, the lists of
// data values and display texts that combos, option sets and grid columns show.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;

namespace Infragistics.Win
{
    public interface IValueList
    {
        string GetText(object dataValue, ref int index);
        object GetValue(string text, ref int index);
    }

    public class ValueListItem
    {
        public ValueListItem() { }
        public ValueListItem(object dataValue) { DataValue = dataValue; }
        public ValueListItem(object dataValue, string displayText) { DataValue = dataValue; DisplayText = displayText; }

        private string displayText;
        public object DataValue { get; set; }
        public string DisplayText
        {
            get { return displayText ?? (DataValue == null ? string.Empty : Convert.ToString(DataValue)); }
            set { displayText = value; }
        }
        public object Tag { get; set; }
        private Appearance appearance;
        public AppearanceBase Appearance { get { return appearance ?? (appearance = new Appearance()); } set { appearance = value as Appearance ?? new Appearance(); } }
        public int Index { get { return Owner == null ? -1 : Owner.IndexOf(this); } }
        internal ValueListItemsCollection Owner { get; set; }
        public override string ToString() { return DisplayText; }
    }

    public class ValueListItemEnumerator : IEnumerator
    {
        private readonly IList<ValueListItem> items;
        private int position = -1;
        internal ValueListItemEnumerator(IList<ValueListItem> items) { this.items = items; }
        public ValueListItem Current { get { return items[position]; } }
        object IEnumerator.Current { get { return Current; } }
        public bool MoveNext() { position++; return position < items.Count; }
        public void Reset() { position = -1; }
    }

    public class ValueListItemsCollection : IEnumerable
    {
        private readonly List<ValueListItem> items = new List<ValueListItem>();

        /// <summary>Raised after the items change.</summary>
        internal event EventHandler Changed;
        private void OnChanged() { Changed?.Invoke(this, EventArgs.Empty); }

        public int Count { get { return items.Count; } }
        public ValueListItem this[int index] { get { return items[index]; } }

        public ValueListItem Add(ValueListItem item)
        {
            item.Owner = this;
            items.Add(item);
            OnChanged();
            return item;
        }
        public ValueListItem Add(object dataValue) { return Add(new ValueListItem(dataValue)); }
        public ValueListItem Add(object dataValue, string displayText) { return Add(new ValueListItem(dataValue, displayText)); }
        public void AddRange(ValueListItem[] list) { foreach (var i in list) { i.Owner = this; items.Add(i); } OnChanged(); }
        public void Insert(int index, ValueListItem item) { item.Owner = this; items.Insert(index, item); OnChanged(); }
        public void Remove(ValueListItem item) { items.Remove(item); OnChanged(); }
        public void RemoveAt(int index) { items.RemoveAt(index); OnChanged(); }
        public void Clear() { items.Clear(); OnChanged(); }
        public int IndexOf(ValueListItem item) { return items.IndexOf(item); }
        public ValueListItem[] All { get { return items.ToArray(); } }
        public ValueListItemEnumerator GetEnumerator() { return new ValueListItemEnumerator(items); }
        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }

        internal int IndexOfValue(object dataValue)
        {
            for (int i = 0; i < items.Count; i++)
                if (ValueList.SameValue(items[i].DataValue, dataValue)) return i;
            return -1;
        }
        internal int IndexOfText(string text)
        {
            for (int i = 0; i < items.Count; i++)
                if (string.Equals(items[i].DisplayText, text, StringComparison.CurrentCultureIgnoreCase)) return i;
            return -1;
        }
    }

    public class ValueList : IValueList
    {
        private readonly ValueListItemsCollection items = new ValueListItemsCollection();

        public ValueList() { }
        public ValueList(int id) { Key = Convert.ToString(id); }
        public ValueList(string key) { Key = key; }

        public string Key { get; set; }
        public ValueListItemsCollection ValueListItems { get { return items; } }
        /// <summary>
        /// Nothing in this stub reads DisplayStyle or DropDownListAlignment. In Infragistics they
        /// decide whether a cell shows an item's data value, its text or its picture, and how the
        /// drop-down lines up.
        /// </summary>
        public ValueListDisplayStyle DisplayStyle { get; set; }
        public DropDownListAlignment DropDownListAlignment { get; set; }
        public object Tag { get; set; }
        private Appearance appearance;
        public AppearanceBase Appearance { get { return appearance ?? (appearance = new Appearance()); } set { appearance = value as Appearance; } }

        public ValueListItem FindByDataValue(object dataValue)
        {
            int i = items.IndexOfValue(dataValue);
            return i < 0 ? null : items[i];
        }

        public string GetText(object dataValue, ref int index)
        {
            index = items.IndexOfValue(dataValue);
            return index < 0 ? null : items[index].DisplayText;
        }
        public string GetText(object dataValue) { int i = -1; return GetText(dataValue, ref i); }

        public object GetValue(string text, ref int index)
        {
            index = items.IndexOfText(text);
            return index < 0 ? null : items[index].DataValue;
        }
        public object GetValue(string text) { int i = -1; return GetValue(text, ref i); }

        /// <summary>Data values compare by value across numeric types (a Short item matches an Integer cell).</summary>
        internal static bool SameValue(object a, object b)
        {
            if (a == null || a is DBNull) return b == null || b is DBNull;
            if (b == null || b is DBNull) return false;
            if (a.Equals(b)) return true;
            if (a is IConvertible && b is IConvertible && !(a is string) && !(b is string))
            {
                try { return Convert.ToDecimal(a) == Convert.ToDecimal(b); } catch { return false; }
            }
            return string.Equals(Convert.ToString(a), Convert.ToString(b));
        }
    }

    public class ValueListsCollection : IEnumerable
    {
        private readonly List<ValueList> lists = new List<ValueList>();
        public int Count { get { return lists.Count; } }
        public ValueList this[int index] { get { return lists[index]; } }
        public ValueList this[string key] { get { return lists.Find(l => string.Equals(l.Key, key, StringComparison.OrdinalIgnoreCase)); } }
        public ValueList Add(string key) { var l = new ValueList(key); lists.Add(l); return l; }
        public ValueList Add(ValueList list) { lists.Add(list); return list; }
        public void AddRange(ValueList[] range) { lists.AddRange(range); }
        public bool Exists(string key) { return this[key] != null; }
        public void Remove(ValueList list) { lists.Remove(list); }
        public void Clear() { lists.Clear(); }
        public IEnumerator GetEnumerator() { return lists.GetEnumerator(); }
    }
}
