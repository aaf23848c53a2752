// Stands in for DevExpress XtraGrid: GridControl, GridView and its columns, hit info and layout; the rows are shown and edited in a DataGridView.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraExport;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Export;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Grid;
using DevExpress.XtraGrid.Views.Grid.ViewInfo;
using Microsoft.Win32;

namespace DevExpress.XtraGrid {
	/// <summary>Cell work shared by the grid and the vertical grid: rows of a source, display texts, check boxes and lookups.</summary>
	static class Cells {
		public static DataGridView NewGrid() {
			var g = new DataGridView { AutoGenerateColumns = false, AllowUserToAddRows = false, AllowUserToDeleteRows = false,
				BackgroundColor = SystemColors.Window, BindingContext = new BindingContext() };
			g.DataError += (s, e) => e.ThrowException = false;
			return g;
		}
		/// <summary>The rows of a DataTable (its DefaultView), DataView or list.</summary>
		public static IList List(object source, string member) {
			return source == null ? null : ListBindingHelper.GetList(source, member ?? "") as IList;
		}
		public static PropertyDescriptorCollection Fields(IList list) {
			return list == null ? PropertyDescriptorCollection.Empty : ListBindingHelper.GetListItemProperties(list);
		}
		/// <summary>
		/// Only a DataRowView gives values here. A row of any other list type, or a field its table
		/// lacks, gives null, whereas DevExpress reads the properties of the items of any bound
		/// list.
		/// </summary>
		public static object Get(object row, string field) {
			var r = row as DataRowView;
			return r != null && field != null && r.Row.Table.Columns.Contains(field) ? r[field] : null;
		}
		public static void Format(RepositoryItem item, FormatInfo format, DataGridViewCellFormattingEventArgs e) {
			if (item is RepositoryItemCheckEdit) return;
			if (format != null && format.FormatType != FormatType.None) e.Value = format.GetDisplayText(e.Value);
			else if (item != null) e.Value = item.GetDisplayText(e.Value);
			else return;
			e.FormattingApplied = true;
		}
		public static void Paint(RepositoryItem item, DataGridViewCellPaintingEventArgs e) {
			var check = item as RepositoryItemCheckEdit;
			if (check == null || e.RowIndex < 0) return;
			e.PaintBackground(e.ClipBounds, (e.State & DataGridViewElementStates.Selected) != 0);
			Rectangle b = e.CellBounds;
			ControlPaint.DrawCheckBox(e.Graphics, b.X + (b.Width - 13) / 2, b.Y + (b.Height - 13) / 2, 13, 13, check.IsChecked(e.Value) ? ButtonState.Checked : ButtonState.Normal);
			e.Handled = true;
		}
		/// <summary>Edits a check cell (toggles it) or a lookup cell (a drop-down list of the lookup's rows); false leaves the cell to the text editor.</summary>
		public static bool Edit(DataGridView g, int col, int row, RepositoryItem item, object value, Action<object> post) {
			var check = item as RepositoryItemCheckEdit;
			if (check != null) { g.BeginInvoke(post, check.GetValue(!check.IsChecked(value))); return true; }
			var lookup = item as RepositoryItemLookUpEdit;
			if (lookup == null) return false;
			var box = new ComboBox { DropDownStyle = ComboBoxStyle.DropDownList, Bounds = g.GetCellDisplayRectangle(col, row, false) };
			IList list = lookup.GetList();
			for (int i = 0; list != null && i < list.Count; i++) box.Items.Add(lookup.GetDisplayTextByIndex(i));
			g.Controls.Add(box);
			box.SelectedIndex = lookup.FindIndex(value);
			box.SelectionChangeCommitted += (s, e) => { object v = lookup.GetValueByIndex(box.SelectedIndex); g.BeginInvoke((Action)box.Dispose); post(v); };
			box.Leave += (s, e) => g.BeginInvoke((Action)box.Dispose);
			box.Focus();
			box.DroppedDown = true;
			return true;
		}
	}

	public class ViewRepositoryCollection : Collection<BaseView> {
		public void AddRange(BaseView[] views) { foreach (BaseView v in views) if (v != null && !Contains(v)) Add(v); }
	}

