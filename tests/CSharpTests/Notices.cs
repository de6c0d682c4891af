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
		readonly System.Windows.Forms.Timer timer = new System.Windows.Forms.Timer { Interval = 10 };
		readonly Form form = new Form();
		public int Count;
		Action<Form> onShown;
		public Notices() {
			timer.Tick += delegate {
				foreach(Form open in Application.OpenForms) {
					if(open.Modal && open.GetType().Name == "MessageBoxForm") {
						++Count;
						open.Close();
						return;
					}
				}
				foreach(Form open in Application.OpenForms) {
					if(onShown != null && open != form && open.Visible && open.Created) {
						Action<Form> check = onShown;
						onShown = null;
						check(open);
						open.Close();
						return;
					}
				}
			};
			timer.Start();
		}
		/// <summary>Runs a program from its Main; once its window is open, checks it and closes it.</summary>
		public void Start(Action main, Action<Form> check) {
			onShown = check;
			main();
			Assert.Null(onShown);
		}
		/// <summary>A part of a program's form, by its name in the designer code.</summary>
		public static T Part<T>(object form, string name) {
			return (T) form.GetType().GetField(name, BindingFlags.Instance | BindingFlags.NonPublic).GetValue(form);
		}
		/// <summary>Ticks a timer of the form within one second of the clock, and returns that time.</summary>
		public static DateTime Tick(System.Windows.Forms.Timer timer) {
			DateTime before;
			do {
				before = DateTime.Now;
				typeof(System.Windows.Forms.Timer).GetMethod("OnTick", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(timer, new object[] { EventArgs.Empty });
			} while(DateTime.Now.Second != before.Second);
			return before;
		}
		/// <summary>Shows the controls on a window, which creates them.</summary>
		public T Show<T>(T control) where T : Control {
			form.Controls.Add(control);
			form.Show();
			return control;
		}
		/// <summary>Shows a program's form as its program does.</summary>
		public Form Open(Form program) {
			opened = program;
			program.Show();
			return program;
		}
		Form opened;
		public void Dispose() {
			timer.Dispose();
			form.Dispose();
			if(opened != null) opened.Dispose();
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
