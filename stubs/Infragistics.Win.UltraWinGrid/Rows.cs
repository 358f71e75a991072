// Stand-in for the Infragistics UltraWinGrid row model (UltraGridRow, UltraGridCell, the rows
// collections and the grid's event arguments), written from the calls the program makes. A row
// wraps one item of the bound list (ListObject); bound cells read and write that item, unbound
// cells keep their values on the row. Rows outlive list changes, so unbound values stay.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Linq;

namespace Infragistics.Win.UltraWinGrid
{
    /// <summary>The rows of one band over one list: the grid's top rows, or one parent row's child rows.</summary>
    public class RowsCollection : IEnumerable<UltraGridRow>
    {
        readonly UltraGridBase grid;
        readonly UltraGridRow parent;
        internal readonly UltraGridBand Band;
        internal IList List;
        List<UltraGridRow> rows = new List<UltraGridRow>();
        Dictionary<object, UltraGridRow> byKey = new Dictionary<object, UltraGridRow>();
        bool dirty = true, all = true;

        internal RowsCollection(UltraGridBase grid, UltraGridBand band, UltraGridRow parent, IList list)
        {
            this.grid = grid; Band = band; this.parent = parent;
            SetList(list);
        }

        internal void SetList(IList list)
        {
            if (List is IBindingList old) old.ListChanged -= ListChanged;
            List = list;
            if (list is IBindingList bindingList) bindingList.ListChanged += ListChanged;
            dirty = all = true;
        }

        void ListChanged(object sender, ListChangedEventArgs e)
        {
            if (grid.IsDisposed) { SetList(null); return; }
            if (e.ListChangedType == ListChangedType.ItemChanged && !dirty && e.NewIndex >= 0 && e.NewIndex < List.Count)
            {
                if (byKey.TryGetValue(KeyOf(List[e.NewIndex]), out var row)) grid.Initialize(row, true);
                grid.ViewChanged();
                return;
            }
            if (e.ListChangedType == ListChangedType.PropertyDescriptorAdded || e.ListChangedType == ListChangedType.PropertyDescriptorDeleted
                || e.ListChangedType == ListChangedType.PropertyDescriptorChanged || (e.ListChangedType == ListChangedType.Reset && parent == null))
                grid.SchemaChanged();
            all |= e.ListChangedType == ListChangedType.Reset;
            dirty = true;
            grid.ViewChanged();
        }

        static object KeyOf(object item) => item is DataRowView view ? view.Row : item;

        /// <summary>Brings the rows in step with the list, keeping the row of each item it had. InitializeRow is raised
        /// for each row after a bind or reset, else for the new rows.</summary>
        internal List<UltraGridRow> Ensure()
        {
            if (!dirty) return rows;
            dirty = false;
            var keys = new Dictionary<object, UltraGridRow>();
            var fresh = new List<UltraGridRow>();
            var created = new HashSet<UltraGridRow>();
            if (List != null)
                foreach (var item in List)
                {
                    var key = KeyOf(item);
                    if (keys.ContainsKey(key)) continue;
                    if (!byKey.TryGetValue(key, out var row)) created.Add(row = new UltraGridRow(grid, Band, parent));
                    row.ListObject = item;
                    keys[key] = row;
                    fresh.Add(row);
                }
            byKey = keys;
            rows = fresh;
            Reorder();
            var initialize = all ? rows : rows.Where(created.Contains).ToList();
            all = false;
            foreach (var row in initialize) grid.Initialize(row, false);
            return rows;
        }

        internal void Reorder() => rows = Band.Order(rows).OrderBy(r => !r.Fixed).ToList();
        public int Count => Ensure().Count;
        public UltraGridRow this[int index] => Ensure()[index];
        public IEnumerator<UltraGridRow> GetEnumerator() => Ensure().ToList().GetEnumerator();
        IEnumerator IEnumerable.GetEnumerator() => GetEnumerator();
    }

