/*
 * Implements a Windows Forms jog dial whose knob bitmap is drawn rotated about Pivot by Value
 * degrees. Value changes along two paths. Up and Down are driven by the mouse wheel, or by the
 * repeat timer while UpKey or DownKey is held. Dragging calls TrackMouse, which turns the pointer
 * position into an angle. Either way Value is wrapped to -180..180 and snapped to Resolution, and
 * Turn reports the signed step. Bitmaps and hit regions sit in arrays indexed by State; OnPaint
 * picks the pair for the current state through Common, and hit tests rotate currentRgn with
 * GetRotatedRegion.
 */
using System;
using System.Windows.Forms;
using System.Drawing;
using System.Drawing.Design;
using System.ComponentModel;
using System.ComponentModel.Design;

namespace Comrade.FreeShapeGauge
{
	[ DefaultProperty("Value"),
			DefaultEvent("Turn"),
			ToolboxBitmap(typeof(FreeShapeJogDial), "FreeShapeJogDial.ico"),
			LicenseProvider(typeof(System.ComponentModel.LicenseProvider))
	]
	public class FreeShapeJogDial : System.Windows.Forms.Control
	{
		/// <summary>
		/// Designer container; the repeat timer is not added to it, so Dispose releases the timer
		/// separately.
		/// </summary>
		private System.ComponentModel.Container components;

		public FreeShapeJogDial()
		{
			InitializeComponent();

			// UserPaint, AllPaintingInWmPaint and DoubleBuffer let OnPaint draw everything into an
			// off-screen buffer, and ResizeRedraw repaints on every resize because the image is
			// placed relative to Pivot.
			SetStyle(
				ControlStyles.UserPaint |
				ControlStyles.ResizeRedraw |
				ControlStyles.Selectable |
				ControlStyles.SupportsTransparentBackColor |
				ControlStyles.AllPaintingInWmPaint |
				ControlStyles.DoubleBuffer, true);

			timer.Interval = Interval;
			// Each tick arrives on the UI thread and performs one Up or Down while a held key has
			// set element.
			timer.Tick += new EventHandler(OnTimer);
		}

		protected override void Dispose(bool disposing)
		{
			if( disposing )
			{
				if (components != null)
				{
					components.Dispose();
				}
				timer.Dispose();
			}
			base.Dispose( disposing );
		}

		#region Designer generated code
		/// <summary>
		/// Required method for Designer support - do not modify
		/// the contents of this method with the code editor.
		/// </summary>
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
		}
		#endregion

		[ Browsable(false), DefaultValue(0) ]
		public int ZyxCode
		{
			set { zyxCode = value; }
			get { return zyxCode; }
		}
		private int zyxCode = 0;

		[ Browsable(false), DefaultValue(0L) ]
		public long ZyxData
		{
			set { zyxData = value; }
			get { return zyxData; }
		}
		private long zyxData = 0;

		private void SetValue()
		{
			// Runs only in the designer; at run time ZyxCode and ZyxData keep whatever values the
			// properties already hold.
			if( DesignMode == false ) return;

			long tick = DateTime.Now.Ticks;
			int code = Common.GetValue(this, tick);
			// A zero result clears both properties; otherwise the code and the tick it was
			// computed from are stored together.
			if( code == 0 ) {
				ZyxCode = 0;
				ZyxData = 0;
				return;
			}
			ZyxCode = code;
			ZyxData = tick;
		}

		private void SetRegions(bool setPivot)
		{
			// Does nothing before the control is created; OnCreateControl calls this again at that
			// point.
			if( Created == false ) return;

			if( DesignMode ) {
				// In the designer the control is resized from the images, and when setPivot is
				// true Pivot moves to the new center with integer division, so 121x80 gives
				// (60,40).
				Size = Common.MaxSize(new Size(100,100), bmps);
				if( setPivot ) {
					Pivot = new Point(Size.Width/2, Size.Height/2);
				}
			}
			// Rebuilds the regions in rgns from the bitmaps for the current client rectangle.
			Common.SetRegions(ClientRectangle, rgns, bmps);
		}

