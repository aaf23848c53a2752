// Stand-in for DevExpress XtraEditors: small WinForms controls written from the program's calls.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraEditors {
	/// <summary>
	/// Imitates DevExpress editors with plain WinForms controls: each BaseControl docks one inner
	/// control through AddInner and re-raises its keyboard and mouse events as its own. Editors
	/// keep their value in BaseEdit.EditValue and show it in the inner control through the virtual
	/// UpdateInner. RefreshEditor calls UpdateInner with updating set, so the inner control's
	/// change events are not taken back as user input. User edits return through SetValueFromInner.
	/// A change to the shared RepositoryItem settings refreshes each editor subscribed to its
	/// PropertiesChanged.
	/// </summary>
	public class XtraForm : Form { }

	/// <summary>A control with a tooltip and a tooltip title, shown by its ToolTipController (else the default one).</summary>
	public class BaseControl : Control {
		string toolTip, toolTipTitle;
		ToolTipController toolTipController;
		ToolTipController Controller { get { return toolTipController ?? ToolTipController.Shared; } }
		public string ToolTip { get { return toolTip; } set { toolTip = value; Controller.SetToolTip(this, value); } }
		public string ToolTipTitle { get { return toolTipTitle; } set { toolTipTitle = value; Controller.SetTitle(this, value); } }
		/// <summary>
		/// ToolTipIconType is only held here and no icon reaches the tooltip, while DevExpress
		/// shows the chosen icon in the hint.
		/// </summary>
		public ToolTipIconType ToolTipIconType { get; set; }
		public ToolTipController ToolTipController {
			get { return toolTipController; }
			set {
				Controller.SetToolTip(this, null);
				toolTipController = value;
				Controller.SetTitle(this, toolTipTitle);
				Controller.SetToolTip(this, toolTip);
			}
		}
		/// <summary>Focuses the inner box of an editor or button (the outer control takes no focus itself).</summary>
		public new bool Focus() { return Controls.Count > 0 ? Controls[0].Focus() : base.Focus(); }
		/// <summary>Docks a real WinForms control inside and passes its keyboard and mouse events on as this control's.</summary>
		protected void AddInner(Control inner) {
			SetStyle(ControlStyles.Selectable, false);
			inner.Dock = DockStyle.Fill;
			Controls.Add(inner);
			inner.KeyDown += (s, e) => OnKeyDown(e);
			inner.KeyUp += (s, e) => OnKeyUp(e);
			inner.KeyPress += (s, e) => OnKeyPress(e);
			inner.Click += (s, e) => OnClick(e);
			inner.DoubleClick += (s, e) => OnDoubleClick(e);
			inner.MouseDown += (s, e) => OnMouseDown(e);
			inner.MouseUp += (s, e) => OnMouseUp(e);
		}
	}

	/// <summary>
	/// An editor: holds EditValue, shows it in an inner WinForms control and raises EditValueChanged (and
	/// TextChanged when the shown text changes) when the user or the code changes it. Properties holds the settings.
	/// </summary>
	public class BaseEdit : BaseControl {
		readonly RepositoryItem properties;
		object editValue;
		string lastText = "";
		/// <summary>True while the inner control is being set from EditValue.</summary>
		protected bool updating;
		protected BaseEdit(RepositoryItem properties) {
			this.properties = properties;
			properties.PropertiesChanged += OnPropertiesChanged;
		}
		void OnPropertiesChanged(object sender, EventArgs e) { if (!IsDisposed) { RefreshEditor(); CheckText(); } }
		public RepositoryItem Properties { get { return properties; } }
		public event EventHandler EditValueChanged;
		public virtual object EditValue {
			get { return editValue; }
			set {
				if (Equals(editValue, value)) return;
				editValue = value;
				RefreshEditor();
				OnEditValueChanged(EventArgs.Empty);
			}
		}
		/// <summary>The text the editor shows for its value.</summary>
		public virtual string DisplayText { get { return properties.GetDisplayText(editValue); } }
		public override string Text { get { return DisplayText ?? ""; } set { EditValue = value; } }
		protected void RefreshEditor() {
			updating = true;
			try { UpdateInner(); } finally { updating = false; }
		}
		/// <summary>Shows EditValue and the settings in the inner control.</summary>
		protected virtual void UpdateInner() { }
		/// <summary>Takes a value the user entered in the inner control.</summary>
		protected void SetValueFromInner(object value) {
			if (updating || Equals(editValue, value)) return;
			editValue = value;
			OnEditValueChanged(EventArgs.Empty);
		}
		protected virtual void OnEditValueChanged(EventArgs e) {
			EditValueChanged?.Invoke(this, e);
			CheckText();
		}
		void CheckText() {
			string t = Text;
			if (t != lastText) { lastText = t; OnTextChanged(EventArgs.Empty); }
		}
		protected override void Dispose(bool disposing) {
			if (disposing) properties.PropertiesChanged -= OnPropertiesChanged;
			base.Dispose(disposing);
		}
	}

	/// <summary>
	/// Properties.Mask is never read by this editor, so typed text is not masked or checked as in
	/// DevExpress, and the box takes any text.
	/// </summary>
	public class TextEdit : BaseEdit {
		protected readonly TextBox box;
		public TextEdit() : this(new RepositoryItemTextEdit()) { }
		protected TextEdit(RepositoryItem properties) : base(properties) {
			box = CreateBox();
			box.TextChanged += (s, e) => SetValueFromInner(box.Text);
			AddInner(box);
			// Mono sets a multiline box back to its first height when its window is made: lay it out again then.
			if (box.Multiline) box.SizeChanged += (s, e) => { if (box.Size != ClientSize && IsHandleCreated) BeginInvoke((Action)PerformLayout); };
			Size = new Size(100, box.Multiline ? 60 : box.PreferredHeight);
		}
		protected virtual TextBox CreateBox() { return new TextBox(); }
		public new RepositoryItemTextEdit Properties { get { return (RepositoryItemTextEdit)base.Properties; } }
		public override string DisplayText { get { return box.Text; } }
		protected override void UpdateInner() { box.Text = Properties.GetDisplayText(EditValue); }
	}

	public class MemoEdit : TextEdit {
		public MemoEdit() : this(new RepositoryItemMemoEdit()) { }
		protected MemoEdit(RepositoryItem properties) : base(properties) { }
		protected override TextBox CreateBox() { return new TextBox { Multiline = true, AcceptsReturn = true, ScrollBars = ScrollBars.Vertical, WordWrap = true }; }
		public new RepositoryItemMemoEdit Properties { get { return base.Properties as RepositoryItemMemoEdit; } }
	}

	/// <summary>
	/// This stub makes a plain multiline box, while DevExpress MemoExEdit is a single-line editor
	/// that opens its memo text in a drop-down window.
	/// </summary>
	public class MemoExEdit : MemoEdit {
		public MemoExEdit() : this(new RepositoryItemMemoExEdit()) { }
		protected MemoExEdit(RepositoryItem properties) : base(properties) { }
		public new RepositoryItemMemoExEdit Properties { get { return (RepositoryItemMemoExEdit)((BaseEdit)this).Properties; } }
	}

	/// <summary>A text box whose text is a link; double-click opens it.</summary>
	public class HyperLinkEdit : TextEdit {
		public HyperLinkEdit() : this(new RepositoryItemHyperLinkEdit()) { }
		protected HyperLinkEdit(RepositoryItem properties) : base(properties) {
			box.ForeColor = Color.Blue;
			box.DoubleClick += (s, e) => OpenLink();
		}
		public new RepositoryItemHyperLinkEdit Properties { get { return (RepositoryItemHyperLinkEdit)base.Properties; } }
		void OpenLink() {
			if (box.Text.Trim().Length == 0) return;
			try { System.Diagnostics.Process.Start(box.Text.Trim()); } catch (Exception) { }
		}
	}

	public class CheckEdit : BaseEdit {
		readonly CheckBox check = new CheckBox();
		public CheckEdit() : this(new RepositoryItemCheckEdit()) { }
		protected CheckEdit(RepositoryItem properties) : base(properties) {
			check.CheckedChanged += (s, e) => {
				if (updating) return;
				SetValueFromInner(Properties.GetValue(check.Checked));
				OnCheckedChanged(EventArgs.Empty);
			};
			AddInner(check);
			RefreshEditor();
		}
		public new RepositoryItemCheckEdit Properties { get { return (RepositoryItemCheckEdit)base.Properties; } }
		public event EventHandler CheckedChanged;
		protected virtual void OnCheckedChanged(EventArgs e) { CheckedChanged?.Invoke(this, e); }
		public bool Checked { get { return check.Checked; } set { EditValue = Properties.GetValue(value); } }
		public override object EditValue {
			get { return base.EditValue; }
			set {
				bool was = check.Checked;
				base.EditValue = value;
				if (check.Checked != was) OnCheckedChanged(EventArgs.Empty);
			}
		}
		/// <summary>The caption beside the box.</summary>
		public override string Text { get { return Properties.Caption ?? ""; } set { Properties.Caption = value; } }
		protected override void UpdateInner() { check.Text = Properties.Caption; check.Checked = Properties.IsChecked(EditValue); }
	}

	/// <summary>A drop-down list of the rows of Properties.DataSource by DisplayMember; EditValue is the chosen row's ValueMember.</summary>
	public class LookUpEdit : BaseEdit {
		sealed class Item {
			public object Value; public string Text;
			public override string ToString() { return Text; }
		}
		/// <summary>
		/// Properties.Columns and BestFit do not affect this list, and each row shows only its
		/// DisplayMember text, whereas DevExpress LookUpEdit shows the columns in a popup grid.
		/// </summary>
		readonly ComboBox combo = new ComboBox { DropDownStyle = ComboBoxStyle.DropDownList };
		IBindingList boundList;
		bool dirty;
		public LookUpEdit() : this(new RepositoryItemLookUpEdit()) { }
		protected LookUpEdit(RepositoryItem properties) : base(properties) {
			combo.SelectedIndexChanged += (s, e) => { if (!updating && combo.SelectedItem != null) SetValueFromInner(((Item)combo.SelectedItem).Value); };
			combo.KeyDown += (s, e) => {
				if (e.KeyCode == Keys.Delete && Properties.AllowNullInput == DefaultBoolean.True) EditValue = null;
			};
			// Rows that changed since the list was filled are listed again when the list drops down.
			combo.DropDown += (s, e) => { if (dirty) RefreshEditor(); };
			AddInner(combo);
			Size = new Size(100, combo.PreferredHeight);
			RefreshEditor();
		}
		public new RepositoryItemLookUpEdit Properties { get { return (RepositoryItemLookUpEdit)base.Properties; } }
		/// <summary>The index of the chosen row; setting it chooses that row (its value becomes EditValue).</summary>
		public int ItemIndex {
			get { return Properties.FindIndex(EditValue); }
			set { EditValue = Properties.GetValueByIndex(value); }
		}
		void OnListChanged(object sender, ListChangedEventArgs e) { dirty = true; }
		protected override void UpdateInner() {
			IBindingList list = Properties.GetList() as IBindingList;
			if (list != boundList) {
				if (boundList != null) boundList.ListChanged -= OnListChanged;
				boundList = list;
				if (list != null) list.ListChanged += OnListChanged;
			}
			dirty = false;
			combo.BeginUpdate();
			combo.Items.Clear();
			System.Collections.IList rows = Properties.GetList();
			if (rows != null)
				for (int i = 0; i < rows.Count; i++) combo.Items.Add(new Item { Value = Properties.GetValueByIndex(i), Text = Properties.GetDisplayTextByIndex(i) });
			combo.SelectedIndex = Properties.FindIndex(EditValue);
			if (Properties.PopupWidth > combo.Width) combo.DropDownWidth = Properties.PopupWidth;
			combo.EndUpdate();
		}
		protected override void Dispose(bool disposing) {
			if (disposing && boundList != null) boundList.ListChanged -= OnListChanged;
			base.Dispose(disposing);
		}
	}

	/// <summary>Edits a date; EditValue is a DateTime, or null (shown empty; the Delete key clears it).</summary>
	public class DateEdit : BaseEdit {
		readonly DateTimePicker picker = new DateTimePicker { Format = DateTimePickerFormat.Custom };
		public DateEdit() : this(new RepositoryItemDateEdit()) { }
		protected DateEdit(RepositoryItem properties) : base(properties) {
			picker.ValueChanged += (s, e) => PickerChanged();
			picker.CloseUp += (s, e) => PickerChanged();
			picker.KeyDown += (s, e) => { if (e.KeyCode == Keys.Delete) EditValue = null; };
			AddInner(picker);
			Size = new Size(100, picker.PreferredHeight);
			RefreshEditor();
		}
		void PickerChanged() {
			if (updating) return;
			SetValueFromInner(picker.Value.Date);
			RefreshEditor();
		}
		public new RepositoryItemDateEdit Properties { get { return (RepositoryItemDateEdit)base.Properties; } }
		public DateTime DateTime { get { return EditValue is DateTime ? (DateTime)EditValue : DateTime.MinValue; } set { EditValue = value; } }
		public override object EditValue { get { return base.EditValue; } set { base.EditValue = RepositoryItemDateEdit.ToDate(value); } }
		protected override void UpdateInner() {
			string f = Properties.DateFormat;
			if (f.Length == 1) f = CultureInfo.CurrentCulture.DateTimeFormat.GetAllDateTimePatterns(f[0])[0];
			if (EditValue is DateTime) {
				DateTime t = (DateTime)EditValue;
				picker.Value = t < picker.MinDate ? picker.MinDate : t > picker.MaxDate ? picker.MaxDate : t;
				picker.CustomFormat = f;
			} else picker.CustomFormat = " ";
		}
	}

	public class SpinEdit : BaseEdit {
		/// <summary>
		/// The range is fixed at ±1,000,000,000 in this stub. DevExpress RepositoryItemSpinEdit has
		/// MinValue and MaxValue settings instead, so here a larger value is clamped in the box
		/// while EditValue keeps it.
		/// </summary>
		readonly NumericUpDown spin = new NumericUpDown { Minimum = -1000000000, Maximum = 1000000000 };
		public SpinEdit() : this(new RepositoryItemSpinEdit()) { }
		protected SpinEdit(RepositoryItem properties) : base(properties) {
			spin.ValueChanged += (s, e) => SetValueFromInner(spin.Value);
			AddInner(spin);
			Size = new Size(100, spin.PreferredHeight);
			RefreshEditor();
		}
		public new RepositoryItemSpinEdit Properties { get { return (RepositoryItemSpinEdit)base.Properties; } }
		public decimal Value { get { return spin.Value; } set { EditValue = value; } }
		protected override void UpdateInner() {
			spin.Increment = Properties.Increment;
			decimal d = 0;
			object v = EditValue;
			if (v is string) decimal.TryParse((string)v, NumberStyles.Any, CultureInfo.InvariantCulture, out d);
			else if (v != null && !(v is DBNull)) d = Convert.ToDecimal(v);
			spin.DecimalPlaces = Math.Min(4, (decimal.GetBits(d)[3] >> 16) & 0xFF);
			spin.Value = Math.Max(spin.Minimum, Math.Min(spin.Maximum, d));
		}
	}

	/// <summary>Shows an image: EditValue is the Image (image file bytes are read too).</summary>
	public class ImageEdit : BaseEdit {
		readonly PictureBox picture = new PictureBox { BorderStyle = BorderStyle.FixedSingle };
		public ImageEdit() : this(new RepositoryItemImageEdit()) { }
		protected ImageEdit(RepositoryItem properties) : base(properties) {
			AddInner(picture);
			RefreshEditor();
			picture.ContextMenu = new ContextMenu(new[] {
				new MenuItem("Load...", (s, e) => { using (var d = new OpenFileDialog()) if (d.ShowDialog() == DialogResult.OK) SetByUser(Image.FromFile(d.FileName)); }),
				new MenuItem("Paste", (s, e) => { if (Clipboard.ContainsImage()) SetByUser(Clipboard.GetImage()); }) });
		}
		/// <summary>Raised when the user loads or pastes a picture, not when code sets Image/EditValue.</summary>
		public event EventHandler Modified;
		void SetByUser(Image image) { EditValue = image; Modified?.Invoke(this, EventArgs.Empty); }
		public new RepositoryItemImageEdit Properties { get { return (RepositoryItemImageEdit)base.Properties; } }
		public Image Image { get { return RepositoryItemImageEdit.ToImage(EditValue); } set { EditValue = value; } }
		protected override void UpdateInner() {
			PictureSizeMode m = Properties.SizeMode;
			picture.SizeMode = m == PictureSizeMode.Stretch ? PictureBoxSizeMode.StretchImage : m == PictureSizeMode.Clip ? PictureBoxSizeMode.Normal : PictureBoxSizeMode.Zoom;
			picture.Image = Image;
		}
	}

	/// <summary>Shows a position 0..100 (EditValue).</summary>
	public class ProgressBarControl : BaseEdit {
		/// <summary>
		/// This uses the ProgressBar default range 0 to 100, while DevExpress
		/// RepositoryItemProgressBar has Minimum and Maximum settings, so a position outside 0..100
		/// is clamped here.
		/// </summary>
		readonly ProgressBar bar = new ProgressBar();
		public ProgressBarControl() : this(new RepositoryItemProgressBar()) { }
		protected ProgressBarControl(RepositoryItem properties) : base(properties) { AddInner(bar); }
		public new RepositoryItemProgressBar Properties { get { return (RepositoryItemProgressBar)base.Properties; } }
		public int Position { get { return bar.Value; } set { EditValue = value; } }
		protected override void UpdateInner() {
			int p = 0;
			if (EditValue != null && !(EditValue is DBNull)) int.TryParse(Convert.ToString(EditValue, CultureInfo.InvariantCulture), out p);
			bar.Value = Math.Max(bar.Minimum, Math.Min(bar.Maximum, p));
		}
	}

	public class SimpleButton : BaseControl, IButtonControl {
		readonly Button button = new Button { UseVisualStyleBackColor = true };
		public SimpleButton() {
			AddInner(button);
			Size = new Size(75, 23);
		}
		public DialogResult DialogResult { get; set; }
		public Image Image { get { return button.Image; } set { button.Image = value; } }
		public void NotifyDefault(bool value) { button.NotifyDefault(value); }
		public void PerformClick() { if (Enabled) OnClick(EventArgs.Empty); }
		protected override void OnClick(EventArgs e) {
			Form f = FindForm();
			if (f != null && DialogResult != DialogResult.None) f.DialogResult = DialogResult;
			base.OnClick(e);
		}
		protected override void OnTextChanged(EventArgs e) { button.Text = Text; base.OnTextChanged(e); }
	}

	/// <summary>A panel; Appearance colours and font apply where their Use options are set.</summary>
	public class PanelControl : Panel, ISupportInitialize {
		readonly AppearanceObject appearance = new AppearanceObject();
		public PanelControl() {
			appearance.Changed += (s, e) => {
				if (appearance.Options.UseBackColor && !appearance.BackColor.IsEmpty) BackColor = appearance.BackColor;
				if (appearance.Options.UseForeColor && !appearance.ForeColor.IsEmpty) ForeColor = appearance.ForeColor;
				if (appearance.Options.UseFont && appearance.Font != null) Font = appearance.Font;
			};
		}
		public AppearanceObject Appearance { get { return appearance; } }
		public void BeginInit() { }
		public void EndInit() { }
	}

	/// <summary>A panel with a caption bar (Text) and a frame; children lie below the caption.</summary>
	public class GroupControl : PanelControl {
		public GroupControl() { SetStyle(ControlStyles.ResizeRedraw, true); }
		int CaptionHeight { get { return Font.Height + 6; } }
		public override Rectangle DisplayRectangle {
			get { Rectangle r = base.DisplayRectangle; return new Rectangle(r.X + 2, r.Y + CaptionHeight, Math.Max(0, r.Width - 4), Math.Max(0, r.Height - CaptionHeight - 2)); }
		}
		protected override void OnPaint(PaintEventArgs e) {
			Rectangle cap = new Rectangle(0, 0, Width - 1, CaptionHeight);
			using (var b = new SolidBrush(SystemColors.ControlLight)) e.Graphics.FillRectangle(b, cap);
			ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid);
			e.Graphics.DrawLine(SystemPens.ControlDark, 0, CaptionHeight, Width, CaptionHeight);
			TextRenderer.DrawText(e.Graphics, Text, Font, new Rectangle(4, 0, Width - 8, CaptionHeight), ForeColor, TextFormatFlags.VerticalCenter | TextFormatFlags.EndEllipsis);
			base.OnPaint(e);
		}
		protected override void OnTextChanged(EventArgs e) { Invalidate(); base.OnTextChanged(e); }
	}

	public enum NavigatorButtonType { Append, Remove }
	public enum NavigatorButtonsTextLocation { None }
	public delegate void NavigatorButtonClickEventHandler(object sender, NavigatorButtonClickEventArgs e);
	public class NavigatorButtonClickEventArgs : EventArgs {
		public NavigatorButtonClickEventArgs(NavigatorButton button) { Button = button; }
		public NavigatorButton Button { get; }
		/// <summary>Set by a handler to stop the button's default action.</summary>
		public bool Handled { get; set; }
	}
	public class NavigatorButton {
		internal readonly Button control;
		string hint;
		internal NavigatorButton(NavigatorButtonType type, string caption) {
			ButtonType = type;
			control = new Button { Text = caption, Width = 26, Dock = DockStyle.Left, UseVisualStyleBackColor = true };
		}
		public NavigatorButtonType ButtonType { get; }
		public bool Enabled { get { return control.Enabled; } set { control.Enabled = value; } }
		public bool Visible { get { return control.Visible; } set { control.Visible = value; } }
		public string Hint { get { return hint; } set { hint = value; ToolTipController.Shared.SetToolTip(control, value); } }
	}
	public class NavigatorButtons {
		internal NavigatorButtons() {
			Append = new NavigatorButton(NavigatorButtonType.Append, "+");
			Remove = new NavigatorButton(NavigatorButtonType.Remove, "-");
		}
		public NavigatorButton Append { get; }
		public NavigatorButton Remove { get; }
	}

	/// <summary>
	/// A strip of Append and Remove buttons. A click raises ButtonClick with the button; when no handler sets
	/// Handled, DefaultAction is raised next so the owner (e.g. a grid) appends or removes its row.
	/// PerformButtonClick clicks a button from code.
	/// </summary>
	public class ControlNavigator : BaseControl {
		/// <summary>
		/// Only Append and Remove exist here. The DevExpress navigator also has First, Prev, Next,
		/// Last, Edit, EndEdit and CancelEdit buttons, and it shows record text as TextLocation
		/// sets it, which this stub only holds.
		/// </summary>
		readonly NavigatorButtons buttons = new NavigatorButtons();
		public ControlNavigator() {
			Controls.Add(buttons.Remove.control);
			Controls.Add(buttons.Append.control);
			buttons.Append.control.Click += (s, e) => PerformButtonClick(buttons.Append);
			buttons.Remove.control.Click += (s, e) => PerformButtonClick(buttons.Remove);
			Size = new Size(60, 24);
		}
		public NavigatorButtons Buttons { get { return buttons; } }
		public NavigatorButtonsTextLocation TextLocation { get; set; }
		public string TextStringFormat { get; set; }
		public event NavigatorButtonClickEventHandler ButtonClick;
		/// <summary>The owner performs the button's own action here (raised when ButtonClick left Handled false).</summary>
		public event NavigatorButtonClickEventHandler DefaultAction;
		public void PerformButtonClick(NavigatorButton button) { OnButtonClick(new NavigatorButtonClickEventArgs(button)); }
		protected virtual void OnButtonClick(NavigatorButtonClickEventArgs e) {
			ButtonClick?.Invoke(this, e);
			if (!e.Handled) DefaultAction?.Invoke(this, e);
		}
	}
}
