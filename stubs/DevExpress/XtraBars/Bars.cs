// Stands in for DevExpress XtraBars (bar manager, bars and bar items): builds WinForms MenuStrip/ToolStrip/StatusStrip from the bars.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace DevExpress.XtraBars
{
    /// <summary>
    /// Only Top and Bottom exist here, and Build puts bottom bars in the second dock control;
    /// DevExpress can also dock bars at the left or right or leave them floating.
    /// </summary>
    public enum BarDockStyle { Top, Bottom }
    [Flags] public enum BarCanDockStyle { Bottom = 16, All = 63 }

    public delegate void ItemClickEventHandler(object sender, ItemClickEventArgs e);

    public class ItemClickEventArgs : EventArgs
    {
        public ItemClickEventArgs(BarItem item) { Item = item; }
        public BarItem Item { get; }
    }

    public class LinkPersistInfo
    {
        public LinkPersistInfo(BarItem item) { Item = item; }
        public BarItem Item { get; }
    }

    public class LinksInfo : List<LinkPersistInfo> { }
    public class Bars : List<Bar> { }
    public class BarItems : List<BarItem> { }
    public class BarDockControls : List<BarDockControl> { }

    public class BarOptions
    {
        public bool AllowQuickCustomization { get; set; } = true;
        public bool DisableClose { get; set; }
        public bool DrawDragBorder { get; set; } = true;
        public bool MultiLine { get; set; }
        public bool UseWholeRow { get; set; }
    }

    public class BarManagerProperties { public bool AllowLinkLighting { get; set; } = true; }

    public class BarAndDockingController : Component, ISupportInitialize
    {
        public BarAndDockingController() { }
        public BarAndDockingController(IContainer container) { container?.Add(this); }
        public BarManagerProperties PropertiesBar { get; } = new BarManagerProperties();
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class DefaultBarAndDockingController : Component
    {
        public DefaultBarAndDockingController(IContainer container) { container?.Add(this); }
        public BarAndDockingController Controller { get; } = new BarAndDockingController();
    }

    public class Bar
    {
        public string BarName { get; set; }
        public string Text { get; set; }
        /// <summary>
        /// CanDockStyle and the BarOptions flags are stored only: the strips built here have no
        /// grip and cannot be dragged, floated or customized, as DevExpress bars can.
        /// </summary>
        public BarCanDockStyle CanDockStyle { get; set; } = BarCanDockStyle.All;
        public BarDockStyle DockStyle { get; set; } = BarDockStyle.Top;
        public int DockCol { get; set; }
        public int DockRow { get; set; }
        public LinksInfo LinksPersistInfo { get; } = new LinksInfo();
        public BarOptions OptionsBar { get; } = new BarOptions();
    }

    /// <summary>Holds the strips of the bars docked on its side of the form (Top, Bottom, Left, Right in the order added).</summary>
    public class BarDockControl : Control
    {
        protected override void OnLayout(LayoutEventArgs e)
        {
            base.OnLayout(e);
            int h = Controls.Cast<Control>().Sum(c => c.Height);
            if (Height != h && (Dock == DockStyle.Top || Dock == DockStyle.Bottom)) Height = h;
        }
    }

    /// <summary>A command or text shown by one or more links; each link is a ToolStripItem kept in step with the item.</summary>
    public class BarItem
    {
        string caption, hint;
        bool enabled = true;
        internal readonly List<ToolStripItem> Views = new List<ToolStripItem>();
        public event ItemClickEventHandler ItemClick;

        public string Caption { get => caption; set { caption = value; Sync(); } }
        public string Hint { get => hint; set { hint = value; Sync(); } }
        public bool Enabled { get => enabled; set { enabled = value; Sync(); } }
        public string Description { get; set; }
        public string AccessibleName { get; set; }
        public string AccessibleDescription { get; set; }
        public string Name { get; set; }
        public int Id { get; set; }

        protected void Sync()
        {
            foreach (ToolStripItem v in Views) { v.Text = caption; v.ToolTipText = hint; v.Enabled = enabled; }
        }

        protected virtual void OnItemClick() => ItemClick?.Invoke(this, new ItemClickEventArgs(this));

        internal ToolStripItem CreateView(BarManager manager, bool menu, bool status)
        {
            ToolStripItem v = Create(manager, menu, status);
            v.Name = Name;
            v.AutoToolTip = false;
            v.Click += (s, e) => OnItemClick();
            Views.Add(v);
            Sync();
            return v;
        }

        internal virtual ToolStripItem Create(BarManager manager, bool menu, bool status) =>
            menu ? (ToolStripItem)new ToolStripMenuItem() : new ToolStripButton { DisplayStyle = ToolStripItemDisplayStyle.Text };
    }

    public class BarButtonItem : BarItem { }

    public class BarSubItem : BarItem
    {
        public LinksInfo LinksPersistInfo { get; } = new LinksInfo();

        internal override ToolStripItem Create(BarManager manager, bool menu, bool status)
        {
            ToolStripDropDownItem v = menu ? (ToolStripDropDownItem)new ToolStripMenuItem() : new ToolStripDropDownButton();
            foreach (LinkPersistInfo l in LinksPersistInfo)
                v.DropDownItems.Add(l.Item.CreateView(manager, true, false));
            return v;
        }
    }

    public class BarStaticItem : BarItem
    {
        StringAlignment align;
        public StringAlignment TextAlignment
        {
            get => align;
            set { align = value; foreach (ToolStripItem v in Views) v.TextAlign = Align(); }
        }

        ContentAlignment Align() =>
            align == StringAlignment.Center ? ContentAlignment.MiddleCenter : align == StringAlignment.Far ? ContentAlignment.MiddleRight : ContentAlignment.MiddleLeft;

        /// <summary>Shows the current caption at once, also while the program is busy.</summary>
        public void Refresh()
        {
            Sync();
            foreach (ToolStripItem v in Views) v.Owner?.Refresh();
        }

        internal override ToolStripItem Create(BarManager manager, bool menu, bool status) =>
            status ? new ToolStripStatusLabel { Spring = true, TextAlign = Align() } : new ToolStripLabel { TextAlign = Align() };
    }

    /// <summary>Lists the MDI children of the manager's form when opened; picking one activates it.</summary>
    public class BarMdiChildrenListItem : BarItem
    {
        internal override ToolStripItem Create(BarManager manager, bool menu, bool status)
        {
            ToolStripDropDownItem v = menu ? (ToolStripDropDownItem)new ToolStripMenuItem() : new ToolStripDropDownButton();
            v.DropDownItems.Add(new ToolStripSeparator());
            v.DropDownOpening += (s, e) =>
            {
                Form form = manager.Form as Form;
                if (form == null || form.MdiChildren.Length == 0) return;
                v.DropDownItems.Clear();
                foreach (Form child in form.MdiChildren)
                {
                    v.DropDownItems.Add(new ToolStripMenuItem(child.Text, null, (o, a) => child.Activate()) { Checked = child == form.ActiveMdiChild });
                }
            };
            return v;
        }
    }

    /// <summary>Builds, once the designer has finished (EndInit) or the form's handle exists, a MenuStrip for the main menu bar,
    /// a StatusStrip for the status bar and a ToolStrip for each other bar, in the form's bar dock controls.</summary>
    public class BarManager : Component, ISupportInitialize
    {
        Control form;
        bool built;

        public BarManager() { }
        public BarManager(IContainer container) { container?.Add(this); }

        public Bars Bars { get; } = new Bars();
        public BarItems Items { get; } = new BarItems();
        public BarDockControls DockControls { get; } = new BarDockControls();
        public Bar MainMenu { get; set; }
        public Bar StatusBar { get; set; }
        public BarAndDockingController Controller { get; set; }
        public Docking.DockManager DockManager { get; set; }
        /// <summary>
        /// AutoSaveInRegistry and RegistryPath are stored only, so no bar layout is saved or
        /// restored, unlike DevExpress, where AutoSaveInRegistry keeps the layout in the registry
        /// between runs.
        /// </summary>
        public bool AutoSaveInRegistry { get; set; }
        public string RegistryPath { get; set; }
        public int MaxItemId { get; set; }

        public Control Form
        {
            get => form;
            set { form = value; if (form != null) form.HandleCreated += (s, e) => Build(); }
        }

        public void BeginInit() { }
        public void EndInit() => Build();

        void Build()
        {
            // Build runs once, so bars, items or links added afterwards never get a strip or view,
            // while the DevExpress BarManager shows bars and links added at run time.
            if (built || form == null) return;
            built = true;
            DockStyle[] sides = { DockStyle.Top, DockStyle.Bottom, DockStyle.Left, DockStyle.Right };
            for (int i = 0; i < DockControls.Count && i < sides.Length; i++)
            {
                DockControls[i].Dock = sides[i];
                DockControls[i].Size = Size.Empty;
                DockControls[i].Visible = false;
            }
            foreach (Bar bar in Bars.OrderBy(b => b.DockRow).ThenBy(b => b.DockCol))
            {
                bool menu = bar == MainMenu, status = bar == StatusBar;
                ToolStrip strip = menu ? new MenuStrip() : status ? new StatusStrip() : new ToolStrip { GripStyle = ToolStripGripStyle.Hidden };
                strip.Text = bar.Text;
                strip.MinimumSize = new Size(0, 22);
                foreach (LinkPersistInfo l in bar.LinksPersistInfo)
                    strip.Items.Add(l.Item.CreateView(this, menu, status));
                bool bottom = bar.DockStyle == BarDockStyle.Bottom;
                Control host = DockControls.Count > (bottom ? 1 : 0) ? DockControls[bottom ? 1 : 0] : form;
                strip.Dock = host == form && bottom ? DockStyle.Bottom : DockStyle.Top;
                host.Controls.Add(strip);
                if (host == form) continue;
                host.Visible = host.Enabled = true;
                strip.BringToFront();
            }
        }
    }
}
