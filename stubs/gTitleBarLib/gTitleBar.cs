// Stand-in for the outside control gTitleBarLib.gTitleBar, which no registry here serves. It is
// not that control: the title bar of a borderless form, with the members that 001_CSI's designer
// sets. It shows TitleText, dragging it moves the form, and its close button closes the form.
using System.Drawing;
using System.Windows.Forms;

namespace gTitleBarLib
{
    public class gTitleBar : UserControl
    {
        public enum ResizeDirection
        {
            None
        }

        private readonly Button closeButton = new Button { Text = "X", Dock = DockStyle.Right, Width = 30, FlatStyle = FlatStyle.Flat, BackColor = SystemColors.ActiveCaption };
        private string titleText;
        private Point grip;

        public gTitleBar()
        {
            closeButton.Click += (sender, e) => FindForm().Close();
            Controls.Add(closeButton);
        }

        public ResizeDirection resizeDir { get; set; }
        public bool IsFormActive { get; set; }
        public bool ShowMaximizeBox { get; set; }
        public Image TitleImage { get; set; }
        public Size TitleImageSize { get; set; }

        public string TitleText
        {
            get { return titleText; }
            set { titleText = value; Invalidate(); }
        }

        // An active form's title bar is drawn in the caption colour.
        protected override void OnPaintBackground(PaintEventArgs e)
        {
            if (IsFormActive) e.Graphics.Clear(SystemColors.ActiveCaption);
            else base.OnPaintBackground(e);
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            TextRenderer.DrawText(e.Graphics, TitleText, Font, new Rectangle(6, 0, Width, Height), ForeColor, TextFormatFlags.VerticalCenter);
        }

        protected override void OnMouseDown(MouseEventArgs e)
        {
            base.OnMouseDown(e);
            grip = e.Location;
        }

        protected override void OnMouseMove(MouseEventArgs e)
        {
            base.OnMouseMove(e);
            if (e.Button != MouseButtons.Left) return;
            Form form = FindForm();
            form.Location = new Point(form.Left + e.X - grip.X, form.Top + e.Y - grip.Y);
        }
    }
}