	/// <summary>Shows the rows of DataSource through its MainView; the embedded navigator removes the focused row.</summary>
	public class GridControl : Control, ISupportInitialize {
		internal readonly DataGridView Grid = Cells.NewGrid();
		readonly ControlNavigator navigator = new ControlNavigator { Visible = false };
		object dataSource, removing;
		bool useNavigator;
		string dataMember = "";
		BaseView mainView;
		public GridControl() {
			Controls.Add(Grid);
			Controls.Add(navigator);
			Grid.MouseDown += (s, e) => OnMouseDown(e);
			Grid.CellFormatting += (s, e) => Cells.Format(View?.ColumnAt(e.ColumnIndex)?.ColumnEdit, null, e);
			Grid.CellPainting += (s, e) => Cells.Paint(View?.ColumnAt(e.ColumnIndex)?.ColumnEdit, e);
			Grid.CellBeginEdit += (s, e) => {
				GridColumn c = View?.ColumnAt(e.ColumnIndex);
				int row = e.RowIndex;
				e.Cancel = c != null && Cells.Edit(Grid, e.ColumnIndex, row, c.ColumnEdit, View.GetRowCellValue(row, c), v => View.SetRowCellValue(row, c, v));
			};
			Grid.CellValueChanged += (s, e) => View?.OnCellValueChanged(e.RowIndex, View.ColumnAt(e.ColumnIndex), View.GetRowCellValue(e.RowIndex, View.ColumnAt(e.ColumnIndex)));
			Grid.ColumnWidthChanged += (s, e) => View?.OnColumnWidthChanged(e.Column.Tag as GridColumn);
			navigator.ButtonClick += (s, e) => removing = View?.GetRow(Grid.CurrentCellAddress.Y);
			navigator.DefaultAction += (s, e) => {
				var row = removing as DataRowView;
				if (e.Button.ButtonType == NavigatorButtonType.Remove && row != null && row.Row.RowState != DataRowState.Deleted && row.Row.RowState != DataRowState.Detached) row.Delete();
				var list = List as DataView;
				if (e.Button.ButtonType == NavigatorButtonType.Append && list != null) {
					// A pending new row stays in the list (whatever its filter) while InitNewRow fills it.
					DataRowView added = list.AddNew();
					View?.OnInitNewRow(list.Count - 1);
					if (added.IsNew) added.EndEdit();
				}
			};
		}
		ColumnView View { get { return mainView as ColumnView; } }
		internal IList List { get { return Cells.List(dataSource, dataMember); } }
		public object DataSource { get { return dataSource; } set { dataSource = value; RefreshDataSource(); } }
		public string DataMember { get { return dataMember; } set { dataMember = value ?? ""; RefreshDataSource(); } }
		public ControlNavigator EmbeddedNavigator { get { return navigator; } }
		public bool UseEmbeddedNavigator { get { return useNavigator; } set { useNavigator = navigator.Visible = value; PerformLayout(); } }
		/// <summary>The rows fill the control above the navigator strip (whatever the designer set on the navigator).</summary>
		protected override void OnLayout(LayoutEventArgs e) {
			int h = useNavigator ? 24 : 0;
			navigator.SetBounds(0, Height - h, Width, h);
			Grid.SetBounds(0, 0, Width, Height - h);
			base.OnLayout(e);
		}
		public BaseView MainView {
			get { return mainView; }
			set {
				mainView = value;
				if (value != null) { value.GridControl = this; ViewCollection.AddRange(new[] { value }); }
				RefreshDataSource();
			}
		}
		public ViewRepositoryCollection ViewCollection { get; } = new ViewRepositoryCollection();
		public ViewRepositoryCollection Views { get { return ViewCollection; } }
		public RepositoryItemCollection RepositoryItems { get; } = new RepositoryItemCollection();
		/// <summary>Binds the rows again (a view gets its columns from the source when it has none).</summary>
		public void RefreshDataSource() {
			if (mainView == null && dataSource != null) MainView = new GridView(this);
			else View?.Attach();
		}
		bool arranging;
		/// <summary>Orders the columns once the current changes are done, or when the window is made.</summary>
		internal void Arrange() {
			if (!IsHandleCreated || arranging) return;
			arranging = true;
			BeginInvoke((Action)(() => { arranging = false; View?.Arrange(); }));
		}
		protected override void OnHandleCreated(EventArgs e) { base.OnHandleCreated(e); View?.Arrange(); }
		void ISupportInitialize.BeginInit() { }
		void ISupportInitialize.EndInit() { }
	}
}

namespace DevExpress.XtraGrid.Columns {
	public class OptionsColumn {
		internal GridColumn Column;
		bool readOnly;
		public bool ReadOnly { get { return readOnly; } set { readOnly = value; if (Column.Col != null) Column.Col.ReadOnly = value; } }
	}

