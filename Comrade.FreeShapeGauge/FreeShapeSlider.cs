/*
 * Draws a Windows Forms slider whose track, knob and two step buttons can each be painted from
 * caller-supplied bitmaps per state, or else with system scroll-bar drawing. A decimal Value, kept
 * within Minimum..Maximum and snapped to multiples of Resolution, drives everything: its setter
 * moves the knob rectangle, raises ValueChanged and repaints. SetRectangles lays out the base,
 * knob and button rectangles from the client area, Orientation and the Normal images' sizes, and
 * does nothing until the control is created. OnPaint reads those rectangles with the element,
 * mouseDown, mouseHover and mousePoint fields set by the mouse and key handlers. Holding a button
 * or key runs a timer that calls Up or Down, while clicking or dragging the track maps the pointer
 * to a value through TrackMouse.
 */
using System;
using System.ComponentModel;
using System.ComponentModel.Design;
using System.Drawing;
using System.Windows.Forms;
using System.Runtime.CompilerServices; // MethodImplOptions

namespace Comrade.FreeShapeGauge
{
	/// <summary>
	/// FreeShapeSlider は帯状のスライダ・ノブを持った自由形状のスライダコントロールです。
	/// </summary>
	[DefaultEvent("ValueChanged")]
	[DefaultProperty("Value")]
	[ToolboxBitmap(typeof(FreeShapeSlider), "FreeShapeSlider.ico")]
	[LicenseProvider(typeof(LicenseProvider))]
	public class FreeShapeSlider : System.Windows.Forms.Control
	{
		#region 内部変数

		private System.ComponentModel.Container components;
		/// <summary>
		/// Backing fields for ZyxCode and ZyxData; SetValue writes them as a pair in design mode,
		/// both zero or both set.
		/// </summary>
		private int zyxCode;
		private long zyxData;
		/// <summary>
		/// Which part is currently held: None, Slider while dragging, or UpButton/DownButton while
		/// a mouse press or key repeat is running. OnTimer and OnPaint both branch on it.
		/// </summary>
		private Element element;
		/// <summary>
		/// True only between a left-button down and up; while set, UpKey and DownKey are ignored so
		/// the keyboard cannot take over a mouse repeat.
		/// </summary>
		private bool mouseDown;
		private bool mouseHover;
		private Orientation orientation;
		private decimal increment = 1;
		private decimal resolution = 1;
		private decimal minimum;
		private decimal maximum = 100;
		private decimal _value;
		private bool useButtons = true;
		private ValueChangedEventHandler ValueChangedHandler;
		private System.Windows.Forms.Timer timer = new System.Windows.Forms.Timer();
		/// <summary>
		/// Last pointer position in client coordinates, updated on mouse down and move; OnTimer and
		/// OnPaint hit-test against it.
		/// </summary>
		private Point mousePoint = new Point(0, 0);
		private Bitmap normalBaseImage;
		private Bitmap normalLowerBaseImage;
		private Bitmap normalHigherBaseImage;
		private Bitmap disabledBaseImage;
		private Bitmap disabledLowerBaseImage;
		private Bitmap disabledHigherBaseImage;
		private Bitmap focusedBaseImage;
		private Bitmap focusedLowerBaseImage;
		private Bitmap focusedHigherBaseImage;
		/// <summary>
		/// Indexed by (int)State, one slot per state. Only the Normal entries feed the layout; the
		/// other states are used only for painting.
		/// </summary>
		private Bitmap[] bmpsSlider = new Bitmap[5];
		private Bitmap[] bmpsUpButton = new Bitmap[5];
		private Bitmap[] bmpsDownButton = new Bitmap[5];
		/// <summary>
		/// Client-coordinate layout rebuilt by SetRectangles; these stay empty until that runs on a
		/// created control.
		/// </summary>
		private Rectangle rcBase = new Rectangle(0, 0, 0, 0);
		private Rectangle rcSlider = new Rectangle(0, 0, 0, 0);
		private Rectangle rcUpButton = new Rectangle(0, 0, 0, 0);
		private Rectangle rcDownButton = new Rectangle(0, 0, 0, 0);
		/// <summary>
		/// Keys.Add and Keys.Subtract are the numeric keypad plus and minus keys.
		/// </summary>
		private Keys upKey = Keys.Add;
		private Keys downKey = Keys.Subtract;

		#endregion

		public FreeShapeSlider()
		{
			// この呼び出しは、Windows.Forms フォーム デザイナで必要です。
			//
			InitializeComponent();

			// UserPaint with AllPaintingInWmPaint and DoubleBuffer means OnPaint draws the whole
			// control off-screen; Selectable lets it take focus for the keys; ResizeRedraw
			// repaints on every resize.
			SetStyle(ControlStyles.UserPaint | ControlStyles.ResizeRedraw | ControlStyles.Selectable | ControlStyles.SupportsTransparentBackColor | ControlStyles.AllPaintingInWmPaint | ControlStyles.DoubleBuffer, true);
			timer.Interval = Interval;
			// The timer stays disabled until a button or key press enables it; each tick then
			// steps the value once.
			timer.Tick += new EventHandler(OnTimer);
		}

		/// <summary>
		/// 使用されているリソースに後処理を実行します。
		/// </summary>
		protected override void Dispose(bool disposing)
		{
			if (disposing)
			{
				if (components != null)
					components.Dispose();
				// Only the timer and the designer container are disposed here; the assigned
				// bitmaps are not disposed by this control.
				timer.Dispose();
			}
			base.Dispose(disposing);
		}

		#region コンポーネント デザイナで生成されたコード
		/// <summary>
		/// デザイナ サポートに必要なメソッドです。このメソッドの内容を
		/// コード エディタで変更しないでください。
		/// </summary>
		private void InitializeComponent()
		{
			components = new System.ComponentModel.Container();
		}
		#endregion

		#region ZyxCode
		/// <summary>
		/// Hidden from the property grid; DefaultValue lets the designer skip writing it while it
		/// is zero.
		/// </summary>
		[Browsable(false),
		DefaultValue(0)]
		public int ZyxCode
		{
			get { return zyxCode; }
			set { zyxCode = value; }
		}

		[Browsable(false),
		DefaultValue((long)0)]
		public long ZyxData
		{
			get { return zyxData; }
			set { zyxData = value; }
		}

