using System;
using System.Windows.Forms;
using Microsoft.VisualBasic.Devices;

namespace CSI.My
{
	// What Visual Basic's My namespace gives a program: its forms' default instances and the
	// computer.
	internal static class MyProject
	{
		internal static readonly Computer Computer = new Computer();
		internal static readonly MyForms Forms = new MyForms();

		[STAThread]
		static void Main()
		{
			Application.EnableVisualStyles();
			Application.Run(Forms.CSI);
		}

		internal sealed class MyForms
		{
			private global::CSI.Badge badge;
			private global::CSI.CSI csi;
			private global::CSI.CSIAbout csiAbout;
			private global::CSI.TimeExtend timeExtend;

			public global::CSI.Badge Badge { get { return Instance(ref badge); } }
			public global::CSI.CSI CSI { get { return Instance(ref csi); } }
			public global::CSI.CSIAbout CSIAbout { get { return Instance(ref csiAbout); } }
			public global::CSI.TimeExtend TimeExtend { get { return Instance(ref timeExtend); } }

			// A new form when there is none or it was disposed.
			private static T Instance<T>(ref T form) where T : Form, new()
			{
				if (form == null || form.IsDisposed) form = new T();
				return form;
			}
		}
	}
}
