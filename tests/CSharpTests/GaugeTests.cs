/*
 * Checks the gauge from outside: painting through Notices.Paint shows where the pointer image
 * lands for each style, and plain property sets show how Value, Resolution and the screen limits
 * are clamped against one another. Controls that paint are first shown on the Notices form, which
 * also closes any evaluation message box they open, so they stay inside the using block.
 */
using System.Drawing;
using System.Windows.Forms;
using Comrade.FreeShapeGauge;
using Xunit;
using static CSharpTests.Notices;

namespace CSharpTests {
	public class GaugeTests {
		[Fact]
		public void GaugeShowsValueAsTurnedOrMovedPointer() {
			using(var n = new Notices()) {
				// ScreenValue 90 is asserted for Value 50 against ScreenMaximum 180, and the red
				// bar drawn rightward from the pivot (x 50..100, y 48..53) turns to point straight
				// down, reddening (50,90) and leaving (90,50) clear.
				var circular = n.Show(new FreeShapeGauge { Size = new Size(100, 100), GaugeStyle = GaugeStyle.Circular, Pivot = new Point(50, 50), ScreenMaximum = 180, Value = 50 });
				circular.Image = Picture(100, 100, new Rectangle(50, 48, 50, 5));
				Bitmap drawn = Paint(circular);
				Assert.Equal(90f, circular.ScreenValue);
				Assert.True(IsRed(drawn, 50, 90));
				Assert.False(IsRed(drawn, 90, 50));

				// The horizontal style moves the 10-pixel image along the width instead of turning
				// it: half of ScreenMaximum 80 is 40, so the image covers about x 40..50, red at
				// 45 and not at 5.
				var horizontal = n.Show(new FreeShapeGauge { Size = new Size(100, 10), GaugeStyle = GaugeStyle.Horizontal, ScreenMaximum = 80, Value = 50 });
				horizontal.Image = Picture(10, 10, new Rectangle(0, 0, 10, 10));
				drawn = Paint(horizontal);
				Assert.True(IsRed(drawn, 45, 5));
				Assert.False(IsRed(drawn, 5, 5));

				// The red band at the image's bottom (y 90..100) is drawn 40 pixels higher,
				// covering y 55 but no longer y 95, so vertical gauges move upward.
				var vertical = n.Show(new FreeShapeGauge { Size = new Size(10, 100), GaugeStyle = GaugeStyle.Vertical, ScreenMaximum = 80, Value = 50 });
				vertical.Image = Picture(10, 100, new Rectangle(0, 90, 10, 10));
				drawn = Paint(vertical);
				Assert.True(IsRed(drawn, 5, 55));
				Assert.False(IsRed(drawn, 5, 95));
			}
		}

		[Fact]
		public void ValueIsClampedAndCutToResolution() {
			// Minimum is set before Value in the initializer, so 150 clamps to Maximum 100; -20
			// later clamps to -10.
			var gauge = new FreeShapeGauge { Minimum = -10, Value = 150 };
			Assert.Equal(100m, gauge.Value);
			gauge.Value = -20;
			Assert.Equal(-10m, gauge.Value);
			// Resolution 0 keeps -7.3 exactly; 0.5 then cuts the stored value toward zero to -7,
			// not down to -7.5, and a negative Resolution is refused, keeping 0.5.
			gauge.Resolution = 0;
			gauge.Value = -7.3m;
			Assert.Equal(-7.3m, gauge.Value);
			gauge.Resolution = 0.5m;
			Assert.Equal(-7m, gauge.Value);
			gauge.Resolution = -1;
			Assert.Equal(0.5m, gauge.Resolution);
			// When the limits cross, Value follows the one set last: 50 after Maximum 50, then 70
			// after Minimum 70.
			gauge.Minimum = 80;
			gauge.Maximum = 50;
			Assert.Equal(50m, gauge.Value);
			gauge.Minimum = 70;
			Assert.Equal(70m, gauge.Value);
		}

		[Fact]
		public void CircularScreenRangeStaysWithinOneTurn() {
			// A circular ScreenMaximum of 400 exceeds a full turn, and ScreenMinimum 40, which is
			// 400 minus 360, is asserted.
			var gauge = new FreeShapeGauge { GaugeStyle = GaugeStyle.Circular, ScreenMaximum = 400 };
			Assert.Equal(40f, gauge.ScreenMinimum);
			// A straight style keeps ScreenMinimum 40 when ScreenMaximum grows to 1000, and a
			// ScreenMinimum of 2000 pushes ScreenMaximum up with it.
			gauge.GaugeStyle = GaugeStyle.Horizontal;
			gauge.ScreenMaximum = 1000;
			Assert.Equal(40f, gauge.ScreenMinimum);
			gauge.ScreenMinimum = 2000;
			Assert.Equal(2000f, gauge.ScreenMaximum);
		}

		[Fact]
		public void FitRegionToImageClipsControlToDrawnImage() {
			using(var n = new Notices()) {
				// At Value 50 the image sits at x 40..50 with red only in its left half, so the
				// region keeps 42, drops 47 (transparent) and 2 (outside); switching the option
				// off and repainting clears Region to null.
				var gauge = n.Show(new FreeShapeGauge { Size = new Size(100, 10), GaugeStyle = GaugeStyle.Horizontal, ScreenMaximum = 80, Value = 50, FitRegionToImage = true });
				gauge.Image = Picture(10, 10, new Rectangle(0, 0, 5, 10));
				Paint(gauge);
				Assert.True(gauge.Region.IsVisible(42, 5));
				Assert.False(gauge.Region.IsVisible(47, 5));
				Assert.False(gauge.Region.IsVisible(2, 5));
				gauge.FitRegionToImage = false;
				Paint(gauge);
				Assert.Null(gauge.Region);
			}
		}
	}
}
