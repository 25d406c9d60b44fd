// Stand-in for the outside control UI.Glass.Panel, which no registry here serves. It is not that
// control: a panel with the GlassColor, MouseReflection, Opacity and Radius that 001_CSI sets,
// painted as a rounded sheet of GlassColor at Opacity percent.
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace UI.Glass
{
    public class Panel : System.Windows.Forms.Panel
    {
        public Color GlassColor { get; set; }
        public bool MouseReflection { get; set; }
        public int Opacity { get; set; }
        public float Radius { get; set; }

        protected override void OnPaintBackground(PaintEventArgs e)
        {
            base.OnPaintBackground(e);
            float d = Radius * 2;
            using (var path = new GraphicsPath())
            using (var brush = new SolidBrush(Color.FromArgb(Opacity * 255 / 100, GlassColor)))
            {
                path.AddArc(0, 0, d, d, 180, 90);
                path.AddArc(Width - d - 1, 0, d, d, 270, 90);
                path.AddArc(Width - d - 1, Height - d - 1, d, d, 0, 90);
                path.AddArc(0, Height - d - 1, d, d, 90, 90);
                e.Graphics.FillPath(brush, path);
            }
        }
    }
}