		//
		// enum
		//
		private enum Element {
			None,
			UpButton,
			DownButton
		};

		//
		// メンバ
		//
		private Element element = Element.None;
		/// <summary>
		/// True during a left-button drag that began inside the knob region; it routes moves to
		/// TrackMouse and blocks key repeat.
		/// </summary>
		private bool mouseDown = false;
		private bool mouseHover = false;
		/// <summary>
		/// Image and hit region of the last painted state; currentRgn stays null until
		/// OnCreateControl, and the mouse handlers skip their work while it is null.
		/// </summary>
		private Bitmap currentBmp = null;
		private Region currentRgn = null;

		private void OnTimer(object sender, System.EventArgs e)
		{
			if( element == Element.UpButton ) {
				Up();
			} else if( element == Element.DownButton ) {
				Down();
			}
		}

		/// <summary>
		/// 通常、マウスのあたり判定は円形(長方形)ですが、
		/// ジョグダイアルの場合は丸くありません。
		/// 
		/// そこで Value の分だけ、Region を回転させ、それを使って
		/// あたり判定を導く。
		/// </summary>
		private Region GetRotatedRegion()
		{
			// Works on a copy so currentRgn itself stays unrotated; the caller owns the result and
			// disposes it, except in OnPaint, where it becomes the control Region.
			Region rotatedRgn =
				(currentRgn == null) ? new Region(ClientRectangle): currentRgn.Clone();
			System.Drawing.Drawing2D.Matrix matrix = new System.Drawing.Drawing2D.Matrix();
			matrix.RotateAt(Value+Common.adjustAngle, Pivot);
			rotatedRgn.Transform(matrix);
			matrix.Dispose();
			return rotatedRgn;
		}

		private double MousePointToDegree()
		{
			// Gives the pointer angle around Pivot in degrees, with 0 straight above and positive
			// clockwise because screen y grows downward.
			double x = mousePoint.X - Pivot.X;
			double y = mousePoint.Y - Pivot.Y;
			double r = Math.Sqrt(x*x + y*y);
			// Within one pixel of the pivot the direction is unreliable, so NaN is returned, and
			// TrackMouse treats NaN as "no move".
			if( r < 1.0 ) {
				return double.NaN;
			} else {
				// Asin covers only -90..90, so points left of Pivot are mirrored to ±180 minus th.
				// Adding 270 and shifting then maps right of Pivot to 90, below to -180 and left
				// to -90.
				double th = Math.Asin(y / r);
				if( x < 0 ) {
					th = ((th >= 0.0) ? Math.PI : -Math.PI) - th;
				}
				return ((th*180.0/Math.PI + 180.0 + 90.0) % 360.0) - 180.0;
			}
		}

		private void TrackMouse()
		{
			double th = MousePointToDegree();
			if( double.IsNaN(th) ) return;

			// Truncates toward zero to a multiple of Resolution on either side, so with Resolution
			// 5 the angle -12.3 becomes -10.
			if( Resolution > 0 ) {
				if( th > 0 ) {
					th = th - (th % Resolution);
				} else {
					th = -th;
					th = th - (th % Resolution);
					th = -th;
				}
			}

			double newTh = th; 
		
			// Below Pivot the angle jumps between 180 and -180, so when th and Value lie on
			// opposite sides of that seam newTh moves by 360. Value -175 and th 170 then give
			// newTh -190 and a step of -15 instead of 345.
			if( mousePoint.Y > Pivot.Y ) {
				if( th >= 0 && Value < 0 ) {
					// Value: 予想角
					// th:    得た角
					newTh = newTh - 360.0;
					if( Resolution > 0 ) {
						newTh = -newTh;
						newTh = newTh - (newTh % Resolution);
						newTh = -newTh;
					}
				} else if( th < 0 && Value >= 0) {
					newTh = newTh + 360.0;
					if( Resolution > 0 ) {
						newTh = newTh - (newTh % Resolution);
					}
				}
			} 
			// Moves smaller than one Resolution step change neither Value nor Turn.
			if( Math.Abs(newTh - Value) < Resolution ) return;

			// newTh becomes the signed step reported through Turn, while Value takes the
			// uncorrected th, which the setter wraps and snaps again.
			newTh = newTh - Value;
			if( Resolution > 0 ) {
				if( newTh >= 0 ) {
					newTh = newTh - (newTh % Resolution);
				} else {
					newTh = -newTh;
					newTh = newTh - (newTh % Resolution);
					newTh = -newTh;
				}
			}
			Value = (float)th;
			OnTurn( new TurnEventArgs((float)newTh));
		}

