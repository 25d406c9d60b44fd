using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;

namespace CSI.Tests
{
	// Test helper: what the clock and the user's hand do to a form.
	static class Drive
	{
		const BindingFlags Hidden = BindingFlags.NonPublic | BindingFlags.Instance;

		// One tick of a timer, as its interval passing gives.
		public static void Tick(Timer timer)
		{
			typeof(Timer).GetMethod("OnTick", Hidden).Invoke(timer, new object[] { EventArgs.Empty });
		}

		// Lets the forms just shown paint themselves on the screen.
		public static void Paint()
		{
			for (int i = 0; i < 10; i++)
			{
				Application.DoEvents();
				System.Threading.Thread.Sleep(50);
			}
		}

		public static void Set(object target, string field, object value)
		{
			target.GetType().GetField(field, Hidden).SetValue(target, value);
		}

		public static object Call(object target, string method, params object[] args)
		{
			return target.GetType().GetMethod(method, Hidden).Invoke(target, args);
		}

		// Runs an action, closes every message box it shows, and returns their captions and texts.
		public static string CloseMessages(Action action)
		{
			var shown = new List<string>();
			var timer = new Timer { Interval = 100 };
			timer.Tick += (sender, e) =>
			{
				var box = Application.OpenForms.Cast<Form>().FirstOrDefault(f => f.Modal);
				if (box == null) return;
				shown.Add(box.Text + ": " + box.GetType().GetField("msgbox_text", Hidden).GetValue(box));
				box.Close();
			};
			timer.Start();
			action();
			timer.Dispose();
			return string.Join("\n", shown);
		}
	}
}