    public class UltraGridRow
    {
        readonly UltraGridBase grid;
        internal readonly Dictionary<string, object> Unbound = new Dictionary<string, object>();
        internal readonly Dictionary<string, UltraGridCell> CellObjects = new Dictionary<string, UltraGridCell>();
        ChildBandsCollection childBands;
        bool isFixed;
        Appearance appearance;

        internal UltraGridRow(UltraGridBase grid, UltraGridBand band, UltraGridRow parentRow)
        {
            this.grid = grid; Band = band; ParentRow = parentRow;
            Cells = new CellsCollection(this);
        }

        public UltraGridBand Band { get; }
        public UltraGridRow ParentRow { get; }
        /// <summary>The bound list's item for this row (a DataRowView for data tables and views).</summary>
        public object ListObject { get; internal set; }
        public CellsCollection Cells { get; }
        public string ToolTipText { get; set; }
        public Appearance Appearance => appearance ??= new Appearance();
        internal Appearance AppearanceIfSet => appearance;

        /// <summary>The child bands of this row, one for each band whose parent is this row's band; their lists are
        /// fetched again once the row's key to them changes, so a renamed order keeps its items.</summary>
        public ChildBandsCollection ChildBands
        {
            get
            {
                if (childBands == null) childBands = new ChildBandsCollection(grid, this);
                else childBands.Follow(this);
                return childBands;
            }
        }

        public bool Selected { get => grid.IsSelected(this); set => grid.Select(this, value); }
        public void Activate() => grid.Activate(this);

        /// <summary>A fixed row is shown before the others.</summary>
        public bool Fixed { get => isFixed; set { isFixed = value; grid.RowsReordered(this); } }

        internal object this[UltraGridColumn column]
        {
            get
            {
                if (column.Property != null) return column.Property.GetValue(ListObject);
                return Unbound.TryGetValue(column.Key, out var value) ? value : null;
            }
            set
            {
                if (column.Property == null) { Unbound[column.Key] = value; grid.ViewChanged(); return; }
                // A bound value goes straight into the list item, with null stored as DBNull, and
                // an existing DataRowView's edit is ended at once, unlike UltraWinGrid, which by
                // default keeps the edit pending until the row is updated.
                column.Property.SetValue(ListObject, value ?? DBNull.Value);
                if (ListObject is DataRowView view && !view.IsNew) view.EndEdit();
            }
        }
    }

    public class ChildBandsCollection
    {
        readonly List<UltraGridChildBand> bands = new List<UltraGridChildBand>();
        string key;
        internal ChildBandsCollection(UltraGridBase grid, UltraGridRow row)
        {
            foreach (var band in grid.DisplayLayout.Bands.Where(b => b.ParentIndex == row.Band.Index && b.Relation != null))
                bands.Add(new UltraGridChildBand(new RowsCollection(grid, band, row, band.Relation.GetValue(row.ListObject) as IList)));
            key = KeyOf(row);
        }

        /// <summary>The values of the row's parent columns in its relations to the child bands.</summary>
        string KeyOf(UltraGridRow row)
        {
            if (!(row.ListObject is DataRowView view) || view.Row.RowState == DataRowState.Deleted || view.Row.RowState == DataRowState.Detached) return key;
            var relations = view.Row.Table.ChildRelations;
            return string.Join("\n", bands.Where(b => relations.Contains(b.Rows.Band.Key))
                .SelectMany(b => relations[b.Rows.Band.Key].ParentColumns).Select(c => Convert.ToString(view.Row[c])));
        }

        internal void Follow(UltraGridRow row)
        {
            var now = KeyOf(row);
            if (now == key) return;
            key = now;
            foreach (var band in bands) band.Rows.SetList(band.Rows.Band.Relation.GetValue(row.ListObject) as IList);
        }
        public int Count => bands.Count;
        public UltraGridChildBand this[int index] => bands[index];
    }

    public class UltraGridChildBand
    {
        internal UltraGridChildBand(RowsCollection rows) { Rows = rows; }
        public RowsCollection Rows { get; }
    }