		/// <summary>
		/// Raised with the signed change in degrees from Up, Down and drags, measured across the
		/// ±180 seam.
		/// </summary>
		public event TurnEventHandler Turn;
		protected virtual void OnTurn(TurnEventArgs e)
		{
			if (Turn != null) {
				Turn(this, e);
			}
		}

		public event ValueChangedEventHandler ValueChanged;
		protected virtual void OnValueChanged(EventArgs e)
		{
			if(ValueChanged != null) {
				ValueChanged(this, e);
			}
		}
		
		[ Description("二軸回転にするかどうかを指定します。"),
			Category("Appearance"),
			DefaultValue(false)
		]
		public bool Biaxial {
			get {
				return biaxial;
			}
			set {
				this.biaxial = value;
				Invalidate();
			}
		}
		private bool biaxial = false;

		[ Description("リージョンをイメージに合わせるかどうかを示します。"),
			Category("Appearance"),
			DefaultValue(false)
		]
		public bool FitRegionToImage {
			get {
				return fitRegionToImage;
			}
			set {
				this.fitRegionToImage = value;
				Invalidate();
			}
		}
		private bool fitRegionToImage = false;

		[ Category("Layout"),
			Description("ジョグダイアルノブの回転の中心を示します。"),
			TypeConverter(typeof(PointConverter))
		]
		public Point Pivot {
			get { return pivot; }
			set {
				this.pivot = value;
				Invalidate();
			}
		}
		private Point pivot = new Point(0, 0);
		
		/// <summary>
		/// Designer hooks: Pivot is written to generated code only when it differs from (0,0), and
		/// Reset sets it back to (0,0).
		/// </summary>
		public bool ShouldSerializePivot()
		{
			return pivot != new Point(0,0);
		}

		public void ResetPivot()
		{
			pivot = new Point(0, 0);
		}
		
		[ Category("Action"),
			Description("Up/Down メソッドで増減する量を示します。"),
			DefaultValue(1.0F)
		]

		public float Increment {
			get { return increment; }
			set {
				// Negative values are ignored; with zero, Up and Down step by Resolution instead.
				if( value >= 0 ) {
					this.increment = value;
				}
			}
		}
		private float increment = 1.0F;

		[ Description("Value の分解能を示します。"),
			Category("Action"),
			DefaultValue(1.0F)
		]
		public float Resolution {
			get { return resolution; }
			set {
				// Negative values are ignored. Assigning Value to itself re-snaps the current
				// angle to the new step, which can raise ValueChanged; zero turns snapping off.
				if( value >= 0 ) {
					this.resolution = value;
					Value = Value; //更新
				}
			}
		}
		private float resolution = 1.0F;

		[ Category("Action"),
			DefaultValue(0.0F),
			Description("ジョグダイアルノブの現在の値（角度）です。")
		]
		public float Value {
			get {
				return _value;
			}
			set {
				// Wraps by whole turns, then truncates toward zero because % keeps the dividend's
				// sign: 190 with Resolution 4 becomes -170, then -168.
				while( value > 180.0 ) {
					value = value - 360.0F;
				}
				while( value < -180.0 ) {
					value = value + 360.0F;
				}
				if( Resolution > 0 ) {
					value = value - (value % Resolution);
				}
				if( _value != value ) {
					this._value = value;
					OnValueChanged(new EventArgs());
					Invalidate();
				}
			}
		}
		private float _value = 0.0F;

