/*
 * Drives the shared CSI form through its rounds the way a user and the clock would. Clicks go
 * through PerformClick, answers are typed into the boxes' Text, timer ticks are forced through
 * Drive.Tick and message boxes are closed by Drive.CloseMessages. xUnit builds a new test object
 * for each test, so each test shows MyProject.Forms.CSI, and Dispose disposes every open form so
 * that the next test gets a new CSI. No message loop runs, so timers tick only when forced and the
 * clocks stay full. Expected scores are written as sums of their parts.
 */
using System;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using Xunit;

namespace CSI.Tests
{
	public class CSITests : IDisposable
	{
		// The running test, as the program starts it.
		readonly CSI csi = My.MyProject.Forms.CSI;

		public CSITests()
		{
			// PerformClick does nothing on a button that cannot be selected, and controls on a
			// form never shown are not visible, so every test's clicks depend on this Show.
			csi.Show();
		}

		public void Dispose()
		{
			// ToList copies the list first, because disposing a form takes it out of OpenForms
			// during the walk.
			foreach (var form in Application.OpenForms.Cast<Form>().ToList()) form.Dispose();
		}

		int Sum()
		{
			// Both addends are read as the form shows them; int.Parse throws if either label is
			// not a number.
			return int.Parse(csi.Label1.Text) + int.Parse(csi.Label3.Text);
		}

		// Answers round 1's sums, the wrong ones off by miss, typed into the box as the user does.
		void AnswerSums(int right, int wrong, int miss)
		{
			// Right answers come first and wrong ones after: AnswerSums(7, 2, 15) types seven
			// exact sums, then two sums that are each 15 too high.
			for (int i = 0; i < right + wrong; i++)
			{
				csi.NumericUpDown1.Text = (Sum() + (i < right ? 0 : miss)).ToString();
				csi.Button1.PerformClick();
			}
		}

		int Vowels()
		{
			// Only the lower-case a, e, i, o and u are counted, so an upper-case vowel is not.
			return csi.Label6.Text.Count(c => "aeiou".IndexOf(c) >= 0);
		}

		void FinishRoundOne()
		{
			// Ten presses end round 1 and start round 2, as StartTheTestAndAnswerRoundOne shows.
			csi.Button2.PerformClick();
			AnswerSums(10, 0, 0);
		}

		[Fact]
		public void StartTheTestAndAnswerRoundOne()
		{
			csi.Button2.PerformClick();
			Assert.False(csi.Button2.Visible);
			Assert.True(csi.Timer1.Enabled);
			// With no extra seconds set, round 1's clock starts at 180; compare 185 with five
			// extra seconds below.
			Assert.Equal("Time Left: 180 seconds", csi.timeLabel.Text);
			// At level 0 the addends stay within 1..299 and 1..249; level 1 raises both to
			// 65..999.
			Assert.InRange(csi.addend1, 1, 299);
			Assert.InRange(csi.addend2, 1, 249);
			AnswerSums(9, 0, 0);
			// Nine answers leave round 1 open. The tenth press ends it and is not scored: 180 + 9
			// * 5 = 225, which is the untouched 180 seconds plus five for each of nine right
			// answers.
			Assert.False(csi.Label6.Visible);
			csi.Button1.PerformClick();
			Assert.False(csi.Timer1.Enabled);
			Assert.Equal(180 + 9 * 5, csi.score);
			Assert.True(csi.Label6.Visible);
			Assert.True(csi.Timer2.Enabled);
			Assert.Equal("Time Left: 150 seconds", csi.timeLabel.Text);
		}