		/// <summary>
		/// Runs only in design mode, so at run time ZyxCode and ZyxData keep whatever values were
		/// serialized. The current tick count is passed to Common.GetValue; a zero result clears
		/// both properties, any other result is stored together with the same ticks, so the two
		/// always come from one call.
		/// </summary>
		void SetValue()
		{
			if (DesignMode)
			{
				long ticks = DateTime.Now.Ticks;
				int value = Common.GetValue(this, ticks);
				if (value == 0)
				{
					ZyxCode = 0;
					ZyxData = 0;
				}
				else
				{
					ZyxCode = value;
					ZyxData = ticks;
				}
			}
		}
		#endregion

		#region Timerイベント
		/// <summary>
		/// Each tick steps once toward the held button or key. The first step comes one Interval
		/// after the press, because neither OnMouseDown nor OnKeyDown steps at once.
		/// </summary>
		void OnTimer(object sender, EventArgs e)
		{
			if (element == Element.UpButton)
			{
				// With no mouse button down the repeat came from a key, so the pointer does not
				// matter; with the mouse held the step happens only while the pointer is still
				// over the button, so sliding off pauses the repeat and sliding back resumes it.
				if (!mouseDown || rcUpButton.Contains(mousePoint))
				{
					Up();
				}
			}
			else if (element == Element.DownButton)
			{
				if (!mouseDown || rcDownButton.Contains(mousePoint))
				{
					Down();
				}
			}
		}
		#endregion

		#region その他
		/// <summary>
		/// Rebuilds all four rectangles from ClientRectangle. Horizontal puts the down button at
		/// the left and the up button at the right; vertical puts up at the top and down at the
		/// bottom. Button sizes come from the Normal button images, else from the system scroll-bar
		/// arrow size, and are zero when UseButtons is false. Example: client 240 wide with 17-wide
		/// buttons gives a base from X 17, 206 wide, and an up button at X 223.
		/// </summary>
		void SetRectangles()
		{
			// Before creation ClientRectangle is not final, so the layout is left alone and
			// OnCreateControl builds it later.
			if (Created)
			{
				rcBase = ClientRectangle;
				rcSlider = ClientRectangle;
				rcUpButton = ClientRectangle;
				rcDownButton = ClientRectangle;

				if (Orientation == Orientation.Horizontal)
				{
					// 長さをセット
					int sliderWidth = NormalSliderImage == null ? SystemInformation.HorizontalScrollBarThumbWidth : NormalSliderImage.Width;
					// Only the Normal images' sizes are read, so Hover, Active, Disabled and
					// Focused images should match them or they will be stretched into the same
					// rectangle.
					int upButtonWidth = UseButtons ? (NormalUpButtonImage == null ? SystemInformation.HorizontalScrollBarArrowWidth : NormalUpButtonImage.Width) : 0;
					int downButtonWidth = UseButtons ? (NormalDownButtonImage == null ? SystemInformation.HorizontalScrollBarArrowWidth : NormalDownButtonImage.Width) : 0;

					// 矩形領域調整
					rcBase.X = downButtonWidth;
					rcBase.Width = ClientRectangle.Width - (downButtonWidth + upButtonWidth);
					rcSlider.X = downButtonWidth;
					rcSlider.Width = sliderWidth;
					rcUpButton.X = ClientRectangle.Right - upButtonWidth;
					rcUpButton.Width = upButtonWidth;
					rcDownButton.Width = downButtonWidth;

					// スライダー位置再計算
					if (Maximum > Minimum)
						rcSlider.X += (int)(((decimal)(rcBase.Width - rcSlider.Width)) * (Value - Minimum) / (Maximum - Minimum));
				}
				else
				{
					// 長さをセット
					int sliderHeight = NormalSliderImage == null ? SystemInformation.VerticalScrollBarThumbHeight : NormalSliderImage.Height;
					int upButtonHeight = UseButtons ? (NormalUpButtonImage == null ? SystemInformation.VerticalScrollBarArrowHeight : NormalUpButtonImage.Height) : 0;
					int downButtonHeight = UseButtons ? (NormalDownButtonImage == null ? SystemInformation.VerticalScrollBarArrowHeight : NormalDownButtonImage.Height) : 0;

					// 矩形領域調整
					rcBase.Y = upButtonHeight;
					// The vertical knob starts at the bottom of the base and moves up by its value
					// fraction, so Minimum is at the bottom and Maximum at the top.
					rcBase.Height = ClientRectangle.Height - (upButtonHeight + downButtonHeight);
					rcSlider.Y = rcBase.Bottom - sliderHeight;
					rcSlider.Height = sliderHeight;
					rcUpButton.Height = upButtonHeight;
					rcDownButton.Y = ClientRectangle.Bottom - downButtonHeight;
					rcDownButton.Height = downButtonHeight;

					// スライダー位置再計算
					if (Maximum > Minimum)
						rcSlider.Y -= (int)(((decimal)(rcBase.Height - rcSlider.Height)) * (Value - Minimum) / (Maximum - Minimum));
				}
			}
		}

		/// <summary>
		/// Places the knob for the current Value without touching the base or buttons; the Value
		/// setter calls it, so SetRectangles must already have sized rcBase and rcSlider. When
		/// Maximum equals Minimum the knob is left where it is, which avoids dividing by zero.
		/// </summary>
		void SetSliderPosition()
		{
			if (Maximum > Minimum)
			{
				// Fraction of the range in [0, 1], given Value is clamped by its setter.
				decimal newPos = (Value - Minimum) / (Maximum - Minimum);
				if (Orientation == Orientation.Horizontal)
				{
					// Example: base Left 17, Width 206, knob 20, Value 50 of 0..100 gives X = 17 +
					// 186 * 0.5 = 110.
					rcSlider.X = (int)(((decimal)rcBase.Left) + ((decimal)(rcBase.Width - rcSlider.Width)) * newPos);
				}
				else
				{
					// Measured up from the base bottom and then back by the knob height, so the
					// knob's top edge lands on Y. Example: Bottom 183, Height 166, knob 16, Value
					// at Minimum gives 183 - 0 - 16 = 167; at Maximum it gives 183 - 150 - 16 =
					// 17, the base top.
					rcSlider.Y = (int)(((decimal)rcBase.Bottom) - ((decimal)(rcBase.Height - rcSlider.Height)) * newPos - ((decimal)rcSlider.Height));
				}
			}
		}

