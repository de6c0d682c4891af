/*
 * Declares a Windows Forms window whose fields reference its child controls: tab controls and tab
 * pages, labels, picture boxes, check boxes, numeric up-downs, a timer, and gauge, slider, dial
 * and jog-dial controls from the Comrade.FreeShapeGauge library. The fields are grouped by the tab
 * page name that opens each group: semicircular, horizontal, dial and jog dial, vertical, clock,
 * circular and dual. Most groups hold several FreeShapeGauge fields. The constructor runs
 * InitializeComponent, and Dispose releases the components container before passing control to the
 * base Form. No code shown here assigns a control field, so each reference is null until something
 * sets it.
 */
using System.ComponentModel;
using System.Windows.Forms;
using System.Threading;
using Comrade.FreeShapeGauge;

namespace Demo{
	public partial class Form1 : Form {
		/// <summary>
		/// Each control field is a private reference with no initializer, so it holds null until
		/// assigned. Any code that reads one, such as an event handler or a timer tick, must run
		/// after that assignment or it throws a NullReferenceException.
		/// </summary>
		private System.Windows.Forms.TabControl tabControl1;
		private System.Windows.Forms.TabPage SemiCircularGaugeAndSlider;
		private System.Windows.Forms.Label labelSliderForSemiCircularFocused;
		/// <summary>
		/// The Focused picture boxes in this group have Normal, Hover and Active counterparts
		/// further down. Adding a state to one slider part means adding a field per part to keep
		/// the sets parallel.
		/// </summary>
		private System.Windows.Forms.PictureBox pictureBoxSliderUpButtonFocusedForSemiCircular;
		private System.Windows.Forms.PictureBox pictureBoxSliderDownButtonFocusedForSemiCircular;
		private System.Windows.Forms.PictureBox pictureBoxSliderFocusedForSemiCircular;
		private System.Windows.Forms.PictureBox pictureBoxSliderFocusedLowerBaseForSemiCircular;
		private System.Windows.Forms.PictureBox pictureBoxSliderFocusedBaseForSemiCircular;
		/// <summary>
		/// Only one slider serves the semicircular group, while the four FreeShapeGauge fields
		/// after it are separate instances. Setting a value on one of them does not reach the
		/// others through this form.
		/// </summary>
		private Comrade.FreeShapeGauge.FreeShapeSlider freeShapeSliderForSemiCircular;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeSemiCircularBase;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeSemiCircularPointer;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeSemiCircularGlass;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeSemiCircularFrame;
		private System.Windows.Forms.Label labelSemiCircularGlass;
		/// <summary>
		/// The picture box suffixes Glass, Frame, Pointer and Base mirror the FreeShapeGauge
		/// suffixes in this group. Renaming one side without the other breaks that pairing by name.
		/// </summary>
		private System.Windows.Forms.PictureBox pictureBoxSemiCircularGlass;
		private System.Windows.Forms.Label labelSliderForSemiCircularGauge;
		private System.Windows.Forms.Label labelSemiCircularGauge;
		private System.Windows.Forms.Label labelSliderForSemiCircularActive;
		private System.Windows.Forms.Label labelSliderForSemiCircularHover;
		private System.Windows.Forms.Label labelSliderForSemiCircularNormal;
		private System.Windows.Forms.Label labelSliderForSemiCircularBase;
		private System.Windows.Forms.Label labelSliderForSemiCircularLowerBase;
		private System.Windows.Forms.Label labelSliderForSemiCircularUpButton;
		private System.Windows.Forms.Label labelSliderForSemiCircular;
		private System.Windows.Forms.Label labelSliderForSemiCircularDownButton;
		private System.Windows.Forms.Label labelSemiCircularBase;
		private System.Windows.Forms.Label labelSemiCircularPointer;
		private System.Windows.Forms.Label labelSemiCircularFrame;
		/// <summary>
		/// The slider picture boxes come in Normal, Hover and Active sets for the up button, the
		/// down button and the slider itself, plus Base and LowerBase boxes.
		/// </summary>
		private System.Windows.Forms.PictureBox pictureBoxSliderUpButtonHoverForSemiCircular;
		private System.Windows.Forms.PictureBox pictureBoxSliderUpButtonActiveForSemiCircular;
		private System.Windows.Forms.PictureBox pictureBoxSliderUpButtonNormalForSemiCircular;
		private System.Windows.Forms.PictureBox pictureBoxSliderDownButtonHoverForSemiCircular;
		private System.Windows.Forms.PictureBox pictureBoxSliderDownButtonActiveForSemiCircular;
		private System.Windows.Forms.PictureBox pictureBoxSliderDownButtonNormalForSemiCircular;
		private System.Windows.Forms.PictureBox pictureBoxSliderHoverForSemiCircular;
		private System.Windows.Forms.PictureBox pictureBoxSliderActiveForSemiCircular;
		private System.Windows.Forms.PictureBox pictureBoxSliderNormalForSemiCircular;
		private System.Windows.Forms.PictureBox pictureBoxSliderNormalLowerBaseForSemiCircular;
		private System.Windows.Forms.PictureBox pictureBoxSliderNormalBaseForSemiCircular;
		private System.Windows.Forms.PictureBox pictureBoxSemiCircularFrame;
		private System.Windows.Forms.PictureBox pictureBoxSemiCircularPointer;
		private System.Windows.Forms.PictureBox pictureBoxSemiCircularBase;
		private System.Windows.Forms.TabPage HorizontalGaugeAndSlider;
		/// <summary>
		/// The horizontal group declares two distinct FreeShapeSlider fields, Solo and the plain
		/// one. Code must pick the right field, since they are independent controls.
		/// </summary>
		private Comrade.FreeShapeGauge.FreeShapeSlider freeShapeSliderForHorizontalSolo;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeHorizontalSliderBase;
		private Comrade.FreeShapeGauge.FreeShapeSlider freeShapeSliderForHorizontal;
		/// <summary>
		/// The B set (Base, Pointer, Cover) and the A set declared after it use identical suffixes.
		/// Each set has its own value label, at labelForHorizontalBPointerValue and
		/// labelForHorizontalAPointerValue.
		/// </summary>
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeHorizontalBBase;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeHorizontalBPointer;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeHorizontalBCover;
		private System.Windows.Forms.Label labelForHorizontalBPointerValue;
		private System.Windows.Forms.Label labelForHorizontalB;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeHorizontalABase;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeHorizontalAPointer;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeHorizontalACover;
		private System.Windows.Forms.Label labelForHorizontalAPointerValue;
		private System.Windows.Forms.Label labelForHorizontalA;
		private System.Windows.Forms.Label labelSliderForHorizontal;
		private System.Windows.Forms.Label labelHorizontalBGauge;
		private System.Windows.Forms.PictureBox pictureBoxHorizontalSliderBase;
		private System.Windows.Forms.Label labelSliderForHorizontalSolo;
		private System.Windows.Forms.Label labelHorizontalAGauge;
		private System.Windows.Forms.Label labelHorizontalBValue;
		private System.Windows.Forms.Label labelHorizontalBPanel;
		private System.Windows.Forms.Label labelHorizontalAValue;
		private System.Windows.Forms.Label labelHorizontalAPanel;
		private System.Windows.Forms.PictureBox pictureBoxHorizontalCover;
		/// <summary>
		/// This second tab control is followed by the Pointer and PointerTranslucent page fields
		/// and their picture boxes. Keep its page fields next to it when moving declarations.
		/// </summary>
		private System.Windows.Forms.TabControl tabControl2;
		private System.Windows.Forms.TabPage Pointer;
		private System.Windows.Forms.PictureBox pictureBoxHorizontalPointer;
		private System.Windows.Forms.TabPage PointerTranslucent;
		private System.Windows.Forms.PictureBox pictureBoxHorizontalPointerTranslucent;
		private System.Windows.Forms.PictureBox pictureBoxHorizontalBase;
		private System.Windows.Forms.TabPage DialAndJogDial;
		private System.Windows.Forms.Label labelDial;
		private System.Windows.Forms.Label labelBiaxial;
		private System.Windows.Forms.Label labelFitRegionToImage;
		/// <summary>
		/// CheckBox.Checked is a bool that raises CheckedChanged on every toggle, including one
		/// made from code. Handlers that set Checked themselves can therefore re-enter.
		/// </summary>
		private System.Windows.Forms.CheckBox checkBoxBiaxial;
		private System.Windows.Forms.CheckBox checkBoxFitRegionToImage;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeJogDialBase;
		private System.Windows.Forms.Label labelForJogDialTurnAngle;
		private System.Windows.Forms.Label labelForJogDialValue;
		/// <summary>
		/// The jog dial and the dial use two different library types, FreeShapeJogDial and
		/// FreeShapeDial, each with its own FreeShapeGauge base field. Their members cannot be used
		/// interchangeably.
		/// </summary>
		private Comrade.FreeShapeGauge.FreeShapeJogDial freeShapeJogDial;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeDialBase;
		private System.Windows.Forms.Label labelForDial;
		private Comrade.FreeShapeGauge.FreeShapeDial freeShapeDial;
		private System.Windows.Forms.Label labelNote2;
		private System.Windows.Forms.Label labelNote1;
		private System.Windows.Forms.Label labelJogDialTurnAngle;
		private System.Windows.Forms.Label labelJogDialValue;
		private System.Windows.Forms.Label labelDialValue;
		private System.Windows.Forms.Label labelJogDial;
		/// <summary>
		/// A third tab control carries the JogDialNormal and JogDialActive page fields that follow
		/// it.
		/// </summary>
		private System.Windows.Forms.TabControl tabControl3;
		private System.Windows.Forms.TabPage JogDialNormal;
		private System.Windows.Forms.PictureBox pictureBoxJogDialNormal;
		private System.Windows.Forms.TabPage JogDialActive;
		private System.Windows.Forms.PictureBox pictureBoxJogDialActive;
		private System.Windows.Forms.PictureBox pictureBoxDial;
		private System.Windows.Forms.PictureBox pictureBoxJogDialBase;
		private System.Windows.Forms.PictureBox pictureBoxDialBase;
		private System.Windows.Forms.TabPage VerticalGaugeAndSlider;
		/// <summary>
		/// The vertical group repeats the semicircular layout with one slider and Base, Pointer and
		/// Frame gauges. Its picture box names use the doubled word SliderSlider for the
		/// slider-state boxes.
		/// </summary>
		private Comrade.FreeShapeGauge.FreeShapeSlider freeShapeSliderForVertical;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeVerticalBase;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeVerticalPointer;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeVerticalFrame;
		private System.Windows.Forms.Label labelForVerticalPointerValue;
		private System.Windows.Forms.Label labelSliderForVerticalGauge;
		private System.Windows.Forms.Label labelVerticalGauge;
		private System.Windows.Forms.Label labelSliderForVerticalActive;
		private System.Windows.Forms.Label labelSliderForVerticalHover;
		private System.Windows.Forms.Label labelSliderForVerticalNormal;
		private System.Windows.Forms.Label labelSliderForVerticalBase;
		private System.Windows.Forms.Label labelSliderForVerticalLowerBase;
		private System.Windows.Forms.Label labelSliderForVerticalUpButton;
		private System.Windows.Forms.Label labelSliderForVertical;
		private System.Windows.Forms.Label labelSliderForVerticalDownButton;
		private System.Windows.Forms.Label labelVerticalBase;
		private System.Windows.Forms.Label labelVerticalPointer;
		private System.Windows.Forms.Label labelVerticalFrame;
		private System.Windows.Forms.PictureBox pictureBoxSliderSliderBaseForVertical;
		private System.Windows.Forms.PictureBox pictureBoxSliderSliderLowerBaseForVertical;
		private System.Windows.Forms.PictureBox pictureBoxSliderSliderActiveForVertical;
		private System.Windows.Forms.PictureBox pictureBoxSliderSliderHoverForVertical;
		private System.Windows.Forms.PictureBox pictureBoxSliderSliderNormalForVertical;
		private System.Windows.Forms.PictureBox pictureBoxSliderDownButtonActiveForVertical;
		private System.Windows.Forms.PictureBox pictureBoxSliderDownButtonHoverForVertical;
		private System.Windows.Forms.PictureBox pictureBoxSliderDownButtonNormalForVertical;
		private System.Windows.Forms.PictureBox pictureBoxSliderUpButtonActiveForVertical;
		private System.Windows.Forms.PictureBox pictureBoxSliderUpButtonHoverForVertical;
		private System.Windows.Forms.PictureBox pictureBoxSliderUpButtonNormalForVertical;
		private System.Windows.Forms.Label labelVerticalPointerValue;
		private System.Windows.Forms.PictureBox pictureBoxVerticalFrame;
		private System.Windows.Forms.PictureBox pictureBoxVerticalPointer;
		private System.Windows.Forms.PictureBox pictureBoxVerticalBase;
		private System.Windows.Forms.TabPage Clock;
		/// <summary>
		/// The clock group holds five FreeShapeGauge fields: base, second, hour, minute and glass.
		/// Each has a matching picture box declared below.
		/// </summary>
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeClockBase;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeClockSecond;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeClockHour;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeClockMinute;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeClockGlass;
		private System.Windows.Forms.Label labelClock;
		private System.Windows.Forms.PictureBox pictureBoxClockGlass;
		private System.Windows.Forms.PictureBox pictureBoxClockMinuteHand;
		private System.Windows.Forms.PictureBox pictureBoxClockHourHand;
		private System.Windows.Forms.PictureBox pictureBoxClockSecondHand;
		private System.Windows.Forms.PictureBox pictureBoxClockBase;
		private System.Windows.Forms.TabPage Circular;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeCircularBase;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeCircularPointer;
		private System.Windows.Forms.Label labelCircularGauge;
		/// <summary>
		/// NumericUpDown.Value is a decimal kept within Minimum and Maximum. Assigning a number
		/// outside that range throws ArgumentOutOfRangeException, so a value fed back from a gauge
		/// must be clamped first.
		/// </summary>
		private System.Windows.Forms.NumericUpDown numericUpDownForCircular;
		private System.Windows.Forms.PictureBox pictureBoxCircularPointer;
		private System.Windows.Forms.PictureBox pictureBoxCircularBase;
		private System.Windows.Forms.TabPage Dual;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeDualBase;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeDualLeftHand;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeDualRightHand;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeDualAxes;
		private Comrade.FreeShapeGauge.FreeShapeGauge freeShapeGaugeDualGlass;
		private System.Windows.Forms.PictureBox pictureBoxDualGlass;
		private System.Windows.Forms.PictureBox pictureBoxDualAxes;
		private System.Windows.Forms.Label labelDualGauge;
		/// <summary>
		/// The dual group has one NumericUpDown per hand, matching freeShapeGaugeDualRightHand and
		/// freeShapeGaugeDualLeftHand. The same decimal range rule applies to both.
		/// </summary>
		private System.Windows.Forms.NumericUpDown numericUpDownForDualRight;
		private System.Windows.Forms.NumericUpDown numericUpDownForDualLeft;
		private System.Windows.Forms.PictureBox pictureBoxDualBase;
		/// <summary>
		/// A fourth tab control precedes the LeftHand and RightHand page fields. The right hand's
		/// picture box is named pictureBoxRightHand, without the Dual prefix its left counterpart
		/// has.
		/// </summary>
		private System.Windows.Forms.TabControl tabControl4;
		private System.Windows.Forms.TabPage LeftHand;
		private System.Windows.Forms.PictureBox pictureBoxDualLeftHand;
		private System.Windows.Forms.TabPage RightHand;
		private System.Windows.Forms.PictureBox pictureBoxRightHand;
		/// <summary>
		/// The full name is required because the file imports both System.Windows.Forms and
		/// System.Threading, and a bare Timer would be ambiguous. The Forms timer raises Tick on
		/// the UI thread, so handlers may touch controls directly, and it does not tick until
		/// Enabled is set or Start is called.
		/// </summary>
		private System.Windows.Forms.Timer timer1;
		/// <summary>
		/// This container may stay null, which is why Dispose checks it before use.
		/// </summary>
		private System.ComponentModel.IContainer components;

		/// <summary>
		/// InitializeComponent is the first statement. Any code added to this constructor that
		/// reads the control fields belongs after the call.
		/// </summary>
		public Form1() { InitializeComponent(); }
		/// <summary>
		/// The disposing flag is true on the explicit Dispose path and false when called from a
		/// finalizer. In the finalizer case other managed objects may already be finalized, so the
		/// container is touched only when it is true.
		/// </summary>
		protected override void Dispose(bool disposing) {
			// Both conditions are needed. Skipping the null check throws when nothing was placed
			// in the container, and skipping the flag check touches managed objects during
			// finalization.
			if (disposing && components != null) components.Dispose();
			// The base call runs on both paths and whether or not components is null, so the Form
			// still releases its own resources.
			base.Dispose(disposing);
		}
	}
}
