// Stand-in for TD.Eyefinder.HeaderControl and TD.Eyefinder.HeaderStyle (a third-party
// container with a header band), written from the calls in 002 and 004: a Panel that draws
// a band with its Text in HeaderFont across its top and lays its children out below it.
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace TD.Eyefinder
{
    public enum HeaderStyle
    {
        Shaded
    }

    public class HeaderControl : Panel
    {
        private Font _headerFont;
        private HeaderStyle _headerStyle = HeaderStyle.Shaded;

        public HeaderControl()
        {
            SetStyle(ControlStyles.ResizeRedraw | ControlStyles.OptimizedDoubleBuffer, true);
            _headerFont = new Font(Control.DefaultFont, FontStyle.Bold);
            UpdateBand();
        }

        public Font HeaderFont
        {
            get { return _headerFont; }
            set { _headerFont = value ?? new Font(Control.DefaultFont, FontStyle.Bold); UpdateBand(); }
        }

        public HeaderStyle HeaderStyle
        {
            get { return _headerStyle; }
            set { _headerStyle = value; Invalidate(); }
        }

        internal int BandHeight { get { return _headerFont.Height + 8; } }

        private void UpdateBand()
        {
            Padding = new Padding(0, BandHeight, 0, 0);
            Invalidate();
        }

        protected override void OnTextChanged(System.EventArgs e)
        {
            base.OnTextChanged(e);
            Invalidate();
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            Rectangle band = new Rectangle(0, 0, Width, BandHeight);
            if (band.Width <= 0) return;
            using (Brush brush = new LinearGradientBrush(band, SystemColors.ControlLightLight, SystemColors.ControlDark, LinearGradientMode.Vertical))
                e.Graphics.FillRectangle(brush, band);
            Rectangle textArea = new Rectangle(4, 0, Width - 8, BandHeight);
            TextRenderer.DrawText(e.Graphics, Text, _headerFont, textArea, SystemColors.ControlText,
                TextFormatFlags.VerticalCenter | TextFormatFlags.Left | TextFormatFlags.EndEllipsis);
        }
    }
}
