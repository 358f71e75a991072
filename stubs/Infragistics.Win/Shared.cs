// Stand-in for the Infragistics WinForms shared types (namespace Infragistics.Win): Appearance with
// FontData, ValueList / ValueListItem, DefaultableBoolean and the enums the forms' designers set.
// Written from the program's callers; looks-only members are plain properties.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Drawing;
using System.Windows.Forms;

namespace Infragistics.Win
{
    public enum DefaultableBoolean { Default, True, False }
    public enum HAlign { Default, Left, Center, Right }
    public enum VAlign { Default, Top, Middle, Bottom }
    public enum Alpha { Default, UseAlphaLevel, Opaque, Transparent }
    public enum AutoCompleteMode { Default, None, Append, Suggest, SuggestAppend }
    public enum ButtonDisplayStyle { Always, OnMouseEnter, OnMouseHover, Never }
    public enum DropDownStyle { Default, DropDown, DropDownList }
    public enum GradientAlignment { Default, Element, Client, Form, Container }
    public enum GradientStyle { Default, None, Vertical, Horizontal, Elliptical, Rectangular, Circular, BackwardDiagonal, ForwardDiagonal }
    public enum HeaderStyle { Default, Standard, XPThemed, WindowsXPCommand, WindowsVista }
    public enum TextTrimming { Default, None, Character, Word, EllipsisCharacter, EllipsisWord, EllipsisPath }
    public enum ToolTipImage { Default, None, Error, Info, Warning, Custom }
    public enum UIElementBorderStyle { Default, None, Dotted, Dashed, Solid, Inset, Raised, InsetSoft, RaisedSoft, Etched, Rounded1, Rounded4 }
    public enum ValueListSortStyle { None, Ascending, Descending }

    /// <summary>The font part of an Appearance.</summary>
    public class FontData
    {
        DefaultableBoolean bold;
        float sizeInPoints;
        internal event EventHandler Changed;
        public DefaultableBoolean Bold { get { return bold; } set { bold = value; Changed?.Invoke(this, EventArgs.Empty); } }
        public string BoldAsString
        {
            get { return bold.ToString(); }
            set { Bold = (DefaultableBoolean)Enum.Parse(typeof(DefaultableBoolean), value, true); }
        }
        public float SizeInPoints { get { return sizeInPoints; } set { sizeInPoints = value; Changed?.Invoke(this, EventArgs.Empty); } }

        /// <summary>The font to show: the given one with this bold and size applied.</summary>
        public Font ApplyTo(Font font)
        {
            if (font == null || (bold == DefaultableBoolean.Default && sizeInPoints <= 0)) return font;
            FontStyle style = bold == DefaultableBoolean.True ? font.Style | FontStyle.Bold
                : bold == DefaultableBoolean.False ? font.Style & ~FontStyle.Bold : font.Style;
            return new Font(font.FontFamily, sizeInPoints > 0 ? sizeInPoints : font.SizeInPoints, style);
        }
    }

    /// <summary>Looks of an element. Changed is raised when a shown part (colours, font, image, alignment) changes.</summary>
    public class Appearance
    {
        Color backColor = Color.Empty, foreColor = Color.Empty;
        Image image;
        HAlign textHAlign;
        VAlign textVAlign;
        public event EventHandler Changed;

        public Appearance() { FontData = new FontData(); FontData.Changed += (s, e) => OnChanged(); }
        void OnChanged() { Changed?.Invoke(this, EventArgs.Empty); }

        public FontData FontData { get; }
        public Color BackColor { get { return backColor; } set { backColor = value; OnChanged(); } }
        public Color ForeColor { get { return foreColor; } set { foreColor = value; OnChanged(); } }
        public Image Image { get { return image; } set { image = value; OnChanged(); } }
        public HAlign TextHAlign { get { return textHAlign; } set { textHAlign = value; OnChanged(); } }
        public VAlign TextVAlign { get { return textVAlign; } set { textVAlign = value; OnChanged(); } }
        public string TextHAlignAsString { get { return textHAlign.ToString(); } set { TextHAlign = (HAlign)Enum.Parse(typeof(HAlign), value, true); } }
        public string TextVAlignAsString { get { return textVAlign.ToString(); } set { TextVAlign = (VAlign)Enum.Parse(typeof(VAlign), value, true); } }
        public Color BackColor2 { get; set; }
        public Color BorderColor { get; set; }
        public Alpha BorderAlpha { get; set; }
        public GradientStyle BackGradientStyle { get; set; }
        public GradientAlignment BackGradientAlignment { get; set; }
        public TextTrimming TextTrimming { get; set; }

