// Stand-in for DevExpress XtraEditors repository items, editor controls settings and masks: settings holders written from the program's calls.
using System;
using System.Collections;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Mask;

namespace DevExpress.XtraEditors.Mask {
	public enum AutoCompleteType { Default }
	public enum MaskType { None }
	/// <summary>Mask settings: held; DateEdit uses EditMask as its date format.</summary>
	public class MaskProperties {
		public AutoCompleteType AutoComplete { get; set; }
		public bool BeepOnError { get; set; }
		public string EditMask { get; set; }
		public bool IgnoreMaskBlank { get; set; }
		public MaskType MaskType { get; set; }
		public char PlaceHolder { get; set; }
		public bool SaveLiteral { get; set; }
		public bool ShowPlaceHolders { get; set; }
		public bool UseMaskAsDisplayFormat { get; set; }
	}
}

namespace DevExpress.XtraEditors.Controls {
	public enum BorderStyles { Default }
	public enum ButtonPredefines { Combo }
	public enum PictureSizeMode { Clip, Stretch, Zoom }
	public enum SearchMode { AutoComplete }
	public enum TextEditStyles { Standard }

	/// <summary>Only listed: the editors show no buttons of their own.</summary>
	public class EditorButton {
		public EditorButton(ButtonPredefines kind) { }
	}
	public class EditorButtonCollection : Collection<EditorButton> {
		public void AddRange(EditorButton[] buttons) { if (buttons != null) foreach (EditorButton b in buttons) Add(b); }
	}
	/// <summary>A column of a lookup's popup list.</summary>
	public class LookUpColumnInfo {
		public LookUpColumnInfo(string fieldName, string caption, int width) { FieldName = fieldName; Caption = caption; Width = width; }
		public string FieldName { get; set; }
		public string Caption { get; set; }
		public int Width { get; set; }
	}
	public class LookUpColumnInfoCollection : Collection<LookUpColumnInfo> {
		public LookUpColumnInfo this[string fieldName] {
			get { foreach (LookUpColumnInfo c in this) if (c.FieldName == fieldName) return c; return null; }
		}
	}
}

namespace DevExpress.XtraEditors.Repository {
	/// <summary>
	/// The settings of an editor kind, shared by the editors built on it. Grids hold one per column/row and
	/// call GetDisplayText(value) for the text a cell shows.
	/// </summary>
	public class RepositoryItem : Component, ISupportInitialize {
		string nullText;
		public string AccessibleDescription { get; set; }
		public string AccessibleName { get; set; }
		public bool AutoHeight { get; set; }
		public string NullText { get { return nullText; } set { nullText = value; OnPropertiesChanged(); } }
		/// <summary>Raised when a setting changes; the editors built on this item refresh.</summary>
		public event EventHandler PropertiesChanged;
		protected void OnPropertiesChanged() { PropertiesChanged?.Invoke(this, EventArgs.Empty); }
		public virtual string GetDisplayText(object value) { return value == null || value is DBNull ? "" : Convert.ToString(value); }
		public void BeginInit() { }
		public void EndInit() { OnPropertiesChanged(); }
		/// <summary>Equal values, also when one is the other's text (5 and "5"); null and DBNull are equal.</summary>
		public static bool ValuesEqual(object a, object b) {
			if (a is DBNull) a = null;
			if (b is DBNull) b = null;
			if (a == null || b == null) return a == b;
			return a.Equals(b) || Convert.ToString(a, CultureInfo.InvariantCulture) == Convert.ToString(b, CultureInfo.InvariantCulture);
		}
	}

	public class RepositoryItemTextEdit : RepositoryItem {
		readonly FormatInfo displayFormat = new FormatInfo();
		readonly MaskProperties mask = new MaskProperties();
		public FormatInfo DisplayFormat { get { return displayFormat; } }
		public MaskProperties Mask { get { return mask; } }
		public override string GetDisplayText(object value) { return displayFormat.GetDisplayText(value); }
	}
	public class RepositoryItemMemoEdit : RepositoryItemTextEdit { }
	public class RepositoryItemButtonEdit : RepositoryItemTextEdit {
		readonly EditorButtonCollection buttons = new EditorButtonCollection();
		TextEditStyles textEditStyle;
		public EditorButtonCollection Buttons { get { return buttons; } }
		public TextEditStyles TextEditStyle { get { return textEditStyle; } set { textEditStyle = value; OnPropertiesChanged(); } }
	}
	public class RepositoryItemMemoExEdit : RepositoryItemButtonEdit { }
	public class RepositoryItemHyperLinkEdit : RepositoryItemButtonEdit { }
	public class RepositoryItemDateEdit : RepositoryItemButtonEdit {
		/// <summary>The date format: the mask's EditMask, else the short date ("d").</summary>
		public string DateFormat { get { return string.IsNullOrEmpty(Mask.EditMask) ? "d" : Mask.EditMask; } }
		public static object ToDate(object value) {
			DateTime t;
			if (value is DateTime) return value;
			if (value is string && DateTime.TryParse((string)value, out t)) return t;
			return null;
		}
		public override string GetDisplayText(object value) {
			object t = ToDate(value);
			return t == null ? Convert.ToString(value is DBNull ? null : value) : ((DateTime)t).ToString(DateFormat);
		}
	}
	public class RepositoryItemSpinEdit : RepositoryItemButtonEdit {
		decimal increment = 1;
		public decimal Increment { get { return increment; } set { increment = value; OnPropertiesChanged(); } }
	}
	public class RepositoryItemImageEdit : RepositoryItemButtonEdit {
		PictureSizeMode sizeMode;
		public PictureSizeMode SizeMode { get { return sizeMode; } set { sizeMode = value; OnPropertiesChanged(); } }
		public override string GetDisplayText(object value) { return ""; }
		/// <summary>An image from an Image or from image file bytes; null otherwise.</summary>
		public static Image ToImage(object value) {
			if (value is Image) return (Image)value;
			byte[] b = value as byte[];
			if (b == null || b.Length == 0) return null;
			try { return Image.FromStream(new System.IO.MemoryStream(b)); } catch (ArgumentException) { return null; }
		}
	}
	public class RepositoryItemProgressBar : RepositoryItem { }
	public class RepositoryItemCheckEdit : RepositoryItem {
		string caption;
		public string Caption { get { return caption; } set { caption = value; OnPropertiesChanged(); } }
		/// <summary>The values a checked/unchecked editor holds; null means true/false.</summary>
		public object ValueChecked { get; set; }
		public object ValueUnchecked { get; set; }
		public bool IsChecked(object value) {
			if (ValueChecked != null) return ValuesEqual(value, ValueChecked);
			if (value is bool) return (bool)value;
			if (value == null || value is DBNull) return false;
			string s = Convert.ToString(value, CultureInfo.InvariantCulture);
			return s == "1" || string.Equals(s, "true", StringComparison.OrdinalIgnoreCase);
		}
		public object GetValue(bool check) {
			return (check ? ValueChecked : ValueUnchecked) ?? check;
		}
		public override string GetDisplayText(object value) { return IsChecked(value) ? "Checked" : "Unchecked"; }
	}

