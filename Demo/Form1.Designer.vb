Namespace Demo
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.tabControl1 = New System.Windows.Forms.TabControl()
        Me.SemiCircularGaugeAndSlider = New System.Windows.Forms.TabPage()
        Me.labelSliderForSemiCircularFocused = New System.Windows.Forms.Label()
        Me.pictureBoxSliderUpButtonFocusedForSemiCircular = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSliderDownButtonFocusedForSemiCircular = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSliderFocusedForSemiCircular = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSliderFocusedLowerBaseForSemiCircular = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSliderFocusedBaseForSemiCircular = New System.Windows.Forms.PictureBox()
        Me.freeShapeSliderForSemiCircular = New Comrade.FreeShapeGauge.FreeShapeSlider()
        Me.freeShapeGaugeSemiCircularBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeSemiCircularPointer = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeSemiCircularGlass = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeSemiCircularFrame = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.labelSemiCircularGlass = New System.Windows.Forms.Label()
        Me.pictureBoxSemiCircularGlass = New System.Windows.Forms.PictureBox()
        Me.labelSliderForSemiCircularGauge = New System.Windows.Forms.Label()
        Me.labelSemiCircularGauge = New System.Windows.Forms.Label()
        Me.labelSliderForSemiCircularActive = New System.Windows.Forms.Label()
        Me.labelSliderForSemiCircularHover = New System.Windows.Forms.Label()
        Me.labelSliderForSemiCircularNormal = New System.Windows.Forms.Label()
        Me.labelSliderForSemiCircularBase = New System.Windows.Forms.Label()
        Me.labelSliderForSemiCircularLowerBase = New System.Windows.Forms.Label()
        Me.labelSliderForSemiCircularUpButton = New System.Windows.Forms.Label()
        Me.labelSliderForSemiCircular = New System.Windows.Forms.Label()
        Me.labelSliderForSemiCircularDownButton = New System.Windows.Forms.Label()
        Me.labelSemiCircularBase = New System.Windows.Forms.Label()
        Me.labelSemiCircularPointer = New System.Windows.Forms.Label()
        Me.labelSemiCircularFrame = New System.Windows.Forms.Label()
        Me.pictureBoxSliderUpButtonHoverForSemiCircular = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSliderUpButtonActiveForSemiCircular = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSliderUpButtonNormalForSemiCircular = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSliderDownButtonHoverForSemiCircular = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSliderDownButtonActiveForSemiCircular = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSliderDownButtonNormalForSemiCircular = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSliderHoverForSemiCircular = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSliderActiveForSemiCircular = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSliderNormalForSemiCircular = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSliderNormalLowerBaseForSemiCircular = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSliderNormalBaseForSemiCircular = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSemiCircularFrame = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSemiCircularPointer = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSemiCircularBase = New System.Windows.Forms.PictureBox()
        Me.HorizontalGaugeAndSlider = New System.Windows.Forms.TabPage()
        Me.freeShapeSliderForHorizontalSolo = New Comrade.FreeShapeGauge.FreeShapeSlider()
        Me.freeShapeGaugeHorizontalSliderBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeSliderForHorizontal = New Comrade.FreeShapeGauge.FreeShapeSlider()
        Me.freeShapeGaugeHorizontalBBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeHorizontalBPointer = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeHorizontalBCover = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.labelForHorizontalBPointerValue = New System.Windows.Forms.Label()
        Me.labelForHorizontalB = New System.Windows.Forms.Label()
        Me.freeShapeGaugeHorizontalABase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeHorizontalAPointer = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeHorizontalACover = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.labelForHorizontalAPointerValue = New System.Windows.Forms.Label()
        Me.labelForHorizontalA = New System.Windows.Forms.Label()
        Me.labelSliderForHorizontal = New System.Windows.Forms.Label()
        Me.labelHorizontalBGauge = New System.Windows.Forms.Label()
        Me.pictureBoxHorizontalSliderBase = New System.Windows.Forms.PictureBox()
        Me.labelSliderForHorizontalSolo = New System.Windows.Forms.Label()
        Me.labelHorizontalAGauge = New System.Windows.Forms.Label()
        Me.labelHorizontalBValue = New System.Windows.Forms.Label()
        Me.labelHorizontalBPanel = New System.Windows.Forms.Label()
        Me.labelHorizontalAValue = New System.Windows.Forms.Label()
        Me.labelHorizontalAPanel = New System.Windows.Forms.Label()
        Me.pictureBoxHorizontalCover = New System.Windows.Forms.PictureBox()
        Me.tabControl2 = New System.Windows.Forms.TabControl()
        Me.Pointer = New System.Windows.Forms.TabPage()
        Me.pictureBoxHorizontalPointer = New System.Windows.Forms.PictureBox()
        Me.PointerTranslucent = New System.Windows.Forms.TabPage()
        Me.pictureBoxHorizontalPointerTranslucent = New System.Windows.Forms.PictureBox()
        Me.pictureBoxHorizontalBase = New System.Windows.Forms.PictureBox()
        Me.DialAndJogDial = New System.Windows.Forms.TabPage()
        Me.labelDial = New System.Windows.Forms.Label()
        Me.labelBiaxial = New System.Windows.Forms.Label()
        Me.labelFitRegionToImage = New System.Windows.Forms.Label()
        Me.checkBoxBiaxial = New System.Windows.Forms.CheckBox()
        Me.checkBoxFitRegionToImage = New System.Windows.Forms.CheckBox()
        Me.freeShapeGaugeJogDialBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.labelForJogDialTurnAngle = New System.Windows.Forms.Label()
        Me.labelForJogDialValue = New System.Windows.Forms.Label()
        Me.freeShapeJogDial = New Comrade.FreeShapeGauge.FreeShapeJogDial()
        Me.freeShapeGaugeDialBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.labelForDial = New System.Windows.Forms.Label()
        Me.freeShapeDial = New Comrade.FreeShapeGauge.FreeShapeDial()
        Me.labelNote2 = New System.Windows.Forms.Label()
        Me.labelNote1 = New System.Windows.Forms.Label()
        Me.labelJogDialTurnAngle = New System.Windows.Forms.Label()
        Me.labelJogDialValue = New System.Windows.Forms.Label()
        Me.labelDialValue = New System.Windows.Forms.Label()
        Me.labelJogDial = New System.Windows.Forms.Label()
        Me.tabControl3 = New System.Windows.Forms.TabControl()
        Me.JogDialNormal = New System.Windows.Forms.TabPage()
        Me.pictureBoxJogDialNormal = New System.Windows.Forms.PictureBox()
        Me.JogDialActive = New System.Windows.Forms.TabPage()
        Me.pictureBoxJogDialActive = New System.Windows.Forms.PictureBox()
        Me.pictureBoxDial = New System.Windows.Forms.PictureBox()
        Me.pictureBoxJogDialBase = New System.Windows.Forms.PictureBox()
        Me.pictureBoxDialBase = New System.Windows.Forms.PictureBox()
        Me.VerticalGaugeAndSlider = New System.Windows.Forms.TabPage()
        Me.pictureBoxVerticalFrame = New System.Windows.Forms.PictureBox()
        Me.pictureBoxVerticalPointer = New System.Windows.Forms.PictureBox()
        Me.pictureBoxVerticalBase = New System.Windows.Forms.PictureBox()
        Me.labelVerticalBase = New System.Windows.Forms.Label()
        Me.labelVerticalPointer = New System.Windows.Forms.Label()
        Me.labelVerticalFrame = New System.Windows.Forms.Label()
        Me.freeShapeSliderForVertical = New Comrade.FreeShapeGauge.FreeShapeSlider()
        Me.freeShapeGaugeVerticalBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeVerticalPointer = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeVerticalFrame = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.labelForVerticalPointerValue = New System.Windows.Forms.Label()
        Me.labelSliderForVerticalGauge = New System.Windows.Forms.Label()
        Me.labelVerticalGauge = New System.Windows.Forms.Label()
        Me.labelSliderForVerticalActive = New System.Windows.Forms.Label()
        Me.labelSliderForVerticalHover = New System.Windows.Forms.Label()
        Me.labelSliderForVerticalNormal = New System.Windows.Forms.Label()
        Me.labelSliderForVerticalBase = New System.Windows.Forms.Label()
        Me.labelSliderForVerticalLowerBase = New System.Windows.Forms.Label()
        Me.labelSliderForVerticalUpButton = New System.Windows.Forms.Label()
        Me.labelSliderForVertical = New System.Windows.Forms.Label()
        Me.labelSliderForVerticalDownButton = New System.Windows.Forms.Label()
        Me.pictureBoxSliderSliderBaseForVertical = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSliderSliderLowerBaseForVertical = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSliderSliderActiveForVertical = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSliderSliderHoverForVertical = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSliderSliderNormalForVertical = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSliderDownButtonActiveForVertical = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSliderDownButtonHoverForVertical = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSliderDownButtonNormalForVertical = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSliderUpButtonActiveForVertical = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSliderUpButtonHoverForVertical = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSliderUpButtonNormalForVertical = New System.Windows.Forms.PictureBox()
        Me.labelVerticalPointerValue = New System.Windows.Forms.Label()
        Me.Clock = New System.Windows.Forms.TabPage()
        Me.freeShapeGaugeClockBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeClockSecond = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeClockHour = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeClockMinute = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeClockGlass = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.labelClock = New System.Windows.Forms.Label()
        Me.pictureBoxClockGlass = New System.Windows.Forms.PictureBox()
        Me.pictureBoxClockMinuteHand = New System.Windows.Forms.PictureBox()
        Me.pictureBoxClockHourHand = New System.Windows.Forms.PictureBox()
        Me.pictureBoxClockSecondHand = New System.Windows.Forms.PictureBox()
        Me.pictureBoxClockBase = New System.Windows.Forms.PictureBox()
        Me.Circular = New System.Windows.Forms.TabPage()
        Me.freeShapeGaugeCircularBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeCircularPointer = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.labelCircularGauge = New System.Windows.Forms.Label()
        Me.numericUpDownForCircular = New System.Windows.Forms.NumericUpDown()
        Me.pictureBoxCircularPointer = New System.Windows.Forms.PictureBox()
        Me.pictureBoxCircularBase = New System.Windows.Forms.PictureBox()
        Me.Dual = New System.Windows.Forms.TabPage()
        Me.freeShapeGaugeDualBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeDualLeftHand = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeDualRightHand = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeDualAxes = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeDualGlass = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.pictureBoxDualGlass = New System.Windows.Forms.PictureBox()
        Me.pictureBoxDualAxes = New System.Windows.Forms.PictureBox()
        Me.labelDualGauge = New System.Windows.Forms.Label()
        Me.numericUpDownForDualRight = New System.Windows.Forms.NumericUpDown()
        Me.numericUpDownForDualLeft = New System.Windows.Forms.NumericUpDown()
        Me.pictureBoxDualBase = New System.Windows.Forms.PictureBox()
        Me.tabControl4 = New System.Windows.Forms.TabControl()
        Me.LeftHand = New System.Windows.Forms.TabPage()
        Me.pictureBoxDualLeftHand = New System.Windows.Forms.PictureBox()
        Me.RightHand = New System.Windows.Forms.TabPage()
        Me.pictureBoxRightHand = New System.Windows.Forms.PictureBox()
        Me.tabControl1.SuspendLayout()
        Me.SemiCircularGaugeAndSlider.SuspendLayout()
        CType(Me.pictureBoxSliderUpButtonFocusedForSemiCircular, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSliderDownButtonFocusedForSemiCircular, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSliderFocusedForSemiCircular, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSliderFocusedLowerBaseForSemiCircular, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSliderFocusedBaseForSemiCircular, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.freeShapeGaugeSemiCircularBase.SuspendLayout()
        Me.freeShapeGaugeSemiCircularPointer.SuspendLayout()
        Me.freeShapeGaugeSemiCircularGlass.SuspendLayout()
        CType(Me.pictureBoxSemiCircularGlass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSliderUpButtonHoverForSemiCircular, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSliderUpButtonActiveForSemiCircular, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSliderUpButtonNormalForSemiCircular, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSliderDownButtonHoverForSemiCircular, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSliderDownButtonActiveForSemiCircular, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSliderDownButtonNormalForSemiCircular, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSliderHoverForSemiCircular, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSliderActiveForSemiCircular, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSliderNormalForSemiCircular, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSliderNormalLowerBaseForSemiCircular, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSliderNormalBaseForSemiCircular, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSemiCircularFrame, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSemiCircularPointer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSemiCircularBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HorizontalGaugeAndSlider.SuspendLayout()
        Me.freeShapeGaugeHorizontalSliderBase.SuspendLayout()
        Me.freeShapeGaugeHorizontalBBase.SuspendLayout()
        Me.freeShapeGaugeHorizontalBPointer.SuspendLayout()
        Me.freeShapeGaugeHorizontalBCover.SuspendLayout()
        Me.freeShapeGaugeHorizontalABase.SuspendLayout()
        Me.freeShapeGaugeHorizontalAPointer.SuspendLayout()
        Me.freeShapeGaugeHorizontalACover.SuspendLayout()
        CType(Me.pictureBoxHorizontalSliderBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxHorizontalCover, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabControl2.SuspendLayout()
        Me.Pointer.SuspendLayout()
        CType(Me.pictureBoxHorizontalPointer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PointerTranslucent.SuspendLayout()
        CType(Me.pictureBoxHorizontalPointerTranslucent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxHorizontalBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DialAndJogDial.SuspendLayout()
        Me.freeShapeGaugeJogDialBase.SuspendLayout()
        Me.freeShapeGaugeDialBase.SuspendLayout()
        Me.tabControl3.SuspendLayout()
        Me.JogDialNormal.SuspendLayout()
        CType(Me.pictureBoxJogDialNormal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JogDialActive.SuspendLayout()
        CType(Me.pictureBoxJogDialActive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxDial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxJogDialBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxDialBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VerticalGaugeAndSlider.SuspendLayout()
        CType(Me.pictureBoxVerticalFrame, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxVerticalPointer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxVerticalBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.freeShapeGaugeVerticalBase.SuspendLayout()
        Me.freeShapeGaugeVerticalPointer.SuspendLayout()
        Me.freeShapeGaugeVerticalFrame.SuspendLayout()
        CType(Me.pictureBoxSliderSliderBaseForVertical, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSliderSliderLowerBaseForVertical, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSliderSliderActiveForVertical, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSliderSliderHoverForVertical, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSliderSliderNormalForVertical, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSliderDownButtonActiveForVertical, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSliderDownButtonHoverForVertical, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSliderDownButtonNormalForVertical, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSliderUpButtonActiveForVertical, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSliderUpButtonHoverForVertical, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSliderUpButtonNormalForVertical, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Clock.SuspendLayout()
        Me.freeShapeGaugeClockBase.SuspendLayout()
        Me.freeShapeGaugeClockSecond.SuspendLayout()
        Me.freeShapeGaugeClockHour.SuspendLayout()
        Me.freeShapeGaugeClockMinute.SuspendLayout()
        CType(Me.pictureBoxClockGlass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxClockMinuteHand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxClockHourHand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxClockSecondHand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxClockBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Circular.SuspendLayout()
        Me.freeShapeGaugeCircularBase.SuspendLayout()
        CType(Me.numericUpDownForCircular, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxCircularPointer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxCircularBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Dual.SuspendLayout()
        Me.freeShapeGaugeDualBase.SuspendLayout()
        Me.freeShapeGaugeDualLeftHand.SuspendLayout()
        Me.freeShapeGaugeDualRightHand.SuspendLayout()
        Me.freeShapeGaugeDualAxes.SuspendLayout()
        CType(Me.pictureBoxDualGlass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxDualAxes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericUpDownForDualRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericUpDownForDualLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxDualBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabControl4.SuspendLayout()
        Me.LeftHand.SuspendLayout()
        CType(Me.pictureBoxDualLeftHand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RightHand.SuspendLayout()
        CType(Me.pictureBoxRightHand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'timer1
        '
        Me.timer1.Enabled = True
        Me.timer1.Interval = 1000
        '
        'tabControl1
        '
        Me.tabControl1.Controls.Add(Me.SemiCircularGaugeAndSlider)
        Me.tabControl1.Controls.Add(Me.HorizontalGaugeAndSlider)
        Me.tabControl1.Controls.Add(Me.DialAndJogDial)
        Me.tabControl1.Controls.Add(Me.VerticalGaugeAndSlider)
        Me.tabControl1.Controls.Add(Me.Clock)
        Me.tabControl1.Controls.Add(Me.Circular)
        Me.tabControl1.Controls.Add(Me.Dual)
        Me.tabControl1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tabControl1.Location = New System.Drawing.Point(1, 0)
        Me.tabControl1.Multiline = True
        Me.tabControl1.Name = "tabControl1"
        Me.tabControl1.SelectedIndex = 0
        Me.tabControl1.Size = New System.Drawing.Size(792, 568)
        Me.tabControl1.TabIndex = 2
        '
        'SemiCircularGaugeAndSlider
        '
        Me.SemiCircularGaugeAndSlider.BackColor = System.Drawing.SystemColors.Control
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.labelSliderForSemiCircularFocused)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.pictureBoxSliderUpButtonFocusedForSemiCircular)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.pictureBoxSliderDownButtonFocusedForSemiCircular)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.pictureBoxSliderFocusedForSemiCircular)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.pictureBoxSliderFocusedLowerBaseForSemiCircular)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.pictureBoxSliderFocusedBaseForSemiCircular)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.freeShapeSliderForSemiCircular)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.freeShapeGaugeSemiCircularBase)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.labelSemiCircularGlass)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.pictureBoxSemiCircularGlass)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.labelSliderForSemiCircularGauge)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.labelSemiCircularGauge)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.labelSliderForSemiCircularActive)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.labelSliderForSemiCircularHover)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.labelSliderForSemiCircularNormal)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.labelSliderForSemiCircularBase)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.labelSliderForSemiCircularLowerBase)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.labelSliderForSemiCircularUpButton)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.labelSliderForSemiCircular)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.labelSliderForSemiCircularDownButton)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.labelSemiCircularBase)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.labelSemiCircularPointer)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.labelSemiCircularFrame)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.pictureBoxSliderUpButtonHoverForSemiCircular)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.pictureBoxSliderUpButtonActiveForSemiCircular)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.pictureBoxSliderUpButtonNormalForSemiCircular)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.pictureBoxSliderDownButtonHoverForSemiCircular)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.pictureBoxSliderDownButtonActiveForSemiCircular)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.pictureBoxSliderDownButtonNormalForSemiCircular)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.pictureBoxSliderHoverForSemiCircular)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.pictureBoxSliderActiveForSemiCircular)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.pictureBoxSliderNormalForSemiCircular)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.pictureBoxSliderNormalLowerBaseForSemiCircular)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.pictureBoxSliderNormalBaseForSemiCircular)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.pictureBoxSemiCircularFrame)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.pictureBoxSemiCircularPointer)
        Me.SemiCircularGaugeAndSlider.Controls.Add(Me.pictureBoxSemiCircularBase)
        Me.SemiCircularGaugeAndSlider.Location = New System.Drawing.Point(4, 21)
        Me.SemiCircularGaugeAndSlider.Name = "SemiCircularGaugeAndSlider"
        Me.SemiCircularGaugeAndSlider.Size = New System.Drawing.Size(784, 543)
        Me.SemiCircularGaugeAndSlider.TabIndex = 42
        Me.SemiCircularGaugeAndSlider.Text = "上半円ゲージと横スライダ"
        '
        'labelSliderForSemiCircularFocused
        '
        Me.labelSliderForSemiCircularFocused.AutoSize = True
        Me.labelSliderForSemiCircularFocused.Location = New System.Drawing.Point(536, 456)
        Me.labelSliderForSemiCircularFocused.Name = "labelSliderForSemiCircularFocused"
        Me.labelSliderForSemiCircularFocused.Size = New System.Drawing.Size(48, 12)
        Me.labelSliderForSemiCircularFocused.TabIndex = 60
        Me.labelSliderForSemiCircularFocused.Text = "Focused"
        '
        'pictureBoxSliderUpButtonFocusedForSemiCircular
        '
        Me.pictureBoxSliderUpButtonFocusedForSemiCircular.Image = CType(resources.GetObject("pictureBoxSliderUpButtonFocusedForSemiCircular.Image"), System.Drawing.Image)
        Me.pictureBoxSliderUpButtonFocusedForSemiCircular.Location = New System.Drawing.Point(512, 448)
        Me.pictureBoxSliderUpButtonFocusedForSemiCircular.Name = "pictureBoxSliderUpButtonFocusedForSemiCircular"
        Me.pictureBoxSliderUpButtonFocusedForSemiCircular.Size = New System.Drawing.Size(23, 24)
        Me.pictureBoxSliderUpButtonFocusedForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderUpButtonFocusedForSemiCircular.TabIndex = 59
        Me.pictureBoxSliderUpButtonFocusedForSemiCircular.TabStop = False
        '
        'pictureBoxSliderDownButtonFocusedForSemiCircular
        '
        Me.pictureBoxSliderDownButtonFocusedForSemiCircular.Image = CType(resources.GetObject("pictureBoxSliderDownButtonFocusedForSemiCircular.Image"), System.Drawing.Image)
        Me.pictureBoxSliderDownButtonFocusedForSemiCircular.Location = New System.Drawing.Point(288, 448)
        Me.pictureBoxSliderDownButtonFocusedForSemiCircular.Name = "pictureBoxSliderDownButtonFocusedForSemiCircular"
        Me.pictureBoxSliderDownButtonFocusedForSemiCircular.Size = New System.Drawing.Size(23, 24)
        Me.pictureBoxSliderDownButtonFocusedForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderDownButtonFocusedForSemiCircular.TabIndex = 58
        Me.pictureBoxSliderDownButtonFocusedForSemiCircular.TabStop = False
        '
        'pictureBoxSliderFocusedForSemiCircular
        '
        Me.pictureBoxSliderFocusedForSemiCircular.Image = CType(resources.GetObject("pictureBoxSliderFocusedForSemiCircular.Image"), System.Drawing.Image)
        Me.pictureBoxSliderFocusedForSemiCircular.Location = New System.Drawing.Point(408, 448)
        Me.pictureBoxSliderFocusedForSemiCircular.Name = "pictureBoxSliderFocusedForSemiCircular"
        Me.pictureBoxSliderFocusedForSemiCircular.Size = New System.Drawing.Size(9, 24)
        Me.pictureBoxSliderFocusedForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderFocusedForSemiCircular.TabIndex = 57
        Me.pictureBoxSliderFocusedForSemiCircular.TabStop = False
        '
        'pictureBoxSliderFocusedLowerBaseForSemiCircular
        '
        Me.pictureBoxSliderFocusedLowerBaseForSemiCircular.Image = CType(resources.GetObject("pictureBoxSliderFocusedLowerBaseForSemiCircular.Image"), System.Drawing.Image)
        Me.pictureBoxSliderFocusedLowerBaseForSemiCircular.Location = New System.Drawing.Point(352, 448)
        Me.pictureBoxSliderFocusedLowerBaseForSemiCircular.Name = "pictureBoxSliderFocusedLowerBaseForSemiCircular"
        Me.pictureBoxSliderFocusedLowerBaseForSemiCircular.Size = New System.Drawing.Size(2, 24)
        Me.pictureBoxSliderFocusedLowerBaseForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderFocusedLowerBaseForSemiCircular.TabIndex = 56
        Me.pictureBoxSliderFocusedLowerBaseForSemiCircular.TabStop = False
        '
        'pictureBoxSliderFocusedBaseForSemiCircular
        '
        Me.pictureBoxSliderFocusedBaseForSemiCircular.Image = CType(resources.GetObject("pictureBoxSliderFocusedBaseForSemiCircular.Image"), System.Drawing.Image)
        Me.pictureBoxSliderFocusedBaseForSemiCircular.Location = New System.Drawing.Point(464, 448)
        Me.pictureBoxSliderFocusedBaseForSemiCircular.Name = "pictureBoxSliderFocusedBaseForSemiCircular"
        Me.pictureBoxSliderFocusedBaseForSemiCircular.Size = New System.Drawing.Size(1, 24)
        Me.pictureBoxSliderFocusedBaseForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderFocusedBaseForSemiCircular.TabIndex = 55
        Me.pictureBoxSliderFocusedBaseForSemiCircular.TabStop = False
        '
        'freeShapeSliderForSemiCircular
        '
        Me.freeShapeSliderForSemiCircular.ActiveDownButtonImage = CType(resources.GetObject("freeShapeSliderForSemiCircular.ActiveDownButtonImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForSemiCircular.ActiveSliderImage = CType(resources.GetObject("freeShapeSliderForSemiCircular.ActiveSliderImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForSemiCircular.ActiveUpButtonImage = CType(resources.GetObject("freeShapeSliderForSemiCircular.ActiveUpButtonImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForSemiCircular.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeSliderForSemiCircular.Cursor = System.Windows.Forms.Cursors.Hand
        Me.freeShapeSliderForSemiCircular.FocusedBaseImage = CType(resources.GetObject("freeShapeSliderForSemiCircular.FocusedBaseImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForSemiCircular.FocusedDownButtonImage = CType(resources.GetObject("freeShapeSliderForSemiCircular.FocusedDownButtonImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForSemiCircular.FocusedLowerBaseImage = CType(resources.GetObject("freeShapeSliderForSemiCircular.FocusedLowerBaseImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForSemiCircular.FocusedSliderImage = CType(resources.GetObject("freeShapeSliderForSemiCircular.FocusedSliderImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForSemiCircular.FocusedUpButtonImage = CType(resources.GetObject("freeShapeSliderForSemiCircular.FocusedUpButtonImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForSemiCircular.HoverDownButtonImage = CType(resources.GetObject("freeShapeSliderForSemiCircular.HoverDownButtonImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForSemiCircular.HoverSliderImage = CType(resources.GetObject("freeShapeSliderForSemiCircular.HoverSliderImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForSemiCircular.HoverUpButtonImage = CType(resources.GetObject("freeShapeSliderForSemiCircular.HoverUpButtonImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForSemiCircular.Interval = 50
        Me.freeShapeSliderForSemiCircular.Location = New System.Drawing.Point(288, 264)
        Me.freeShapeSliderForSemiCircular.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.freeShapeSliderForSemiCircular.Name = "freeShapeSliderForSemiCircular"
        Me.freeShapeSliderForSemiCircular.NormalBaseImage = CType(resources.GetObject("freeShapeSliderForSemiCircular.NormalBaseImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForSemiCircular.NormalDownButtonImage = CType(resources.GetObject("freeShapeSliderForSemiCircular.NormalDownButtonImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForSemiCircular.NormalLowerBaseImage = CType(resources.GetObject("freeShapeSliderForSemiCircular.NormalLowerBaseImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForSemiCircular.NormalSliderImage = CType(resources.GetObject("freeShapeSliderForSemiCircular.NormalSliderImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForSemiCircular.NormalUpButtonImage = CType(resources.GetObject("freeShapeSliderForSemiCircular.NormalUpButtonImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForSemiCircular.Size = New System.Drawing.Size(248, 24)
        Me.freeShapeSliderForSemiCircular.TabIndex = 5
        Me.freeShapeSliderForSemiCircular.Text = "freeShapeSliderForSemiCircular"
        Me.freeShapeSliderForSemiCircular.ZyxCode = 393337941
        Me.freeShapeSliderForSemiCircular.ZyxData = 632741444407729536L
        '
        'freeShapeGaugeSemiCircularBase
        '
        Me.freeShapeGaugeSemiCircularBase.Controls.Add(Me.freeShapeGaugeSemiCircularPointer)
        Me.freeShapeGaugeSemiCircularBase.Image = CType(resources.GetObject("freeShapeGaugeSemiCircularBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeSemiCircularBase.Location = New System.Drawing.Point(288, 136)
        Me.freeShapeGaugeSemiCircularBase.Name = "freeShapeGaugeSemiCircularBase"
        Me.freeShapeGaugeSemiCircularBase.Size = New System.Drawing.Size(253, 126)
        Me.freeShapeGaugeSemiCircularBase.TabIndex = 52
        Me.freeShapeGaugeSemiCircularBase.ZyxCode = 580265931
        Me.freeShapeGaugeSemiCircularBase.ZyxData = 632741444407729536L
        '
        'freeShapeGaugeSemiCircularPointer
        '
        Me.freeShapeGaugeSemiCircularPointer.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeSemiCircularPointer.Controls.Add(Me.freeShapeGaugeSemiCircularGlass)
        Me.freeShapeGaugeSemiCircularPointer.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Circular
        Me.freeShapeGaugeSemiCircularPointer.Image = CType(resources.GetObject("freeShapeGaugeSemiCircularPointer.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeSemiCircularPointer.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeSemiCircularPointer.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.freeShapeGaugeSemiCircularPointer.Name = "freeShapeGaugeSemiCircularPointer"
        Me.freeShapeGaugeSemiCircularPointer.Pivot = New System.Drawing.Point(126, 132)
        Me.freeShapeGaugeSemiCircularPointer.ScreenMaximum = 67.0!
        Me.freeShapeGaugeSemiCircularPointer.ScreenMinimum = -67.0!
        Me.freeShapeGaugeSemiCircularPointer.Size = New System.Drawing.Size(252, 240)
        Me.freeShapeGaugeSemiCircularPointer.TabIndex = 0
        Me.freeShapeGaugeSemiCircularPointer.ZyxCode = 351844296
        Me.freeShapeGaugeSemiCircularPointer.ZyxData = 632741444407729536L
        '
        'freeShapeGaugeSemiCircularGlass
        '
        Me.freeShapeGaugeSemiCircularGlass.Controls.Add(Me.freeShapeGaugeSemiCircularFrame)
        Me.freeShapeGaugeSemiCircularGlass.Image = CType(resources.GetObject("freeShapeGaugeSemiCircularGlass.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeSemiCircularGlass.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeSemiCircularGlass.Name = "freeShapeGaugeSemiCircularGlass"
        Me.freeShapeGaugeSemiCircularGlass.Size = New System.Drawing.Size(253, 126)
        Me.freeShapeGaugeSemiCircularGlass.TabIndex = 53
        Me.freeShapeGaugeSemiCircularGlass.ZyxCode = 580265931
        Me.freeShapeGaugeSemiCircularGlass.ZyxData = 632741444407729536L
        '
        'freeShapeGaugeSemiCircularFrame
        '
        Me.freeShapeGaugeSemiCircularFrame.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeSemiCircularFrame.Image = CType(resources.GetObject("freeShapeGaugeSemiCircularFrame.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeSemiCircularFrame.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeSemiCircularFrame.Name = "freeShapeGaugeSemiCircularFrame"
        Me.freeShapeGaugeSemiCircularFrame.Size = New System.Drawing.Size(253, 126)
        Me.freeShapeGaugeSemiCircularFrame.TabIndex = 0
        Me.freeShapeGaugeSemiCircularFrame.ZyxCode = 580265931
        Me.freeShapeGaugeSemiCircularFrame.ZyxData = 632741444407729536L
        '
        'labelSemiCircularGlass
        '
        Me.labelSemiCircularGlass.AutoSize = True
        Me.labelSemiCircularGlass.Location = New System.Drawing.Point(16, 144)
        Me.labelSemiCircularGlass.Name = "labelSemiCircularGlass"
        Me.labelSemiCircularGlass.Size = New System.Drawing.Size(34, 12)
        Me.labelSemiCircularGlass.TabIndex = 1
        Me.labelSemiCircularGlass.Text = "Glass"
        '
        'pictureBoxSemiCircularGlass
        '
        Me.pictureBoxSemiCircularGlass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxSemiCircularGlass.Image = CType(resources.GetObject("pictureBoxSemiCircularGlass.Image"), System.Drawing.Image)
        Me.pictureBoxSemiCircularGlass.Location = New System.Drawing.Point(8, 136)
        Me.pictureBoxSemiCircularGlass.Name = "pictureBoxSemiCircularGlass"
        Me.pictureBoxSemiCircularGlass.Size = New System.Drawing.Size(255, 128)
        Me.pictureBoxSemiCircularGlass.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSemiCircularGlass.TabIndex = 50
        Me.pictureBoxSemiCircularGlass.TabStop = False
        '
        'labelSliderForSemiCircularGauge
        '
        Me.labelSliderForSemiCircularGauge.AutoSize = True
        Me.labelSliderForSemiCircularGauge.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelSliderForSemiCircularGauge.Location = New System.Drawing.Point(536, 272)
        Me.labelSliderForSemiCircularGauge.Name = "labelSliderForSemiCircularGauge"
        Me.labelSliderForSemiCircularGauge.Size = New System.Drawing.Size(114, 13)
        Me.labelSliderForSemiCircularGauge.TabIndex = 11
        Me.labelSliderForSemiCircularGauge.Text = "FreeShapeSlider"
        '
        'labelSemiCircularGauge
        '
        Me.labelSemiCircularGauge.AutoSize = True
        Me.labelSemiCircularGauge.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelSemiCircularGauge.Location = New System.Drawing.Point(336, 120)
        Me.labelSemiCircularGauge.Name = "labelSemiCircularGauge"
        Me.labelSemiCircularGauge.Size = New System.Drawing.Size(166, 13)
        Me.labelSemiCircularGauge.TabIndex = 4
        Me.labelSemiCircularGauge.Text = "4 layer FreeShapeGauge"
        '
        'labelSliderForSemiCircularActive
        '
        Me.labelSliderForSemiCircularActive.AutoSize = True
        Me.labelSliderForSemiCircularActive.Location = New System.Drawing.Point(536, 408)
        Me.labelSliderForSemiCircularActive.Name = "labelSliderForSemiCircularActive"
        Me.labelSliderForSemiCircularActive.Size = New System.Drawing.Size(38, 12)
        Me.labelSliderForSemiCircularActive.TabIndex = 14
        Me.labelSliderForSemiCircularActive.Text = "Active"
        '
        'labelSliderForSemiCircularHover
        '
        Me.labelSliderForSemiCircularHover.AutoSize = True
        Me.labelSliderForSemiCircularHover.Location = New System.Drawing.Point(536, 360)
        Me.labelSliderForSemiCircularHover.Name = "labelSliderForSemiCircularHover"
        Me.labelSliderForSemiCircularHover.Size = New System.Drawing.Size(35, 12)
        Me.labelSliderForSemiCircularHover.TabIndex = 13
        Me.labelSliderForSemiCircularHover.Text = "Hover"
        '
        'labelSliderForSemiCircularNormal
        '
        Me.labelSliderForSemiCircularNormal.AutoSize = True
        Me.labelSliderForSemiCircularNormal.Location = New System.Drawing.Point(536, 312)
        Me.labelSliderForSemiCircularNormal.Name = "labelSliderForSemiCircularNormal"
        Me.labelSliderForSemiCircularNormal.Size = New System.Drawing.Size(41, 12)
        Me.labelSliderForSemiCircularNormal.TabIndex = 12
        Me.labelSliderForSemiCircularNormal.Text = "Normal"
        '
        'labelSliderForSemiCircularBase
        '
        Me.labelSliderForSemiCircularBase.AutoSize = True
        Me.labelSliderForSemiCircularBase.Location = New System.Drawing.Point(448, 336)
        Me.labelSliderForSemiCircularBase.Name = "labelSliderForSemiCircularBase"
        Me.labelSliderForSemiCircularBase.Size = New System.Drawing.Size(31, 12)
        Me.labelSliderForSemiCircularBase.TabIndex = 7
        Me.labelSliderForSemiCircularBase.Text = "Base"
        '
        'labelSliderForSemiCircularLowerBase
        '
        Me.labelSliderForSemiCircularLowerBase.AutoSize = True
        Me.labelSliderForSemiCircularLowerBase.Location = New System.Drawing.Point(328, 336)
        Me.labelSliderForSemiCircularLowerBase.Name = "labelSliderForSemiCircularLowerBase"
        Me.labelSliderForSemiCircularLowerBase.Size = New System.Drawing.Size(61, 12)
        Me.labelSliderForSemiCircularLowerBase.TabIndex = 6
        Me.labelSliderForSemiCircularLowerBase.Text = "LowerBase"
        '
        'labelSliderForSemiCircularUpButton
        '
        Me.labelSliderForSemiCircularUpButton.AutoSize = True
        Me.labelSliderForSemiCircularUpButton.Location = New System.Drawing.Point(488, 480)
        Me.labelSliderForSemiCircularUpButton.Name = "labelSliderForSemiCircularUpButton"
        Me.labelSliderForSemiCircularUpButton.Size = New System.Drawing.Size(53, 12)
        Me.labelSliderForSemiCircularUpButton.TabIndex = 10
        Me.labelSliderForSemiCircularUpButton.Text = "UpButton"
        '
        'labelSliderForSemiCircular
        '
        Me.labelSliderForSemiCircular.AutoSize = True
        Me.labelSliderForSemiCircular.Location = New System.Drawing.Point(400, 480)
        Me.labelSliderForSemiCircular.Name = "labelSliderForSemiCircular"
        Me.labelSliderForSemiCircular.Size = New System.Drawing.Size(34, 12)
        Me.labelSliderForSemiCircular.TabIndex = 9
        Me.labelSliderForSemiCircular.Text = "Slider"
        '
        'labelSliderForSemiCircularDownButton
        '
        Me.labelSliderForSemiCircularDownButton.AutoSize = True
        Me.labelSliderForSemiCircularDownButton.Location = New System.Drawing.Point(280, 480)
        Me.labelSliderForSemiCircularDownButton.Name = "labelSliderForSemiCircularDownButton"
        Me.labelSliderForSemiCircularDownButton.Size = New System.Drawing.Size(67, 12)
        Me.labelSliderForSemiCircularDownButton.TabIndex = 8
        Me.labelSliderForSemiCircularDownButton.Text = "DownButton"
        '
        'labelSemiCircularBase
        '
        Me.labelSemiCircularBase.AutoSize = True
        Me.labelSemiCircularBase.Location = New System.Drawing.Point(16, 408)
        Me.labelSemiCircularBase.Name = "labelSemiCircularBase"
        Me.labelSemiCircularBase.Size = New System.Drawing.Size(31, 12)
        Me.labelSemiCircularBase.TabIndex = 3
        Me.labelSemiCircularBase.Text = "Base"
        '
        'labelSemiCircularPointer
        '
        Me.labelSemiCircularPointer.AutoSize = True
        Me.labelSemiCircularPointer.Location = New System.Drawing.Point(16, 272)
        Me.labelSemiCircularPointer.Name = "labelSemiCircularPointer"
        Me.labelSemiCircularPointer.Size = New System.Drawing.Size(41, 12)
        Me.labelSemiCircularPointer.TabIndex = 2
        Me.labelSemiCircularPointer.Text = "Pointer"
        '
        'labelSemiCircularFrame
        '
        Me.labelSemiCircularFrame.AutoSize = True
        Me.labelSemiCircularFrame.Location = New System.Drawing.Point(16, 16)
        Me.labelSemiCircularFrame.Name = "labelSemiCircularFrame"
        Me.labelSemiCircularFrame.Size = New System.Drawing.Size(37, 12)
        Me.labelSemiCircularFrame.TabIndex = 0
        Me.labelSemiCircularFrame.Text = "Frame"
        '
        'pictureBoxSliderUpButtonHoverForSemiCircular
        '
        Me.pictureBoxSliderUpButtonHoverForSemiCircular.Image = CType(resources.GetObject("pictureBoxSliderUpButtonHoverForSemiCircular.Image"), System.Drawing.Image)
        Me.pictureBoxSliderUpButtonHoverForSemiCircular.Location = New System.Drawing.Point(512, 352)
        Me.pictureBoxSliderUpButtonHoverForSemiCircular.Name = "pictureBoxSliderUpButtonHoverForSemiCircular"
        Me.pictureBoxSliderUpButtonHoverForSemiCircular.Size = New System.Drawing.Size(23, 24)
        Me.pictureBoxSliderUpButtonHoverForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderUpButtonHoverForSemiCircular.TabIndex = 35
        Me.pictureBoxSliderUpButtonHoverForSemiCircular.TabStop = False
        '
        'pictureBoxSliderUpButtonActiveForSemiCircular
        '
        Me.pictureBoxSliderUpButtonActiveForSemiCircular.Image = CType(resources.GetObject("pictureBoxSliderUpButtonActiveForSemiCircular.Image"), System.Drawing.Image)
        Me.pictureBoxSliderUpButtonActiveForSemiCircular.Location = New System.Drawing.Point(512, 400)
        Me.pictureBoxSliderUpButtonActiveForSemiCircular.Name = "pictureBoxSliderUpButtonActiveForSemiCircular"
        Me.pictureBoxSliderUpButtonActiveForSemiCircular.Size = New System.Drawing.Size(23, 24)
        Me.pictureBoxSliderUpButtonActiveForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderUpButtonActiveForSemiCircular.TabIndex = 34
        Me.pictureBoxSliderUpButtonActiveForSemiCircular.TabStop = False
        '
        'pictureBoxSliderUpButtonNormalForSemiCircular
        '
        Me.pictureBoxSliderUpButtonNormalForSemiCircular.Image = CType(resources.GetObject("pictureBoxSliderUpButtonNormalForSemiCircular.Image"), System.Drawing.Image)
        Me.pictureBoxSliderUpButtonNormalForSemiCircular.Location = New System.Drawing.Point(512, 304)
        Me.pictureBoxSliderUpButtonNormalForSemiCircular.Name = "pictureBoxSliderUpButtonNormalForSemiCircular"
        Me.pictureBoxSliderUpButtonNormalForSemiCircular.Size = New System.Drawing.Size(23, 24)
        Me.pictureBoxSliderUpButtonNormalForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderUpButtonNormalForSemiCircular.TabIndex = 33
        Me.pictureBoxSliderUpButtonNormalForSemiCircular.TabStop = False
        '
        'pictureBoxSliderDownButtonHoverForSemiCircular
        '
        Me.pictureBoxSliderDownButtonHoverForSemiCircular.Image = CType(resources.GetObject("pictureBoxSliderDownButtonHoverForSemiCircular.Image"), System.Drawing.Image)
        Me.pictureBoxSliderDownButtonHoverForSemiCircular.Location = New System.Drawing.Point(288, 352)
        Me.pictureBoxSliderDownButtonHoverForSemiCircular.Name = "pictureBoxSliderDownButtonHoverForSemiCircular"
        Me.pictureBoxSliderDownButtonHoverForSemiCircular.Size = New System.Drawing.Size(23, 24)
        Me.pictureBoxSliderDownButtonHoverForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderDownButtonHoverForSemiCircular.TabIndex = 31
        Me.pictureBoxSliderDownButtonHoverForSemiCircular.TabStop = False
        '
        'pictureBoxSliderDownButtonActiveForSemiCircular
        '
        Me.pictureBoxSliderDownButtonActiveForSemiCircular.Image = CType(resources.GetObject("pictureBoxSliderDownButtonActiveForSemiCircular.Image"), System.Drawing.Image)
        Me.pictureBoxSliderDownButtonActiveForSemiCircular.Location = New System.Drawing.Point(288, 400)
        Me.pictureBoxSliderDownButtonActiveForSemiCircular.Name = "pictureBoxSliderDownButtonActiveForSemiCircular"
        Me.pictureBoxSliderDownButtonActiveForSemiCircular.Size = New System.Drawing.Size(23, 24)
        Me.pictureBoxSliderDownButtonActiveForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderDownButtonActiveForSemiCircular.TabIndex = 30
        Me.pictureBoxSliderDownButtonActiveForSemiCircular.TabStop = False
        '
        'pictureBoxSliderDownButtonNormalForSemiCircular
        '
        Me.pictureBoxSliderDownButtonNormalForSemiCircular.Image = CType(resources.GetObject("pictureBoxSliderDownButtonNormalForSemiCircular.Image"), System.Drawing.Image)
        Me.pictureBoxSliderDownButtonNormalForSemiCircular.Location = New System.Drawing.Point(288, 304)
        Me.pictureBoxSliderDownButtonNormalForSemiCircular.Name = "pictureBoxSliderDownButtonNormalForSemiCircular"
        Me.pictureBoxSliderDownButtonNormalForSemiCircular.Size = New System.Drawing.Size(23, 24)
        Me.pictureBoxSliderDownButtonNormalForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderDownButtonNormalForSemiCircular.TabIndex = 29
        Me.pictureBoxSliderDownButtonNormalForSemiCircular.TabStop = False
        '
        'pictureBoxSliderHoverForSemiCircular
        '
        Me.pictureBoxSliderHoverForSemiCircular.Image = CType(resources.GetObject("pictureBoxSliderHoverForSemiCircular.Image"), System.Drawing.Image)
        Me.pictureBoxSliderHoverForSemiCircular.Location = New System.Drawing.Point(408, 352)
        Me.pictureBoxSliderHoverForSemiCircular.Name = "pictureBoxSliderHoverForSemiCircular"
        Me.pictureBoxSliderHoverForSemiCircular.Size = New System.Drawing.Size(9, 24)
        Me.pictureBoxSliderHoverForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderHoverForSemiCircular.TabIndex = 28
        Me.pictureBoxSliderHoverForSemiCircular.TabStop = False
        '
        'pictureBoxSliderActiveForSemiCircular
        '
        Me.pictureBoxSliderActiveForSemiCircular.Image = CType(resources.GetObject("pictureBoxSliderActiveForSemiCircular.Image"), System.Drawing.Image)
        Me.pictureBoxSliderActiveForSemiCircular.Location = New System.Drawing.Point(408, 400)
        Me.pictureBoxSliderActiveForSemiCircular.Name = "pictureBoxSliderActiveForSemiCircular"
        Me.pictureBoxSliderActiveForSemiCircular.Size = New System.Drawing.Size(9, 24)
        Me.pictureBoxSliderActiveForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderActiveForSemiCircular.TabIndex = 27
        Me.pictureBoxSliderActiveForSemiCircular.TabStop = False
        '
        'pictureBoxSliderNormalForSemiCircular
        '
        Me.pictureBoxSliderNormalForSemiCircular.Image = CType(resources.GetObject("pictureBoxSliderNormalForSemiCircular.Image"), System.Drawing.Image)
        Me.pictureBoxSliderNormalForSemiCircular.Location = New System.Drawing.Point(408, 304)
        Me.pictureBoxSliderNormalForSemiCircular.Name = "pictureBoxSliderNormalForSemiCircular"
        Me.pictureBoxSliderNormalForSemiCircular.Size = New System.Drawing.Size(9, 24)
        Me.pictureBoxSliderNormalForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderNormalForSemiCircular.TabIndex = 26
        Me.pictureBoxSliderNormalForSemiCircular.TabStop = False
        '
        'pictureBoxSliderNormalLowerBaseForSemiCircular
        '
        Me.pictureBoxSliderNormalLowerBaseForSemiCircular.Image = CType(resources.GetObject("pictureBoxSliderNormalLowerBaseForSemiCircular.Image"), System.Drawing.Image)
        Me.pictureBoxSliderNormalLowerBaseForSemiCircular.Location = New System.Drawing.Point(352, 304)
        Me.pictureBoxSliderNormalLowerBaseForSemiCircular.Name = "pictureBoxSliderNormalLowerBaseForSemiCircular"
        Me.pictureBoxSliderNormalLowerBaseForSemiCircular.Size = New System.Drawing.Size(2, 24)
        Me.pictureBoxSliderNormalLowerBaseForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderNormalLowerBaseForSemiCircular.TabIndex = 25
        Me.pictureBoxSliderNormalLowerBaseForSemiCircular.TabStop = False
        '
        'pictureBoxSliderNormalBaseForSemiCircular
        '
        Me.pictureBoxSliderNormalBaseForSemiCircular.Image = CType(resources.GetObject("pictureBoxSliderNormalBaseForSemiCircular.Image"), System.Drawing.Image)
        Me.pictureBoxSliderNormalBaseForSemiCircular.Location = New System.Drawing.Point(464, 304)
        Me.pictureBoxSliderNormalBaseForSemiCircular.Name = "pictureBoxSliderNormalBaseForSemiCircular"
        Me.pictureBoxSliderNormalBaseForSemiCircular.Size = New System.Drawing.Size(1, 24)
        Me.pictureBoxSliderNormalBaseForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderNormalBaseForSemiCircular.TabIndex = 24
        Me.pictureBoxSliderNormalBaseForSemiCircular.TabStop = False
        '
        'pictureBoxSemiCircularFrame
        '
        Me.pictureBoxSemiCircularFrame.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxSemiCircularFrame.Image = CType(resources.GetObject("pictureBoxSemiCircularFrame.Image"), System.Drawing.Image)
        Me.pictureBoxSemiCircularFrame.Location = New System.Drawing.Point(8, 8)
        Me.pictureBoxSemiCircularFrame.Name = "pictureBoxSemiCircularFrame"
        Me.pictureBoxSemiCircularFrame.Size = New System.Drawing.Size(255, 128)
        Me.pictureBoxSemiCircularFrame.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSemiCircularFrame.TabIndex = 23
        Me.pictureBoxSemiCircularFrame.TabStop = False
        '
        'pictureBoxSemiCircularPointer
        '
        Me.pictureBoxSemiCircularPointer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxSemiCircularPointer.Image = CType(resources.GetObject("pictureBoxSemiCircularPointer.Image"), System.Drawing.Image)
        Me.pictureBoxSemiCircularPointer.Location = New System.Drawing.Point(8, 264)
        Me.pictureBoxSemiCircularPointer.Name = "pictureBoxSemiCircularPointer"
        Me.pictureBoxSemiCircularPointer.Size = New System.Drawing.Size(254, 134)
        Me.pictureBoxSemiCircularPointer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSemiCircularPointer.TabIndex = 22
        Me.pictureBoxSemiCircularPointer.TabStop = False
        '
        'pictureBoxSemiCircularBase
        '
        Me.pictureBoxSemiCircularBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxSemiCircularBase.Image = CType(resources.GetObject("pictureBoxSemiCircularBase.Image"), System.Drawing.Image)
        Me.pictureBoxSemiCircularBase.Location = New System.Drawing.Point(8, 400)
        Me.pictureBoxSemiCircularBase.Name = "pictureBoxSemiCircularBase"
        Me.pictureBoxSemiCircularBase.Size = New System.Drawing.Size(255, 128)
        Me.pictureBoxSemiCircularBase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSemiCircularBase.TabIndex = 21
        Me.pictureBoxSemiCircularBase.TabStop = False
        '
        'HorizontalGaugeAndSlider
        '
        Me.HorizontalGaugeAndSlider.BackColor = System.Drawing.SystemColors.Control
        Me.HorizontalGaugeAndSlider.Controls.Add(Me.freeShapeSliderForHorizontalSolo)
        Me.HorizontalGaugeAndSlider.Controls.Add(Me.freeShapeGaugeHorizontalSliderBase)
        Me.HorizontalGaugeAndSlider.Controls.Add(Me.freeShapeGaugeHorizontalBBase)
        Me.HorizontalGaugeAndSlider.Controls.Add(Me.freeShapeGaugeHorizontalABase)
        Me.HorizontalGaugeAndSlider.Controls.Add(Me.labelSliderForHorizontal)
        Me.HorizontalGaugeAndSlider.Controls.Add(Me.labelHorizontalBGauge)
        Me.HorizontalGaugeAndSlider.Controls.Add(Me.pictureBoxHorizontalSliderBase)
        Me.HorizontalGaugeAndSlider.Controls.Add(Me.labelSliderForHorizontalSolo)
        Me.HorizontalGaugeAndSlider.Controls.Add(Me.labelHorizontalAGauge)
        Me.HorizontalGaugeAndSlider.Controls.Add(Me.labelHorizontalBValue)
        Me.HorizontalGaugeAndSlider.Controls.Add(Me.labelHorizontalBPanel)
        Me.HorizontalGaugeAndSlider.Controls.Add(Me.labelHorizontalAValue)
        Me.HorizontalGaugeAndSlider.Controls.Add(Me.labelHorizontalAPanel)
        Me.HorizontalGaugeAndSlider.Controls.Add(Me.pictureBoxHorizontalCover)
        Me.HorizontalGaugeAndSlider.Controls.Add(Me.tabControl2)
        Me.HorizontalGaugeAndSlider.Controls.Add(Me.pictureBoxHorizontalBase)
        Me.HorizontalGaugeAndSlider.Location = New System.Drawing.Point(4, 21)
        Me.HorizontalGaugeAndSlider.Name = "HorizontalGaugeAndSlider"
        Me.HorizontalGaugeAndSlider.Size = New System.Drawing.Size(784, 543)
        Me.HorizontalGaugeAndSlider.TabIndex = 43
        Me.HorizontalGaugeAndSlider.Text = "横ゲージと横スライダ"
        Me.HorizontalGaugeAndSlider.Visible = False
        '
        'freeShapeSliderForHorizontalSolo
        '
        Me.freeShapeSliderForHorizontalSolo.BackColor = System.Drawing.Color.White
        Me.freeShapeSliderForHorizontalSolo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.freeShapeSliderForHorizontalSolo.Interval = 50
        Me.freeShapeSliderForHorizontalSolo.Location = New System.Drawing.Point(343, 440)
        Me.freeShapeSliderForHorizontalSolo.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.freeShapeSliderForHorizontalSolo.Name = "freeShapeSliderForHorizontalSolo"
        Me.freeShapeSliderForHorizontalSolo.NormalSliderImage = CType(resources.GetObject("freeShapeSliderForHorizontalSolo.NormalSliderImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForHorizontalSolo.Size = New System.Drawing.Size(255, 20)
        Me.freeShapeSliderForHorizontalSolo.TabIndex = 57
        Me.freeShapeSliderForHorizontalSolo.UseButtons = False
        Me.freeShapeSliderForHorizontalSolo.ZyxCode = 92860072
        Me.freeShapeSliderForHorizontalSolo.ZyxData = 632735409703947184L
        '
        'freeShapeGaugeHorizontalSliderBase
        '
        Me.freeShapeGaugeHorizontalSliderBase.Controls.Add(Me.freeShapeSliderForHorizontal)
        Me.freeShapeGaugeHorizontalSliderBase.Image = CType(resources.GetObject("freeShapeGaugeHorizontalSliderBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeHorizontalSliderBase.Location = New System.Drawing.Point(328, 376)
        Me.freeShapeGaugeHorizontalSliderBase.Name = "freeShapeGaugeHorizontalSliderBase"
        Me.freeShapeGaugeHorizontalSliderBase.Size = New System.Drawing.Size(285, 48)
        Me.freeShapeGaugeHorizontalSliderBase.TabIndex = 56
        Me.freeShapeGaugeHorizontalSliderBase.ZyxCode = 402540060
        Me.freeShapeGaugeHorizontalSliderBase.ZyxData = 632735409704047328L
        '
        'freeShapeSliderForHorizontal
        '
        Me.freeShapeSliderForHorizontal.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeSliderForHorizontal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.freeShapeSliderForHorizontal.Interval = 50
        Me.freeShapeSliderForHorizontal.Location = New System.Drawing.Point(15, 14)
        Me.freeShapeSliderForHorizontal.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.freeShapeSliderForHorizontal.Name = "freeShapeSliderForHorizontal"
        Me.freeShapeSliderForHorizontal.NormalSliderImage = CType(resources.GetObject("freeShapeSliderForHorizontal.NormalSliderImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForHorizontal.Size = New System.Drawing.Size(255, 20)
        Me.freeShapeSliderForHorizontal.TabIndex = 0
        Me.freeShapeSliderForHorizontal.UseButtons = False
        Me.freeShapeSliderForHorizontal.ZyxCode = 92960216
        Me.freeShapeSliderForHorizontal.ZyxData = 632735409704047328L
        '
        'freeShapeGaugeHorizontalBBase
        '
        Me.freeShapeGaugeHorizontalBBase.Controls.Add(Me.freeShapeGaugeHorizontalBPointer)
        Me.freeShapeGaugeHorizontalBBase.Image = CType(resources.GetObject("freeShapeGaugeHorizontalBBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeHorizontalBBase.Location = New System.Drawing.Point(320, 200)
        Me.freeShapeGaugeHorizontalBBase.Name = "freeShapeGaugeHorizontalBBase"
        Me.freeShapeGaugeHorizontalBBase.Size = New System.Drawing.Size(293, 148)
        Me.freeShapeGaugeHorizontalBBase.TabIndex = 60
        Me.freeShapeGaugeHorizontalBBase.ZyxCode = 178424723
        Me.freeShapeGaugeHorizontalBBase.ZyxData = 632735409704047328L
        '
        'freeShapeGaugeHorizontalBPointer
        '
        Me.freeShapeGaugeHorizontalBPointer.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeHorizontalBPointer.Controls.Add(Me.freeShapeGaugeHorizontalBCover)
        Me.freeShapeGaugeHorizontalBPointer.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Horizontal
        Me.freeShapeGaugeHorizontalBPointer.Image = CType(resources.GetObject("freeShapeGaugeHorizontalBPointer.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeHorizontalBPointer.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeHorizontalBPointer.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.freeShapeGaugeHorizontalBPointer.Name = "freeShapeGaugeHorizontalBPointer"
        Me.freeShapeGaugeHorizontalBPointer.ScreenMaximum = 254.0!
        Me.freeShapeGaugeHorizontalBPointer.ScreenMinimum = 14.0!
        Me.freeShapeGaugeHorizontalBPointer.ScreenValue = 14.0!
        Me.freeShapeGaugeHorizontalBPointer.Size = New System.Drawing.Size(293, 148)
        Me.freeShapeGaugeHorizontalBPointer.TabIndex = 0
        Me.freeShapeGaugeHorizontalBPointer.ZyxCode = 178424723
        Me.freeShapeGaugeHorizontalBPointer.ZyxData = 632735409704047328L
        '
        'freeShapeGaugeHorizontalBCover
        '
        Me.freeShapeGaugeHorizontalBCover.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeHorizontalBCover.Controls.Add(Me.labelForHorizontalBPointerValue)
        Me.freeShapeGaugeHorizontalBCover.Controls.Add(Me.labelForHorizontalB)
        Me.freeShapeGaugeHorizontalBCover.Image = CType(resources.GetObject("freeShapeGaugeHorizontalBCover.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeHorizontalBCover.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeHorizontalBCover.Name = "freeShapeGaugeHorizontalBCover"
        Me.freeShapeGaugeHorizontalBCover.Size = New System.Drawing.Size(293, 148)
        Me.freeShapeGaugeHorizontalBCover.TabIndex = 0
        Me.freeShapeGaugeHorizontalBCover.ZyxCode = 178424723
        Me.freeShapeGaugeHorizontalBCover.ZyxData = 632735409704047328L
        '
        'labelForHorizontalBPointerValue
        '
        Me.labelForHorizontalBPointerValue.Font = New System.Drawing.Font("7barSPBd", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelForHorizontalBPointerValue.ForeColor = System.Drawing.Color.Cyan
        Me.labelForHorizontalBPointerValue.Location = New System.Drawing.Point(32, 48)
        Me.labelForHorizontalBPointerValue.Name = "labelForHorizontalBPointerValue"
        Me.labelForHorizontalBPointerValue.Size = New System.Drawing.Size(40, 24)
        Me.labelForHorizontalBPointerValue.TabIndex = 1
        Me.labelForHorizontalBPointerValue.Text = "0"
        Me.labelForHorizontalBPointerValue.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labelForHorizontalB
        '
        Me.labelForHorizontalB.AutoSize = True
        Me.labelForHorizontalB.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelForHorizontalB.ForeColor = System.Drawing.Color.White
        Me.labelForHorizontalB.Location = New System.Drawing.Point(24, 24)
        Me.labelForHorizontalB.Name = "labelForHorizontalB"
        Me.labelForHorizontalB.Size = New System.Drawing.Size(77, 12)
        Me.labelForHorizontalB.TabIndex = 0
        Me.labelForHorizontalB.Text = "半透明パネル"
        '
        'freeShapeGaugeHorizontalABase
        '
        Me.freeShapeGaugeHorizontalABase.Controls.Add(Me.freeShapeGaugeHorizontalAPointer)
        Me.freeShapeGaugeHorizontalABase.Image = CType(resources.GetObject("freeShapeGaugeHorizontalABase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeHorizontalABase.Location = New System.Drawing.Point(320, 32)
        Me.freeShapeGaugeHorizontalABase.Name = "freeShapeGaugeHorizontalABase"
        Me.freeShapeGaugeHorizontalABase.Size = New System.Drawing.Size(293, 148)
        Me.freeShapeGaugeHorizontalABase.TabIndex = 59
        Me.freeShapeGaugeHorizontalABase.ZyxCode = 178424723
        Me.freeShapeGaugeHorizontalABase.ZyxData = 632735409704047328L
        '
        'freeShapeGaugeHorizontalAPointer
        '
        Me.freeShapeGaugeHorizontalAPointer.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeHorizontalAPointer.Controls.Add(Me.freeShapeGaugeHorizontalACover)
        Me.freeShapeGaugeHorizontalAPointer.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Horizontal
        Me.freeShapeGaugeHorizontalAPointer.Image = CType(resources.GetObject("freeShapeGaugeHorizontalAPointer.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeHorizontalAPointer.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeHorizontalAPointer.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.freeShapeGaugeHorizontalAPointer.Name = "freeShapeGaugeHorizontalAPointer"
        Me.freeShapeGaugeHorizontalAPointer.ScreenMaximum = 254.0!
        Me.freeShapeGaugeHorizontalAPointer.ScreenMinimum = 14.0!
        Me.freeShapeGaugeHorizontalAPointer.ScreenValue = 14.0!
        Me.freeShapeGaugeHorizontalAPointer.Size = New System.Drawing.Size(293, 148)
        Me.freeShapeGaugeHorizontalAPointer.TabIndex = 0
        Me.freeShapeGaugeHorizontalAPointer.ZyxCode = 178424723
        Me.freeShapeGaugeHorizontalAPointer.ZyxData = 632735409704047328L
        '
        'freeShapeGaugeHorizontalACover
        '
        Me.freeShapeGaugeHorizontalACover.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeHorizontalACover.Controls.Add(Me.labelForHorizontalAPointerValue)
        Me.freeShapeGaugeHorizontalACover.Controls.Add(Me.labelForHorizontalA)
        Me.freeShapeGaugeHorizontalACover.Image = CType(resources.GetObject("freeShapeGaugeHorizontalACover.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeHorizontalACover.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeHorizontalACover.Name = "freeShapeGaugeHorizontalACover"
        Me.freeShapeGaugeHorizontalACover.Size = New System.Drawing.Size(293, 148)
        Me.freeShapeGaugeHorizontalACover.TabIndex = 0
        Me.freeShapeGaugeHorizontalACover.ZyxCode = 178424723
        Me.freeShapeGaugeHorizontalACover.ZyxData = 632735409704047328L
        '
        'labelForHorizontalAPointerValue
        '
        Me.labelForHorizontalAPointerValue.Font = New System.Drawing.Font("7barP", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelForHorizontalAPointerValue.ForeColor = System.Drawing.Color.Lime
        Me.labelForHorizontalAPointerValue.Location = New System.Drawing.Point(32, 48)
        Me.labelForHorizontalAPointerValue.Name = "labelForHorizontalAPointerValue"
        Me.labelForHorizontalAPointerValue.Size = New System.Drawing.Size(40, 24)
        Me.labelForHorizontalAPointerValue.TabIndex = 1
        Me.labelForHorizontalAPointerValue.Text = "0"
        Me.labelForHorizontalAPointerValue.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labelForHorizontalA
        '
        Me.labelForHorizontalA.AutoSize = True
        Me.labelForHorizontalA.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelForHorizontalA.ForeColor = System.Drawing.Color.White
        Me.labelForHorizontalA.Location = New System.Drawing.Point(24, 24)
        Me.labelForHorizontalA.Name = "labelForHorizontalA"
        Me.labelForHorizontalA.Size = New System.Drawing.Size(77, 12)
        Me.labelForHorizontalA.TabIndex = 0
        Me.labelForHorizontalA.Text = "不透明パネル"
        '
        'labelSliderForHorizontal
        '
        Me.labelSliderForHorizontal.AutoSize = True
        Me.labelSliderForHorizontal.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelSliderForHorizontal.Location = New System.Drawing.Point(392, 360)
        Me.labelSliderForHorizontal.Name = "labelSliderForHorizontal"
        Me.labelSliderForHorizontal.Size = New System.Drawing.Size(241, 13)
        Me.labelSliderForHorizontal.TabIndex = 55
        Me.labelSliderForHorizontal.Text = "FreeShapeGauge + FreeShapeSlider"
        '
        'labelHorizontalBGauge
        '
        Me.labelHorizontalBGauge.AutoSize = True
        Me.labelHorizontalBGauge.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelHorizontalBGauge.Location = New System.Drawing.Point(416, 184)
        Me.labelHorizontalBGauge.Name = "labelHorizontalBGauge"
        Me.labelHorizontalBGauge.Size = New System.Drawing.Size(218, 13)
        Me.labelHorizontalBGauge.TabIndex = 54
        Me.labelHorizontalBGauge.Text = "3 layer FreeShapeGauge + Label"
        '
        'pictureBoxHorizontalSliderBase
        '
        Me.pictureBoxHorizontalSliderBase.Image = CType(resources.GetObject("pictureBoxHorizontalSliderBase.Image"), System.Drawing.Image)
        Me.pictureBoxHorizontalSliderBase.Location = New System.Drawing.Point(328, 464)
        Me.pictureBoxHorizontalSliderBase.Name = "pictureBoxHorizontalSliderBase"
        Me.pictureBoxHorizontalSliderBase.Size = New System.Drawing.Size(285, 48)
        Me.pictureBoxHorizontalSliderBase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxHorizontalSliderBase.TabIndex = 58
        Me.pictureBoxHorizontalSliderBase.TabStop = False
        '
        'labelSliderForHorizontalSolo
        '
        Me.labelSliderForHorizontalSolo.AutoSize = True
        Me.labelSliderForHorizontalSolo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelSliderForHorizontalSolo.Location = New System.Drawing.Point(608, 440)
        Me.labelSliderForHorizontalSolo.Name = "labelSliderForHorizontalSolo"
        Me.labelSliderForHorizontalSolo.Size = New System.Drawing.Size(175, 13)
        Me.labelSliderForHorizontalSolo.TabIndex = 10
        Me.labelSliderForHorizontalSolo.Text = "White BackColor for Test"
        '
        'labelHorizontalAGauge
        '
        Me.labelHorizontalAGauge.AutoSize = True
        Me.labelHorizontalAGauge.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelHorizontalAGauge.Location = New System.Drawing.Point(416, 16)
        Me.labelHorizontalAGauge.Name = "labelHorizontalAGauge"
        Me.labelHorizontalAGauge.Size = New System.Drawing.Size(218, 13)
        Me.labelHorizontalAGauge.TabIndex = 5
        Me.labelHorizontalAGauge.Text = "3 layer FreeShapeGauge + Label"
        '
        'labelHorizontalBValue
        '
        Me.labelHorizontalBValue.Font = New System.Drawing.Font("7barSPBd", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelHorizontalBValue.ForeColor = System.Drawing.Color.Cyan
        Me.labelHorizontalBValue.Location = New System.Drawing.Point(264, 8)
        Me.labelHorizontalBValue.Name = "labelHorizontalBValue"
        Me.labelHorizontalBValue.Size = New System.Drawing.Size(40, 24)
        Me.labelHorizontalBValue.TabIndex = 3
        Me.labelHorizontalBValue.Text = "0"
        Me.labelHorizontalBValue.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labelHorizontalBPanel
        '
        Me.labelHorizontalBPanel.AutoSize = True
        Me.labelHorizontalBPanel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelHorizontalBPanel.ForeColor = System.Drawing.Color.White
        Me.labelHorizontalBPanel.Location = New System.Drawing.Point(176, 8)
        Me.labelHorizontalBPanel.Name = "labelHorizontalBPanel"
        Me.labelHorizontalBPanel.Size = New System.Drawing.Size(77, 12)
        Me.labelHorizontalBPanel.TabIndex = 2
        Me.labelHorizontalBPanel.Text = "半透明パネル"
        '
        'labelHorizontalAValue
        '
        Me.labelHorizontalAValue.Font = New System.Drawing.Font("7barP", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelHorizontalAValue.ForeColor = System.Drawing.Color.Lime
        Me.labelHorizontalAValue.Location = New System.Drawing.Point(104, 8)
        Me.labelHorizontalAValue.Name = "labelHorizontalAValue"
        Me.labelHorizontalAValue.Size = New System.Drawing.Size(40, 24)
        Me.labelHorizontalAValue.TabIndex = 1
        Me.labelHorizontalAValue.Text = "0"
        Me.labelHorizontalAValue.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labelHorizontalAPanel
        '
        Me.labelHorizontalAPanel.AutoSize = True
        Me.labelHorizontalAPanel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelHorizontalAPanel.ForeColor = System.Drawing.Color.White
        Me.labelHorizontalAPanel.Location = New System.Drawing.Point(24, 8)
        Me.labelHorizontalAPanel.Name = "labelHorizontalAPanel"
        Me.labelHorizontalAPanel.Size = New System.Drawing.Size(77, 12)
        Me.labelHorizontalAPanel.TabIndex = 0
        Me.labelHorizontalAPanel.Text = "不透明パネル"
        '
        'pictureBoxHorizontalCover
        '
        Me.pictureBoxHorizontalCover.Image = CType(resources.GetObject("pictureBoxHorizontalCover.Image"), System.Drawing.Image)
        Me.pictureBoxHorizontalCover.Location = New System.Drawing.Point(16, 32)
        Me.pictureBoxHorizontalCover.Name = "pictureBoxHorizontalCover"
        Me.pictureBoxHorizontalCover.Size = New System.Drawing.Size(293, 148)
        Me.pictureBoxHorizontalCover.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxHorizontalCover.TabIndex = 38
        Me.pictureBoxHorizontalCover.TabStop = False
        '
        'tabControl2
        '
        Me.tabControl2.Controls.Add(Me.Pointer)
        Me.tabControl2.Controls.Add(Me.PointerTranslucent)
        Me.tabControl2.Location = New System.Drawing.Point(8, 184)
        Me.tabControl2.Name = "tabControl2"
        Me.tabControl2.SelectedIndex = 0
        Me.tabControl2.Size = New System.Drawing.Size(304, 176)
        Me.tabControl2.TabIndex = 4
        '
        'Pointer
        '
        Me.Pointer.Controls.Add(Me.pictureBoxHorizontalPointer)
        Me.Pointer.Location = New System.Drawing.Point(4, 21)
        Me.Pointer.Name = "Pointer"
        Me.Pointer.Size = New System.Drawing.Size(296, 151)
        Me.Pointer.TabIndex = 0
        Me.Pointer.Text = "不透明パネル"
        '
        'pictureBoxHorizontalPointer
        '
        Me.pictureBoxHorizontalPointer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxHorizontalPointer.Image = CType(resources.GetObject("pictureBoxHorizontalPointer.Image"), System.Drawing.Image)
        Me.pictureBoxHorizontalPointer.Location = New System.Drawing.Point(2, 1)
        Me.pictureBoxHorizontalPointer.Name = "pictureBoxHorizontalPointer"
        Me.pictureBoxHorizontalPointer.Size = New System.Drawing.Size(295, 150)
        Me.pictureBoxHorizontalPointer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxHorizontalPointer.TabIndex = 37
        Me.pictureBoxHorizontalPointer.TabStop = False
        '
        'PointerTranslucent
        '
        Me.PointerTranslucent.Controls.Add(Me.pictureBoxHorizontalPointerTranslucent)
        Me.PointerTranslucent.Location = New System.Drawing.Point(4, 21)
        Me.PointerTranslucent.Name = "PointerTranslucent"
        Me.PointerTranslucent.Size = New System.Drawing.Size(296, 151)
        Me.PointerTranslucent.TabIndex = 1
        Me.PointerTranslucent.Text = "半透明パネル"
        Me.PointerTranslucent.Visible = False
        '
        'pictureBoxHorizontalPointerTranslucent
        '
        Me.pictureBoxHorizontalPointerTranslucent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxHorizontalPointerTranslucent.Image = CType(resources.GetObject("pictureBoxHorizontalPointerTranslucent.Image"), System.Drawing.Image)
        Me.pictureBoxHorizontalPointerTranslucent.Location = New System.Drawing.Point(2, 1)
        Me.pictureBoxHorizontalPointerTranslucent.Name = "pictureBoxHorizontalPointerTranslucent"
        Me.pictureBoxHorizontalPointerTranslucent.Size = New System.Drawing.Size(295, 150)
        Me.pictureBoxHorizontalPointerTranslucent.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxHorizontalPointerTranslucent.TabIndex = 36
        Me.pictureBoxHorizontalPointerTranslucent.TabStop = False
        '
        'pictureBoxHorizontalBase
        '
        Me.pictureBoxHorizontalBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxHorizontalBase.Image = CType(resources.GetObject("pictureBoxHorizontalBase.Image"), System.Drawing.Image)
        Me.pictureBoxHorizontalBase.Location = New System.Drawing.Point(16, 368)
        Me.pictureBoxHorizontalBase.Name = "pictureBoxHorizontalBase"
        Me.pictureBoxHorizontalBase.Size = New System.Drawing.Size(295, 150)
        Me.pictureBoxHorizontalBase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxHorizontalBase.TabIndex = 35
        Me.pictureBoxHorizontalBase.TabStop = False
        '
        'DialAndJogDial
        '
        Me.DialAndJogDial.BackColor = System.Drawing.SystemColors.Control
        Me.DialAndJogDial.Controls.Add(Me.labelDial)
        Me.DialAndJogDial.Controls.Add(Me.labelBiaxial)
        Me.DialAndJogDial.Controls.Add(Me.labelFitRegionToImage)
        Me.DialAndJogDial.Controls.Add(Me.checkBoxBiaxial)
        Me.DialAndJogDial.Controls.Add(Me.checkBoxFitRegionToImage)
        Me.DialAndJogDial.Controls.Add(Me.freeShapeGaugeJogDialBase)
        Me.DialAndJogDial.Controls.Add(Me.freeShapeGaugeDialBase)
        Me.DialAndJogDial.Controls.Add(Me.labelNote2)
        Me.DialAndJogDial.Controls.Add(Me.labelNote1)
        Me.DialAndJogDial.Controls.Add(Me.labelJogDialTurnAngle)
        Me.DialAndJogDial.Controls.Add(Me.labelJogDialValue)
        Me.DialAndJogDial.Controls.Add(Me.labelDialValue)
        Me.DialAndJogDial.Controls.Add(Me.labelJogDial)
        Me.DialAndJogDial.Controls.Add(Me.tabControl3)
        Me.DialAndJogDial.Controls.Add(Me.pictureBoxDial)
        Me.DialAndJogDial.Controls.Add(Me.pictureBoxJogDialBase)
        Me.DialAndJogDial.Controls.Add(Me.pictureBoxDialBase)
        Me.DialAndJogDial.Location = New System.Drawing.Point(4, 21)
        Me.DialAndJogDial.Name = "DialAndJogDial"
        Me.DialAndJogDial.Size = New System.Drawing.Size(784, 543)
        Me.DialAndJogDial.TabIndex = 44
        Me.DialAndJogDial.Text = "ダイアルとジョグダイアル"
        Me.DialAndJogDial.Visible = False
        '
        'labelDial
        '
        Me.labelDial.AutoSize = True
        Me.labelDial.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelDial.Location = New System.Drawing.Point(480, 8)
        Me.labelDial.Name = "labelDial"
        Me.labelDial.Size = New System.Drawing.Size(279, 13)
        Me.labelDial.TabIndex = 1
        Me.labelDial.Text = "FreeShapeGauge + Label + FreeShapeDial"
        '
        'labelBiaxial
        '
        Me.labelBiaxial.AutoSize = True
        Me.labelBiaxial.ForeColor = System.Drawing.Color.Blue
        Me.labelBiaxial.Location = New System.Drawing.Point(640, 472)
        Me.labelBiaxial.Name = "labelBiaxial"
        Me.labelBiaxial.Size = New System.Drawing.Size(61, 12)
        Me.labelBiaxial.TabIndex = 11
        Me.labelBiaxial.Text = "(二軸回転)"
        Me.labelBiaxial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelFitRegionToImage
        '
        Me.labelFitRegionToImage.AutoSize = True
        Me.labelFitRegionToImage.ForeColor = System.Drawing.Color.Blue
        Me.labelFitRegionToImage.Location = New System.Drawing.Point(600, 248)
        Me.labelFitRegionToImage.Name = "labelFitRegionToImage"
        Me.labelFitRegionToImage.Size = New System.Drawing.Size(107, 12)
        Me.labelFitRegionToImage.TabIndex = 4
        Me.labelFitRegionToImage.Text = "(低速環境ではオフに)"
        '
        'checkBoxBiaxial
        '
        Me.checkBoxBiaxial.Checked = True
        Me.checkBoxBiaxial.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkBoxBiaxial.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.checkBoxBiaxial.ForeColor = System.Drawing.Color.Blue
        Me.checkBoxBiaxial.Location = New System.Drawing.Point(576, 472)
        Me.checkBoxBiaxial.Name = "checkBoxBiaxial"
        Me.checkBoxBiaxial.Size = New System.Drawing.Size(64, 16)
        Me.checkBoxBiaxial.TabIndex = 10
        Me.checkBoxBiaxial.Text = "Biaxial"
        '
        'checkBoxFitRegionToImage
        '
        Me.checkBoxFitRegionToImage.Checked = True
        Me.checkBoxFitRegionToImage.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkBoxFitRegionToImage.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.checkBoxFitRegionToImage.ForeColor = System.Drawing.Color.Blue
        Me.checkBoxFitRegionToImage.Location = New System.Drawing.Point(560, 232)
        Me.checkBoxFitRegionToImage.Name = "checkBoxFitRegionToImage"
        Me.checkBoxFitRegionToImage.Size = New System.Drawing.Size(152, 16)
        Me.checkBoxFitRegionToImage.TabIndex = 3
        Me.checkBoxFitRegionToImage.Text = "FitRegionToImage↑↓"
        '
        'freeShapeGaugeJogDialBase
        '
        Me.freeShapeGaugeJogDialBase.Controls.Add(Me.labelForJogDialTurnAngle)
        Me.freeShapeGaugeJogDialBase.Controls.Add(Me.labelForJogDialValue)
        Me.freeShapeGaugeJogDialBase.Controls.Add(Me.freeShapeJogDial)
        Me.freeShapeGaugeJogDialBase.Image = CType(resources.GetObject("freeShapeGaugeJogDialBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeJogDialBase.Location = New System.Drawing.Point(528, 264)
        Me.freeShapeGaugeJogDialBase.Name = "freeShapeGaugeJogDialBase"
        Me.freeShapeGaugeJogDialBase.Size = New System.Drawing.Size(211, 211)
        Me.freeShapeGaugeJogDialBase.TabIndex = 57
        Me.freeShapeGaugeJogDialBase.ZyxCode = 73099030
        Me.freeShapeGaugeJogDialBase.ZyxData = 632741444500062304L
        '
        'labelForJogDialTurnAngle
        '
        Me.labelForJogDialTurnAngle.AutoSize = True
        Me.labelForJogDialTurnAngle.BackColor = System.Drawing.Color.Transparent
        Me.labelForJogDialTurnAngle.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelForJogDialTurnAngle.ForeColor = System.Drawing.Color.Green
        Me.labelForJogDialTurnAngle.Location = New System.Drawing.Point(64, 168)
        Me.labelForJogDialTurnAngle.Name = "labelForJogDialTurnAngle"
        Me.labelForJogDialTurnAngle.Size = New System.Drawing.Size(80, 13)
        Me.labelForJogDialTurnAngle.TabIndex = 2
        Me.labelForJogDialTurnAngle.Text = "移動角度: 0"
        '
        'labelForJogDialValue
        '
        Me.labelForJogDialValue.AutoSize = True
        Me.labelForJogDialValue.BackColor = System.Drawing.Color.Transparent
        Me.labelForJogDialValue.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelForJogDialValue.ForeColor = System.Drawing.Color.Green
        Me.labelForJogDialValue.Location = New System.Drawing.Point(72, 16)
        Me.labelForJogDialValue.Name = "labelForJogDialValue"
        Me.labelForJogDialValue.Size = New System.Drawing.Size(52, 13)
        Me.labelForJogDialValue.TabIndex = 1
        Me.labelForJogDialValue.Text = "角度: 0"
        '
        'freeShapeJogDial
        '
        Me.freeShapeJogDial.ActiveImage = CType(resources.GetObject("freeShapeJogDial.ActiveImage"), System.Drawing.Bitmap)
        Me.freeShapeJogDial.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeJogDial.Biaxial = True
        Me.freeShapeJogDial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.freeShapeJogDial.FitRegionToImage = True
        Me.freeShapeJogDial.HoverImage = CType(resources.GetObject("freeShapeJogDial.HoverImage"), System.Drawing.Bitmap)
        Me.freeShapeJogDial.Increment = 10.0!
        Me.freeShapeJogDial.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeJogDial.Name = "freeShapeJogDial"
        Me.freeShapeJogDial.NormalImage = CType(resources.GetObject("freeShapeJogDial.NormalImage"), System.Drawing.Bitmap)
        Me.freeShapeJogDial.Pivot = New System.Drawing.Point(104, 100)
        Me.freeShapeJogDial.Size = New System.Drawing.Size(211, 211)
        Me.freeShapeJogDial.TabIndex = 0
        Me.freeShapeJogDial.Text = "freeShapeJogDial"
        Me.freeShapeJogDial.ZyxCode = 71396582
        Me.freeShapeJogDial.ZyxData = 632741444498359856L
        '
        'freeShapeGaugeDialBase
        '
        Me.freeShapeGaugeDialBase.Controls.Add(Me.labelForDial)
        Me.freeShapeGaugeDialBase.Controls.Add(Me.freeShapeDial)
        Me.freeShapeGaugeDialBase.Image = CType(resources.GetObject("freeShapeGaugeDialBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeDialBase.Location = New System.Drawing.Point(528, 16)
        Me.freeShapeGaugeDialBase.Name = "freeShapeGaugeDialBase"
        Me.freeShapeGaugeDialBase.Size = New System.Drawing.Size(211, 211)
        Me.freeShapeGaugeDialBase.TabIndex = 56
        Me.freeShapeGaugeDialBase.ZyxCode = 73699894
        Me.freeShapeGaugeDialBase.ZyxData = 632741444500663168L
        '
        'labelForDial
        '
        Me.labelForDial.BackColor = System.Drawing.Color.Transparent
        Me.labelForDial.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelForDial.ForeColor = System.Drawing.Color.White
        Me.labelForDial.Location = New System.Drawing.Point(88, 176)
        Me.labelForDial.Name = "labelForDial"
        Me.labelForDial.Size = New System.Drawing.Size(32, 24)
        Me.labelForDial.TabIndex = 1
        Me.labelForDial.Text = "0"
        Me.labelForDial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'freeShapeDial
        '
        Me.freeShapeDial.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeDial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.freeShapeDial.FitRegionToImage = True
        Me.freeShapeDial.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeDial.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.freeShapeDial.Name = "freeShapeDial"
        Me.freeShapeDial.NormalImage = CType(resources.GetObject("freeShapeDial.NormalImage"), System.Drawing.Bitmap)
        Me.freeShapeDial.Pivot = New System.Drawing.Point(105, 111)
        Me.freeShapeDial.ScreenMaximum = 90.0!
        Me.freeShapeDial.ScreenMinimum = -90.0!
        Me.freeShapeDial.ScreenValue = -90.0!
        Me.freeShapeDial.Size = New System.Drawing.Size(211, 211)
        Me.freeShapeDial.TabIndex = 0
        Me.freeShapeDial.ZyxCode = 73099030
        Me.freeShapeDial.ZyxData = 632741444500062304L
        '
        'labelNote2
        '
        Me.labelNote2.AutoSize = True
        Me.labelNote2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelNote2.ForeColor = System.Drawing.Color.Crimson
        Me.labelNote2.Location = New System.Drawing.Point(8, 504)
        Me.labelNote2.Name = "labelNote2"
        Me.labelNote2.Size = New System.Drawing.Size(346, 13)
        Me.labelNote2.TabIndex = 8
        Me.labelNote2.Text = "Biaxial : 二軸回転にするとつまみの「向き」が維持できます。"
        '
        'labelNote1
        '
        Me.labelNote1.AutoSize = True
        Me.labelNote1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelNote1.ForeColor = System.Drawing.Color.Crimson
        Me.labelNote1.Location = New System.Drawing.Point(8, 488)
        Me.labelNote1.Name = "labelNote1"
        Me.labelNote1.Size = New System.Drawing.Size(471, 13)
        Me.labelNote1.TabIndex = 7
        Me.labelNote1.Text = "FitRegionToImage : コントロールのリージョンをイメージの有効部分に合わせます。"
        '
        'labelJogDialTurnAngle
        '
        Me.labelJogDialTurnAngle.AutoSize = True
        Me.labelJogDialTurnAngle.BackColor = System.Drawing.Color.Transparent
        Me.labelJogDialTurnAngle.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelJogDialTurnAngle.ForeColor = System.Drawing.Color.Green
        Me.labelJogDialTurnAngle.Location = New System.Drawing.Point(456, 432)
        Me.labelJogDialTurnAngle.Name = "labelJogDialTurnAngle"
        Me.labelJogDialTurnAngle.Size = New System.Drawing.Size(80, 13)
        Me.labelJogDialTurnAngle.TabIndex = 6
        Me.labelJogDialTurnAngle.Text = "移動角度: 0"
        '
        'labelJogDialValue
        '
        Me.labelJogDialValue.AutoSize = True
        Me.labelJogDialValue.BackColor = System.Drawing.Color.Transparent
        Me.labelJogDialValue.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelJogDialValue.ForeColor = System.Drawing.Color.Green
        Me.labelJogDialValue.Location = New System.Drawing.Point(464, 280)
        Me.labelJogDialValue.Name = "labelJogDialValue"
        Me.labelJogDialValue.Size = New System.Drawing.Size(52, 13)
        Me.labelJogDialValue.TabIndex = 5
        Me.labelJogDialValue.Text = "角度: 0"
        '
        'labelDialValue
        '
        Me.labelDialValue.BackColor = System.Drawing.Color.Transparent
        Me.labelDialValue.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelDialValue.ForeColor = System.Drawing.Color.White
        Me.labelDialValue.Location = New System.Drawing.Point(456, 192)
        Me.labelDialValue.Name = "labelDialValue"
        Me.labelDialValue.Size = New System.Drawing.Size(32, 24)
        Me.labelDialValue.TabIndex = 2
        Me.labelDialValue.Text = "0"
        Me.labelDialValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labelJogDial
        '
        Me.labelJogDial.AutoSize = True
        Me.labelJogDial.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelJogDial.Location = New System.Drawing.Point(480, 496)
        Me.labelJogDial.Name = "labelJogDial"
        Me.labelJogDial.Size = New System.Drawing.Size(302, 13)
        Me.labelJogDial.TabIndex = 9
        Me.labelJogDial.Text = "FreeShapeGauge + Label + FreeShapeJogDial"
        '
        'tabControl3
        '
        Me.tabControl3.Controls.Add(Me.JogDialNormal)
        Me.tabControl3.Controls.Add(Me.JogDialActive)
        Me.tabControl3.Location = New System.Drawing.Point(224, 240)
        Me.tabControl3.Name = "tabControl3"
        Me.tabControl3.SelectedIndex = 0
        Me.tabControl3.Size = New System.Drawing.Size(224, 240)
        Me.tabControl3.TabIndex = 0
        '
        'JogDialNormal
        '
        Me.JogDialNormal.Controls.Add(Me.pictureBoxJogDialNormal)
        Me.JogDialNormal.Location = New System.Drawing.Point(4, 21)
        Me.JogDialNormal.Name = "JogDialNormal"
        Me.JogDialNormal.Size = New System.Drawing.Size(216, 215)
        Me.JogDialNormal.TabIndex = 0
        Me.JogDialNormal.Text = "Normal"
        '
        'pictureBoxJogDialNormal
        '
        Me.pictureBoxJogDialNormal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxJogDialNormal.Image = CType(resources.GetObject("pictureBoxJogDialNormal.Image"), System.Drawing.Image)
        Me.pictureBoxJogDialNormal.Location = New System.Drawing.Point(3, 2)
        Me.pictureBoxJogDialNormal.Name = "pictureBoxJogDialNormal"
        Me.pictureBoxJogDialNormal.Size = New System.Drawing.Size(213, 213)
        Me.pictureBoxJogDialNormal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxJogDialNormal.TabIndex = 48
        Me.pictureBoxJogDialNormal.TabStop = False
        '
        'JogDialActive
        '
        Me.JogDialActive.Controls.Add(Me.pictureBoxJogDialActive)
        Me.JogDialActive.Location = New System.Drawing.Point(4, 21)
        Me.JogDialActive.Name = "JogDialActive"
        Me.JogDialActive.Size = New System.Drawing.Size(216, 215)
        Me.JogDialActive.TabIndex = 1
        Me.JogDialActive.Text = "Active"
        Me.JogDialActive.Visible = False
        '
        'pictureBoxJogDialActive
        '
        Me.pictureBoxJogDialActive.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxJogDialActive.Image = CType(resources.GetObject("pictureBoxJogDialActive.Image"), System.Drawing.Image)
        Me.pictureBoxJogDialActive.Location = New System.Drawing.Point(3, 2)
        Me.pictureBoxJogDialActive.Name = "pictureBoxJogDialActive"
        Me.pictureBoxJogDialActive.Size = New System.Drawing.Size(213, 213)
        Me.pictureBoxJogDialActive.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxJogDialActive.TabIndex = 49
        Me.pictureBoxJogDialActive.TabStop = False
        '
        'pictureBoxDial
        '
        Me.pictureBoxDial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxDial.Image = CType(resources.GetObject("pictureBoxDial.Image"), System.Drawing.Image)
        Me.pictureBoxDial.Location = New System.Drawing.Point(232, 16)
        Me.pictureBoxDial.Name = "pictureBoxDial"
        Me.pictureBoxDial.Size = New System.Drawing.Size(213, 213)
        Me.pictureBoxDial.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxDial.TabIndex = 46
        Me.pictureBoxDial.TabStop = False
        '
        'pictureBoxJogDialBase
        '
        Me.pictureBoxJogDialBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxJogDialBase.Image = CType(resources.GetObject("pictureBoxJogDialBase.Image"), System.Drawing.Image)
        Me.pictureBoxJogDialBase.Location = New System.Drawing.Point(8, 264)
        Me.pictureBoxJogDialBase.Name = "pictureBoxJogDialBase"
        Me.pictureBoxJogDialBase.Size = New System.Drawing.Size(213, 213)
        Me.pictureBoxJogDialBase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxJogDialBase.TabIndex = 45
        Me.pictureBoxJogDialBase.TabStop = False
        '
        'pictureBoxDialBase
        '
        Me.pictureBoxDialBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxDialBase.Image = CType(resources.GetObject("pictureBoxDialBase.Image"), System.Drawing.Image)
        Me.pictureBoxDialBase.Location = New System.Drawing.Point(8, 16)
        Me.pictureBoxDialBase.Name = "pictureBoxDialBase"
        Me.pictureBoxDialBase.Size = New System.Drawing.Size(213, 213)
        Me.pictureBoxDialBase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxDialBase.TabIndex = 44
        Me.pictureBoxDialBase.TabStop = False
        '
        'VerticalGaugeAndSlider
        '
        Me.VerticalGaugeAndSlider.Controls.Add(Me.pictureBoxVerticalFrame)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.pictureBoxVerticalPointer)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.pictureBoxVerticalBase)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.labelVerticalBase)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.labelVerticalPointer)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.labelVerticalFrame)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.freeShapeSliderForVertical)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.freeShapeGaugeVerticalBase)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.labelSliderForVerticalGauge)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.labelVerticalGauge)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.labelSliderForVerticalActive)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.labelSliderForVerticalHover)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.labelSliderForVerticalNormal)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.labelSliderForVerticalBase)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.labelSliderForVerticalLowerBase)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.labelSliderForVerticalUpButton)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.labelSliderForVertical)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.labelSliderForVerticalDownButton)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.pictureBoxSliderSliderBaseForVertical)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.pictureBoxSliderSliderLowerBaseForVertical)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.pictureBoxSliderSliderActiveForVertical)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.pictureBoxSliderSliderHoverForVertical)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.pictureBoxSliderSliderNormalForVertical)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.pictureBoxSliderDownButtonActiveForVertical)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.pictureBoxSliderDownButtonHoverForVertical)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.pictureBoxSliderDownButtonNormalForVertical)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.pictureBoxSliderUpButtonActiveForVertical)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.pictureBoxSliderUpButtonHoverForVertical)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.pictureBoxSliderUpButtonNormalForVertical)
        Me.VerticalGaugeAndSlider.Controls.Add(Me.labelVerticalPointerValue)
        Me.VerticalGaugeAndSlider.Location = New System.Drawing.Point(4, 21)
        Me.VerticalGaugeAndSlider.Name = "VerticalGaugeAndSlider"
        Me.VerticalGaugeAndSlider.Size = New System.Drawing.Size(784, 543)
        Me.VerticalGaugeAndSlider.TabIndex = 45
        Me.VerticalGaugeAndSlider.Text = "縦ゲージと縦スライダ"
        Me.VerticalGaugeAndSlider.Visible = False
        '
        'pictureBoxVerticalFrame
        '
        Me.pictureBoxVerticalFrame.Image = CType(resources.GetObject("pictureBoxVerticalFrame.Image"), System.Drawing.Image)
        Me.pictureBoxVerticalFrame.Location = New System.Drawing.Point(184, 32)
        Me.pictureBoxVerticalFrame.Name = "pictureBoxVerticalFrame"
        Me.pictureBoxVerticalFrame.Size = New System.Drawing.Size(84, 330)
        Me.pictureBoxVerticalFrame.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxVerticalFrame.TabIndex = 24
        Me.pictureBoxVerticalFrame.TabStop = False
        '
        'pictureBoxVerticalPointer
        '
        Me.pictureBoxVerticalPointer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxVerticalPointer.Image = CType(resources.GetObject("pictureBoxVerticalPointer.Image"), System.Drawing.Image)
        Me.pictureBoxVerticalPointer.Location = New System.Drawing.Point(96, 32)
        Me.pictureBoxVerticalPointer.Name = "pictureBoxVerticalPointer"
        Me.pictureBoxVerticalPointer.Size = New System.Drawing.Size(86, 332)
        Me.pictureBoxVerticalPointer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxVerticalPointer.TabIndex = 23
        Me.pictureBoxVerticalPointer.TabStop = False
        '
        'pictureBoxVerticalBase
        '
        Me.pictureBoxVerticalBase.Image = CType(resources.GetObject("pictureBoxVerticalBase.Image"), System.Drawing.Image)
        Me.pictureBoxVerticalBase.Location = New System.Drawing.Point(8, 32)
        Me.pictureBoxVerticalBase.Name = "pictureBoxVerticalBase"
        Me.pictureBoxVerticalBase.Size = New System.Drawing.Size(84, 330)
        Me.pictureBoxVerticalBase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxVerticalBase.TabIndex = 22
        Me.pictureBoxVerticalBase.TabStop = False
        '
        'labelVerticalBase
        '
        Me.labelVerticalBase.AutoSize = True
        Me.labelVerticalBase.Location = New System.Drawing.Point(32, 16)
        Me.labelVerticalBase.Name = "labelVerticalBase"
        Me.labelVerticalBase.Size = New System.Drawing.Size(31, 12)
        Me.labelVerticalBase.TabIndex = 0
        Me.labelVerticalBase.Text = "Base"
        '
        'labelVerticalPointer
        '
        Me.labelVerticalPointer.AutoSize = True
        Me.labelVerticalPointer.Location = New System.Drawing.Point(112, 16)
        Me.labelVerticalPointer.Name = "labelVerticalPointer"
        Me.labelVerticalPointer.Size = New System.Drawing.Size(41, 12)
        Me.labelVerticalPointer.TabIndex = 1
        Me.labelVerticalPointer.Text = "Pointer"
        '
        'labelVerticalFrame
        '
        Me.labelVerticalFrame.AutoSize = True
        Me.labelVerticalFrame.Location = New System.Drawing.Point(208, 16)
        Me.labelVerticalFrame.Name = "labelVerticalFrame"
        Me.labelVerticalFrame.Size = New System.Drawing.Size(37, 12)
        Me.labelVerticalFrame.TabIndex = 2
        Me.labelVerticalFrame.Text = "Frame"
        '
        'freeShapeSliderForVertical
        '
        Me.freeShapeSliderForVertical.ActiveDownButtonImage = CType(resources.GetObject("freeShapeSliderForVertical.ActiveDownButtonImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForVertical.ActiveSliderImage = CType(resources.GetObject("freeShapeSliderForVertical.ActiveSliderImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForVertical.ActiveUpButtonImage = CType(resources.GetObject("freeShapeSliderForVertical.ActiveUpButtonImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForVertical.Cursor = System.Windows.Forms.Cursors.Hand
        Me.freeShapeSliderForVertical.HoverDownButtonImage = CType(resources.GetObject("freeShapeSliderForVertical.HoverDownButtonImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForVertical.HoverSliderImage = CType(resources.GetObject("freeShapeSliderForVertical.HoverSliderImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForVertical.HoverUpButtonImage = CType(resources.GetObject("freeShapeSliderForVertical.HoverUpButtonImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForVertical.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.freeShapeSliderForVertical.Interval = 50
        Me.freeShapeSliderForVertical.Location = New System.Drawing.Point(472, 8)
        Me.freeShapeSliderForVertical.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.freeShapeSliderForVertical.Name = "freeShapeSliderForVertical"
        Me.freeShapeSliderForVertical.NormalBaseImage = CType(resources.GetObject("freeShapeSliderForVertical.NormalBaseImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForVertical.NormalDownButtonImage = CType(resources.GetObject("freeShapeSliderForVertical.NormalDownButtonImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForVertical.NormalLowerBaseImage = CType(resources.GetObject("freeShapeSliderForVertical.NormalLowerBaseImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForVertical.NormalSliderImage = CType(resources.GetObject("freeShapeSliderForVertical.NormalSliderImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForVertical.NormalUpButtonImage = CType(resources.GetObject("freeShapeSliderForVertical.NormalUpButtonImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForVertical.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.freeShapeSliderForVertical.Resolution = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.freeShapeSliderForVertical.Size = New System.Drawing.Size(38, 376)
        Me.freeShapeSliderForVertical.TabIndex = 60
        Me.freeShapeSliderForVertical.Text = "freeShapeSlider3"
        Me.freeShapeSliderForVertical.ZyxCode = 782025714
        Me.freeShapeSliderForVertical.ZyxData = 632735410229703184L
        '
        'freeShapeGaugeVerticalBase
        '
        Me.freeShapeGaugeVerticalBase.Controls.Add(Me.freeShapeGaugeVerticalPointer)
        Me.freeShapeGaugeVerticalBase.Image = CType(resources.GetObject("freeShapeGaugeVerticalBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeVerticalBase.Location = New System.Drawing.Point(352, 32)
        Me.freeShapeGaugeVerticalBase.Name = "freeShapeGaugeVerticalBase"
        Me.freeShapeGaugeVerticalBase.Size = New System.Drawing.Size(84, 330)
        Me.freeShapeGaugeVerticalBase.TabIndex = 61
        Me.freeShapeGaugeVerticalBase.ZyxCode = 778965599
        Me.freeShapeGaugeVerticalBase.ZyxData = 632735410229803328L
        '
        'freeShapeGaugeVerticalPointer
        '
        Me.freeShapeGaugeVerticalPointer.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeVerticalPointer.Controls.Add(Me.freeShapeGaugeVerticalFrame)
        Me.freeShapeGaugeVerticalPointer.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Vertical
        Me.freeShapeGaugeVerticalPointer.Image = CType(resources.GetObject("freeShapeGaugeVerticalPointer.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeVerticalPointer.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeVerticalPointer.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.freeShapeGaugeVerticalPointer.Name = "freeShapeGaugeVerticalPointer"
        Me.freeShapeGaugeVerticalPointer.Resolution = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.freeShapeGaugeVerticalPointer.ScreenMaximum = 290.0!
        Me.freeShapeGaugeVerticalPointer.Size = New System.Drawing.Size(84, 330)
        Me.freeShapeGaugeVerticalPointer.TabIndex = 0
        Me.freeShapeGaugeVerticalPointer.ZyxCode = 778965599
        Me.freeShapeGaugeVerticalPointer.ZyxData = 632735410229803328L
        '
        'freeShapeGaugeVerticalFrame
        '
        Me.freeShapeGaugeVerticalFrame.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeVerticalFrame.Controls.Add(Me.labelForVerticalPointerValue)
        Me.freeShapeGaugeVerticalFrame.Image = CType(resources.GetObject("freeShapeGaugeVerticalFrame.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeVerticalFrame.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeVerticalFrame.Name = "freeShapeGaugeVerticalFrame"
        Me.freeShapeGaugeVerticalFrame.Size = New System.Drawing.Size(84, 330)
        Me.freeShapeGaugeVerticalFrame.TabIndex = 0
        Me.freeShapeGaugeVerticalFrame.ZyxCode = 778965599
        Me.freeShapeGaugeVerticalFrame.ZyxData = 632735410229803328L
        '
        'labelForVerticalPointerValue
        '
        Me.labelForVerticalPointerValue.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelForVerticalPointerValue.ForeColor = System.Drawing.Color.White
        Me.labelForVerticalPointerValue.Location = New System.Drawing.Point(24, 312)
        Me.labelForVerticalPointerValue.Name = "labelForVerticalPointerValue"
        Me.labelForVerticalPointerValue.Size = New System.Drawing.Size(32, 16)
        Me.labelForVerticalPointerValue.TabIndex = 0
        Me.labelForVerticalPointerValue.Text = "0.0"
        Me.labelForVerticalPointerValue.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labelSliderForVerticalGauge
        '
        Me.labelSliderForVerticalGauge.AutoSize = True
        Me.labelSliderForVerticalGauge.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelSliderForVerticalGauge.Location = New System.Drawing.Point(440, 392)
        Me.labelSliderForVerticalGauge.Name = "labelSliderForVerticalGauge"
        Me.labelSliderForVerticalGauge.Size = New System.Drawing.Size(114, 13)
        Me.labelSliderForVerticalGauge.TabIndex = 6
        Me.labelSliderForVerticalGauge.Text = "FreeShapeSlider"
        '
        'labelVerticalGauge
        '
        Me.labelVerticalGauge.AutoSize = True
        Me.labelVerticalGauge.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelVerticalGauge.Location = New System.Drawing.Point(272, 16)
        Me.labelVerticalGauge.Name = "labelVerticalGauge"
        Me.labelVerticalGauge.Size = New System.Drawing.Size(218, 13)
        Me.labelVerticalGauge.TabIndex = 3
        Me.labelVerticalGauge.Text = "3 layer FreeShapeGauge + Label"
        '
        'labelSliderForVerticalActive
        '
        Me.labelSliderForVerticalActive.AutoSize = True
        Me.labelSliderForVerticalActive.Location = New System.Drawing.Point(672, 392)
        Me.labelSliderForVerticalActive.Name = "labelSliderForVerticalActive"
        Me.labelSliderForVerticalActive.Size = New System.Drawing.Size(38, 12)
        Me.labelSliderForVerticalActive.TabIndex = 13
        Me.labelSliderForVerticalActive.Text = "Active"
        '
        'labelSliderForVerticalHover
        '
        Me.labelSliderForVerticalHover.AutoSize = True
        Me.labelSliderForVerticalHover.Location = New System.Drawing.Point(624, 392)
        Me.labelSliderForVerticalHover.Name = "labelSliderForVerticalHover"
        Me.labelSliderForVerticalHover.Size = New System.Drawing.Size(35, 12)
        Me.labelSliderForVerticalHover.TabIndex = 12
        Me.labelSliderForVerticalHover.Text = "Hover"
        '
        'labelSliderForVerticalNormal
        '
        Me.labelSliderForVerticalNormal.AutoSize = True
        Me.labelSliderForVerticalNormal.Location = New System.Drawing.Point(576, 392)
        Me.labelSliderForVerticalNormal.Name = "labelSliderForVerticalNormal"
        Me.labelSliderForVerticalNormal.Size = New System.Drawing.Size(41, 12)
        Me.labelSliderForVerticalNormal.TabIndex = 11
        Me.labelSliderForVerticalNormal.Text = "Normal"
        '
        'labelSliderForVerticalBase
        '
        Me.labelSliderForVerticalBase.AutoSize = True
        Me.labelSliderForVerticalBase.Location = New System.Drawing.Point(624, 96)
        Me.labelSliderForVerticalBase.Name = "labelSliderForVerticalBase"
        Me.labelSliderForVerticalBase.Size = New System.Drawing.Size(31, 12)
        Me.labelSliderForVerticalBase.TabIndex = 8
        Me.labelSliderForVerticalBase.Text = "Base"
        '
        'labelSliderForVerticalLowerBase
        '
        Me.labelSliderForVerticalLowerBase.AutoSize = True
        Me.labelSliderForVerticalLowerBase.Location = New System.Drawing.Point(624, 256)
        Me.labelSliderForVerticalLowerBase.Name = "labelSliderForVerticalLowerBase"
        Me.labelSliderForVerticalLowerBase.Size = New System.Drawing.Size(61, 12)
        Me.labelSliderForVerticalLowerBase.TabIndex = 10
        Me.labelSliderForVerticalLowerBase.Text = "LowerBase"
        '
        'labelSliderForVerticalUpButton
        '
        Me.labelSliderForVerticalUpButton.AutoSize = True
        Me.labelSliderForVerticalUpButton.Location = New System.Drawing.Point(712, 16)
        Me.labelSliderForVerticalUpButton.Name = "labelSliderForVerticalUpButton"
        Me.labelSliderForVerticalUpButton.Size = New System.Drawing.Size(53, 12)
        Me.labelSliderForVerticalUpButton.TabIndex = 7
        Me.labelSliderForVerticalUpButton.Text = "UpButton"
        '
        'labelSliderForVertical
        '
        Me.labelSliderForVertical.AutoSize = True
        Me.labelSliderForVertical.Location = New System.Drawing.Point(712, 184)
        Me.labelSliderForVertical.Name = "labelSliderForVertical"
        Me.labelSliderForVertical.Size = New System.Drawing.Size(34, 12)
        Me.labelSliderForVertical.TabIndex = 9
        Me.labelSliderForVertical.Text = "Slider"
        '
        'labelSliderForVerticalDownButton
        '
        Me.labelSliderForVerticalDownButton.AutoSize = True
        Me.labelSliderForVerticalDownButton.Location = New System.Drawing.Point(712, 360)
        Me.labelSliderForVerticalDownButton.Name = "labelSliderForVerticalDownButton"
        Me.labelSliderForVerticalDownButton.Size = New System.Drawing.Size(67, 12)
        Me.labelSliderForVerticalDownButton.TabIndex = 14
        Me.labelSliderForVerticalDownButton.Text = "DownButton"
        '
        'pictureBoxSliderSliderBaseForVertical
        '
        Me.pictureBoxSliderSliderBaseForVertical.Image = CType(resources.GetObject("pictureBoxSliderSliderBaseForVertical.Image"), System.Drawing.Image)
        Me.pictureBoxSliderSliderBaseForVertical.Location = New System.Drawing.Point(576, 104)
        Me.pictureBoxSliderSliderBaseForVertical.Name = "pictureBoxSliderSliderBaseForVertical"
        Me.pictureBoxSliderSliderBaseForVertical.Size = New System.Drawing.Size(38, 4)
        Me.pictureBoxSliderSliderBaseForVertical.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderSliderBaseForVertical.TabIndex = 36
        Me.pictureBoxSliderSliderBaseForVertical.TabStop = False
        '
        'pictureBoxSliderSliderLowerBaseForVertical
        '
        Me.pictureBoxSliderSliderLowerBaseForVertical.Image = CType(resources.GetObject("pictureBoxSliderSliderLowerBaseForVertical.Image"), System.Drawing.Image)
        Me.pictureBoxSliderSliderLowerBaseForVertical.Location = New System.Drawing.Point(576, 264)
        Me.pictureBoxSliderSliderLowerBaseForVertical.Name = "pictureBoxSliderSliderLowerBaseForVertical"
        Me.pictureBoxSliderSliderLowerBaseForVertical.Size = New System.Drawing.Size(38, 4)
        Me.pictureBoxSliderSliderLowerBaseForVertical.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderSliderLowerBaseForVertical.TabIndex = 35
        Me.pictureBoxSliderSliderLowerBaseForVertical.TabStop = False
        '
        'pictureBoxSliderSliderActiveForVertical
        '
        Me.pictureBoxSliderSliderActiveForVertical.Image = CType(resources.GetObject("pictureBoxSliderSliderActiveForVertical.Image"), System.Drawing.Image)
        Me.pictureBoxSliderSliderActiveForVertical.Location = New System.Drawing.Point(672, 184)
        Me.pictureBoxSliderSliderActiveForVertical.Name = "pictureBoxSliderSliderActiveForVertical"
        Me.pictureBoxSliderSliderActiveForVertical.Size = New System.Drawing.Size(38, 10)
        Me.pictureBoxSliderSliderActiveForVertical.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderSliderActiveForVertical.TabIndex = 34
        Me.pictureBoxSliderSliderActiveForVertical.TabStop = False
        '
        'pictureBoxSliderSliderHoverForVertical
        '
        Me.pictureBoxSliderSliderHoverForVertical.Image = CType(resources.GetObject("pictureBoxSliderSliderHoverForVertical.Image"), System.Drawing.Image)
        Me.pictureBoxSliderSliderHoverForVertical.Location = New System.Drawing.Point(624, 184)
        Me.pictureBoxSliderSliderHoverForVertical.Name = "pictureBoxSliderSliderHoverForVertical"
        Me.pictureBoxSliderSliderHoverForVertical.Size = New System.Drawing.Size(38, 10)
        Me.pictureBoxSliderSliderHoverForVertical.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderSliderHoverForVertical.TabIndex = 33
        Me.pictureBoxSliderSliderHoverForVertical.TabStop = False
        '
        'pictureBoxSliderSliderNormalForVertical
        '
        Me.pictureBoxSliderSliderNormalForVertical.Image = CType(resources.GetObject("pictureBoxSliderSliderNormalForVertical.Image"), System.Drawing.Image)
        Me.pictureBoxSliderSliderNormalForVertical.Location = New System.Drawing.Point(576, 184)
        Me.pictureBoxSliderSliderNormalForVertical.Name = "pictureBoxSliderSliderNormalForVertical"
        Me.pictureBoxSliderSliderNormalForVertical.Size = New System.Drawing.Size(38, 10)
        Me.pictureBoxSliderSliderNormalForVertical.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderSliderNormalForVertical.TabIndex = 32
        Me.pictureBoxSliderSliderNormalForVertical.TabStop = False
        '
        'pictureBoxSliderDownButtonActiveForVertical
        '
        Me.pictureBoxSliderDownButtonActiveForVertical.Image = CType(resources.GetObject("pictureBoxSliderDownButtonActiveForVertical.Image"), System.Drawing.Image)
        Me.pictureBoxSliderDownButtonActiveForVertical.Location = New System.Drawing.Point(672, 347)
        Me.pictureBoxSliderDownButtonActiveForVertical.Name = "pictureBoxSliderDownButtonActiveForVertical"
        Me.pictureBoxSliderDownButtonActiveForVertical.Size = New System.Drawing.Size(38, 37)
        Me.pictureBoxSliderDownButtonActiveForVertical.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderDownButtonActiveForVertical.TabIndex = 31
        Me.pictureBoxSliderDownButtonActiveForVertical.TabStop = False
        '
        'pictureBoxSliderDownButtonHoverForVertical
        '
        Me.pictureBoxSliderDownButtonHoverForVertical.Image = CType(resources.GetObject("pictureBoxSliderDownButtonHoverForVertical.Image"), System.Drawing.Image)
        Me.pictureBoxSliderDownButtonHoverForVertical.Location = New System.Drawing.Point(624, 347)
        Me.pictureBoxSliderDownButtonHoverForVertical.Name = "pictureBoxSliderDownButtonHoverForVertical"
        Me.pictureBoxSliderDownButtonHoverForVertical.Size = New System.Drawing.Size(38, 37)
        Me.pictureBoxSliderDownButtonHoverForVertical.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderDownButtonHoverForVertical.TabIndex = 30
        Me.pictureBoxSliderDownButtonHoverForVertical.TabStop = False
        '
        'pictureBoxSliderDownButtonNormalForVertical
        '
        Me.pictureBoxSliderDownButtonNormalForVertical.Image = CType(resources.GetObject("pictureBoxSliderDownButtonNormalForVertical.Image"), System.Drawing.Image)
        Me.pictureBoxSliderDownButtonNormalForVertical.Location = New System.Drawing.Point(576, 347)
        Me.pictureBoxSliderDownButtonNormalForVertical.Name = "pictureBoxSliderDownButtonNormalForVertical"
        Me.pictureBoxSliderDownButtonNormalForVertical.Size = New System.Drawing.Size(38, 37)
        Me.pictureBoxSliderDownButtonNormalForVertical.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderDownButtonNormalForVertical.TabIndex = 29
        Me.pictureBoxSliderDownButtonNormalForVertical.TabStop = False
        '
        'pictureBoxSliderUpButtonActiveForVertical
        '
        Me.pictureBoxSliderUpButtonActiveForVertical.Image = CType(resources.GetObject("pictureBoxSliderUpButtonActiveForVertical.Image"), System.Drawing.Image)
        Me.pictureBoxSliderUpButtonActiveForVertical.Location = New System.Drawing.Point(672, 8)
        Me.pictureBoxSliderUpButtonActiveForVertical.Name = "pictureBoxSliderUpButtonActiveForVertical"
        Me.pictureBoxSliderUpButtonActiveForVertical.Size = New System.Drawing.Size(38, 37)
        Me.pictureBoxSliderUpButtonActiveForVertical.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderUpButtonActiveForVertical.TabIndex = 28
        Me.pictureBoxSliderUpButtonActiveForVertical.TabStop = False
        '
        'pictureBoxSliderUpButtonHoverForVertical
        '
        Me.pictureBoxSliderUpButtonHoverForVertical.Image = CType(resources.GetObject("pictureBoxSliderUpButtonHoverForVertical.Image"), System.Drawing.Image)
        Me.pictureBoxSliderUpButtonHoverForVertical.Location = New System.Drawing.Point(624, 8)
        Me.pictureBoxSliderUpButtonHoverForVertical.Name = "pictureBoxSliderUpButtonHoverForVertical"
        Me.pictureBoxSliderUpButtonHoverForVertical.Size = New System.Drawing.Size(38, 37)
        Me.pictureBoxSliderUpButtonHoverForVertical.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderUpButtonHoverForVertical.TabIndex = 27
        Me.pictureBoxSliderUpButtonHoverForVertical.TabStop = False
        '
        'pictureBoxSliderUpButtonNormalForVertical
        '
        Me.pictureBoxSliderUpButtonNormalForVertical.Image = CType(resources.GetObject("pictureBoxSliderUpButtonNormalForVertical.Image"), System.Drawing.Image)
        Me.pictureBoxSliderUpButtonNormalForVertical.Location = New System.Drawing.Point(576, 8)
        Me.pictureBoxSliderUpButtonNormalForVertical.Name = "pictureBoxSliderUpButtonNormalForVertical"
        Me.pictureBoxSliderUpButtonNormalForVertical.Size = New System.Drawing.Size(38, 37)
        Me.pictureBoxSliderUpButtonNormalForVertical.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSliderUpButtonNormalForVertical.TabIndex = 26
        Me.pictureBoxSliderUpButtonNormalForVertical.TabStop = False
        '
        'labelVerticalPointerValue
        '
        Me.labelVerticalPointerValue.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelVerticalPointerValue.ForeColor = System.Drawing.Color.White
        Me.labelVerticalPointerValue.Location = New System.Drawing.Point(272, 344)
        Me.labelVerticalPointerValue.Name = "labelVerticalPointerValue"
        Me.labelVerticalPointerValue.Size = New System.Drawing.Size(32, 16)
        Me.labelVerticalPointerValue.TabIndex = 4
        Me.labelVerticalPointerValue.Text = "0.0"
        Me.labelVerticalPointerValue.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Clock
        '
        Me.Clock.Controls.Add(Me.freeShapeGaugeClockBase)
        Me.Clock.Controls.Add(Me.labelClock)
        Me.Clock.Controls.Add(Me.pictureBoxClockGlass)
        Me.Clock.Controls.Add(Me.pictureBoxClockMinuteHand)
        Me.Clock.Controls.Add(Me.pictureBoxClockHourHand)
        Me.Clock.Controls.Add(Me.pictureBoxClockSecondHand)
        Me.Clock.Controls.Add(Me.pictureBoxClockBase)
        Me.Clock.Location = New System.Drawing.Point(4, 21)
        Me.Clock.Name = "Clock"
        Me.Clock.Size = New System.Drawing.Size(784, 543)
        Me.Clock.TabIndex = 46
        Me.Clock.Text = "時計"
        Me.Clock.Visible = False
        '
        'freeShapeGaugeClockBase
        '
        Me.freeShapeGaugeClockBase.Controls.Add(Me.freeShapeGaugeClockSecond)
        Me.freeShapeGaugeClockBase.Image = CType(resources.GetObject("freeShapeGaugeClockBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeClockBase.Location = New System.Drawing.Point(504, 56)
        Me.freeShapeGaugeClockBase.Name = "freeShapeGaugeClockBase"
        Me.freeShapeGaugeClockBase.Size = New System.Drawing.Size(224, 225)
        Me.freeShapeGaugeClockBase.TabIndex = 63
        Me.freeShapeGaugeClockBase.ZyxCode = 973475482
        Me.freeShapeGaugeClockBase.ZyxData = 632735410375412704L
        '
        'freeShapeGaugeClockSecond
        '
        Me.freeShapeGaugeClockSecond.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeClockSecond.Controls.Add(Me.freeShapeGaugeClockHour)
        Me.freeShapeGaugeClockSecond.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Circular
        Me.freeShapeGaugeClockSecond.Image = CType(resources.GetObject("freeShapeGaugeClockSecond.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeClockSecond.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeClockSecond.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.freeShapeGaugeClockSecond.Name = "freeShapeGaugeClockSecond"
        Me.freeShapeGaugeClockSecond.Pivot = New System.Drawing.Point(112, 153)
        Me.freeShapeGaugeClockSecond.ScreenMaximum = 360.0!
        Me.freeShapeGaugeClockSecond.Size = New System.Drawing.Size(224, 225)
        Me.freeShapeGaugeClockSecond.TabIndex = 1
        Me.freeShapeGaugeClockSecond.ZyxCode = 973475482
        Me.freeShapeGaugeClockSecond.ZyxData = 632735410375412704L
        '
        'freeShapeGaugeClockHour
        '
        Me.freeShapeGaugeClockHour.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeClockHour.Controls.Add(Me.freeShapeGaugeClockMinute)
        Me.freeShapeGaugeClockHour.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Circular
        Me.freeShapeGaugeClockHour.Image = CType(resources.GetObject("freeShapeGaugeClockHour.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeClockHour.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeClockHour.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.freeShapeGaugeClockHour.Name = "freeShapeGaugeClockHour"
        Me.freeShapeGaugeClockHour.Pivot = New System.Drawing.Point(112, 114)
        Me.freeShapeGaugeClockHour.Resolution = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.freeShapeGaugeClockHour.ScreenMaximum = 360.0!
        Me.freeShapeGaugeClockHour.Size = New System.Drawing.Size(224, 225)
        Me.freeShapeGaugeClockHour.TabIndex = 0
        Me.freeShapeGaugeClockHour.ZyxCode = 973475482
        Me.freeShapeGaugeClockHour.ZyxData = 632735410375412704L
        '
        'freeShapeGaugeClockMinute
        '
        Me.freeShapeGaugeClockMinute.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeClockMinute.Controls.Add(Me.freeShapeGaugeClockGlass)
        Me.freeShapeGaugeClockMinute.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Circular
        Me.freeShapeGaugeClockMinute.Image = CType(resources.GetObject("freeShapeGaugeClockMinute.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeClockMinute.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeClockMinute.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.freeShapeGaugeClockMinute.Name = "freeShapeGaugeClockMinute"
        Me.freeShapeGaugeClockMinute.Pivot = New System.Drawing.Point(112, 114)
        Me.freeShapeGaugeClockMinute.Resolution = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.freeShapeGaugeClockMinute.ScreenMaximum = 360.0!
        Me.freeShapeGaugeClockMinute.Size = New System.Drawing.Size(224, 225)
        Me.freeShapeGaugeClockMinute.TabIndex = 1
        Me.freeShapeGaugeClockMinute.ZyxCode = 973475482
        Me.freeShapeGaugeClockMinute.ZyxData = 632735410375412704L
        '
        'freeShapeGaugeClockGlass
        '
        Me.freeShapeGaugeClockGlass.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeClockGlass.Image = CType(resources.GetObject("freeShapeGaugeClockGlass.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeClockGlass.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeClockGlass.Name = "freeShapeGaugeClockGlass"
        Me.freeShapeGaugeClockGlass.Size = New System.Drawing.Size(224, 225)
        Me.freeShapeGaugeClockGlass.TabIndex = 0
        Me.freeShapeGaugeClockGlass.ZyxCode = 973475482
        Me.freeShapeGaugeClockGlass.ZyxData = 632735410375412704L
        '
        'labelClock
        '
        Me.labelClock.AutoSize = True
        Me.labelClock.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelClock.Location = New System.Drawing.Point(544, 40)
        Me.labelClock.Name = "labelClock"
        Me.labelClock.Size = New System.Drawing.Size(166, 13)
        Me.labelClock.TabIndex = 0
        Me.labelClock.Text = "5 layer FreeShapeGauge"
        '
        'pictureBoxClockGlass
        '
        Me.pictureBoxClockGlass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxClockGlass.Image = CType(resources.GetObject("pictureBoxClockGlass.Image"), System.Drawing.Image)
        Me.pictureBoxClockGlass.Location = New System.Drawing.Point(472, 312)
        Me.pictureBoxClockGlass.Name = "pictureBoxClockGlass"
        Me.pictureBoxClockGlass.Size = New System.Drawing.Size(226, 227)
        Me.pictureBoxClockGlass.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxClockGlass.TabIndex = 60
        Me.pictureBoxClockGlass.TabStop = False
        '
        'pictureBoxClockMinuteHand
        '
        Me.pictureBoxClockMinuteHand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxClockMinuteHand.Image = CType(resources.GetObject("pictureBoxClockMinuteHand.Image"), System.Drawing.Image)
        Me.pictureBoxClockMinuteHand.Location = New System.Drawing.Point(240, 80)
        Me.pictureBoxClockMinuteHand.Name = "pictureBoxClockMinuteHand"
        Me.pictureBoxClockMinuteHand.Size = New System.Drawing.Size(226, 227)
        Me.pictureBoxClockMinuteHand.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxClockMinuteHand.TabIndex = 59
        Me.pictureBoxClockMinuteHand.TabStop = False
        '
        'pictureBoxClockHourHand
        '
        Me.pictureBoxClockHourHand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxClockHourHand.Image = CType(resources.GetObject("pictureBoxClockHourHand.Image"), System.Drawing.Image)
        Me.pictureBoxClockHourHand.Location = New System.Drawing.Point(240, 312)
        Me.pictureBoxClockHourHand.Name = "pictureBoxClockHourHand"
        Me.pictureBoxClockHourHand.Size = New System.Drawing.Size(226, 227)
        Me.pictureBoxClockHourHand.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxClockHourHand.TabIndex = 58
        Me.pictureBoxClockHourHand.TabStop = False
        '
        'pictureBoxClockSecondHand
        '
        Me.pictureBoxClockSecondHand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxClockSecondHand.Image = CType(resources.GetObject("pictureBoxClockSecondHand.Image"), System.Drawing.Image)
        Me.pictureBoxClockSecondHand.Location = New System.Drawing.Point(8, 80)
        Me.pictureBoxClockSecondHand.Name = "pictureBoxClockSecondHand"
        Me.pictureBoxClockSecondHand.Size = New System.Drawing.Size(226, 227)
        Me.pictureBoxClockSecondHand.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxClockSecondHand.TabIndex = 57
        Me.pictureBoxClockSecondHand.TabStop = False
        '
        'pictureBoxClockBase
        '
        Me.pictureBoxClockBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxClockBase.Image = CType(resources.GetObject("pictureBoxClockBase.Image"), System.Drawing.Image)
        Me.pictureBoxClockBase.Location = New System.Drawing.Point(8, 312)
        Me.pictureBoxClockBase.Name = "pictureBoxClockBase"
        Me.pictureBoxClockBase.Size = New System.Drawing.Size(226, 227)
        Me.pictureBoxClockBase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxClockBase.TabIndex = 56
        Me.pictureBoxClockBase.TabStop = False
        '
        'Circular
        '
        Me.Circular.Controls.Add(Me.freeShapeGaugeCircularBase)
        Me.Circular.Controls.Add(Me.labelCircularGauge)
        Me.Circular.Controls.Add(Me.numericUpDownForCircular)
        Me.Circular.Controls.Add(Me.pictureBoxCircularPointer)
        Me.Circular.Controls.Add(Me.pictureBoxCircularBase)
        Me.Circular.Location = New System.Drawing.Point(4, 21)
        Me.Circular.Name = "Circular"
        Me.Circular.Size = New System.Drawing.Size(784, 543)
        Me.Circular.TabIndex = 47
        Me.Circular.Text = "円ゲージ"
        Me.Circular.Visible = False
        '
        'freeShapeGaugeCircularBase
        '
        Me.freeShapeGaugeCircularBase.Controls.Add(Me.freeShapeGaugeCircularPointer)
        Me.freeShapeGaugeCircularBase.Image = CType(resources.GetObject("freeShapeGaugeCircularBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeCircularBase.Location = New System.Drawing.Point(408, 8)
        Me.freeShapeGaugeCircularBase.Name = "freeShapeGaugeCircularBase"
        Me.freeShapeGaugeCircularBase.Size = New System.Drawing.Size(191, 191)
        Me.freeShapeGaugeCircularBase.TabIndex = 64
        Me.freeShapeGaugeCircularBase.ZyxCode = 99455830
        Me.freeShapeGaugeCircularBase.ZyxData = 632735410489376576L
        '
        'freeShapeGaugeCircularPointer
        '
        Me.freeShapeGaugeCircularPointer.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeCircularPointer.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Circular
        Me.freeShapeGaugeCircularPointer.Image = CType(resources.GetObject("freeShapeGaugeCircularPointer.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeCircularPointer.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeCircularPointer.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.freeShapeGaugeCircularPointer.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.freeShapeGaugeCircularPointer.Name = "freeShapeGaugeCircularPointer"
        Me.freeShapeGaugeCircularPointer.Pivot = New System.Drawing.Point(95, 95)
        Me.freeShapeGaugeCircularPointer.ScreenMaximum = 134.0!
        Me.freeShapeGaugeCircularPointer.ScreenMinimum = -136.0!
        Me.freeShapeGaugeCircularPointer.Size = New System.Drawing.Size(191, 191)
        Me.freeShapeGaugeCircularPointer.TabIndex = 0
        Me.freeShapeGaugeCircularPointer.ZyxCode = 99455830
        Me.freeShapeGaugeCircularPointer.ZyxData = 632735410489376576L
        '
        'labelCircularGauge
        '
        Me.labelCircularGauge.AutoSize = True
        Me.labelCircularGauge.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelCircularGauge.Location = New System.Drawing.Point(608, 184)
        Me.labelCircularGauge.Name = "labelCircularGauge"
        Me.labelCircularGauge.Size = New System.Drawing.Size(166, 13)
        Me.labelCircularGauge.TabIndex = 1
        Me.labelCircularGauge.Text = "2 layer FreeShapeGauge"
        '
        'numericUpDownForCircular
        '
        Me.numericUpDownForCircular.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericUpDownForCircular.Location = New System.Drawing.Point(480, 208)
        Me.numericUpDownForCircular.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericUpDownForCircular.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.numericUpDownForCircular.Name = "numericUpDownForCircular"
        Me.numericUpDownForCircular.Size = New System.Drawing.Size(48, 23)
        Me.numericUpDownForCircular.TabIndex = 0
        Me.numericUpDownForCircular.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pictureBoxCircularPointer
        '
        Me.pictureBoxCircularPointer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxCircularPointer.Image = CType(resources.GetObject("pictureBoxCircularPointer.Image"), System.Drawing.Image)
        Me.pictureBoxCircularPointer.Location = New System.Drawing.Point(208, 8)
        Me.pictureBoxCircularPointer.Name = "pictureBoxCircularPointer"
        Me.pictureBoxCircularPointer.Size = New System.Drawing.Size(193, 193)
        Me.pictureBoxCircularPointer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxCircularPointer.TabIndex = 56
        Me.pictureBoxCircularPointer.TabStop = False
        '
        'pictureBoxCircularBase
        '
        Me.pictureBoxCircularBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxCircularBase.Image = CType(resources.GetObject("pictureBoxCircularBase.Image"), System.Drawing.Image)
        Me.pictureBoxCircularBase.Location = New System.Drawing.Point(8, 8)
        Me.pictureBoxCircularBase.Name = "pictureBoxCircularBase"
        Me.pictureBoxCircularBase.Size = New System.Drawing.Size(193, 193)
        Me.pictureBoxCircularBase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxCircularBase.TabIndex = 55
        Me.pictureBoxCircularBase.TabStop = False
        '
        'Dual
        '
        Me.Dual.Controls.Add(Me.freeShapeGaugeDualBase)
        Me.Dual.Controls.Add(Me.pictureBoxDualGlass)
        Me.Dual.Controls.Add(Me.pictureBoxDualAxes)
        Me.Dual.Controls.Add(Me.labelDualGauge)
        Me.Dual.Controls.Add(Me.numericUpDownForDualRight)
        Me.Dual.Controls.Add(Me.numericUpDownForDualLeft)
        Me.Dual.Controls.Add(Me.pictureBoxDualBase)
        Me.Dual.Controls.Add(Me.tabControl4)
        Me.Dual.Location = New System.Drawing.Point(4, 21)
        Me.Dual.Name = "Dual"
        Me.Dual.Size = New System.Drawing.Size(784, 543)
        Me.Dual.TabIndex = 48
        Me.Dual.Text = "二軸ゲージ"
        Me.Dual.Visible = False
        '
        'freeShapeGaugeDualBase
        '
        Me.freeShapeGaugeDualBase.Controls.Add(Me.freeShapeGaugeDualLeftHand)
        Me.freeShapeGaugeDualBase.Image = CType(resources.GetObject("freeShapeGaugeDualBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeDualBase.Location = New System.Drawing.Point(216, 208)
        Me.freeShapeGaugeDualBase.Name = "freeShapeGaugeDualBase"
        Me.freeShapeGaugeDualBase.Size = New System.Drawing.Size(201, 161)
        Me.freeShapeGaugeDualBase.TabIndex = 62
        Me.freeShapeGaugeDualBase.ZyxCode = 11305843
        Me.freeShapeGaugeDualBase.ZyxData = 632735410644900208L
        '
        'freeShapeGaugeDualLeftHand
        '
        Me.freeShapeGaugeDualLeftHand.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeDualLeftHand.Controls.Add(Me.freeShapeGaugeDualRightHand)
        Me.freeShapeGaugeDualLeftHand.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Circular
        Me.freeShapeGaugeDualLeftHand.Image = CType(resources.GetObject("freeShapeGaugeDualLeftHand.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeDualLeftHand.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeDualLeftHand.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.freeShapeGaugeDualLeftHand.Name = "freeShapeGaugeDualLeftHand"
        Me.freeShapeGaugeDualLeftHand.Pivot = New System.Drawing.Point(88, 98)
        Me.freeShapeGaugeDualLeftHand.ScreenMaximum = 60.0!
        Me.freeShapeGaugeDualLeftHand.ScreenMinimum = -30.0!
        Me.freeShapeGaugeDualLeftHand.Size = New System.Drawing.Size(201, 161)
        Me.freeShapeGaugeDualLeftHand.TabIndex = 0
        Me.freeShapeGaugeDualLeftHand.ZyxCode = 11305843
        Me.freeShapeGaugeDualLeftHand.ZyxData = 632735410644900208L
        '
        'freeShapeGaugeDualRightHand
        '
        Me.freeShapeGaugeDualRightHand.Controls.Add(Me.freeShapeGaugeDualAxes)
        Me.freeShapeGaugeDualRightHand.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Circular
        Me.freeShapeGaugeDualRightHand.Image = CType(resources.GetObject("freeShapeGaugeDualRightHand.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeDualRightHand.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeDualRightHand.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.freeShapeGaugeDualRightHand.Name = "freeShapeGaugeDualRightHand"
        Me.freeShapeGaugeDualRightHand.Pivot = New System.Drawing.Point(114, 98)
        Me.freeShapeGaugeDualRightHand.ScreenMaximum = 30.0!
        Me.freeShapeGaugeDualRightHand.ScreenMinimum = -60.0!
        Me.freeShapeGaugeDualRightHand.Size = New System.Drawing.Size(201, 161)
        Me.freeShapeGaugeDualRightHand.TabIndex = 0
        Me.freeShapeGaugeDualRightHand.Value = New Decimal(New Integer() {30, 0, 0, 0})
        Me.freeShapeGaugeDualRightHand.ZyxCode = 11305843
        Me.freeShapeGaugeDualRightHand.ZyxData = 632735410644900208L
        '
        'freeShapeGaugeDualAxes
        '
        Me.freeShapeGaugeDualAxes.Controls.Add(Me.freeShapeGaugeDualGlass)
        Me.freeShapeGaugeDualAxes.Image = CType(resources.GetObject("freeShapeGaugeDualAxes.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeDualAxes.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeDualAxes.Name = "freeShapeGaugeDualAxes"
        Me.freeShapeGaugeDualAxes.Size = New System.Drawing.Size(201, 161)
        Me.freeShapeGaugeDualAxes.TabIndex = 0
        Me.freeShapeGaugeDualAxes.ZyxCode = 11305843
        Me.freeShapeGaugeDualAxes.ZyxData = 632735410644900208L
        '
        'freeShapeGaugeDualGlass
        '
        Me.freeShapeGaugeDualGlass.Image = CType(resources.GetObject("freeShapeGaugeDualGlass.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeDualGlass.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeDualGlass.Name = "freeShapeGaugeDualGlass"
        Me.freeShapeGaugeDualGlass.Size = New System.Drawing.Size(201, 161)
        Me.freeShapeGaugeDualGlass.TabIndex = 0
        Me.freeShapeGaugeDualGlass.ZyxCode = 11305843
        Me.freeShapeGaugeDualGlass.ZyxData = 632735410644900208L
        '
        'pictureBoxDualGlass
        '
        Me.pictureBoxDualGlass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxDualGlass.Image = CType(resources.GetObject("pictureBoxDualGlass.Image"), System.Drawing.Image)
        Me.pictureBoxDualGlass.Location = New System.Drawing.Point(424, 208)
        Me.pictureBoxDualGlass.Name = "pictureBoxDualGlass"
        Me.pictureBoxDualGlass.Size = New System.Drawing.Size(203, 163)
        Me.pictureBoxDualGlass.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxDualGlass.TabIndex = 61
        Me.pictureBoxDualGlass.TabStop = False
        '
        'pictureBoxDualAxes
        '
        Me.pictureBoxDualAxes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxDualAxes.Image = CType(resources.GetObject("pictureBoxDualAxes.Image"), System.Drawing.Image)
        Me.pictureBoxDualAxes.Location = New System.Drawing.Point(8, 208)
        Me.pictureBoxDualAxes.Name = "pictureBoxDualAxes"
        Me.pictureBoxDualAxes.Size = New System.Drawing.Size(203, 163)
        Me.pictureBoxDualAxes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxDualAxes.TabIndex = 60
        Me.pictureBoxDualAxes.TabStop = False
        '
        'labelDualGauge
        '
        Me.labelDualGauge.AutoSize = True
        Me.labelDualGauge.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelDualGauge.Location = New System.Drawing.Point(40, 168)
        Me.labelDualGauge.Name = "labelDualGauge"
        Me.labelDualGauge.Size = New System.Drawing.Size(166, 13)
        Me.labelDualGauge.TabIndex = 1
        Me.labelDualGauge.Text = "4 layer FreeShapeGauge"
        '
        'numericUpDownForDualRight
        '
        Me.numericUpDownForDualRight.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericUpDownForDualRight.Location = New System.Drawing.Point(424, 376)
        Me.numericUpDownForDualRight.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericUpDownForDualRight.Name = "numericUpDownForDualRight"
        Me.numericUpDownForDualRight.Size = New System.Drawing.Size(48, 23)
        Me.numericUpDownForDualRight.TabIndex = 3
        Me.numericUpDownForDualRight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numericUpDownForDualLeft
        '
        Me.numericUpDownForDualLeft.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericUpDownForDualLeft.Location = New System.Drawing.Point(160, 376)
        Me.numericUpDownForDualLeft.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericUpDownForDualLeft.Name = "numericUpDownForDualLeft"
        Me.numericUpDownForDualLeft.Size = New System.Drawing.Size(48, 23)
        Me.numericUpDownForDualLeft.TabIndex = 2
        Me.numericUpDownForDualLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pictureBoxDualBase
        '
        Me.pictureBoxDualBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxDualBase.Image = CType(resources.GetObject("pictureBoxDualBase.Image"), System.Drawing.Image)
        Me.pictureBoxDualBase.Location = New System.Drawing.Point(216, 376)
        Me.pictureBoxDualBase.Name = "pictureBoxDualBase"
        Me.pictureBoxDualBase.Size = New System.Drawing.Size(203, 163)
        Me.pictureBoxDualBase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxDualBase.TabIndex = 49
        Me.pictureBoxDualBase.TabStop = False
        '
        'tabControl4
        '
        Me.tabControl4.Controls.Add(Me.LeftHand)
        Me.tabControl4.Controls.Add(Me.RightHand)
        Me.tabControl4.Location = New System.Drawing.Point(208, 8)
        Me.tabControl4.Name = "tabControl4"
        Me.tabControl4.SelectedIndex = 0
        Me.tabControl4.Size = New System.Drawing.Size(216, 192)
        Me.tabControl4.TabIndex = 0
        '
        'LeftHand
        '
        Me.LeftHand.Controls.Add(Me.pictureBoxDualLeftHand)
        Me.LeftHand.Location = New System.Drawing.Point(4, 21)
        Me.LeftHand.Name = "LeftHand"
        Me.LeftHand.Size = New System.Drawing.Size(208, 167)
        Me.LeftHand.TabIndex = 0
        Me.LeftHand.Text = "左"
        '
        'pictureBoxDualLeftHand
        '
        Me.pictureBoxDualLeftHand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxDualLeftHand.Image = CType(resources.GetObject("pictureBoxDualLeftHand.Image"), System.Drawing.Image)
        Me.pictureBoxDualLeftHand.Location = New System.Drawing.Point(4, 3)
        Me.pictureBoxDualLeftHand.Name = "pictureBoxDualLeftHand"
        Me.pictureBoxDualLeftHand.Size = New System.Drawing.Size(203, 163)
        Me.pictureBoxDualLeftHand.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxDualLeftHand.TabIndex = 42
        Me.pictureBoxDualLeftHand.TabStop = False
        '
        'RightHand
        '
        Me.RightHand.Controls.Add(Me.pictureBoxRightHand)
        Me.RightHand.Location = New System.Drawing.Point(4, 21)
        Me.RightHand.Name = "RightHand"
        Me.RightHand.Size = New System.Drawing.Size(208, 167)
        Me.RightHand.TabIndex = 1
        Me.RightHand.Text = "右"
        Me.RightHand.Visible = False
        '
        'pictureBoxRightHand
        '
        Me.pictureBoxRightHand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxRightHand.Image = CType(resources.GetObject("pictureBoxRightHand.Image"), System.Drawing.Image)
        Me.pictureBoxRightHand.Location = New System.Drawing.Point(4, 3)
        Me.pictureBoxRightHand.Name = "pictureBoxRightHand"
        Me.pictureBoxRightHand.Size = New System.Drawing.Size(203, 163)
        Me.pictureBoxRightHand.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxRightHand.TabIndex = 43
        Me.pictureBoxRightHand.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(794, 569)
        Me.Controls.Add(Me.tabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "FreeShapeGauge Demo"
        Me.tabControl1.ResumeLayout(False)
        Me.SemiCircularGaugeAndSlider.ResumeLayout(False)
        Me.SemiCircularGaugeAndSlider.PerformLayout()
        CType(Me.pictureBoxSliderUpButtonFocusedForSemiCircular, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSliderDownButtonFocusedForSemiCircular, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSliderFocusedForSemiCircular, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSliderFocusedLowerBaseForSemiCircular, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSliderFocusedBaseForSemiCircular, System.ComponentModel.ISupportInitialize).EndInit()
        Me.freeShapeGaugeSemiCircularBase.ResumeLayout(False)
        Me.freeShapeGaugeSemiCircularPointer.ResumeLayout(False)
        Me.freeShapeGaugeSemiCircularGlass.ResumeLayout(False)
        CType(Me.pictureBoxSemiCircularGlass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSliderUpButtonHoverForSemiCircular, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSliderUpButtonActiveForSemiCircular, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSliderUpButtonNormalForSemiCircular, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSliderDownButtonHoverForSemiCircular, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSliderDownButtonActiveForSemiCircular, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSliderDownButtonNormalForSemiCircular, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSliderHoverForSemiCircular, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSliderActiveForSemiCircular, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSliderNormalForSemiCircular, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSliderNormalLowerBaseForSemiCircular, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSliderNormalBaseForSemiCircular, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSemiCircularFrame, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSemiCircularPointer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSemiCircularBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HorizontalGaugeAndSlider.ResumeLayout(False)
        Me.HorizontalGaugeAndSlider.PerformLayout()
        Me.freeShapeGaugeHorizontalSliderBase.ResumeLayout(False)
        Me.freeShapeGaugeHorizontalBBase.ResumeLayout(False)
        Me.freeShapeGaugeHorizontalBPointer.ResumeLayout(False)
        Me.freeShapeGaugeHorizontalBCover.ResumeLayout(False)
        Me.freeShapeGaugeHorizontalBCover.PerformLayout()
        Me.freeShapeGaugeHorizontalABase.ResumeLayout(False)
        Me.freeShapeGaugeHorizontalAPointer.ResumeLayout(False)
        Me.freeShapeGaugeHorizontalACover.ResumeLayout(False)
        Me.freeShapeGaugeHorizontalACover.PerformLayout()
        CType(Me.pictureBoxHorizontalSliderBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxHorizontalCover, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabControl2.ResumeLayout(False)
        Me.Pointer.ResumeLayout(False)
        Me.Pointer.PerformLayout()
        CType(Me.pictureBoxHorizontalPointer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PointerTranslucent.ResumeLayout(False)
        Me.PointerTranslucent.PerformLayout()
        CType(Me.pictureBoxHorizontalPointerTranslucent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxHorizontalBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DialAndJogDial.ResumeLayout(False)
        Me.DialAndJogDial.PerformLayout()
        Me.freeShapeGaugeJogDialBase.ResumeLayout(False)
        Me.freeShapeGaugeJogDialBase.PerformLayout()
        Me.freeShapeGaugeDialBase.ResumeLayout(False)
        Me.tabControl3.ResumeLayout(False)
        Me.JogDialNormal.ResumeLayout(False)
        Me.JogDialNormal.PerformLayout()
        CType(Me.pictureBoxJogDialNormal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JogDialActive.ResumeLayout(False)
        Me.JogDialActive.PerformLayout()
        CType(Me.pictureBoxJogDialActive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxDial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxJogDialBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxDialBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VerticalGaugeAndSlider.ResumeLayout(False)
        Me.VerticalGaugeAndSlider.PerformLayout()
        CType(Me.pictureBoxVerticalFrame, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxVerticalPointer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxVerticalBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.freeShapeGaugeVerticalBase.ResumeLayout(False)
        Me.freeShapeGaugeVerticalPointer.ResumeLayout(False)
        Me.freeShapeGaugeVerticalFrame.ResumeLayout(False)
        CType(Me.pictureBoxSliderSliderBaseForVertical, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSliderSliderLowerBaseForVertical, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSliderSliderActiveForVertical, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSliderSliderHoverForVertical, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSliderSliderNormalForVertical, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSliderDownButtonActiveForVertical, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSliderDownButtonHoverForVertical, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSliderDownButtonNormalForVertical, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSliderUpButtonActiveForVertical, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSliderUpButtonHoverForVertical, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSliderUpButtonNormalForVertical, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Clock.ResumeLayout(False)
        Me.Clock.PerformLayout()
        Me.freeShapeGaugeClockBase.ResumeLayout(False)
        Me.freeShapeGaugeClockSecond.ResumeLayout(False)
        Me.freeShapeGaugeClockHour.ResumeLayout(False)
        Me.freeShapeGaugeClockMinute.ResumeLayout(False)
        CType(Me.pictureBoxClockGlass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxClockMinuteHand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxClockHourHand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxClockSecondHand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxClockBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Circular.ResumeLayout(False)
        Me.Circular.PerformLayout()
        Me.freeShapeGaugeCircularBase.ResumeLayout(False)
        CType(Me.numericUpDownForCircular, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxCircularPointer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxCircularBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Dual.ResumeLayout(False)
        Me.Dual.PerformLayout()
        Me.freeShapeGaugeDualBase.ResumeLayout(False)
        Me.freeShapeGaugeDualLeftHand.ResumeLayout(False)
        Me.freeShapeGaugeDualRightHand.ResumeLayout(False)
        Me.freeShapeGaugeDualAxes.ResumeLayout(False)
        CType(Me.pictureBoxDualGlass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxDualAxes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericUpDownForDualRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericUpDownForDualLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxDualBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabControl4.ResumeLayout(False)
        Me.LeftHand.ResumeLayout(False)
        Me.LeftHand.PerformLayout()
        CType(Me.pictureBoxDualLeftHand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RightHand.ResumeLayout(False)
        Me.RightHand.PerformLayout()
        CType(Me.pictureBoxRightHand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
