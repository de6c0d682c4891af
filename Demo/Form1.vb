' Declares the main window of a Windows Forms demo for the Comrade.FreeShapeGauge controls, and
' starts the application. The form holds FreeShapeGauge, FreeShapeSlider, FreeShapeDial and
' FreeShapeJogDial fields alongside ordinary labels, picture boxes, check boxes, up-down boxes and
' a Windows Forms timer. Each run of these fields is declared after one of seven TabPage fields.
' Control enters at Main, which marks the thread as a single-threaded apartment and hands the form
' to Application.Run. The constructor runs the base Form setup and then InitializeComponent. Every
' control is a Friend WithEvents field, so Handles clauses in this class can bind to its events
' and code in the same assembly can read it.
Namespace Demo
Partial Public Class Form1
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' IContainer extends IDisposable, so whoever owns this reference can release every component
	''' added to it with one Dispose call. Unlike the control fields, it is Private and not
	''' WithEvents, so no Handles clause can bind to it.
	''' </summary>
	Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents wraps each field in a property. Assigning a different control to it detaches any
    ''' Handles-bound handlers from the old instance and attaches them to the new one, and assigning
    ''' Nothing only detaches them.
    ''' </summary>
    Friend WithEvents tabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' The fields from here up to the next TabPage field are named for the semicircular demo. They
    ''' are one FreeShapeSlider, four FreeShapeGauge fields named base, pointer, glass and frame,
    ''' and labels and picture boxes named after the slider's parts in their normal, hover, active
    ''' and focused states.
    ''' </summary>
    Friend WithEvents SemiCircularGaugeAndSlider As System.Windows.Forms.TabPage
    Friend WithEvents labelSliderForSemiCircularFocused As System.Windows.Forms.Label
    Friend WithEvents pictureBoxSliderUpButtonFocusedForSemiCircular As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSliderDownButtonFocusedForSemiCircular As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSliderFocusedForSemiCircular As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSliderFocusedLowerBaseForSemiCircular As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSliderFocusedBaseForSemiCircular As System.Windows.Forms.PictureBox
    Friend WithEvents freeShapeSliderForSemiCircular As Comrade.FreeShapeGauge.FreeShapeSlider
    Friend WithEvents freeShapeGaugeSemiCircularBase As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeSemiCircularPointer As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeSemiCircularGlass As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeSemiCircularFrame As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents labelSemiCircularGlass As System.Windows.Forms.Label
    Friend WithEvents pictureBoxSemiCircularGlass As System.Windows.Forms.PictureBox
    Friend WithEvents labelSliderForSemiCircularGauge As System.Windows.Forms.Label
    Friend WithEvents labelSemiCircularGauge As System.Windows.Forms.Label
    Friend WithEvents labelSliderForSemiCircularActive As System.Windows.Forms.Label
    Friend WithEvents labelSliderForSemiCircularHover As System.Windows.Forms.Label
    Friend WithEvents labelSliderForSemiCircularNormal As System.Windows.Forms.Label
    Friend WithEvents labelSliderForSemiCircularBase As System.Windows.Forms.Label
    Friend WithEvents labelSliderForSemiCircularLowerBase As System.Windows.Forms.Label
    Friend WithEvents labelSliderForSemiCircularUpButton As System.Windows.Forms.Label
    Friend WithEvents labelSliderForSemiCircular As System.Windows.Forms.Label
    Friend WithEvents labelSliderForSemiCircularDownButton As System.Windows.Forms.Label
    Friend WithEvents labelSemiCircularBase As System.Windows.Forms.Label
    Friend WithEvents labelSemiCircularPointer As System.Windows.Forms.Label
    Friend WithEvents labelSemiCircularFrame As System.Windows.Forms.Label
    Friend WithEvents pictureBoxSliderUpButtonHoverForSemiCircular As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSliderUpButtonActiveForSemiCircular As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSliderUpButtonNormalForSemiCircular As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSliderDownButtonHoverForSemiCircular As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSliderDownButtonActiveForSemiCircular As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSliderDownButtonNormalForSemiCircular As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSliderHoverForSemiCircular As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSliderActiveForSemiCircular As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSliderNormalForSemiCircular As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSliderNormalLowerBaseForSemiCircular As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSliderNormalBaseForSemiCircular As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSemiCircularFrame As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSemiCircularPointer As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSemiCircularBase As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The horizontal run declares two FreeShapeSlider and seven FreeShapeGauge fields. The gauges
    ''' are named as an A set and a B set of base, pointer and cover, plus a solo slider with its
    ''' own base gauge.
    ''' </summary>
    Friend WithEvents HorizontalGaugeAndSlider As System.Windows.Forms.TabPage
    Friend WithEvents freeShapeSliderForHorizontalSolo As Comrade.FreeShapeGauge.FreeShapeSlider
    Friend WithEvents freeShapeGaugeHorizontalSliderBase As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeSliderForHorizontal As Comrade.FreeShapeGauge.FreeShapeSlider
    Friend WithEvents freeShapeGaugeHorizontalBBase As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeHorizontalBPointer As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeHorizontalBCover As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents labelForHorizontalBPointerValue As System.Windows.Forms.Label
    Friend WithEvents labelForHorizontalB As System.Windows.Forms.Label
    Friend WithEvents freeShapeGaugeHorizontalABase As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeHorizontalAPointer As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeHorizontalACover As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents labelForHorizontalAPointerValue As System.Windows.Forms.Label
    Friend WithEvents labelForHorizontalA As System.Windows.Forms.Label
    Friend WithEvents labelSliderForHorizontal As System.Windows.Forms.Label
    Friend WithEvents labelHorizontalBGauge As System.Windows.Forms.Label
    Friend WithEvents pictureBoxHorizontalSliderBase As System.Windows.Forms.PictureBox
    Friend WithEvents labelSliderForHorizontalSolo As System.Windows.Forms.Label
    Friend WithEvents labelHorizontalAGauge As System.Windows.Forms.Label
    Friend WithEvents labelHorizontalBValue As System.Windows.Forms.Label
    Friend WithEvents labelHorizontalBPanel As System.Windows.Forms.Label
    Friend WithEvents labelHorizontalAValue As System.Windows.Forms.Label
    Friend WithEvents labelHorizontalAPanel As System.Windows.Forms.Label
    Friend WithEvents pictureBoxHorizontalCover As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' tabControl2 is followed by two TabPage fields, Pointer and PointerTranslucent, and each page
    ''' field is followed by one PictureBox. A TabControl displays only its selected page, so while
    ''' the two picture boxes sit on those pages, only one of them is visible at a time.
    ''' </summary>
    Friend WithEvents tabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents Pointer As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxHorizontalPointer As System.Windows.Forms.PictureBox
    Friend WithEvents PointerTranslucent As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxHorizontalPointerTranslucent As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxHorizontalBase As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The dial run combines one FreeShapeDial and one FreeShapeJogDial with two FreeShapeGauge
    ''' fields, named as a base for each, and two CheckBox fields named Biaxial and
    ''' FitRegionToImage.
    ''' </summary>
    Friend WithEvents DialAndJogDial As System.Windows.Forms.TabPage
    Friend WithEvents labelDial As System.Windows.Forms.Label
    Friend WithEvents labelBiaxial As System.Windows.Forms.Label
    Friend WithEvents labelFitRegionToImage As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckedChanged fires on every toggle, including a change made by setting Checked from code.
    ''' A handler bound to these boxes therefore also runs whenever the form changes the value
    ''' itself.
    ''' </summary>
    Friend WithEvents checkBoxBiaxial As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxFitRegionToImage As System.Windows.Forms.CheckBox
    Friend WithEvents freeShapeGaugeJogDialBase As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents labelForJogDialTurnAngle As System.Windows.Forms.Label
    Friend WithEvents labelForJogDialValue As System.Windows.Forms.Label
    Friend WithEvents freeShapeJogDial As Comrade.FreeShapeGauge.FreeShapeJogDial
    Friend WithEvents freeShapeGaugeDialBase As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents labelForDial As System.Windows.Forms.Label
    Friend WithEvents freeShapeDial As Comrade.FreeShapeGauge.FreeShapeDial
    Friend WithEvents labelNote2 As System.Windows.Forms.Label
    Friend WithEvents labelNote1 As System.Windows.Forms.Label
    Friend WithEvents labelJogDialTurnAngle As System.Windows.Forms.Label
    Friend WithEvents labelJogDialValue As System.Windows.Forms.Label
    Friend WithEvents labelDialValue As System.Windows.Forms.Label
    Friend WithEvents labelJogDial As System.Windows.Forms.Label
    ''' <summary>
    ''' tabControl3 repeats the pattern of tabControl2, with a JogDialNormal page and a
    ''' JogDialActive page, each followed by one PictureBox.
    ''' </summary>
    Friend WithEvents tabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents JogDialNormal As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxJogDialNormal As System.Windows.Forms.PictureBox
    Friend WithEvents JogDialActive As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxJogDialActive As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxDial As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxJogDialBase As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxDialBase As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The vertical run declares one FreeShapeSlider and three FreeShapeGauge fields named base,
    ''' pointer and frame. Its picture boxes are named for the slider body, its base and lower base,
    ''' and its up and down buttons in normal, hover and active states.
    ''' </summary>
    Friend WithEvents VerticalGaugeAndSlider As System.Windows.Forms.TabPage
    Friend WithEvents freeShapeSliderForVertical As Comrade.FreeShapeGauge.FreeShapeSlider
    Friend WithEvents freeShapeGaugeVerticalBase As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeVerticalPointer As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeVerticalFrame As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents labelForVerticalPointerValue As System.Windows.Forms.Label
    Friend WithEvents labelSliderForVerticalGauge As System.Windows.Forms.Label
    Friend WithEvents labelVerticalGauge As System.Windows.Forms.Label
    Friend WithEvents labelSliderForVerticalActive As System.Windows.Forms.Label
    Friend WithEvents labelSliderForVerticalHover As System.Windows.Forms.Label
    Friend WithEvents labelSliderForVerticalNormal As System.Windows.Forms.Label
    Friend WithEvents labelSliderForVerticalBase As System.Windows.Forms.Label
    Friend WithEvents labelSliderForVerticalLowerBase As System.Windows.Forms.Label
    Friend WithEvents labelSliderForVerticalUpButton As System.Windows.Forms.Label
    Friend WithEvents labelSliderForVertical As System.Windows.Forms.Label
    Friend WithEvents labelSliderForVerticalDownButton As System.Windows.Forms.Label
    Friend WithEvents labelVerticalBase As System.Windows.Forms.Label
    Friend WithEvents labelVerticalPointer As System.Windows.Forms.Label
    Friend WithEvents labelVerticalFrame As System.Windows.Forms.Label
    Friend WithEvents pictureBoxSliderSliderBaseForVertical As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSliderSliderLowerBaseForVertical As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSliderSliderActiveForVertical As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSliderSliderHoverForVertical As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSliderSliderNormalForVertical As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSliderDownButtonActiveForVertical As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSliderDownButtonHoverForVertical As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSliderDownButtonNormalForVertical As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSliderUpButtonActiveForVertical As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSliderUpButtonHoverForVertical As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSliderUpButtonNormalForVertical As System.Windows.Forms.PictureBox
    Friend WithEvents labelVerticalPointerValue As System.Windows.Forms.Label
    Friend WithEvents pictureBoxVerticalFrame As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxVerticalPointer As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxVerticalBase As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The clock run declares five FreeShapeGauge fields named base, second, hour, minute and
    ''' glass. Each one is matched by name to one of the five PictureBox fields that follow the
    ''' label.
    ''' </summary>
    Friend WithEvents Clock As System.Windows.Forms.TabPage
    Friend WithEvents freeShapeGaugeClockBase As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeClockSecond As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeClockHour As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeClockMinute As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeClockGlass As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents labelClock As System.Windows.Forms.Label
    Friend WithEvents pictureBoxClockGlass As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxClockMinuteHand As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxClockHourHand As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxClockSecondHand As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxClockBase As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The circular run is the smallest, with two FreeShapeGauge fields named base and pointer and
    ''' a single NumericUpDown.
    ''' </summary>
    Friend WithEvents Circular As System.Windows.Forms.TabPage
    Friend WithEvents freeShapeGaugeCircularBase As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeCircularPointer As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents labelCircularGauge As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal held between Minimum and Maximum. Assigning an out-of-range
    ''' value from code throws ArgumentOutOfRangeException rather than clamping, so code that feeds
    ''' this box must keep values inside that range.
    ''' </summary>
    Friend WithEvents numericUpDownForCircular As System.Windows.Forms.NumericUpDown
    Friend WithEvents pictureBoxCircularPointer As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxCircularBase As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The dual run declares five FreeShapeGauge fields named base, left hand, right hand, axes and
    ''' glass. It also declares two NumericUpDown fields, one for the left side and one for the
    ''' right.
    ''' </summary>
    Friend WithEvents Dual As System.Windows.Forms.TabPage
    Friend WithEvents freeShapeGaugeDualBase As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeDualLeftHand As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeDualRightHand As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeDualAxes As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeDualGlass As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents pictureBoxDualGlass As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxDualAxes As System.Windows.Forms.PictureBox
    Friend WithEvents labelDualGauge As System.Windows.Forms.Label
    Friend WithEvents numericUpDownForDualRight As System.Windows.Forms.NumericUpDown
    Friend WithEvents numericUpDownForDualLeft As System.Windows.Forms.NumericUpDown
    Friend WithEvents pictureBoxDualBase As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' tabControl4 has two TabPage fields, LeftHand and RightHand, and each is followed by one
    ''' PictureBox, following the same one-image-per-page pattern as tabControl2 and tabControl3.
    ''' </summary>
    Friend WithEvents tabControl4 As System.Windows.Forms.TabControl
    Friend WithEvents LeftHand As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxDualLeftHand As System.Windows.Forms.PictureBox
    Friend WithEvents RightHand As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxRightHand As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' System.Windows.Forms.Timer raises Tick on the UI thread through the message loop, so a Tick
    ''' handler can update these controls directly without Invoke. The timer does nothing until
    ''' Enabled is set or Start is called. A slow Tick handler delays both later ticks and painting,
    ''' because both run on the same thread.
    ''' </summary>
    Friend WithEvents timer1 As System.Windows.Forms.Timer

	''' <summary>
	''' Windows Forms needs a single-threaded apartment on the UI thread for COM-based features such
	''' as the clipboard, drag and drop and common dialogs. Without STAThread, those features can
	''' fail at run time.
	''' </summary>
	<STAThread> _
    Public Shared Sub Main()
        ' Application.Run starts the message loop on this thread and returns only after the given
        ' form closes, so Main, and with it the program, ends when this window is closed.
        Application.Run(Form1)
    End Sub
	
	''' <summary>
	''' Visual Basic requires MyBase.New to be the constructor's first statement, so the Form base
	''' state exists before InitializeComponent runs. Any code that touches a control field belongs
	''' after that call, because each field is Nothing until it is assigned.
	''' </summary>
	Public Sub New()
		MyBase.New
		InitializeComponent
	End Sub
	
End Class
End Namespace
