/*
 * Tests drive FreeShapeDial and FreeShapeJogDial by invoking their input handler methods by name,
 * then check Value, the ValueChanged count and the Turn angles. Tests that need a laid-out control
 * create it inside a Notices scope that is disposed when the test ends.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Comrade.FreeShapeGauge;
using Xunit;
using static CSharpTests.Notices;

namespace CSharpTests {
	public class DialTests {
		/// <summary>
		/// The rectangle passed to Picture covers x 50 to 100 and y 45 to 55, which holds (90, 50)
		/// but not (10, 10), the two press points the tests use.
		/// </summary>
		static FreeShapeDial NewDial(Notices n) {
			return n.Show(new FreeShapeDial { Size = new Size(100, 100), Pivot = new Point(50, 50), ScreenMaximum = 180, NormalImage = Picture(100, 100, new Rectangle(50, 45, 50, 10)) });
		}

		[Fact]
		public void DialDragOnPointerWheelAndKeysChangeValue() {
			using(var n = new Notices()) {
				FreeShapeDial dial = NewDial(n);
				int changes = 0;
				dial.ValueChanged += delegate { ++changes; };
				// The drag from (90, 50) to (50, 90) is a quarter turn around the pivot, and the
				// test expects 50 with one ValueChanged for the whole drag.
				Mouse(dial, "OnMouseMove", 90, 50);
				Mouse(dial, "OnMouseDown", 90, 50);
				Mouse(dial, "OnMouseMove", 50, 90);
				Mouse(dial, "OnMouseUp", 50, 90);
				Assert.Equal(50m, dial.Value);
				Assert.Equal(1, changes);

				Mouse(dial, "OnMouseWheel", 0, 0, 120);
				Assert.Equal(51m, dial.Value);
				Mouse(dial, "OnMouseWheel", 0, 0, -120);
				Assert.Equal(50m, dial.Value);

				// Holding Add is checked by waiting through Pump rather than once, since the value
				// must keep rising to at least 53.
				Raise(dial, "OnKeyDown", new KeyEventArgs(Keys.Add));
				Assert.True(Pump(() => dial.Value >= 53m));
				Raise(dial, "OnKeyUp", new KeyEventArgs(Keys.Add));
				decimal stopped = dial.Value;
				Raise(dial, "OnKeyDown", new KeyEventArgs(Keys.Subtract));
				Assert.True(Pump(() => dial.Value < stopped));
				Raise(dial, "OnKeyUp", new KeyEventArgs(Keys.Subtract));

				dial.Resolution = 10;
				dial.Value = 0;
				dial.Up();
				Assert.Equal(10m, dial.Value);
				// Setting Minimum above Maximum is expected to leave Value at the new Maximum of
				// 50.
				dial.Minimum = 80;
				dial.Maximum = 50;
				Assert.Equal(50m, dial.Value);
			}
		}

		[Fact]
		public void PressOffThePointerDoesNotDrag() {
			using(var n = new Notices()) {
				FreeShapeDial dial = NewDial(n);
				Mouse(dial, "OnMouseMove", 10, 10);
				Mouse(dial, "OnMouseDown", 10, 10);
				Mouse(dial, "OnMouseMove", 50, 90);
				Assert.Equal(0m, dial.Value);
			}
		}

		[Fact]
		public void JogDialDragTurnsValueAndReportsTurn() {
			using(var n = new Notices()) {
				var jog = n.Show(new FreeShapeJogDial { Size = new Size(100, 100), Pivot = new Point(50, 50), NormalImage = Picture(100, 100, new Rectangle(0, 0, 100, 100)) });
				float turned = 0;
				jog.Turn += (sender, te) => turned += te.Angle;
				// Dragging from the top through the right, bottom and left is three quarter turns.
				// The values 90, -180 and -90 show the wrap, while turned adds up to 270.
				Mouse(jog, "OnMouseMove", 50, 10);
				Mouse(jog, "OnMouseDown", 50, 10);
				Mouse(jog, "OnMouseMove", 90, 50);
				Assert.Equal(90f, jog.Value);
				Mouse(jog, "OnMouseMove", 50, 90);
				Assert.Equal(-180f, jog.Value);
				Mouse(jog, "OnMouseMove", 10, 50);
				Mouse(jog, "OnMouseUp", 10, 50);
				Assert.Equal(-90f, jog.Value);
				Assert.Equal(270f, turned);

				Raise(jog, "OnKeyDown", new KeyEventArgs(Keys.Add));
				Assert.True(Pump(() => jog.Value != -90f));
				// After focus is lost the value must stop changing.
				Raise(jog, "OnLostFocus", EventArgs.Empty);
				float stopped = jog.Value;
				Assert.False(Pump(() => jog.Value != stopped));
			}
		}

		[Fact]
		public void JogDialStepsByIncrementAcrossTheWrap() {
			// 178 plus the increment of 5 gives 183, which wraps to -177; 370 wraps to 10.
			var jog = new FreeShapeJogDial { Increment = 5, Value = 178 };
			float turned = 0;
			jog.Turn += (sender, te) => turned = te.Angle;
			jog.Up();
			Assert.Equal(-177f, jog.Value);
			Assert.Equal(5f, turned);
			jog.Down();
			Assert.Equal(178f, jog.Value);
			Assert.Equal(-5f, turned);
			jog.Value = 370;
			Assert.Equal(10f, jog.Value);
			// With Resolution 10 and Increment 5, one Up from 0 gives 10 and two Downs give -10.
			jog.Resolution = 10;
			jog.Value = 0;
			jog.Up();
			Assert.Equal(10f, jog.Value);
			jog.Down();
			jog.Down();
			Assert.Equal(-10f, jog.Value);
		}

		[Fact]
		public void BiaxialChangesHowTheKnobIsDrawn() {
			using(var n = new Notices()) {
				// At Value 45, toggling Biaxial must change at least one pixel's redness.
				var jog = n.Show(new FreeShapeJogDial { Size = new Size(100, 100), Pivot = new Point(50, 50), Value = 45 });
				jog.NormalImage = Picture(100, 100, new Rectangle(40, 5, 20, 10));
				Bitmap plain = Paint(jog);
				jog.Biaxial = true;
				Bitmap biaxial = Paint(jog);
				bool differ = false;
				for(int x = 0; x < 100; ++x)
					for(int y = 0; y < 100; ++y)
						differ |= IsRed(plain, x, y) != IsRed(biaxial, x, y);
				Assert.True(differ);
			}
		}
	}
}
