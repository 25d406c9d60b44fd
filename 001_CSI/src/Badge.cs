/*
 * A fixed window of three centred gold labels that other code fills: Label6 with the name, Label5
 * with the score and Label4 with the tier. Both buttons start hidden.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace CSI
{
	// The CSI badge: the name, the final score and its tier. CSI's Timer5 shows the two buttons
	// once the picture of the badge has been taken.
	public class Badge : Form
	{

		public Badge()
		{
			InitializeComponent();
		}

		#region "designer layout"
		private void InitializeComponent()
		{
			this.Label6 = new Label();
			this.Label5 = new Label();
			this.Label4 = new Label();
			this.Button1 = new Button();
			this.Button2 = new Button();
			this.SuspendLayout();
			// 
			// Label6
			// 
			this.Label6.Font = new Font("Cambria", 18F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.Label6.Location = new Point(12, 9);
			this.Label6.Name = "Label6";
			this.Label6.Size = new Size(336, 37);
			this.Label6.TabIndex = 0;
			this.Label6.TextAlign = ContentAlignment.MiddleCenter;
			// 
			// Label5
			// 
			this.Label5.Font = new Font("Cambria", 36F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
			this.Label5.Location = new Point(12, 52);
			this.Label5.Name = "Label5";
			this.Label5.Size = new Size(336, 64);
			this.Label5.TabIndex = 1;
			this.Label5.TextAlign = ContentAlignment.MiddleCenter;
			// 
			// Label4
			// 
			this.Label4.Font = new Font("Cambria", 24F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.Label4.Location = new Point(12, 122);
			this.Label4.Name = "Label4";
			this.Label4.Size = new Size(336, 44);
			this.Label4.TabIndex = 2;
			this.Label4.TextAlign = ContentAlignment.MiddleCenter;
			// 
			// Button1
			// 
			this.Button1.Location = new Point(92, 176);
			this.Button1.Name = "Button1";
			this.Button1.Size = new Size(85, 27);
			this.Button1.TabIndex = 3;
			this.Button1.Text = "Close";
			this.Button1.UseVisualStyleBackColor = true;
			this.Button1.Visible = false;
			this.Button1.Click += new EventHandler(this.Button1_Click);
			// 
			// Button2
			// 
			this.Button2.Location = new Point(183, 176);
			this.Button2.Name = "Button2";
			this.Button2.Size = new Size(85, 27);
			this.Button2.TabIndex = 4;
			this.Button2.Text = "Exit";
			this.Button2.UseVisualStyleBackColor = true;
			this.Button2.Visible = false;
			this.Button2.Click += new EventHandler(this.Button2_Click);
			// 
			// Badge
			// 
			this.AutoScaleDimensions = new SizeF(6F, 13F);
			this.AutoScaleMode = AutoScaleMode.Font;
			this.BackColor = Color.MidnightBlue;
			this.ClientSize = new Size(360, 215);
			this.Controls.Add(this.Button2);
			this.Controls.Add(this.Button1);
			this.Controls.Add(this.Label4);
			this.Controls.Add(this.Label5);
			this.Controls.Add(this.Label6);
			this.ForeColor = Color.Gold;
			this.FormBorderStyle = FormBorderStyle.FixedToolWindow;
			this.Name = "Badge";
			this.ShowInTaskbar = false;
			this.StartPosition = FormStartPosition.CenterScreen;
			this.Text = "CSI Badge";
			this.ResumeLayout(false);
		}

		internal Label Label6;
		internal Label Label5;
		internal Label Label4;
		internal Button Button1;
		internal Button Button2;
		#endregion

		private void Button1_Click(object eventSender, EventArgs eventArgs)
		{
			this.Close();
		}

		private void Button2_Click(object eventSender, EventArgs eventArgs)
		{
			// Exit ends the whole program, whereas Button1's Close disposes only this window.
			Application.Exit();
		}
	}
}
