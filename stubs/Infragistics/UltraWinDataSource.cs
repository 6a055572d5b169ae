// Stand-in for the Infragistics WinForms controls: the data source component (UltraDataSource)
// that a form drops to describe a band of columns in its designer. It holds the band's columns
// as the designer adds them; no row store is written, as no caller reads or binds one.
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;

namespace Infragistics.Win.UltraWinDataSource
{
    /// <summary>A component that describes one band of columns.</summary>
    public class UltraDataSource : Component, ISupportInitialize
    {
        public UltraDataSource() { }
        public UltraDataSource(IContainer container) : this() { container?.Add(this); }
        public UltraDataBand Band { get; } = new UltraDataBand();
        public void BeginInit() { }
        public void EndInit() { }
    }

    /// <summary>The band: its columns.</summary>
    public class UltraDataBand
    {
        public UltraDataColumnsCollection Columns { get; } = new UltraDataColumnsCollection();
    }

    /// <summary>The columns of a band, in the order they are added.</summary>
    public class UltraDataColumnsCollection : IEnumerable
    {
        private readonly List<UltraDataColumn> columns = new List<UltraDataColumn>();
        public int Count { get { return columns.Count; } }
        public UltraDataColumn this[int index] { get { return columns[index]; } }
        public UltraDataColumn this[string key] { get { return columns.Find(c => string.Equals(c.Key, key, System.StringComparison.OrdinalIgnoreCase)); } }
        public void AddRange(object[] range) { foreach (var c in range) columns.Add((UltraDataColumn)c); }
        public IEnumerator GetEnumerator() { return columns.GetEnumerator(); }
    }

    /// <summary>A column of a band, named by its key.</summary>
    public class UltraDataColumn
    {
        public UltraDataColumn(string key) { Key = key; }
        public string Key { get; set; }
    }
}
