using System;
using System.Drawing;
using System.Drawing.Imaging;
using System.Windows.Forms;

namespace Capture
{
	// Shown by CSI's Timer4: saves a picture of the Badge window as score.png in the current
	// folder, then closes.
	public class Form1 : Form
	{

		public Form1()
		{
			this.Load += new EventHandler(this.Form1_Load);
			InitializeComponent();
		}

		#region "designer layout"
		private void InitializeComponent()
		{
			this.SuspendLayout();
			// 
			// Form1
			// 
			this.ClientSize = new Size(1, 1);
			this.FormBorderStyle = FormBorderStyle.None;
			this.Name = "Form1";
			this.ShowInTaskbar = false;
			this.Text = "Capture";
			this.ResumeLayout(false);
		}
		#endregion

		private void Form1_Load(object eventSender, EventArgs eventArgs)
		{
			// The badge as it stands on the screen; this form is not shown yet.
			var badge = CSI.My.MyProject.Forms.Badge;
			using (var picture = new Bitmap(badge.Width, badge.Height))
			{
				using (var graphics = Graphics.FromImage(picture))
					graphics.CopyFromScreen(badge.Location, Point.Empty, badge.Size);
				picture.Save("score.png", ImageFormat.Png);
			}
			this.Close();
		}
	}
}