	/// <summary>A column of a view: the field it shows, its caption, position (a negative VisibleIndex hides it), width and editor.</summary>
	public class GridColumn {
		internal ColumnView View;
		internal DataGridViewColumn Col;
		string caption;
		int visibleIndex = -1, width = 75;
		RepositoryItem columnEdit;
		public GridColumn() { OptionsColumn = new OptionsColumn { Column = this }; }
		public string Name { get; set; }
		public string FieldName { get; set; }
		public string Caption { get { return caption ?? FieldName; } set { caption = value; if (Col != null) Col.HeaderText = Caption; } }
		public int VisibleIndex { get { return visibleIndex; } set { visibleIndex = value; View?.Order(); } }
		public bool Visible { get { return visibleIndex >= 0; } set { VisibleIndex = value ? Math.Max(visibleIndex, View == null ? 0 : View.Columns.Count) : -1; } }
		public int Width { get { return width; } set { width = value; if (Col != null) Col.Width = Math.Max(value, Col.MinimumWidth); } }
		public RepositoryItem ColumnEdit { get { return columnEdit; } set { columnEdit = value; Col?.DataGridView?.InvalidateColumn(Col.Index); } }
		public OptionsColumn OptionsColumn { get; }
	}

	/// <summary>Columns by position or by field name.</summary>
	public class GridColumnCollection : Collection<GridColumn> {
		readonly ColumnView view;
		internal GridColumnCollection(ColumnView view) { this.view = view; }
		public GridColumn this[string fieldName] { get { return this.FirstOrDefault(c => c.FieldName == fieldName); } }
		internal GridColumn AddField(string fieldName) {
			var c = new GridColumn { FieldName = fieldName, Name = "col" + fieldName };
			Add(c);
			c.VisibleIndex = Count - 1;
			return c;
		}
		protected override void InsertItem(int index, GridColumn item) { item.View = view; base.InsertItem(index, item); }
	}
}

namespace DevExpress.XtraGrid.Views.Base {
	public class CellValueChangedEventArgs : EventArgs {
		public CellValueChangedEventArgs(int rowHandle, GridColumn column, object value) { RowHandle = rowHandle; Column = column; Value = value; }
		public int RowHandle { get; }
		public GridColumn Column { get; }
		public object Value { get; }
	}
	public class ColumnEventArgs : EventArgs {
		public ColumnEventArgs(GridColumn column) { Column = column; }
		public GridColumn Column { get; }
	}

	public abstract class BaseView : Component, ISupportInitialize {
		public string Name { get; set; }
		public GridControl GridControl { get; set; }
		public abstract void SaveLayoutToRegistry(string path);
		public abstract void RestoreLayoutFromRegistry(string path);
		void ISupportInitialize.BeginInit() { }
		void ISupportInitialize.EndInit() { }
	}

	/// <summary>A view of rows in columns. A row handle is the row's position in the grid's list; negative handles are no row.</summary>
	public abstract class ColumnView : BaseView {
		protected ColumnView() { Columns = new GridColumnCollection(this); }
		public GridColumnCollection Columns { get; }
		public event EventHandler<CellValueChangedEventArgs> CellValueChanged;
		public event EventHandler<ColumnEventArgs> ColumnWidthChanged;
		public event EventHandler<InitNewRowEventArgs> InitNewRow;
		DataGridView Grid { get { return GridControl != null && GridControl.MainView == this ? GridControl.Grid : null; } }
		public int RowCount { get { return GridControl?.List?.Count ?? 0; } }
		/// <summary>The row that holds the grid's current cell, the one the embedded navigator removes.</summary>
		public int FocusedRowHandle { get { return Grid?.CurrentCellAddress.Y ?? -1; } }
		internal object GetRow(int rowHandle) { return rowHandle >= 0 && rowHandle < RowCount ? GridControl.List[rowHandle] : null; }
		public object GetRowCellValue(int rowHandle, GridColumn column) { return column == null ? null : Cells.Get(GetRow(rowHandle), column.FieldName); }
		public string GetRowCellDisplayText(int rowHandle, GridColumn column) {
			object v = GetRowCellValue(rowHandle, column);
			return column?.ColumnEdit != null ? column.ColumnEdit.GetDisplayText(v) : v == null || v is DBNull ? "" : Convert.ToString(v);
		}
		/// <summary>Writes the value into the row and raises CellValueChanged.</summary>
		public void SetRowCellValue(int rowHandle, GridColumn column, object value) {
			var row = GetRow(rowHandle) as DataRowView;
			if (row == null || column == null) return;
			// The row keeps its place in a filtered list until the handlers have run; the focused row until the grid is idle.
			bool pending = row.IsNew; // a new row is committed by the one who added it
			if (!pending) row.BeginEdit();
			row[column.FieldName] = value ?? DBNull.Value;
			OnCellValueChanged(rowHandle, column, value);
			if (pending) return;
			if (Grid != null && Grid.IsHandleCreated && Grid.CurrentCellAddress.Y == rowHandle) Grid.BeginInvoke((Action)row.EndEdit);
			else row.EndEdit();
		}
		public void DeleteRow(int rowHandle) { (GetRow(rowHandle) as DataRowView)?.Delete(); }
		internal void OnCellValueChanged(int rowHandle, GridColumn column, object value) {
			if (column != null && rowHandle >= 0) CellValueChanged?.Invoke(this, new CellValueChangedEventArgs(rowHandle, column, value));
		}
		internal void OnColumnWidthChanged(GridColumn column) {
			if (column == null || column.Col == null) return;
			column.Width = column.Col.Width;
			ColumnWidthChanged?.Invoke(this, new ColumnEventArgs(column));
		}
		internal void OnInitNewRow(int rowHandle) { InitNewRow?.Invoke(this, new InitNewRowEventArgs(rowHandle)); }
		internal GridColumn ColumnAt(int index) { return index >= 0 && Grid != null && index < Grid.Columns.Count ? Grid.Columns[index].Tag as GridColumn : null; }

