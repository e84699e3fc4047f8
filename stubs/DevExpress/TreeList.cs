// Stand-in for the DevExpress tree list (see README.md): a tree view whose nodes are the rows of its DataSource,
// nested by KeyFieldName / ParentFieldName, each node showing its visible columns' values.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraTreeList.Columns;
using DevExpress.XtraTreeList.Nodes;

namespace DevExpress.XtraTreeList.Columns {
    public partial class TreeListColumn : Component {
        public string Name { get; set; } = "";
        public string FieldName { get; set; } = "";
        public string Caption { get; set; } = "";
        public bool Visible { get; set; }
        public int VisibleIndex { get; set; } = -1;
        public int Width { get; set; } = 75;
    }
    public partial class TreeListColumnCollection : Collection<TreeListColumn> {
        public TreeListColumn this[string fieldName] => this.FirstOrDefault(c => c.FieldName == fieldName);
        public void AddRange(TreeListColumn[] columns) { foreach (var c in columns) Add(c); }
    }
}

namespace DevExpress.XtraTreeList.Nodes {
    public partial class TreeListNode : TreeNode {
        internal TreeListNode(TreeList owner, object row) { TreeList = owner; Row = row; }
        public TreeList TreeList { get; }
        internal object Row { get; }
        public int Id => Index;
        public TreeListNode ParentNode => Parent as TreeListNode;
        public bool Expanded { get => IsExpanded; set { if (value) Expand(); else Collapse(); } }
        public bool HasChildren => Nodes.Count > 0;
        public object GetValue(TreeListColumn column) => TreeList.FieldValue(Row, column.FieldName);
        public object GetValue(string fieldName) => TreeList.FieldValue(Row, fieldName);
        public string GetDisplayText(TreeListColumn column) => Convert.ToString(GetValue(column));
    }
}

namespace DevExpress.XtraTreeList {
    public partial class FocusedNodeChangedEventArgs : EventArgs {
        public FocusedNodeChangedEventArgs(TreeListNode oldNode, TreeListNode node) { OldNode = oldNode; Node = node; }
        public TreeListNode OldNode { get; }
        public TreeListNode Node { get; }
    }
    public delegate void FocusedNodeChangedEventHandler(object sender, FocusedNodeChangedEventArgs e);

    public partial class TreeList : TreeView, ISupportInitialize {
        object dataSource;
        PropertyDescriptorCollection props;
        TreeListNode previous;
        public TreeList() { HideSelection = false; }
        public TreeListColumnCollection Columns { get; } = new TreeListColumnCollection();
        public string KeyFieldName { get; set; } = "ID";
        public string ParentFieldName { get; set; } = "ParentID";
        public object DataSource { get => dataSource; set { dataSource = value; RefreshDataSource(); } }
        public TreeListNode FocusedNode { get => SelectedNode as TreeListNode; set => SelectedNode = value; }
        public event FocusedNodeChangedEventHandler FocusedNodeChanged;
        public void BeginInit() { }
        public void EndInit() { RefreshDataSource(); }

        internal object FieldValue(object row, string field) => props?.Find(field, true)?.GetValue(row);
        public object GetDataRecordByNode(TreeListNode node) => node?.Row;

        /// <summary>Builds the nodes: a row whose parent key matches no row's key is a root.</summary>
        public void RefreshDataSource() {
            BeginUpdate();
            Nodes.Clear();
            var list = dataSource is IListSource ls ? ls.GetList() : dataSource as IList;
            if (list != null) {
                props = list is ITypedList tl ? tl.GetItemProperties(null) : list.Count > 0 ? TypeDescriptor.GetProperties(list[0]) : null;
                var rows = list.Cast<object>().ToList();
                var byKey = new Dictionary<object, TreeListNode>();
                var nodes = rows.Select(r => new TreeListNode(this, r)).ToList();
                foreach (var n in nodes) { var k = FieldValue(n.Row, KeyFieldName); if (k != null && !byKey.ContainsKey(k)) byKey[k] = n; }
                foreach (var n in nodes) {
                    n.Text = NodeText(n.Row);
                    var p = FieldValue(n.Row, ParentFieldName);
                    if (p != null && byKey.TryGetValue(p, out var parent) && parent != n) parent.Nodes.Add(n); else Nodes.Add(n);
                }
            }
            EndUpdate();
        }

        string NodeText(object row) {
            var cols = Columns.Where(c => c.Visible || c.VisibleIndex >= 0).OrderBy(c => c.VisibleIndex).ToList();
            if (cols.Count == 0) return Convert.ToString(FieldValue(row, KeyFieldName));
            return string.Join("  ", cols.Select(c => Convert.ToString(FieldValue(row, c.FieldName))));
        }

        protected override void OnAfterSelect(TreeViewEventArgs e) {
            base.OnAfterSelect(e);
            var node = e.Node as TreeListNode;
            FocusedNodeChanged?.Invoke(this, new FocusedNodeChangedEventArgs(previous, node));
            previous = node;
        }
    }
}
