// Stands in for DevExpress XtraTreeList: a TreeView that builds its nodes from the key and parent fields of its DataSource, edits node texts and drags nodes.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraGrid;
using DevExpress.XtraTreeList.Columns;
using DevExpress.XtraTreeList.Nodes;

namespace DevExpress.XtraTreeList {
	/// <summary>
	/// Only Never exists here, whereas DevExpress also has Always and Auto.
	/// </summary>
	public enum ScrollVisibility { Never }
	public enum ShowButtonModeEnum { ShowAlways }
	public class TreeListOptionsBehavior {
		internal TreeList Tree;
		/// <summary>True lets the user drag nodes (the data of a drag is the TreeListNode).</summary>
		public bool DragNodes { get { return Tree.AllowDrop; } set { Tree.AllowDrop = value; } }
		public bool ImmediateEditor { get; set; }
	}
	public class NodeEventArgs : EventArgs {
		public NodeEventArgs(TreeListNode node) { Node = node; }
		public TreeListNode Node { get; }
	}
	/// <summary>
	/// Unlike DevExpress, these arguments have no CanFocus, so a handler cannot stop the focus from
	/// moving.
	/// </summary>
	public class BeforeFocusNodeEventArgs : NodeEventArgs {
		public BeforeFocusNodeEventArgs(TreeListNode node) : base(node) { }
	}
	public class CellValueChangedEventArgs : NodeEventArgs {
		public CellValueChangedEventArgs(TreeListNode node, TreeListColumn column, object value) : base(node) { Column = column; Value = value; }
		public TreeListColumn Column { get; }
		public object Value { get; }
	}
	/// <summary>
	/// Holds only the node, whereas DevExpress hit info also names the column and the kind of
	/// element that was hit.
	/// </summary>
	public class TreeListHitInfo { public TreeListNode Node { get; internal set; } }

	/// <summary>
	/// A row whose ParentFieldName value is the KeyFieldName value of another row is that row's child; the others
	/// are roots. A node shows its visible columns; editing the text of a node with one visible column writes that field.
	/// </summary>
	public class TreeList : TreeView, ISupportInitialize {
		object dataSource;
		IBindingList bound;
		string keyFieldName, parentFieldName;
		bool posting;
		public TreeList() {
			Columns = new TreeListColumnCollection(this);
			OptionsBehavior = new TreeListOptionsBehavior { Tree = this };
			HideSelection = false;
			LabelEdit = true;
		}
		public object DataSource {
			get { return dataSource; }
			set {
				if (bound != null) bound.ListChanged -= OnListChanged;
				dataSource = value;
				bound = List as IBindingList;
				if (bound != null) bound.ListChanged += OnListChanged;
				RefreshDataSource();
			}
		}
		public string DataMember { get; set; }
		public string KeyFieldName { get { return keyFieldName; } set { keyFieldName = value; RefreshDataSource(); } }
		public string ParentFieldName { get { return parentFieldName; } set { parentFieldName = value; RefreshDataSource(); } }
		public object RootValue { get; set; }
		public TreeListColumnCollection Columns { get; }
		public TreeListOptionsBehavior OptionsBehavior { get; }
		public bool BestFitVisibleOnly { get; set; }
		public int ColumnPanelRowHeight { get; set; }
		public int CustomizationRowCount { get; set; }
		public int DragExpandDelay { get; set; }
		public ScrollVisibility HorzScrollVisibility { get; set; }
		public string ImageIndexFieldName { get; set; }
		public string PreviewFieldName { get; set; }
		public int PreviewLineCount { get; set; }
		public int RowHeight { get; set; }
		public ShowButtonModeEnum ShowButtonMode { get; set; }
		public ScrollVisibility VertScrollVisibility { get; set; }
		public event EventHandler<BeforeFocusNodeEventArgs> BeforeFocusNode;
		public event EventHandler<NodeEventArgs> AfterFocusNode;
		public event EventHandler<CellValueChangedEventArgs> CellValueChanged;

		IList List { get { return Cells.List(dataSource, DataMember); } }
		/// <summary>One column per field of the source except the key and parent fields.</summary>
		public void PopulateColumns() {
			Columns.Clear();
			foreach (PropertyDescriptor p in Cells.Fields(List))
				if (p.Name != keyFieldName && p.Name != parentFieldName) Columns.Add(new TreeListColumn { FieldName = p.Name, Caption = p.Name, VisibleIndex = Columns.Count });
			ShowTexts(Nodes);
		}
		/// <summary>Builds the nodes again from the rows of the source.</summary>
		public void RefreshDataSource() {
			IList list = List;
			if (list != null && Columns.Count == 0) PopulateColumns();
			BeginUpdate();
			Nodes.Clear();
			var made = new List<TreeNode>();
			var byKey = new Dictionary<string, TreeNode>();
			for (int i = 0; list != null && i < list.Count; i++) {
				var row = list[i] as DataRowView;
				// Rows that are not DataRowView are skipped, so only DataTable or DataView sources
				// give nodes, whereas DevExpress binds any list.
				if (row == null) continue;
				var node = new TreeListNode(this, row.Row, i);
				made.Add(node.TreeNode);
				string key = Convert.ToString(node[keyFieldName]);
				if (keyFieldName != null && !byKey.ContainsKey(key)) byKey[key] = node.TreeNode;
			}
			foreach (TreeNode t in made) {
				string parent = Convert.ToString(((TreeListNode)t.Tag)[parentFieldName]);
				TreeNode p;
				bool child = parentFieldName != null && parent != Convert.ToString(RootValue) && byKey.TryGetValue(parent, out p) && p != t;
				(child ? byKey[parent].Nodes : Nodes).Add(t);
			}
			ShowTexts(Nodes);
			EndUpdate();
		}
		void OnListChanged(object sender, ListChangedEventArgs e) { if (!posting) RefreshDataSource(); }
		internal IEnumerable<TreeListColumn> VisibleColumns { get { return Columns.Where(c => c.VisibleIndex >= 0).OrderBy(c => c.VisibleIndex); } }
		internal void ShowTexts(TreeNodeCollection nodes) {
			foreach (TreeNode t in nodes) {
				var n = (TreeListNode)t.Tag;
				// All visible columns share one label joined by " | ", whereas DevExpress shows
				// each column in its own cell.
				t.Text = string.Join(" | ", VisibleColumns.Select(c => Convert.ToString(n[c.FieldName])));
				ShowTexts(t.Nodes);
			}
		}
		static TreeListNode Node(TreeNode t) { return t?.Tag as TreeListNode; }