		/// <summary>Puts the columns (one per field when there are none) into the grid and binds its rows.</summary>
		internal void Attach() {
			DataGridView g = Grid;
			if (g == null) return;
			if (Columns.Count == 0) foreach (PropertyDescriptor p in Cells.Fields(GridControl.List)) Columns.AddField(p.Name);
			g.DataSource = null;
			Build();
			g.DataMember = GridControl.DataMember;
			g.DataSource = GridControl.DataSource;
			g.AllowUserToAddRows = false;
		}
		/// <summary>Hides the columns with a negative VisibleIndex; the grid puts the others in order once it shows.</summary>
		internal void Order() {
			if (Grid == null) return;
			foreach (GridColumn c in Columns) if (c.Col != null) c.Col.Visible = c.VisibleIndex >= 0;
			GridControl.Arrange();
		}
		/// <summary>Puts the grid's columns in VisibleIndex order (the hidden ones last).</summary>
		internal void Arrange() {
			if (Grid != null && !Shown.Select(c => c.Col).SequenceEqual(Grid.Columns.Cast<DataGridViewColumn>())) Attach();
		}
		IEnumerable<GridColumn> Shown { get { return Columns.OrderBy(c => c.VisibleIndex < 0 ? int.MaxValue : c.VisibleIndex); } }
		void Build() {
			Grid.Columns.Clear();
			foreach (GridColumn c in Shown.ToList())
				Grid.Columns.Add(c.Col = new DataGridViewTextBoxColumn { DataPropertyName = c.FieldName, HeaderText = c.Caption, Width = Math.Max(c.Width, 5),
					ReadOnly = c.OptionsColumn.ReadOnly, Visible = c.VisibleIndex >= 0, Tag = c });
		}

		/// <summary>Keeps each column's position and width under HKEY_CURRENT_USER\path.</summary>
		public override void SaveLayoutToRegistry(string path) {
			// Only each column's VisibleIndex and Width are kept, as one value per field name,
			// whereas DevExpress saves the whole view layout, including sorting and filtering, in
			// its own format.
			using (RegistryKey key = Registry.CurrentUser.CreateSubKey(path))
				foreach (GridColumn c in Columns) key.SetValue(c.FieldName, c.VisibleIndex + ";" + c.Width);
		}
		public override void RestoreLayoutFromRegistry(string path) {
			using (RegistryKey key = Registry.CurrentUser.OpenSubKey(path)) {
				if (key == null) return;
				foreach (GridColumn c in Columns) {
					string[] v = Convert.ToString(key.GetValue(c.FieldName) ?? "").Split(';');
					if (v.Length != 2) continue;
					c.Width = int.Parse(v[1]);
					c.VisibleIndex = int.Parse(v[0]);
				}
			}
		}
	}
}

