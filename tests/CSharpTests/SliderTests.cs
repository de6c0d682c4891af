/*
 * Drives FreeShapeSlider through raised mouse, key, wheel and focus events and checks Value and
 * ValueChanged. NewSlider builds a 220-pixel track with a 20-pixel blank button image at each end
 * and a 10-pixel thumb, and shows it on the Notices form before use. Held buttons and keys keep
 * stepping, so those tests Pump until the value has moved, then check that mouse-up or lost focus
 * stops it.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Comrade.FreeShapeGauge;
using Xunit;
using static CSharpTests.Notices;

namespace CSharpTests {
	public class SliderTests {
		static FreeShapeSlider NewSlider(Notices n, Orientation orientation) {
			bool horizontal = orientation == Orientation.Horizontal;
			var slider = new FreeShapeSlider {
				Orientation = orientation,
				Size = horizontal ? new Size(220, 20) : new Size(20, 220),
				NormalUpButtonImage = new Bitmap(20, 20),
				NormalDownButtonImage = new Bitmap(20, 20),
				NormalSliderImage = horizontal ? new Bitmap(10, 20) : new Bitmap(20, 10),
			};
			return n.Show(slider);
		}

		[Fact]
		public void HorizontalSliderStepsByButtonsAndMovesByTrackClickAndDrag() {
			using(var n = new Notices()) {
				FreeShapeSlider slider = NewSlider(n, Orientation.Horizontal);
				int changes = 0;
				slider.ValueChanged += delegate { ++changes; };
				// A track click at x 110, the middle of 220, jumps to 50; dragging with the button
				// still down to 195 reaches 100, and to 0 gives 0, three changes counted.
				Mouse(slider, "OnMouseDown", 110, 10);
				Assert.Equal(50m, slider.Value);
				Mouse(slider, "OnMouseMove", 195, 10);
				Assert.Equal(100m, slider.Value);
				Mouse(slider, "OnMouseMove", 0, 10);
				Mouse(slider, "OnMouseUp", 0, 10);
				Assert.Equal(0m, slider.Value);
				Assert.Equal(3, changes);

				// Holding the right button at x 210 keeps stepping until at least 2; after
				// mouse-up a further Pump runs its full two seconds without movement, and the left
				// button at x 10 steps back down.
				Mouse(slider, "OnMouseDown", 210, 10);
				Assert.True(Pump(() => slider.Value >= 2m));
				Mouse(slider, "OnMouseUp", 210, 10);
				decimal stopped = slider.Value;
				Pump(() => slider.Value > stopped);
				Assert.Equal(stopped, slider.Value);
				Mouse(slider, "OnMouseDown", 10, 10);
				Assert.True(Pump(() => slider.Value < stopped));
				Mouse(slider, "OnMouseUp", 10, 10);

				// At width 50 the two 20-pixel buttons leave 10 pixels, the thumb's own width, and
				// a click at 25 leaves the value as it was.
				slider.Size = new Size(50, 20);
				stopped = slider.Value;
				Mouse(slider, "OnMouseDown", 25, 10);
				Mouse(slider, "OnMouseUp", 25, 10);
				Assert.Equal(stopped, slider.Value);
			}
		}

		[Fact]
		public void VerticalSliderGrowsUpward() {
			using(var n = new Notices()) {
				FreeShapeSlider slider = NewSlider(n, Orientation.Vertical);
				// On the vertical slider y 110 again gives 50; the top button at y 10 steps
				// upward, and a click at y 21, just under it, gives 100, so the maximum is at the
				// top.
				Mouse(slider, "OnMouseDown", 10, 110);
				Mouse(slider, "OnMouseUp", 10, 110);
				Assert.Equal(50m, slider.Value);
				Mouse(slider, "OnMouseDown", 10, 10);
				Assert.True(Pump(() => slider.Value > 50m));
				Mouse(slider, "OnMouseUp", 10, 10);
				Mouse(slider, "OnMouseDown", 10, 21);
				Mouse(slider, "OnMouseUp", 10, 21);
				Assert.Equal(100m, slider.Value);
				// As with the gauge, Value follows the later limit: Maximum 50 set under Minimum
				// 80 leaves 50.
				slider.Minimum = 80;
				slider.Maximum = 50;
				Assert.Equal(50m, slider.Value);
			}
		}

		[Fact]
		public void KeysAndWheelStepTheSlider() {
			using(var n = new Notices()) {
				FreeShapeSlider slider = NewSlider(n, Orientation.Horizontal);
				// With Increment 5 each ±120 wheel notch moves 5, and a held Add key keeps
				// stepping until Pump sees 10.
				slider.Increment = 5;
				Mouse(slider, "OnMouseWheel", 0, 0, 120);
				Assert.Equal(5m, slider.Value);
				Mouse(slider, "OnMouseWheel", 0, 0, -120);
				Assert.Equal(0m, slider.Value);
				Raise(slider, "OnKeyDown", new KeyEventArgs(Keys.Add));
				Assert.True(Pump(() => slider.Value >= 10m));
				Raise(slider, "OnKeyUp", new KeyEventArgs(Keys.Add));

				// Losing focus with Add still down stops the stepping, so Pump runs its full time
				// and returns false.
				Raise(slider, "OnKeyDown", new KeyEventArgs(Keys.Add));
				Assert.True(Pump(() => slider.Value >= 20m));
				Raise(slider, "OnLostFocus", EventArgs.Empty);
				decimal stopped = slider.Value;
				Assert.False(Pump(() => slider.Value != stopped));

				// Resolution 10 makes one Up from 0 land on 10, although Increment is 5.
				slider.Resolution = 10;
				slider.Value = 0;
				slider.Up();
				Assert.Equal(10m, slider.Value);
			}
		}

		[Fact]
		public void VerticalTrackPartsTileFromTheirButtons() {
			using(var n = new Notices()) {
				FreeShapeSlider slider = NewSlider(n, Orientation.Vertical);
				// At Value 50 the higher base image, red in its top 5 rows, is painted at y 21,
				// just under the top button, so the upper track part tiles downward from its
				// button.
				slider.NormalLowerBaseImage = new Bitmap(20, 10);
				slider.NormalHigherBaseImage = Picture(20, 10, new Rectangle(0, 0, 20, 5));
				slider.Value = 50;
				Assert.True(IsRed(Paint(slider), 10, 21));
			}
		}
	}
}
