/*
 * Starts and drives the demo and sample programs through their real forms. DemoMain calls the
 * demo's non-public static Main by reflection. Notices.Start runs such a Main while its timer
 * first closes evaluation message boxes, then hands the first other visible window to the check
 * and closes it, and Start asserts afterward that the check ran. The other tests open Demo.Form1
 * with Notices.Open and reach its designer fields by name through Part, so every name must match
 * the form's designer code; setting one control then checks the handlers linking it to others.
 */
using System;
using System.Windows.Forms;
using Comrade.FreeShapeGauge;
using Xunit;
using static CSharpTests.Notices;

namespace CSharpTests {
	/// <summary>The C# demo and the C# start of the Sample program (Project1).</summary>
	public class ProgramTests {
		static readonly Action DemoMain = () => typeof(Demo.Form1).GetMethod("Main", System.Reflection.BindingFlags.Static | System.Reflection.BindingFlags.NonPublic).Invoke(null, null);

		[Fact]
		public void DemoStartOpensTheWindowWithItsTabs() {
			using(var n = new Notices()) {
				// The demo window must carry seven tab pages in tabControl1.
				n.Start(DemoMain, form => Assert.Equal(7, Part<TabControl>(form, "tabControl1").TabPages.Count));
			}
		}

		[Fact]
		public void SampleStartOpensTheSampleWindow() {
			using(var n = new Notices()) {
				// Project1.Unit.Main is referenced directly rather than through reflection.
				n.Start(Project1.Unit.Main, form => Assert.IsType<Sample.Form1>(form));
			}
		}

		[Fact]
		public void DemoSemicircularSliderSetsItsPointer() {
			using(var n = new Notices()) {
				Form form = n.Open(new Demo.Form1());
				// One Up step on the semicircular slider shows as Value 1 on its pointer gauge.
				Part<FreeShapeSlider>(form, "freeShapeSliderForSemiCircular").Up();
				Assert.Equal(1m, Part<FreeShapeGauge>(form, "freeShapeGaugeSemiCircularPointer").Value);
			}
		}

		[Fact]
		public void DemoHorizontalSlidersFollowEachOther() {
			using(var n = new Notices()) {
				Form form = n.Open(new Demo.Form1());
				// The two horizontal sliders mirror each other both ways, and the last value, 20,
				// reaches both pointer gauges and both labels, whose text has no decimals.
				Part<FreeShapeSlider>(form, "freeShapeSliderForHorizontalSolo").Value = 12;
				Assert.Equal(12m, Part<FreeShapeSlider>(form, "freeShapeSliderForHorizontal").Value);
				Part<FreeShapeSlider>(form, "freeShapeSliderForHorizontal").Value = 20;
				Assert.Equal(20m, Part<FreeShapeSlider>(form, "freeShapeSliderForHorizontalSolo").Value);
				Assert.Equal(20m, Part<FreeShapeGauge>(form, "freeShapeGaugeHorizontalAPointer").Value);
				Assert.Equal(20m, Part<FreeShapeGauge>(form, "freeShapeGaugeHorizontalBPointer").Value);
				Assert.Equal("20", Part<Label>(form, "labelForHorizontalAPointerValue").Text);
				Assert.Equal("20", Part<Label>(form, "labelForHorizontalBPointerValue").Text);
			}
		}

		[Fact]
		public void DemoVerticalSliderSetsItsPointerAndLabel() {
			using(var n = new Notices()) {
				Form form = n.Open(new Demo.Form1());
				// 2.57 arrives as 2.5 on the vertical pointer, and the label shows that value
				// formatted with N1 in the current culture.
				Part<FreeShapeSlider>(form, "freeShapeSliderForVertical").Value = 2.57m;
				Assert.Equal(2.5m, Part<FreeShapeGauge>(form, "freeShapeGaugeVerticalPointer").Value);
				Assert.Equal(2.5m.ToString("N1"), Part<Label>(form, "labelForVerticalPointerValue").Text);
			}
		}

