// Stand-in for the Infragistics WinForms tree (namespace Infragistics.Win.UltraWinTree) over the plain
// TreeView: nodes by key, single selection, and a check box, drawn as the node's state image, on each
// node styled NodeStyle.CheckBox (only those can be ticked). Written from the program's callers.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinTree
{
    public enum NodeStyle { Default, Standard, CheckBox, CheckBoxTriState, OptionButton }

    public class Override
    {
        NodeStyle nodeStyle;
        internal event EventHandler Changed;
        public DefaultableBoolean LabelEdit { get; set; }
        public NodeStyle NodeStyle { get { return nodeStyle; } set { nodeStyle = value; Changed?.Invoke(this, EventArgs.Empty); } }
    }

    /// <summary>The child nodes of a tree or node, as UltraTreeNodes.</summary>
    public class TreeNodesCollection : IEnumerable<UltraTreeNode>
    {
        readonly TreeNodeCollection nodes;
        internal TreeNodesCollection(TreeNodeCollection nodes) { this.nodes = nodes; }
        public int Count { get { return nodes.Count; } }
        public UltraTreeNode this[int index] { get { return (UltraTreeNode)nodes[index]; } }
        public UltraTreeNode this[string key] { get { return (UltraTreeNode)nodes[key]; } }
        public UltraTreeNode Add(string key, string text)
        {
            var node = new UltraTreeNode(key, text);
            nodes.Add(node);
            node.ShowNodeStyle();
            return node;
        }
        public void Clear() { nodes.Clear(); }
        public IEnumerator<UltraTreeNode> GetEnumerator() { return nodes.Cast<UltraTreeNode>().GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }

    public class UltraTreeNode : TreeNode
    {
        public UltraTreeNode(string key, string text) : base(text)
        {
            Name = key;
            Nodes = new TreeNodesCollection(base.Nodes);
            Override.Changed += (s, e) => ShowNodeStyle();
        }
        public string Key { get { return Name; } }
        public new TreeNodesCollection Nodes { get; }
        public new UltraTreeNode Parent { get { return (UltraTreeNode)base.Parent; } }
        public Override Override { get; } = new Override();
        /// <summary>The key of the data row the node stands for, as whoever fills the tree sets it.</summary>
        public object DataKey { get; set; }
        internal bool HasCheckBox
        {
            get
            {
                var style = Override.NodeStyle != NodeStyle.Default ? Override.NodeStyle : (TreeView as UltraTree)?.Override.NodeStyle ?? NodeStyle.Default;
                // A node styled OptionButton gets no image and cannot be ticked in this stub,
                // whereas the Infragistics tree draws an option button for it.
                return style == NodeStyle.CheckBox || style == NodeStyle.CheckBoxTriState;
            }
        }

        public bool Selected
        {
            get { return TreeView != null && TreeView.SelectedNode == this; }
            set { if (TreeView != null) TreeView.SelectedNode = value ? this : TreeView.SelectedNode == this ? null : TreeView.SelectedNode; }
        }
        public bool Expanded { get { return IsExpanded; } set { if (value) Expand(); else Collapse(); } }
        /// <summary>
        /// CheckBoxTriState acts as a two-state box in this stub: CheckedState never reads
        /// Indeterminate, and setting Indeterminate ticks the node, unlike the Infragistics tree,
        /// where a tri-state node can hold Indeterminate.
        /// </summary>
        public CheckState CheckedState { get { return Checked ? CheckState.Checked : CheckState.Unchecked; } set { Checked = value != CheckState.Unchecked; } }
        public void BringIntoView() { EnsureVisible(); }

        /// <summary>Shows the check box (state image 0 unticked, 1 ticked) on a styled node, none on others.</summary>
        internal void ShowNodeStyle()
        {
            var tree = TreeView as UltraTree;
            if (tree == null) return;
            if (HasCheckBox && tree.StateImageList == null) tree.StateImageList = UltraTree.CheckImages();
            StateImageIndex = HasCheckBox ? (Checked ? 1 : 0) : -1;
        }
    }

    public class SelectedNodesCollection : IEnumerable<UltraTreeNode>
    {
        readonly List<UltraTreeNode> nodes;
        internal SelectedNodesCollection(IEnumerable<UltraTreeNode> nodes) { this.nodes = nodes.ToList(); }
        public int Count { get { return nodes.Count; } }
        public UltraTreeNode this[int index] { get { return nodes[index]; } }
        public IEnumerator<UltraTreeNode> GetEnumerator() { return nodes.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }

    public class NodeEventArgs : EventArgs
    {
        public NodeEventArgs(UltraTreeNode node) { TreeNode = node; }
        public UltraTreeNode TreeNode { get; }
    }

    public class BeforeCheckEventArgs : CancelEventArgs
    {
        public BeforeCheckEventArgs(UltraTreeNode node) { TreeNode = node; }
        public UltraTreeNode TreeNode { get; }
    }

    public class SelectEventArgs : EventArgs
    {
        public SelectEventArgs(SelectedNodesCollection newSelections) { NewSelections = newSelections; }
        public SelectedNodesCollection NewSelections { get; }
    }

    public class UltraTree : TreeView, ISupportInitialize
    {
        Override treeOverride = new Override();
        public UltraTree() { Nodes = new TreeNodesCollection(base.Nodes); }

        public new TreeNodesCollection Nodes { get; }
        /// <summary>
        /// ImageTransparentColor is only stored here; nothing in this stub draws images with it.
        /// </summary>
        public Color ImageTransparentColor { get; set; }
        public Color NodeConnectorColor { get { return LineColor; } set { LineColor = value; } }
        public Override Override
        {
            get { return treeOverride; }
            set
            {
                treeOverride = value;
                LabelEdit = value.LabelEdit == DefaultableBoolean.True;
                value.Changed += (s, e) => ShowNodeStyles(base.Nodes);
            }
        }
        public new event EventHandler<SelectEventArgs> AfterSelect;
        public new event EventHandler<BeforeCheckEventArgs> BeforeCheck;
        public new event EventHandler<NodeEventArgs> AfterCheck;

        public SelectedNodesCollection SelectedNodes
        {
            // SelectedNodes holds at most the one selected node in this stub, whereas the
            // Infragistics tree can hold several when its selection type allows it.
            get { return new SelectedNodesCollection(SelectedNode == null ? new UltraTreeNode[0] : new[] { (UltraTreeNode)SelectedNode }); }
        }
        public UltraTreeNode GetNodeFromPoint(int x, int y) { return GetNodeAt(x, y) as UltraTreeNode; }
        public UltraTreeNode GetNodeFromPoint(Point point) { return GetNodeAt(point) as UltraTreeNode; }

        protected override void OnAfterSelect(TreeViewEventArgs e)
        {
            base.OnAfterSelect(e);
            AfterSelect?.Invoke(this, new SelectEventArgs(SelectedNodes));
        }

        /// <summary>Only nodes styled as check boxes can be ticked.</summary>
        protected override void OnBeforeCheck(TreeViewCancelEventArgs e)
        {
            base.OnBeforeCheck(e);
            var node = (UltraTreeNode)e.Node;
            if (!node.HasCheckBox) { e.Cancel = true; return; }
            var args = new BeforeCheckEventArgs(node);
            BeforeCheck?.Invoke(this, args);
            e.Cancel = args.Cancel;
        }

        protected override void OnAfterCheck(TreeViewEventArgs e)
        {
            base.OnAfterCheck(e);
            ((UltraTreeNode)e.Node).ShowNodeStyle();
            AfterCheck?.Invoke(this, new NodeEventArgs((UltraTreeNode)e.Node));
        }
        /// <summary>A click on a node's check box, or Space on the selected node, ticks or clears it.</summary>
        protected override void OnNodeMouseClick(TreeNodeMouseClickEventArgs e)
        {
            base.OnNodeMouseClick(e);
            var node = (UltraTreeNode)e.Node;
            if (e.Button == MouseButtons.Left && node.HasCheckBox && e.X < node.Bounds.Left && e.X >= node.Bounds.Left - StateImageList.ImageSize.Width - 3)
                node.Checked = !node.Checked;
        }

        protected override void OnKeyDown(KeyEventArgs e)
        {
            base.OnKeyDown(e);
            var node = SelectedNode as UltraTreeNode;
            if (e.KeyCode == Keys.Space && node != null && node.HasCheckBox) { node.Checked = !node.Checked; e.Handled = true; }
        }

        void ShowNodeStyles(TreeNodeCollection nodes)
        {
            foreach (UltraTreeNode node in nodes) { node.ShowNodeStyle(); ShowNodeStyles(((TreeNode)node).Nodes); }
        }

        internal static ImageList CheckImages()
        {
            var images = new ImageList { ImageSize = new Size(16, 16) };
            foreach (var state in new[] { ButtonState.Normal, ButtonState.Checked })
            {
                var box = new Bitmap(16, 16);
                using (var g = Graphics.FromImage(box)) { g.Clear(Color.Transparent); ControlPaint.DrawCheckBox(g, 1, 1, 13, 13, state | ButtonState.Flat); }
                images.Images.Add(box);
            }
            return images;
        }
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }
}
