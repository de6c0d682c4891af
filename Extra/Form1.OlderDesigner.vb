Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.tabControl1 = New System.Windows.Forms.TabControl()
        Me.tabPageOldFashion = New System.Windows.Forms.TabPage()
        Me.numericUpDownOldFasionPointer = New System.Windows.Forms.NumericUpDown()
        Me.freeShapeGaugeOldFasionBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeOldFasionPointer = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeOldFasionPin = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.pictureBoxOldFasionPin = New System.Windows.Forms.PictureBox()
        Me.pictureBoxOldFashionPointer = New System.Windows.Forms.PictureBox()
        Me.pictureBoxOldFasionBase = New System.Windows.Forms.PictureBox()
        Me.tabPageDouble = New System.Windows.Forms.TabPage()
        Me.freeShapeGaugeDoubleBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeDoubleLeftPointer = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeDoubleRightPointer = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeDoubleFrame = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.numericUpDownDoubleRightPointer = New System.Windows.Forms.NumericUpDown()
        Me.numericUpDownDoubleLeftPointer = New System.Windows.Forms.NumericUpDown()
        Me.pictureBoxDoubleFrame = New System.Windows.Forms.PictureBox()
        Me.pictureBoxDoubleRightPointer = New System.Windows.Forms.PictureBox()
        Me.pictureBoxDoubleLeftPointer = New System.Windows.Forms.PictureBox()
        Me.pictureBoxDobleBase = New System.Windows.Forms.PictureBox()
        Me.tabPageTriple = New System.Windows.Forms.TabPage()
        Me.freeShapeGaugeTripleBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeTripleLowerPointer = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeTripleLeftPointer = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeTripleRightPointer = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeTripleFrame = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.pictureBoxTripleFrame = New System.Windows.Forms.PictureBox()
        Me.pictureBoxTriplePointer = New System.Windows.Forms.PictureBox()
        Me.pictureBoxTripleBase = New System.Windows.Forms.PictureBox()
        Me.numericUpDownTripleLowerPointer = New System.Windows.Forms.NumericUpDown()
        Me.numericUpDownTripleRightPointer = New System.Windows.Forms.NumericUpDown()
        Me.numericUpDownTripleLeftPointer = New System.Windows.Forms.NumericUpDown()
        Me.tabPageCross = New System.Windows.Forms.TabPage()
        Me.tabControlCrossPointer = New System.Windows.Forms.TabControl()
        Me.tabPageCrossYellowPointer = New System.Windows.Forms.TabPage()
        Me.pictureBoxCrossYellowPointer = New System.Windows.Forms.PictureBox()
        Me.tabPageCrossGreenPointer = New System.Windows.Forms.TabPage()
        Me.pictureBoxCrossGreenPointer = New System.Windows.Forms.PictureBox()
        Me.numericUpDownCrossYellowPointer = New System.Windows.Forms.NumericUpDown()
        Me.numericUpDownCrossGreenPointer = New System.Windows.Forms.NumericUpDown()
        Me.freeShapeGaugeCrossBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeCrossGreenPointer = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeCrossYellowPointer = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeCrossFrame = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.pictureBoxCrossFrame = New System.Windows.Forms.PictureBox()
        Me.tabControlCrossBase = New System.Windows.Forms.TabControl()
        Me.tabPageCrossBaseA = New System.Windows.Forms.TabPage()
        Me.pictureBoxCrossBaseA = New System.Windows.Forms.PictureBox()
        Me.tabPageCrossBaseB = New System.Windows.Forms.TabPage()
        Me.pictureBoxCrossBaseB = New System.Windows.Forms.PictureBox()
        Me.tabPageRotary = New System.Windows.Forms.TabPage()
        Me.freeShapeGaugeRotaryBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeDialRotaryPointer = New Comrade.FreeShapeGauge.FreeShapeDial()
        Me.checkBoxFitRegionToImage = New System.Windows.Forms.CheckBox()
        Me.pictureBoxRotaryBase = New System.Windows.Forms.PictureBox()
        Me.tabControlRotaryPointer = New System.Windows.Forms.TabControl()
        Me.tabPageRotaryPointer30 = New System.Windows.Forms.TabPage()
        Me.pictureBoxRotaryPointer30 = New System.Windows.Forms.PictureBox()
        Me.tabPageRotaryPointer60 = New System.Windows.Forms.TabPage()
        Me.pictureBoxRotaryPointer60 = New System.Windows.Forms.PictureBox()
        Me.tabPageRotaryPointer90 = New System.Windows.Forms.TabPage()
        Me.pictureBoxRotaryPointer90 = New System.Windows.Forms.PictureBox()
        Me.tabPageRotaryPointer120 = New System.Windows.Forms.TabPage()
        Me.pictureBoxRotaryPointer120 = New System.Windows.Forms.PictureBox()
        Me.tabPageRotaryPointer150 = New System.Windows.Forms.TabPage()
        Me.pictureBoxRotaryPointer150 = New System.Windows.Forms.PictureBox()
        Me.tabPageWatch = New System.Windows.Forms.TabPage()
        Me.tabControlWatch1 = New System.Windows.Forms.TabControl()
        Me.tabPageWatchDay__ = New System.Windows.Forms.TabPage()
        Me.pictureBoxWatchDay__ = New System.Windows.Forms.PictureBox()
        Me.tabPageWatchDay1_ = New System.Windows.Forms.TabPage()
        Me.pictureBoxWatchDay1_ = New System.Windows.Forms.PictureBox()
        Me.tabPageWatchDay2_ = New System.Windows.Forms.TabPage()
        Me.pictureBoxWatchDay2_ = New System.Windows.Forms.PictureBox()
        Me.tabPageWatchDay3_ = New System.Windows.Forms.TabPage()
        Me.pictureBoxWatchDay3_ = New System.Windows.Forms.PictureBox()
        Me.tabPageWatchDay_0 = New System.Windows.Forms.TabPage()
        Me.pictureBoxWatchDay_0 = New System.Windows.Forms.PictureBox()
        Me.tabPageWatchDay_1 = New System.Windows.Forms.TabPage()
        Me.pictureBoxWatchDay_1 = New System.Windows.Forms.PictureBox()
        Me.tabPageWatchDay_2 = New System.Windows.Forms.TabPage()
        Me.pictureBoxWatchDay_2 = New System.Windows.Forms.PictureBox()
        Me.tabPageWatchDay_3 = New System.Windows.Forms.TabPage()
        Me.pictureBoxWatchDay_3 = New System.Windows.Forms.PictureBox()
        Me.tabPageWatchDay_4 = New System.Windows.Forms.TabPage()
        Me.pictureBoxWatchDay_4 = New System.Windows.Forms.PictureBox()
        Me.tabPageWatchDay_5 = New System.Windows.Forms.TabPage()
        Me.pictureBoxWatchDay_5 = New System.Windows.Forms.PictureBox()
        Me.tabPageWatchDay_6 = New System.Windows.Forms.TabPage()
        Me.pictureBoxWatchDay_6 = New System.Windows.Forms.PictureBox()
        Me.tabPageWatchDay_7 = New System.Windows.Forms.TabPage()
        Me.pictureBoxWatchDay_7 = New System.Windows.Forms.PictureBox()
        Me.tabPageWatchDay_8 = New System.Windows.Forms.TabPage()
        Me.pictureBoxWatchDay_8 = New System.Windows.Forms.PictureBox()
        Me.tabPageWatchDay_9 = New System.Windows.Forms.TabPage()
        Me.pictureBoxWatchDay_9 = New System.Windows.Forms.PictureBox()
        Me.tabControlWatch2 = New System.Windows.Forms.TabControl()
        Me.tabPageWatchDayOfWeekHand = New System.Windows.Forms.TabPage()
        Me.pictureBoxWatchDayOfWeekHand = New System.Windows.Forms.PictureBox()
        Me.tabPageWatchMonthHand = New System.Windows.Forms.TabPage()
        Me.pictureBoxWatchMonthHand = New System.Windows.Forms.PictureBox()
        Me.tabPageWatchSecondHand = New System.Windows.Forms.TabPage()
        Me.pictureBoxWatchSecondHand = New System.Windows.Forms.PictureBox()
        Me.tabPageWatchOthersCatch = New System.Windows.Forms.TabPage()
        Me.pictureBoxWatchOthersCatch = New System.Windows.Forms.PictureBox()
        Me.tabPageWatchHourHand = New System.Windows.Forms.TabPage()
        Me.pictureBoxWatchHourHand = New System.Windows.Forms.PictureBox()
        Me.tabPageWatchMinuteHand = New System.Windows.Forms.TabPage()
        Me.pictureBoxWatchMinuteHand = New System.Windows.Forms.PictureBox()
        Me.tabPageWatchWatchCatch = New System.Windows.Forms.TabPage()
        Me.pictureBoxWatchWatchCatch = New System.Windows.Forms.PictureBox()
        Me.pictureBoxWatchBase = New System.Windows.Forms.PictureBox()
        Me.freeShapeGaugeWatchBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeWatchDay10 = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeWatchDay1 = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeWatchDayHand = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeWatchMonthHand = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeWatchSecondHand = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeWatchOthersCatch = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeWatchHourHand = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeWatchMinuteHand = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeWatchWatchCatch = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.tabPageThermometer = New System.Windows.Forms.TabPage()
        Me.freeShapeGaugeThermometerBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeThermometerGaugeOff = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeThermometerFrame = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.pictureBoxThermometerFrame = New System.Windows.Forms.PictureBox()
        Me.pictureBoxThermometerGaugeOff = New System.Windows.Forms.PictureBox()
        Me.pictureBoxThermometerBase = New System.Windows.Forms.PictureBox()
        Me.numericUpDownThermometer = New System.Windows.Forms.NumericUpDown()
        Me.tabPageSemicircle = New System.Windows.Forms.TabPage()
        Me.pictureBoxSemicircleFrame = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSemicircleGaugeOff = New System.Windows.Forms.PictureBox()
        Me.pictureBoxSemicircleBase = New System.Windows.Forms.PictureBox()
        Me.numericUpDownSemicircle = New System.Windows.Forms.NumericUpDown()
        Me.freeShapeGaugeSemicircleBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeSemicircleGaugeOff = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeSemicircleFrame = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.tabControl1.SuspendLayout()
        Me.tabPageOldFashion.SuspendLayout()
        CType(Me.numericUpDownOldFasionPointer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.freeShapeGaugeOldFasionBase.SuspendLayout()
        Me.freeShapeGaugeOldFasionPointer.SuspendLayout()
        Me.tabPageDouble.SuspendLayout()
        Me.freeShapeGaugeDoubleBase.SuspendLayout()
        Me.freeShapeGaugeDoubleLeftPointer.SuspendLayout()
        Me.freeShapeGaugeDoubleRightPointer.SuspendLayout()
        CType(Me.numericUpDownDoubleRightPointer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericUpDownDoubleLeftPointer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageTriple.SuspendLayout()
        Me.freeShapeGaugeTripleBase.SuspendLayout()
        Me.freeShapeGaugeTripleLowerPointer.SuspendLayout()
        Me.freeShapeGaugeTripleLeftPointer.SuspendLayout()
        Me.freeShapeGaugeTripleRightPointer.SuspendLayout()
        CType(Me.numericUpDownTripleLowerPointer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericUpDownTripleRightPointer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericUpDownTripleLeftPointer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageCross.SuspendLayout()
        Me.tabControlCrossPointer.SuspendLayout()
        Me.tabPageCrossYellowPointer.SuspendLayout()
        Me.tabPageCrossGreenPointer.SuspendLayout()
        CType(Me.numericUpDownCrossYellowPointer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericUpDownCrossGreenPointer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.freeShapeGaugeCrossBase.SuspendLayout()
        Me.freeShapeGaugeCrossGreenPointer.SuspendLayout()
        Me.freeShapeGaugeCrossYellowPointer.SuspendLayout()
        Me.tabControlCrossBase.SuspendLayout()
        Me.tabPageCrossBaseA.SuspendLayout()
        Me.tabPageCrossBaseB.SuspendLayout()
        Me.tabPageRotary.SuspendLayout()
        Me.freeShapeGaugeRotaryBase.SuspendLayout()
        Me.tabControlRotaryPointer.SuspendLayout()
        Me.tabPageRotaryPointer30.SuspendLayout()
        Me.tabPageRotaryPointer60.SuspendLayout()
        Me.tabPageRotaryPointer90.SuspendLayout()
        Me.tabPageRotaryPointer120.SuspendLayout()
        Me.tabPageRotaryPointer150.SuspendLayout()
        Me.tabPageWatch.SuspendLayout()
        Me.tabControlWatch1.SuspendLayout()
        Me.tabPageWatchDay__.SuspendLayout()
        Me.tabPageWatchDay1_.SuspendLayout()
        Me.tabPageWatchDay2_.SuspendLayout()
        Me.tabPageWatchDay3_.SuspendLayout()
        Me.tabPageWatchDay_0.SuspendLayout()
        Me.tabPageWatchDay_1.SuspendLayout()
        Me.tabPageWatchDay_2.SuspendLayout()
        Me.tabPageWatchDay_3.SuspendLayout()
        Me.tabPageWatchDay_4.SuspendLayout()
        Me.tabPageWatchDay_5.SuspendLayout()
        Me.tabPageWatchDay_6.SuspendLayout()
        Me.tabPageWatchDay_7.SuspendLayout()
        Me.tabPageWatchDay_8.SuspendLayout()
        Me.tabPageWatchDay_9.SuspendLayout()
        Me.tabControlWatch2.SuspendLayout()
        Me.tabPageWatchDayOfWeekHand.SuspendLayout()
        Me.tabPageWatchMonthHand.SuspendLayout()
        Me.tabPageWatchSecondHand.SuspendLayout()
        Me.tabPageWatchOthersCatch.SuspendLayout()
        Me.tabPageWatchHourHand.SuspendLayout()
        Me.tabPageWatchMinuteHand.SuspendLayout()
        Me.tabPageWatchWatchCatch.SuspendLayout()
        Me.freeShapeGaugeWatchBase.SuspendLayout()
        Me.freeShapeGaugeWatchDay10.SuspendLayout()
        Me.freeShapeGaugeWatchDay1.SuspendLayout()
        Me.freeShapeGaugeWatchDayHand.SuspendLayout()
        Me.freeShapeGaugeWatchMonthHand.SuspendLayout()
        Me.freeShapeGaugeWatchSecondHand.SuspendLayout()
        Me.freeShapeGaugeWatchOthersCatch.SuspendLayout()
        Me.freeShapeGaugeWatchHourHand.SuspendLayout()
        Me.freeShapeGaugeWatchMinuteHand.SuspendLayout()
        Me.tabPageThermometer.SuspendLayout()
        Me.freeShapeGaugeThermometerBase.SuspendLayout()
        Me.freeShapeGaugeThermometerGaugeOff.SuspendLayout()
        CType(Me.numericUpDownThermometer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPageSemicircle.SuspendLayout()
        CType(Me.numericUpDownSemicircle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.freeShapeGaugeSemicircleBase.SuspendLayout()
        Me.freeShapeGaugeSemicircleGaugeOff.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabControl1
        '
        Me.tabControl1.Controls.Add(Me.tabPageOldFashion)
        Me.tabControl1.Controls.Add(Me.tabPageDouble)
        Me.tabControl1.Controls.Add(Me.tabPageTriple)
        Me.tabControl1.Controls.Add(Me.tabPageCross)
        Me.tabControl1.Controls.Add(Me.tabPageRotary)
        Me.tabControl1.Controls.Add(Me.tabPageWatch)
        Me.tabControl1.Controls.Add(Me.tabPageThermometer)
        Me.tabControl1.Controls.Add(Me.tabPageSemicircle)
        Me.tabControl1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tabControl1.Location = New System.Drawing.Point(0, -1)
        Me.tabControl1.Multiline = True
        Me.tabControl1.Name = "tabControl1"
        Me.tabControl1.SelectedIndex = 0
        Me.tabControl1.Size = New System.Drawing.Size(792, 568)
        Me.tabControl1.TabIndex = 1
        '
        'tabPageOldFashion
        '
        Me.tabPageOldFashion.Controls.Add(Me.numericUpDownOldFasionPointer)
        Me.tabPageOldFashion.Controls.Add(Me.freeShapeGaugeOldFasionBase)
        Me.tabPageOldFashion.Controls.Add(Me.pictureBoxOldFasionPin)
        Me.tabPageOldFashion.Controls.Add(Me.pictureBoxOldFashionPointer)
        Me.tabPageOldFashion.Controls.Add(Me.pictureBoxOldFasionBase)
        Me.tabPageOldFashion.Location = New System.Drawing.Point(4, 21)
        Me.tabPageOldFashion.Name = "tabPageOldFashion"
        Me.tabPageOldFashion.Size = New System.Drawing.Size(784, 543)
        Me.tabPageOldFashion.TabIndex = 0
        Me.tabPageOldFashion.Text = "OldFashon"
        '
        'numericUpDownOldFasionPointer
        '
        Me.numericUpDownOldFasionPointer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericUpDownOldFasionPointer.Location = New System.Drawing.Point(368, 264)
        Me.numericUpDownOldFasionPointer.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numericUpDownOldFasionPointer.Name = "numericUpDownOldFasionPointer"
        Me.numericUpDownOldFasionPointer.Size = New System.Drawing.Size(48, 23)
        Me.numericUpDownOldFasionPointer.TabIndex = 4
        Me.numericUpDownOldFasionPointer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'freeShapeGaugeOldFasionBase
        '
        Me.freeShapeGaugeOldFasionBase.Controls.Add(Me.freeShapeGaugeOldFasionPointer)
        Me.freeShapeGaugeOldFasionBase.Image = CType(resources.GetObject("freeShapeGaugeOldFasionBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeOldFasionBase.Location = New System.Drawing.Point(280, 32)
        Me.freeShapeGaugeOldFasionBase.Name = "freeShapeGaugeOldFasionBase"
        Me.freeShapeGaugeOldFasionBase.Size = New System.Drawing.Size(224, 224)
        Me.freeShapeGaugeOldFasionBase.TabIndex = 3
        Me.freeShapeGaugeOldFasionBase.ZyxCode = CType(451697030, Long)
        Me.freeShapeGaugeOldFasionBase.ZyxData = CType(632490036159109328, Long)
        '
        'freeShapeGaugeOldFasionPointer
        '
        Me.freeShapeGaugeOldFasionPointer.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeOldFasionPointer.Controls.Add(Me.freeShapeGaugeOldFasionPin)
        Me.freeShapeGaugeOldFasionPointer.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Needle
        Me.freeShapeGaugeOldFasionPointer.Image = CType(resources.GetObject("freeShapeGaugeOldFasionPointer.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeOldFasionPointer.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeOldFasionPointer.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.freeShapeGaugeOldFasionPointer.Name = "freeShapeGaugeOldFasionPointer"
        Me.freeShapeGaugeOldFasionPointer.Pivot = New System.Drawing.Point(112, 87)
        Me.freeShapeGaugeOldFasionPointer.ScreenMaximum = 75.0!
        Me.freeShapeGaugeOldFasionPointer.ScreenMinimum = -75.0!
        Me.freeShapeGaugeOldFasionPointer.Size = New System.Drawing.Size(224, 224)
        Me.freeShapeGaugeOldFasionPointer.TabIndex = 0
        Me.freeShapeGaugeOldFasionPointer.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.freeShapeGaugeOldFasionPointer.ZyxCode = CType(451697030, Long)
        Me.freeShapeGaugeOldFasionPointer.ZyxData = CType(632490036159109328, Long)
        '
        'freeShapeGaugeOldFasionPin
        '
        Me.freeShapeGaugeOldFasionPin.Image = CType(resources.GetObject("freeShapeGaugeOldFasionPin.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeOldFasionPin.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeOldFasionPin.Name = "freeShapeGaugeOldFasionPin"
        Me.freeShapeGaugeOldFasionPin.Size = New System.Drawing.Size(224, 224)
        Me.freeShapeGaugeOldFasionPin.TabIndex = 0
        Me.freeShapeGaugeOldFasionPin.ZyxCode = CType(451697030, Long)
        Me.freeShapeGaugeOldFasionPin.ZyxData = CType(632490036159109328, Long)
        '
        'pictureBoxOldFasionPin
        '
        Me.pictureBoxOldFasionPin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxOldFasionPin.Image = CType(resources.GetObject("pictureBoxOldFasionPin.Image"), System.Drawing.Image)
        Me.pictureBoxOldFasionPin.Location = New System.Drawing.Point(240, 312)
        Me.pictureBoxOldFasionPin.Name = "pictureBoxOldFasionPin"
        Me.pictureBoxOldFasionPin.Size = New System.Drawing.Size(224, 224)
        Me.pictureBoxOldFasionPin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxOldFasionPin.TabIndex = 2
        Me.pictureBoxOldFasionPin.TabStop = False
        '
        'pictureBoxOldFashionPointer
        '
        Me.pictureBoxOldFashionPointer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxOldFashionPointer.Image = CType(resources.GetObject("pictureBoxOldFashionPointer.Image"), System.Drawing.Image)
        Me.pictureBoxOldFashionPointer.Location = New System.Drawing.Point(8, 80)
        Me.pictureBoxOldFashionPointer.Name = "pictureBoxOldFashionPointer"
        Me.pictureBoxOldFashionPointer.Size = New System.Drawing.Size(224, 224)
        Me.pictureBoxOldFashionPointer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxOldFashionPointer.TabIndex = 1
        Me.pictureBoxOldFashionPointer.TabStop = False
        '
        'pictureBoxOldFasionBase
        '
        Me.pictureBoxOldFasionBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxOldFasionBase.Image = CType(resources.GetObject("pictureBoxOldFasionBase.Image"), System.Drawing.Image)
        Me.pictureBoxOldFasionBase.Location = New System.Drawing.Point(8, 312)
        Me.pictureBoxOldFasionBase.Name = "pictureBoxOldFasionBase"
        Me.pictureBoxOldFasionBase.Size = New System.Drawing.Size(224, 224)
        Me.pictureBoxOldFasionBase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxOldFasionBase.TabIndex = 0
        Me.pictureBoxOldFasionBase.TabStop = False
        '
        'tabPageDouble
        '
        Me.tabPageDouble.Controls.Add(Me.freeShapeGaugeDoubleBase)
        Me.tabPageDouble.Controls.Add(Me.numericUpDownDoubleRightPointer)
        Me.tabPageDouble.Controls.Add(Me.numericUpDownDoubleLeftPointer)
        Me.tabPageDouble.Controls.Add(Me.pictureBoxDoubleFrame)
        Me.tabPageDouble.Controls.Add(Me.pictureBoxDoubleRightPointer)
        Me.tabPageDouble.Controls.Add(Me.pictureBoxDoubleLeftPointer)
        Me.tabPageDouble.Controls.Add(Me.pictureBoxDobleBase)
        Me.tabPageDouble.Location = New System.Drawing.Point(4, 21)
        Me.tabPageDouble.Name = "tabPageDouble"
        Me.tabPageDouble.Size = New System.Drawing.Size(784, 543)
        Me.tabPageDouble.TabIndex = 1
        Me.tabPageDouble.Text = "Double"
        Me.tabPageDouble.Visible = False
        '
        'freeShapeGaugeDoubleBase
        '
        Me.freeShapeGaugeDoubleBase.Controls.Add(Me.freeShapeGaugeDoubleLeftPointer)
        Me.freeShapeGaugeDoubleBase.Image = CType(resources.GetObject("freeShapeGaugeDoubleBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeDoubleBase.Location = New System.Drawing.Point(520, 32)
        Me.freeShapeGaugeDoubleBase.Name = "freeShapeGaugeDoubleBase"
        Me.freeShapeGaugeDoubleBase.Size = New System.Drawing.Size(180, 249)
        Me.freeShapeGaugeDoubleBase.TabIndex = 12
        Me.freeShapeGaugeDoubleBase.ZyxCode = CType(177930576, Long)
        Me.freeShapeGaugeDoubleBase.ZyxData = CType(632490037819496848, Long)
        '
        'freeShapeGaugeDoubleLeftPointer
        '
        Me.freeShapeGaugeDoubleLeftPointer.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeDoubleLeftPointer.Controls.Add(Me.freeShapeGaugeDoubleRightPointer)
        Me.freeShapeGaugeDoubleLeftPointer.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Needle
        Me.freeShapeGaugeDoubleLeftPointer.Image = CType(resources.GetObject("freeShapeGaugeDoubleLeftPointer.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeDoubleLeftPointer.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeDoubleLeftPointer.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.freeShapeGaugeDoubleLeftPointer.Name = "freeShapeGaugeDoubleLeftPointer"
        Me.freeShapeGaugeDoubleLeftPointer.Pivot = New System.Drawing.Point(14, 127)
        Me.freeShapeGaugeDoubleLeftPointer.ScreenMaximum = 40.0!
        Me.freeShapeGaugeDoubleLeftPointer.ScreenMinimum = -40.0!
        Me.freeShapeGaugeDoubleLeftPointer.Size = New System.Drawing.Size(180, 249)
        Me.freeShapeGaugeDoubleLeftPointer.TabIndex = 0
        Me.freeShapeGaugeDoubleLeftPointer.Value = New Decimal(New Integer() {40, 0, 0, 0})
        Me.freeShapeGaugeDoubleLeftPointer.ZyxCode = CType(177930576, Long)
        Me.freeShapeGaugeDoubleLeftPointer.ZyxData = CType(632490037819496848, Long)
        '
        'freeShapeGaugeDoubleRightPointer
        '
        Me.freeShapeGaugeDoubleRightPointer.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeDoubleRightPointer.Controls.Add(Me.freeShapeGaugeDoubleFrame)
        Me.freeShapeGaugeDoubleRightPointer.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Needle
        Me.freeShapeGaugeDoubleRightPointer.Image = CType(resources.GetObject("freeShapeGaugeDoubleRightPointer.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeDoubleRightPointer.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeDoubleRightPointer.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.freeShapeGaugeDoubleRightPointer.Name = "freeShapeGaugeDoubleRightPointer"
        Me.freeShapeGaugeDoubleRightPointer.Pivot = New System.Drawing.Point(161, 127)
        Me.freeShapeGaugeDoubleRightPointer.ScreenMaximum = 40.0!
        Me.freeShapeGaugeDoubleRightPointer.ScreenMinimum = -40.0!
        Me.freeShapeGaugeDoubleRightPointer.Size = New System.Drawing.Size(180, 249)
        Me.freeShapeGaugeDoubleRightPointer.TabIndex = 1
        Me.freeShapeGaugeDoubleRightPointer.ZyxCode = CType(177930576, Long)
        Me.freeShapeGaugeDoubleRightPointer.ZyxData = CType(632490037819496848, Long)
        '
        'freeShapeGaugeDoubleFrame
        '
        Me.freeShapeGaugeDoubleFrame.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeDoubleFrame.Image = CType(resources.GetObject("freeShapeGaugeDoubleFrame.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeDoubleFrame.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeDoubleFrame.Name = "freeShapeGaugeDoubleFrame"
        Me.freeShapeGaugeDoubleFrame.Size = New System.Drawing.Size(180, 249)
        Me.freeShapeGaugeDoubleFrame.TabIndex = 2
        Me.freeShapeGaugeDoubleFrame.ZyxCode = CType(177930576, Long)
        Me.freeShapeGaugeDoubleFrame.ZyxData = CType(632490037819496848, Long)
        '
        'numericUpDownDoubleRightPointer
        '
        Me.numericUpDownDoubleRightPointer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericUpDownDoubleRightPointer.Location = New System.Drawing.Point(704, 144)
        Me.numericUpDownDoubleRightPointer.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.numericUpDownDoubleRightPointer.Name = "numericUpDownDoubleRightPointer"
        Me.numericUpDownDoubleRightPointer.Size = New System.Drawing.Size(48, 23)
        Me.numericUpDownDoubleRightPointer.TabIndex = 6
        Me.numericUpDownDoubleRightPointer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numericUpDownDoubleLeftPointer
        '
        Me.numericUpDownDoubleLeftPointer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericUpDownDoubleLeftPointer.Location = New System.Drawing.Point(464, 144)
        Me.numericUpDownDoubleLeftPointer.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.numericUpDownDoubleLeftPointer.Name = "numericUpDownDoubleLeftPointer"
        Me.numericUpDownDoubleLeftPointer.Size = New System.Drawing.Size(48, 23)
        Me.numericUpDownDoubleLeftPointer.TabIndex = 5
        Me.numericUpDownDoubleLeftPointer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pictureBoxDoubleFrame
        '
        Me.pictureBoxDoubleFrame.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxDoubleFrame.Image = CType(resources.GetObject("pictureBoxDoubleFrame.Image"), System.Drawing.Image)
        Me.pictureBoxDoubleFrame.Location = New System.Drawing.Point(192, 32)
        Me.pictureBoxDoubleFrame.Name = "pictureBoxDoubleFrame"
        Me.pictureBoxDoubleFrame.Size = New System.Drawing.Size(180, 249)
        Me.pictureBoxDoubleFrame.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxDoubleFrame.TabIndex = 3
        Me.pictureBoxDoubleFrame.TabStop = False
        '
        'pictureBoxDoubleRightPointer
        '
        Me.pictureBoxDoubleRightPointer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxDoubleRightPointer.Image = CType(resources.GetObject("pictureBoxDoubleRightPointer.Image"), System.Drawing.Image)
        Me.pictureBoxDoubleRightPointer.Location = New System.Drawing.Point(376, 288)
        Me.pictureBoxDoubleRightPointer.Name = "pictureBoxDoubleRightPointer"
        Me.pictureBoxDoubleRightPointer.Size = New System.Drawing.Size(180, 249)
        Me.pictureBoxDoubleRightPointer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxDoubleRightPointer.TabIndex = 2
        Me.pictureBoxDoubleRightPointer.TabStop = False
        '
        'pictureBoxDoubleLeftPointer
        '
        Me.pictureBoxDoubleLeftPointer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxDoubleLeftPointer.Image = CType(resources.GetObject("pictureBoxDoubleLeftPointer.Image"), System.Drawing.Image)
        Me.pictureBoxDoubleLeftPointer.Location = New System.Drawing.Point(8, 288)
        Me.pictureBoxDoubleLeftPointer.Name = "pictureBoxDoubleLeftPointer"
        Me.pictureBoxDoubleLeftPointer.Size = New System.Drawing.Size(180, 249)
        Me.pictureBoxDoubleLeftPointer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxDoubleLeftPointer.TabIndex = 1
        Me.pictureBoxDoubleLeftPointer.TabStop = False
        '
        'pictureBoxDobleBase
        '
        Me.pictureBoxDobleBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxDobleBase.Image = CType(resources.GetObject("pictureBoxDobleBase.Image"), System.Drawing.Image)
        Me.pictureBoxDobleBase.Location = New System.Drawing.Point(192, 288)
        Me.pictureBoxDobleBase.Name = "pictureBoxDobleBase"
        Me.pictureBoxDobleBase.Size = New System.Drawing.Size(180, 249)
        Me.pictureBoxDobleBase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxDobleBase.TabIndex = 0
        Me.pictureBoxDobleBase.TabStop = False
        '
        'tabPageTriple
        '
        Me.tabPageTriple.Controls.Add(Me.freeShapeGaugeTripleBase)
        Me.tabPageTriple.Controls.Add(Me.pictureBoxTripleFrame)
        Me.tabPageTriple.Controls.Add(Me.pictureBoxTriplePointer)
        Me.tabPageTriple.Controls.Add(Me.pictureBoxTripleBase)
        Me.tabPageTriple.Controls.Add(Me.numericUpDownTripleLowerPointer)
        Me.tabPageTriple.Controls.Add(Me.numericUpDownTripleRightPointer)
        Me.tabPageTriple.Controls.Add(Me.numericUpDownTripleLeftPointer)
        Me.tabPageTriple.Location = New System.Drawing.Point(4, 21)
        Me.tabPageTriple.Name = "tabPageTriple"
        Me.tabPageTriple.Size = New System.Drawing.Size(784, 543)
        Me.tabPageTriple.TabIndex = 3
        Me.tabPageTriple.Text = "Triple"
        Me.tabPageTriple.Visible = False
        '
        'freeShapeGaugeTripleBase
        '
        Me.freeShapeGaugeTripleBase.Controls.Add(Me.freeShapeGaugeTripleLowerPointer)
        Me.freeShapeGaugeTripleBase.Image = CType(resources.GetObject("freeShapeGaugeTripleBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeTripleBase.Location = New System.Drawing.Point(304, 56)
        Me.freeShapeGaugeTripleBase.Name = "freeShapeGaugeTripleBase"
        Me.freeShapeGaugeTripleBase.Size = New System.Drawing.Size(202, 202)
        Me.freeShapeGaugeTripleBase.TabIndex = 10
        Me.freeShapeGaugeTripleBase.ZyxCode = CType(173020198, Long)
        Me.freeShapeGaugeTripleBase.ZyxData = CType(632490040467103920, Long)
        '
        'freeShapeGaugeTripleLowerPointer
        '
        Me.freeShapeGaugeTripleLowerPointer.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeTripleLowerPointer.Controls.Add(Me.freeShapeGaugeTripleLeftPointer)
        Me.freeShapeGaugeTripleLowerPointer.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Needle
        Me.freeShapeGaugeTripleLowerPointer.Image = CType(resources.GetObject("freeShapeGaugeTripleLowerPointer.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeTripleLowerPointer.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeTripleLowerPointer.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.freeShapeGaugeTripleLowerPointer.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.freeShapeGaugeTripleLowerPointer.Name = "freeShapeGaugeTripleLowerPointer"
        Me.freeShapeGaugeTripleLowerPointer.Pivot = New System.Drawing.Point(100, 101)
        Me.freeShapeGaugeTripleLowerPointer.ScreenMaximum = 20.0!
        Me.freeShapeGaugeTripleLowerPointer.ScreenMinimum = -20.0!
        Me.freeShapeGaugeTripleLowerPointer.Size = New System.Drawing.Size(202, 202)
        Me.freeShapeGaugeTripleLowerPointer.TabIndex = 1
        Me.freeShapeGaugeTripleLowerPointer.ZyxCode = CType(173020198, Long)
        Me.freeShapeGaugeTripleLowerPointer.ZyxData = CType(632490040467103920, Long)
        '
        'freeShapeGaugeTripleLeftPointer
        '
        Me.freeShapeGaugeTripleLeftPointer.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeTripleLeftPointer.Controls.Add(Me.freeShapeGaugeTripleRightPointer)
        Me.freeShapeGaugeTripleLeftPointer.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Needle
        Me.freeShapeGaugeTripleLeftPointer.Image = CType(resources.GetObject("freeShapeGaugeTripleLeftPointer.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeTripleLeftPointer.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeTripleLeftPointer.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.freeShapeGaugeTripleLeftPointer.Name = "freeShapeGaugeTripleLeftPointer"
        Me.freeShapeGaugeTripleLeftPointer.Pivot = New System.Drawing.Point(100, 101)
        Me.freeShapeGaugeTripleLeftPointer.ScreenMaximum = 160.0!
        Me.freeShapeGaugeTripleLeftPointer.ScreenMinimum = 70.0!
        Me.freeShapeGaugeTripleLeftPointer.ScreenValue = 70.0!
        Me.freeShapeGaugeTripleLeftPointer.Size = New System.Drawing.Size(202, 202)
        Me.freeShapeGaugeTripleLeftPointer.TabIndex = 2
        Me.freeShapeGaugeTripleLeftPointer.ZyxCode = CType(173020198, Long)
        Me.freeShapeGaugeTripleLeftPointer.ZyxData = CType(632490040467103920, Long)
        '
        'freeShapeGaugeTripleRightPointer
        '
        Me.freeShapeGaugeTripleRightPointer.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeTripleRightPointer.Controls.Add(Me.freeShapeGaugeTripleFrame)
        Me.freeShapeGaugeTripleRightPointer.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Needle
        Me.freeShapeGaugeTripleRightPointer.Image = CType(resources.GetObject("freeShapeGaugeTripleRightPointer.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeTripleRightPointer.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeTripleRightPointer.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.freeShapeGaugeTripleRightPointer.Name = "freeShapeGaugeTripleRightPointer"
        Me.freeShapeGaugeTripleRightPointer.Pivot = New System.Drawing.Point(100, 101)
        Me.freeShapeGaugeTripleRightPointer.ScreenMaximum = -70.0!
        Me.freeShapeGaugeTripleRightPointer.ScreenMinimum = -160.0!
        Me.freeShapeGaugeTripleRightPointer.ScreenValue = -70.0!
        Me.freeShapeGaugeTripleRightPointer.Size = New System.Drawing.Size(202, 202)
        Me.freeShapeGaugeTripleRightPointer.TabIndex = 2
        Me.freeShapeGaugeTripleRightPointer.Value = New Decimal(New Integer() {90, 0, 0, 0})
        Me.freeShapeGaugeTripleRightPointer.ZyxCode = CType(173020198, Long)
        Me.freeShapeGaugeTripleRightPointer.ZyxData = CType(632490040467103920, Long)
        '
        'freeShapeGaugeTripleFrame
        '
        Me.freeShapeGaugeTripleFrame.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeTripleFrame.Image = CType(resources.GetObject("freeShapeGaugeTripleFrame.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeTripleFrame.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeTripleFrame.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.freeShapeGaugeTripleFrame.Name = "freeShapeGaugeTripleFrame"
        Me.freeShapeGaugeTripleFrame.Size = New System.Drawing.Size(202, 202)
        Me.freeShapeGaugeTripleFrame.TabIndex = 0
        Me.freeShapeGaugeTripleFrame.ZyxCode = CType(173020198, Long)
        Me.freeShapeGaugeTripleFrame.ZyxData = CType(632490040467103920, Long)
        '
        'pictureBoxTripleFrame
        '
        Me.pictureBoxTripleFrame.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxTripleFrame.Image = CType(resources.GetObject("pictureBoxTripleFrame.Image"), System.Drawing.Image)
        Me.pictureBoxTripleFrame.Location = New System.Drawing.Point(216, 336)
        Me.pictureBoxTripleFrame.Name = "pictureBoxTripleFrame"
        Me.pictureBoxTripleFrame.Size = New System.Drawing.Size(202, 202)
        Me.pictureBoxTripleFrame.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxTripleFrame.TabIndex = 5
        Me.pictureBoxTripleFrame.TabStop = False
        '
        'pictureBoxTriplePointer
        '
        Me.pictureBoxTriplePointer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxTriplePointer.Image = CType(resources.GetObject("pictureBoxTriplePointer.Image"), System.Drawing.Image)
        Me.pictureBoxTriplePointer.Location = New System.Drawing.Point(8, 128)
        Me.pictureBoxTriplePointer.Name = "pictureBoxTriplePointer"
        Me.pictureBoxTriplePointer.Size = New System.Drawing.Size(202, 202)
        Me.pictureBoxTriplePointer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxTriplePointer.TabIndex = 4
        Me.pictureBoxTriplePointer.TabStop = False
        '
        'pictureBoxTripleBase
        '
        Me.pictureBoxTripleBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxTripleBase.Image = CType(resources.GetObject("pictureBoxTripleBase.Image"), System.Drawing.Image)
        Me.pictureBoxTripleBase.Location = New System.Drawing.Point(8, 336)
        Me.pictureBoxTripleBase.Name = "pictureBoxTripleBase"
        Me.pictureBoxTripleBase.Size = New System.Drawing.Size(202, 202)
        Me.pictureBoxTripleBase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxTripleBase.TabIndex = 3
        Me.pictureBoxTripleBase.TabStop = False
        '
        'numericUpDownTripleLowerPointer
        '
        Me.numericUpDownTripleLowerPointer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericUpDownTripleLowerPointer.Location = New System.Drawing.Point(384, 264)
        Me.numericUpDownTripleLowerPointer.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericUpDownTripleLowerPointer.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.numericUpDownTripleLowerPointer.Name = "numericUpDownTripleLowerPointer"
        Me.numericUpDownTripleLowerPointer.Size = New System.Drawing.Size(48, 23)
        Me.numericUpDownTripleLowerPointer.TabIndex = 1
        Me.numericUpDownTripleLowerPointer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numericUpDownTripleRightPointer
        '
        Me.numericUpDownTripleRightPointer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericUpDownTripleRightPointer.Location = New System.Drawing.Point(504, 96)
        Me.numericUpDownTripleRightPointer.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.numericUpDownTripleRightPointer.Name = "numericUpDownTripleRightPointer"
        Me.numericUpDownTripleRightPointer.Size = New System.Drawing.Size(48, 23)
        Me.numericUpDownTripleRightPointer.TabIndex = 2
        Me.numericUpDownTripleRightPointer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numericUpDownTripleLeftPointer
        '
        Me.numericUpDownTripleLeftPointer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericUpDownTripleLeftPointer.Location = New System.Drawing.Point(256, 96)
        Me.numericUpDownTripleLeftPointer.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.numericUpDownTripleLeftPointer.Name = "numericUpDownTripleLeftPointer"
        Me.numericUpDownTripleLeftPointer.Size = New System.Drawing.Size(48, 23)
        Me.numericUpDownTripleLeftPointer.TabIndex = 0
        Me.numericUpDownTripleLeftPointer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tabPageCross
        '
        Me.tabPageCross.Controls.Add(Me.tabControlCrossPointer)
        Me.tabPageCross.Controls.Add(Me.numericUpDownCrossYellowPointer)
        Me.tabPageCross.Controls.Add(Me.numericUpDownCrossGreenPointer)
        Me.tabPageCross.Controls.Add(Me.freeShapeGaugeCrossBase)
        Me.tabPageCross.Controls.Add(Me.pictureBoxCrossFrame)
        Me.tabPageCross.Controls.Add(Me.tabControlCrossBase)
        Me.tabPageCross.Location = New System.Drawing.Point(4, 21)
        Me.tabPageCross.Name = "tabPageCross"
        Me.tabPageCross.Size = New System.Drawing.Size(784, 543)
        Me.tabPageCross.TabIndex = 4
        Me.tabPageCross.Text = "Cross"
        Me.tabPageCross.Visible = False
        '
        'tabControlCrossPointer
        '
        Me.tabControlCrossPointer.Controls.Add(Me.tabPageCrossYellowPointer)
        Me.tabControlCrossPointer.Controls.Add(Me.tabPageCrossGreenPointer)
        Me.tabControlCrossPointer.Location = New System.Drawing.Point(336, 256)
        Me.tabControlCrossPointer.Name = "tabControlCrossPointer"
        Me.tabControlCrossPointer.SelectedIndex = 0
        Me.tabControlCrossPointer.Size = New System.Drawing.Size(336, 288)
        Me.tabControlCrossPointer.TabIndex = 2
        '
        'tabPageCrossYellowPointer
        '
        Me.tabPageCrossYellowPointer.Controls.Add(Me.pictureBoxCrossYellowPointer)
        Me.tabPageCrossYellowPointer.Location = New System.Drawing.Point(4, 21)
        Me.tabPageCrossYellowPointer.Name = "tabPageCrossYellowPointer"
        Me.tabPageCrossYellowPointer.Size = New System.Drawing.Size(328, 263)
        Me.tabPageCrossYellowPointer.TabIndex = 1
        Me.tabPageCrossYellowPointer.Text = "YellowPointer"
        '
        'pictureBoxCrossYellowPointer
        '
        Me.pictureBoxCrossYellowPointer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxCrossYellowPointer.Image = CType(resources.GetObject("pictureBoxCrossYellowPointer.Image"), System.Drawing.Image)
        Me.pictureBoxCrossYellowPointer.Location = New System.Drawing.Point(8, 4)
        Me.pictureBoxCrossYellowPointer.Name = "pictureBoxCrossYellowPointer"
        Me.pictureBoxCrossYellowPointer.Size = New System.Drawing.Size(313, 255)
        Me.pictureBoxCrossYellowPointer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxCrossYellowPointer.TabIndex = 2
        Me.pictureBoxCrossYellowPointer.TabStop = False
        '
        'tabPageCrossGreenPointer
        '
        Me.tabPageCrossGreenPointer.Controls.Add(Me.pictureBoxCrossGreenPointer)
        Me.tabPageCrossGreenPointer.Location = New System.Drawing.Point(4, 21)
        Me.tabPageCrossGreenPointer.Name = "tabPageCrossGreenPointer"
        Me.tabPageCrossGreenPointer.Size = New System.Drawing.Size(328, 263)
        Me.tabPageCrossGreenPointer.TabIndex = 0
        Me.tabPageCrossGreenPointer.Text = "GreenPointer"
        Me.tabPageCrossGreenPointer.Visible = False
        '
        'pictureBoxCrossGreenPointer
        '
        Me.pictureBoxCrossGreenPointer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxCrossGreenPointer.Image = CType(resources.GetObject("pictureBoxCrossGreenPointer.Image"), System.Drawing.Image)
        Me.pictureBoxCrossGreenPointer.Location = New System.Drawing.Point(8, 4)
        Me.pictureBoxCrossGreenPointer.Name = "pictureBoxCrossGreenPointer"
        Me.pictureBoxCrossGreenPointer.Size = New System.Drawing.Size(313, 255)
        Me.pictureBoxCrossGreenPointer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxCrossGreenPointer.TabIndex = 1
        Me.pictureBoxCrossGreenPointer.TabStop = False
        '
        'numericUpDownCrossYellowPointer
        '
        Me.numericUpDownCrossYellowPointer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericUpDownCrossYellowPointer.Location = New System.Drawing.Point(688, 88)
        Me.numericUpDownCrossYellowPointer.Maximum = New Decimal(New Integer() {70, 0, 0, 0})
        Me.numericUpDownCrossYellowPointer.Name = "numericUpDownCrossYellowPointer"
        Me.numericUpDownCrossYellowPointer.Size = New System.Drawing.Size(48, 23)
        Me.numericUpDownCrossYellowPointer.TabIndex = 8
        Me.numericUpDownCrossYellowPointer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numericUpDownCrossGreenPointer
        '
        Me.numericUpDownCrossGreenPointer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericUpDownCrossGreenPointer.Location = New System.Drawing.Point(368, 88)
        Me.numericUpDownCrossGreenPointer.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.numericUpDownCrossGreenPointer.Name = "numericUpDownCrossGreenPointer"
        Me.numericUpDownCrossGreenPointer.Size = New System.Drawing.Size(48, 23)
        Me.numericUpDownCrossGreenPointer.TabIndex = 7
        Me.numericUpDownCrossGreenPointer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'freeShapeGaugeCrossBase
        '
        Me.freeShapeGaugeCrossBase.Controls.Add(Me.freeShapeGaugeCrossGreenPointer)
        Me.freeShapeGaugeCrossBase.Image = CType(resources.GetObject("freeShapeGaugeCrossBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeCrossBase.Location = New System.Drawing.Point(392, 0)
        Me.freeShapeGaugeCrossBase.Name = "freeShapeGaugeCrossBase"
        Me.freeShapeGaugeCrossBase.Size = New System.Drawing.Size(313, 255)
        Me.freeShapeGaugeCrossBase.TabIndex = 9
        Me.freeShapeGaugeCrossBase.ZyxCode = CType(106614726, Long)
        Me.freeShapeGaugeCrossBase.ZyxData = CType(632490041407055504, Long)
        '
        'freeShapeGaugeCrossGreenPointer
        '
        Me.freeShapeGaugeCrossGreenPointer.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeCrossGreenPointer.Controls.Add(Me.freeShapeGaugeCrossYellowPointer)
        Me.freeShapeGaugeCrossGreenPointer.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Needle
        Me.freeShapeGaugeCrossGreenPointer.Image = CType(resources.GetObject("freeShapeGaugeCrossGreenPointer.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeCrossGreenPointer.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeCrossGreenPointer.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.freeShapeGaugeCrossGreenPointer.Name = "freeShapeGaugeCrossGreenPointer"
        Me.freeShapeGaugeCrossGreenPointer.Pivot = New System.Drawing.Point(249, 233)
        Me.freeShapeGaugeCrossGreenPointer.ScreenMaximum = -20.0!
        Me.freeShapeGaugeCrossGreenPointer.ScreenMinimum = -80.0!
        Me.freeShapeGaugeCrossGreenPointer.ScreenValue = -80.0!
        Me.freeShapeGaugeCrossGreenPointer.Size = New System.Drawing.Size(313, 255)
        Me.freeShapeGaugeCrossGreenPointer.TabIndex = 5
        Me.freeShapeGaugeCrossGreenPointer.ZyxCode = CType(106614726, Long)
        Me.freeShapeGaugeCrossGreenPointer.ZyxData = CType(632490041407055504, Long)
        '
        'freeShapeGaugeCrossYellowPointer
        '
        Me.freeShapeGaugeCrossYellowPointer.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeCrossYellowPointer.Controls.Add(Me.freeShapeGaugeCrossFrame)
        Me.freeShapeGaugeCrossYellowPointer.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Needle
        Me.freeShapeGaugeCrossYellowPointer.Image = CType(resources.GetObject("freeShapeGaugeCrossYellowPointer.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeCrossYellowPointer.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeCrossYellowPointer.Maximum = New Decimal(New Integer() {70, 0, 0, 0})
        Me.freeShapeGaugeCrossYellowPointer.Name = "freeShapeGaugeCrossYellowPointer"
        Me.freeShapeGaugeCrossYellowPointer.Pivot = New System.Drawing.Point(87, 229)
        Me.freeShapeGaugeCrossYellowPointer.ScreenMaximum = 80.0!
        Me.freeShapeGaugeCrossYellowPointer.ScreenMinimum = 10.0!
        Me.freeShapeGaugeCrossYellowPointer.ScreenValue = 80.0!
        Me.freeShapeGaugeCrossYellowPointer.Size = New System.Drawing.Size(313, 255)
        Me.freeShapeGaugeCrossYellowPointer.TabIndex = 6
        Me.freeShapeGaugeCrossYellowPointer.Value = New Decimal(New Integer() {70, 0, 0, 0})
        Me.freeShapeGaugeCrossYellowPointer.ZyxCode = CType(106614726, Long)
        Me.freeShapeGaugeCrossYellowPointer.ZyxData = CType(632490041407055504, Long)
        '
        'freeShapeGaugeCrossFrame
        '
        Me.freeShapeGaugeCrossFrame.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeCrossFrame.Image = CType(resources.GetObject("freeShapeGaugeCrossFrame.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeCrossFrame.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeCrossFrame.Name = "freeShapeGaugeCrossFrame"
        Me.freeShapeGaugeCrossFrame.Size = New System.Drawing.Size(313, 255)
        Me.freeShapeGaugeCrossFrame.TabIndex = 7
        Me.freeShapeGaugeCrossFrame.ZyxCode = CType(106614726, Long)
        Me.freeShapeGaugeCrossFrame.ZyxData = CType(632490041407055504, Long)
        '
        'pictureBoxCrossFrame
        '
        Me.pictureBoxCrossFrame.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxCrossFrame.Image = CType(resources.GetObject("pictureBoxCrossFrame.Image"), System.Drawing.Image)
        Me.pictureBoxCrossFrame.Location = New System.Drawing.Point(8, 0)
        Me.pictureBoxCrossFrame.Name = "pictureBoxCrossFrame"
        Me.pictureBoxCrossFrame.Size = New System.Drawing.Size(313, 255)
        Me.pictureBoxCrossFrame.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxCrossFrame.TabIndex = 3
        Me.pictureBoxCrossFrame.TabStop = False
        '
        'tabControlCrossBase
        '
        Me.tabControlCrossBase.Controls.Add(Me.tabPageCrossBaseA)
        Me.tabControlCrossBase.Controls.Add(Me.tabPageCrossBaseB)
        Me.tabControlCrossBase.Location = New System.Drawing.Point(0, 256)
        Me.tabControlCrossBase.Name = "tabControlCrossBase"
        Me.tabControlCrossBase.SelectedIndex = 0
        Me.tabControlCrossBase.Size = New System.Drawing.Size(336, 288)
        Me.tabControlCrossBase.TabIndex = 1
        '
        'tabPageCrossBaseA
        '
        Me.tabPageCrossBaseA.Controls.Add(Me.pictureBoxCrossBaseA)
        Me.tabPageCrossBaseA.Location = New System.Drawing.Point(4, 21)
        Me.tabPageCrossBaseA.Name = "tabPageCrossBaseA"
        Me.tabPageCrossBaseA.Size = New System.Drawing.Size(328, 263)
        Me.tabPageCrossBaseA.TabIndex = 0
        Me.tabPageCrossBaseA.Text = "BaseA"
        '
        'pictureBoxCrossBaseA
        '
        Me.pictureBoxCrossBaseA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxCrossBaseA.Image = CType(resources.GetObject("pictureBoxCrossBaseA.Image"), System.Drawing.Image)
        Me.pictureBoxCrossBaseA.Location = New System.Drawing.Point(8, 4)
        Me.pictureBoxCrossBaseA.Name = "pictureBoxCrossBaseA"
        Me.pictureBoxCrossBaseA.Size = New System.Drawing.Size(313, 255)
        Me.pictureBoxCrossBaseA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxCrossBaseA.TabIndex = 2
        Me.pictureBoxCrossBaseA.TabStop = False
        '
        'tabPageCrossBaseB
        '
        Me.tabPageCrossBaseB.Controls.Add(Me.pictureBoxCrossBaseB)
        Me.tabPageCrossBaseB.Location = New System.Drawing.Point(4, 21)
        Me.tabPageCrossBaseB.Name = "tabPageCrossBaseB"
        Me.tabPageCrossBaseB.Size = New System.Drawing.Size(328, 263)
        Me.tabPageCrossBaseB.TabIndex = 1
        Me.tabPageCrossBaseB.Text = "BaseB"
        Me.tabPageCrossBaseB.Visible = False
        '
        'pictureBoxCrossBaseB
        '
        Me.pictureBoxCrossBaseB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxCrossBaseB.Image = CType(resources.GetObject("pictureBoxCrossBaseB.Image"), System.Drawing.Image)
        Me.pictureBoxCrossBaseB.Location = New System.Drawing.Point(8, 4)
        Me.pictureBoxCrossBaseB.Name = "pictureBoxCrossBaseB"
        Me.pictureBoxCrossBaseB.Size = New System.Drawing.Size(313, 255)
        Me.pictureBoxCrossBaseB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxCrossBaseB.TabIndex = 2
        Me.pictureBoxCrossBaseB.TabStop = False
        '
        'tabPageRotary
        '
        Me.tabPageRotary.Controls.Add(Me.freeShapeGaugeRotaryBase)
        Me.tabPageRotary.Controls.Add(Me.checkBoxFitRegionToImage)
        Me.tabPageRotary.Controls.Add(Me.pictureBoxRotaryBase)
        Me.tabPageRotary.Controls.Add(Me.tabControlRotaryPointer)
        Me.tabPageRotary.Location = New System.Drawing.Point(4, 21)
        Me.tabPageRotary.Name = "tabPageRotary"
        Me.tabPageRotary.Size = New System.Drawing.Size(784, 543)
        Me.tabPageRotary.TabIndex = 2
        Me.tabPageRotary.Text = "Rotary"
        Me.tabPageRotary.Visible = False
        '
        'freeShapeGaugeRotaryBase
        '
        Me.freeShapeGaugeRotaryBase.Controls.Add(Me.freeShapeDialRotaryPointer)
        Me.freeShapeGaugeRotaryBase.Image = CType(resources.GetObject("freeShapeGaugeRotaryBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeRotaryBase.Location = New System.Drawing.Point(336, 136)
        Me.freeShapeGaugeRotaryBase.Name = "freeShapeGaugeRotaryBase"
        Me.freeShapeGaugeRotaryBase.Size = New System.Drawing.Size(235, 225)
        Me.freeShapeGaugeRotaryBase.TabIndex = 11
        Me.freeShapeGaugeRotaryBase.ZyxCode = CType(526249580, Long)
        Me.freeShapeGaugeRotaryBase.ZyxData = CType(632490038351261488, Long)
        '
        'freeShapeDialRotaryPointer
        '
        Me.freeShapeDialRotaryPointer.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeDialRotaryPointer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.freeShapeDialRotaryPointer.FitRegionToImage = True
        Me.freeShapeDialRotaryPointer.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeDialRotaryPointer.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.freeShapeDialRotaryPointer.Minimum = New Decimal(New Integer() {2, 0, 0, -2147483648})
        Me.freeShapeDialRotaryPointer.Name = "freeShapeDialRotaryPointer"
        Me.freeShapeDialRotaryPointer.NormalImage = CType(resources.GetObject("freeShapeDialRotaryPointer.NormalImage"), System.Drawing.Bitmap)
        Me.freeShapeDialRotaryPointer.Pivot = New System.Drawing.Point(118, 135)
        Me.freeShapeDialRotaryPointer.ScreenMaximum = 57.0!
        Me.freeShapeDialRotaryPointer.ScreenMinimum = -57.0!
        Me.freeShapeDialRotaryPointer.Size = New System.Drawing.Size(235, 225)
        Me.freeShapeDialRotaryPointer.TabIndex = 0
        Me.freeShapeDialRotaryPointer.ZyxCode = CType(525748860, Long)
        Me.freeShapeDialRotaryPointer.ZyxData = CType(632490038350760768, Long)
        '
        'checkBoxFitRegionToImage
        '
        Me.checkBoxFitRegionToImage.Checked = True
        Me.checkBoxFitRegionToImage.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkBoxFitRegionToImage.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.checkBoxFitRegionToImage.ForeColor = System.Drawing.Color.Blue
        Me.checkBoxFitRegionToImage.Location = New System.Drawing.Point(408, 376)
        Me.checkBoxFitRegionToImage.Name = "checkBoxFitRegionToImage"
        Me.checkBoxFitRegionToImage.Size = New System.Drawing.Size(128, 16)
        Me.checkBoxFitRegionToImage.TabIndex = 8
        Me.checkBoxFitRegionToImage.Text = "FitRegionToImage"
        '
        'pictureBoxRotaryBase
        '
        Me.pictureBoxRotaryBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxRotaryBase.Image = CType(resources.GetObject("pictureBoxRotaryBase.Image"), System.Drawing.Image)
        Me.pictureBoxRotaryBase.Location = New System.Drawing.Point(24, 288)
        Me.pictureBoxRotaryBase.Name = "pictureBoxRotaryBase"
        Me.pictureBoxRotaryBase.Size = New System.Drawing.Size(235, 225)
        Me.pictureBoxRotaryBase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxRotaryBase.TabIndex = 7
        Me.pictureBoxRotaryBase.TabStop = False
        '
        'tabControlRotaryPointer
        '
        Me.tabControlRotaryPointer.Controls.Add(Me.tabPageRotaryPointer30)
        Me.tabControlRotaryPointer.Controls.Add(Me.tabPageRotaryPointer60)
        Me.tabControlRotaryPointer.Controls.Add(Me.tabPageRotaryPointer90)
        Me.tabControlRotaryPointer.Controls.Add(Me.tabPageRotaryPointer120)
        Me.tabControlRotaryPointer.Controls.Add(Me.tabPageRotaryPointer150)
        Me.tabControlRotaryPointer.Location = New System.Drawing.Point(16, 16)
        Me.tabControlRotaryPointer.Name = "tabControlRotaryPointer"
        Me.tabControlRotaryPointer.SelectedIndex = 0
        Me.tabControlRotaryPointer.Size = New System.Drawing.Size(248, 256)
        Me.tabControlRotaryPointer.TabIndex = 6
        '
        'tabPageRotaryPointer30
        '
        Me.tabPageRotaryPointer30.Controls.Add(Me.pictureBoxRotaryPointer30)
        Me.tabPageRotaryPointer30.Location = New System.Drawing.Point(4, 21)
        Me.tabPageRotaryPointer30.Name = "tabPageRotaryPointer30"
        Me.tabPageRotaryPointer30.Size = New System.Drawing.Size(240, 231)
        Me.tabPageRotaryPointer30.TabIndex = 0
        Me.tabPageRotaryPointer30.Text = "30"
        '
        'pictureBoxRotaryPointer30
        '
        Me.pictureBoxRotaryPointer30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxRotaryPointer30.Image = CType(resources.GetObject("pictureBoxRotaryPointer30.Image"), System.Drawing.Image)
        Me.pictureBoxRotaryPointer30.Location = New System.Drawing.Point(3, 3)
        Me.pictureBoxRotaryPointer30.Name = "pictureBoxRotaryPointer30"
        Me.pictureBoxRotaryPointer30.Size = New System.Drawing.Size(235, 225)
        Me.pictureBoxRotaryPointer30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxRotaryPointer30.TabIndex = 2
        Me.pictureBoxRotaryPointer30.TabStop = False
        '
        'tabPageRotaryPointer60
        '
        Me.tabPageRotaryPointer60.Controls.Add(Me.pictureBoxRotaryPointer60)
        Me.tabPageRotaryPointer60.Location = New System.Drawing.Point(4, 21)
        Me.tabPageRotaryPointer60.Name = "tabPageRotaryPointer60"
        Me.tabPageRotaryPointer60.Size = New System.Drawing.Size(240, 231)
        Me.tabPageRotaryPointer60.TabIndex = 1
        Me.tabPageRotaryPointer60.Text = "60"
        Me.tabPageRotaryPointer60.Visible = False
        '
        'pictureBoxRotaryPointer60
        '
        Me.pictureBoxRotaryPointer60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxRotaryPointer60.Image = CType(resources.GetObject("pictureBoxRotaryPointer60.Image"), System.Drawing.Image)
        Me.pictureBoxRotaryPointer60.Location = New System.Drawing.Point(3, 3)
        Me.pictureBoxRotaryPointer60.Name = "pictureBoxRotaryPointer60"
        Me.pictureBoxRotaryPointer60.Size = New System.Drawing.Size(235, 225)
        Me.pictureBoxRotaryPointer60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxRotaryPointer60.TabIndex = 3
        Me.pictureBoxRotaryPointer60.TabStop = False
        '
        'tabPageRotaryPointer90
        '
        Me.tabPageRotaryPointer90.Controls.Add(Me.pictureBoxRotaryPointer90)
        Me.tabPageRotaryPointer90.Location = New System.Drawing.Point(4, 21)
        Me.tabPageRotaryPointer90.Name = "tabPageRotaryPointer90"
        Me.tabPageRotaryPointer90.Size = New System.Drawing.Size(240, 231)
        Me.tabPageRotaryPointer90.TabIndex = 2
        Me.tabPageRotaryPointer90.Text = "90"
        Me.tabPageRotaryPointer90.Visible = False
        '
        'pictureBoxRotaryPointer90
        '
        Me.pictureBoxRotaryPointer90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxRotaryPointer90.Image = CType(resources.GetObject("pictureBoxRotaryPointer90.Image"), System.Drawing.Image)
        Me.pictureBoxRotaryPointer90.Location = New System.Drawing.Point(3, 3)
        Me.pictureBoxRotaryPointer90.Name = "pictureBoxRotaryPointer90"
        Me.pictureBoxRotaryPointer90.Size = New System.Drawing.Size(235, 225)
        Me.pictureBoxRotaryPointer90.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxRotaryPointer90.TabIndex = 4
        Me.pictureBoxRotaryPointer90.TabStop = False
        '
        'tabPageRotaryPointer120
        '
        Me.tabPageRotaryPointer120.Controls.Add(Me.pictureBoxRotaryPointer120)
        Me.tabPageRotaryPointer120.Location = New System.Drawing.Point(4, 21)
        Me.tabPageRotaryPointer120.Name = "tabPageRotaryPointer120"
        Me.tabPageRotaryPointer120.Size = New System.Drawing.Size(240, 231)
        Me.tabPageRotaryPointer120.TabIndex = 3
        Me.tabPageRotaryPointer120.Text = "120"
        Me.tabPageRotaryPointer120.Visible = False
        '
        'pictureBoxRotaryPointer120
        '
        Me.pictureBoxRotaryPointer120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxRotaryPointer120.Image = CType(resources.GetObject("pictureBoxRotaryPointer120.Image"), System.Drawing.Image)
        Me.pictureBoxRotaryPointer120.Location = New System.Drawing.Point(3, 3)
        Me.pictureBoxRotaryPointer120.Name = "pictureBoxRotaryPointer120"
        Me.pictureBoxRotaryPointer120.Size = New System.Drawing.Size(235, 225)
        Me.pictureBoxRotaryPointer120.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxRotaryPointer120.TabIndex = 5
        Me.pictureBoxRotaryPointer120.TabStop = False
        '
        'tabPageRotaryPointer150
        '
        Me.tabPageRotaryPointer150.Controls.Add(Me.pictureBoxRotaryPointer150)
        Me.tabPageRotaryPointer150.Location = New System.Drawing.Point(4, 21)
        Me.tabPageRotaryPointer150.Name = "tabPageRotaryPointer150"
        Me.tabPageRotaryPointer150.Size = New System.Drawing.Size(240, 231)
        Me.tabPageRotaryPointer150.TabIndex = 4
        Me.tabPageRotaryPointer150.Text = "150"
        Me.tabPageRotaryPointer150.Visible = False
        '
        'pictureBoxRotaryPointer150
        '
        Me.pictureBoxRotaryPointer150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxRotaryPointer150.Image = CType(resources.GetObject("pictureBoxRotaryPointer150.Image"), System.Drawing.Image)
        Me.pictureBoxRotaryPointer150.Location = New System.Drawing.Point(3, 3)
        Me.pictureBoxRotaryPointer150.Name = "pictureBoxRotaryPointer150"
        Me.pictureBoxRotaryPointer150.Size = New System.Drawing.Size(235, 225)
        Me.pictureBoxRotaryPointer150.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxRotaryPointer150.TabIndex = 6
        Me.pictureBoxRotaryPointer150.TabStop = False
        '
        'tabPageWatch
        '
        Me.tabPageWatch.Controls.Add(Me.tabControlWatch1)
        Me.tabPageWatch.Controls.Add(Me.tabControlWatch2)
        Me.tabPageWatch.Controls.Add(Me.pictureBoxWatchBase)
        Me.tabPageWatch.Controls.Add(Me.freeShapeGaugeWatchBase)
        Me.tabPageWatch.Location = New System.Drawing.Point(4, 21)
        Me.tabPageWatch.Name = "tabPageWatch"
        Me.tabPageWatch.Size = New System.Drawing.Size(784, 543)
        Me.tabPageWatch.TabIndex = 5
        Me.tabPageWatch.Text = "Watch"
        Me.tabPageWatch.Visible = False
        '
        'tabControlWatch1
        '
        Me.tabControlWatch1.Controls.Add(Me.tabPageWatchDay__)
        Me.tabControlWatch1.Controls.Add(Me.tabPageWatchDay1_)
        Me.tabControlWatch1.Controls.Add(Me.tabPageWatchDay2_)
        Me.tabControlWatch1.Controls.Add(Me.tabPageWatchDay3_)
        Me.tabControlWatch1.Controls.Add(Me.tabPageWatchDay_0)
        Me.tabControlWatch1.Controls.Add(Me.tabPageWatchDay_1)
        Me.tabControlWatch1.Controls.Add(Me.tabPageWatchDay_2)
        Me.tabControlWatch1.Controls.Add(Me.tabPageWatchDay_3)
        Me.tabControlWatch1.Controls.Add(Me.tabPageWatchDay_4)
        Me.tabControlWatch1.Controls.Add(Me.tabPageWatchDay_5)
        Me.tabControlWatch1.Controls.Add(Me.tabPageWatchDay_6)
        Me.tabControlWatch1.Controls.Add(Me.tabPageWatchDay_7)
        Me.tabControlWatch1.Controls.Add(Me.tabPageWatchDay_8)
        Me.tabControlWatch1.Controls.Add(Me.tabPageWatchDay_9)
        Me.tabControlWatch1.Location = New System.Drawing.Point(8, 8)
        Me.tabControlWatch1.Name = "tabControlWatch1"
        Me.tabControlWatch1.SelectedIndex = 0
        Me.tabControlWatch1.Size = New System.Drawing.Size(264, 272)
        Me.tabControlWatch1.TabIndex = 4
        '
        'tabPageWatchDay__
        '
        Me.tabPageWatchDay__.Controls.Add(Me.pictureBoxWatchDay__)
        Me.tabPageWatchDay__.Location = New System.Drawing.Point(4, 21)
        Me.tabPageWatchDay__.Name = "tabPageWatchDay__"
        Me.tabPageWatchDay__.Size = New System.Drawing.Size(256, 247)
        Me.tabPageWatchDay__.TabIndex = 0
        Me.tabPageWatchDay__.Text = "■□"
        '
        'pictureBoxWatchDay__
        '
        Me.pictureBoxWatchDay__.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxWatchDay__.Image = CType(resources.GetObject("pictureBoxWatchDay__.Image"), System.Drawing.Image)
        Me.pictureBoxWatchDay__.Location = New System.Drawing.Point(8, 8)
        Me.pictureBoxWatchDay__.Name = "pictureBoxWatchDay__"
        Me.pictureBoxWatchDay__.Size = New System.Drawing.Size(238, 233)
        Me.pictureBoxWatchDay__.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxWatchDay__.TabIndex = 0
        Me.pictureBoxWatchDay__.TabStop = False
        '
        'tabPageWatchDay1_
        '
        Me.tabPageWatchDay1_.Controls.Add(Me.pictureBoxWatchDay1_)
        Me.tabPageWatchDay1_.Location = New System.Drawing.Point(4, 21)
        Me.tabPageWatchDay1_.Name = "tabPageWatchDay1_"
        Me.tabPageWatchDay1_.Size = New System.Drawing.Size(256, 247)
        Me.tabPageWatchDay1_.TabIndex = 1
        Me.tabPageWatchDay1_.Text = "一□"
        Me.tabPageWatchDay1_.Visible = False
        '
        'pictureBoxWatchDay1_
        '
        Me.pictureBoxWatchDay1_.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxWatchDay1_.Image = CType(resources.GetObject("pictureBoxWatchDay1_.Image"), System.Drawing.Image)
        Me.pictureBoxWatchDay1_.Location = New System.Drawing.Point(8, 8)
        Me.pictureBoxWatchDay1_.Name = "pictureBoxWatchDay1_"
        Me.pictureBoxWatchDay1_.Size = New System.Drawing.Size(238, 233)
        Me.pictureBoxWatchDay1_.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxWatchDay1_.TabIndex = 1
        Me.pictureBoxWatchDay1_.TabStop = False
        '
        'tabPageWatchDay2_
        '
        Me.tabPageWatchDay2_.Controls.Add(Me.pictureBoxWatchDay2_)
        Me.tabPageWatchDay2_.Location = New System.Drawing.Point(4, 21)
        Me.tabPageWatchDay2_.Name = "tabPageWatchDay2_"
        Me.tabPageWatchDay2_.Size = New System.Drawing.Size(256, 247)
        Me.tabPageWatchDay2_.TabIndex = 2
        Me.tabPageWatchDay2_.Text = "二□"
        Me.tabPageWatchDay2_.Visible = False
        '
        'pictureBoxWatchDay2_
        '
        Me.pictureBoxWatchDay2_.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxWatchDay2_.Image = CType(resources.GetObject("pictureBoxWatchDay2_.Image"), System.Drawing.Image)
        Me.pictureBoxWatchDay2_.Location = New System.Drawing.Point(8, 8)
        Me.pictureBoxWatchDay2_.Name = "pictureBoxWatchDay2_"
        Me.pictureBoxWatchDay2_.Size = New System.Drawing.Size(238, 233)
        Me.pictureBoxWatchDay2_.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxWatchDay2_.TabIndex = 1
        Me.pictureBoxWatchDay2_.TabStop = False
        '
        'tabPageWatchDay3_
        '
        Me.tabPageWatchDay3_.Controls.Add(Me.pictureBoxWatchDay3_)
        Me.tabPageWatchDay3_.Location = New System.Drawing.Point(4, 21)
        Me.tabPageWatchDay3_.Name = "tabPageWatchDay3_"
        Me.tabPageWatchDay3_.Size = New System.Drawing.Size(256, 247)
        Me.tabPageWatchDay3_.TabIndex = 3
        Me.tabPageWatchDay3_.Text = "三□"
        Me.tabPageWatchDay3_.Visible = False
        '
        'pictureBoxWatchDay3_
        '
        Me.pictureBoxWatchDay3_.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxWatchDay3_.Image = CType(resources.GetObject("pictureBoxWatchDay3_.Image"), System.Drawing.Image)
        Me.pictureBoxWatchDay3_.Location = New System.Drawing.Point(8, 8)
        Me.pictureBoxWatchDay3_.Name = "pictureBoxWatchDay3_"
        Me.pictureBoxWatchDay3_.Size = New System.Drawing.Size(238, 233)
        Me.pictureBoxWatchDay3_.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxWatchDay3_.TabIndex = 1
        Me.pictureBoxWatchDay3_.TabStop = False
        '
        'tabPageWatchDay_0
        '
        Me.tabPageWatchDay_0.Controls.Add(Me.pictureBoxWatchDay_0)
        Me.tabPageWatchDay_0.Location = New System.Drawing.Point(4, 21)
        Me.tabPageWatchDay_0.Name = "tabPageWatchDay_0"
        Me.tabPageWatchDay_0.Size = New System.Drawing.Size(256, 247)
        Me.tabPageWatchDay_0.TabIndex = 4
        Me.tabPageWatchDay_0.Text = "□〇"
        Me.tabPageWatchDay_0.Visible = False
        '
        'pictureBoxWatchDay_0
        '
        Me.pictureBoxWatchDay_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxWatchDay_0.Image = CType(resources.GetObject("pictureBoxWatchDay_0.Image"), System.Drawing.Image)
        Me.pictureBoxWatchDay_0.Location = New System.Drawing.Point(8, 8)
        Me.pictureBoxWatchDay_0.Name = "pictureBoxWatchDay_0"
        Me.pictureBoxWatchDay_0.Size = New System.Drawing.Size(238, 233)
        Me.pictureBoxWatchDay_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxWatchDay_0.TabIndex = 1
        Me.pictureBoxWatchDay_0.TabStop = False
        '
        'tabPageWatchDay_1
        '
        Me.tabPageWatchDay_1.Controls.Add(Me.pictureBoxWatchDay_1)
        Me.tabPageWatchDay_1.Location = New System.Drawing.Point(4, 21)
        Me.tabPageWatchDay_1.Name = "tabPageWatchDay_1"
        Me.tabPageWatchDay_1.Size = New System.Drawing.Size(256, 247)
        Me.tabPageWatchDay_1.TabIndex = 5
        Me.tabPageWatchDay_1.Text = "□一"
        Me.tabPageWatchDay_1.Visible = False
        '
        'pictureBoxWatchDay_1
        '
        Me.pictureBoxWatchDay_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxWatchDay_1.Image = CType(resources.GetObject("pictureBoxWatchDay_1.Image"), System.Drawing.Image)
        Me.pictureBoxWatchDay_1.Location = New System.Drawing.Point(8, 8)
        Me.pictureBoxWatchDay_1.Name = "pictureBoxWatchDay_1"
        Me.pictureBoxWatchDay_1.Size = New System.Drawing.Size(238, 233)
        Me.pictureBoxWatchDay_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxWatchDay_1.TabIndex = 1
        Me.pictureBoxWatchDay_1.TabStop = False
        '
        'tabPageWatchDay_2
        '
        Me.tabPageWatchDay_2.Controls.Add(Me.pictureBoxWatchDay_2)
        Me.tabPageWatchDay_2.Location = New System.Drawing.Point(4, 21)
        Me.tabPageWatchDay_2.Name = "tabPageWatchDay_2"
        Me.tabPageWatchDay_2.Size = New System.Drawing.Size(256, 247)
        Me.tabPageWatchDay_2.TabIndex = 6
        Me.tabPageWatchDay_2.Text = "□二"
        Me.tabPageWatchDay_2.Visible = False
        '
        'pictureBoxWatchDay_2
        '
        Me.pictureBoxWatchDay_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxWatchDay_2.Image = CType(resources.GetObject("pictureBoxWatchDay_2.Image"), System.Drawing.Image)
        Me.pictureBoxWatchDay_2.Location = New System.Drawing.Point(8, 8)
        Me.pictureBoxWatchDay_2.Name = "pictureBoxWatchDay_2"
        Me.pictureBoxWatchDay_2.Size = New System.Drawing.Size(238, 233)
        Me.pictureBoxWatchDay_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxWatchDay_2.TabIndex = 1
        Me.pictureBoxWatchDay_2.TabStop = False
        '
        'tabPageWatchDay_3
        '
        Me.tabPageWatchDay_3.Controls.Add(Me.pictureBoxWatchDay_3)
        Me.tabPageWatchDay_3.Location = New System.Drawing.Point(4, 21)
        Me.tabPageWatchDay_3.Name = "tabPageWatchDay_3"
        Me.tabPageWatchDay_3.Size = New System.Drawing.Size(256, 247)
        Me.tabPageWatchDay_3.TabIndex = 7
        Me.tabPageWatchDay_3.Text = "□三"
        Me.tabPageWatchDay_3.Visible = False
        '
        'pictureBoxWatchDay_3
        '
        Me.pictureBoxWatchDay_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxWatchDay_3.Image = CType(resources.GetObject("pictureBoxWatchDay_3.Image"), System.Drawing.Image)
        Me.pictureBoxWatchDay_3.Location = New System.Drawing.Point(8, 8)
        Me.pictureBoxWatchDay_3.Name = "pictureBoxWatchDay_3"
        Me.pictureBoxWatchDay_3.Size = New System.Drawing.Size(238, 233)
        Me.pictureBoxWatchDay_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxWatchDay_3.TabIndex = 1
        Me.pictureBoxWatchDay_3.TabStop = False
        '
        'tabPageWatchDay_4
        '
        Me.tabPageWatchDay_4.Controls.Add(Me.pictureBoxWatchDay_4)
        Me.tabPageWatchDay_4.Location = New System.Drawing.Point(4, 21)
        Me.tabPageWatchDay_4.Name = "tabPageWatchDay_4"
        Me.tabPageWatchDay_4.Size = New System.Drawing.Size(256, 247)
        Me.tabPageWatchDay_4.TabIndex = 8
        Me.tabPageWatchDay_4.Text = "□四"
        Me.tabPageWatchDay_4.Visible = False
        '
        'pictureBoxWatchDay_4
        '
        Me.pictureBoxWatchDay_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxWatchDay_4.Image = CType(resources.GetObject("pictureBoxWatchDay_4.Image"), System.Drawing.Image)
        Me.pictureBoxWatchDay_4.Location = New System.Drawing.Point(8, 8)
        Me.pictureBoxWatchDay_4.Name = "pictureBoxWatchDay_4"
        Me.pictureBoxWatchDay_4.Size = New System.Drawing.Size(238, 233)
        Me.pictureBoxWatchDay_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxWatchDay_4.TabIndex = 1
        Me.pictureBoxWatchDay_4.TabStop = False
        '
        'tabPageWatchDay_5
        '
        Me.tabPageWatchDay_5.Controls.Add(Me.pictureBoxWatchDay_5)
        Me.tabPageWatchDay_5.Location = New System.Drawing.Point(4, 21)
        Me.tabPageWatchDay_5.Name = "tabPageWatchDay_5"
        Me.tabPageWatchDay_5.Size = New System.Drawing.Size(256, 247)
        Me.tabPageWatchDay_5.TabIndex = 9
        Me.tabPageWatchDay_5.Text = "□五"
        Me.tabPageWatchDay_5.Visible = False
        '
        'pictureBoxWatchDay_5
        '
        Me.pictureBoxWatchDay_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxWatchDay_5.Image = CType(resources.GetObject("pictureBoxWatchDay_5.Image"), System.Drawing.Image)
        Me.pictureBoxWatchDay_5.Location = New System.Drawing.Point(8, 8)
        Me.pictureBoxWatchDay_5.Name = "pictureBoxWatchDay_5"
        Me.pictureBoxWatchDay_5.Size = New System.Drawing.Size(238, 233)
        Me.pictureBoxWatchDay_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxWatchDay_5.TabIndex = 1
        Me.pictureBoxWatchDay_5.TabStop = False
        '
        'tabPageWatchDay_6
        '
        Me.tabPageWatchDay_6.Controls.Add(Me.pictureBoxWatchDay_6)
        Me.tabPageWatchDay_6.Location = New System.Drawing.Point(4, 21)
        Me.tabPageWatchDay_6.Name = "tabPageWatchDay_6"
        Me.tabPageWatchDay_6.Size = New System.Drawing.Size(256, 247)
        Me.tabPageWatchDay_6.TabIndex = 10
        Me.tabPageWatchDay_6.Text = "□六"
        Me.tabPageWatchDay_6.Visible = False
        '
        'pictureBoxWatchDay_6
        '
        Me.pictureBoxWatchDay_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxWatchDay_6.Image = CType(resources.GetObject("pictureBoxWatchDay_6.Image"), System.Drawing.Image)
        Me.pictureBoxWatchDay_6.Location = New System.Drawing.Point(8, 8)
        Me.pictureBoxWatchDay_6.Name = "pictureBoxWatchDay_6"
        Me.pictureBoxWatchDay_6.Size = New System.Drawing.Size(238, 233)
        Me.pictureBoxWatchDay_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxWatchDay_6.TabIndex = 1
        Me.pictureBoxWatchDay_6.TabStop = False
        '
        'tabPageWatchDay_7
        '
        Me.tabPageWatchDay_7.Controls.Add(Me.pictureBoxWatchDay_7)
        Me.tabPageWatchDay_7.Location = New System.Drawing.Point(4, 21)
        Me.tabPageWatchDay_7.Name = "tabPageWatchDay_7"
        Me.tabPageWatchDay_7.Size = New System.Drawing.Size(256, 247)
        Me.tabPageWatchDay_7.TabIndex = 11
        Me.tabPageWatchDay_7.Text = "□七"
        Me.tabPageWatchDay_7.Visible = False
        '
        'pictureBoxWatchDay_7
        '
        Me.pictureBoxWatchDay_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxWatchDay_7.Image = CType(resources.GetObject("pictureBoxWatchDay_7.Image"), System.Drawing.Image)
        Me.pictureBoxWatchDay_7.Location = New System.Drawing.Point(8, 8)
        Me.pictureBoxWatchDay_7.Name = "pictureBoxWatchDay_7"
        Me.pictureBoxWatchDay_7.Size = New System.Drawing.Size(238, 233)
        Me.pictureBoxWatchDay_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxWatchDay_7.TabIndex = 1
        Me.pictureBoxWatchDay_7.TabStop = False
        '
        'tabPageWatchDay_8
        '
        Me.tabPageWatchDay_8.Controls.Add(Me.pictureBoxWatchDay_8)
        Me.tabPageWatchDay_8.Location = New System.Drawing.Point(4, 21)
        Me.tabPageWatchDay_8.Name = "tabPageWatchDay_8"
        Me.tabPageWatchDay_8.Size = New System.Drawing.Size(256, 247)
        Me.tabPageWatchDay_8.TabIndex = 12
        Me.tabPageWatchDay_8.Text = "□八"
        Me.tabPageWatchDay_8.Visible = False
        '
        'pictureBoxWatchDay_8
        '
        Me.pictureBoxWatchDay_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxWatchDay_8.Image = CType(resources.GetObject("pictureBoxWatchDay_8.Image"), System.Drawing.Image)
        Me.pictureBoxWatchDay_8.Location = New System.Drawing.Point(8, 8)
        Me.pictureBoxWatchDay_8.Name = "pictureBoxWatchDay_8"
        Me.pictureBoxWatchDay_8.Size = New System.Drawing.Size(238, 233)
        Me.pictureBoxWatchDay_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxWatchDay_8.TabIndex = 1
        Me.pictureBoxWatchDay_8.TabStop = False
        '
        'tabPageWatchDay_9
        '
        Me.tabPageWatchDay_9.Controls.Add(Me.pictureBoxWatchDay_9)
        Me.tabPageWatchDay_9.Location = New System.Drawing.Point(4, 21)
        Me.tabPageWatchDay_9.Name = "tabPageWatchDay_9"
        Me.tabPageWatchDay_9.Size = New System.Drawing.Size(256, 247)
        Me.tabPageWatchDay_9.TabIndex = 13
        Me.tabPageWatchDay_9.Text = "□九"
        Me.tabPageWatchDay_9.Visible = False
        '
        'pictureBoxWatchDay_9
        '
        Me.pictureBoxWatchDay_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxWatchDay_9.Image = CType(resources.GetObject("pictureBoxWatchDay_9.Image"), System.Drawing.Image)
        Me.pictureBoxWatchDay_9.Location = New System.Drawing.Point(8, 8)
        Me.pictureBoxWatchDay_9.Name = "pictureBoxWatchDay_9"
        Me.pictureBoxWatchDay_9.Size = New System.Drawing.Size(238, 233)
        Me.pictureBoxWatchDay_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxWatchDay_9.TabIndex = 1
        Me.pictureBoxWatchDay_9.TabStop = False
        '
        'tabControlWatch2
        '
        Me.tabControlWatch2.Controls.Add(Me.tabPageWatchDayOfWeekHand)
        Me.tabControlWatch2.Controls.Add(Me.tabPageWatchMonthHand)
        Me.tabControlWatch2.Controls.Add(Me.tabPageWatchSecondHand)
        Me.tabControlWatch2.Controls.Add(Me.tabPageWatchOthersCatch)
        Me.tabControlWatch2.Controls.Add(Me.tabPageWatchHourHand)
        Me.tabControlWatch2.Controls.Add(Me.tabPageWatchMinuteHand)
        Me.tabControlWatch2.Controls.Add(Me.tabPageWatchWatchCatch)
        Me.tabControlWatch2.Location = New System.Drawing.Point(280, 264)
        Me.tabControlWatch2.Name = "tabControlWatch2"
        Me.tabControlWatch2.SelectedIndex = 0
        Me.tabControlWatch2.Size = New System.Drawing.Size(264, 272)
        Me.tabControlWatch2.TabIndex = 3
        '
        'tabPageWatchDayOfWeekHand
        '
        Me.tabPageWatchDayOfWeekHand.Controls.Add(Me.pictureBoxWatchDayOfWeekHand)
        Me.tabPageWatchDayOfWeekHand.Location = New System.Drawing.Point(4, 21)
        Me.tabPageWatchDayOfWeekHand.Name = "tabPageWatchDayOfWeekHand"
        Me.tabPageWatchDayOfWeekHand.Size = New System.Drawing.Size(256, 247)
        Me.tabPageWatchDayOfWeekHand.TabIndex = 0
        Me.tabPageWatchDayOfWeekHand.Text = "曜日針"
        '
        'pictureBoxWatchDayOfWeekHand
        '
        Me.pictureBoxWatchDayOfWeekHand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxWatchDayOfWeekHand.Image = CType(resources.GetObject("pictureBoxWatchDayOfWeekHand.Image"), System.Drawing.Image)
        Me.pictureBoxWatchDayOfWeekHand.Location = New System.Drawing.Point(8, 8)
        Me.pictureBoxWatchDayOfWeekHand.Name = "pictureBoxWatchDayOfWeekHand"
        Me.pictureBoxWatchDayOfWeekHand.Size = New System.Drawing.Size(238, 233)
        Me.pictureBoxWatchDayOfWeekHand.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxWatchDayOfWeekHand.TabIndex = 0
        Me.pictureBoxWatchDayOfWeekHand.TabStop = False
        '
        'tabPageWatchMonthHand
        '
        Me.tabPageWatchMonthHand.Controls.Add(Me.pictureBoxWatchMonthHand)
        Me.tabPageWatchMonthHand.Location = New System.Drawing.Point(4, 21)
        Me.tabPageWatchMonthHand.Name = "tabPageWatchMonthHand"
        Me.tabPageWatchMonthHand.Size = New System.Drawing.Size(256, 247)
        Me.tabPageWatchMonthHand.TabIndex = 4
        Me.tabPageWatchMonthHand.Text = "月針"
        Me.tabPageWatchMonthHand.Visible = False
        '
        'pictureBoxWatchMonthHand
        '
        Me.pictureBoxWatchMonthHand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxWatchMonthHand.Image = CType(resources.GetObject("pictureBoxWatchMonthHand.Image"), System.Drawing.Image)
        Me.pictureBoxWatchMonthHand.Location = New System.Drawing.Point(8, 8)
        Me.pictureBoxWatchMonthHand.Name = "pictureBoxWatchMonthHand"
        Me.pictureBoxWatchMonthHand.Size = New System.Drawing.Size(238, 233)
        Me.pictureBoxWatchMonthHand.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxWatchMonthHand.TabIndex = 1
        Me.pictureBoxWatchMonthHand.TabStop = False
        '
        'tabPageWatchSecondHand
        '
        Me.tabPageWatchSecondHand.Controls.Add(Me.pictureBoxWatchSecondHand)
        Me.tabPageWatchSecondHand.Location = New System.Drawing.Point(4, 21)
        Me.tabPageWatchSecondHand.Name = "tabPageWatchSecondHand"
        Me.tabPageWatchSecondHand.Size = New System.Drawing.Size(256, 247)
        Me.tabPageWatchSecondHand.TabIndex = 1
        Me.tabPageWatchSecondHand.Text = "秒針"
        Me.tabPageWatchSecondHand.Visible = False
        '
        'pictureBoxWatchSecondHand
        '
        Me.pictureBoxWatchSecondHand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxWatchSecondHand.Image = CType(resources.GetObject("pictureBoxWatchSecondHand.Image"), System.Drawing.Image)
        Me.pictureBoxWatchSecondHand.Location = New System.Drawing.Point(8, 8)
        Me.pictureBoxWatchSecondHand.Name = "pictureBoxWatchSecondHand"
        Me.pictureBoxWatchSecondHand.Size = New System.Drawing.Size(238, 233)
        Me.pictureBoxWatchSecondHand.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxWatchSecondHand.TabIndex = 1
        Me.pictureBoxWatchSecondHand.TabStop = False
        '
        'tabPageWatchOthersCatch
        '
        Me.tabPageWatchOthersCatch.Controls.Add(Me.pictureBoxWatchOthersCatch)
        Me.tabPageWatchOthersCatch.Location = New System.Drawing.Point(4, 21)
        Me.tabPageWatchOthersCatch.Name = "tabPageWatchOthersCatch"
        Me.tabPageWatchOthersCatch.Size = New System.Drawing.Size(256, 247)
        Me.tabPageWatchOthersCatch.TabIndex = 2
        Me.tabPageWatchOthersCatch.Text = "下留め金"
        Me.tabPageWatchOthersCatch.Visible = False
        '
        'pictureBoxWatchOthersCatch
        '
        Me.pictureBoxWatchOthersCatch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxWatchOthersCatch.Image = CType(resources.GetObject("pictureBoxWatchOthersCatch.Image"), System.Drawing.Image)
        Me.pictureBoxWatchOthersCatch.Location = New System.Drawing.Point(8, 8)
        Me.pictureBoxWatchOthersCatch.Name = "pictureBoxWatchOthersCatch"
        Me.pictureBoxWatchOthersCatch.Size = New System.Drawing.Size(238, 233)
        Me.pictureBoxWatchOthersCatch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxWatchOthersCatch.TabIndex = 1
        Me.pictureBoxWatchOthersCatch.TabStop = False
        '
        'tabPageWatchHourHand
        '
        Me.tabPageWatchHourHand.Controls.Add(Me.pictureBoxWatchHourHand)
        Me.tabPageWatchHourHand.Location = New System.Drawing.Point(4, 21)
        Me.tabPageWatchHourHand.Name = "tabPageWatchHourHand"
        Me.tabPageWatchHourHand.Size = New System.Drawing.Size(256, 247)
        Me.tabPageWatchHourHand.TabIndex = 3
        Me.tabPageWatchHourHand.Text = "短針(時針)"
        Me.tabPageWatchHourHand.Visible = False
        '
        'pictureBoxWatchHourHand
        '
        Me.pictureBoxWatchHourHand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxWatchHourHand.Image = CType(resources.GetObject("pictureBoxWatchHourHand.Image"), System.Drawing.Image)
        Me.pictureBoxWatchHourHand.Location = New System.Drawing.Point(8, 8)
        Me.pictureBoxWatchHourHand.Name = "pictureBoxWatchHourHand"
        Me.pictureBoxWatchHourHand.Size = New System.Drawing.Size(238, 233)
        Me.pictureBoxWatchHourHand.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxWatchHourHand.TabIndex = 1
        Me.pictureBoxWatchHourHand.TabStop = False
        '
        'tabPageWatchMinuteHand
        '
        Me.tabPageWatchMinuteHand.Controls.Add(Me.pictureBoxWatchMinuteHand)
        Me.tabPageWatchMinuteHand.Location = New System.Drawing.Point(4, 21)
        Me.tabPageWatchMinuteHand.Name = "tabPageWatchMinuteHand"
        Me.tabPageWatchMinuteHand.Size = New System.Drawing.Size(256, 247)
        Me.tabPageWatchMinuteHand.TabIndex = 5
        Me.tabPageWatchMinuteHand.Text = "長針(分針)"
        Me.tabPageWatchMinuteHand.Visible = False
        '
        'pictureBoxWatchMinuteHand
        '
        Me.pictureBoxWatchMinuteHand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxWatchMinuteHand.Image = CType(resources.GetObject("pictureBoxWatchMinuteHand.Image"), System.Drawing.Image)
        Me.pictureBoxWatchMinuteHand.Location = New System.Drawing.Point(8, 8)
        Me.pictureBoxWatchMinuteHand.Name = "pictureBoxWatchMinuteHand"
        Me.pictureBoxWatchMinuteHand.Size = New System.Drawing.Size(238, 233)
        Me.pictureBoxWatchMinuteHand.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxWatchMinuteHand.TabIndex = 1
        Me.pictureBoxWatchMinuteHand.TabStop = False
        '
        'tabPageWatchWatchCatch
        '
        Me.tabPageWatchWatchCatch.Controls.Add(Me.pictureBoxWatchWatchCatch)
        Me.tabPageWatchWatchCatch.Location = New System.Drawing.Point(4, 21)
        Me.tabPageWatchWatchCatch.Name = "tabPageWatchWatchCatch"
        Me.tabPageWatchWatchCatch.Size = New System.Drawing.Size(256, 247)
        Me.tabPageWatchWatchCatch.TabIndex = 6
        Me.tabPageWatchWatchCatch.Text = "上留め金"
        Me.tabPageWatchWatchCatch.Visible = False
        '
        'pictureBoxWatchWatchCatch
        '
        Me.pictureBoxWatchWatchCatch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxWatchWatchCatch.Image = CType(resources.GetObject("pictureBoxWatchWatchCatch.Image"), System.Drawing.Image)
        Me.pictureBoxWatchWatchCatch.Location = New System.Drawing.Point(8, 8)
        Me.pictureBoxWatchWatchCatch.Name = "pictureBoxWatchWatchCatch"
        Me.pictureBoxWatchWatchCatch.Size = New System.Drawing.Size(238, 233)
        Me.pictureBoxWatchWatchCatch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxWatchWatchCatch.TabIndex = 1
        Me.pictureBoxWatchWatchCatch.TabStop = False
        '
        'pictureBoxWatchBase
        '
        Me.pictureBoxWatchBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxWatchBase.Image = CType(resources.GetObject("pictureBoxWatchBase.Image"), System.Drawing.Image)
        Me.pictureBoxWatchBase.Location = New System.Drawing.Point(24, 296)
        Me.pictureBoxWatchBase.Name = "pictureBoxWatchBase"
        Me.pictureBoxWatchBase.Size = New System.Drawing.Size(238, 233)
        Me.pictureBoxWatchBase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxWatchBase.TabIndex = 2
        Me.pictureBoxWatchBase.TabStop = False
        '
        'freeShapeGaugeWatchBase
        '
        Me.freeShapeGaugeWatchBase.Controls.Add(Me.freeShapeGaugeWatchDay10)
        Me.freeShapeGaugeWatchBase.Image = CType(resources.GetObject("freeShapeGaugeWatchBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeWatchBase.Location = New System.Drawing.Point(520, 24)
        Me.freeShapeGaugeWatchBase.Name = "freeShapeGaugeWatchBase"
        Me.freeShapeGaugeWatchBase.Size = New System.Drawing.Size(238, 233)
        Me.freeShapeGaugeWatchBase.TabIndex = 0
        Me.freeShapeGaugeWatchBase.ZyxCode = CType(48465283, Long)
        Me.freeShapeGaugeWatchBase.ZyxData = CType(632490055804457952, Long)
        '
        'freeShapeGaugeWatchDay10
        '
        Me.freeShapeGaugeWatchDay10.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeWatchDay10.Controls.Add(Me.freeShapeGaugeWatchDay1)
        Me.freeShapeGaugeWatchDay10.Image = CType(resources.GetObject("freeShapeGaugeWatchDay10.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeWatchDay10.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeWatchDay10.Name = "freeShapeGaugeWatchDay10"
        Me.freeShapeGaugeWatchDay10.Size = New System.Drawing.Size(238, 233)
        Me.freeShapeGaugeWatchDay10.TabIndex = 1
        Me.freeShapeGaugeWatchDay10.ZyxCode = CType(48465283, Long)
        Me.freeShapeGaugeWatchDay10.ZyxData = CType(632490055804457952, Long)
        '
        'freeShapeGaugeWatchDay1
        '
        Me.freeShapeGaugeWatchDay1.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeWatchDay1.Controls.Add(Me.freeShapeGaugeWatchDayHand)
        Me.freeShapeGaugeWatchDay1.Image = CType(resources.GetObject("freeShapeGaugeWatchDay1.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeWatchDay1.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeWatchDay1.Name = "freeShapeGaugeWatchDay1"
        Me.freeShapeGaugeWatchDay1.Size = New System.Drawing.Size(238, 233)
        Me.freeShapeGaugeWatchDay1.TabIndex = 2
        Me.freeShapeGaugeWatchDay1.ZyxCode = CType(48465283, Long)
        Me.freeShapeGaugeWatchDay1.ZyxData = CType(632490055804457952, Long)
        '
        'freeShapeGaugeWatchDayHand
        '
        Me.freeShapeGaugeWatchDayHand.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeWatchDayHand.Controls.Add(Me.freeShapeGaugeWatchMonthHand)
        Me.freeShapeGaugeWatchDayHand.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Needle
        Me.freeShapeGaugeWatchDayHand.Image = CType(resources.GetObject("freeShapeGaugeWatchDayHand.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeWatchDayHand.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeWatchDayHand.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.freeShapeGaugeWatchDayHand.Name = "freeShapeGaugeWatchDayHand"
        Me.freeShapeGaugeWatchDayHand.Pivot = New System.Drawing.Point(117, 81)
        Me.freeShapeGaugeWatchDayHand.ScreenMaximum = 360.0!
        Me.freeShapeGaugeWatchDayHand.Size = New System.Drawing.Size(238, 233)
        Me.freeShapeGaugeWatchDayHand.TabIndex = 3
        Me.freeShapeGaugeWatchDayHand.ZyxCode = CType(48465283, Long)
        Me.freeShapeGaugeWatchDayHand.ZyxData = CType(632490055804457952, Long)
        '
        'freeShapeGaugeWatchMonthHand
        '
        Me.freeShapeGaugeWatchMonthHand.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeWatchMonthHand.Controls.Add(Me.freeShapeGaugeWatchSecondHand)
        Me.freeShapeGaugeWatchMonthHand.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Needle
        Me.freeShapeGaugeWatchMonthHand.Image = CType(resources.GetObject("freeShapeGaugeWatchMonthHand.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeWatchMonthHand.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeWatchMonthHand.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.freeShapeGaugeWatchMonthHand.Name = "freeShapeGaugeWatchMonthHand"
        Me.freeShapeGaugeWatchMonthHand.Pivot = New System.Drawing.Point(83, 147)
        Me.freeShapeGaugeWatchMonthHand.ScreenMaximum = 360.0!
        Me.freeShapeGaugeWatchMonthHand.Size = New System.Drawing.Size(238, 233)
        Me.freeShapeGaugeWatchMonthHand.TabIndex = 4
        Me.freeShapeGaugeWatchMonthHand.ZyxCode = CType(48465283, Long)
        Me.freeShapeGaugeWatchMonthHand.ZyxData = CType(632490055804457952, Long)
        '
        'freeShapeGaugeWatchSecondHand
        '
        Me.freeShapeGaugeWatchSecondHand.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeWatchSecondHand.Controls.Add(Me.freeShapeGaugeWatchOthersCatch)
        Me.freeShapeGaugeWatchSecondHand.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Needle
        Me.freeShapeGaugeWatchSecondHand.Image = CType(resources.GetObject("freeShapeGaugeWatchSecondHand.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeWatchSecondHand.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeWatchSecondHand.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.freeShapeGaugeWatchSecondHand.Name = "freeShapeGaugeWatchSecondHand"
        Me.freeShapeGaugeWatchSecondHand.Pivot = New System.Drawing.Point(152, 147)
        Me.freeShapeGaugeWatchSecondHand.ScreenMaximum = 360.0!
        Me.freeShapeGaugeWatchSecondHand.Size = New System.Drawing.Size(238, 233)
        Me.freeShapeGaugeWatchSecondHand.TabIndex = 5
        Me.freeShapeGaugeWatchSecondHand.ZyxCode = CType(48465283, Long)
        Me.freeShapeGaugeWatchSecondHand.ZyxData = CType(632490055804457952, Long)
        '
        'freeShapeGaugeWatchOthersCatch
        '
        Me.freeShapeGaugeWatchOthersCatch.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeWatchOthersCatch.Controls.Add(Me.freeShapeGaugeWatchHourHand)
        Me.freeShapeGaugeWatchOthersCatch.Image = CType(resources.GetObject("freeShapeGaugeWatchOthersCatch.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeWatchOthersCatch.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeWatchOthersCatch.Name = "freeShapeGaugeWatchOthersCatch"
        Me.freeShapeGaugeWatchOthersCatch.Size = New System.Drawing.Size(238, 233)
        Me.freeShapeGaugeWatchOthersCatch.TabIndex = 6
        Me.freeShapeGaugeWatchOthersCatch.ZyxCode = CType(48465283, Long)
        Me.freeShapeGaugeWatchOthersCatch.ZyxData = CType(632490055804457952, Long)
        '
        'freeShapeGaugeWatchHourHand
        '
        Me.freeShapeGaugeWatchHourHand.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeWatchHourHand.Controls.Add(Me.freeShapeGaugeWatchMinuteHand)
        Me.freeShapeGaugeWatchHourHand.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Needle
        Me.freeShapeGaugeWatchHourHand.Image = CType(resources.GetObject("freeShapeGaugeWatchHourHand.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeWatchHourHand.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeWatchHourHand.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.freeShapeGaugeWatchHourHand.Name = "freeShapeGaugeWatchHourHand"
        Me.freeShapeGaugeWatchHourHand.Pivot = New System.Drawing.Point(117, 116)
        Me.freeShapeGaugeWatchHourHand.Resolution = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.freeShapeGaugeWatchHourHand.ScreenMaximum = 360.0!
        Me.freeShapeGaugeWatchHourHand.Size = New System.Drawing.Size(238, 233)
        Me.freeShapeGaugeWatchHourHand.TabIndex = 7
        Me.freeShapeGaugeWatchHourHand.ZyxCode = CType(48465283, Long)
        Me.freeShapeGaugeWatchHourHand.ZyxData = CType(632490055804457952, Long)
        '
        'freeShapeGaugeWatchMinuteHand
        '
        Me.freeShapeGaugeWatchMinuteHand.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeWatchMinuteHand.Controls.Add(Me.freeShapeGaugeWatchWatchCatch)
        Me.freeShapeGaugeWatchMinuteHand.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Needle
        Me.freeShapeGaugeWatchMinuteHand.Image = CType(resources.GetObject("freeShapeGaugeWatchMinuteHand.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeWatchMinuteHand.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeWatchMinuteHand.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.freeShapeGaugeWatchMinuteHand.Name = "freeShapeGaugeWatchMinuteHand"
        Me.freeShapeGaugeWatchMinuteHand.Pivot = New System.Drawing.Point(117, 116)
        Me.freeShapeGaugeWatchMinuteHand.Resolution = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.freeShapeGaugeWatchMinuteHand.ScreenMaximum = 360.0!
        Me.freeShapeGaugeWatchMinuteHand.Size = New System.Drawing.Size(238, 233)
        Me.freeShapeGaugeWatchMinuteHand.TabIndex = 8
        Me.freeShapeGaugeWatchMinuteHand.ZyxCode = CType(48465283, Long)
        Me.freeShapeGaugeWatchMinuteHand.ZyxData = CType(632490055804457952, Long)
        '
        'freeShapeGaugeWatchWatchCatch
        '
        Me.freeShapeGaugeWatchWatchCatch.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeWatchWatchCatch.Image = CType(resources.GetObject("freeShapeGaugeWatchWatchCatch.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeWatchWatchCatch.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeWatchWatchCatch.Name = "freeShapeGaugeWatchWatchCatch"
        Me.freeShapeGaugeWatchWatchCatch.Size = New System.Drawing.Size(238, 233)
        Me.freeShapeGaugeWatchWatchCatch.TabIndex = 9
        Me.freeShapeGaugeWatchWatchCatch.ZyxCode = CType(48465283, Long)
        Me.freeShapeGaugeWatchWatchCatch.ZyxData = CType(632490055804457952, Long)
        '
        'tabPageThermometer
        '
        Me.tabPageThermometer.Controls.Add(Me.freeShapeGaugeThermometerBase)
        Me.tabPageThermometer.Controls.Add(Me.pictureBoxThermometerFrame)
        Me.tabPageThermometer.Controls.Add(Me.pictureBoxThermometerGaugeOff)
        Me.tabPageThermometer.Controls.Add(Me.pictureBoxThermometerBase)
        Me.tabPageThermometer.Controls.Add(Me.numericUpDownThermometer)
        Me.tabPageThermometer.Location = New System.Drawing.Point(4, 21)
        Me.tabPageThermometer.Name = "tabPageThermometer"
        Me.tabPageThermometer.Size = New System.Drawing.Size(784, 543)
        Me.tabPageThermometer.TabIndex = 6
        Me.tabPageThermometer.Text = "Thermometer"
        Me.tabPageThermometer.Visible = False
        '
        'freeShapeGaugeThermometerBase
        '
        Me.freeShapeGaugeThermometerBase.Controls.Add(Me.freeShapeGaugeThermometerGaugeOff)
        Me.freeShapeGaugeThermometerBase.Image = CType(resources.GetObject("freeShapeGaugeThermometerBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeThermometerBase.Location = New System.Drawing.Point(512, 16)
        Me.freeShapeGaugeThermometerBase.Name = "freeShapeGaugeThermometerBase"
        Me.freeShapeGaugeThermometerBase.Size = New System.Drawing.Size(110, 303)
        Me.freeShapeGaugeThermometerBase.TabIndex = 12
        Me.freeShapeGaugeThermometerBase.ZyxCode = CType(1688806, Long)
        Me.freeShapeGaugeThermometerBase.ZyxData = CType(632490046648592464, Long)
        '
        'freeShapeGaugeThermometerGaugeOff
        '
        Me.freeShapeGaugeThermometerGaugeOff.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeThermometerGaugeOff.Controls.Add(Me.freeShapeGaugeThermometerFrame)
        Me.freeShapeGaugeThermometerGaugeOff.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Linear
        Me.freeShapeGaugeThermometerGaugeOff.Image = CType(resources.GetObject("freeShapeGaugeThermometerGaugeOff.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeThermometerGaugeOff.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeThermometerGaugeOff.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.freeShapeGaugeThermometerGaugeOff.Name = "freeShapeGaugeThermometerGaugeOff"
        Me.freeShapeGaugeThermometerGaugeOff.ScreenMaximum = 200.0!
        Me.freeShapeGaugeThermometerGaugeOff.Size = New System.Drawing.Size(110, 303)
        Me.freeShapeGaugeThermometerGaugeOff.TabIndex = 1
        Me.freeShapeGaugeThermometerGaugeOff.ZyxCode = CType(1688806, Long)
        Me.freeShapeGaugeThermometerGaugeOff.ZyxData = CType(632490046648592464, Long)
        '
        'freeShapeGaugeThermometerFrame
        '
        Me.freeShapeGaugeThermometerFrame.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeThermometerFrame.Image = CType(resources.GetObject("freeShapeGaugeThermometerFrame.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeThermometerFrame.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeThermometerFrame.Name = "freeShapeGaugeThermometerFrame"
        Me.freeShapeGaugeThermometerFrame.Size = New System.Drawing.Size(110, 303)
        Me.freeShapeGaugeThermometerFrame.TabIndex = 2
        Me.freeShapeGaugeThermometerFrame.ZyxCode = CType(1688806, Long)
        Me.freeShapeGaugeThermometerFrame.ZyxData = CType(632490046648592464, Long)
        '
        'pictureBoxThermometerFrame
        '
        Me.pictureBoxThermometerFrame.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxThermometerFrame.Image = CType(resources.GetObject("pictureBoxThermometerFrame.Image"), System.Drawing.Image)
        Me.pictureBoxThermometerFrame.Location = New System.Drawing.Point(272, 16)
        Me.pictureBoxThermometerFrame.Name = "pictureBoxThermometerFrame"
        Me.pictureBoxThermometerFrame.Size = New System.Drawing.Size(110, 303)
        Me.pictureBoxThermometerFrame.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxThermometerFrame.TabIndex = 11
        Me.pictureBoxThermometerFrame.TabStop = False
        '
        'pictureBoxThermometerGaugeOff
        '
        Me.pictureBoxThermometerGaugeOff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxThermometerGaugeOff.Image = CType(resources.GetObject("pictureBoxThermometerGaugeOff.Image"), System.Drawing.Image)
        Me.pictureBoxThermometerGaugeOff.Location = New System.Drawing.Point(144, 16)
        Me.pictureBoxThermometerGaugeOff.Name = "pictureBoxThermometerGaugeOff"
        Me.pictureBoxThermometerGaugeOff.Size = New System.Drawing.Size(110, 303)
        Me.pictureBoxThermometerGaugeOff.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxThermometerGaugeOff.TabIndex = 10
        Me.pictureBoxThermometerGaugeOff.TabStop = False
        '
        'pictureBoxThermometerBase
        '
        Me.pictureBoxThermometerBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxThermometerBase.Image = CType(resources.GetObject("pictureBoxThermometerBase.Image"), System.Drawing.Image)
        Me.pictureBoxThermometerBase.Location = New System.Drawing.Point(16, 16)
        Me.pictureBoxThermometerBase.Name = "pictureBoxThermometerBase"
        Me.pictureBoxThermometerBase.Size = New System.Drawing.Size(110, 303)
        Me.pictureBoxThermometerBase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxThermometerBase.TabIndex = 9
        Me.pictureBoxThermometerBase.TabStop = False
        '
        'numericUpDownThermometer
        '
        Me.numericUpDownThermometer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericUpDownThermometer.Location = New System.Drawing.Point(552, 328)
        Me.numericUpDownThermometer.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.numericUpDownThermometer.Name = "numericUpDownThermometer"
        Me.numericUpDownThermometer.Size = New System.Drawing.Size(48, 23)
        Me.numericUpDownThermometer.TabIndex = 8
        Me.numericUpDownThermometer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tabPageSemicircle
        '
        Me.tabPageSemicircle.Controls.Add(Me.pictureBoxSemicircleFrame)
        Me.tabPageSemicircle.Controls.Add(Me.pictureBoxSemicircleGaugeOff)
        Me.tabPageSemicircle.Controls.Add(Me.pictureBoxSemicircleBase)
        Me.tabPageSemicircle.Controls.Add(Me.numericUpDownSemicircle)
        Me.tabPageSemicircle.Controls.Add(Me.freeShapeGaugeSemicircleBase)
        Me.tabPageSemicircle.Location = New System.Drawing.Point(4, 21)
        Me.tabPageSemicircle.Name = "tabPageSemicircle"
        Me.tabPageSemicircle.Size = New System.Drawing.Size(784, 543)
        Me.tabPageSemicircle.TabIndex = 7
        Me.tabPageSemicircle.Text = "Semicircle"
        Me.tabPageSemicircle.Visible = False
        '
        'pictureBoxSemicircleFrame
        '
        Me.pictureBoxSemicircleFrame.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxSemicircleFrame.Image = CType(resources.GetObject("pictureBoxSemicircleFrame.Image"), System.Drawing.Image)
        Me.pictureBoxSemicircleFrame.Location = New System.Drawing.Point(8, 40)
        Me.pictureBoxSemicircleFrame.Name = "pictureBoxSemicircleFrame"
        Me.pictureBoxSemicircleFrame.Size = New System.Drawing.Size(242, 161)
        Me.pictureBoxSemicircleFrame.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSemicircleFrame.TabIndex = 14
        Me.pictureBoxSemicircleFrame.TabStop = False
        '
        'pictureBoxSemicircleGaugeOff
        '
        Me.pictureBoxSemicircleGaugeOff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxSemicircleGaugeOff.Image = CType(resources.GetObject("pictureBoxSemicircleGaugeOff.Image"), System.Drawing.Image)
        Me.pictureBoxSemicircleGaugeOff.Location = New System.Drawing.Point(8, 208)
        Me.pictureBoxSemicircleGaugeOff.Name = "pictureBoxSemicircleGaugeOff"
        Me.pictureBoxSemicircleGaugeOff.Size = New System.Drawing.Size(242, 161)
        Me.pictureBoxSemicircleGaugeOff.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSemicircleGaugeOff.TabIndex = 13
        Me.pictureBoxSemicircleGaugeOff.TabStop = False
        '
        'pictureBoxSemicircleBase
        '
        Me.pictureBoxSemicircleBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxSemicircleBase.Image = CType(resources.GetObject("pictureBoxSemicircleBase.Image"), System.Drawing.Image)
        Me.pictureBoxSemicircleBase.Location = New System.Drawing.Point(8, 376)
        Me.pictureBoxSemicircleBase.Name = "pictureBoxSemicircleBase"
        Me.pictureBoxSemicircleBase.Size = New System.Drawing.Size(242, 161)
        Me.pictureBoxSemicircleBase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxSemicircleBase.TabIndex = 12
        Me.pictureBoxSemicircleBase.TabStop = False
        '
        'numericUpDownSemicircle
        '
        Me.numericUpDownSemicircle.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericUpDownSemicircle.Location = New System.Drawing.Point(496, 216)
        Me.numericUpDownSemicircle.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.numericUpDownSemicircle.Name = "numericUpDownSemicircle"
        Me.numericUpDownSemicircle.Size = New System.Drawing.Size(48, 23)
        Me.numericUpDownSemicircle.TabIndex = 9
        Me.numericUpDownSemicircle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'freeShapeGaugeSemicircleBase
        '
        Me.freeShapeGaugeSemicircleBase.Controls.Add(Me.freeShapeGaugeSemicircleGaugeOff)
        Me.freeShapeGaugeSemicircleBase.Image = CType(resources.GetObject("freeShapeGaugeSemicircleBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeSemicircleBase.Location = New System.Drawing.Point(392, 40)
        Me.freeShapeGaugeSemicircleBase.Name = "freeShapeGaugeSemicircleBase"
        Me.freeShapeGaugeSemicircleBase.Size = New System.Drawing.Size(242, 161)
        Me.freeShapeGaugeSemicircleBase.TabIndex = 0
        Me.freeShapeGaugeSemicircleBase.ZyxCode = CType(135465128, Long)
        Me.freeShapeGaugeSemicircleBase.ZyxData = CType(632490046918580688, Long)
        '
        'freeShapeGaugeSemicircleGaugeOff
        '
        Me.freeShapeGaugeSemicircleGaugeOff.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeSemicircleGaugeOff.Controls.Add(Me.freeShapeGaugeSemicircleFrame)
        Me.freeShapeGaugeSemicircleGaugeOff.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Needle
        Me.freeShapeGaugeSemicircleGaugeOff.Image = CType(resources.GetObject("freeShapeGaugeSemicircleGaugeOff.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeSemicircleGaugeOff.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeSemicircleGaugeOff.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.freeShapeGaugeSemicircleGaugeOff.Name = "freeShapeGaugeSemicircleGaugeOff"
        Me.freeShapeGaugeSemicircleGaugeOff.Pivot = New System.Drawing.Point(120, 126)
        Me.freeShapeGaugeSemicircleGaugeOff.ScreenMaximum = 180.0!
        Me.freeShapeGaugeSemicircleGaugeOff.Size = New System.Drawing.Size(242, 161)
        Me.freeShapeGaugeSemicircleGaugeOff.TabIndex = 1
        Me.freeShapeGaugeSemicircleGaugeOff.ZyxCode = CType(135465128, Long)
        Me.freeShapeGaugeSemicircleGaugeOff.ZyxData = CType(632490046918580688, Long)
        '
        'freeShapeGaugeSemicircleFrame
        '
        Me.freeShapeGaugeSemicircleFrame.Image = CType(resources.GetObject("freeShapeGaugeSemicircleFrame.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeSemicircleFrame.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeSemicircleFrame.Name = "freeShapeGaugeSemicircleFrame"
        Me.freeShapeGaugeSemicircleFrame.Size = New System.Drawing.Size(242, 161)
        Me.freeShapeGaugeSemicircleFrame.TabIndex = 1
        Me.freeShapeGaugeSemicircleFrame.ZyxCode = CType(135465128, Long)
        Me.freeShapeGaugeSemicircleFrame.ZyxData = CType(632490046918580688, Long)
        '
        'timer1
        '
        Me.timer1.Enabled = True
        Me.timer1.Interval = 1000
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(792, 567)
        Me.Controls.Add(Me.tabControl1)
        Me.Name = "Form1"
        Me.Text = "FreeShapeGauge Extra"
        Me.tabControl1.ResumeLayout(False)
        Me.tabPageOldFashion.ResumeLayout(False)
        CType(Me.numericUpDownOldFasionPointer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.freeShapeGaugeOldFasionBase.ResumeLayout(False)
        Me.freeShapeGaugeOldFasionPointer.ResumeLayout(False)
        Me.tabPageDouble.ResumeLayout(False)
        Me.freeShapeGaugeDoubleBase.ResumeLayout(False)
        Me.freeShapeGaugeDoubleLeftPointer.ResumeLayout(False)
        Me.freeShapeGaugeDoubleRightPointer.ResumeLayout(False)
        CType(Me.numericUpDownDoubleRightPointer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericUpDownDoubleLeftPointer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPageTriple.ResumeLayout(False)
        Me.freeShapeGaugeTripleBase.ResumeLayout(False)
        Me.freeShapeGaugeTripleLowerPointer.ResumeLayout(False)
        Me.freeShapeGaugeTripleLeftPointer.ResumeLayout(False)
        Me.freeShapeGaugeTripleRightPointer.ResumeLayout(False)
        CType(Me.numericUpDownTripleLowerPointer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericUpDownTripleRightPointer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericUpDownTripleLeftPointer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPageCross.ResumeLayout(False)
        Me.tabControlCrossPointer.ResumeLayout(False)
        Me.tabPageCrossYellowPointer.ResumeLayout(False)
        Me.tabPageCrossGreenPointer.ResumeLayout(False)
        CType(Me.numericUpDownCrossYellowPointer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericUpDownCrossGreenPointer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.freeShapeGaugeCrossBase.ResumeLayout(False)
        Me.freeShapeGaugeCrossGreenPointer.ResumeLayout(False)
        Me.freeShapeGaugeCrossYellowPointer.ResumeLayout(False)
        Me.tabControlCrossBase.ResumeLayout(False)
        Me.tabPageCrossBaseA.ResumeLayout(False)
        Me.tabPageCrossBaseB.ResumeLayout(False)
        Me.tabPageRotary.ResumeLayout(False)
        Me.freeShapeGaugeRotaryBase.ResumeLayout(False)
        Me.tabControlRotaryPointer.ResumeLayout(False)
        Me.tabPageRotaryPointer30.ResumeLayout(False)
        Me.tabPageRotaryPointer60.ResumeLayout(False)
        Me.tabPageRotaryPointer90.ResumeLayout(False)
        Me.tabPageRotaryPointer120.ResumeLayout(False)
        Me.tabPageRotaryPointer150.ResumeLayout(False)
        Me.tabPageWatch.ResumeLayout(False)
        Me.tabControlWatch1.ResumeLayout(False)
        Me.tabPageWatchDay__.ResumeLayout(False)
        Me.tabPageWatchDay1_.ResumeLayout(False)
        Me.tabPageWatchDay2_.ResumeLayout(False)
        Me.tabPageWatchDay3_.ResumeLayout(False)
        Me.tabPageWatchDay_0.ResumeLayout(False)
        Me.tabPageWatchDay_1.ResumeLayout(False)
        Me.tabPageWatchDay_2.ResumeLayout(False)
        Me.tabPageWatchDay_3.ResumeLayout(False)
        Me.tabPageWatchDay_4.ResumeLayout(False)
        Me.tabPageWatchDay_5.ResumeLayout(False)
        Me.tabPageWatchDay_6.ResumeLayout(False)
        Me.tabPageWatchDay_7.ResumeLayout(False)
        Me.tabPageWatchDay_8.ResumeLayout(False)
        Me.tabPageWatchDay_9.ResumeLayout(False)
        Me.tabControlWatch2.ResumeLayout(False)
        Me.tabPageWatchDayOfWeekHand.ResumeLayout(False)
        Me.tabPageWatchMonthHand.ResumeLayout(False)
        Me.tabPageWatchSecondHand.ResumeLayout(False)
        Me.tabPageWatchOthersCatch.ResumeLayout(False)
        Me.tabPageWatchHourHand.ResumeLayout(False)
        Me.tabPageWatchMinuteHand.ResumeLayout(False)
        Me.tabPageWatchWatchCatch.ResumeLayout(False)
        Me.freeShapeGaugeWatchBase.ResumeLayout(False)
        Me.freeShapeGaugeWatchDay10.ResumeLayout(False)
        Me.freeShapeGaugeWatchDay1.ResumeLayout(False)
        Me.freeShapeGaugeWatchDayHand.ResumeLayout(False)
        Me.freeShapeGaugeWatchMonthHand.ResumeLayout(False)
        Me.freeShapeGaugeWatchSecondHand.ResumeLayout(False)
        Me.freeShapeGaugeWatchOthersCatch.ResumeLayout(False)
        Me.freeShapeGaugeWatchHourHand.ResumeLayout(False)
        Me.freeShapeGaugeWatchMinuteHand.ResumeLayout(False)
        Me.tabPageThermometer.ResumeLayout(False)
        Me.freeShapeGaugeThermometerBase.ResumeLayout(False)
        Me.freeShapeGaugeThermometerGaugeOff.ResumeLayout(False)
        CType(Me.numericUpDownThermometer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPageSemicircle.ResumeLayout(False)
        CType(Me.numericUpDownSemicircle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.freeShapeGaugeSemicircleBase.ResumeLayout(False)
        Me.freeShapeGaugeSemicircleGaugeOff.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
