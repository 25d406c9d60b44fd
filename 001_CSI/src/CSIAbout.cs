/*
 * A fixed dialog that shows the rules of the three rounds as set text; OK, which Enter also
 * triggers through AcceptButton, closes it.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace CSI
{
	public class CSIAbout : Form
	{

		public CSIAbout()
		{
			InitializeComponent();
		}

		#region "designer layout"
		private void InitializeComponent()
		{
			this.Label1 = new Label();
			this.Button1 = new Button();
			this.SuspendLayout();
			// 
			// Label1
			// 
			this.Label1.Font = new Font("Cambria", 12F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.Label1.Location = new Point(12, 9);
			this.Label1.Name = "Label1";
			this.Label1.Size = new Size(460, 250);
			this.Label1.TabIndex = 0;
			this.Label1.Text = "The CSI test has three rounds.\r\n\r\n"
				+ "Round 1: add two random numbers, type the sum and press OK; 10 sums, or 20 on the harder level, in 180 seconds plus any extra time.\r\n\r\n"
				+ "Round 2: count the vowels in a random string; 10 strings in 150 seconds.\r\n\r\n"
				+ "Round 3: press Next, then Start, and count how many of the flashing numbers are prime; answer with OK.\r\n\r\n"
				+ "Right answers and time left raise your CSI score; wrong answers and extra time lower it. Your badge shows the final score.";
			// 
			// Button1
			// 
			this.Button1.Location = new Point(397, 266);
			this.Button1.Name = "Button1";
			this.Button1.Size = new Size(75, 27);
			this.Button1.TabIndex = 1;
			this.Button1.Text = "OK";
			this.Button1.UseVisualStyleBackColor = true;
			this.Button1.Click += new EventHandler(this.Button1_Click);
			// 
			// CSIAbout
			// 
			this.AcceptButton = this.Button1;
			this.AutoScaleDimensions = new SizeF(6F, 13F);
			this.AutoScaleMode = AutoScaleMode.Font;
			this.ClientSize = new Size(484, 305);
			this.Controls.Add(this.Button1);
			this.Controls.Add(this.Label1);
			this.FormBorderStyle = FormBorderStyle.FixedDialog;
			this.MaximizeBox = false;
			this.MinimizeBox = false;
			this.Name = "CSIAbout";
			this.ShowInTaskbar = false;
			this.StartPosition = FormStartPosition.CenterScreen;
			this.Text = "About this Test";
			this.ResumeLayout(false);
		}

		internal Label Label1;
		internal Button Button1;
		#endregion

		private void Button1_Click(object eventSender, EventArgs eventArgs)
		{
			this.Close();
		}
	}
}
