/*
 * A Windows Forms control that draws one bitmap as a gauge pointer. For Circular style it rotates
 * the bitmap about Pivot, and for Horizontal and Vertical style it slides it. The decimal Value is
 * truncated to a multiple of Resolution and clamped to Minimum..Maximum. At paint time it is
 * mapped linearly onto the float ScreenMinimum..ScreenMaximum range, which is degrees or pixels.
 * The setters call one another to keep Minimum <= Value <= Maximum and, for Circular style, a
 * screen span of at most 360. In design mode ScreenValue is stored directly so the designer can
 * drag it.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Comrade.FreeShapeGauge {
	/// <summary>
	/// 任意の形の円状または線状のゲージを提供します。
	/// </summary>
	[Designer(typeof(Comrade.FreeShapeGauge.FreeShapeGaugeDesigner))]
	[DefaultProperty("Value")]
	[ToolboxBitmap(typeof(FreeShapeGauge), "FreeShapeGauge.ico")]
	[LicenseProvider(typeof(LicenseProvider))]
	public class FreeShapeGauge : System.Windows.Forms.Control {
		/// <summary>
		/// 必要なデザイナ変数です。
		/// </summary>
		private System.ComponentModel.Container components = null;
		/// <summary>
		/// The screen value that Maximum maps to: degrees of rotation for Circular style, pixels of
		/// offset for the linear styles.
		/// </summary>
		private float screenMaximum = 100.0f;

        #region ZyxDecode
        private int zyxCode = 0;
		/// <summary>
		/// この製品に関する情報です。
		/// </summary>
		[DefaultValue(0), Browsable(false)]
		public int ZyxCode {
			get {return zyxCode;}
			set {zyxCode = value;}
		}

		private long zyxData = 0;
		/// <summary>
		/// この製品に関する情報です。
		/// </summary>
		[DefaultValue(0L), Browsable(false)]
		public long ZyxData {
			get {return zyxData;}
			set {zyxData = value;}
		}

        /// <summary>
        /// デザイン時に製品情報を埋め込みます。
        /// </summary>
        private void SetValue() {
            // Only acts in design mode. Common.GetValue gets the control and the current tick
            // count. A zero result clears both properties; otherwise the code and that same
            // timestamp are stored together.
            if (DesignMode) {
                long timestamp = DateTime.Now.Ticks;
                int zyxCode = Common.GetValue(this, timestamp);
                if (zyxCode == 0) {
                    ZyxCode = 0;
                    ZyxData = 0;
                }
                else {
                    ZyxCode = zyxCode;
                    ZyxData = timestamp;
                }
            }
        }
		#endregion

		/// <summary>
		/// FreeShapeGauge クラスの新しいインスタンスを初期化します。
		/// </summary>
		public FreeShapeGauge() {
			// この呼び出しは、Windows.Forms フォーム デザイナで必要です。
			InitializeComponent();

			// UserPaint, AllPaintingInWmPaint and DoubleBuffer let OnPaint draw the rotated or
			// shifted image without flicker. SupportsTransparentBackColor allows a transparent
			// BackColor behind it.
			SetStyle(ControlStyles.ContainerControl | ControlStyles.UserPaint |
				ControlStyles.SupportsTransparentBackColor | ControlStyles.AllPaintingInWmPaint |
				ControlStyles.DoubleBuffer, true);
		}

		/// <summary>
		/// 使用されているリソースに後処理を実行します。
		/// </summary>
		protected override void Dispose( bool disposing ) {
			// Only a disposing call releases the designer container; base.Dispose runs in both
			// cases.
			if (disposing) {
				if (components != null) {
					components.Dispose();
				}
			}
			base.Dispose(disposing );
		}
		#region コンポーネント デザイナで生成されたコード 
		/// <summary>
		/// デザイナ サポートに必要なメソッドです。このメソッドの内容を
		/// コード エディタで変更しないでください。
		/// </summary>
		private void InitializeComponent() {
			components = new System.ComponentModel.Container();
		}
		#endregion

		/// <summary>
		/// Base is the default. OnPaint draws it through the linear branch with no translation, so
		/// the image stays put, and the designer ignores drags in this style.
		/// </summary>
		private GaugeStyle gaugeStyle = GaugeStyle.Base;
		/// <summary>
		/// ゲージスタイルを取得または設定します。
		/// </summary>
		[DefaultValue(GaugeStyle.Base)]
		[Category("Appearance")]
		[Description("ゲージスタイルを示します。")]
		public GaugeStyle GaugeStyle {
			get {
				return gaugeStyle;
			}
			set {
				// Switching to Circular re-runs the ScreenMinimum setter, which pulls
				// ScreenMaximum within 360 of ScreenMinimum; for example, a range of 0..500
				// becomes 0..360.
				gaugeStyle = value;
				ScreenMinimum = ScreenMinimum;	// ScreenMinimum プロパティの値を、設定した GaugeStyle で拘束します。
				Invalidate();
			}
		}

		/// <summary>
		/// The control itself only stores this value. The designer reads it at drag start to choose
		/// whether a mouse drag edits Pivot, ScreenMaximum or ScreenMinimum; Default turns drag
		/// editing off.
		/// </summary>
		private ScreenDesign screenDesign = ScreenDesign.Default;
		/// <summary>
		/// フォームデザイナで設定する画面上の値を取得または設定します。
		/// </summary>
		[DefaultValue(ScreenDesign.Default)]
		[Category("Appearance")]
		[Description("フォームデザイナで設定する画面上の値を指定します。")]
		public ScreenDesign ScreenDesign {
			get {
				return screenDesign;
			}
			set {
				screenDesign = value;
			}
		}

		/// <summary>
		/// Maximum に対応した画面上の値を取得または設定します。
		/// </summary>
		[DefaultValue(100.0f)]
		[Category("Action")]
		[Description("Maximum に対応した画面上の値です。")]
		public float ScreenMaximum {
			get {
				return screenMaximum;
			}
			set {
				// The other limit is moved rather than this value refused. For example, in
				// Circular style with ScreenMinimum 0, setting 400 raises ScreenMinimum to 40.
				// That setter's own re-check then finds 400 <= 40 + 360 and stops.
				screenMaximum = value;
				if (ScreenMinimum > value) ScreenMinimum = value;
				else if(GaugeStyle == GaugeStyle.Circular && ScreenMinimum < value - 360.0f) ScreenMinimum = value - 360.0f;
				// ScreenValue only accepts assignments in design mode, so at runtime this clamp
				// has no effect and OnPaint's mapping governs.
				if (screenValue > value) ScreenValue = value;
				else if(GaugeStyle == GaugeStyle.Circular && ScreenValue < value - 360.0f) ScreenValue = value - 360.0f;
				Invalidate();
			}
		}

		private float screenMinimum = 0.0f;
		/// <summary>
		/// Minimum に対応した画面上の値を取得または設定します。
		/// </summary>
		[DefaultValue(0.0f)]
		[Category("Action")]
		[Description("Minimum に対応した画面上の値です。")]
		public float ScreenMinimum {
			get {
				return screenMinimum;
			}
			set {
				// Mirrors ScreenMaximum. For example, in Circular style with ScreenMaximum 270,
				// setting -200 lowers ScreenMaximum to 160.
				screenMinimum = value;
				if(ScreenMaximum < value) ScreenMaximum = value;
				else if(GaugeStyle == GaugeStyle.Circular && ScreenMaximum > value + 360.0f) ScreenMaximum = value + 360.0f;
				if(ScreenValue < value) ScreenValue = value;
				else if(GaugeStyle == GaugeStyle.Circular && ScreenValue > value + 360.0f) ScreenValue = value + 360.0f;
				Invalidate();
			}
		}

		private float screenValue = 0.0f;
		/// <summary>
		/// Value に対応した画面上の値を取得または設定します。
		/// </summary>
		[DefaultValue(0.0f)]
		[Category("Action")]
		[Description("Value に対応した画面上の値です。")]
		public float ScreenValue {
			get {
				return screenValue;
			}
			set {
				// Outside design mode assignments are dropped, because OnPaint recomputes
				// screenValue from Value. In design mode a value outside the range widens the
				// limits instead of being clamped; for example, 150 with ScreenMaximum 100 sets
				// ScreenMaximum to 150.
				if (this.DesignMode) {
					screenValue = value;
					if (ScreenMaximum < value) ScreenMaximum = value;
					else if (ScreenMinimum > value) ScreenMinimum = value;
					Invalidate();
				}
			}
		}

		private Point pivot = new Point(0, 0);
		/// <summary>
		/// 円ゲージのポインタの回転の中心を取得または設定します。
		/// </summary>
		[TypeConverter(typeof(PointConverter))]
		[Category("Layout")]
		[Description("円ゲージのポインタの回転の中心を示します。")]
		public Point Pivot {
			get {
				return pivot;
			}
			set {
				pivot = value;
				Invalidate();
			}
		}
		/// <summary>
		/// The designer writes Pivot into the form's code only when it is not the origin;
		/// ResetPivot backs the property grid's Reset command.
		/// </summary>
		public bool ShouldSerializePivot() {return pivot != new Point(0, 0);}
		public void ResetPivot() {pivot = new Point(0, 0);}

		private bool fitRegionToImage = false;
		/// <summary>
		/// リージョンをイメージに合わせるかどうかを取得または設定します。
		/// </summary>
		[DefaultValue(false)]
		[Category("Appearance")]
		[Description("リージョンをイメージに合わせるかどうかを示します。")]
		public bool FitRegionToImage {
			get {
				return fitRegionToImage;
			}
			set {
				fitRegionToImage = value;
				Invalidate();
			}
		}

		private Bitmap image = null;
		/// <summary>
		/// コントロールの表面に表示されるイメージを取得または設定します。
		/// </summary>
		[DefaultValue((string)null)]
		[Category("Appearance")]
		[Description("コントロールの表面に表示されるイメージです。")]
		public Bitmap Image {
			get {
				return image;
			}
			set {
				image = value;
				// Only in design mode: the control takes the bitmap's size, and a Circular gauge
				// centres its pivot. For example, a 200x100 bitmap gives Pivot (100, 50).
				if (DesignMode && value != null) {
					Size = value.Size;
					if (GaugeStyle == GaugeStyle.Circular) {
						Pivot = new Point(Size.Width / 2, Size.Height / 2);
					}
				}
				Invalidate();
			}
		}

		private decimal resolution = 1;
		/// <summary>
		/// Value の分解能を取得または設定します。
		/// </summary>
		[Category("Action")]
		[Description("Value の分解能を示します。")]
		public decimal Resolution {
			get {
				return resolution;
			}
			set {
				if(value >= 0) {	// value < 0 の場合は、すでに設定されている値をそのまま返し、値を設定しません。
					resolution = value;
					Value = Value;	// Resolution プロパティの値を、Value プロパティの拘束に反映させます。
				}
			}
		}
		public bool ShouldSerializeResolution() {return resolution != 1;}
		public void ResetResolution() {resolution = 1;}

		private decimal maximum = 100;
		/// <summary>
		/// Value の最大値を取得または設定します。
		/// </summary>
		[Category("Action")]
		[Description("Value の最大値です。")]
		public decimal Maximum {
			get {
				return maximum;
			}
			set {
				maximum = value;
				// Minimum is lowered before Value is clamped, so the clamp sees the new range.
				if (Minimum > value) Minimum = value;
				if (Value > value) Value = value;
				Invalidate();
			}
		}
		public bool ShouldSerializeMaximum() {return maximum != 100;}
		public void ResetMaximum() {maximum = 100;}

		private decimal minimum = 0;
		/// <summary>
		/// Value の最小値を取得または設定します。
		/// </summary>
		[Category("Action")]
		[Description("Value の最小値です。")]
		public decimal Minimum {
			get {
				return minimum;
			}
			set {
				minimum = value;
				// Mirrors Maximum: Maximum is raised first to keep Minimum <= Maximum, then Value.
				if (Maximum < value) Maximum = value;
				if (Value < value) Value = value;
				Invalidate();
			}
		}
		public bool ShouldSerializeMinimum() {return minimum != 0;}
		public void ResetMinimum() {minimum = 0;}

		private decimal _value = 0;
		/// <summary>
		/// ゲージポインタの現在の値を取得または設定します。
		/// </summary>
		[Category("Action")]
		[Description("ゲージポインタの現在の値です。")]
		public decimal Value {
			get {
				return _value;
			}
			set {
				// A zero Resolution skips quantizing. Otherwise the remainder is subtracted, which
				// truncates toward zero: 7.3 with Resolution 0.5 gives 7.0, and -7.3 gives -7.0.
				if (Resolution > 0) {
					value -= value % Resolution;
					// Converting through double keeps at most about 15 significant digits of the
					// decimal.
					value = (decimal)(double)value;
				}

				// Clamping runs after quantizing, so a limit that is not a multiple wins. For
				// example, with Maximum 99.7 and Resolution 1, 100 stays 100 and is then clamped
				// to 99.7.
				if (value > Maximum) value = Maximum;
				else if (value < Minimum) value = Minimum;

				// Repaints only on a real change, so re-assigning Value from the Resolution or
				// limit setters costs nothing when nothing moves.
				if (_value != value) {
					_value = value;
					Invalidate();
				}
			}
		}
		public bool ShouldSerializeValue() {return _value != 0;}
		/// <summary>
		/// Goes through the setter, so 0 is clamped into range; with Minimum 10 the result is 10.
		/// </summary>
		public void ResetValue() {Value = 0;}

		#region OnCreateControl
		protected override void OnCreateControl() {
            // The stamp is refreshed before Common.VerifyValue receives ZyxCode and ZyxData, and
            // the base call runs last.
            SetValue();
            Common.VerifyValue(this, ZyxCode, ZyxData, DesignMode);
			base.OnCreateControl();
		}
		#endregion

		#region OnSizeChanged
		protected override void OnSizeChanged(EventArgs e) {
            // Resizing in the designer stamps the control again through SetValue.
            SetValue();
			base.OnSizeChanged(e);
		}
		#endregion

		#region OnPaint
		protected override void OnPaint(System.Windows.Forms.PaintEventArgs pe) {
			base.OnPaint (pe);

			// Nothing is drawn before the control is created, without an image, or when Maximum
			// equals Minimum, which would divide by zero below.
			if (Created && Image != null && Maximum != Minimum) {
				if (!DesignMode) {
					// Linear mapping; for example, Value 25 in 0..100 with a screen range of
					// 0..270 gives 0.25 * 270 = 67.5 degrees. In design mode the dragged
					// screenValue is kept instead.
					screenValue = (float)((Value - Minimum) / (Maximum - Minimum)) * (ScreenMaximum - ScreenMinimum) + ScreenMinimum;
				}

				// When FitRegionToImage is set, the region gets the same rotation or shift as the
				// drawing, so the control's shape follows the drawn pointer.
				Region region = FitRegionToImage ? Common.GetBitmapRegion(ClientRectangle, Image) : null;

				pe.Graphics.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.HighQuality;
				if (GaugeStyle == GaugeStyle.Circular) {
					if (FitRegionToImage) {
						//Region レクトを回転
						System.Drawing.Drawing2D.Matrix matrix = new System.Drawing.Drawing2D.Matrix();
						// The region and the image both turn by ScreenValue plus
						// Common.adjustAngle about the same pivot, so they stay aligned.
						matrix.RotateAt(ScreenValue + Common.adjustAngle, Pivot);
						region.Transform(matrix);
					}

					// With translate before rotate, drawing at -Pivot puts the image's Pivot pixel
					// at the origin, rotates it there, then moves it to Pivot, so the image turns
					// about that pixel.
					pe.Graphics.TranslateTransform(Pivot.X, Pivot.Y);
					pe.Graphics.RotateTransform(ScreenValue + Common.adjustAngle);
					if (Enabled) {
						pe.Graphics.DrawImage(Image, -Pivot.X, -Pivot.Y, Image.Width, Image.Height);
					}
					else {
						// A disabled gauge draws the same image greyed, at the same rotation.
						ControlPaint.DrawImageDisabled(pe.Graphics, Image, -Pivot.X, -Pivot.Y, this.BackColor);
					}
				}
				else {
					if (this.GaugeStyle == GaugeStyle.Horizontal) {
						if (FitRegionToImage) {
							// A positive ScreenValue moves the image right by that many pixels.
							region.Translate(ScreenValue, 0.0f);
						}

						pe.Graphics.TranslateTransform(ScreenValue, 0.0f);
					}
					else if (this.GaugeStyle == GaugeStyle.Vertical) {
						if (FitRegionToImage) {
							// Screen y grows downward, so the value is negated to make a positive
							// ScreenValue move the image up.
							region.Translate(0.0f, -ScreenValue);
						}

						pe.Graphics.TranslateTransform(0.0f, -ScreenValue);
					}

					if (Enabled) {
						pe.Graphics.DrawImage(Image, 0, 0, Image.Width, Image.Height);
					}
					else {
						ControlPaint.DrawImageDisabled(pe.Graphics, Image, 0, 0, this.BackColor);
					}
				}

				// A region left over from an earlier FitRegionToImage is cleared, but only when
				// one exists, so plain paints don't reassign it.
				if (FitRegionToImage) Region = region;
				else if (Region != null) Region = null;
			}
		}
		#endregion
	}

	/// <summary>
	/// FreeShapeGauge のスタイルを指定します。
	/// </summary>
	public enum GaugeStyle {
		Base = 0,
		Circular = 1,
		Horizontal = 2,
		Vertical = 3
	}

	/// <summary>
	/// FreeShapeGauge のフォームデザイナで設定する画面上の値を指定します。
	/// </summary>
	public enum ScreenDesign {
		Default = 0,
		Pivot = 1,
		ScreenMaximum = 2,
		ScreenMinimum = 3
	}

	/// <summary>
	/// マウスカーソルが置かれた部分を指します。
	/// </summary>
	enum Element {
		None		= 0,
		Slider		= 1,
		UpButton	= 2,
		DownButton	= 3,
		Count		= 4					// サイズを求めるために使用
	}

	/// <summary>
	/// コントロールの状態を示します。
	/// </summary>
	enum State {
		Normal		= 0,
		Hover		= 1,
		Active		= 2,
		Disabled	= 3,
		Focused		= 4,
		Count		= 5
	}

	public delegate void TurnEventHandler(object sender, TurnEventArgs te);
	/// <summary>
	/// ValueChange イベントを処理するメソッドを表します。
	/// </summary>
	public delegate void ValueChangedEventHandler(object sender, System.EventArgs e);
}
