using System;
using System.Drawing;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace CSharpTests {
	/// <summary>
	/// Acknowledges the evaluation notice as a user would: a timer presses OK on each message box
	/// that opens, and counts them.
	/// </summary>
	sealed class Notices : IDisposable {
		readonly System.Windows.Forms.Timer timer = new System.Windows.Forms.Timer { Interval = 50 };
		readonly Form form = new Form();
		public int Count;
		public Notices() {
			timer.Tick += delegate {
				foreach(Form open in Application.OpenForms) {
					if(open.Modal && open.GetType().Name == "MessageBoxForm") {
						++Count;
						open.Close();
						break;
					}
				}
			};
			timer.Start();
		}
		/// <summary>Shows the controls on a window, which creates them.</summary>
		public T Show<T>(T control) where T : Control {
			form.Controls.Add(control);
			form.Show();
			control.CreateControl();
			return control;
		}
		public void Dispose() {
			timer.Dispose();
			form.Dispose();
		}
		/// <summary>Calls a protected event method of a control, as the window system would.</summary>
		public static void Raise(Control control, string method, EventArgs e) {
			control.GetType().GetMethod(method, BindingFlags.Instance | BindingFlags.NonPublic, null, new[] { e.GetType() }, null).Invoke(control, new object[] { e });
		}
		public static void Mouse(Control control, string method, int x, int y, int delta = 0) {
			Raise(control, method, new MouseEventArgs(MouseButtons.Left, 1, x, y, delta));
		}
		/// <summary>Paints the control into a bitmap through its OnPaint.</summary>
		public static Bitmap Paint(Control control) {
			var bmp = new Bitmap(control.Width, control.Height);
			using(Graphics gr = Graphics.FromImage(bmp)) {
				Raise(control, "OnPaint", new PaintEventArgs(gr, control.ClientRectangle));
			}
			return bmp;
		}
		/// <summary>Runs the message loop until the condition holds or two seconds pass.</summary>
		public static bool Pump(Func<bool> until) {
			for(int i = 0; i < 200 && !until(); ++i) {
				Application.DoEvents();
				Thread.Sleep(10);
			}
			return until();
		}
		/// <summary>A bitmap, transparent but for one opaque red rectangle.</summary>
		public static Bitmap Picture(int width, int height, Rectangle red) {
			var bmp = new Bitmap(width, height);
			using(Graphics gr = Graphics.FromImage(bmp)) {
				gr.FillRectangle(Brushes.Red, red);
			}
			return bmp;
		}
		public static bool IsRed(Bitmap bmp, int x, int y) {
			return bmp.GetPixel(x, y).ToArgb() == Color.Red.ToArgb();
		}
	}
}