		[Fact]
		public void ExtendTimeSetsTheExtraSecondsAndTheHarderLevel()
		{
			csi.Button8.PerformClick();
			var extend = My.MyProject.Forms.TimeExtend;
			Assert.True(extend.Visible);
			extend.NumericUpDown1.Text = "5";
			extend.CheckBox1.Checked = true;
			extend.Button1.PerformClick();
			// Close disposes a form that was shown modelessly.
			Assert.True(extend.IsDisposed);
			Assert.Equal(5, csi.extend);
			Assert.Equal(1, csi.Level);

			csi.Button2.PerformClick();
			Assert.Equal("Time Left: 185 seconds", csi.timeLabel.Text);
			// At level 1 the round takes twenty presses: nineteen right answers, then a press that
			// ends it.
			for (int i = 0; i < 19; i++)
			{
				Assert.InRange(csi.addend1, 65, 999);
				Assert.InRange(csi.addend2, 65, 999);
				csi.NumericUpDown1.Text = Sum().ToString();
				csi.Button1.PerformClick();
			}
			Assert.False(csi.Label6.Visible);
			csi.Button1.PerformClick();
			Assert.True(csi.Label6.Visible);
			// Round 2's strings grow from 15 characters at level 0 to 20 at level 1.
			Assert.Equal(20, csi.Label6.Text.Length);
			// The five extra seconds lengthen the clock but are subtracted again from the score:
			// 185 + 95 - 5 = 275.
			Assert.Equal(185 + 19 * 5 - 5, csi.score);
		}

		[Fact]
		public void RoundTwoCountsTheVowels()
		{
			FinishRoundOne();
			double before = csi.score;
			Assert.Equal(15, csi.Label6.Text.Length);
			for (int i = 0; i < 10; i++)
			{
				csi.NumericUpDown2.Text = Vowels().ToString();
				csi.Button3.PerformClick();
			}
			Assert.False(csi.Timer2.Enabled);
			Assert.True(csi.Label7.Visible);
			Assert.True(csi.Button4.Visible);
			// As in round 1, ten presses score nine answers: the full 150 seconds plus 45.
			Assert.Equal(before + 150 + 9 * 5, csi.score);
		}

		[Fact]
		public void RoundThreeCountsTheFlashingPrimes()
		{
			// Showing these directly lets Button4's click act without playing rounds 1 and 2.
			csi.Label7.Visible = csi.Button4.Visible = true;
			csi.Button4.PerformClick();
			Assert.True(csi.Panel1.Visible);
			csi.Button5.PerformClick();
			Assert.False(csi.Button5.Enabled);
			Assert.True(csi.Timer3.Enabled);
			int primes = 0;
			// Sixteen forced ticks each show one number in 2..199, and IsPrime counts the primes
			// that the user should report.
			for (int i = 0; i < 16; i++)
			{
				Drive.Tick(csi.Timer3);
				int shown = int.Parse(csi.Label9.Text);
				Assert.InRange(shown, 2, 199);
				if (csi.IsPrime(shown)) primes++;
			}
			Assert.False(csi.Button6.Visible);
			// The seventeenth tick stops Timer3, and only then does the answer button appear.
			Drive.Tick(csi.Timer3);
			Assert.False(csi.Timer3.Enabled);
			Assert.True(csi.Button6.Visible);
			csi.NumericUpDown3.Text = primes.ToString();
			double before = csi.score;
			csi.Button6.PerformClick();
			// A right count adds 20; when no prime was shown, the score stays as it was.
			Assert.Equal(before + (primes == 0 ? 0 : 20), csi.score);
		}