		protected override void OnBeforeSelect(TreeViewCancelEventArgs e) {
			base.OnBeforeSelect(e);
			BeforeFocusNode?.Invoke(this, new BeforeFocusNodeEventArgs(Node(e.Node)));
		}
		protected override void OnAfterSelect(TreeViewEventArgs e) {
			base.OnAfterSelect(e);
			AfterFocusNode?.Invoke(this, new NodeEventArgs(Node(e.Node)));
		}
		protected override void OnBeforeLabelEdit(NodeLabelEditEventArgs e) {
			base.OnBeforeLabelEdit(e);
			// Editing is allowed only when exactly one column is visible, since the label is then
			// that field's text alone, whereas DevExpress edits any editable cell.
			if (VisibleColumns.Count() != 1) e.CancelEdit = true;
		}
		protected override void OnAfterLabelEdit(NodeLabelEditEventArgs e) {
			base.OnAfterLabelEdit(e);
			TreeListNode node = Node(e.Node);
			TreeListColumn column = VisibleColumns.FirstOrDefault();
			if (e.CancelEdit || e.Label == null || node == null || column == null) return;
			posting = true;
			try { node.Row[column.FieldName] = e.Label; } finally { posting = false; }
			CellValueChanged?.Invoke(this, new CellValueChangedEventArgs(node, column, e.Label));
		}
		protected override void OnItemDrag(ItemDragEventArgs e) {
			base.OnItemDrag(e);
			TreeListNode node = Node(e.Item as TreeNode);
			if (node != null && AllowDrop) DoDragDrop(new DataObject(node), DragDropEffects.Move);
		}
		protected override void OnDragEnter(DragEventArgs e) { AllowNodeDrop(e); base.OnDragEnter(e); }
		protected override void OnDragOver(DragEventArgs e) { AllowNodeDrop(e); base.OnDragOver(e); }
		static void AllowNodeDrop(DragEventArgs e) { if (e.Data.GetDataPresent(typeof(TreeListNode))) e.Effect = DragDropEffects.Move; }

		/// <summary>The node under a point of the control.</summary>
		public TreeListHitInfo CalcHitInfo(Point pt) { return new TreeListHitInfo { Node = Node(GetNodeAt(pt)) }; }
		/// <summary>The node's position among its siblings.</summary>
		public int GetNodeIndex(TreeListNode node) { return node.TreeNode.Index; }
		/// <summary>Moves the node to another position among its siblings.</summary>
		public void SetNodeIndex(TreeListNode node, int index) {
			TreeNode t = node.TreeNode;
			TreeNodeCollection siblings = t.Parent?.Nodes ?? Nodes;
			if (t.Index == index) return;
			t.Remove();
			siblings.Insert(Math.Max(0, Math.Min(index, siblings.Count)), t);
		}
		void ISupportInitialize.BeginInit() { }
		void ISupportInitialize.EndInit() { }
	}
}

namespace DevExpress.XtraTreeList.Columns {
	public class TreeListColumn {
		internal TreeList Tree;
		string caption;
		int visibleIndex = -1;
		public string FieldName { get; set; }
		public string Caption { get { return caption ?? FieldName; } set { caption = value; } }
		/// <summary>The column's place in the node text; a negative value hides it.</summary>
		public int VisibleIndex { get { return visibleIndex; } set { visibleIndex = value; Tree?.ShowTexts(Tree.Nodes); } }
	}
	public class TreeListColumnCollection : Collection<TreeListColumn> {
		readonly TreeList tree;
		internal TreeListColumnCollection(TreeList tree) { this.tree = tree; }
		public TreeListColumn this[string fieldName] { get { return this.FirstOrDefault(c => c.FieldName == fieldName); } }
		protected override void InsertItem(int index, TreeListColumn item) { item.Tree = tree; base.InsertItem(index, item); }
	}
}

namespace DevExpress.XtraTreeList.Nodes {
	/// <summary>A node for one row of the source; node(field) or node(column) is the row's value of that field.</summary>
	public class TreeListNode {
		internal readonly TreeNode TreeNode;
		internal readonly DataRow Row;
		internal TreeListNode(TreeList tree, DataRow row, int id) {
			TreeList = tree;
			Row = row;
			Id = id;
			TreeNode = new TreeNode { Tag = this };
		}
		public TreeList TreeList { get; }
		public int Id { get; }
		public object this[object column] {
			get {
				string field = column is TreeListColumn ? ((TreeListColumn)column).FieldName : column as string;
				return field != null && Row.RowState != DataRowState.Deleted && Row.RowState != DataRowState.Detached && Row.Table.Columns.Contains(field) ? Row[field] : null;
			}
		}
		/// <summary>The text of the value in column number index.</summary>
		public string GetDisplayText(int index) { return Convert.ToString(this[TreeList.Columns[index]]); }
	}
}
