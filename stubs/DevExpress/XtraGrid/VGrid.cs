// Stands in for DevExpress XtraVerticalGrid: VGridControl shows the first record of its DataSource as rows of caption and value, edited in place.
using System;
using System.Collections;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid;
using DevExpress.XtraVerticalGrid.Events;
using DevExpress.XtraVerticalGrid.Rows;

namespace DevExpress.XtraVerticalGrid {
	public enum LayoutViewStyle { SingleRecordView }
	public enum ScrollVisibility { Never }
	public enum ShowButtonModeEnum { ShowAlways }
	public enum TreeButtonStyle { Default }
	public class VGridOptionsBehavior { public bool UseEnterAsTab { get; set; } }
	public class VGridOptionsView {
		public bool AutoScaleBands { get; set; }
		public bool ScaleRowHeaderPanel { get; set; }
	}
	public class VGridAppearanceCollection {
		public AppearanceObject Category { get; } = new AppearanceObject();
		public AppearanceObject CategoryExpandButton { get; } = new AppearanceObject();
		public AppearanceObject Empty { get; } = new AppearanceObject();
		public AppearanceObject ExpandButton { get; } = new AppearanceObject();
		public AppearanceObject FocusedCell { get; } = new AppearanceObject();
		public AppearanceObject FocusedRecord { get; } = new AppearanceObject();
		public AppearanceObject FocusedRow { get; } = new AppearanceObject();
		public AppearanceObject HideSelectionRow { get; } = new AppearanceObject();
		public AppearanceObject HorzLine { get; } = new AppearanceObject();
		public AppearanceObject RecordValue { get; } = new AppearanceObject();
		public AppearanceObject RowHeaderPanel { get; } = new AppearanceObject();
		public AppearanceObject VertLine { get; } = new AppearanceObject();
	}

	/// <summary>One row per field (made from the source when there are none); editing a value writes the record and raises CellValueChanged.</summary>
	public class VGridControl : Control, ISupportInitialize {
		readonly DataGridView grid = Cells.NewGrid();
		object dataSource;
		string dataMember = "";
		IList list;
		bool filling;
		public VGridControl() {
			Rows = new VGridRows(this);
			grid.Dock = DockStyle.Fill;
			grid.ColumnHeadersVisible = grid.RowHeadersVisible = grid.AllowUserToResizeRows = false;
			grid.Columns.Add(new DataGridViewTextBoxColumn { ReadOnly = true, Width = 100, DefaultCellStyle = { BackColor = SystemColors.Control, SelectionBackColor = SystemColors.Control, SelectionForeColor = SystemColors.ControlText } });
			grid.Columns.Add(new DataGridViewTextBoxColumn { AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill });
			Controls.Add(grid);
			grid.CellFormatting += (s, e) => { if (e.ColumnIndex == 1) Cells.Format(RowAt(e.RowIndex).Properties.RowEdit, RowAt(e.RowIndex).Properties.Format, e); };
			grid.CellPainting += (s, e) => { if (e.ColumnIndex == 1 && e.RowIndex >= 0) Cells.Paint(RowAt(e.RowIndex).Properties.RowEdit, e); };
			grid.CellBeginEdit += (s, e) => { BaseRow r = RowAt(e.RowIndex); e.Cancel = Cells.Edit(grid, 1, e.RowIndex, r.Properties.RowEdit, Value(r, 0), v => Post(r, v)); };
			grid.CellValueChanged += (s, e) => { if (!filling && e.ColumnIndex == 1) Post(RowAt(e.RowIndex), grid[1, e.RowIndex].Value); };
		}
		public object DataSource { get { return dataSource; } set { dataSource = value; Bind(); } }
		public string DataMember { get { return dataMember; } set { dataMember = value ?? ""; Bind(); } }
		public VGridRows Rows { get; }
		public RepositoryItemCollection RepositoryItems { get; } = new RepositoryItemCollection();
		public event EventHandler<CellValueChangedEventArgs> CellValueChanged;
		public VGridAppearanceCollection Appearance { get; } = new VGridAppearanceCollection();
		public VGridOptionsBehavior OptionsBehavior { get; } = new VGridOptionsBehavior();
		public VGridOptionsView OptionsView { get; } = new VGridOptionsView();
		public int BandsInterval { get; set; }
		public BorderStyles BorderStyle { get; set; }
		public object ImageList { get; set; }
		public LayoutViewStyle LayoutStyle { get; set; }
		public int RecordWidth { get; set; }
		public int RowHeaderWidth { get { return grid.Columns[0].Width; } set { if (value > 0) grid.Columns[0].Width = value; } }
		public int RowHeaderWidthChangeStep { get; set; }
		public ScrollVisibility ScrollVisibility { get; set; }
		public ShowButtonModeEnum ShowButtonMode { get; set; }
		public TreeButtonStyle TreeButtonStyle { get; set; }

		public BaseRow GetFirst() { return Rows.Count > 0 ? Rows[0] : null; }
		/// <summary>The value of a row's field in a record (by position in the source).</summary>
		public object GetCellValue(BaseRow row, int recordIndex) { return Value(row, recordIndex); }
		object Value(BaseRow row, int record) {
			return row == null || list == null || record < 0 || record >= list.Count ? null : Cells.Get(list[record], row.Properties.FieldName);
		}