		[Fact]
		public void FinalScoreShowsTheBadgeAndPutsItsPictureOnTheDesktop()
		{
			// CreateDirectory does nothing when the folder exists, and both old pictures are
			// deleted so the checks below can pass only on files made by this run.
			var desktop = My.MyProject.Computer.FileSystem.SpecialDirectories.Desktop;
			Directory.CreateDirectory(desktop);
			File.Delete("score.png");
			File.Delete(Path.Combine(desktop, "score.png"));

			// 250.5 falls in tier 2; with no primes and an answer of 0, round 3 leaves the score
			// unchanged.
			Assert.Equal("2", FinalScore(250.5, 0, 0));
			var badge = My.MyProject.Forms.Badge;
			Assert.True(badge.Visible);
			Assert.Equal("CSI", badge.Label6.Text);
			Assert.Equal("250.5", badge.Label5.Text);
			Assert.False(badge.Button1.Visible);

			Assert.True(csi.Timer4.Enabled);
			// This pumps messages so the badge is drawn on screen before Timer4 copies its pixels
			// from there.
			Drive.Paint();
			Drive.Tick(csi.Timer4);
			Assert.False(csi.Timer4.Enabled);
			using (var picture = new System.Drawing.Bitmap("score.png"))
				Assert.Equal(badge.Size, picture.Size);

			// Timer5 shows a message, puts score.png on the Desktop and reveals both badge
			// buttons.
			var said = Drive.CloseMessages(() => Drive.Tick(csi.Timer5));
			Assert.StartsWith(": Your badge with your CSI score has been placed on your Desktop.", said);
			Assert.True(File.Exists(Path.Combine(desktop, "score.png")));
			Assert.True(badge.Button1.Visible);
			Assert.True(badge.Button2.Visible);
			badge.Button1.PerformClick();
			Assert.True(badge.IsDisposed);
		}

		[Fact]
		public void TimeRunningOutSaysSoAndBringsTheStartButtonBack()
		{
			csi.Button2.PerformClick();
			// Three answers that are each 20 too high, so the message counts 3 attempts.
			AnswerSums(0, 3, 20);
			// Setting timeLeft to 0 makes the next forced tick end round 1 without waiting out the
			// clock.
			csi.timeLeft = 0;
			var said = Drive.CloseMessages(() => Drive.Tick(csi.Timer1));
			Assert.StartsWith("Sorry!: You didn't finish in time. You attempted 3 questions.", said);
			Assert.Equal("Time's up!", csi.timeLabel.Text);
			Assert.False(csi.Timer1.Enabled);
			Assert.True(csi.Button2.Visible);

			// Round 1 can still be finished after its time ran out, which starts round 2's clock.
			AnswerSums(7, 0, 0);
			Assert.True(csi.Timer2.Enabled);
			// Start again begins a fresh test: round 2 is stopped and hidden, and round 1 takes
			// ten answers and scores only these.
			csi.Button2.PerformClick();
			Assert.False(csi.Timer2.Enabled);
			Assert.False(csi.Label6.Visible);
			AnswerSums(10, 0, 0);
			Assert.Equal(180 + 9 * 5, csi.score);
			// So does Start after round 2's time ran out.
			for (int i = 0; i < 4; i++) csi.Button3.PerformClick();
			csi.timeLeft = 0;
			Drive.CloseMessages(() => Drive.Tick(csi.Timer2));
			csi.Button2.PerformClick();
			Assert.False(csi.Label6.Visible);
			AnswerSums(10, 0, 0);
			for (int i = 0; i < 9; i++)
			{
				csi.NumericUpDown2.Text = Vowels().ToString();
				csi.Button3.PerformClick();
			}
			Assert.True(csi.Timer2.Enabled);
			csi.Button3.PerformClick();
			// Only the last run's rounds count: 180 + 45 + 150 + 45 = 420.
			Assert.Equal(180 + 9 * 5 + 150 + 9 * 5, csi.score);
		}

		[Fact]
		public void AboutThisTest()
		{
			// Button7 opens the rules dialog, and its OK closes and disposes it.
			csi.Button7.PerformClick();
			var about = My.MyProject.Forms.CSIAbout;
			Assert.True(about.Visible);
			Assert.Equal("About this Test", about.Text);
			about.Button1.PerformClick();
			Assert.True(about.IsDisposed);
		}

