// Stand-in for the Infragistics WinForms toolbars manager (namespace Infragistics.Win.UltraWinToolbars):
// the manager holds one root tool per key (its SharedProps) and toolbars / popup menus hold instances of
// those keys. At EndInit the main menu bar is shown as a MenuStrip, other toolbars as ToolStrips in the
// dock areas, popups as drop-downs, and SetContextMenuUltra popups as context menus. A change to a key's
// SharedProps shows on every item of that key. Written from the program's callers; looks-only members
// are plain properties.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinToolbars
{
    public enum DockedPosition { Top, Bottom, Left, Right, Floating }
    public enum GrabHandleStyle { Default, None, Standard, Office2000, VisualStudio2005 }
    public enum RuntimeCustomizationOptions { None, All }
    public enum ToolDisplayStyle { DefaultForToolType, ImageOnlyOnToolbars, TextOnlyAlways, TextOnlyInMenus, ImageAndText }

    public class AppearancesSmall
    {
        internal event EventHandler Changed;
        Appearance appearance;
        public Appearance Appearance
        {
            get { return appearance; }
            set { appearance = value; if (value != null) value.Changed += (s, e) => Changed?.Invoke(this, e); Changed?.Invoke(this, EventArgs.Empty); }
        }
    }

    /// <summary>What every instance of one key shares: caption, visibility, enabled state, shortcut, image.</summary>
    public class SharedProps
    {
        string caption;
        bool visible = true, enabled = true;
        Shortcut shortcut;
        ToolDisplayStyle displayStyle;
        internal event EventHandler Changed;
        internal SharedProps() { AppearancesSmall.Changed += (s, e) => OnChanged(); }
        void OnChanged() { Changed?.Invoke(this, EventArgs.Empty); }

        public string Caption { get { return caption; } set { caption = value; OnChanged(); } }
        public bool Visible { get { return visible; } set { visible = value; OnChanged(); } }
        public bool Enabled { get { return enabled; } set { enabled = value; OnChanged(); } }
        public Shortcut Shortcut { get { return shortcut; } set { shortcut = value; OnChanged(); } }
        public ToolDisplayStyle DisplayStyle { get { return displayStyle; } set { displayStyle = value; OnChanged(); } }
        public AppearancesSmall AppearancesSmall { get; } = new AppearancesSmall();
    }

    /// <summary>What belongs to one instance of a tool: whether a separator goes before it.</summary>
    public class InstanceProps
    {
        public bool IsFirstInGroup { get; set; }
    }

    public abstract class ToolBase
    {
        protected ToolBase(string key) { Key = key; }
        public string Key { get; }
        internal UltraToolbarsManager Manager { get; set; }
        public SharedProps SharedPropsInternal { get; } = new SharedProps();
        public InstanceProps InstanceProps { get; } = new InstanceProps();

        /// <summary>The props shared by every instance of this key: the manager's root tool's.</summary>
        public SharedProps SharedProps
        {
            get
            {
                var root = Manager?.Tools.Find(Key);
                return root != null ? root.SharedPropsInternal : SharedPropsInternal;
            }
        }
    }

    public class ButtonTool : ToolBase
    {
        public ButtonTool(string key) : base(key) { }
    }

    public class PopupMenuTool : ToolBase
    {
        public PopupMenuTool(string key) : base(key) { }
        /// <summary>The instances the popup shows (set on the manager's root tool of the key).</summary>
        public ToolsCollection Tools { get; } = new ToolsCollection(null);
    }

    public class ToolsCollection : Collection<ToolBase>
    {
        readonly UltraToolbarsManager manager;
        internal ToolsCollection(UltraToolbarsManager manager) { this.manager = manager; }
        public ToolBase this[string key]
        {
            get { var tool = Find(key); if (tool == null) throw new KeyNotFoundException("No tool with key " + key); return tool; }
        }
        internal ToolBase Find(string key) { return this.FirstOrDefault(t => t.Key == key); }
        public void AddRange(ToolBase[] tools) { foreach (var tool in tools) Add(tool); }
        protected override void InsertItem(int index, ToolBase item)
        {
            base.InsertItem(index, item);
            if (manager != null) item.Manager = manager;
        }
    }

    public class ToolbarSettings
    {
        public DefaultableBoolean AllowCustomize { get; set; }
        public DefaultableBoolean AllowDockBottom { get; set; }
        public DefaultableBoolean AllowDockLeft { get; set; }
        public DefaultableBoolean AllowDockRight { get; set; }
        public DefaultableBoolean AllowFloating { get; set; }
        public DefaultableBoolean FillEntireRow { get; set; }
        public GrabHandleStyle GrabHandleStyle { get; set; }
    }

    public class UltraToolbar
    {
        public UltraToolbar(string key) { Key = key; }
        public string Key { get; }
        public string Text { get; set; }
        public bool IsMainMenuBar { get; set; }
        public ToolsCollection NonInheritedTools { get; } = new ToolsCollection(null);
        public ToolbarSettings Settings { get; } = new ToolbarSettings();
        public DockedPosition DockedPosition { get; set; }
        public int DockedColumn { get; set; }
        public int DockedRow { get; set; }
        public Point FloatingLocation { get; set; }
        public Size FloatingSize { get; set; }
        public bool ShowInToolbarList { get; set; } = true;
    }

    public class UltraToolbarsCollection : Collection<UltraToolbar>
    {
        public void AddRange(UltraToolbar[] toolbars) { foreach (var toolbar in toolbars) Add(toolbar); }
    }

    public class ToolClickEventArgs : EventArgs
    {
        public ToolClickEventArgs(ToolBase tool) { Tool = tool; }
        public ToolBase Tool { get; }
    }

    public class BeforeToolDropdownEventArgs : CancelEventArgs
    {
        public BeforeToolDropdownEventArgs(ToolBase tool) { Tool = tool; }
        public ToolBase Tool { get; }
    }

    /// <summary>An edge of the form where the manager's toolbars are docked.</summary>
    public class UltraToolbarsDockArea : Panel
    {
        DockedPosition dockedPosition;
        UltraToolbarsManager manager;
        public DockedPosition DockedPosition
        {
            get { return dockedPosition; }
            set
            {
                dockedPosition = value;
                Dock = value == DockedPosition.Top ? DockStyle.Top : value == DockedPosition.Bottom ? DockStyle.Bottom
                    : value == DockedPosition.Left ? DockStyle.Left : value == DockedPosition.Right ? DockStyle.Right : DockStyle.None;
            }
        }
        public UltraToolbarsManager ToolbarsManager
        {
            get { return manager; }
            set { manager?.DockAreas.Remove(this); manager = value; manager?.DockAreas.Add(this); }
        }

        /// <summary>Sizes the area to the strips it holds.</summary>
        internal void FitToStrips()
        {
            var strips = Controls.Cast<Control>().ToList();
            if (Dock == DockStyle.Top || Dock == DockStyle.Bottom) Height = strips.Sum(c => c.Height);
            else Width = strips.Sum(c => c.Width);
        }
    }

    public class UltraToolbarsManager : Component, ISupportInitialize
    {
        readonly Dictionary<string, List<ToolStripItem>> itemsByKey = new Dictionary<string, List<ToolStripItem>>();
        readonly List<ToolStrip> strips = new List<ToolStrip>();
        bool enabled = true;

        public UltraToolbarsManager() { Tools = new ToolsCollection(this); }
        public UltraToolbarsManager(IContainer container) : this() { container?.Add(this); }

        public ToolsCollection Tools { get; }
        public UltraToolbarsCollection Toolbars { get; } = new UltraToolbarsCollection();
        internal List<UltraToolbarsDockArea> DockAreas { get; } = new List<UltraToolbarsDockArea>();
        public event EventHandler<ToolClickEventArgs> ToolClick;
        public event EventHandler<BeforeToolDropdownEventArgs> BeforeToolDropdown;

        public ContainerControl DockWithinContainer { get; set; }
        public Type DockWithinContainerBaseType { get; set; }
        public DefaultableBoolean AlwaysShowMenusExpanded { get; set; }
        public DefaultableBoolean UseOsThemes { get; set; }
        public int DesignerFlags { get; set; }
        public RuntimeCustomizationOptions RuntimeCustomizationOptions { get; set; }
        public int ShowFullMenusDelay { get; set; }
        public bool ShowQuickCustomizeButton { get; set; }

        public bool Enabled
        {
            get { return enabled; }
            set { enabled = value; foreach (var strip in strips) strip.Enabled = value; }
        }

        void ISupportInitialize.BeginInit() { }

        /// <summary>Shows the toolbars once all tools are in place.</summary>
        void ISupportInitialize.EndInit()
        {
            foreach (var tool in Tools)
                tool.SharedPropsInternal.Changed += (s, e) => ShowSharedProps(tool.Key);
            foreach (var toolbar in Toolbars)
            {
                ToolStrip strip = toolbar.IsMainMenuBar ? new MenuStrip() : new ToolStrip { GripStyle = ToolStripGripStyle.Hidden };
                strip.Dock = DockStyle.Top;
                strip.Text = toolbar.Text;
                strip.Enabled = enabled;
                AddItems(strip.Items, toolbar.NonInheritedTools, !toolbar.IsMainMenuBar);
                strips.Add(strip);
                var area = DockAreas.FirstOrDefault(a => a.DockedPosition == toolbar.DockedPosition);
                Control parent = (Control)area ?? DockWithinContainer;
                parent.Controls.Add(strip);
                parent.Controls.SetChildIndex(strip, 0);
                if (area != null) strip.SizeChanged += (s, e) => area.FitToStrips();
                if (toolbar.IsMainMenuBar && DockWithinContainer is Form form) form.MainMenuStrip = (MenuStrip)strip;
            }
            foreach (var area in DockAreas) area.FitToStrips();
        }

        /// <summary>Adds items for tool instances; onToolbar picks toolbar buttons over menu items.</summary>
        void AddItems(ToolStripItemCollection items, IEnumerable<ToolBase> tools, bool onToolbar)
        {
            foreach (var instance in tools)
            {
                instance.Manager = this;
                var root = Tools.Find(instance.Key) ?? instance;
                if (instance.InstanceProps.IsFirstInGroup && items.Count > 0) items.Add(new ToolStripSeparator());
                ToolStripItem item;
                var popup = root as PopupMenuTool;
                if (popup != null)
                {
                    ToolStripDropDownItem dropDown = onToolbar ? (ToolStripDropDownItem)new ToolStripDropDownButton() : new ToolStripMenuItem();
                    AddItems(dropDown.DropDownItems, popup.Tools, false);
                    dropDown.DropDownOpening += (s, e) => BeforeToolDropdown?.Invoke(this, new BeforeToolDropdownEventArgs(root));
                    item = dropDown;
                }
                else
                {
                    item = onToolbar ? (ToolStripItem)new ToolStripButton() : new ToolStripMenuItem();
                    item.Click += (s, e) => ToolClick?.Invoke(this, new ToolClickEventArgs(root));
                }
                item.Tag = onToolbar;
                List<ToolStripItem> list;
                if (!itemsByKey.TryGetValue(root.Key, out list)) itemsByKey[root.Key] = list = new List<ToolStripItem>();
                list.Add(item);
                ShowSharedProps(item, root.SharedPropsInternal);
                items.Add(item);
            }
        }

        void ShowSharedProps(string key)
        {
            List<ToolStripItem> list;
            if (itemsByKey.TryGetValue(key, out list))
                foreach (var item in list) ShowSharedProps(item, Tools.Find(key).SharedPropsInternal);
            foreach (var area in DockAreas) area.FitToStrips();
        }

        static void ShowSharedProps(ToolStripItem item, SharedProps props)
        {
            bool onToolbar = (bool)item.Tag;
            item.Text = props.Caption;
            item.Available = props.Visible;
            item.Enabled = props.Enabled;
            item.Image = props.AppearancesSmall.Appearance?.Image;
            if (onToolbar)
                item.DisplayStyle = props.DisplayStyle == ToolDisplayStyle.ImageAndText ? ToolStripItemDisplayStyle.ImageAndText
                    : props.DisplayStyle == ToolDisplayStyle.TextOnlyAlways || item.Image == null ? ToolStripItemDisplayStyle.Text
                    : ToolStripItemDisplayStyle.Image;
            var menuItem = item as ToolStripMenuItem;
            if (menuItem != null && !menuItem.HasDropDownItems) menuItem.ShortcutKeys = (Keys)props.Shortcut;
        }

        /// <summary>Shows the popup tool of the given key as the control's context menu.</summary>
        public void SetContextMenuUltra(Control control, string popupKey)
        {
            var menu = new ContextMenuStrip();
            menu.Opening += (s, e) =>
            {
                var popup = Tools.Find(popupKey) as PopupMenuTool;
                if (popup == null || !enabled) { e.Cancel = true; return; }
                var before = new BeforeToolDropdownEventArgs(popup);
                BeforeToolDropdown?.Invoke(this, before);
                foreach (var list in itemsByKey.Values) list.RemoveAll(i => i.Owner == menu || i.IsOnDropDown && IsIn(i, menu));
                menu.Items.Clear();
                AddItems(menu.Items, popup.Tools, false);
                e.Cancel = before.Cancel || menu.Items.Count == 0;
            };
            control.ContextMenuStrip = menu;
        }

        static bool IsIn(ToolStripItem item, ToolStrip strip)
        {
            for (var owner = item.Owner; owner != null; owner = (owner as ToolStripDropDown)?.OwnerItem?.Owner)
                if (owner == strip) return true;
            return false;
        }
    }
}