		/// <summary>
		/// Turns the pointer into a value while the knob is dragged; the result then goes through
		/// the Value setter, so it is snapped to Resolution and the knob is repositioned from the
		/// snapped value, not from the raw pointer.
		/// </summary>
		void TrackMouse()
		{
			if (element == Element.Slider && Maximum > Minimum)
			{
				if (Orientation == Orientation.Horizontal)
				{
					// Clamps the pointer so the knob centre cannot pass half a knob from either
					// end of the base; a pointer beyond the track pins the value to Minimum or
					// Maximum.
					int x = Math.Min(Math.Max(mousePoint.X, rcBase.Left + rcSlider.Width / 2), rcBase.Right - rcSlider.Width / 2);
					// Maps the knob centre linearly onto the range. Example: track 200 wide at
					// Left 0, knob 20, pointer at 100 gives 100 * (100 - 10) / 180 = 50. A track
					// as wide as the knob leaves it no room to move, and Value as it is.
					if (rcBase.Width != rcSlider.Width)
						Value = (Maximum - Minimum) * (x - (rcBase.Left + rcSlider.Width / 2)) / (rcBase.Width - rcSlider.Width) + Minimum;
				}
				else
				{
					// Same clamp on the vertical axis.
					int y = Math.Min(Math.Max(mousePoint.Y, rcBase.Top + rcSlider.Height / 2), rcBase.Bottom - rcSlider.Height / 2);
					// Inverted against the horizontal case, since Minimum is at the bottom.
					// Example: base Top 0, Bottom 200, knob 20, pointer at 100 gives 100 * (200 -
					// 10 - 100) / 180 = 50.
					if (rcBase.Height != rcSlider.Height)
						Value = (Maximum - Minimum) * (rcBase.Bottom - rcSlider.Height / 2 - y) / (rcBase.Height - rcSlider.Height) + Minimum;
				}
			}
		}
		#endregion