		[Fact]
		public void IsPrime()
		{
			Assert.All(new long[] { 2, 3, 97, 199 }, n => Assert.True(csi.IsPrime(n)));
			// 0, squares and products such as 91 = 7 * 13 are not prime; 2 and 199 are the ends of
			// round 3's range.
			Assert.All(new long[] { 0, 4, 9, 25, 91, 198 }, n => Assert.False(csi.IsPrime(n)));
		}

		[Fact]
		public void VowelCount()
		{
			// CountVowels is private, so Drive.Call reaches it; "education" holds e, u, a, i and
			// o.
			Assert.Equal(5, Drive.Call(csi, "CountVowels", "education"));
			Assert.Equal(0, Drive.Call(csi, "CountVowels", "rhythm"));
		}

		[Fact]
		public void RoundOneScore()
		{
			// Here the ten extra seconds only cost score, because timeLeft is set to 60 outright.
			csi.extend = 10;
			csi.Button2.PerformClick();
			AnswerSums(7, 2, 15);
			csi.timeLeft = 60;
			csi.Button1.PerformClick();
			// The tenth press is counted in neither field: 7 + 2 = 9.
			Assert.Equal(7, csi.correct1);
			Assert.Equal(2, csi.wrong1);
			// 60 s left + 5 per right answer - (a tenth of the 30 missed + 2 per wrong) - extend
			Assert.Equal(60 + 35 - (3 + 4) - 10, csi.score);
		}

		[Fact]
		public void RoundTwoScore()
		{
			FinishRoundOne();
			double before = csi.score;
			for (int i = 0; i < 9; i++)
			{
				// Eight exact counts, then one that is 3 too high; unlike round 1, round 2 takes
				// off the whole 3 rather than a tenth.
				csi.NumericUpDown2.Text = (Vowels() + (i < 8 ? 0 : 3)).ToString();
				csi.Button3.PerformClick();
			}
			csi.timeLeft = 100;
			// The tenth press, with 100 seconds left, ends round 2.
			csi.Button3.PerformClick();
			// 100 s left + 5 per right answer - (the full 3 missed + 2 per wrong)
			Assert.Equal(before + 100 + 40 - (3 + 2), csi.score);
		}

		// The final score and badge tier from a score before round 3, its primes and the answer.
		string FinalScore(double score, int primes, int answer)
		{
			// This sets the state that round 3 would leave, and the controls are made visible and
			// enabled so that Button6's PerformClick acts.
			csi.score = score;
			Drive.Set(csi, "primes", primes);
			csi.Panel1.Visible = csi.Button6.Visible = csi.NumericUpDown3.Visible = true;
			csi.Button6.Enabled = true;
			csi.NumericUpDown3.Text = answer.ToString();
			csi.Button6.PerformClick();
			return My.MyProject.Forms.Badge.Label4.Text;
		}

		[Fact]
		public void RoundThreeSharesAndTheZeroPrimeRound()
		{
			FinalScore(100, 4, 4);
			// An exact answer adds 20, one short adds 15, two over takes off 10, and with no
			// primes an answer of 2 costs 2.
			Assert.Equal(120, csi.score);
			FinalScore(100, 4, 3);
			Assert.Equal(115, csi.score);
			FinalScore(100, 4, 6);
			Assert.Equal(90, csi.score);
			FinalScore(100, 0, 2);
			Assert.Equal(98, csi.score);
		}

		[Fact]
		public void BadgeTiersAtTheirBoundaries()
		{
			// Tier 0 is below 100, tier 1 runs from 100 up to 200, tier 2 is above 200 up to 300,
			// and tier 3 is above 300.
			Assert.Equal("0", FinalScore(99.999, 0, 0));
			Assert.Equal("1", FinalScore(100, 0, 0));
			Assert.Equal("1", FinalScore(200, 0, 0));
			Assert.Equal("2", FinalScore(200.001, 0, 0));
			Assert.Equal("2", FinalScore(300, 0, 0));
			Assert.Equal("3", FinalScore(300.5, 0, 0));
		}
	}
}
