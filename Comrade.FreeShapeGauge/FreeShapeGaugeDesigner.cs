/*
 * Form-designer support that lets the gauge's Pivot, ScreenMaximum or ScreenMinimum be set by
 * dragging over the control, chosen by its ScreenDesign property. A drag start reads the settings
 * and current screen limits through property descriptors and records the start point. Each move
 * turns the mouse position into a ScreenValue and copies it into the selected limit: an angle
 * about Pivot for Circular style, a pixel offset for linear styles. The drag end commits it or, on
 * cancel, restores the limits saved at the start. doDesign carries whether the drag is handled
 * across the three calls.
 */
using System;
using System.ComponentModel;
using System.ComponentModel.Design;
using System.Drawing;
using System.Drawing.Design;
using System.Windows.Forms.Design;
//
namespace Comrade.FreeShapeGauge {
	class FreeShapeGaugeDesigner : ParentControlDesigner {
		//
		Point beginPoint = new Point(0, 0);
		/// <summary>
		/// The drag start and the latest position, both in client coordinates; linear styles
		/// measure from beginPoint.
		/// </summary>
		Point mousePoint = new Point(0, 0);
		//
		bool doDesign;
		ScreenDesign screenDesign;
		GaugeStyle gaugeStyle;
		/// <summary>
		/// Limits read at drag start. They are the fixed end used to wrap angles and the values put
		/// back on cancel.
		/// </summary>
		float screenMaximum = 100.0f;
		float screenMinimum;
		PropertyDescriptor pdPivot;
		PropertyDescriptor pdScreenMaximum;
		PropertyDescriptor pdScreenMinimum;
		PropertyDescriptor pdScreenValue;
		// constructor
		public FreeShapeGaugeDesigner() {
		}
		// events
		protected override void OnMouseDragBegin(int x, int y) {
			PropertyDescriptorCollection pdc = TypeDescriptor.GetProperties(Control);
			PropertyDescriptor pd = pdc.Find("ScreenDesign", false);
			screenDesign = (ScreenDesign) pd.GetValue(Control);
			//
			pd = pdc.Find("GaugeStyle", false);
			// Without a GaugeStyle property the designer falls back to Circular.
			gaugeStyle = (pd == null) ? GaugeStyle.Circular : (GaugeStyle) pd.GetValue(Control);
			//
			if(screenDesign != ScreenDesign.Default && gaugeStyle != GaugeStyle.Base) {
				// Only set when a target is chosen and the style isn't Base; otherwise every drag
				// call goes straight to the base designer.
				doDesign = true;
				//
				pdPivot = pdc.Find("Pivot", false);
				pdScreenMaximum = pdc.Find("ScreenMaximum", false);
				pdScreenMinimum = pdc.Find("ScreenMinimum", false);
				pdScreenValue = pdc.Find("ScreenValue", false);
				//
				screenMaximum = (float) pdScreenMaximum.GetValue(Control);
				screenMinimum = (float) pdScreenMinimum.GetValue(Control);
				//
				mousePoint = beginPoint = Control.PointToClient(new Point(x, y));
			}
			base.OnMouseDragBegin(x, y);
		}
		protected override void OnMouseDragEnd(bool cancel) {
			if(doDesign && cancel) {
				// A cancelled drag puts back the limits read when it began.
				pdScreenMinimum.SetValue(Control, screenMinimum);
				pdScreenMaximum.SetValue(Control, screenMaximum);
			} else if(doDesign) {
				switch(screenDesign) {
					case ScreenDesign.ScreenMaximum:
						// On success the selected limit is set once more from the final
						// ScreenValue.
						pdScreenMaximum.SetValue(Control, pdScreenValue.GetValue(Control));
						break;
					case ScreenDesign.ScreenMinimum:
						pdScreenMinimum.SetValue(Control, pdScreenValue.GetValue(Control));
						break;
				}
			}
			doDesign = false;
			base.OnMouseDragEnd(cancel);
		}
		protected override void OnMouseDragMove(int x, int y) {
			if(!doDesign) {
				base.OnMouseDragMove(x, y);
				return;
			}
			//
			mousePoint = Control.PointToClient(new Point(x, y));
			// The position is held inside the control; for example, x = -5 becomes 0 and x = Width
			// + 3 becomes Width.
			mousePoint.X = Math.Max(0, Math.Min(mousePoint.X, Control.Width));
			mousePoint.Y = Math.Max(0, Math.Min(mousePoint.Y, Control.Height));
			//
			if(screenDesign == ScreenDesign.Pivot) {
				pdPivot.SetValue(Control, mousePoint);
				return;
			}
			//
			switch(gaugeStyle) {
				case GaugeStyle.Circular: {
					Point pv = (Point) pdPivot.GetValue(Control);
					//
					double w1 = mousePoint.X - pv.X;
					double h1 = mousePoint.Y - pv.Y;
					//
					double h2 = Math.Sqrt(w1 * w1 + h1 * h1);
					// Within a pixel of the pivot the angle is unstable, and at zero distance the
					// division below would fail, so the move is ignored.
					if(h2 < 1) return;
					//
					double angle = Math.Asin(h1 / h2);
					// Asin alone covers only -90..90. For points left of the pivot it is
					// reflected: (-10, 0) gives pi - 0 = 180 degrees, and (-10, -10) gives -pi +
					// pi/4 = -135 degrees.
					if(w1 < 0) angle = ((angle >= 0) ? Math.PI : -Math.PI) - angle;
					float screenValue = (float) (angle * 180 / Math.PI);
					//
					if(screenDesign == ScreenDesign.ScreenMaximum) {
						// Wraps the angle into (screenMinimum, screenMinimum + 360]; for example,
						// with a minimum of 0, -90 becomes 270. ScreenMinimum uses [screenMaximum
						// - 360, screenMaximum).
						for(; screenValue <= screenMinimum; screenValue += 360) {}
						for(; screenValue > screenMinimum + 360; screenValue -= 360) {}
					} else {
						for(; screenValue >= screenMaximum; screenValue -= 360) {}
						for(; screenValue < screenMaximum - 360; screenValue += 360) {}
					}
					//
					pdScreenValue.SetValue(Control, screenValue);
					//
					break;
				}
				case GaugeStyle.Horizontal:
					// Horizontal value is the rightward pixel offset from the drag start; vertical
					// uses upward offset, matching OnPaint's negated y shift.
					pdScreenValue.SetValue(Control, mousePoint.X - beginPoint.X);
					break;
				case GaugeStyle.Vertical:
					pdScreenValue.SetValue(Control, beginPoint.Y - mousePoint.Y);
					break;
			}
			//
			switch(screenDesign) {
				case ScreenDesign.ScreenMaximum:
					// The ScreenValue setter may only have widened the limits; copying makes the
					// chosen limit exactly follow the drag.
					pdScreenMaximum.SetValue(Control, pdScreenValue.GetValue(Control));
					break;
				case ScreenDesign.ScreenMinimum:
					pdScreenMinimum.SetValue(Control, pdScreenValue.GetValue(Control));
					break;
			}
		}
	}
}