		[Fact]
		public void DemoDialsShowTheirValuesAndTurns() {
			using(var n = new Notices()) {
				Form form = n.Open(new Demo.Form1());
				var dial = Part<FreeShapeDial>(form, "freeShapeDial");
				var jog = Part<FreeShapeJogDial>(form, "freeShapeJogDial");
				// The dial page is selected and messages pumped once before wheel events are
				// raised on its controls.
				Part<TabControl>(form, "tabControl1").SelectedTab = Part<TabPage>(form, "DialAndJogDial");
				Application.DoEvents();
				// One +120 wheel notch raises the dial to 1, shown in labelForDial.
				Mouse(dial, "OnMouseWheel", 0, 0, 120);
				Assert.Equal("1", Part<Label>(form, "labelForDial").Text);
				// From 175 one notch turns the jog dial 10 degrees; 185 wraps to -175, which the
				// angle label shows, while the turn label shows the 10 moved.
				jog.Value = 175;
				Mouse(jog, "OnMouseWheel", 0, 0, 120);
				Assert.Equal("角度: " + (-175f).ToString(), Part<Label>(form, "labelForJogDialValue").Text);
				Assert.Equal("移動角度: " + 10f.ToString(), Part<Label>(form, "labelForJogDialTurnAngle").Text);
			}
		}

		[Fact]
		public void DemoCheckBoxesSwitchTheDials() {
			using(var n = new Notices()) {
				Form form = n.Open(new Demo.Form1());
				var dial = Part<FreeShapeDial>(form, "freeShapeDial");
				var jog = Part<FreeShapeJogDial>(form, "freeShapeJogDial");
				// checkBoxFitRegionToImage switches FitRegionToImage on both dials together with
				// their cursor, Default when off and Hand when on; checkBoxBiaxial drives only the
				// jog dial's Biaxial.
				Part<CheckBox>(form, "checkBoxFitRegionToImage").Checked = false;
				Assert.False(dial.FitRegionToImage || jog.FitRegionToImage);
				Assert.Equal(Cursors.Default, dial.Cursor);
				Assert.Equal(Cursors.Default, jog.Cursor);
				Part<CheckBox>(form, "checkBoxFitRegionToImage").Checked = true;
				Assert.True(dial.FitRegionToImage && jog.FitRegionToImage);
				Assert.Equal(Cursors.Hand, dial.Cursor);
				Assert.Equal(Cursors.Hand, jog.Cursor);
				Part<CheckBox>(form, "checkBoxBiaxial").Checked = false;
				Assert.False(jog.Biaxial);
				Part<CheckBox>(form, "checkBoxBiaxial").Checked = true;
				Assert.True(jog.Biaxial);
			}
		}

		[Fact]
		public void DemoClockTimerSetsTheHands() {
			using(var n = new Notices()) {
				Form form = n.Open(new Demo.Form1());
				// Tick repeats until a tick falls within one clock second and returns that time,
				// so the second hand must equal it exactly, while the hour hand (hour modulo 12)
				// and the minute hand are floored because they may carry fractions.
				DateTime now = Tick(Part<System.Windows.Forms.Timer>(form, "timer1"));
				Assert.Equal(now.Hour % 12, Math.Floor(Part<FreeShapeGauge>(form, "freeShapeGaugeClockHour").Value));
				Assert.Equal(now.Minute, Math.Floor(Part<FreeShapeGauge>(form, "freeShapeGaugeClockMinute").Value));
				Assert.Equal(now.Second, Part<FreeShapeGauge>(form, "freeShapeGaugeClockSecond").Value);
			}
		}

		[Fact]
		public void DemoSpinBoxesSetCircularAndDualHands() {
			using(var n = new Notices()) {
				Form form = n.Open(new Demo.Form1());
				// The circular and left dual hands take the spin box value as is, but the right
				// dual hand shows 22 for 8, so its handler maps the value instead of copying it.
				Part<NumericUpDown>(form, "numericUpDownForCircular").Value = -12;
				Assert.Equal(-12m, Part<FreeShapeGauge>(form, "freeShapeGaugeCircularPointer").Value);
				Part<NumericUpDown>(form, "numericUpDownForDualLeft").Value = 8;
				Assert.Equal(8m, Part<FreeShapeGauge>(form, "freeShapeGaugeDualLeftHand").Value);
				Part<NumericUpDown>(form, "numericUpDownForDualRight").Value = 8;
				Assert.Equal(22m, Part<FreeShapeGauge>(form, "freeShapeGaugeDualRightHand").Value);
			}
		}
	}
}
