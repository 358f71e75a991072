// Stand-in for the Infragistics UltraWinGrid layout model (UltraGridLayout, UltraGridBand,
// UltraGridColumn, UltraGridOverride and the grid's enums), written from the calls the program
// makes. Only what the program's forms call is here; looks-only members are plain properties.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;

namespace Infragistics.Win.UltraWinGrid
{
    public enum Activation { AllowEdit, ActivateOnly, NoEdit, Disabled }
    /// <summary>
    /// AllowAddNew has fewer members than UltraWinGrid's, which also offers template add-row styles
    /// such as TemplateOnBottom, so only the values listed here can be set on this stub.
    /// </summary>
    public enum AllowAddNew { Default, No, Yes, FixedAddRowOnTop }
    public enum AllowColMoving { Default, NotAllowed }
    public enum AutoFitStyle { None, ResizeAllColumns, ExtendLastColumn }
    public enum ButtonDisplayStyle { Default, Always }
    public enum CellClickAction { Default, CellSelect, EditAndSelectText, RowSelect }
    public enum ColumnAutoSizeMode { Default, None, AllRowsInBand }
    public enum ColumnStyle { Default, Button, DropDownList }
    public enum HeaderClickAction { Default, SortMulti }
    public enum NewColumnLoadStyle { Show, Hide }
    public enum PerformAutoSizeType { VisibleRows }
    public enum RowLayoutStyle { None, ColumnLayout }
    public enum ScrollBounds { Default, ScrollToFill }
    public enum ScrollStyle { Default, Immediate }
    public enum SelectType { Default, None, Single }
    public enum SortIndicator { None, Ascending, Descending }
    public enum TabNavigation { Default, NextControl }
    public enum ViewStyle { Default, SingleBand }

    /// <summary>The grid's layout: its bands (the first is the bound list, the others its child relations) and defaults.</summary>
    public class UltraGridLayout
    {
        internal UltraGridLayout(UltraGridBase grid) { Grid = grid; UIElement = new UltraGridUIElement(grid); }
        public UltraGridBase Grid { get; }
        /// <summary>
        /// This collection holds only the bands added to it, as the designer does through
        /// BandsSerializer, whereas UltraWinGrid also builds bands from the structure of the bound
        /// data source.
        /// </summary>
        public BandsCollection Bands => bands ??= new BandsCollection(this);
        BandsCollection bands;
        /// <summary>The designer adds the declared bands here, in band order.</summary>
        public BandsCollection BandsSerializer => Bands;
        public UltraGridOverride Override { get; } = new UltraGridOverride();
        public UltraGridUIElement UIElement { get; }
        public NewColumnLoadStyle NewColumnLoadStyle { get; set; }
        public AutoFitStyle AutoFitStyle { get; set; }
        /// <summary>
        /// Both arguments are ignored in this stub and the work goes to the grid, whereas in
        /// UltraWinGrid they choose whether header text is measured and which rows are sized from.
        /// </summary>
        public void PerformAutoResizeColumns(bool sizeFromHeaders, PerformAutoSizeType type) => Grid.AutoResizeColumns();
        public Appearance Appearance { get; set; }
        public UIElementBorderStyle BorderStyle { get; set; }
        public DefaultableBoolean CaptionVisible { get; set; }
        public GroupByBox GroupByBox { get; } = new GroupByBox();
        public int MaxColScrollRegions { get; set; }
        public int MaxRowScrollRegions { get; set; }
        public ScrollBounds ScrollBounds { get; set; }
        public ScrollStyle ScrollStyle { get; set; }
        public TabNavigation TabNavigation { get; set; }
        public ViewStyle ViewStyle { get; set; }
    }

    public class GroupByBox
    {
        public Appearance Appearance { get; set; }
        public Appearance BandLabelAppearance { get; set; }
        public UIElementBorderStyle BorderStyle { get; set; }
        public Appearance PromptAppearance { get; set; }
    }

    /// <summary>The grid's client area; finds the row under a point.</summary>
    public class UltraGridUIElement
    {
        readonly UltraGridBase grid;
        internal UltraGridUIElement(UltraGridBase grid) { this.grid = grid; }
        public GridElement ElementFromPoint(Point point) => new GridElement(grid.RowFromPoint(point));
    }

    public class GridElement
    {
        readonly UltraGridRow row;
        internal GridElement(UltraGridRow row) { this.row = row; }
        /// <summary>
        /// Only the row under the point can come back, and only when its type is asked for; other
        /// types give null, whereas UltraWinGrid's elements also yield other contexts, such as the
        /// cell or column under the point.
        /// </summary>
        public object GetContext(Type type) => type.IsInstanceOfType(row) ? row : null;
    }