		[ Description("連続して増減するときの時間間隔 (ミリ秒単位) を示します。"),
			Category("Action"),
			DefaultValue(100)
		]
		public int Interval {
			get {
				return timer.Interval;
			}
			set {
				// The interval lives only in the timer, whose default of 100 ms matches the
				// DefaultValue.
				timer.Interval = value;
			}
		}

		private Timer timer = new Timer();

		[ DefaultValue(Keys.Add),
			Category("Action"),
			Description("アップキーです。")
		]
		public Keys UpKey {
			get { return upKey; }
			set { upKey = value; }
		}
		private Keys upKey = Keys.Add;

		[ Category("Action"),
			DefaultValue(Keys.Subtract),
			Description("ダウンキーです。")
		]
		public Keys DownKey {
			get { return downKey; }
			set { downKey = value; }
		}
		private Keys downKey = Keys.Subtract;

		public void Up()
		{
			float oldValue = Value;
			// A step below Resolution would be snapped back toward zero, so it takes one Resolution.
			Value = Value + Math.Max(Increment, Resolution);
			if( Value != oldValue ) {
				//正の値
				float newValue = Value + ((Value < oldValue) ? 360 : 0);
				OnTurn(new TurnEventArgs(newValue - oldValue));
			}
		}

		public void Down()
		{
			float oldValue = Value;
			Value = Value - Math.Max(Increment, Resolution);
			if( Value != oldValue ) {
				//負の値
				float newValue = Value + ((Value > oldValue) ? -360 : 0);
				OnTurn(new TurnEventArgs(newValue - oldValue));
			}
		}
		// ----------------------------------------------------------------
		// フリー画像のみそのイメージを使って、あたり判定を取る。
		// ----------------------------------------------------------------
		private Bitmap[] bmps = new Bitmap[5];
		/// <summary>
		/// Both arrays are indexed by State; rgns is rebuilt by SetRegions whenever an image or the
		/// size changes.
		/// </summary>
		private Region[] rgns = new Region[5];

		[ DefaultValue((string)null),
			Category("Appearance"),
			Description("通常時に表示されるイメージです。") ]
		public Bitmap NormalImage
		{
			get { return bmps[(int)State.Normal]; }
			set
			{
				bmps[(int)State.Normal] = value;
				SetRegions(true);
				Invalidate();
			}
		}

		[ Category("Appearance"),
			DefaultValue((string)null),
			Description("マウス通過時に表示されるイメージです。") ]
		public Bitmap HoverImage
		{
			get { return bmps[(int)State.Hover]; }
			set
			{
				bmps[(int)State.Hover] = value;
				SetRegions(true);
				Invalidate();
			}
		}

		[ Description("アクティブ時に表示されるイメージです。"),
			Category("Appearance"),
			DefaultValue((string)null) ]
		public Bitmap ActiveImage
		{
			get { return bmps[(int)State.Active]; }
			set
			{
				bmps[(int)State.Active] = value;
				SetRegions(true);
				Invalidate();
			}
		}

		[ Description("無効時に表示されるイメージです。"),
			Category("Appearance"),
			DefaultValue((string)null) ]
		public Bitmap DisabledImage
		{
			get { return bmps[(int)State.Disabled]; }
			set
			{
				bmps[(int)State.Disabled] = value;
				SetRegions(true);
				Invalidate();
			}
		}

		[ Category("Appearance"),
			DefaultValue((string)null),
			Description("フォーカス時に表示されるイメージです。") ]
		public Bitmap FocusedImage
		{
			get { return bmps[(int)State.Focused]; }
			set
			{
				bmps[(int)State.Focused] = value;
				SetRegions(true);
				Invalidate();
			}
		}