        /// <summary>The text alignment as a plain control's ContentAlignment (Default falls back to the given one).</summary>
        public ContentAlignment GetContentAlignment(ContentAlignment fallback)
        {
            int col = textHAlign == HAlign.Left ? 0 : textHAlign == HAlign.Center ? 1 : textHAlign == HAlign.Right ? 2 : -1;
            int row = textVAlign == VAlign.Top ? 0 : textVAlign == VAlign.Middle ? 1 : textVAlign == VAlign.Bottom ? 2 : -1;
            int f = 0;                                   // ContentAlignment is 1 << (4 * row + col)
            while ((1 << f) < (int)fallback) f++;
            if (col < 0) col = f % 4;
            if (row < 0) row = f / 4;
            return (ContentAlignment)(1 << (4 * row + col));
        }

        /// <summary>Shows the colours and bold/size of this appearance on a plain control.</summary>
        public void ApplyTo(Control control)
        {
            if (!backColor.IsEmpty) control.BackColor = backColor;
            if (!foreColor.IsEmpty) control.ForeColor = foreColor;
            Font f = FontData.ApplyTo(control.Font);
            if (f != control.Font) control.Font = f;
        }
    }

    /// <summary>What a grid column's ValueList can be: a ValueList or the grid's UltraDropDown.</summary>
    public interface IValueList
    {
        /// <summary>The (DataValue, DisplayText) pairs the list offers.</summary>
        IEnumerable<ValueListItem> GetItems();
    }

    public class ValueListItem
    {
        public ValueListItem() { }
        public ValueListItem(object dataValue, string displayText) { DataValue = dataValue; DisplayText = displayText; }
        public object DataValue { get; set; }
        public string DisplayText { get; set; }
        public override string ToString() { return DisplayText ?? Convert.ToString(DataValue); }
    }

    /// <summary>The items of a ValueList or of an editor's list; Changed is raised on every change.</summary>
    public class ValueListItemsCollection : Collection<ValueListItem>
    {
        public event EventHandler Changed;
        public ValueListItem Add(object dataValue, string displayText)
        {
            var item = new ValueListItem(dataValue, displayText);
            Add(item);
            return item;
        }
        public void AddRange(ValueListItem[] items) { foreach (var item in items) Add(item); }
        protected override void InsertItem(int index, ValueListItem item) { base.InsertItem(index, item); Changed?.Invoke(this, EventArgs.Empty); }
        protected override void RemoveItem(int index) { base.RemoveItem(index); Changed?.Invoke(this, EventArgs.Empty); }
        protected override void SetItem(int index, ValueListItem item) { base.SetItem(index, item); Changed?.Invoke(this, EventArgs.Empty); }
        protected override void ClearItems() { base.ClearItems(); Changed?.Invoke(this, EventArgs.Empty); }
    }

    public class ValueList : IValueList
    {
        public ValueListItemsCollection ValueListItems { get; } = new ValueListItemsCollection();
        public ValueListSortStyle SortStyle { get; set; }

        public IEnumerable<ValueListItem> GetItems()
        {
            var items = new List<ValueListItem>(ValueListItems);
            if (SortStyle != ValueListSortStyle.None)
                items.Sort((a, b) => (SortStyle == ValueListSortStyle.Descending ? -1 : 1) * string.Compare(a.ToString(), b.ToString(), StringComparison.CurrentCultureIgnoreCase));
            return items;
        }
    }
}

namespace Infragistics.Win.AppStyling
{
    /// <summary>Application styling: the stand-in shows plain WinForms looks, so a style library is read and not applied.</summary>
    public static class StyleManager
    {
        public static void Load(System.IO.Stream styleLibrary) { }
    }
}