    public class CellsCollection : IEnumerable<UltraGridCell>
    {
        readonly UltraGridRow row;
        internal CellsCollection(UltraGridRow row) { this.row = row; }
        public UltraGridCell this[string key] => this[row.Band.Columns[key]];
        public UltraGridCell this[UltraGridColumn column]
        {
            get
            {
                if (!row.CellObjects.TryGetValue(column.Key, out var cell)) row.CellObjects[column.Key] = cell = new UltraGridCell(row, column);
                return cell;
            }
        }
        public IEnumerator<UltraGridCell> GetEnumerator() => row.Band.Columns.Where(c => !c.IsChapter).Select(c => this[c]).ToList().GetEnumerator();
        IEnumerator IEnumerable.GetEnumerator() => GetEnumerator();
    }

    public class UltraGridCell
    {
        Appearance appearance;
        ColumnStyle style;
        IValueList valueList;
        Activation? activation;
        internal UltraGridCell(UltraGridRow row, UltraGridColumn column) { Row = row; Column = column; }
        public UltraGridRow Row { get; }
        public UltraGridColumn Column { get; }
        public object Value { get => Row[Column]; set => Row[Column] = value; }
        public Appearance Appearance => appearance ??= new Appearance();
        internal Appearance AppearanceIfSet => appearance;
        public ColumnStyle Style { get => style != ColumnStyle.Default ? style : Column.Style; set { style = value; Column.Band.Layout?.Grid.ViewChanged(); } }
        public IValueList ValueList { get => valueList ?? Column.ValueList; set { valueList = value; Column.Band.Layout?.Grid.ViewChanged(); } }
        public Activation Activation { get => activation ?? Column.CellActivation; set => activation = value; }

        /// <summary>The cell's value as shown: a value list's display text, or the value in the column's format.</summary>
        public string Text
        {
            get
            {
                var value = Value;
                if (value == null || value is DBNull) return "";
                var shown = UltraGridBase.DisplayText(ValueList, value);
                if (shown != null) return shown;
                return value is IFormattable formattable && !string.IsNullOrEmpty(Column.Format) ? formattable.ToString(Column.Format, null) : value.ToString();
            }
        }
    }

    public class SelectedRowsCollection : IEnumerable<UltraGridRow>
    {
        readonly UltraGridBase grid;
        internal SelectedRowsCollection(UltraGridBase grid) { this.grid = grid; }
        public int Count => grid.SelectedRows().Count;
        public UltraGridRow this[int index] => grid.SelectedRows()[index];
        public void Clear() { foreach (var row in grid.SelectedRows()) row.Selected = false; }
        public IEnumerator<UltraGridRow> GetEnumerator() => grid.SelectedRows().GetEnumerator();
        IEnumerator IEnumerable.GetEnumerator() => GetEnumerator();
    }

    public class Selected
    {
        internal Selected(UltraGridBase grid) { Rows = new SelectedRowsCollection(grid); }
        public SelectedRowsCollection Rows { get; }
    }

    public class InitializeRowEventArgs : EventArgs
    {
        internal InitializeRowEventArgs(UltraGridRow row) { Row = row; }
        public UltraGridRow Row { get; }
    }

    public class CellEventArgs : EventArgs
    {
        internal CellEventArgs(UltraGridCell cell) { Cell = cell; }
        public UltraGridCell Cell { get; }
    }

    public class BeforeCellUpdateEventArgs : CancelEventArgs
    {
        internal BeforeCellUpdateEventArgs(UltraGridCell cell, object newValue) { Cell = cell; NewValue = newValue; }
        public UltraGridCell Cell { get; }
        public object NewValue { get; }
    }

    public class BeforeRowsDeletedEventArgs : CancelEventArgs
    {
        internal BeforeRowsDeletedEventArgs(UltraGridRow[] rows) { Rows = rows; }
        public UltraGridRow[] Rows { get; }
    }

    public class DoubleClickRowEventArgs : EventArgs
    {
        internal DoubleClickRowEventArgs(UltraGridRow row) { Row = row; }
        public UltraGridRow Row { get; }
    }
}