	/// <summary>Lists the rows of DataSource (a DataTable, DataView or list) by DisplayMember; the value is the row's ValueMember.</summary>
	public class RepositoryItemLookUpEdit : RepositoryItemButtonEdit {
		object dataSource;
		string displayMember, valueMember;
		readonly LookUpColumnInfoCollection columns = new LookUpColumnInfoCollection();
		public object DataSource { get { return dataSource; } set { dataSource = value; OnPropertiesChanged(); } }
		public string DisplayMember { get { return displayMember; } set { displayMember = value; OnPropertiesChanged(); } }
		public string ValueMember { get { return valueMember; } set { valueMember = value; OnPropertiesChanged(); } }
		public LookUpColumnInfoCollection Columns { get { return columns; } }
		public DefaultBoolean AllowNullInput { get; set; }
		public int AutoSearchColumnIndex { get; set; }
		public int PopupWidth { get; set; }
		public SearchMode SearchMode { get; set; }

		/// <summary>The rows as a list (a DataTable gives its DefaultView); null when there is no source.</summary>
		public IList GetList() { return dataSource == null ? null : ListBindingHelper.GetList(dataSource) as IList; }
		public static object GetRowValue(object row, string member) {
			if (row == null || string.IsNullOrEmpty(member)) return row;
			DataRowView drv = row as DataRowView;
			if (drv != null) return drv.Row.Table.Columns.Contains(member) ? drv[member] : null;
			PropertyDescriptor p = TypeDescriptor.GetProperties(row).Find(member, true);
			return p == null ? null : p.GetValue(row);
		}
		public object GetValueByIndex(int index) {
			IList list = GetList();
			return list == null || index < 0 || index >= list.Count ? null : GetRowValue(list[index], valueMember);
		}
		public string GetDisplayTextByIndex(int index) {
			IList list = GetList();
			if (list == null || index < 0 || index >= list.Count) return "";
			object v = GetRowValue(list[index], displayMember);
			return v == null || v is DBNull ? "" : Convert.ToString(v);
		}
		/// <summary>The index of the row whose ValueMember equals value; -1 if none.</summary>
		public int FindIndex(object value) {
			IList list = GetList();
			if (list == null || value == null || value is DBNull) return -1;
			for (int i = 0; i < list.Count; i++) if (ValuesEqual(GetRowValue(list[i], valueMember), value)) return i;
			return -1;
		}
		public override string GetDisplayText(object value) { return GetDisplayTextByIndex(FindIndex(value)); }
		/// <summary>One column per field of the source.</summary>
		public void PopulateColumns() {
			columns.Clear();
			if (dataSource == null) return;
			foreach (PropertyDescriptor p in ListBindingHelper.GetListItemProperties(dataSource)) columns.Add(new LookUpColumnInfo(p.Name, p.Name, 0));
		}
		/// <summary>Widens each column to its caption and values.</summary>
		public void BestFit() {
			IList list = GetList();
			foreach (LookUpColumnInfo c in columns) {
				int w = TextRenderer.MeasureText(c.Caption ?? "", Control.DefaultFont).Width;
				if (list != null) foreach (object row in list) w = Math.Max(w, TextRenderer.MeasureText(Convert.ToString(GetRowValue(row, c.FieldName)), Control.DefaultFont).Width);
				c.Width = w + 8;
			}
		}
	}

	public class RepositoryItemCollection : Collection<RepositoryItem> {
		/// <summary>Adds a new item of the editor named, e.g. "LookUpEdit" gives a RepositoryItemLookUpEdit.</summary>
		public RepositoryItem Add(string editorName) {
			Type t = Type.GetType(typeof(RepositoryItem).FullName + editorName);
			if (t == null) throw new ArgumentException("Unknown editor: " + editorName);
			RepositoryItem item = (RepositoryItem)Activator.CreateInstance(t);
			Add(item);
			return item;
		}
	}
}
