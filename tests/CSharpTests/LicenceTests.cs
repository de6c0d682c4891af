/*
 * Runs the controls in two hosts. At run time they sit on the Notices form, where each one raises
 * an evaluation message box that Notices closes and counts. At design time they sit on a
 * DesignSurface, where the gauge's designer is driven through its non-public mouse-drag methods by
 * reflection. Place adds each gauge both to the host container and to the root form's controls.
 */
using System;
using System.ComponentModel.Design;
using System.Drawing;
using System.Reflection;
using System.Windows.Forms;
using Comrade.FreeShapeGauge;
using Xunit;

namespace CSharpTests {
	public class LicenceTests {
		[Fact]
		public void EvaluationNoticeShowsAtRunTimeAndControlWorksAfterOk() {
			using(var n = new Notices()) {
				var slider = n.Show(new FreeShapeSlider());
				n.Show(new FreeShapeGauge());
				n.Show(new FreeShapeDial());
				n.Show(new FreeShapeJogDial());
				// Four controls shown give four notices, and Up still steps the slider to 1 once
				// they are acknowledged.
				Assert.Equal(4, n.Count);
				slider.Up();
				Assert.Equal(1m, slider.Value);
			}
		}

		/// <summary>
		/// Loading a Form as root gives a host whose RootComponent is that form, which Place casts
		/// to Form.
		/// </summary>
		static IDesignerHost NewHost() {
			var surface = new DesignSurface();
			surface.BeginLoad(typeof(Form));
			return (IDesignerHost) surface.GetService(typeof(IDesignerHost));
		}

		/// <summary>
		/// Begin and move take screen coordinates, so control points go through PointToScreen;
		/// OnMouseDragEnd takes a single bool, passed as false.
		/// </summary>
		static void Drag(IDesignerHost host, FreeShapeGauge gauge, Point from, Point to) {
			object designer = host.GetDesigner(gauge);
			Call(designer, "OnMouseDragBegin", gauge.PointToScreen(from));
			Call(designer, "OnMouseDragMove", gauge.PointToScreen(to));
			designer.GetType().GetMethod("OnMouseDragEnd", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(designer, new object[] { false });
		}

		/// <summary>
		/// Finds a non-public instance method by name and invokes it with X and Y as two ints; an
		/// unknown name leaves GetMethod null and the call throws.
		/// </summary>
		static void Call(object designer, string method, Point p) {
			designer.GetType().GetMethod(method, BindingFlags.Instance | BindingFlags.NonPublic).Invoke(designer, new object[] { p.X, p.Y });
		}

		static FreeShapeGauge Place(IDesignerHost host, GaugeStyle style) {
			var gauge = new FreeShapeGauge { Size = new Size(100, 100), GaugeStyle = style, Pivot = new Point(50, 50) };
			host.Container.Add(gauge);
			((Form) host.RootComponent).Controls.Add(gauge);
			return gauge;
		}

		[Fact]
		public void DesignerMovesPivotAndDragsScreenLimits() {
			IDesignerHost host = NewHost();
			FreeShapeGauge circular = Place(host, GaugeStyle.Circular);
			// With ScreenDesign Pivot, the pivot lands on the drop point (30,40), not on (70,70),
			// which shifting (50,50) by the 20,20 drag would give.
			circular.ScreenDesign = ScreenDesign.Pivot;
			Drag(host, circular, new Point(10, 20), new Point(30, 40));
			Assert.Equal(new Point(30, 40), circular.Pivot);
			circular.Pivot = new Point(50, 50);
			// Limits are read as angles around pivot (50,50): from (90,50) on the right, a drop
			// straight below at (50,90) gives 90 and straight above at (50,10) gives -90, so
			// angles grow clockwise on screen.
			circular.ScreenDesign = ScreenDesign.ScreenMaximum;
			Drag(host, circular, new Point(90, 50), new Point(50, 90));
			Assert.Equal(90f, circular.ScreenMaximum);
			circular.ScreenDesign = ScreenDesign.ScreenMinimum;
			Drag(host, circular, new Point(90, 50), new Point(50, 10));
			Assert.Equal(-90f, circular.ScreenMinimum);

			// Straight styles take the drag distance along their axis: 30 pixels right gives
			// ScreenMaximum 30, and 30 pixels up gives the vertical ScreenMinimum 30.
			FreeShapeGauge horizontal = Place(host, GaugeStyle.Horizontal);
			horizontal.ScreenDesign = ScreenDesign.ScreenMaximum;
			Drag(host, horizontal, new Point(10, 5), new Point(40, 5));
			Assert.Equal(30f, horizontal.ScreenMaximum);
			FreeShapeGauge vertical = Place(host, GaugeStyle.Vertical);
			vertical.ScreenDesign = ScreenDesign.ScreenMinimum;
			Drag(host, vertical, new Point(5, 80), new Point(5, 50));
			Assert.Equal(30f, vertical.ScreenMinimum);

			// The Base style ignores the pivot drag, so Pivot stays at (50,50).
			FreeShapeGauge plain = Place(host, GaugeStyle.Base);
			plain.ScreenDesign = ScreenDesign.Pivot;
			Drag(host, plain, new Point(10, 20), new Point(30, 40));
			Assert.Equal(new Point(50, 50), plain.Pivot);
		}

		/// <summary>
		/// Components made through CreateComponent, unlike those built with new in Place, throw on
		/// their first Size set; ThrowsAny accepts any exception type.
		/// </summary>
		[Fact]
		public void DesignTimeRefusesControlWithoutLicenceKey() {
			IDesignerHost host = NewHost();
			var gauge = (FreeShapeGauge) host.CreateComponent(typeof(FreeShapeGauge));
			Assert.ThrowsAny<Exception>(() => gauge.Size = new Size(50, 50));
			var slider = (FreeShapeSlider) host.CreateComponent(typeof(FreeShapeSlider));
			Assert.ThrowsAny<Exception>(() => slider.Size = new Size(50, 50));
		}
	}
}