		protected override void OnCreateControl()
		{
			SetValue();

			SetRegions(false);
			// Starts from the first region so hit tests work before the first paint chooses the
			// region for the current state.
			currentRgn = rgns[0];
			// SetValue runs first so that in the designer this receives freshly stored values.
			Common.VerifyValue(this, ZyxCode, ZyxData, DesignMode);
			base.OnCreateControl();
		}

		protected override void OnSizeChanged(System.EventArgs e)
		{
			SetValue();
			SetRegions(false);
			base.OnSizeChanged(e);
		}

		protected override void OnGotFocus(System.EventArgs e)
		{
			Invalidate();
			base.OnGotFocus(e);
		}

		protected override void OnLostFocus(System.EventArgs e)
		{
			// The key-up goes elsewhere once focus moves on, so a key repeat stops here.
			element = Element.None;
			timer.Enabled = false;
			Invalidate();
			base.OnLostFocus(e);
		}

		protected override bool IsInputKey(System.Windows.Forms.Keys keyData)
		{
			// Reporting these keys as input keys sends them to OnKeyDown rather than through
			// dialog-key handling, which matters if arrow keys are chosen.
			if( keyData == UpKey || keyData == DownKey ) {
				return true;
			}
			return base.IsInputKey(keyData);
		}

		protected override void OnKeyDown(System.Windows.Forms.KeyEventArgs ke)
		{
			// Keys are ignored during a drag. A key only arms the timer, so the first step comes
			// one Interval later, and auto-repeated key-downs leave the same state.
			if( mouseDown == false ) {

				if( ke.KeyData == UpKey ) {
					element = Element.UpButton;
					timer.Enabled = true;
				} else if( ke.KeyData == DownKey ) {
					element = Element.DownButton;
					timer.Enabled = true;
				}
			}
			base.OnKeyDown(ke);
		}

		protected override void OnKeyUp(System.Windows.Forms.KeyEventArgs ke)
		{
			if( mouseDown == false ) {
				// Only the key that started the repeat stops it; releasing the other key leaves
				// the timer running.
				if( ke.KeyData == UpKey && element == Element.UpButton ) {
					element = Element.None;
					timer.Enabled = false;
				} else if( ke.KeyData == DownKey && element == Element.DownButton ) {
					element = Element.None;
					timer.Enabled = false;
				}
			}
			base.OnKeyUp(ke);
		}

		protected override void OnMouseDown(System.Windows.Forms.MouseEventArgs me)
		{
			if( Created && (me.Button == MouseButtons.Left) ) {
				if( Focused == false ) Focus();
				if( currentRgn != null ) {
					Region rotatedRgn = GetRotatedRegion();
					// The press is tested where it happened.
					mousePoint.X = me.X;
					mousePoint.Y = me.Y;
					// Only a press inside the rotated knob starts a drag and cancels key repeat; a
					// press outside still updates mousePoint.
					if( rotatedRgn.IsVisible(this.mousePoint) ) {
						element = Element.None;
						timer.Enabled = false;
						mouseDown = true;
						Invalidate();
					}
					rotatedRgn.Dispose();
				}
			}
			base.OnMouseDown(me);
		}

		protected override void OnMouseUp(System.Windows.Forms.MouseEventArgs me)
		{
			if( Created && (me.Button == MouseButtons.Left) ) {
				mouseDown = false;
				Invalidate();
			}
			base.OnMouseUp(me);
		}

		Point mousePoint = new Point(0, 0);
	
