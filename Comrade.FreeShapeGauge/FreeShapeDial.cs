/*
 * A Windows Forms dial that draws a bitmap rotated about Pivot, turning a decimal Value in
 * Minimum..Maximum into an angle in ScreenMinimum..ScreenMaximum degrees. Value changes when the
 * user drags the image, turns the mouse wheel, or holds UpKey/DownKey, which starts a timer that
 * calls Up or Down on each tick. Hit tests use a region built from the opaque pixels of the bitmap
 * for the current state, rotated by the current angle. Common holds the shared helpers: per-state
 * bitmap and region choice, alpha-to-region conversion, tiling, and a registry license check. In
 * design mode SetValue stores a code in ZyxCode/ZyxData, and when the control is created outside
 * design mode VerifyValue checks that code.
 */
using System;
using System.ComponentModel;
using System.ComponentModel.Design;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;
using Microsoft.Win32;

namespace Comrade.FreeShapeGauge {
	/// <summary>
	/// Carries one angle in event arguments; the field cannot change after construction.
	/// </summary>
	public class TurnEventArgs : EventArgs {
		public readonly float Angle;
		public TurnEventArgs(float angle) {
			Angle = angle;
		}
	}
	/// <summary>
	/// Stateless helpers; the bitmap and region arrays passed in use the index order 0 normal, 1
	/// hover, 2 active, 3 disabled, 4 focused.
	/// </summary>
	class Common {
		/// <summary>
		/// Added to the rotation both in GetRotatedRegion and in OnPaint, so the hit region and the
		/// drawn image turn by the same angle.
		/// </summary>
		internal const float adjustAngle = 0.0001f;
		//
		internal Common() {}
		//
		internal static int GetValue(Control control, long zyxData) {
			// Without the key, LicenseManager.Validate decides (it throws when no license is
			// granted) and the result is 0.
			RegistryKey rk = Registry.CurrentUser.OpenSubKey("Software\\COMRADE\\FreeShapeGauge.NET");
			//
			if(rk == null) {
				LicenseManager.Validate(control.GetType(), control);
				return 0;
			}
			//
			uint i = Convert.ToUInt32(rk.GetValue("License", 0));
			uint serial = i % 10000;
			uint key = i / 10000;
			uint check = serial % 601;
			if(check < 10) check += 601;
			// Any failed check yields 0, which SetValue stores as the zero pair that VerifyValue
			// rejects.
			if(key < 100 || serial < 1000 || check < key || check >= key + 10) {
				return 0;
			}
			//
			return (int) (zyxData % control.ClientSize.ToString().GetHashCode());
		}
		/// <summary>
		/// Recomputes the code from the stored data and the current client size, so it matches only
		/// if the size equals the one SetValue last saw; OnSizeChanged refreshes it in design mode
		/// for that reason.
		/// </summary>
		internal static void VerifyValue(Control control, int zyxCode, long zyxData, bool designMode) {
			if(!designMode) {
				if(zyxCode == 0 || zyxData == 0 || zyxCode != (int) (zyxData % control.ClientSize.ToString().GetHashCode())) {
					MessageBox.Show("Thanks for your evaluation of our FreeShapeGauge.NET !");
				}
			}
		}
		/// <summary>
		/// Grows each dimension to the largest non-null bitmap; e.g. 100x100 with bitmaps 120x80
		/// and 90x150 gives 120x150.
		/// </summary>
		internal static Size MaxSize(Size size, Bitmap[] bmps) {
			foreach(Bitmap bmp in bmps) {
				if(bmp != null) {
					size.Height = Math.Max(size.Height, bmp.Height);
					size.Width = Math.Max(size.Width, bmp.Width);
				}
			}
			return size;
		}
		/// <summary>
		/// Priority runs disabled, pressed inside the region, hovering while not pressed, focused,
		/// normal; a press outside the region falls through to focused or normal, and hover is
		/// ignored while pressed.
		/// </summary>
		internal static State GetState(bool enabled, bool mouseDown, Region rgn, Point point, bool focused, bool hover) {
			if(!enabled) return State.Disabled;
			if(mouseDown && rgn.IsVisible(point)) return State.Active;
			if(!mouseDown && hover) return State.Hover;
			if(focused) return State.Focused;
			return State.Normal;
		}
		/// <summary>
		/// When not from the top left, the rectangle is pushed up and left so tiles end flush with
		/// its right and bottom edges: width 50 and tile 16 give 50 % 16 = 2, offset 14, and four
		/// whole tiles.
		/// </summary>
		internal static void TileBitmap(Graphics gr, Bitmap bmp, Rectangle rc, bool fromTopLeft) {
			if(gr == null || bmp == null || rc.IsEmpty) return;
			//
			TextureBrush brush = new TextureBrush(bmp);
			if(!fromTopLeft) {
				int offsetX = rc.Width % bmp.Width;
				if(offsetX > 0) {
					offsetX = bmp.Width - offsetX;
					rc.X -= offsetX;
					rc.Width += offsetX;
				}
				int offsetY = rc.Height % bmp.Height;
				if(offsetY > 0) {
					offsetY = bmp.Height - offsetY;
					rc.Y -= offsetY;
					rc.Height += offsetY;
				}
			}
			brush.TranslateTransform(rc.X, rc.Y);
			gr.FillRectangle(brush, rc);
			brush.Dispose();
		}
		/// <summary>
		/// The right-to-left loop runs while x &gt; Left - width, so a partial tile still covers
		/// the left edge.
		/// </summary>
		internal static void TileBitmapDisabled(Graphics gr, Bitmap bmp, Rectangle rc, bool fromTopLeft, Color backColor) {
			if(gr == null || bmp == null || rc.IsEmpty) return;
			//
			if(fromTopLeft) {
				for(int x = rc.Left; x < rc.Right; x += bmp.Width) {
					for(int y = rc.Top; y < rc.Bottom; y += bmp.Height) {
						ControlPaint.DrawImageDisabled(gr, bmp, x, y, backColor);
					}
				}
			} else {
				for(int x = rc.Right - bmp.Width; x > rc.Left - bmp.Width; x -= bmp.Width) {
					for(int y = rc.Bottom - bmp.Height; y > rc.Top - bmp.Height; y -= bmp.Height) {
						ControlPaint.DrawImageDisabled(gr, bmp, x, y, backColor);
					}
				}
			}
		}
		/// <summary>
		/// Active falls back to the focused and then the hover bitmap; any state whose bitmap is
		/// null falls back to bmps[0].
		/// </summary>
		internal static Bitmap GetBitmap(Bitmap[] bmps, State state, Bitmap currentBmp) {
			if(currentBmp == null) currentBmp = bmps[0];
			Bitmap currBmp = null;
			switch(state) {
				case State.Hover:
					currBmp = bmps[1];
					break;
				case State.Active:
					currBmp = (bmps[2] != null) ? bmps[2] : ((bmps[4] != null) ? bmps[4] : bmps[1]);
					break;
				case State.Disabled:
					currBmp = bmps[3];
					break;
				case State.Focused:
					currBmp = bmps[4];
					break;
			}
			return (currBmp != null) ? currBmp : bmps[0];
		}
		/// <summary>
		/// Same choice and fallbacks as GetBitmap, applied to the parallel region array.
		/// </summary>
		internal static Region GetRegion(Region[] rgns, State state, Region currentRgn) {
			if(currentRgn == null) currentRgn = rgns[0];
			Region currRgn = null;
			switch(state) {
				case State.Hover:
					currRgn = rgns[1];
					break;
				case State.Active:
					currRgn = (rgns[2] != null) ? rgns[2] : ((rgns[4] != null) ? rgns[4] : rgns[1]);
					break;
				case State.Disabled:
					currRgn = rgns[3];
					break;
				case State.Focused:
					currRgn = rgns[4];
					break;
			}
			return (currRgn != null) ? currRgn : rgns[0];
		}
		/// <summary>
		/// Builds the region as a union of one-pixel-high runs of pixels with non-zero alpha; a row
		/// with alphas 0,255,255,0,255 adds a run at x=1 of width 2 and one at x=4 of width 1.
		/// </summary>
		internal static Region GetBitmapRegion(Rectangle rc, Bitmap bmp) {
			if(bmp == null) return null;
			//
			Region rgn = new Region(rc);
			rgn.MakeEmpty();
			//
			rc.Height = 1;
			for(; rc.Y < bmp.Height; ++rc.Y) {
				int x;
				for(x = 0; x < bmp.Width; ++x) {
					Color pc = bmp.GetPixel(x, rc.Y);
					if(pc.A == 0) continue;
					rc.X = x;
					rc.Width = 1;
					++x;
					for(; x < bmp.Width; ++x) {
						pc = bmp.GetPixel(x, rc.Y);
						if(pc.A == 0) break;
						++rc.Width;
					}
					rgn.Union(rc);
				}
			}
			return rgn;
		}
		/// <summary>
		/// A null bitmap gives a null region, which GetRegion then replaces with rgns[0].
		/// </summary>
		internal static void SetRegions(Rectangle rc, Region[] rgns, Bitmap[] bmps) {
			for(int i = 0; i < rgns.Length; ++i) {
				rgns[i] = GetBitmapRegion(rc, bmps[i]);
			}
		}
	}
	/// <summary>
	/// Holds the value range, the angle range and the images; OnPaint turns the value into an angle
	/// and draws, and the input handlers turn mouse and key input back into Value.
	/// </summary>
	[DefaultProperty("Value")]
	[DefaultEvent("ValueChanged")]
	[ToolboxBitmap(typeof(FreeShapeDial), "FreeShapeDial.ico")]
	[Designer(typeof(FreeShapeGaugeDesigner))]
	[LicenseProvider(typeof(LicenseProvider))]
	public class FreeShapeDial : Control {
		System.ComponentModel.Container components;
		/// <summary>
		/// Written only through SetValue in design mode; as public properties with a zero default,
		/// the designer keeps them when non-zero.
		/// </summary>
		int zyxCode;
		long zyxData;
		//
		Timer timer = new Timer();
		/// <summary>
		/// Which step the repeat timer performs; cleared on key up, focus loss and a mouse press.
		/// </summary>
		Element element;
		/// <summary>
		/// Last mouse position in client coordinates, used for dragging and for hover and press hit
		/// tests.
		/// </summary>
		Point mousePoint = new Point(0, 0);
		/// <summary>
		/// True only after a left press landed inside the rotated region.
		/// </summary>
		bool mouseDown;
		bool mouseHover;
		Bitmap[] bmps = new Bitmap[5];
		Bitmap currentBmp;
		Region[] rgns = new Region[5];
		/// <summary>
		/// Region of the state last painted; null until OnCreateControl sets it, and every mouse
		/// handler skips hit tests while it is null.
		/// </summary>
		Region currentRgn;
		//
		float screenOffset;
		//
		public event ValueChangedEventHandler ValueChanged;
		// fields
		bool fitRegionToImage;
		/// <summary>
		/// Stored and exposed for the designer; no other shown code reads it.
		/// </summary>
		ScreenDesign screenDesign;
		float screenMaximum = 100.0f;
		float screenMinimum;
		float screenValue;
		Point pivot = new Point(0, 0);
		decimal increment = 1;
		decimal minimum = 0;
		decimal maximum = 100;
		decimal resolution = 1;
		decimal _value;
		Keys upKey = Keys.Add;
		Keys downKey = Keys.Subtract;
	// constructor
		public FreeShapeDial() {
			InitializeComponent();
			//
			SetStyle(ControlStyles.UserPaint | ControlStyles.ResizeRedraw | ControlStyles.Selectable | ControlStyles.SupportsTransparentBackColor | ControlStyles.AllPaintingInWmPaint | ControlStyles.DoubleBuffer, true);
			//
			timer.Interval = Interval;
			// The timer starts disabled, so a held key gives its first step only after one
			// Interval.
			timer.Tick += new EventHandler(OnTimer);
		}
		protected override void Dispose(bool disposing) {
			if (disposing && components != null)
				components.Dispose();
			if (disposing)
				timer.Dispose();
			base.Dispose(disposing);
		}
		void InitializeComponent() {
			this.components = new System.ComponentModel.Container();
		}
	// private
		[DefaultValue(0)]
		[Browsable(false)]
		public int ZyxCode {
			get { return this.zyxCode; }
			set { this.zyxCode = value; }
		}
		[DefaultValue(0L)]
		[Browsable(false)]
		public long ZyxData {
			get { return this.zyxData; }
			set { this.zyxData = value; }
		}
		/// <summary>
		/// Runs only in design mode, using the current tick count as the data the code is computed
		/// from.
		/// </summary>
		void SetValue() {
			if(this.DesignMode) {
				long ticks = System.DateTime.Now.Ticks;
				int zyxCode = Common.GetValue(this, ticks);
				if(zyxCode != 0) {
					this.ZyxCode = zyxCode;
					this.ZyxData = ticks;
				} else {
					this.ZyxCode = 0;
					this.ZyxData = 0;
				}
			}
		}
		/// <summary>
		/// Nothing happens before the handle exists. In design mode the control grows to fit the
		/// largest bitmap (at least 100x100) and optionally centers Pivot; the resize reenters
		/// through OnSizeChanged with false, so the pivot is not reset twice.
		/// </summary>
		void SetRegions(bool setPivot) {
			if(Created) {
				if(this.DesignMode) {
					Size = Common.MaxSize(new Size(100, 100), bmps);
					if(setPivot) Pivot = new Point(Size.Width / 2, Size.Height / 2);
				}
				Common.SetRegions(ClientRectangle, rgns, bmps);
			}
		}
		void OnTimer(object sender, EventArgs e) {
			switch(element) {
				case Element.UpButton:
					Up();
					break;
				case Element.DownButton:
					Down();
					break;
			}
		}
		/// <summary>
		/// Returns a new region the caller must dispose, rotated about Pivot exactly as OnPaint
		/// rotates the image; without a region the whole client rectangle is used.
		/// </summary>
		Region GetRotatedRegion() {
			Region rgn = (currentRgn == null) ? new Region(ClientRectangle) : currentRgn.Clone();
			using(Matrix m = new Matrix()) {
				m.RotateAt(this.ScreenValue + Common.adjustAngle, Pivot);
				rgn.Transform(m);
			}
			return rgn;
		}
		/// <summary>
		/// Angle of the mouse around Pivot in degrees, y pointing down, in (-180, 180]. Below the
		/// pivot gives asin(1) = 90; left gives 180; up-left at (-10,-10) gives -180 + 45 = -135.
		/// Within one pixel of the pivot it returns 0.
		/// </summary>
		double MousePointToDegree() {
			double w1 = mousePoint.X - Pivot.X;
			double h1 = mousePoint.Y - Pivot.Y;
			//
			double h2 = Math.Sqrt(w1 * w1 + h1 * h1);
			if(h2 < 1) return 0.0;
			//
			double angle = Math.Asin(h1 / h2);
			if(w1 < 0) angle = ((angle >= 0) ? Math.PI : -Math.PI) - angle;
			//
			return angle * 180 / Math.PI;
		}
		/// <summary>
		/// A result of exactly 0 is treated as no reading and skipped. screenOffset keeps the grab
		/// point fixed relative to the image. The angle is wrapped into a 360-degree window
		/// centered on the gap outside the range: with 0..270, d = 315, so 330 becomes -30 and
		/// clamps to Minimum, while 300 clamps to Maximum. Then 135 maps to 50 on 0..100.
		/// </summary>
		void TrackMouse() {
			if(ScreenMaximum == ScreenMinimum) return;
			//
			double angle = MousePointToDegree();
			if(angle == 0.0) return;
			angle += screenOffset;
			double d = ScreenMaximum + (360 - (ScreenMaximum - ScreenMinimum)) / 2;
			for(; angle > d; angle -= 360) {}
			d -= 360;
			for(; angle < d; angle += 360) {}
			this.Value = (decimal) ((angle - ScreenMinimum) / (ScreenMaximum - ScreenMinimum)) * (Maximum - Minimum) + Minimum;
		}
	// protected
		protected virtual void OnValueChanged(EventArgs e) {
			if(ValueChanged != null)
				ValueChanged(this, e);
		}
	// public
		[Category("Appearance")]
		[Description("リージョンをイメージに合わせるかどうかを示します。")]
		[DefaultValue(false)]
		public bool FitRegionToImage {
			get { return this.fitRegionToImage; }
			set {
				this.fitRegionToImage = value;
				Invalidate();
			}
		}
		[Category("Appearance")]
		[Description("フォームデザイナで設定する画面上の値を指定します。")]
		[DefaultValue(ScreenDesign.Default)]
		public ScreenDesign ScreenDesign {
			get { return screenDesign; }
			set { screenDesign = value; }
		}
		[Category("Action")]
		[Description("Maximum に対応した画面上の値です。")]
		[DefaultValue(100.0F)]
		public float ScreenMaximum {
			get { return this.screenMaximum; }
			// Keeps ScreenMinimum <= ScreenMaximum <= ScreenMinimum + 360; e.g. setting 400 with a
			// minimum of 0 raises the minimum to 40. The ScreenValue clamp only takes effect in
			// design mode, where its setter stores.
			set {
				this.screenMaximum = value;
				//
				if(ScreenMinimum > value) ScreenMinimum = value;
				else if(ScreenMinimum < value - 360) ScreenMinimum = value - 360;
				//
				if(ScreenValue > value) ScreenValue = value;
				else if(ScreenValue < value - 360) ScreenValue = value - 360;
				//
				Invalidate();
			}
		}
		[Category("Action")]
		[Description("Minimum に対応した画面上の値です。")]
		[DefaultValue(0.0F)]
		public float ScreenMinimum {
			get { return this.screenMinimum; }
			set {
				this.screenMinimum = value;
				//
				if(ScreenMaximum < value) ScreenMaximum = value;
				else if(ScreenMaximum > value + 360) ScreenMaximum = value + 360;
				//
				if(ScreenValue < value) ScreenValue = value;
				else if(ScreenValue > value + 360) ScreenValue = value + 360;
				//
				Invalidate();
			}
		}
		[Category("Action")]
		[Description("Value に対応した画面上の値です。")]
		[DefaultValue(0.0F)]
		public float ScreenValue {
			get { return screenValue; }
			// Outside design mode any assignment is ignored; OnPaint recomputes screenValue from
			// Value instead.
			set {
				if(this.DesignMode) {
					screenValue = value;
					//
					if(ScreenMaximum < value) ScreenMaximum = value;
					else if(ScreenMinimum > value) ScreenMinimum = value;
					//
					Invalidate();
				}
			}
		}
		[Category("Layout")]
		[Description("ゲージポインタの回転の中心を示します。")]
		[TypeConverter(typeof(PointConverter))]
		public Point Pivot {
			get { return pivot; }
			set {
				pivot = value;
				Invalidate();
			}
		}
		/// <summary>
		/// Designer pair: Pivot is saved only when it is not the origin.
		/// </summary>
		public bool ShouldSerializePivot() {
			return (pivot != new Point(0, 0));
		}
		public void ResetPivot() {
			pivot = new Point(0, 0);
		}
		[Category("Action")]
		[Description("Up/Down メソッドで増減する量を示します。")]
		public decimal Increment {
			get { return increment; }
			set {
				// Negative values are ignored.
				if(value >= 0) { increment = value; }
			}
		}
		public bool ShouldSerializeIncrement() {
			return (increment != 1);
		}
		public void ResetIncrement() {
			increment = 1;
		}
		[Category("Action")]
		[Description("Value の分解能を示します。")]
		public decimal Resolution {
			get { return resolution; }
			set {
				if(value >= 0) {
					resolution = value;
					// Reassigning Value snaps it to the new resolution.
					Value = Value;
				}
			}
		}
		public bool ShouldSerializeResolution() {
			return (resolution != 1);
		}
		public void ResetResolution() {
			resolution = 1;
		}
		[Category("Action")]
		[Description("Value の最大値です。")]
		public decimal Maximum {
			get { return this.maximum; }
			set {
				// Lowering Maximum pulls Minimum and Value down with it; Minimum's setter mirrors
				// this upward.
				this.maximum = value;
				if(Minimum > value) Minimum = value;
				if(Value > value) Value = value;
				Invalidate();
			}
		}
		public bool ShouldSerializeMaximum() {
			return (maximum != 100);
		}
		public void ResetMaximum() {
			maximum = 100;
		}
		[Category("Action")]
		[Description("Value の最小値です。")]
		public decimal Minimum {
			get { return this.minimum; }
			set {
				this.minimum = value;
				if(Maximum < value) Maximum = value;
				if(Value < value) Value = value;
				Invalidate();
			}
		}
		public bool ShouldSerializeMinimum() {
			return (minimum != 0);
		}
		public void ResetMinimum() {
			minimum = 0;
		}
		[Category("Action")]
		[Description("ゲージポインタの現在の値です。")]
		public decimal Value {
			get { return this._value; }
			set {
				if(Resolution > 0) {
					// Snaps toward zero, since decimal % keeps the dividend's sign: 7.3 with
					// Resolution 0.5 gives 7.0, and -7.3 gives -7.0. Clamping comes after
					// snapping, so Maximum itself may be reached even if it is off the grid.
					value -= value % Resolution;
					//
					value = (decimal) (double) value;
				}
				//
				if(value > Maximum) value = Maximum;
				else if(value < Minimum) value = Minimum;
				//
				if(this._value != value) {
					this._value = value;
					OnValueChanged(new EventArgs());
					Invalidate();
				}
			}
		}
		public bool ShouldSerializeValue() {
			return (_value != 0);
		}
		public void ResetValue() {
			// Unlike the other Reset methods, this goes through the setter, so it may raise
			// ValueChanged.
			Value = 0;
		}
		[Category("Action")]
		[Description("連続して増減するときの時間間隔 (ミリ秒単位) を示します。")]
		[DefaultValue(100)]
		public int Interval {
			get {
				return this.timer.Interval;
			}
			set {
				this.timer.Interval = value;
			}
		}
		[Category("Action")]
		[Description("アップキーです。")]
		[DefaultValue(Keys.Add)]
		public Keys UpKey {
			get { return this.upKey; }
			set { this.upKey = value; }
		}
		[Category("Action")]
		[Description("ダウンキーです。")]
		[DefaultValue(Keys.Subtract)]
		public Keys DownKey {
			get { return this.downKey; }
			set { this.downKey = value; }
		}
		//
		// A step below Resolution would be snapped back toward zero, so it takes one Resolution.
		public void Up() {
			Value += Math.Max(Increment, Resolution);
		}
		public void Down() {
			Value -= Math.Max(Increment, Resolution);
		}
		/// <summary>
		/// Every state falls back to this image, and OnPaint draws nothing while it is null. Each
		/// image setter rebuilds the regions and, in design mode, recenters Pivot.
		/// </summary>
		[Category("Appearance")]
		[Description("通常時に表示されるイメージです。")]
		[DefaultValue(null)]
		public Bitmap NormalImage {
			get {
				return this.bmps[0];
			}
			set {
				this.bmps[0] = value;
				SetRegions(true);
				Invalidate();
			}
		}
		[Category("Appearance")]
		[Description("マウス通過時に表示されるイメージです。")]
		[DefaultValue(null)]
		public Bitmap HoverImage {
			get {
				return this.bmps[1];
			}
			set {
				this.bmps[1] = value;
				SetRegions(true);
				Invalidate();
			}
		}
		[Category("Appearance")]
		[Description("アクティブ時に表示されるイメージです。")]
		[DefaultValue(null)]
		public Bitmap ActiveImage {
			get {
				return this.bmps[2];
			}
			set {
				this.bmps[2] = value;
				SetRegions(true);
				Invalidate();
			}
		}
		[Category("Appearance")]
		[Description("無効時に表示されるイメージです。")]
		[DefaultValue(null)]
		public Bitmap DisabledImage {
			get {
				return this.bmps[3];
			}
			set {
				this.bmps[3] = value;
				SetRegions(true);
				Invalidate();
			}
		}
		[Category("Appearance")]
		[Description("フォーカス時に表示されるイメージです。")]
		[DefaultValue(null)]
		public Bitmap FocusedImage {
			get {
				return this.bmps[4];
			}
			set {
				this.bmps[4] = value;
				SetRegions(true);
				Invalidate();
			}
		}
	// OnXxxx;
		protected override void OnCreateControl() {
			// SetValue must run before VerifyValue checks its result, and the regions must be
			// built before currentRgn takes rgns[0].
			SetValue();
			SetRegions(false);
			currentRgn = rgns[0];
			Common.VerifyValue(this, ZyxCode, ZyxData, this.DesignMode);
			base.OnCreateControl();
		}
		protected override void OnSizeChanged(EventArgs e) {
			// Regions span ClientRectangle and the code depends on the client size, so both are
			// redone on every resize.
			SetValue();
			SetRegions(false);
			base.OnSizeChanged(e);
		}
		protected override void OnGotFocus(EventArgs e) {
			Invalidate();
			base.OnGotFocus(e);
		}
		protected override void OnLostFocus(EventArgs e) {
			// The key-up goes elsewhere once focus moves on, so a key repeat stops here.
			element = Element.None;
			timer.Enabled = false;
			Invalidate();
			base.OnLostFocus(e);
		}
		protected override bool IsInputKey(Keys keyData) {
			// Marks the configured keys as input keys so they reach OnKeyDown instead of being
			// taken by dialog-key processing.
			if(keyData == UpKey || keyData == DownKey) return true;
			return base.IsInputKey(keyData);
		}
		protected override void OnKeyDown(KeyEventArgs ke) {
			// Keys are ignored during a drag; auto-repeat only sets the same element again.
			if(!mouseDown) {
				if(ke.KeyData == UpKey) {
					element = Element.UpButton;
					timer.Enabled = true;
				} else if(ke.KeyData == DownKey) {
					element = Element.DownButton;
					timer.Enabled = true;
				}
			}
			base.OnKeyDown(ke);
		}
		protected override void OnKeyUp(KeyEventArgs ke) {
			if(!mouseDown) {
				// Only releasing the key that started the repeat stops it.
				if(ke.KeyData == UpKey && element == Element.UpButton) {
					element = Element.None;
					timer.Enabled = false;
				} else if(ke.KeyData == DownKey && element == Element.DownButton) {
					element = Element.None;
					timer.Enabled = false;
				}
			}
			base.OnKeyUp(ke);
		}
		protected override void OnMouseDown(MouseEventArgs me) {
			if(Created && me.Button == MouseButtons.Left) {
				if(!Focused) {
					Focus();
				}
				// A press outside the rotated image only focuses. A press inside stops any key
				// repeat and records how far the pointer's angle is from the current angle.
				if(currentRgn != null) {
					Region rgn = GetRotatedRegion();
					mousePoint.X = me.X;
					mousePoint.Y = me.Y;
					if(rgn.IsVisible(mousePoint)) {
						screenOffset = ScreenValue - (float) MousePointToDegree();
						element = Element.None;
						timer.Enabled = false;
						mouseDown = true;
						Invalidate();
					}
					rgn.Dispose();
				}
			}
			base.OnMouseDown(me);
		}
		protected override void OnMouseUp(MouseEventArgs me) {
			if(Created && me.Button == MouseButtons.Left) {
				// The drag ends wherever the button is released.
				mouseDown = false;
				Invalidate();
			}
			base.OnMouseUp(me);
		}
		protected override void OnMouseMove(MouseEventArgs me) {
			if(Created && currentRgn != null) {
				if(mouseDown) {
					mousePoint.X = me.X;
					mousePoint.Y = me.Y;
					//
					TrackMouse();
				} else {
					// When not dragging, the control repaints only when the pointer crosses the
					// edge of the rotated image region.
					Region rgn = GetRotatedRegion();
					bool oldState = rgn.IsVisible(mousePoint);
					mousePoint.X = me.X;
					mousePoint.Y = me.Y;
					if(oldState != rgn.IsVisible(mousePoint)) Invalidate();
					rgn.Dispose();
				}
			}
			base.OnMouseMove(me);
		}
		protected override void OnMouseEnter(EventArgs e) {
			if(Created) {
				mouseHover = true;
				Invalidate();
			}
			base.OnMouseEnter(e);
		}
		protected override void OnMouseLeave(EventArgs e) {
			if(Created) {
				mouseHover = false;
				Invalidate();
			}
			base.OnMouseLeave(e);
		}
		protected override void OnMouseWheel(MouseEventArgs me) {
			if(Created) {
				// A zero delta counts as a step down.
				if(me.Delta > 0) {
					Up();
				} else {
					Down();
				}
			}
			base.OnMouseWheel(me);
		}
		protected override void OnPaint(PaintEventArgs pe) {
			base.OnPaint(pe);
			//
			if(!Created || NormalImage == null) return;
			// Equal bounds would divide by zero in the angle mapping below.
			if(Maximum == Minimum) return;
			//
			State state;
			// The state is tested against the region at the previous angle, before screenValue is
			// recomputed.
			using(Region rgn = GetRotatedRegion())
				state = Common.GetState(Enabled, mouseDown, rgn, mousePoint, Focused, mouseHover);
			//
			if(!this.DesignMode)
				screenValue = (float) ((Value - Minimum) / (Maximum - Minimum)) * (ScreenMaximum - ScreenMinimum) + ScreenMinimum;
			//
			currentBmp = Common.GetBitmap(bmps, state, currentBmp);
			currentRgn = Common.GetRegion(rgns, state, currentRgn).Clone();
			//
			if(FitRegionToImage) {
				// The control's window region follows the rotated image; otherwise any earlier
				// region is cleared.
				Region = GetRotatedRegion();
			} else if(Region != null) {
				Region = null;
			}
			//
			pe.Graphics.SmoothingMode = SmoothingMode.HighQuality;
			// The origin moves to the pivot, then the view is rotated, and the image is drawn at
			// minus the pivot, so it turns about the pivot point given in image coordinates.
			pe.Graphics.TranslateTransform(Pivot.X, Pivot.Y);
			pe.Graphics.RotateTransform(ScreenValue + Common.adjustAngle);
			if(Enabled) {
				pe.Graphics.DrawImage(currentBmp, -Pivot.X, -Pivot.Y, currentBmp.Width, currentBmp.Height);
			} else {
				ControlPaint.DrawImageDisabled(pe.Graphics, currentBmp, -Pivot.X, -Pivot.Y, BackColor);
			}
		}
	}
}
