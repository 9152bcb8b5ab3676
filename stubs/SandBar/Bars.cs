// Stand-in for the bar controls of the third-party TD.SandBar library (ToolBar, MenuBar,
// StatusBar and their renderers), written from the calls in 002 and 004. A bar is a Control
// docked Top unless the designer sets Dock; it shows its Items on a WinForms ToolStrip,
// MenuStrip or StatusStrip that fills it.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace TD.SandBar
{
    /// <summary>Base of the look a bar is drawn with.</summary>
    public abstract class RendererBase
    {
        internal abstract ToolStripRenderer CreateToolStripRenderer();
    }

    public class WhidbeyRenderer : RendererBase
    {
        internal override ToolStripRenderer CreateToolStripRenderer() { return new ToolStripProfessionalRenderer(); }
    }

    public class Office2002Renderer : RendererBase
    {
        internal override ToolStripRenderer CreateToolStripRenderer()
        {
            ToolStripProfessionalRenderer renderer = new ToolStripProfessionalRenderer();
            renderer.RoundedEdges = false;
            return renderer;
        }
    }

    public class ToolBar : Control, IItemOwner
    {
        private readonly ToolbarItemBaseCollection _items;
        private readonly ToolStrip _strip;
        private RendererBase _renderer;

        public ToolBar()
        {
            _items = new ToolbarItemBaseCollection(this);
            _strip = CreateStrip();
            _strip.Dock = DockStyle.Fill;
            _strip.GripStyle = ToolStripGripStyle.Hidden;
            Controls.Add(_strip);
            Dock = DockStyle.Top;
        }

        internal virtual ToolStrip CreateStrip() { return new ToolStrip(); }

        internal virtual HostKind Kind { get { return HostKind.Bar; } }

        /// <summary>The WinForms strip the items are shown on.</summary>
        internal ToolStrip Strip { get { return _strip; } }

        public Guid Guid { get; set; }

        public Form OwnerForm { get; set; }

        public ToolbarItemBaseCollection Items { get { return _items; } }

        public RendererBase Renderer
        {
            get { return _renderer; }
            set
            {
                _renderer = value;
                if (value != null) _strip.Renderer = value.CreateToolStripRenderer();
            }
        }

        void IItemOwner.ItemsChanged()
        {
            _items.FillViews(_strip.Items, Kind);
            Height = Height;
        }

        protected override Size DefaultSize { get { return new Size(200, 24); } }

        /// <summary>A bar docked at the top or bottom (or not docked) is as high as its strip needs.</summary>
        protected override void SetBoundsCore(int x, int y, int width, int height, BoundsSpecified specified)
        {
            if (_strip != null && Dock != DockStyle.Left && Dock != DockStyle.Right && Dock != DockStyle.Fill)
                height = _strip.GetPreferredSize(new Size(width, 0)).Height;
            base.SetBoundsCore(x, y, width, height, specified);
        }
    }

    public class MenuBar : ToolBar
    {
        internal override ToolStrip CreateStrip() { return new MenuStrip(); }
        internal override HostKind Kind { get { return HostKind.Menu; } }
    }

    public class StatusBar : ToolBar
    {
        internal override ToolStrip CreateStrip()
        {
            StatusStrip strip = new StatusStrip();
            strip.SizingGrip = false;
            return strip;
        }

        internal override HostKind Kind { get { return HostKind.Status; } }
    }
}