    public class BandsCollection : IEnumerable<UltraGridBand>
    {
        readonly List<UltraGridBand> bands = new List<UltraGridBand>();
        readonly UltraGridLayout layout;
        internal BandsCollection(UltraGridLayout layout) { this.layout = layout; }
        public void Add(UltraGridBand band) { band.Index = bands.Count; band.Layout = layout; bands.Add(band); }
        public int Count => bands.Count;
        public UltraGridBand this[int index] => bands[index];
        public IEnumerator<UltraGridBand> GetEnumerator() => bands.GetEnumerator();
        IEnumerator IEnumerable.GetEnumerator() => GetEnumerator();
    }

    /// <summary>A band: the columns of one bound list. A child band's key is the parent's relation.</summary>
    public class UltraGridBand
    {
        public UltraGridBand(string key, int parentIndex) { Key = key; ParentIndex = parentIndex; Columns = new ColumnsCollection(this); }
        public string Key { get; }
        public int ParentIndex { get; }
        public int Index { get; internal set; }
        public UltraGridLayout Layout { get; internal set; }
        public ColumnsCollection Columns { get; }
        public UltraGridOverride Override { get; } = new UltraGridOverride();
        public SortedColumnsCollection SortedColumns { get; } = new SortedColumnsCollection();
        /// <summary>For a child band, the parent list's property that gives a parent row's child list.</summary>
        internal PropertyDescriptor Relation;
        /// <summary>
        /// Both arguments are ignored here too, as in the layout's method, unlike UltraWinGrid,
        /// where they steer the sizing.
        /// </summary>
        public void PerformAutoResizeColumns(bool sizeFromHeaders, PerformAutoSizeType type) => Layout?.Grid.AutoResizeColumns();
        public bool ColHeadersVisible { get; set; } = true;
        public bool GroupHeadersVisible { get; set; }
        public RowLayoutStyle RowLayoutStyle { get; set; }

        /// <summary>Joins the declared columns to the list's properties and adds the list's other properties.</summary>
        internal void BindColumns(PropertyDescriptorCollection properties)
        {
            Columns.RemoveAll(c => c.Added);
            foreach (var column in Columns) { column.Property = null; column.IsChapter = false; }
            if (properties == null) return;
            foreach (PropertyDescriptor property in properties)
            {
                var column = Columns.Find(property.Name);
                bool chapter = typeof(IList).IsAssignableFrom(property.PropertyType);
                if (column == null)
                {
                    if (chapter) continue;
                    column = new UltraGridColumn(property.Name) { Added = true, Hidden = Layout?.NewColumnLoadStyle == NewColumnLoadStyle.Hide };
                    column.Header.VisiblePosition = Columns.Count;
                    Columns.Add(column);
                }
                if (chapter) column.IsChapter = true;
                else if (column.Bound) column.Property = property;
            }
        }

        internal T Setting<T>(Func<UltraGridOverride, T> get) where T : struct
        {
            var own = get(Override);
            return !own.Equals(default(T)) || Layout == null ? own : get(Layout.Override);
        }

        /// <summary>The rows in the band's sort order.</summary>
        internal List<UltraGridRow> Order(List<UltraGridRow> rows)
        {
            var sorts = SortedColumns.Keys.Count > 0 ? SortedColumns.Keys
                : Columns.Where(c => c.SortIndicator != SortIndicator.None).Select(c => new KeyValuePair<string, bool>(c.Key, c.SortIndicator == SortIndicator.Descending)).ToList();
            IEnumerable<UltraGridRow> ordered = rows.OrderBy(r => 0);
            foreach (var sort in sorts.Where(s => Columns.Find(s.Key) != null))
            {
                var comparer = Comparer<UltraGridRow>.Create((a, b) => CompareValues(a.Cells[sort.Key].Value, b.Cells[sort.Key].Value));
                ordered = sort.Value ? ((IOrderedEnumerable<UltraGridRow>)ordered).ThenByDescending(r => r, comparer) : ((IOrderedEnumerable<UltraGridRow>)ordered).ThenBy(r => r, comparer);
            }
            return ordered.ToList();
        }

        static int CompareValues(object a, object b)
        {
            if (a is DBNull) a = null;
            if (b is DBNull) b = null;
            try { return Comparer.Default.Compare(a, b); }
            catch (ArgumentException) { return string.Compare(Convert.ToString(a), Convert.ToString(b), StringComparison.CurrentCulture); }
        }
    }

    public class SortedColumnsCollection
    {
        internal readonly List<KeyValuePair<string, bool>> Keys = new List<KeyValuePair<string, bool>>();
        public void Clear() => Keys.Clear();
        /// <summary>
        /// Adding or clearing a key only records it and does not resort the rows, unlike
        /// UltraWinGrid, which sorts at once; the keys are read only when a band orders its rows
        /// again.
        /// </summary>
        public void Add(string key, bool descending) => Keys.Add(new KeyValuePair<string, bool>(key, descending));
    }

    public class ColumnsCollection : List<UltraGridColumn>
    {
        readonly UltraGridBand band;
        internal ColumnsCollection(UltraGridBand band) { this.band = band; }
        public void AddRange(object[] columns) { foreach (UltraGridColumn column in columns) Add(column); }
        public new void Add(UltraGridColumn column) { column.Band = band; base.Add(column); }
        public UltraGridColumn this[string key] => Find(key) ?? throw new ArgumentException("No column " + key);
        internal UltraGridColumn Find(string key) => Find(c => c.Key == key);
    }