namespace DevExpress.XtraGrid.Views.Grid {
	/// <summary>
	/// DevExpress also has None and Top, and with Bottom it draws a new item row under the rows;
	/// this grid never shows one.
	/// </summary>
	public enum NewItemRowPosition { Bottom }
	public class InitNewRowEventArgs : EventArgs {
		public InitNewRowEventArgs(int rowHandle) { RowHandle = rowHandle; }
		public int RowHandle { get; }
	}
	/// <summary>
	/// These options are only stored and nothing here reads them, so no group panel, footer or even
	/// and odd row colours appear, all of which DevExpress shows when they are set.
	/// </summary>
	public class GridOptionsView {
		public bool EnableAppearanceEvenRow { get; set; }
		public bool EnableAppearanceOddRow { get; set; }
		public bool ShowFooter { get; set; }
		public bool ShowGroupPanel { get; set; } = true;
		/// <summary>Held; a new row is added by the embedded navigator's Append button (InitNewRow).</summary>
		public NewItemRowPosition NewItemRowPosition { get; set; }
	}
	/// <summary>
	/// Every appearance here is stored but never applied to the DataGridView, whereas DevExpress
	/// paints the parts of the view with them.
	/// </summary>
	public class GridViewAppearances {
		public AppearanceObject ColumnFilterButton { get; } = new AppearanceObject();
		public AppearanceObject ColumnFilterButtonActive { get; } = new AppearanceObject();
		public AppearanceObject DetailTip { get; } = new AppearanceObject();
		public AppearanceObject Empty { get; } = new AppearanceObject();
		public AppearanceObject EvenRow { get; } = new AppearanceObject();
		public AppearanceObject FilterCloseButton { get; } = new AppearanceObject();
		public AppearanceObject FilterPanel { get; } = new AppearanceObject();
		public AppearanceObject FixedLine { get; } = new AppearanceObject();
		public AppearanceObject FocusedCell { get; } = new AppearanceObject();
		public AppearanceObject FocusedRow { get; } = new AppearanceObject();
		public AppearanceObject FooterPanel { get; } = new AppearanceObject();
		public AppearanceObject GroupButton { get; } = new AppearanceObject();
		public AppearanceObject GroupFooter { get; } = new AppearanceObject();
		public AppearanceObject GroupPanel { get; } = new AppearanceObject();
		public AppearanceObject GroupRow { get; } = new AppearanceObject();
		public AppearanceObject HeaderPanel { get; } = new AppearanceObject();
		public AppearanceObject HideSelectionRow { get; } = new AppearanceObject();
		public AppearanceObject HorzLine { get; } = new AppearanceObject();
		public AppearanceObject OddRow { get; } = new AppearanceObject();
		public AppearanceObject Preview { get; } = new AppearanceObject();
		public AppearanceObject Row { get; } = new AppearanceObject();
		public AppearanceObject RowSeparator { get; } = new AppearanceObject();
		public AppearanceObject SelectedRow { get; } = new AppearanceObject();
		public AppearanceObject VertLine { get; } = new AppearanceObject();
	}

	public class GridView : ColumnView {
		public GridView() { }
		public GridView(GridControl grid) : this() { GridControl = grid; }
		public GridOptionsView OptionsView { get; } = new GridOptionsView();
		public GridViewAppearances Appearance { get; } = new GridViewAppearances();
		public int BestFitMaxRowCount { get; set; }
		public string ChildGridLevelName { get; set; }
		public string GroupFormat { get; set; }
		public string GroupPanelText { get; set; }
		public string NewItemRowText { get; set; }
		public string PreviewFieldName { get; set; }
		public string VertScrollTipFieldName { get; set; }
		public string ViewCaption { get; set; }
		/// <summary>The row under a point of the grid control.</summary>
		public GridHitInfo CalcHitInfo(Point pt) {
			// Only RowHandle is filled, and only over a cell or a row header, whereas DevExpress
			// hit info also tells the column and the part that was hit, such as a header or the
			// group panel.
			var hit = new GridHitInfo();
			DataGridView g = GridControl?.MainView == this ? GridControl.Grid : null;
			DataGridView.HitTestInfo t = g?.HitTest(pt.X, pt.Y);
			if (t != null && t.RowIndex >= 0 && (t.Type == DataGridViewHitTestType.Cell || t.Type == DataGridViewHitTestType.RowHeader))
				hit.RowHandle = t.RowIndex;
			return hit;
		}
		public BaseExportLink CreateExportLink(IExportProvider provider) { return new GridViewExportLink(this, provider); }
	}
}

namespace DevExpress.XtraGrid.Views.Grid.ViewInfo {
	public class GridHitInfo {
		public int RowHandle { get; internal set; } = int.MinValue;
	}
}

// Namespaces the program imports without using a type from them.
namespace DevExpress.XtraGrid.Configuration { internal static class Placeholder { } }
namespace DevExpress.XtraGrid.Design { internal static class Placeholder { } }
namespace DevExpress.XtraGrid.Localization { internal static class Placeholder { } }
namespace DevExpress.XtraGrid.Views.BandedGrid { internal static class Placeholder { } }
namespace DevExpress.XtraGrid.Views.Card { internal static class Placeholder { } }
namespace DevExpress.XtraVerticalGrid.Tools { internal static class Placeholder { } }
