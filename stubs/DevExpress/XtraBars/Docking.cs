// Stands in for DevExpress XtraBars Docking (dock manager and dock panels): panels docked to a side or filling, with a caption header.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace DevExpress.XtraBars.Docking
{
    public enum DockingStyle { Float, Top, Bottom, Left, Right, Fill }

    public class DockingOptions
    {
        public bool CloseActiveTabOnly { get; set; } = true;
        public bool ShowAutoHideButton { get; set; } = true;
        public bool ShowCloseButton { get; set; } = true;
    }

    public class DockPanelOptions { public bool ShowCloseButton { get; set; } = true; }
    public class DockPanelCollection : List<DockPanel> { }
    public class TopZIndexControls : List<string> { }

    /// <summary>The panel's own contents; always fills the panel below its caption.</summary>
    public class ControlContainer : Panel
    {
        public ControlContainer() { base.Dock = DockStyle.Fill; }
        public override DockStyle Dock { get => base.Dock; set { base.Dock = DockStyle.Fill; } } // an Anchor set before undocks it
    }

    /// <summary>A panel docked on its form (as Dock says), or a part of a parent panel: a parent splits its area among its
    /// child panels, across when the parent is docked at the top or bottom, else down, nested parents alternating,
    /// in proportion to the sizes the children were given. A panel with contents shows its caption above them.</summary>
    public class DockPanel : Panel
    {
        const int Header = 18;
        DockingStyle dock = DockingStyle.Float;
        Size given;

        public DockPanel()
        {
            Padding = new Padding(0, Header, 0, 0);
            SetStyle(ControlStyles.ResizeRedraw, true);
        }

        public new DockingStyle Dock { get => dock; set { dock = value; ApplyDock(); } }
        public Size FloatSize { get; set; }
        public bool FloatVertical { get; set; }
        public string Hint { get; set; }
        public Guid ID { get; set; }
        public string TabText { get; set; }
        public DockPanelOptions Options { get; } = new DockPanelOptions();

        bool Split => Controls.OfType<DockPanel>().Any();
        bool Vertical => Parent is DockPanel p ? !p.Vertical : dock != DockingStyle.Top && dock != DockingStyle.Bottom;

        void ApplyDock()
        {
            DockingStyle d = Parent is DockPanel ? DockingStyle.Float : dock;
            base.Dock = d == DockingStyle.Top ? DockStyle.Top : d == DockingStyle.Bottom ? DockStyle.Bottom : d == DockingStyle.Left ? DockStyle.Left
                : d == DockingStyle.Right ? DockStyle.Right : d == DockingStyle.Fill ? DockStyle.Fill : DockStyle.None;
        }

        protected override void OnParentChanged(EventArgs e) { base.OnParentChanged(e); ApplyDock(); }

        protected override void OnControlAdded(ControlEventArgs e)
        {
            base.OnControlAdded(e);
            if (e.Control is DockPanel) Padding = Padding.Empty;
        }

        protected override void SetBoundsCore(int x, int y, int width, int height, BoundsSpecified specified)
        {
            if (specified != BoundsSpecified.None) given = new Size(width, height);
            base.SetBoundsCore(x, y, width, height, specified);
        }

        protected override void OnLayout(LayoutEventArgs e)
        {
            List<DockPanel> parts = Controls.OfType<DockPanel>().ToList();
            if (parts.Count == 0) { base.OnLayout(e); return; }
            bool down = Vertical;
            Rectangle r = ClientRectangle;
            float total = parts.Sum(p => p.Weight(down)), at = 0;
            foreach (DockPanel p in parts)
            {
                int a = (int)(at / total * (down ? r.Height : r.Width)), b = (int)((at += p.Weight(down)) / total * (down ? r.Height : r.Width));
                if (down) p.SetBoundsCore(0, a, r.Width, b - a, BoundsSpecified.None); else p.SetBoundsCore(a, 0, b - a, r.Height, BoundsSpecified.None);
            }
        }

        float Weight(bool down) => Math.Max(1, down ? given.Height : given.Width);

        protected override void OnTextChanged(EventArgs e) { base.OnTextChanged(e); Invalidate(); }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            if (Split) return;
            Rectangle head = new Rectangle(0, 0, Width, Header);
            e.Graphics.FillRectangle(SystemBrushes.ActiveCaption, head);
            TextRenderer.DrawText(e.Graphics, Text, Font, head, SystemColors.ActiveCaptionText, TextFormatFlags.Left | TextFormatFlags.VerticalCenter | TextFormatFlags.EndEllipsis);
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid);
        }
    }

    /// <summary>Puts its root panels on its form and keeps the controls named in TopZIndexControls (the bar dock controls)
    /// outermost, so that bars stay along the form's edges outside the panels.</summary>
    public class DockManager : Component, ISupportInitialize
    {
        public DockManager() { }
        public DockManager(IContainer container) { container?.Add(this); }

        public ContainerControl Form { get; set; }
        public BarAndDockingController Controller { get; set; }
        public DockingOptions DockingOptions { get; } = new DockingOptions();
        public DockPanelCollection RootPanels { get; } = new DockPanelCollection();
        public TopZIndexControls TopZIndexControls { get; } = new TopZIndexControls();

        public void BeginInit() { }

        public void EndInit()
        {
            if (Form == null) return;
            foreach (DockPanel p in RootPanels)
                if (p.Parent == null) Form.Controls.Add(p);
            foreach (Control c in Form.Controls.Cast<Control>().Where(c => TopZIndexControls.Contains(c.GetType().FullName)).ToList())
                Form.Controls.SetChildIndex(c, Form.Controls.Count - 1);
        }
    }
}