    /// <summary>A column: bound to the list property of its key, or unbound (the designer's (key, position) form).</summary>
    public class UltraGridColumn
    {
        bool hidden;
        IValueList valueList;
        ColumnStyle style;
        public UltraGridColumn(string key) { Key = key; Bound = true; }
        public UltraGridColumn(string key, int position) { Key = key; Header.VisiblePosition = position; }
        /// <summary>
        /// Position, valueList and sortIndex are ignored in this stub, whereas UltraWinGrid's
        /// constructor applies them; the column also comes out bound, since it goes through the
        /// one-argument constructor.
        /// </summary>
        public UltraGridColumn(string key, int position, object valueList, int sortIndex, SortIndicator sortIndicator, bool hidden) : this(key)
        {
            SortIndicator = sortIndicator;
            this.hidden = hidden;
        }
        public string Key { get; }
        public UltraGridBand Band { get; internal set; }
        internal bool Bound, Added, IsChapter;
        internal PropertyDescriptor Property;
        public ColumnHeader Header { get; } = new ColumnHeader();
        public bool Hidden { get => hidden; set { hidden = value; Changed(); } }
        public IValueList ValueList { get => valueList; set { valueList = value; Changed(); } }
        public ColumnStyle Style { get => style; set { style = value; Changed(); } }
        /// <summary>
        /// Setting this does not resort the rows, unlike UltraWinGrid; the band reads it only when
        /// it orders rows while SortedColumns holds no keys.
        /// </summary>
        public SortIndicator SortIndicator { get; set; }
        public string Format { get; set; }
        public string NullText { get; set; }
        public Type DataType { get; set; }
        public object DefaultCellValue { get; set; }
        public Activation CellActivation { get; set; }
        public CellClickAction CellClickAction { get; set; }
        public ButtonDisplayStyle ButtonDisplayStyle { get; set; }
        public int Width { get; set; }
        public AutoCompleteMode AutoCompleteMode { get; set; }
        public bool AutoSizeEdit { get; set; }
        public ColumnAutoSizeMode AutoSizeMode { get; set; }
        public Appearance CellAppearance { get; set; }
        public Appearance CellButtonAppearance { get; set; }
        public bool LockedWidth { get; set; }
        public int MaxWidth { get; set; }
        public int MinWidth { get; set; }
        public RowLayoutColumnInfo RowLayoutColumnInfo { get; } = new RowLayoutColumnInfo();
        internal Type ValueType => DataType ?? (Property == null ? typeof(object) : Nullable.GetUnderlyingType(Property.PropertyType) ?? Property.PropertyType);
        void Changed() => Band?.Layout?.Grid.ColumnsChanged();
    }

    public class ColumnHeader
    {
        public string Caption { get; set; }
        public int VisiblePosition { get; set; }
        public Appearance Appearance { get; set; }
        public bool Fixed { get; set; }
    }

    public class RowLayoutColumnInfo
    {
        public int OriginX { get; set; }
        public int OriginY { get; set; }
        public int SpanX { get; set; }
        public int SpanY { get; set; }
        public Size PreferredCellSize { get; set; }
    }

    /// <summary>Settings of a band or of the whole layout; a band's own setting wins over the layout's.</summary>
    public class UltraGridOverride
    {
        public AllowAddNew AllowAddNew { get; set; }
        public DefaultableBoolean AllowDelete { get; set; }
        public DefaultableBoolean AllowUpdate { get; set; }
        public CellClickAction CellClickAction { get; set; }
        public SelectType SelectTypeRow { get; set; }
        public AllowColMoving AllowColMoving { get; set; }
        public DefaultableBoolean AllowRowFiltering { get; set; }
        public Appearance ActiveCellAppearance { get; set; }
        public Appearance ActiveRowAppearance { get; set; }
        public Appearance CardAreaAppearance { get; set; }
        public Appearance CellAppearance { get; set; }
        public Appearance GroupByRowAppearance { get; set; }
        public Appearance HeaderAppearance { get; set; }
        public Appearance RowAppearance { get; set; }
        public Appearance TemplateAddRowAppearance { get; set; }
        public UIElementBorderStyle BorderStyleCell { get; set; }
        public UIElementBorderStyle BorderStyleRow { get; set; }
        public int CellPadding { get; set; }
        public ColumnAutoSizeMode ColumnAutoSizeMode { get; set; }
        public HeaderClickAction HeaderClickAction { get; set; }
        public HeaderStyle HeaderStyle { get; set; }
        public DefaultableBoolean RowSelectors { get; set; }
        public SelectType SelectTypeCell { get; set; }
        public SelectType SelectTypeCol { get; set; }
        public DefaultableBoolean SummaryFooterCaptionVisible { get; set; }
    }
}
