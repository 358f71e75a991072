// Stand-in for the Infragistics WinForms editors (namespace Infragistics.Win.UltraWinEditors): text,
// check, combo, numeric and option-set editors over the plain WinForms controls, each with the Value /
// ValueChanged pair that "Value" data binding uses. Written from the program's callers; looks-only
// members are plain properties.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinEditors
{
    public class EditorButton
    {
        public EditorButton() { }
        public EditorButton(string key) { Key = key; }
        public string Key { get; set; } = "";
        public string Text { get; set; }
    }

    public class EditorButtonEventArgs : EventArgs
    {
        public EditorButtonEventArgs(EditorButton button) { Button = button; }
        public EditorButton Button { get; }
    }

    /// <summary>The buttons at the right edge of a text editor; each shows as a small button inside it, and a click puts the focus in the editor.</summary>
    public class EditorButtonsCollection : Collection<EditorButton>
    {
        readonly UltraTextEditor owner;
        internal EditorButtonsCollection(UltraTextEditor owner) { this.owner = owner; }
        /// <summary>
        /// Only adding is mirrored: removing an EditorButton, or changing its Text after it is
        /// added, leaves the docked label as it was, whereas Infragistics updates the editor's
        /// buttons to match the collection.
        /// </summary>
        protected override void InsertItem(int index, EditorButton item)
        {
            base.InsertItem(index, item);
            var button = new Label { Text = item.Text, Dock = DockStyle.Right, Width = 22, Cursor = Cursors.Default, BackColor = SystemColors.Control, BorderStyle = BorderStyle.FixedSingle, TextAlign = ContentAlignment.MiddleCenter };
            button.Click += (s, e) => { owner.Focus(); owner.OnEditorButtonClick(new EditorButtonEventArgs(item)); };
            owner.Controls.Add(button);
        }
    }

    public class UltraTextEditor : TextBox, ISupportInitialize
    {
        public UltraTextEditor() { ButtonsRight = new EditorButtonsCollection(this); }
        public EditorButtonsCollection ButtonsRight { get; }
        /// <summary>
        /// Stored only: an editor with no value shows blank text in this stub, whereas Infragistics
        /// shows NullText when the editor has no value.
        /// </summary>
        public string NullText { get; set; }
        public event EventHandler<EditorButtonEventArgs> EditorButtonClick;
        public event EventHandler ValueChanged;
        internal void OnEditorButtonClick(EditorButtonEventArgs e) { EditorButtonClick?.Invoke(this, e); }

        /// <summary>The text as the editor's value; a null value shows as empty text.</summary>
        public object Value
        {
            get { return Text; }
            set { Text = value == null || value == DBNull.Value ? "" : Convert.ToString(value); }
        }
        protected override void OnTextChanged(EventArgs e) { base.OnTextChanged(e); ValueChanged?.Invoke(this, e); }
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }

    public class UltraCheckEditor : CheckBox, ISupportInitialize
    {
        public Color BackColorInternal { get { return BackColor; } set { BackColor = value; } }
        public event EventHandler CheckedValueChanged;
        protected override void OnCheckedChanged(EventArgs e) { base.OnCheckedChanged(e); CheckedValueChanged?.Invoke(this, e); }
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }

    /// <summary>
    /// A combo box that lists either its own Items (value, text) or a bound DataSource
    /// (DisplayMember / ValueMember); Value is the chosen item's value, or the typed text when
    /// the style lets text be typed and no item matches.
    /// </summary>
    public class UltraComboEditor : ComboBox, ISupportInitialize
    {
        ValueListSortStyle sortStyle;
        object wanted;
        public UltraComboEditor()
        {
            Items = new ValueListItemsCollection();
            Items.Changed += (s, e) => ShowItems();
        }

        public new ValueListItemsCollection Items { get; }
        public event EventHandler ValueChanged;

        public new DropDownStyle DropDownStyle
        {
            get { return base.DropDownStyle == ComboBoxStyle.DropDownList ? Infragistics.Win.DropDownStyle.DropDownList : Infragistics.Win.DropDownStyle.DropDown; }
            set { base.DropDownStyle = value == Infragistics.Win.DropDownStyle.DropDownList ? ComboBoxStyle.DropDownList : ComboBoxStyle.DropDown; }
        }

        public ValueListSortStyle SortStyle { get { return sortStyle; } set { sortStyle = value; ShowItems(); } }

        void ShowItems()
        {
            if (DataSource != null) return;
            var list = new ValueList { SortStyle = sortStyle };
            foreach (var item in Items) list.ValueListItems.Add(item);
            base.Items.Clear();
            base.Items.AddRange(list.GetItems().Cast<object>().ToArray());
        }

        public object Value
        {
            get
            {
                if (DataSource != null && SelectedIndex >= 0) return string.IsNullOrEmpty(ValueMember) ? Text : SelectedValue;
                // Mono shows a bound list's current item without selecting it when the rows come after the binding.
                int shown = DataSource != null && !string.IsNullOrEmpty(ValueMember) ? FindStringExact(Text) : -1;
                if (shown >= 0) return FilterItemOnProperty(base.Items[shown], ValueMember);
                var item = SelectedItem as ValueListItem;
                if (item != null) return item.DataValue;
                return base.DropDownStyle == ComboBoxStyle.DropDownList || Text.Length == 0 ? (object)DBNull.Value : Text;
            }
            set
            {
                if (value == DBNull.Value) value = null;
                wanted = value;
                if (DataSource != null)
                {
                    if (value == null) SelectedIndex = -1;
                    else if (!string.IsNullOrEmpty(ValueMember)) SelectedValue = value;
                    else SelectedIndex = FindStringExact(Convert.ToString(value));
                    if (SelectedIndex < 0 && value != null && base.DropDownStyle != ComboBoxStyle.DropDownList) Text = Convert.ToString(value);
                    return;
                }
                var item = base.Items.Cast<ValueListItem>().FirstOrDefault(i => Equals(i.DataValue, value) || (value != null && Convert.ToString(i.DataValue) == Convert.ToString(value)));
                if (item != null) SelectedItem = item;
                else { SelectedIndex = -1; if (base.DropDownStyle != ComboBoxStyle.DropDownList) Text = Convert.ToString(value); }
            }
        }

        /// <summary>A value set before the list (or its value member) arrives is chosen once it does.</summary>
        protected override void OnDataSourceChanged(EventArgs e) { base.OnDataSourceChanged(e); if (wanted != null) Value = wanted; }
        protected override void OnValueMemberChanged(EventArgs e) { base.OnValueMemberChanged(e); if (wanted != null && DataSource != null) Value = wanted; }
        protected override void OnSelectedIndexChanged(EventArgs e) { base.OnSelectedIndexChanged(e); ValueChanged?.Invoke(this, e); }
        protected override void OnTextChanged(EventArgs e)
        {
            base.OnTextChanged(e);
            if (SelectedIndex < 0 && base.DropDownStyle != ComboBoxStyle.DropDownList) ValueChanged?.Invoke(this, e);
        }
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }

    /// <summary>A number box; MaskInput's count of digit places ("nnn") sets the largest value.</summary>
    public class UltraNumericEditor : NumericUpDown, ISupportInitialize
    {
        string maskInput;
        public UltraNumericEditor() { Minimum = int.MinValue; Maximum = int.MaxValue; }
        /// <summary>
        /// Stored only: nothing is drawn in empty positions here, whereas Infragistics shows the
        /// prompt character in the unfilled places of the mask.
        /// </summary>
        public char PromptChar { get; set; }
        /// <summary>
        /// Stored only: NumericUpDown always shows its spin buttons, whereas Infragistics hides
        /// them for Never and shows them only on mouse enter or hover for those styles.
        /// </summary>
        public ButtonDisplayStyle SpinButtonDisplayStyle { get; set; }
        public object MinValue { get { return Minimum; } set { Minimum = Convert.ToDecimal(value); } }
        public string MaskInput
        {
            get { return maskInput; }
            set
            {
                maskInput = value;
                int places = value.Count(c => c == 'n');
                if (places > 0) Maximum = (decimal)Math.Pow(10, places) - 1;
            }
        }
        public new object Value
        {
            get { return base.Value; }
            set { base.Value = value == null || value == DBNull.Value ? Math.Max(Minimum, 0) : Math.Min(Maximum, Math.Max(Minimum, Convert.ToDecimal(value))); }
        }
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }

    /// <summary>A set of option buttons, one per item, stacked down; Value is the checked item's value.</summary>
    public class UltraOptionSet : Panel, ISupportInitialize
    {
        object value;
        public UltraOptionSet()
        {
            Items = new ValueListItemsCollection();
            Items.Changed += (s, e) => ShowItems();
        }
        public ValueListItemsCollection Items { get; }
        public int ItemSpacingVertical { get; set; }
        public new UIElementBorderStyle BorderStyle { get; set; }
        public Color BackColorInternal { get { return BackColor; } set { BackColor = value; } }
        public event EventHandler ValueChanged;

        void ShowItems()
        {
            Controls.Clear();
            int top = 0;
            foreach (var item in Items)
            {
                var radio = new RadioButton { Text = item.DisplayText, Tag = item, AutoSize = true, Location = new Point(0, top) };
                radio.Checked = value != null && Convert.ToString(item.DataValue) == Convert.ToString(value);
                radio.CheckedChanged += (s, e) => { if (radio.Checked) Value = item.DataValue; };
                Controls.Add(radio);
                top += radio.PreferredSize.Height + ItemSpacingVertical;
            }
        }

        public object Value
        {
            get { return value; }
            set
            {
                if (value == DBNull.Value) value = null;
                if (Equals(this.value, value)) return;
                this.value = value;
                foreach (RadioButton radio in Controls)
                    radio.Checked = value != null && Convert.ToString(((ValueListItem)radio.Tag).DataValue) == Convert.ToString(value);
                ValueChanged?.Invoke(this, EventArgs.Empty);
            }
        }
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }
}
