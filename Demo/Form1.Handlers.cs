/*
 * Event handlers for the demo form push each input control's value into its gauge pointers and
 * labels, toggle dial options from checkboxes, and let a timer drive clock hands. The two
 * horizontal sliders write into each other, so a change to the solo slider reaches the horizontal
 * pointers through the main slider's handler.
 */
using System;
using System.Windows.Forms;

namespace Demo
{
  public partial class Form1 : Form
  {
    /// <summary>
    /// Windows Forms needs a single-threaded apartment on the UI thread for COM-based features such
    /// as the clipboard and drag-and-drop.
    /// </summary>
    [STAThread]
    static void Main()
    {
      // Runs the message loop until this form closes.
      Application.Run(new Form1());
    }

    private void freeShapeSliderForSemiCircular_ValueChanged(object sender, EventArgs e)
    {
      freeShapeGaugeSemiCircularPointer.Value = freeShapeSliderForSemiCircular.Value;
    }

    private void freeShapeSliderForHorizontal_ValueChanged(object sender, EventArgs e)
    {
      // Keeps the solo slider matched to this one; both pointers and both labels then take the
      // same value.
      freeShapeSliderForHorizontalSolo.Value = freeShapeSliderForHorizontal.Value;
      freeShapeGaugeHorizontalAPointer.Value = freeShapeSliderForHorizontal.Value;
      freeShapeGaugeHorizontalBPointer.Value = freeShapeSliderForHorizontal.Value;
      labelForHorizontalAPointerValue.Text = freeShapeSliderForHorizontal.Value.ToString();
      labelForHorizontalBPointerValue.Text = freeShapeSliderForHorizontal.Value.ToString();
    }

    private void freeShapeSliderForHorizontalSolo_ValueChanged(object sender, EventArgs e)
    {
      freeShapeSliderForHorizontal.Value = freeShapeSliderForHorizontalSolo.Value;
    }

    private void freeShapeDial_ValueChanged(object sender, EventArgs e)
    {
      labelForDial.Text = freeShapeDial.Value.ToString();
    }

    private void freeShapeJogDial_ValueChanged(object sender, EventArgs e)
    {
      labelForJogDialValue.Text = "角度: " + freeShapeJogDial.Value.ToString();
    }

    private void freeShapeJogDial_Turn(object sender, Comrade.FreeShapeGauge.TurnEventArgs e)
    {
      labelForJogDialTurnAngle.Text = "移動角度: " + e.Angle.ToString();
    }

    private void checkBoxFitRegionToImage_CheckedChanged(object sender, EventArgs e)
    {
      bool toFit = checkBoxFitRegionToImage.Checked;
      // The hand cursor is shown only while the dials' region is fitted to their image.
      var cursor = toFit ? Cursors.Hand : Cursors.Default;
      freeShapeDial.FitRegionToImage = toFit;
      freeShapeJogDial.FitRegionToImage = toFit;
      freeShapeDial.Cursor = cursor;
      freeShapeJogDial.Cursor = cursor;
    }

    private void checkBoxBiaxial_CheckedChanged(object sender, EventArgs e)
    {
      freeShapeJogDial.Biaxial = checkBoxBiaxial.Checked;
    }

    private void freeShapeSliderForVertical_ValueChanged(object sender, EventArgs e)
    {
      freeShapeGaugeVerticalPointer.Value = freeShapeSliderForVertical.Value;
      // "N1" gives one decimal place in the current culture, e.g. 12.5 or 1,234.0.
      labelForVerticalPointerValue.Text = freeShapeSliderForVertical.Value.ToString("N1");
    }

    private void timer1_Tick(object sender, EventArgs e)
    {
      var now = DateTime.Now;
      // The decimal cast keeps the minute fraction, which integer division would drop; at 14:30
      // the hour hand gets 2 + 30/60 = 2.5.
      freeShapeGaugeClockHour.Value = now.Hour % 12 + (decimal)now.Minute / 60;
      // At 14:30:45 the minute hand gets 30 + 45/60 = 30.75, while the second hand below moves in
      // whole seconds.
      freeShapeGaugeClockMinute.Value = now.Minute + (decimal)now.Second / 60;
      freeShapeGaugeClockSecond.Value = now.Second;
    }

    private void numericUpDownForCircular_ValueChanged(object sender, EventArgs e)
    {
      freeShapeGaugeCircularPointer.Value = numericUpDownForCircular.Value;
    }

    private void numericUpDownForDualLeft_ValueChanged(object sender, EventArgs e)
    {
      freeShapeGaugeDualLeftHand.Value = numericUpDownForDualLeft.Value;
    }

    private void numericUpDownForDualRight_ValueChanged(object sender, EventArgs e)
    {
      // The right hand is mirrored against 30: an input of 10 sets it to 20.
      freeShapeGaugeDualRightHand.Value = 30m - numericUpDownForDualRight.Value;
    }
  }
}