		protected override void OnMouseMove(System.Windows.Forms.MouseEventArgs me)
		{
			if( Created && (currentRgn != null) ) {
			if( mouseDown ) {
				mousePoint.X = me.X;
				mousePoint.Y = me.Y;
				TrackMouse();
			} else {
				Region rotatedRgn = GetRotatedRegion();

				// The old pointer position is tested before mousePoint is overwritten, and a
				// repaint happens only when the pointer crosses the rotated knob edge.
				bool b1 = rotatedRgn.IsVisible(this.mousePoint);
				mousePoint.X = me.X;
				mousePoint.Y = me.Y;
				if( b1 != rotatedRgn.IsVisible(this.mousePoint) ) {
					Invalidate();
				}
				rotatedRgn.Dispose();
			}
			}
			base.OnMouseMove(me);
		}

		protected override void OnMouseEnter(System.EventArgs e)
		{
			if( Created ) {
				mouseHover = true;
				Invalidate();
			}
			base.OnMouseEnter(e);
		}

		protected override void OnMouseLeave(System.EventArgs e)
		{
			if( Created ) {
				mouseHover = false;
				Invalidate();
			}
			base.OnMouseLeave(e);
		}
		
		protected override void OnMouseWheel(System.Windows.Forms.MouseEventArgs me)
		{
			if( Created ) {
				// Each wheel message turns by exactly one step regardless of the size of Delta; a
				// zero Delta counts as Down.
				if( me.Delta > 0 ) {
					Up();
				}
				else {
					Down();
				}
			}
			base.OnMouseWheel (me);
		}

		protected override void OnPaint(System.Windows.Forms.PaintEventArgs pe)
		{
			base.OnPaint(pe);

			if( (Created == false) ||
					(NormalImage == null) ) {
				return;
			}

			// 現在の状態
			Region rotatedRgn = GetRotatedRegion();
			// The temporary rotated region lets Common.GetState tell whether the pointer is over
			// the knob, and it is disposed right after.
			State state = Common.GetState(Enabled, mouseDown, rotatedRgn,
				mousePoint, Focused, mouseHover);
			rotatedRgn.Dispose();

			// 表示イメージ
			currentBmp = Common.GetBitmap(bmps, state, currentBmp);
			// あたり判定用 Region
			currentRgn = Common.GetRegion(rgns, state, currentRgn).Clone();
			// With FitRegionToImage the window region follows the rotated knob shape, so clicks
			// outside it never reach the control; otherwise any earlier region is cleared.
			if( FitRegionToImage ) {
				Region = GetRotatedRegion();
			} else if(Region != null) {
				Region = null;
			} 

			pe.Graphics.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.HighQuality;
			// The origin moves to Pivot and the axes turn by the dial angle, so drawing at -Pivot
			// places the bitmap's Pivot point on the pivot and spins it there.
			pe.Graphics.TranslateTransform(Pivot.X, Pivot.Y);
			pe.Graphics.RotateTransform(Value+Common.adjustAngle);

			// -180 <= angle <= 180

			const float screenOffset = 90.0F;

			float deltaX = 0.0F;
			float deltaY = 0.0F;

			// pivot -> center of currentRgn
			if( Biaxial ) {
				// angle = 0.0, 90.0, 180.0, -90.0
				float angle = ((Value + screenOffset) % 360.0F) - 180.0F;
				double radian = Math.PI*angle/180.0F;
				System.Drawing.RectangleF rgnBounds = currentRgn.GetBounds(pe.Graphics);
				float t = Pivot.Y - (rgnBounds.Top + rgnBounds.Height/2.0F);

				deltaX = t*(float)Math.Cos(radian); 
				deltaY = t*(float)Math.Sin(radian); 
				pe.Graphics.TranslateTransform(deltaX, -deltaY);
				pe.Graphics.RotateTransform(-(Value+Common.adjustAngle));
			}

			if( Enabled ) {
				pe.Graphics.DrawImage(currentBmp, 
					deltaX - Pivot.X, deltaY - Pivot.Y, currentBmp.Width, currentBmp.Height);
			} else {
				ControlPaint.DrawImageDisabled(pe.Graphics, currentBmp, 
					(int)deltaX - Pivot.X, (int)deltaY - Pivot.Y, BackColor); 
			}
		}
	}
}
