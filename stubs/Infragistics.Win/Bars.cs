// Stand-in for the Infragistics WinForms status bar, progress bar and tool tips (namespaces
// Infragistics.Win.UltraWinStatusBar, .UltraWinProgressBar, .UltraWinToolTip) over StatusStrip,
// ProgressBar and ToolTip. Written from the program's callers; looks-only members are plain properties.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Linq;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinStatusBar
{
    public enum PanelSizingMode { Default, Fixed, Adjustable, Automatic, Spring }
    public enum PanelStyle { Default, Text, Button, StateButton, Date, Time, Progress, ControlContainer, MDIList, KeyState, Link, AutoStatusText, Marquee }

    /// <summary>One panel of the status bar; Date and Time panels show the current date or time.</summary>
    public class UltraStatusPanel
    {
        internal ToolStripStatusLabel Label { get; } = new ToolStripStatusLabel();
        Appearance appearance;
        public string Text { get { return Label.Text; } set { Label.Text = value; } }
        public PanelStyle Style { get; set; }
        public PanelSizingMode SizingMode { get { return Label.Spring ? PanelSizingMode.Spring : PanelSizingMode.Default; } set { Label.Spring = value == PanelSizingMode.Spring; } }
        public Appearance Appearance
        {
            get { return appearance ?? (Appearance = new Appearance()); }
            set { appearance = value; Label.TextAlign = value.GetContentAlignment(Label.TextAlign); }
        }
        internal void ShowNow()
        {
            if (Style == PanelStyle.Date) Label.Text = DateTime.Now.ToShortDateString();
            else if (Style == PanelStyle.Time) Label.Text = DateTime.Now.ToShortTimeString();
        }
    }

    public class UltraStatusPanelsCollection : Collection<UltraStatusPanel>
    {
        readonly UltraStatusBar owner;
        internal UltraStatusPanelsCollection(UltraStatusBar owner) { this.owner = owner; }
        public void AddRange(UltraStatusPanel[] panels) { foreach (var panel in panels) Add(panel); }
        protected override void InsertItem(int index, UltraStatusPanel item)
        {
            base.InsertItem(index, item);
            owner.Items.Insert(index, item.Label);
            item.ShowNow();
        }
    }

    public class UltraStatusBar : StatusStrip, ISupportInitialize
    {
        readonly Timer clock = new Timer { Interval = 1000 };
        public UltraStatusBar()
        {
            Panels = new UltraStatusPanelsCollection(this);
            clock.Tick += (s, e) => { foreach (var panel in Panels) panel.ShowNow(); };
            clock.Start();
        }
        public UltraStatusPanelsCollection Panels { get; }
        public UIElementBorderStyle BorderStyle { get; set; }
        public DefaultableBoolean UseOsThemes { get; set; }
        protected override void Dispose(bool disposing) { if (disposing) clock.Dispose(); base.Dispose(disposing); }
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }
}

namespace Infragistics.Win.UltraWinProgressBar
{
    public class UltraProgressBar : ProgressBar
    {
        public UIElementBorderStyle BorderStyle { get; set; }
        public DefaultableBoolean UseOsThemes { get; set; }
        public event EventHandler ValueChanged;
        public new int Value
        {
            get { return base.Value; }
            set { if (value == base.Value) return; base.Value = value; ValueChanged?.Invoke(this, EventArgs.Empty); }
        }
    }
}

namespace Infragistics.Win.UltraWinToolTip
{
    public class UltraToolTipInfo
    {
        public UltraToolTipInfo() { }
        public UltraToolTipInfo(string toolTipText, ToolTipImage toolTipImage, string toolTipTitle, DefaultableBoolean enabled)
        {
            ToolTipText = toolTipText; ToolTipImage = toolTipImage; ToolTipTitle = toolTipTitle; Enabled = enabled;
        }
        public string ToolTipText { get; set; }
        public string ToolTipTitle { get; set; }
        public ToolTipImage ToolTipImage { get; set; }
        public DefaultableBoolean Enabled { get; set; }
    }

    /// <summary>Shows each control's tool tip text, with its title, in a plain ToolTip.</summary>
    public class UltraToolTipManager : Component
    {
        readonly ToolTip toolTip = new ToolTip();
        readonly Dictionary<Control, UltraToolTipInfo> infos = new Dictionary<Control, UltraToolTipInfo>();

        public UltraToolTipManager() { toolTip.Popup += (s, e) => ShowTitle(e.AssociatedControl); }
        public UltraToolTipManager(IContainer container) : this() { container?.Add(this); }

        public Control ContainingControl { get; set; }
        public ToolTipImage ToolTipImage { get; set; }
        /// <summary>Milliseconds a tip stays up; 0 keeps it up as long as the pointer stays.</summary>
        public int AutoPopDelay { get { return toolTip.AutoPopDelay; } set { toolTip.AutoPopDelay = value == 0 ? short.MaxValue : value; } }

        public void SetUltraToolTip(Control control, UltraToolTipInfo info)
        {
            infos[control] = info;
            toolTip.SetToolTip(control, info?.Enabled == DefaultableBoolean.False ? null : info?.ToolTipText);
        }

        void ShowTitle(Control control)
        {
            UltraToolTipInfo info;
            toolTip.ToolTipTitle = control != null && infos.TryGetValue(control, out info) ? info.ToolTipTitle ?? "" : "";
            toolTip.ToolTipIcon = ToolTipImage == ToolTipImage.Info ? ToolTipIcon.Info : ToolTipImage == ToolTipImage.Warning ? ToolTipIcon.Warning
                : ToolTipImage == ToolTipImage.Error ? ToolTipIcon.Error : ToolTipIcon.None;
        }
        protected override void Dispose(bool disposing) { if (disposing) toolTip.Dispose(); base.Dispose(disposing); }
    }
}