		void Bind() {
			var old = list as IBindingList;
			if (old != null) old.ListChanged -= OnListChanged;
			list = Cells.List(dataSource, dataMember);
			var bound = list as IBindingList;
			if (bound != null) bound.ListChanged += OnListChanged;
			if (Rows.Count == 0) foreach (PropertyDescriptor p in Cells.Fields(list)) Rows.Add(new EditorRow(p.Name));
			Fill();
		}
		void OnListChanged(object sender, ListChangedEventArgs e) { if (!filling) Fill(); }
		void Fill() { foreach (BaseRow r in Rows) Show(r); }
		BaseRow RowAt(int index) { return (BaseRow)grid.Rows[index].Tag; }
		internal void Added(BaseRow row) {
			row.Grid = this;
			if (row.Visible) grid.Rows[grid.Rows.Add()].Tag = row;
			Show(row);
		}
		/// <summary>Lists the visible rows again (the grid holds only those).</summary>
		internal void Relist() {
			grid.Rows.Clear();
			foreach (BaseRow row in Rows) if (row.Visible) grid.Rows[grid.Rows.Add()].Tag = row;
			Fill();
		}
		internal void Show(BaseRow row) {
			DataGridViewRow r = grid.Rows.Cast<DataGridViewRow>().FirstOrDefault(g => g.Tag == row);
			if (r == null) return;
			filling = true;
			try {
				r.Cells[0].Value = row.Properties.Caption;
				// Only the first record is shown, whatever LayoutStyle or RecordWidth say;
				// DevExpress VGridControl can also lay out several records side by side.
				r.Cells[1].Value = Value(row, 0);
				r.Cells[1].ReadOnly = row.Properties.ReadOnly || list == null || list.Count == 0;
			} finally { filling = false; }
		}
		/// <summary>Writes a value the user entered into the record and raises CellValueChanged.</summary>
		void Post(BaseRow row, object value) {
			// Edits reach the source only when the first record is a DataRowView; for any other
			// source the value is dropped and no event is raised, while DevExpress writes through
			// its data controller to other bound lists too.
			var record = list != null && list.Count > 0 ? list[0] as DataRowView : null;
			if (record == null) return;
			filling = true;
			try { record.Row[row.Properties.FieldName] = value ?? DBNull.Value; } finally { filling = false; }
			Show(row);
			CellValueChanged?.Invoke(this, new CellValueChangedEventArgs(row, value));
		}
		/// <summary>
		/// Empty in this stub, so each change to rows or source redraws at once; DevExpress holds
		/// back layout updates between BeginInit and EndInit.
		/// </summary>
		void ISupportInitialize.BeginInit() { }
		void ISupportInitialize.EndInit() { }
	}
}

namespace DevExpress.XtraVerticalGrid.Events {
	public class CellValueChangedEventArgs : EventArgs {
		public CellValueChangedEventArgs(BaseRow row, object value) { Row = row; Value = value; }
		public BaseRow Row { get; }
		public object Value { get; }
	}
}

namespace DevExpress.XtraVerticalGrid.Rows {
	public class VGridRows : Collection<BaseRow> {
		readonly VGridControl grid;
		internal VGridRows(VGridControl grid) { this.grid = grid; }
		/// <summary>
		/// The index is ignored, so Insert appends at the end in this stub; DevExpress places the
		/// row at the given index.
		/// </summary>
		protected override void InsertItem(int index, BaseRow item) { base.InsertItem(Count, item); grid.Added(item); }
	}

	public class BaseRow {
		internal VGridControl Grid;
		bool visible = true;
		public BaseRow() { Properties = new RowProperties(this); }
		public string Name { get; set; }
		public RowProperties Properties { get; }
		public AppearanceObject Style { get; } = new AppearanceObject();
		/// <summary>Held; the rows keep the grid's height (a changed row height draws wrong under Mono).</summary>
		public int Height { get; set; }
		public bool Visible { get { return visible; } set { if (visible == value) return; visible = value; Grid?.Relist(); } }
	}

	public class EditorRow : BaseRow {
		public EditorRow() { }
		public EditorRow(string fieldName) { Name = "row" + fieldName; Properties.FieldName = Properties.Caption = fieldName; }
	}

	/// <summary>What a row shows: caption, field, editor, display format and whether it can be edited.</summary>
	public class RowProperties {
		string caption, fieldName;
		bool readOnly;
		RepositoryItem rowEdit;
		internal RowProperties(BaseRow row) { Row = row; }
		public BaseRow Row { get; }
		public string Caption { get { return caption; } set { caption = value; Row.Grid?.Show(Row); } }
		public string FieldName { get { return fieldName; } set { fieldName = value; Row.Grid?.Show(Row); } }
		public bool ReadOnly { get { return readOnly; } set { readOnly = value; Row.Grid?.Show(Row); } }
		public RepositoryItem RowEdit { get { return rowEdit; } set { rowEdit = value; Row.Grid?.Show(Row); } }
		public FormatInfo Format { get; } = new FormatInfo();
	}
}
