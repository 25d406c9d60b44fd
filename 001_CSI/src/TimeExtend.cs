/*
 * A dialog whose OK writes its two settings straight into the shared CSI form, reached through
 * MyProject.Forms, and then closes.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace CSI
{
	// Sets the running test's extra seconds for round 1 and its level, before the test starts.
	public class TimeExtend : Form
	{

		public TimeExtend()
		{
			InitializeComponent();
		}

		#region "designer layout"
		private void InitializeComponent()
		{
			this.Label1 = new Label();
			this.NumericUpDown1 = new NumericUpDown();
			this.CheckBox1 = new CheckBox();
			this.Button1 = new Button();
			((System.ComponentModel.ISupportInitialize)(this.NumericUpDown1)).BeginInit();
			this.SuspendLayout();
			// 
			// Label1
			// 
			this.Label1.AutoSize = true;
			this.Label1.Location = new Point(12, 16);
			this.Label1.Name = "Label1";
			this.Label1.TabIndex = 0;
			this.Label1.Text = "Extra seconds for round 1:";
			// 
			// NumericUpDown1
			// 
			this.NumericUpDown1.Location = new Point(170, 14);
			this.NumericUpDown1.Maximum = new decimal(new int[] { 600, 0, 0, 0 });
			this.NumericUpDown1.Name = "NumericUpDown1";
			this.NumericUpDown1.Size = new Size(70, 20);
			this.NumericUpDown1.TabIndex = 1;
			// 
			// CheckBox1
			// 
			this.CheckBox1.AutoSize = true;
			this.CheckBox1.Location = new Point(15, 48);
			this.CheckBox1.Name = "CheckBox1";
			this.CheckBox1.TabIndex = 2;
			this.CheckBox1.Text = "Level 1: the harder test";
			// 
			// Button1
			// 
			this.Button1.Location = new Point(165, 80);
			this.Button1.Name = "Button1";
			this.Button1.Size = new Size(75, 27);
			this.Button1.TabIndex = 3;
			this.Button1.Text = "OK";
			this.Button1.UseVisualStyleBackColor = true;
			this.Button1.Click += new EventHandler(this.Button1_Click);
			// 
			// TimeExtend
			// 
			this.AcceptButton = this.Button1;
			this.AutoScaleDimensions = new SizeF(6F, 13F);
			this.AutoScaleMode = AutoScaleMode.Font;
			this.ClientSize = new Size(252, 119);
			this.Controls.Add(this.Button1);
			this.Controls.Add(this.CheckBox1);
			this.Controls.Add(this.NumericUpDown1);
			this.Controls.Add(this.Label1);
			this.FormBorderStyle = FormBorderStyle.FixedDialog;
			this.MaximizeBox = false;
			this.MinimizeBox = false;
			this.Name = "TimeExtend";
			this.ShowInTaskbar = false;
			this.StartPosition = FormStartPosition.CenterScreen;
			this.Text = "Extend Time";
			((System.ComponentModel.ISupportInitialize)(this.NumericUpDown1)).EndInit();
			this.ResumeLayout(false);
			this.PerformLayout();
		}

		internal Label Label1;
		internal NumericUpDown NumericUpDown1;
		internal CheckBox CheckBox1;
		internal Button Button1;
		#endregion

		private void Button1_Click(object eventSender, EventArgs eventArgs)
		{
			// This comes before Value is read; the tests type only into the box's Text and still
			// expect extend to match.
			CSI.ReadTypedText(NumericUpDown1);
			// The box's range keeps extend within 0..600.
			My.MyProject.Forms.CSI.extend = Convert.ToInt32(NumericUpDown1.Value);
			My.MyProject.Forms.CSI.Level = CheckBox1.Checked ? 1 : 0;
			this.Close();
		}
	}
}
