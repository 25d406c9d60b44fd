/*
 * Runs a three-round timed test on one borderless form and builds a CSI score from it. Button2
 * starts round 1, where Button1 grades addition sums while Timer1 counts down. The last sum starts
 * round 2, where Button3 grades vowel counts under Timer2. Next reveals Panel1, whose Start button
 * flashes numbers on Timer3 and whose OK button grades the player's count of primes. The score
 * field and the summary builder sb grow across all rounds, the final total fills the Badge form,
 * and two one-shot timers then open a capture form and copy score.png to the Desktop.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace CSI
{
	[DesignerGenerated()]
	public class CSI : Form
	{

		/// <summary>
		/// Load is hooked before the controls are built, so CSI_Load hides the round controls when
		/// the form first shows.
		/// </summary>
		public CSI()
		{
			this.Load += new EventHandler(this.CSI_Load);
			// This generator is shared by the round 1 sums and the round 3 numbers; VowelQuiz
			// makes its own on each call.
			randomizer = new Random();
			correct1 = 0;
			wrong1 = 0;
			count1 = 0;
			score = 0;
			offset = 0;
			count2 = 0;
			wrong2 = 0;
			correct2 = 0;
			offset2 = 0;
			count3 = 0;
			primes = 0;
			InitializeComponent();
		}

		/// <summary>
		/// The timers and animators registered in components are released here, and base.Dispose
		/// runs in finally even if that throws.
		/// </summary>
		protected override void Dispose(bool disposing)
		{
			try
			{
				if (disposing && components != null)
				{
					components.Dispose();
				}
			}
			finally
			{
				base.Dispose(disposing);
			}
		}

		#region "designer layout"
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			AnimatorNS.Animation animation1 = new AnimatorNS.Animation();
			ComponentResourceManager resources = new ComponentResourceManager(typeof(CSI));
			AnimatorNS.Animation animation2 = new AnimatorNS.Animation();
			this.Label1 = new Label();
			this.Label2 = new Label();
			this.Label3 = new Label();
			this.NumericUpDown1 = new NumericUpDown();
			this.Label4 = new Label();
			this.Button1 = new Button();
			this.Button2 = new Button();
			this.Timer1 = new Timer(this.components);
			this.Animator1 = new AnimatorNS.Animator(this.components);
			this.timeLabel = new Label();
			this.Label5 = new Label();
			this.Label6 = new Label();
			this.NumericUpDown2 = new NumericUpDown();
			this.Button3 = new Button();
			this.Timer2 = new Timer(this.components);
			this.Timer3 = new Timer(this.components);
			this.Label7 = new Label();
			this.Button4 = new Button();
			this.Animator2 = new AnimatorNS.Animator(this.components);
			this.Panel1 = new UI.Glass.Panel();
			this.Label10 = new Label();
			this.NumericUpDown3 = new NumericUpDown();
			this.Button6 = new Button();
			this.Label9 = new Label();
			this.Button5 = new Button();
			this.Label8 = new Label();
			this.GTitleBar1 = new gTitleBarLib.gTitleBar();
			this.Button7 = new Button();
			this.Button8 = new Button();
			this.Timer4 = new Timer(this.components);
			this.Timer5 = new Timer(this.components);
			((ISupportInitialize)(this.NumericUpDown1)).BeginInit();
			((ISupportInitialize)(this.NumericUpDown2)).BeginInit();
			this.Panel1.SuspendLayout();
			((ISupportInitialize)(this.NumericUpDown3)).BeginInit();
			this.SuspendLayout();
			// 
			// Label1
			// 
			this.Label1.AutoSize = true;
			this.Label1.Font = new Font("Cambria", 27.75F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.Label1.Location = new Point(13, 104);
			this.Label1.Name = "Label1";
			this.Label1.Size = new Size(79, 43);
			this.Label1.TabIndex = 0;
			this.Label1.Text = "000";
			// 
			// Label2
			// 
			this.Label2.AutoSize = true;
			this.Label2.Font = new Font("Cambria", 27.75F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.Label2.Location = new Point(98, 104);
			this.Label2.Name = "Label2";
			this.Label2.Size = new Size(39, 43);
			this.Label2.TabIndex = 1;
			this.Label2.Text = "+";
			// 
			// Label3
			// 
			this.Label3.AutoSize = true;
			this.Label3.Font = new Font("Cambria", 27.75F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.Label3.Location = new Point(143, 106);
			this.Label3.Name = "Label3";
			this.Label3.Size = new Size(79, 43);
			this.Label3.TabIndex = 2;
			this.Label3.Text = "000";
			// 
			// NumericUpDown1
			// 
			this.NumericUpDown1.Font = new Font("Cambria", 24F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.NumericUpDown1.Location = new Point(303, 106);
			this.NumericUpDown1.Maximum = new decimal(new int[] { 2000, 0, 0, 0 });
			this.NumericUpDown1.Name = "NumericUpDown1";
			this.NumericUpDown1.Size = new Size(120, 45);
			this.NumericUpDown1.TabIndex = 3;
			this.NumericUpDown1.Enter += new EventHandler(this.answer_Enter);
			// 
			// Label4
			// 
			this.Label4.AutoSize = true;
			this.Label4.Font = new Font("Cambria", 27.75F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.Label4.Location = new Point(239, 106);
			this.Label4.Name = "Label4";
			this.Label4.Size = new Size(39, 43);
			this.Label4.TabIndex = 4;
			this.Label4.Text = "=";
			// 
			// Button1
			// 
			this.Button1.Font = new Font("Cambria", 24F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.Button1.Location = new Point(426, 106);
			this.Button1.Name = "Button1";
			this.Button1.Size = new Size(69, 45);
			this.Button1.TabIndex = 5;
			this.Button1.Text = "OK";
			this.Button1.UseVisualStyleBackColor = true;
			this.Button1.Click += new EventHandler(this.Button1_Click);
			// 
			// Button2
			// 
			this.Button2.Font = new Font("Cambria", 24F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.Button2.Location = new Point(8, 37);
			this.Button2.Name = "Button2";
			this.Button2.Size = new Size(301, 45);
			this.Button2.TabIndex = 6;
			this.Button2.Text = "START THE TEST";
			this.Button2.UseVisualStyleBackColor = true;
			this.Button2.Click += new EventHandler(this.Button2_Click);
			// 
			// Timer1
			// 
			this.Timer1.Interval = 1000;
			this.Timer1.Tick += new EventHandler(this.Timer1_Tick);
			// 
			// Animator1
			// 
			this.Animator1.AnimationType = AnimatorNS.AnimationType.Particles;
			this.Animator1.Cursor = null;
			animation1.BlindCoeff = (PointF)(resources.GetObject("Animation1.BlindCoeff") ?? new PointF());
			animation1.LeafCoeff = 0F;
			animation1.MosaicCoeff = (PointF)(resources.GetObject("Animation1.MosaicCoeff") ?? new PointF());
			animation1.MosaicShift = (PointF)(resources.GetObject("Animation1.MosaicShift") ?? new PointF());
			animation1.MosaicSize = 1;
			animation1.Padding = new Padding(100, 50, 100, 150);
			animation1.RotateCoeff = 0F;
			animation1.RotateLimit = 0F;
			animation1.ScaleCoeff = (PointF)(resources.GetObject("Animation1.ScaleCoeff") ?? new PointF());
			animation1.SlideCoeff = (PointF)(resources.GetObject("Animation1.SlideCoeff") ?? new PointF());
			animation1.TimeCoeff = 2F;
			animation1.TransparencyCoeff = 0F;
			this.Animator1.DefaultAnimation = animation1;
			// 
			// timeLabel
			// 
			this.timeLabel.AutoSize = true;
			this.timeLabel.BorderStyle = BorderStyle.FixedSingle;
			this.timeLabel.Font = new Font("Cambria", 21.75F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.timeLabel.Location = new Point(298, 39);
			this.timeLabel.Name = "timeLabel";
			this.timeLabel.Size = new Size(65, 36);
			this.timeLabel.TabIndex = 7;
			this.timeLabel.Text = "000";
			// 
			// Label5
			// 
			this.Label5.AutoSize = true;
			this.Label5.Font = new Font("Cambria", 24F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.Label5.Location = new Point(13, 193);
			this.Label5.Name = "Label5";
			this.Label5.Size = new Size(586, 37);
			this.Label5.TabIndex = 8;
			this.Label5.Text = "Count the number of vowels in the string.";
			// 
			// Label6
			// 
			this.Label6.AutoSize = true;
			this.Label6.Font = new Font("Cambria", 24F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.Label6.Location = new Point(12, 274);
			this.Label6.Name = "Label6";
			this.Label6.Size = new Size(337, 37);
			this.Label6.TabIndex = 9;
			this.Label6.Text = "aaaaaaaaaaaaaaaaaaaa";
			// 
			// NumericUpDown2
			// 
			this.NumericUpDown2.Font = new Font("Cambria", 24F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.NumericUpDown2.Location = new Point(408, 272);
			this.NumericUpDown2.Maximum = new decimal(new int[] { 2000, 0, 0, 0 });
			this.NumericUpDown2.Name = "NumericUpDown2";
			this.NumericUpDown2.Size = new Size(120, 45);
			this.NumericUpDown2.TabIndex = 10;
			this.NumericUpDown2.Enter += new EventHandler(this.answer2_Enter);
			// 
			// Button3
			// 
			this.Button3.Font = new Font("Cambria", 24F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.Button3.Location = new Point(547, 272);
			this.Button3.Name = "Button3";
			this.Button3.Size = new Size(69, 45);
			this.Button3.TabIndex = 11;
			this.Button3.Text = "OK";
			this.Button3.UseVisualStyleBackColor = true;
			this.Button3.Click += new EventHandler(this.Button3_Click);
			// 
			// Timer2
			// 
			this.Timer2.Interval = 1000;
			this.Timer2.Tick += new EventHandler(this.Timer2_Tick);
			// 
			// Timer3
			// 
			this.Timer3.Interval = 2500;
			this.Timer3.Tick += new EventHandler(this.Timer3_Tick);
			// 
			// Label7
			// 
			this.Label7.AutoSize = true;
			this.Label7.Font = new Font("Cambria", 24F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.Label7.Location = new Point(12, 332);
			this.Label7.Name = "Label7";
			this.Label7.Size = new Size(555, 74);
			this.Label7.TabIndex = 12;
			this.Label7.Text = "You have completed the first two parts!\r\nClick Next to continue to the next test.";
			// 
			// Button4
			// 
			this.Button4.Font = new Font("Cambria", 20.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.Button4.Location = new Point(547, 367);
			this.Button4.Name = "Button4";
			this.Button4.Size = new Size(88, 45);
			this.Button4.TabIndex = 13;
			this.Button4.Text = "Next";
			this.Button4.UseVisualStyleBackColor = true;
			this.Button4.Click += new EventHandler(this.Button4_Click);
			// 
			// Animator2
			// 
			this.Animator2.AnimationType = AnimatorNS.AnimationType.Transparent;
			this.Animator2.Cursor = null;
			animation2.BlindCoeff = (PointF)(resources.GetObject("Animation2.BlindCoeff") ?? new PointF());
			animation2.LeafCoeff = 0F;
			animation2.MosaicCoeff = (PointF)(resources.GetObject("Animation2.MosaicCoeff") ?? new PointF());
			animation2.MosaicShift = (PointF)(resources.GetObject("Animation2.MosaicShift") ?? new PointF());
			animation2.MosaicSize = 0;
			animation2.Padding = new Padding(0);
			animation2.RotateCoeff = 0F;
			animation2.RotateLimit = 0F;
			animation2.ScaleCoeff = (PointF)(resources.GetObject("Animation2.ScaleCoeff") ?? new PointF());
			animation2.SlideCoeff = (PointF)(resources.GetObject("Animation2.SlideCoeff") ?? new PointF());
			animation2.TimeCoeff = 0F;
			animation2.TransparencyCoeff = 1F;
			this.Animator2.DefaultAnimation = animation2;
			// 
			// Panel1
			// 
			this.Panel1.BackColor = Color.Transparent;
			this.Panel1.Controls.Add(this.Label10);
			this.Panel1.Controls.Add(this.NumericUpDown3);
			this.Panel1.Controls.Add(this.Button6);
			this.Panel1.Controls.Add(this.Label9);
			this.Panel1.Controls.Add(this.Button5);
			this.Panel1.Controls.Add(this.Label8);
			this.Panel1.GlassColor = Color.WhiteSmoke;
			this.Panel1.Location = new Point(5, 31);
			this.Panel1.MouseReflection = true;
			this.Panel1.Name = "Panel1";
			this.Panel1.Opacity = 25;
			this.Panel1.Radius = 5F;
			this.Panel1.Size = new Size(642, 415);
			this.Panel1.TabIndex = 14;
			// 
			// Label10
			// 
			this.Label10.AutoSize = true;
			this.Label10.Font = new Font("Cambria", 18F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.Label10.Location = new Point(12, 119);
			this.Label10.Name = "Label10";
			this.Label10.Size = new Size(583, 56);
			this.Label10.TabIndex = 5;
			this.Label10.Text = "Your next task will be to count how many of the flashing\r\nnumbers are prime";
			// 
			// NumericUpDown3
			// 
			this.NumericUpDown3.Font = new Font("Cambria", 20.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.NumericUpDown3.Location = new Point(353, 71);
			this.NumericUpDown3.Name = "NumericUpDown3";
			this.NumericUpDown3.Size = new Size(100, 39);
			this.NumericUpDown3.TabIndex = 4;
			// 
			// Button6
			// 
			this.Button6.Font = new Font("Microsoft Sans Serif", 14.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.Button6.Location = new Point(470, 70);
			this.Button6.Name = "Button6";
			this.Button6.Size = new Size(69, 36);
			this.Button6.TabIndex = 3;
			this.Button6.Text = "OK";
			this.Button6.UseVisualStyleBackColor = true;
			this.Button6.Click += new EventHandler(this.Button6_Click);
			// 
			// Label9
			// 
			this.Label9.AutoSize = true;
			this.Label9.Font = new Font("Cambria", 26.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.Label9.Location = new Point(166, 77);
			this.Label9.Name = "Label9";
			this.Label9.Size = new Size(56, 41);
			this.Label9.TabIndex = 2;
			this.Label9.Text = "00";
			// 
			// Button5
			// 
			this.Button5.Font = new Font("Microsoft Sans Serif", 14.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.Button5.Location = new Point(228, 37);
			this.Button5.Name = "Button5";
			this.Button5.Size = new Size(94, 30);
			this.Button5.TabIndex = 1;
			this.Button5.Text = "Start";
			this.Button5.UseVisualStyleBackColor = true;
			this.Button5.Click += new EventHandler(this.Button5_Click);
			// 
			// Label8
			// 
			this.Label8.AutoSize = true;
			this.Label8.Font = new Font("Cambria", 18F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.Label8.Location = new Point(12, 9);
			this.Label8.Name = "Label8";
			this.Label8.Size = new Size(583, 56);
			this.Label8.TabIndex = 0;
			this.Label8.Text = "Your next task will be to count how many of the flashing\r\nnumbers are prime";
			// 
			// GTitleBar1
			// 
			this.GTitleBar1.BackColor = SystemColors.Control;
			this.GTitleBar1.Cursor = Cursors.Default;
			this.GTitleBar1.Dock = DockStyle.Top;
			this.GTitleBar1.Font = new Font("Microsoft Sans Serif", 10F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(0)));
			this.GTitleBar1.ForeColor = SystemColors.ActiveCaptionText;
			this.GTitleBar1.IsFormActive = true;
			this.GTitleBar1.Location = new Point(0, 0);
			this.GTitleBar1.Name = "GTitleBar1";
			this.GTitleBar1.resizeDir = gTitleBarLib.gTitleBar.ResizeDirection.None;
			this.GTitleBar1.ShowMaximizeBox = false;
			this.GTitleBar1.Size = new Size(647, 30);
			this.GTitleBar1.TabIndex = 15;
			this.GTitleBar1.TitleImage = null;
			this.GTitleBar1.TitleImageSize = new Size(24, 24);
			this.GTitleBar1.TitleText = "CSI Calculator";
			// 
			// Button7
			// 
			this.Button7.Font = new Font("Microsoft Sans Serif", 14.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.Button7.Location = new Point(387, 1);
			this.Button7.Name = "Button7";
			this.Button7.Size = new Size(156, 30);
			this.Button7.TabIndex = 5;
			this.Button7.Text = "About this Test";
			this.Button7.UseVisualStyleBackColor = true;
			this.Button7.Click += new EventHandler(this.Button7_Click);
			// 
			// Button8
			// 
			this.Button8.Font = new Font("Microsoft Sans Serif", 14.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
			this.Button8.Location = new Point(247, 1);
			this.Button8.Name = "Button8";
			this.Button8.Size = new Size(138, 30);
			this.Button8.TabIndex = 16;
			this.Button8.Text = "Extend Time";
			this.Button8.UseVisualStyleBackColor = true;
			this.Button8.Click += new EventHandler(this.Button8_Click);
			// 
			// Timer4
			// 
			this.Timer4.Interval = 1000;
			this.Timer4.Tick += new EventHandler(this.Timer4_Tick);
			// 
			// Timer5
			// 
			this.Timer5.Interval = 3000;
			this.Timer5.Tick += new EventHandler(this.Timer5_Tick);
			// 
			// CSI
			// 
			this.AutoScaleDimensions = new SizeF(6F, 13F);
			this.AutoScaleMode = AutoScaleMode.Font;
			this.ClientSize = new Size(647, 450);
			this.Controls.Add(this.Button8);
			this.Controls.Add(this.Button7);
			this.Controls.Add(this.GTitleBar1);
			this.Controls.Add(this.Panel1);
			this.Controls.Add(this.Button4);
			this.Controls.Add(this.Label7);
			this.Controls.Add(this.Button3);
			this.Controls.Add(this.NumericUpDown2);
			this.Controls.Add(this.Label6);
			this.Controls.Add(this.Label5);
			this.Controls.Add(this.timeLabel);
			this.Controls.Add(this.Button2);
			this.Controls.Add(this.Button1);
			this.Controls.Add(this.Label4);
			this.Controls.Add(this.NumericUpDown1);
			this.Controls.Add(this.Label3);
			this.Controls.Add(this.Label2);
			this.Controls.Add(this.Label1);
			this.FormBorderStyle = FormBorderStyle.None;
			this.MaximizeBox = false;
			this.Name = "CSI";
			this.ShowIcon = false;
			this.ShowInTaskbar = false;
			this.StartPosition = FormStartPosition.CenterScreen;
			this.Text = "CSI Calculator";
			((ISupportInitialize)(this.NumericUpDown1)).EndInit();
			((ISupportInitialize)(this.NumericUpDown2)).EndInit();
			this.Panel1.ResumeLayout(false);
			this.Panel1.PerformLayout();
			((ISupportInitialize)(this.NumericUpDown3)).EndInit();
			this.ResumeLayout(false);
			this.PerformLayout();
		}

		/// <summary>
		/// Owns the timers and animators, which are all constructed with this container.
		/// </summary>
		private System.ComponentModel.IContainer components;
		internal Label Label1;
		internal Label Label2;
		internal Label Label3;
		internal NumericUpDown NumericUpDown1;
		internal Label Label4;
		internal Button Button1;
		internal Button Button2;
		internal Timer Timer1;
		internal AnimatorNS.Animator Animator1;
		internal Label timeLabel;
		internal Label Label5;
		internal Label Label6;
		internal NumericUpDown NumericUpDown2;
		internal Button Button3;
		internal Timer Timer2;
		internal Timer Timer3;
		internal Label Label7;
		internal Button Button4;
		internal AnimatorNS.Animator Animator2;
		internal UI.Glass.Panel Panel1;
		internal Label Label8;
		internal Button Button5;
		internal Label Label9;
		internal NumericUpDown NumericUpDown3;
		internal Button Button6;
		internal gTitleBarLib.gTitleBar GTitleBar1;
		internal Button Button7;
		internal Button Button8;
		internal Label Label10;
		internal Timer Timer4;
		internal Timer Timer5;
		#endregion

		#region "define variables"

		internal Random randomizer;
			internal int addend1;
			internal int addend2;
			/// <summary>
			/// Seconds left in the running round: Timer1 and Timer2 both count it down, and each
			/// round's score adds what remains.
			/// </summary>
			internal int timeLeft;
			/// <summary>
			/// Extra seconds for round 1 on top of 180; the same amount is subtracted from the
			/// round 1 score.
			/// </summary>
			public int extend;
			/// <summary>
			/// A value of 1 picks the longer, harder variant of each round; any other value picks
			/// the shorter one.
			/// </summary>
			public int Level;
			internal int correct1;
			internal int wrong1;
			internal int count1;
			internal double score;
			/// <summary>
			/// Running total of how far wrong round 1 answers missed, e.g. 520 given for 500 adds
			/// 20.
			/// </summary>
			internal int offset;
			internal int sum;
			const string vowels = "aeiou";
			/// <summary>
			/// Summary text gathered across all rounds and shown in Label10 at the end; VowelQuiz's
			/// local sb shadows it.
			/// </summary>
			System.Text.StringBuilder sb = new System.Text.StringBuilder();
			public string nam;
			int count2;
			int wrong2;
			int correct2;
			/// <summary>
			/// Vowel count of the string now shown in Label6, which Button3_Click compares against.
			/// </summary>
			int number;
			int offset2;
			int count3;
			/// <summary>
			/// How many round 3 numbers were prime, which Button6_Click compares with the player's
			/// count.
			/// </summary>
			int primes;
		#endregion

		#region "define prime number check function"
		/// <summary>
		/// Even numbers are prime only when they equal 2, and odd divisors are tried while i stays
		/// below c = TestPrime / i, so the loop stops near the square root. For 49: i=3 gives c=16,
		/// i=5 gives c=9, and i=7 divides, so the result is false. For 13: i=3 sets c to 4, and 5
		/// is not below 4, so the result is true.
		/// </summary>
		public bool IsPrime(long TestPrime)
		{
			if (TestPrime % 2 == 0) return TestPrime == 2;
			long c = TestPrime;
		    for (long i = 3; i < c; i += 2)
			{
				c = TestPrime / i;
				if (TestPrime % i == 0) return false;
			}
			return true;
		}
		#endregion

		#region "counting default vowels"
		/// <summary>
		/// Only lowercase a, e, i, o and u are counted, one pass each, e.g. "banana" gives 3;
		/// VowelQuiz strings are all lowercase.
		/// </summary>
		private int CountVowels(string strText)
		{
				return strText.Count(c => c == 'a')
					+ strText.Count(c => c == 'e')
					+ strText.Count(c => c == 'i')
					+ strText.Count(c => c == 'o')
					+ strText.Count(c => c == 'u');
		}
		#endregion


		// adding two numbers

		public bool CheckTheAnswer()
		{
			// Compares with addend1 + addend2, the same value StartTheQuiz stores in sum.
			if (addend1 + addend2 == NumericUpDown1.Value)
			{
				return true;
			}
			return false;
		}

		// Under Mono, a NumericUpDown that has written back its own unchanged text takes the next
		// key typed as its own and does not parse it, so Value misses a one-key answer. OK reads
		// the box's text here, kept within Minimum and Maximum as the box does; text that is not
		// a number leaves Value as it is.
		internal static void ReadTypedText(NumericUpDown box)
		{
			decimal typed;
			if (decimal.TryParse(box.Text, out typed))
				box.Value = Math.Min(Math.Max(typed, box.Minimum), box.Maximum);
		}

		/// <summary>
		/// Next's upper bound is exclusive, so Level 1 addends are 65 to 999 and their sums 130 to
		/// 1998, which stays under the box's Maximum of 2000. At other levels the addends are 1 to
		/// 299 and 1 to 249.
		/// </summary>
		public void StartTheQuiz()
		{
			// create two random numbers to add, then show them in two labels
			if (Level == 1)
			{
				addend1 = randomizer.Next(65, 1000);
				addend2 = randomizer.Next(65, 1000);
			}
			else
			{
				addend1 = randomizer.Next(1, 300);
				addend2 = randomizer.Next(1, 250);
			}
			Label1.Text = addend1.ToString();
			Label3.Text = addend2.ToString();
			// Button1_Click grades against this stored sum.
			sum = addend1 + addend2;
			// The box is cleared so the previous answer does not carry over to the new sum.
			NumericUpDown1.Value = 0;
		}

		#region "counting vowels"
		/// <summary>
		/// Shows 20 random letters at Level 1 or 15 at other levels, and stores their vowel count
		/// in number for Button3_Click.
		/// </summary>
		public void VowelQuiz()
		{
			string alphabet = "abcdefghijklmnopqrstuvwxyz";
			System.Text.StringBuilder sb = new System.Text.StringBuilder();
			System.Random random = new System.Random();
			if (Level == 1)
			{
				for (int i = 1, loopTo = 20; i <= loopTo; i++)
				{
					// Next(0, 25) never returns 25, so the alphabet's last letter never appears.
					int letter = random.Next(0, 25);
					sb.Append(alphabet.Substring(letter, 1));
				}
				Label6.Text = sb.ToString();
				number = this.CountVowels(Label6.Text);
			}
			else
			{
				for (int i = 1, loopTo1 = 15; i <= loopTo1; i++)
				{
					int letter = random.Next(0, 25);
					sb.Append(alphabet.Substring(letter, 1));
				}
				Label6.Text = sb.ToString();
				number = this.CountVowels(Label6.Text);
			}
		}
		#endregion

		#region "hiding interface"
		/// <summary>
		/// Leaves only Start, About, Extend Time and the title bar showing; the round controls
		/// appear as each round begins.
		/// </summary>
		private void CSI_Load(object eventSender, EventArgs eventArgs)
		{
			Label1.Visible = false;
			Label2.Visible = false;
			Label3.Visible = false;
			Label4.Visible = false;
			NumericUpDown1.Visible = false;
			timeLabel.Visible = false;
			Panel1.Visible = false;
			Label10.Visible = false;
			Label9.Visible = false;
			Button4.Visible = false;
			Label7.Visible = false;
			Button6.Visible = false;
			NumericUpDown3.Visible = false;
			Button1.Visible = false;
			NumericUpDown2.Visible = false;
			Button3.Visible = false;
			Label5.Visible = false;
			Label6.Visible = false;
		}
		#endregion

		#region "start the test"
		private void Button2_Click(object eventSender, EventArgs eventArgs)
		{
			// A start after a timer ran out begins the test again: the earlier try's counters,
			// score and summary are cleared, and round 2 is stopped and hidden until round 1 ends.
			count1 = correct1 = wrong1 = offset = count2 = correct2 = wrong2 = offset2 = 0;
			Timer2.Stop();
			score = 0;
			sb.Clear();
			Label5.Visible = Label6.Visible = Button3.Visible = NumericUpDown2.Visible = false;
			Label1.Visible = true;
			Label2.Visible = true;
			Label3.Visible = true;
			// Extend Time is hidden once a test starts, and this form never shows it again.
			Button8.Visible = false;
			Label4.Visible = true;
			NumericUpDown1.Visible = true;
            // Level 0 slows round 3's flashing to 4 seconds; other levels keep the 2.5 seconds set
            // in the layout.
            if ( Level == 0) Timer3.Interval = 4000;
			Button1.Visible = true;
			timeLabel.Visible = true;
			this.StartTheQuiz();

			// For example, extend 30 gives 210 seconds.
			timeLeft = 180 + extend;
			timeLabel.Text = "Time Left: " + Conversions.ToString(timeLeft) + " seconds";
			Timer1.Start();
			// Button2 comes back through Animator1.Show when a timer runs out, so the test can be
			// restarted.
			Animator1.Hide(Button2, false);
		}
		#endregion

		#region "checking the time"
		/// <summary>
		/// Ticks once a second and counts timeLeft down. At zero it stops, reports how many answers
		/// were submitted, and brings Button2 back for a retry.
		/// </summary>
		private void Timer1_Tick(object eventSender, EventArgs eventArgs)
		{
			if (timeLeft > 0)
			{
				timeLeft -= 1;
				timeLabel.Text = "Time Left: " + Conversions.ToString(timeLeft) + " seconds";
			}
			else
			{

				Timer1.Stop();
				timeLabel.Text = "Time's up!";
				MessageBox.Show("You didn't finish in time. You attempted " + Conversions.ToString(count1) + " questions. If this is one of your first few times, it's fine - this happens to almost everyone. Just try again, or extend your time by around 30-60 seconds. Good try!", "Sorry!");
				Animator1.Show(Button2, false);
			}
		}
		#endregion

		#region "round one answers; at the end round two starts with its own timer"
		/// <summary>
		/// Level 1 has 20 sums, of which the first 19 clicks are graded before a new sum is drawn
		/// and the 20th ends round 1. Other levels have 10 sums, with 9 graded clicks and the 10th
		/// ending the round.
		/// </summary>
		private void Button1_Click(object eventSender, EventArgs eventArgs)
		{
			// The typed text is read first, so Value below holds the answer even in the Mono case
			// described above.
			ReadTypedText(NumericUpDown1);
			count1 += 1;
			if (Level == 1)
			{
				if (count1 <= 19)
				{
						if (NumericUpDown1.Value == sum) {
							correct1 += 1;
						} else {
							// The absolute miss is added, e.g. 802 given for 812 adds 10.
							offset = Convert.ToInt32(offset + Math.Abs(sum - NumericUpDown1.Value));
							wrong1 += 1;
						}
					this.StartTheQuiz();
				}
				else if (count1 == 20)
				{
					Timer1.Stop();

					#region "end of round one"
					// Worked example: 60 seconds left, 17 correct, 2 wrong missing by 30 in all,
					// and extend 0 give 60 + 85 - (3 + 4) = 138.
					score += timeLeft + 5 * correct1 - (offset / 10d + 2 * wrong1) - extend;
					#endregion

					Animator1.Hide(Label1, false);

					Animator1.Hide(Label2, false);
					Animator1.Hide(Label3, false);
					Animator1.Hide(Label4, false);
					Animator1.Hide(NumericUpDown1, false);
					Animator1.Hide(Button1, false);
					sb.AppendLine("Correct Answers in Round 1 = " + Conversions.ToString(correct1));
					sb.AppendLine("Wrong Answers in Round 1 = " + Conversions.ToString(wrong1));
					sb.AppendLine("CSI after Round 1: " + Conversions.ToString(score));
					Label5.Visible = true;
					Label6.Visible = true;
					Button3.Visible = true;
					NumericUpDown2.Visible = true;

					// Round 2 gets a fixed 150 seconds whatever extend is, counted down by Timer2
					// on the same timeLeft.
					timeLeft = 150;
					timeLabel.Text = "Time Left: 150 seconds";

					this.VowelQuiz();
					Timer2.Start();
				}
			}
			else if (count1 <= 9)
			{
					if (NumericUpDown1.Value == sum) {
						correct1 += 1;
					} else {
						offset = Convert.ToInt32(offset + Math.Abs(sum - NumericUpDown1.Value));
						wrong1 += 1;
					}
                this.StartTheQuiz();
			}
			else if (count1 == 10)
			{
				Timer1.Stop();

				#region "end of round one"
				score += timeLeft + 5 * correct1 - (offset / 10d + 2 * wrong1) - extend;
				#endregion

				Animator1.Hide(Label1, false);

				Animator1.Hide(Label2, false);
				Animator1.Hide(Label3, false);
				Animator1.Hide(Label4, false);
				Animator1.Hide(NumericUpDown1, false);
				Animator1.Hide(Button1, false);
				sb.AppendLine("Correct Answers in Round 1 = " + Conversions.ToString(correct1));
				sb.AppendLine("Wrong Answers in Round 1 = " + Conversions.ToString(wrong1));
				sb.AppendLine("CSI after Round 1: " + Conversions.ToString(score));
				Label5.Visible = true;
				Label6.Visible = true;
				Button3.Visible = true;
				NumericUpDown2.Visible = true;

				timeLeft = 150;
				timeLabel.Text = "Time Left: 150 seconds";

				this.VowelQuiz();
				Timer2.Start();
			}
		}
		#endregion

		#region "select the answer on enter"
		/// <summary>
		/// Selects the current value's digits so that typing replaces them, e.g. one character for
		/// 0.
		/// </summary>
		private void answer_Enter(object sender, EventArgs e)
		{
			NumericUpDown answerBox = sender as NumericUpDown;
			if (answerBox != null)
			{
				int length = answerBox.Value.ToString().Length;
				answerBox.Select(0, length);
			}
		}
		#endregion

		#region "select the answer on enter"
		/// <summary>
		/// Does the same as answer_Enter for the round 2 box.
		/// </summary>
		private void answer2_Enter(object sender, EventArgs e)
		{
			NumericUpDown answerBox = sender as NumericUpDown;
			if (answerBox != null)
			{
				int length = answerBox.Value.ToString().Length;
				answerBox.Select(0, length);
			}
		}
		#endregion

		#region "vowel quiz count and score"
		/// <summary>
		/// Round 2 has ten strings: the first nine clicks are graded before a new string is drawn,
		/// and the tenth ends the round.
		/// </summary>
		private void Button3_Click(object eventSender, EventArgs eventArgs)
		{
			ReadTypedText(NumericUpDown2);
			count2 += 1;
			if (count2 <= 9)
			{
					if (NumericUpDown2.Value == number) {
						correct2 += 1;
					} else {
						offset2 = Convert.ToInt32(offset2 + Math.Abs(number - NumericUpDown2.Value));
						wrong2 += 1;
					}
                this.VowelQuiz();
			}
			else if (count2 == 10)
			{
				Timer2.Stop();

				#region "end of round two"
				// Here the miss total is not divided by ten. For example, 40 seconds left, 8
				// correct and 2 wrong missing by 3 in all give 40 + 40 - (3 + 4) = 73.
				score += timeLeft + 5 * correct2 - (offset2 + 2 * wrong2);
				#endregion

				sb.AppendLine("");
				sb.AppendLine("Correct Answers in Round 2: " + Conversions.ToString(correct2));
				sb.AppendLine("Wrong Answers in Round 2: " + Conversions.ToString(wrong2));
				sb.AppendLine("CSI after Round 2: " + Conversions.ToString(score));
				// The round 3 prompt and Next are revealed; Button4 then shows the panel.
				Animator1.Show(Label7, false);
				Animator1.Show(Button4, false);
			}
		}
		#endregion

		#region "Round 2 timer"
		/// <summary>
		/// Same countdown as Timer1_Tick; on timeout it reports the score so far and brings Button2
		/// back.
		/// </summary>
		private void Timer2_Tick(object eventSender, EventArgs eventArgs)
		{
			if (timeLeft > 0)
			{
				timeLeft -= 1;
				timeLabel.Text = "Time Left: " + Conversions.ToString(timeLeft) + " seconds";
			}
			else
			{

				Timer2.Stop();
				timeLabel.Text = "Time's up!";
				MessageBox.Show("You didn't finish in time. Your CSI score is " + Conversions.ToString(score) + ". You might want to try again.", "Sorry!");
				Animator1.Show(Button2, false);
			}
		}
		#endregion

		#region "show round 3"
		private void Button4_Click(object eventSender, EventArgs eventArgs)
		{
			// Panel1 holds all the round 3 controls.
			Animator1.Show(Panel1, false);
		}
		#endregion

		#region "starting round 3"
		private void Button5_Click(object eventSender, EventArgs eventArgs)
		{
			Label9.Visible = true;
            Timer3.Start();
			// Disabling Start keeps Timer3 from being started a second time.
			Button5.Enabled = false;
		}
		#endregion

		#region "even number check"
		private bool IsEven(int a)
		{
			if ((a % 2) == 0)
			{
				return true;
			}
			return false;
		}
		#endregion

		#region "flashing the numbers of round 3 and counting the primes"
		/// <summary>
		/// At Level 1, count3 runs from 0 through 20, so 21 numbers are shown; other levels show 16
		/// numbers from 2 to 199. After the last number the timer stops and the answer box and OK
		/// are revealed.
		/// </summary>
		private void Timer3_Tick(object eventSender, EventArgs eventArgs)
		{

			if (Level == 1)
			{
				if (count3 <= 20)
				{
					Label9.Text = Conversions.ToString(randomizer.Next(11, 400));
					// Even draws are halved and read back through Val: 26 becomes 13, which counts
					// as prime, and 398 becomes 199.
					if (this.IsEven(Convert.ToInt32(Microsoft.VisualBasic.Conversion.Val(Label9.Text)))) Label9.Text = Conversions.ToString(Microsoft.VisualBasic.Conversion.Val(Label9.Text) / 2);
					if (this.IsPrime(Convert.ToInt64(Microsoft.VisualBasic.Conversion.Val(Label9.Text)))) primes += 1;
					count3 += 1;
				}
				else
				{
					Timer3.Stop();
					Animator1.Show(Button6, false);
					Animator1.Show(NumericUpDown3, false);
				}
			}
			else if (count3 <= 15)
			{
				Label9.Text = Conversions.ToString(randomizer.Next(2, 200));
                if (this.IsPrime(Convert.ToInt64(Microsoft.VisualBasic.Conversion.Val(Label9.Text)))) primes += 1;
				count3 += 1;
			}
			else
			{
				Timer3.Stop();
				Animator1.Show(Button6, false);
				Animator1.Show(NumericUpDown3, false);
			}
		}
		#endregion

		#region "calculating the final CSI score and showing it, plus we also show screenshot and badge"
		private void Button6_Click(object eventSender, EventArgs eventArgs)
		{
			int tier = default;
			ReadTypedText(NumericUpDown3);

			// With 5 primes, an answer of 5 adds 20, an answer of 3 adds 3/5 × 20 = 12, and an
			// answer of 7 subtracts 2/5 × 20 = 8.
			if (!(primes == 0))
			{
				if (NumericUpDown3.Value == primes)
				{
					score += 20;
				}
				else if (NumericUpDown3.Value < primes)
				{
					score += Convert.ToDouble(NumericUpDown3.Value) / primes * 20;
				}
				else
				{
					score -= Convert.ToDouble(NumericUpDown3.Value - primes) / primes * 20;
				}
			}
			else
			{
				// When no primes were shown, each prime claimed costs one point.
				score -= Convert.ToDouble(NumericUpDown3.Value);
			}
			sb.AppendLine("Primes: " + Conversions.ToString(primes));
			sb.AppendLine("Final CSI: " + Conversions.ToString(score));
			Label10.Visible = true;

			// The Badge form gets this form's Name in Label6, the score rounded to three places in
			// Label5, and the tier in Label4.
			My.MyProject.Forms.Badge.Label6.Text = this.Name;
			score = Math.Round(score, 3);
			My.MyProject.Forms.Badge.Label5.Text = score.ToString();
			// The badge tier is 0 below 100, 1 for 100 to 200, 2 above 200 up to 300, and 3 above
			// 300, so 300.5 gives 3.
			if (score >= 100 && score <= 200)
				tier = 1;
			else if (score > 200 && score <= 300)
				tier = 2;
			else if (score > 300)
				tier = 3;
			My.MyProject.Forms.Badge.Label4.Text = tier.ToString();
			My.MyProject.Forms.Badge.Show();

			// Label10 now shows the whole summary gathered since Start.
			Label10.Text = sb.ToString();
			// Each timer fires once: Timer4 after 1 second and Timer5 after 3 seconds.
			Timer4.Enabled = true;
			Timer5.Enabled = true;
			Button6.Enabled = false;
		}
		#endregion

		#region "show about"
		private void Button7_Click(object eventSender, EventArgs eventArgs)
		{
			My.MyProject.Forms.CSIAbout.Show();
		}
		#endregion

		/// <summary>
		/// Opens the TimeExtend form.
		/// </summary>
		private void Button8_Click(object eventSender, EventArgs eventArgs)
		{
			My.MyProject.Forms.TimeExtend.Show();
		}
		#region "screenshot"
		/// <summary>
		/// Shows the capture form once; any exception is ignored, and the timer is stopped either
		/// way so it never fires again.
		/// </summary>
		private void Timer4_Tick(object eventSender, EventArgs eventArgs)
		{
			try
			{
				Capture.Form1 capture = new Capture.Form1();
				capture.Show();
			}
			catch (Exception)
			{
			}
			Timer4.Stop();
		}
		#endregion

		#region "make badge and tell user"
		private void Timer5_Tick(object eventSender, EventArgs eventArgs)
		{
			// Stopped first, so it does not fire again while the message box below is open.
			Timer5.Stop();
			// The badge's buttons are revealed only now, after its labels were filled in
			// Button6_Click.
			My.MyProject.Forms.Badge.Button1.Visible = true;
			My.MyProject.Forms.Badge.Button2.Visible = true;
			try
			{
				var desk = My.MyProject.Computer.FileSystem.SpecialDirectories.Desktop;

				// The relative "score.png" resolves against the current directory, and any
				// existing Desktop copy is overwritten.
				File.Copy("score.png", desk + "\\score.png", true);
				MessageBox.Show("Your badge with your CSI score has been placed on your Desktop. The file is named score.png. Share this picture online and see if you beat your friends' scores!");

			}
			catch (Exception ex)
			{
				// The full exception text is shown first, then the path of the file that stayed in
				// the current directory.
				MessageBox.Show(ex.ToString());
				MessageBox.Show("Oops! There was some problem copying the file to your Desktop. Your CSI Badge is saved at: " + Directory.GetCurrentDirectory() + "\\score.png");
			}
		}
		#endregion

	}
}