		#region ValueChanged イベント
		/// <summary>
		/// Value プロパティの値が変更されたとき発生するイベントです。
		/// </summary>
		public event ValueChangedEventHandler ValueChanged
		{
			// Synchronized on an instance accessor locks the control itself, so concurrent add and
			// remove calls on ValueChanged are serialized.
			[MethodImpl(MethodImplOptions.Synchronized)]
			add
			{
				ValueChangedHandler += value;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			remove
			{
				ValueChangedHandler -= value;
			}
		}

		/// <summary>
		/// ValueChangedEvent を発生させます。ValueChangedEvent をオーバーライドした場合でも、必ずこのメソッドを呼び出してください。
		/// </summary>
		protected virtual void OnValueChanged(EventArgs e)
		{
			// Invoked with the control as sender; raised only from the Value setter, and only when
			// the stored value actually changes.
			if (ValueChangedHandler != null)
				ValueChangedHandler(this, e);
		}
		#endregion

		#region プロパティ

		/// <summary>
		/// コントロールの向きを取得・設定します。
		/// </summary>
		[Description("コントロールの向きです。")]
		[Category("Appearance")]
		[DefaultValue(Orientation.Horizontal)]
		public Orientation Orientation
		{
			get { return orientation; }
			set
			{
				orientation = value;
				// The rectangles depend on orientation, so they are rebuilt before the repaint.
				SetRectangles();
				Invalidate();
			}
		}

		/// <summary>
		/// アップボタン・ダウンボタンを表示するかどうかを取得・設定します。
		/// </summary>
		[Description("アップボタン・ダウンボタンを表示するかどうかを指定します。")]
		[Category("Action")]
		[DefaultValue(true)]
		public bool UseButtons
		{
			get { return useButtons; }
			set
			{
				useButtons = value;
				// Button sizes drop to zero when disabled, so the base and knob grow into the
				// freed space.
				SetRectangles();
				Invalidate();
			}
		}

		#region Increment, Resolution, Maximum, Minimum, Value
		/// <summary>
		/// Up メソッドと Down メソッドで増減する量を取得・設定します。
		/// 値は 0 以上である必要があります。
		/// </summary>
		[Description("Up/Down メソッドで増減する量を示します。")]
		[Category("Action")]
		public decimal Increment
		{
			get { return increment; }
			set
			{
				// Negative values are ignored silently; the previous increment stays.
				if (value >= 0)
				{
					increment = value;
				}
			}
		}
		/// <summary>
		/// Increment プロパティを格納する必要があるかどうかを返します。
		/// </summary>
		public bool ShouldSerializeIncrement()
		{
			// Together with ResetIncrement this follows the ShouldSerialize/Reset naming pattern
			// that the designer uses in place of a DefaultValue attribute.
			return increment != 1;
		}
		/// <summary>
		/// Increment プロパティを初期状態に戻します。
		/// </summary>
		public void ResetIncrement()
		{
			increment = 1;
		}

		/// <summary>
		/// Value の分解能を取得・設定します。
		/// 値は 0 以上である必要があります。
		/// </summary>
		[Description("Value の分解能を示します。")]
		[Category("Action")]
		public decimal Resolution
		{
			get { return resolution; }
			set
			{
				// Negative values are ignored silently. Zero turns snapping off in the Value
				// setter.
				if (value >= 0)
				{
					resolution = value;
					// Pushes the current value through the setter again so it lands on the new
					// grid. Example: Value 23 with Resolution set to 5 becomes 20 and raises
					// ValueChanged; a value already on the grid raises nothing.
					Value = Value;
				}
			}
		}
		/// <summary>
		/// Resolution プロパティを格納する必要があるかどうかを返します。
		/// </summary>
		public bool ShouldSerializeResolution()
		{
			return resolution != 1;
		}
		/// <summary>
		/// Resolution プロパティを初期状態に戻します。
		/// </summary>
		public void ResetResolution()
		{
			resolution = 1;
		}

		/// <summary>
		/// Value の最大値を取得・設定します。
		/// </summary>
		[Description("Value の最大値です。")]
		[Category("Action")]
		public decimal Maximum
		{
			get { return maximum; }
			set
			{
				maximum = value;
				// Order matters: maximum is stored first, and Minimum is pulled down to it before
				// Value is clamped, so the Value setter clamps against the new range.
				if (Minimum > value) Minimum = value;
				// Example: Minimum 0, Value 80, setting Maximum to -10 first moves Minimum to -10
				// and then clamps Value to -10.
				if (Value > value) Value = value;
				// The knob position depends on the range, so the layout is rebuilt.
				SetRectangles();
				Invalidate();
			}
		}
		/// <summary>
		/// Maximum プロパティを格納する必要があるかどうかを返します。
		/// </summary>
		public bool ShouldSerializeMaximum()
		{
			return maximum != 100;
		}
		/// <summary>
		/// Maximum プロパティを初期状態に戻します。
		/// </summary>
		public void ResetMaximum()
		{
			maximum = 100;
		}

		/// <summary>
		/// Value の最小値を取得・設定します。
		/// </summary>
		[Description("Value の最小値です。")]
		[Category("Action")]
		public decimal Minimum
		{
			get { return minimum; }
			set
			{
				minimum = value;
				// Mirrors the Maximum setter: Maximum is pushed up first if needed, so Minimum
				// never ends above Maximum, then Value is raised.
				if (Maximum < value) Maximum = value;
				// Example: Maximum 100, Value 5, setting Minimum to 20 raises Value to 20 and
				// fires ValueChanged.
				if (Value < value) Value = value;
				SetRectangles();
				Invalidate();
			}
		}
		/// <summary>
		/// Minimum プロパティを格納する必要があるかどうかを返します。
		/// </summary>
		public bool ShouldSerializeMinimum()
		{
			return minimum != 0;
		}
		/// <summary>
		/// Minimum プロパティを初期状態に戻します。
		/// </summary>
		public void ResetMinimum()
		{
			minimum = 0;
		}

		/// <summary>
		/// スライダ位置の現在の値を取得・設定します。
		/// </summary>
		[Description("スライダ位置の現在の値です。")]
		[Category("Action")]
		public decimal Value
		{
			get { return _value; }
			set
			{
				// Resolution に従って値を修正
				if (Resolution > 0)
				{
					// Decimal remainder keeps the sign of the dividend, so this truncates toward
					// zero. Example: Resolution 5 turns 23 into 20 and -23 into -20.
					value -= value % Resolution;
					value = (decimal)(double)value;
				}

				// 収まっているかチェック
				if (value > Maximum)
				{
					// The clamp runs after snapping, so Maximum or Minimum is stored as given even
					// when it is not a multiple of Resolution.
					value = Maximum;
				}
				else if (value < Minimum)
				{
					value = Minimum;
				}

				// 値を代入
				if (_value != value)
				{
					// Setting an unchanged value does nothing: no knob move, no event, no repaint.
					_value = value;
					SetSliderPosition();
					// The field and knob are already updated when handlers run, so a handler
					// reading Value sees the new value.
					OnValueChanged(new EventArgs());
					Invalidate();
				}
			}
		}
		/// <summary>
		/// Value プロパティを格納する必要があるかどうかを返します。
		/// </summary>
		public bool ShouldSerializeValue()
		{
			// Compared with zero, matching ResetValue.
			return _value != 0;
		}
		/// <summary>
		/// Value プロパティを初期状態に戻します。
		/// </summary>
		public void ResetValue()
		{
			// Goes through the setter, so if 0 lies outside Minimum..Maximum the nearer bound is
			// stored instead, and ValueChanged fires if the value moves.
			Value = 0;
		}
		#endregion

		/// <summary>
		/// 連続して増減するときの時間間隔 (ミリ秒単位) を取得・設定します。
		/// </summary>
		[Description("連続して増減するときの時間間隔 (ミリ秒単位) を示します。")]
		[Category("Action")]
		[DefaultValue(100)]
		public int Interval
		{
			// Has no backing field of its own; it reads and writes the repeat timer directly, and
			// the timer uses the new interval from its next start or tick.
			get { return timer.Interval; }
			set { timer.Interval = value; }
		}

		/// <summary>
		/// アップキーを取得・設定します。
		/// </summary>
		[Description("アップキーです。")]
		[Category("Action")]
		[DefaultValue(Keys.Add)]
		public Keys UpKey
		{
			get { return upKey; }
			set { upKey = value; }
		}

		/// <summary>
		/// ダウンキーを取得・設定します。
		/// </summary>
		[Description("ダウンキーです。")]
		[Category("Action")]
		[DefaultValue(Keys.Subtract)]
		public Keys DownKey
		{
			get { return downKey; }
			set { downKey = value; }
		}
		#endregion

		#region メソッド

		/// <summary>
		/// スライダを Increment 分増加させます。
		/// </summary>
		public void Up()
		{
			// A step below Resolution would be snapped back toward zero, so it takes one Resolution.
			Value += Math.Max(Increment, Resolution);
		}

		/// <summary>
		/// スライダを Increment 分減少させます。
		/// </summary>
		public void Down()
		{
			// Example: Value 7, Increment 1, Resolution 5 steps by 5, and 7 - 5 = 2 snaps to 0; Up
			// from 7 gives 12, which snaps to 10.
			Value -= Math.Max(Increment, Resolution);
		}
		#endregion

		#region Image
		/// <summary>
		/// イネーブル時のスライダ移動領域の背景画像を取得・設定します。
		/// </summary>
		[Description("イネーブル時のスライダ移動領域の背景イメージです。")]
		[Category("Appearance")]
		[DefaultValue(null)]
		public Bitmap NormalBaseImage
		{
			get { return normalBaseImage; }
			set
			{
				// Base images only change what is painted, not the layout, so there is no
				// SetRectangles call.
				normalBaseImage = value;
				Invalidate();
			}
		}

		/// <summary>
		/// イネーブル時のスライダ位置より下位部分の背景画像を取得・設定します。
		/// </summary>
		[Description("イネーブル時のスライダ位置より下位部分の背景イメージです。")]
		[Category("Appearance")]
		[DefaultValue(null)]
		public Bitmap NormalLowerBaseImage
		{
			get { return normalLowerBaseImage; }
			set
			{
				normalLowerBaseImage = value;
				Invalidate();
			}
		}
		/// <summary>
		/// イネーブル時のスライダ位置より上位部分の背景画像を取得・設定します。
		/// </summary>
		[Description("イネーブル時のスライダ位置より上位部分の背景イメージです。")]
		[Category("Appearance")]
		[DefaultValue(null)]
		public Bitmap NormalHigherBaseImage
		{
			get { return normalHigherBaseImage; }
			set
			{
				normalHigherBaseImage = value;
				Invalidate();
			}
		}
		/// <summary>
		/// ディセーブル時のスライダ移動領域の背景画像を取得・設定します。
		/// </summary>
		[Description("ディセーブル時のスライダ移動領域の背景イメージです。")]
		[Category("Appearance")]
		[DefaultValue(null)]
		public Bitmap DisabledBaseImage
		{
			get { return disabledBaseImage; }
			set
			{
				disabledBaseImage = value;
				Invalidate();
			}
		}
		/// <summary>
		/// ディセーブル時のスライダ位置より下位部分の背景画像を取得・設定します。
		/// </summary>
		[Description("ディセーブル時のスライダ位置より下位部分の背景イメージです。")]
		[Category("Appearance")]
		[DefaultValue(null)]
		public Bitmap DisabledLowerBaseImage
		{
			get { return disabledLowerBaseImage; }
			set
			{
				disabledLowerBaseImage = value;
				Invalidate();
			}
		}

		/// <summary>
		/// ディセーブル時のスライダ位置より上位部分の背景画像を取得・設定します。
		/// </summary>
		[Description("ディセーブル時のスライダ位置より上位部分の背景イメージです。")]
		[Category("Appearance")]
		[DefaultValue(null)]
		public Bitmap DisabledHigherBaseImage
		{
			get { return disabledHigherBaseImage; }
			set
			{
				disabledHigherBaseImage = value;
				Invalidate();
			}
		}

		/// <summary>
		/// フォーカス時のスライダ移動領域の背景画像を取得・設定します。
		/// </summary>
		[Description("フォーカス時のスライダ移動領域の背景イメージです。")]
		[Category("Appearance")]
		[DefaultValue(null)]
		public Bitmap FocusedBaseImage
		{
			get { return focusedBaseImage; }
			set
			{
				focusedBaseImage = value;
				Invalidate();
			}
		}

		/// <summary>
		/// フォーカス時のスライダ位置より下位部分の背景画像を取得・設定します。
		/// </summary>
		[Description("フォーカス時のスライダ位置より下位部分の背景イメージです。")]
		[Category("Appearance")]
		[DefaultValue(null)]
		public Bitmap FocusedLowerBaseImage
		{
			get { return focusedLowerBaseImage; }
			set
			{
				focusedLowerBaseImage = value;
				Invalidate();
			}
		}
		/// <summary>
		/// フォーカス時のスライダ位置より上位部分の背景画像を取得・設定します。
		/// </summary>
		[Description("フォーカス時のスライダ位置より上位部分の背景イメージです。")]
		[Category("Appearance")]
		[DefaultValue(null)]
		public Bitmap FocusedHigherBaseImage
		{
			get { return focusedHigherBaseImage; }
			set
			{
				focusedHigherBaseImage = value;
				Invalidate();
			}
		}

		/// <summary>
		/// 通常時のスライダの画像を取得・設定します。
		/// </summary>
		[Description("通常時のスライダのイメージです。")]
		[Category("Appearance")]
		[DefaultValue(null)]
		public Bitmap NormalSliderImage
		{
			get { return bmpsSlider[(int)State.Normal]; }
			set
			{
				bmpsSlider[(int)State.Normal] = value;
				// The Normal knob image sets the knob's size, so the layout is rebuilt.
				SetRectangles();
				Invalidate();
			}
		}
		/// <summary>
		/// マウス通過時のスライダの画像を取得・設定します。
		/// </summary>
		[Description("マウス通過時のスライダのイメージです。")]
		[Category("Appearance")]
		[DefaultValue(null)]
		public Bitmap HoverSliderImage
		{
			get { return bmpsSlider[(int)State.Hover]; }
			set
			{
				bmpsSlider[(int)State.Hover] = value;
				// Non-Normal images only repaint; they are drawn into the rectangle sized from
				// NormalSliderImage.
				Invalidate();
			}
		}
		/// <summary>
		/// アクティブ時のスライダの画像を取得・設定します。
		/// </summary>
		[Description("アクティブ時のスライダのイメージです。")]
		[Category("Appearance")]
		[DefaultValue(null)]
		public Bitmap ActiveSliderImage
		{
			get { return bmpsSlider[(int)State.Active]; }
			set
			{
				bmpsSlider[(int)State.Active] = value;
				Invalidate();
			}
		}
		/// <summary>
		/// 無効時のスライダの画像を取得・設定します。
		/// </summary>
		[Description("無効時のスライダのイメージです。")]
		[Category("Appearance")]
		[DefaultValue(null)]
		public Bitmap DisabledSliderImage
		{
			get { return bmpsSlider[(int)State.Disabled]; }
			set
			{
				bmpsSlider[(int)State.Disabled] = value;
				Invalidate();
			}
		}
		/// <summary>
		/// フォーカス時のスライダの画像を取得・設定します。
		/// </summary>
		[Description("フォーカス時のスライダのイメージです。")]
		[Category("Appearance")]
		[DefaultValue(null)]
		public Bitmap FocusedSliderImage
		{
			get { return bmpsSlider[(int)State.Focused]; }
			set
			{
				bmpsSlider[(int)State.Focused] = value;
				Invalidate();
			}
		}

		/// <summary>
		/// 通常時のアップボタンの画像を取得・設定します。
		/// </summary>
		[Description("通常時のアップボタンのイメージです。")]
		[Category("Appearance")]
		[DefaultValue(null)]
		public Bitmap NormalUpButtonImage
		{
			get { return bmpsUpButton[(int)State.Normal]; }
			set
			{
				bmpsUpButton[(int)State.Normal] = value;
				// The Normal up-button image sets the button's size, so the layout is rebuilt.
				SetRectangles();
				Invalidate();
			}
		}
		/// <summary>
		/// マウス通過時のアップボタンの画像を取得・設定します。
		/// </summary>
		[Description("マウス通過時のアップボタンのイメージです。")]
		[Category("Appearance")]
		[DefaultValue(null)]
		public Bitmap HoverUpButtonImage
		{
			get { return bmpsUpButton[(int)State.Hover]; }
			set
			{
				bmpsUpButton[(int)State.Hover] = value;
				Invalidate();
			}
		}
		/// <summary>
		/// アクティブ時のアップボタンの画像を取得・設定します。
		/// </summary>
		[Description("アクティブ時のアップボタンのイメージです。")]
		[Category("Appearance")]
		[DefaultValue(null)]
		public Bitmap ActiveUpButtonImage
		{
			get { return bmpsUpButton[(int)State.Active]; }
			set
			{
				bmpsUpButton[(int)State.Active] = value;
				Invalidate();
			}
		}
		/// <summary>
		/// 無効時のアップボタンの画像を取得・設定します。
		/// </summary>
		[Description("無効時のアップボタンのイメージです。")]
		[Category("Appearance")]
		[DefaultValue(null)]
		public Bitmap DisabledUpButtonImage
		{
			get { return bmpsUpButton[(int)State.Disabled]; }
			set
			{
				bmpsUpButton[(int)State.Disabled] = value;
				Invalidate();
			}
		}
		/// <summary>
		/// フォーカス時のアップボタンの画像を取得・設定します。
		/// </summary>
		[Description("フォーカス時のアップボタンのイメージです。")]
		[Category("Appearance")]
		[DefaultValue(null)]
		public Bitmap FocusedUpButtonImage
		{
			get { return bmpsUpButton[(int)State.Focused]; }
			set
			{
				bmpsUpButton[(int)State.Focused] = value;
				Invalidate();
			}
		}

		/// <summary>
		/// 通常時のダウンボタンの画像を取得・設定します。
		/// </summary>
		[Description("通常時のダウンボタンのイメージです。")]
		[Category("Appearance")]
		[DefaultValue(null)]
		public Bitmap NormalDownButtonImage
		{
			get { return bmpsDownButton[(int)State.Normal]; }
			set
			{
				bmpsDownButton[(int)State.Normal] = value;
				// The Normal down-button image sets the button's size, so the layout is rebuilt.
				SetRectangles();
				Invalidate();
			}
		}
		/// <summary>
		/// マウス通過時のダウンボタンの画像を取得・設定します。
		/// </summary>
		[Description("マウス通過時のダウンボタンのイメージです。")]
		[Category("Appearance")]
		[DefaultValue(null)]
		public Bitmap HoverDownButtonImage
		{
			get { return bmpsDownButton[(int)State.Hover]; }
			set
			{
				bmpsDownButton[(int)State.Hover] = value;
				Invalidate();
			}
		}
		/// <summary>
		/// アクティブ時のダウンボタンの画像を取得・設定します。
		/// </summary>
		[Description("アクティブ時のダウンボタンのイメージです。")]
		[Category("Appearance")]
		[DefaultValue(null)]
		public Bitmap ActiveDownButtonImage
		{
			get { return bmpsDownButton[(int)State.Active]; }
			set
			{
				bmpsDownButton[(int)State.Active] = value;
				Invalidate();
			}
		}
		/// <summary>
		/// 無効時のダウンボタンの画像を取得・設定します。
		/// </summary>
		[Description("無効時のダウンボタンのイメージです。")]
		[Category("Appearance")]
		[DefaultValue(null)]
		public Bitmap DisabledDownButtonImage
		{
			get { return bmpsDownButton[(int)State.Disabled]; }
			set
			{
				bmpsDownButton[(int)State.Disabled] = value;
				Invalidate();
			}
		}
		/// <summary>
		/// フォーカス時のダウンボタンの画像を取得・設定します。
		/// </summary>
		[Description("フォーカス時のダウンボタンのイメージです。")]
		[Category("Appearance")]
		[DefaultValue(null)]
		public Bitmap FocusedDownButtonImage
		{
			get { return bmpsDownButton[(int)State.Focused]; }
			set
			{
				bmpsDownButton[(int)State.Focused] = value;
				Invalidate();
			}
		}
		#endregion

		#region イベント
		/// <summary>
		/// The order is SetValue, then Common.VerifyValue with the stored pair and the design-mode
		/// flag, then the first layout, and the base handler last.
		/// </summary>
		protected override void OnCreateControl()
		{
			SetValue();
			Common.VerifyValue(this, ZyxCode, ZyxData, DesignMode);
			SetRectangles();
			base.OnCreateControl();
		}
		protected override void OnSizeChanged(EventArgs e)
		{
			// The rectangles depend on ClientRectangle, so every resize rebuilds them.
			SetValue();
			SetRectangles();
			base.OnSizeChanged(e);
		}

		protected override void OnGotFocus(EventArgs e)
		{
			// Focus can switch the Focused images in and out, so the whole control is repainted.
			Invalidate();
			base.OnGotFocus(e);
		}
		protected override void OnLostFocus(EventArgs e)
		{
			// The key-up goes elsewhere once focus moves on, so a repeat stops here.
			element = Element.None;
			timer.Enabled = false;
			Invalidate();
			base.OnLostFocus(e);
		}

		/// <summary>
		/// Marks UpKey and DownKey as input keys so they reach OnKeyDown instead of being handled
		/// as dialog keys. keyData includes modifiers, so Shift with UpKey does not match.
		/// </summary>
		protected override bool IsInputKey(Keys keyData)
		{
			if (keyData == UpKey ||
				keyData == DownKey) return true;

			return base.IsInputKey(keyData);
		}
		protected override void OnKeyDown(KeyEventArgs ke)
		{
			// A key press is ignored while the left mouse button is held, so a mouse repeat or
			// drag is not taken over.
			if (!mouseDown)
			{
				if (ke.KeyData == UpKey)
				{
					element = Element.UpButton;
					// Starts the repeat; OnTimer makes the first step one Interval later.
					timer.Enabled = true;
					Invalidate();
				}
				else if (ke.KeyData == DownKey)
				{
					element = Element.DownButton;
					timer.Enabled = true;
					Invalidate();
				}
			}
			base.OnKeyDown(ke);
		}
		protected override void OnKeyUp(KeyEventArgs ke)
		{
			if (!mouseDown)
			{
				// Only the key that started the repeat stops it, so releasing the other key leaves
				// a running repeat alone.
				if (ke.KeyData == UpKey && element == Element.UpButton)
				{
					element = Element.None;
					timer.Enabled = false;
					Invalidate();
				}
				else if (ke.KeyData == DownKey && element == Element.DownButton)
				{
					element = Element.None;
					timer.Enabled = false;
					Invalidate();
				}
			}
			base.OnKeyUp(ke);
		}

		/// <summary>
		/// Only the left button is handled. A press first takes focus and cancels any keyboard
		/// repeat, then hit-tests the up button, the down button and otherwise the track.
		/// </summary>
		protected override void OnMouseDown(MouseEventArgs me)
		{
			if (Created && me.Button == MouseButtons.Left)
			{
				if (!Focused) Focus();
				element = Element.None;
				timer.Enabled = false;

				mouseDown = true;
				mousePoint.X = me.X;
				mousePoint.Y = me.Y;
				if (rcUpButton.Contains(mousePoint))
				{
					element = Element.UpButton;
					timer.Enabled = true;
				}
				else if (rcDownButton.Contains(mousePoint))
				{
					element = Element.DownButton;
					timer.Enabled = true;
				}
				else
				{
					// Anything that is not a button counts as the track, so a click anywhere on
					// the base jumps the knob to the pointer and starts a drag, not just a click
					// on the knob.
					element = Element.Slider;
					TrackMouse();
				}
				Invalidate();
			}
			base.OnMouseDown(me);
		}
		protected override void OnMouseUp(MouseEventArgs me)
		{
			if (Created && me.Button == MouseButtons.Left)
			{
				// Ends both a drag and a button repeat; OnTimer reads element and stops stepping.
				mouseDown = false;
				element = Element.None;
				timer.Enabled = false;
				Invalidate();
			}
			base.OnMouseUp(me);
		}
		protected override void OnMouseMove(MouseEventArgs me)
		{
			if (Created)
			{
				// Without a drag, only hover feedback matters: the part under the old and the new
				// pointer is found in the same order, slider, up, down, and the control repaints
				// only when it changes. This also keeps mousePoint current for a running button
				// repeat.
				if (element != Element.Slider)
				{
					Element oldElement = Element.None;
					if (rcSlider.Contains(mousePoint))
					{
						oldElement = Element.Slider;
					}
					else if (rcUpButton.Contains(mousePoint))
					{
						oldElement = Element.UpButton;
					}
					else if (rcDownButton.Contains(mousePoint))
					{
						oldElement = Element.DownButton;
					}

					mousePoint.X = me.X;
					mousePoint.Y = me.Y;
					Element newElement = Element.None;
					if (rcSlider.Contains(mousePoint))
					{
						newElement = Element.Slider;
					}
					else if (rcUpButton.Contains(mousePoint))
					{
						newElement = Element.UpButton;
					}
					else if (rcDownButton.Contains(mousePoint))
					{
						newElement = Element.DownButton;
					}

					if (newElement != oldElement)
						Invalidate();
				}
				else
				{
					// During a drag the knob follows the pointer, and the control repaints only if
					// the knob rectangle actually moved; a move that snaps to the same value
					// changes nothing.
					Rectangle oldSlider = rcSlider;
					mousePoint.X = me.X;
					mousePoint.Y = me.Y;
					TrackMouse();
					if (oldSlider != rcSlider)
						Invalidate();
				}
			}
			base.OnMouseMove(me);
		}

		protected override void OnMouseEnter(EventArgs e)
		{
			if (Created)
			{
				mouseHover = true;
				Invalidate();
			}
			base.OnMouseEnter(e);
		}
		protected override void OnMouseLeave(EventArgs e)
		{
			if (Created)
			{
				mouseHover = false;
				Invalidate();
			}
			base.OnMouseLeave(e);
		}

		/// <summary>
		/// Steps once per wheel message whatever the size of Delta, so a Delta of 240 still gives
		/// one Up; a Delta of 0 counts as Down.
		/// </summary>
		protected override void OnMouseWheel(MouseEventArgs me)
		{
			if (Created)
			{
				if (me.Delta > 0) Up();
				else Down();
			}
			base.OnMouseWheel(me);
		}
		protected override void OnPaint(PaintEventArgs pe)
		{
			// The base paints the background first, so the images are drawn over the back color.
			base.OnPaint(pe);

			if (!Created) return;

			// Works out a state per part. Disabled overrides everything; otherwise Focused is the
			// baseline for all three parts, and the held element or the hovered part overrides its
			// own entry.
			State stateSlider = State.Normal;
			State stateUpButton = State.Normal;
			State stateDownButton = State.Normal;
			if (!Enabled)
			{
				stateDownButton = stateUpButton = stateSlider = State.Disabled;
			}
			else
			{
				if (Focused)
				{
					stateDownButton =
						stateUpButton =
						stateSlider = State.Focused;
				}
				switch (element)
				{
					case Element.None:
						// Hover is shown only when nothing is held and the pointer is inside the
						// control, using the same hit order as OnMouseMove.
						if (mouseHover)
						{
							if (rcSlider.Contains(mousePoint))
							{
								stateSlider = State.Hover;
							}
							else if (rcUpButton.Contains(mousePoint))
							{
								stateUpButton = State.Hover;
							}
							else if (rcDownButton.Contains(mousePoint))
							{
								stateDownButton = State.Hover;
							}
						}
						break;
					case Element.Slider:
						stateSlider = State.Active;
						break;
					case Element.UpButton:
						// A held button shows pressed only while the pointer is over it, or always
						// when the repeat came from a key.
						if (!mouseDown || rcUpButton.Contains(mousePoint))
						{
							stateUpButton = State.Active;
						}
						break;
					case Element.DownButton:
						if (!mouseDown || rcDownButton.Contains(mousePoint))
						{
							stateDownButton = State.Active;
						}
						break;
				}
			}

			// ベースの描画
			Rectangle rcTempBase = rcBase;
			// The base image fills the whole track. When disabled without a DisabledBaseImage, the
			// normal image is drawn greyed against BackColor; when focused, FocusedBaseImage is
			// used if set.
			if (NormalBaseImage != null)
			{
				if (!Enabled && DisabledBaseImage == null)
				{
					Common.TileBitmapDisabled(pe.Graphics, NormalBaseImage, rcTempBase, true, BackColor);
				}
				else
				{
					Common.TileBitmap(pe.Graphics, Enabled
						? (Focused && FocusedBaseImage != null ? FocusedBaseImage : NormalBaseImage) : DisabledBaseImage, rcTempBase, true);
				}
			}
			else
			{
				// With neither a base nor a knob image, a sunken 4-pixel groove is drawn along the
				// track centre. Example: base height 17 gives Y + 6 and height 4.
				if (NormalSliderImage == null)
				{
					if (Orientation == Orientation.Horizontal)
					{
						rcTempBase.Y += rcTempBase.Height / 2 - 2;
						rcTempBase.Height = 4;
						// Without buttons the groove is extended by 2 along its length.
						if (!UseButtons) rcTempBase.Width += 2;
					}
					else
					{
						rcTempBase.X += rcTempBase.Width / 2 - 2;
						rcTempBase.Width = 4;
						if (!UseButtons) rcTempBase.Height += 2;
					}
					ControlPaint.DrawBorder3D(pe.Graphics, rcTempBase, Border3DStyle.Sunken);
				}
			}

			rcTempBase = rcBase;
			bool fromTopLeft = true;
			// The lower part runs from the down-button end of the base to the knob and is skipped
			// at Minimum, where that strip has no length.
			if (NormalLowerBaseImage != null && Value > Minimum)
			{
				if (Orientation == Orientation.Horizontal)
				{
					// rcTempBase.X is still rcBase.X, which equals rcDownButton.Right, so only the
					// width changes.
					rcTempBase.Width = rcSlider.Left - rcDownButton.Right;
				}
				else
				{
					rcTempBase.Y = rcSlider.Bottom;
					rcTempBase.Height = rcDownButton.Top - rcSlider.Bottom;
					// Vertically the lower part sits under the knob and is tiled from its bottom
					// edge, next to the down button.
					fromTopLeft = false;
				}

				if (!Enabled && DisabledLowerBaseImage == null)
				{
					Common.TileBitmapDisabled(pe.Graphics, NormalLowerBaseImage, rcTempBase, fromTopLeft, BackColor);
				}
				else
				{
					Common.TileBitmap(pe.Graphics, Enabled
						? (Focused && FocusedLowerBaseImage != null ? FocusedLowerBaseImage : NormalLowerBaseImage) : DisabledLowerBaseImage,
						rcTempBase, fromTopLeft);
				}
			}

			// The upper part runs from the knob to the up-button end of the base and is skipped at
			// Maximum. It reuses rcTempBase, overwriting only the axis that differs from rcBase.
			if (NormalHigherBaseImage != null && Value < Maximum)
			{
				if (Orientation == Orientation.Horizontal)
				{
					rcTempBase.X = rcSlider.Right;
					rcTempBase.Width = rcUpButton.Left - rcSlider.Right;
					// The upper tile starts at the up button, as the lower one starts at the down
					// button: from the right when horizontal, from the top when vertical.
					fromTopLeft = false;
				}
				else
				{
					rcTempBase.Y = rcUpButton.Bottom;
					rcTempBase.Height = rcSlider.Top - rcUpButton.Bottom;
					fromTopLeft = true;
				}

				if (!Enabled && DisabledHigherBaseImage == null)
				{
					Common.TileBitmapDisabled(pe.Graphics, NormalHigherBaseImage, rcTempBase, fromTopLeft, BackColor);
				}
				else
				{
					Common.TileBitmap(pe.Graphics, Enabled
						? (Focused && FocusedHigherBaseImage != null ? FocusedHigherBaseImage : NormalHigherBaseImage) : DisabledHigherBaseImage,
						rcTempBase, fromTopLeft);
				}
			}
			// アップボタンの描画
			if (UseButtons)
			{
				// When Common.GetBitmap gives no image the system scroll-button arrow is drawn
				// instead, pointing right or up for this button.
				Bitmap img = Common.GetBitmap(bmpsUpButton, stateUpButton, null);
				if (img == null)
				{
					ScrollButton scrollButton = Orientation == Orientation.Horizontal ? ScrollButton.Right : ScrollButton.Up;
					// Pushed is shown only for the Active state; Focused and Hover draw as Normal
					// in the system look.
					ButtonState buttonState = Enabled ? (stateUpButton == State.Active ?
						ButtonState.Pushed : ButtonState.Normal) : ButtonState.Inactive;
					ControlPaint.DrawScrollButton(pe.Graphics, rcUpButton, scrollButton, buttonState);
				}
				else
				{
					// The greyed rendering is used only when disabled and no disabled image was
					// set.
					if (!Enabled && bmpsUpButton[(int)State.Disabled] == null)
						ControlPaint.DrawImageDisabled(pe.Graphics, img, rcUpButton.X, rcUpButton.Y, BackColor);
					else
						pe.Graphics.DrawImage(img, rcUpButton);
				}

				// ダウンボタンの描画
				img = Common.GetBitmap(bmpsDownButton, stateDownButton, null);
				if (img == null)
				{
					ScrollButton scrollButton = Orientation == Orientation.Horizontal ? ScrollButton.Left : ScrollButton.Down;
					ButtonState buttonState = Enabled ? (stateDownButton == State.Active ?
						ButtonState.Pushed : ButtonState.Normal) : ButtonState.Inactive;
					ControlPaint.DrawScrollButton(pe.Graphics, rcDownButton, scrollButton, buttonState);
				}
				else
				{
					if (!Enabled && bmpsDownButton[(int)State.Disabled] == null)
						ControlPaint.DrawImageDisabled(pe.Graphics, img, rcDownButton.X, rcDownButton.Y, BackColor);
					else
						pe.Graphics.DrawImage(img, rcDownButton);
				}
			}

			// スライダの描画
			Bitmap bitmap = Common.GetBitmap(bmpsSlider, stateSlider, null);
			// With no knob image a plain system button is drawn, raised even while dragged, and
			// greyed when disabled.
			if (bitmap == null)
			{
				ButtonState buttonState = Enabled ? ButtonState.Normal : ButtonState.Inactive;
				ControlPaint.DrawButton(pe.Graphics, rcSlider, buttonState);
			}
			else
			{
				// The knob is drawn last so it covers the lower and upper base strips where they
				// meet.
				if (!Enabled && bmpsSlider[(int)State.Disabled] == null)
					ControlPaint.DrawImageDisabled(pe.Graphics, bitmap, rcSlider.X, rcSlider.Y, BackColor);
				else
					pe.Graphics.DrawImage(bitmap, rcSlider);
			}
		}
		#endregion
	}
}
