using System;
using System.Drawing;
using System.Reflection;
using System.Windows.Forms;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace JalveVex.Windows.Forms.Magnetic.Tests
{
	/// <summary>
	/// Creates controls behind the About box: while it is open, a timer presses its OK button
	/// (the form's AcceptButton) as a user would.
	/// </summary>
	static class Nag
	{
		public static int Seen;

		public static T Behind<T>(Func<T> create)
		{
			Timer timer = new Timer { Interval = 200 };
			timer.Tick += delegate
			{
				foreach (Form f in Application.OpenForms)
					if (f.GetType().Name == "AboutForm" && f.Visible)
					{
						Seen++;
						f.AcceptButton.PerformClick();
						break;
					}
			};
			timer.Start();
			try { return create(); }
			finally { timer.Dispose(); }
		}

		public static void Call(Control c, string method, EventArgs e)
		{
			c.GetType().GetMethod(method, BindingFlags.Instance | BindingFlags.NonPublic, null,
				new[] { e.GetType() }, null).Invoke(c, new object[] { e });
		}

		public static void Click(Control c, int x, int y, MouseButtons button = MouseButtons.Left)
		{
			Call(c, "OnMouseDown", new MouseEventArgs(button, 1, x, y, 0));
			Call(c, "OnMouseUp", new MouseEventArgs(button, 1, x, y, 0));
		}

		public static Bitmap Paint(Control c)
		{
			Bitmap b = new Bitmap(c.Width, c.Height);
			using (Graphics g = Graphics.FromImage(b))
			{
				g.Clear(Color.White);
				Call(c, "OnPaint", new PaintEventArgs(g, c.ClientRectangle));
			}
			return b;
		}

		public static int Drawn(Control c) => Count(Paint(c), p => p.ToArgb() != Color.White.ToArgb());

		public static int Count(Bitmap b, Func<Color, bool> match)
		{
			int n = 0;
			for (int x = 0; x < b.Width; x++)
				for (int y = 0; y < b.Height; y++)
					if (match(b.GetPixel(x, y))) n++;
			return n;
		}
	}
}
