Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成された定数です。"
#End Region

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.labelResolution2 = New System.Windows.Forms.Label()
        Me.comboBoxResolution = New System.Windows.Forms.ComboBox()
        Me.labelResolution = New System.Windows.Forms.Label()
        Me.labelBiaxial = New System.Windows.Forms.Label()
        Me.labelFitRegionToImage = New System.Windows.Forms.Label()
        Me.numericUpDownForDualRight = New System.Windows.Forms.NumericUpDown()
        Me.numericUpDownForDualLeft = New System.Windows.Forms.NumericUpDown()
        Me.freeShapeGaugeDualBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeDualLeftHand = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeDualRightHand = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeDualAxes = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeDualGlass = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.checkBoxBiaxial = New System.Windows.Forms.CheckBox()
        Me.freeShapeGaugeHorizontalSliderBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeSliderForHorizontal = New Comrade.FreeShapeGauge.FreeShapeSlider()
        Me.freeShapeGaugeClockBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeClockSecond = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeClockHour = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeClockMinute = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeClockGlass = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeCircularBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeCircularPointer = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeHorizontalBBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeHorizontalBPointer = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeHorizontalBCover = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.labelForHorizontalBPointerValue = New System.Windows.Forms.Label()
        Me.labelForHorizontalB = New System.Windows.Forms.Label()
        Me.checkBoxFitRegionToImage = New System.Windows.Forms.CheckBox()
        Me.freeShapeGaugeJogDialBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.labelForJogDialTurnAngle = New System.Windows.Forms.Label()
        Me.labelForJogDialValue = New System.Windows.Forms.Label()
        Me.freeShapeJogDial = New Comrade.FreeShapeGauge.FreeShapeJogDial()
        Me.freeShapeGaugeDialBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.labelForDial = New System.Windows.Forms.Label()
        Me.freeShapeDial = New Comrade.FreeShapeGauge.FreeShapeDial()
        Me.freeShapeSliderForVertical = New Comrade.FreeShapeGauge.FreeShapeSlider()
        Me.freeShapeGaugeVerticalBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeVerticalPointer = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeVerticalFrame = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.labelForVerticalPointerValue = New System.Windows.Forms.Label()
        Me.freeShapeGaugeHorizontalABase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeHorizontalAPointer = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeHorizontalACover = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.labelForHorizontalAPointerValue = New System.Windows.Forms.Label()
        Me.labelForHorizontalA = New System.Windows.Forms.Label()
        Me.freeShapeGaugeSemiCircularBase = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeSemiCircularPointer = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeSemiCircularGlass = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeGaugeSemiCircularFrame = New Comrade.FreeShapeGauge.FreeShapeGauge()
        Me.freeShapeSliderForSemiCircular = New Comrade.FreeShapeGauge.FreeShapeSlider()
        Me.numericUpDownForCircular = New System.Windows.Forms.NumericUpDown()
        Me.timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.checkBoxEnabled = New System.Windows.Forms.CheckBox()
        Me.panel1.SuspendLayout()
        CType(Me.numericUpDownForDualRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericUpDownForDualLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.freeShapeGaugeDualBase.SuspendLayout()
        Me.freeShapeGaugeDualLeftHand.SuspendLayout()
        Me.freeShapeGaugeDualRightHand.SuspendLayout()
        Me.freeShapeGaugeDualAxes.SuspendLayout()
        Me.freeShapeGaugeHorizontalSliderBase.SuspendLayout()
        Me.freeShapeGaugeClockBase.SuspendLayout()
        Me.freeShapeGaugeClockSecond.SuspendLayout()
        Me.freeShapeGaugeClockHour.SuspendLayout()
        Me.freeShapeGaugeClockMinute.SuspendLayout()
        Me.freeShapeGaugeCircularBase.SuspendLayout()
        Me.freeShapeGaugeHorizontalBBase.SuspendLayout()
        Me.freeShapeGaugeHorizontalBPointer.SuspendLayout()
        Me.freeShapeGaugeHorizontalBCover.SuspendLayout()
        Me.freeShapeGaugeJogDialBase.SuspendLayout()
        Me.freeShapeGaugeDialBase.SuspendLayout()
        Me.freeShapeGaugeVerticalBase.SuspendLayout()
        Me.freeShapeGaugeVerticalPointer.SuspendLayout()
        Me.freeShapeGaugeVerticalFrame.SuspendLayout()
        Me.freeShapeGaugeHorizontalABase.SuspendLayout()
        Me.freeShapeGaugeHorizontalAPointer.SuspendLayout()
        Me.freeShapeGaugeHorizontalACover.SuspendLayout()
        Me.freeShapeGaugeSemiCircularBase.SuspendLayout()
        Me.freeShapeGaugeSemiCircularPointer.SuspendLayout()
        Me.freeShapeGaugeSemiCircularGlass.SuspendLayout()
        CType(Me.numericUpDownForCircular, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panel1
        '
        Me.panel1.Controls.Add(Me.labelResolution2)
        Me.panel1.Controls.Add(Me.comboBoxResolution)
        Me.panel1.Controls.Add(Me.labelResolution)
        Me.panel1.Controls.Add(Me.labelBiaxial)
        Me.panel1.Controls.Add(Me.labelFitRegionToImage)
        Me.panel1.Controls.Add(Me.numericUpDownForDualRight)
        Me.panel1.Controls.Add(Me.numericUpDownForDualLeft)
        Me.panel1.Controls.Add(Me.freeShapeGaugeDualBase)
        Me.panel1.Controls.Add(Me.checkBoxBiaxial)
        Me.panel1.Controls.Add(Me.freeShapeGaugeHorizontalSliderBase)
        Me.panel1.Controls.Add(Me.freeShapeGaugeClockBase)
        Me.panel1.Controls.Add(Me.freeShapeGaugeCircularBase)
        Me.panel1.Controls.Add(Me.freeShapeGaugeHorizontalBBase)
        Me.panel1.Controls.Add(Me.checkBoxFitRegionToImage)
        Me.panel1.Controls.Add(Me.freeShapeGaugeJogDialBase)
        Me.panel1.Controls.Add(Me.freeShapeGaugeDialBase)
        Me.panel1.Controls.Add(Me.freeShapeSliderForVertical)
        Me.panel1.Controls.Add(Me.freeShapeGaugeVerticalBase)
        Me.panel1.Controls.Add(Me.freeShapeGaugeHorizontalABase)
        Me.panel1.Controls.Add(Me.freeShapeGaugeSemiCircularBase)
        Me.panel1.Controls.Add(Me.freeShapeSliderForSemiCircular)
        Me.panel1.Controls.Add(Me.numericUpDownForCircular)
        Me.panel1.Location = New System.Drawing.Point(1, 0)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(864, 568)
        Me.panel1.TabIndex = 8
        '
        'labelResolution2
        '
        Me.labelResolution2.AutoSize = True
        Me.labelResolution2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelResolution2.ForeColor = System.Drawing.Color.Blue
        Me.labelResolution2.Location = New System.Drawing.Point(200, 184)
        Me.labelResolution2.Name = "labelResolution2"
        Me.labelResolution2.Size = New System.Drawing.Size(124, 15)
        Me.labelResolution2.TabIndex = 40
        Me.labelResolution2.Text = "(Resolution/Increment)"
        '
        'comboBoxResolution
        '
        Me.comboBoxResolution.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxResolution.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.comboBoxResolution.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "10", "12", "15", "20", "30"})
        Me.comboBoxResolution.Location = New System.Drawing.Point(240, 200)
        Me.comboBoxResolution.MaxDropDownItems = 11
        Me.comboBoxResolution.Name = "comboBoxResolution"
        Me.comboBoxResolution.Size = New System.Drawing.Size(48, 24)
        Me.comboBoxResolution.TabIndex = 39
        '
        'labelResolution
        '
        Me.labelResolution.AutoSize = True
        Me.labelResolution.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelResolution.ForeColor = System.Drawing.Color.Blue
        Me.labelResolution.Location = New System.Drawing.Point(224, 168)
        Me.labelResolution.Name = "labelResolution"
        Me.labelResolution.Size = New System.Drawing.Size(77, 15)
        Me.labelResolution.TabIndex = 38
        Me.labelResolution.Text = "↑増減刻み→"
        '
        'labelBiaxial
        '
        Me.labelBiaxial.AutoSize = True
        Me.labelBiaxial.ForeColor = System.Drawing.Color.Blue
        Me.labelBiaxial.Location = New System.Drawing.Point(408, 456)
        Me.labelBiaxial.Name = "labelBiaxial"
        Me.labelBiaxial.Size = New System.Drawing.Size(61, 15)
        Me.labelBiaxial.TabIndex = 37
        Me.labelBiaxial.Text = "(二軸回転)"
        Me.labelBiaxial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelFitRegionToImage
        '
        Me.labelFitRegionToImage.AutoSize = True
        Me.labelFitRegionToImage.ForeColor = System.Drawing.Color.Blue
        Me.labelFitRegionToImage.Location = New System.Drawing.Point(368, 232)
        Me.labelFitRegionToImage.Name = "labelFitRegionToImage"
        Me.labelFitRegionToImage.Size = New System.Drawing.Size(110, 15)
        Me.labelFitRegionToImage.TabIndex = 36
        Me.labelFitRegionToImage.Text = "(低速環境ではオフに)"
        '
        'numericUpDownForDualRight
        '
        Me.numericUpDownForDualRight.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericUpDownForDualRight.Location = New System.Drawing.Point(688, 536)
        Me.numericUpDownForDualRight.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericUpDownForDualRight.Name = "numericUpDownForDualRight"
        Me.numericUpDownForDualRight.Size = New System.Drawing.Size(48, 23)
        Me.numericUpDownForDualRight.TabIndex = 35
        Me.numericUpDownForDualRight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numericUpDownForDualLeft
        '
        Me.numericUpDownForDualLeft.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericUpDownForDualLeft.Location = New System.Drawing.Point(440, 536)
        Me.numericUpDownForDualLeft.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericUpDownForDualLeft.Name = "numericUpDownForDualLeft"
        Me.numericUpDownForDualLeft.Size = New System.Drawing.Size(48, 23)
        Me.numericUpDownForDualLeft.TabIndex = 34
        Me.numericUpDownForDualLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'freeShapeGaugeDualBase
        '
        Me.freeShapeGaugeDualBase.Controls.Add(Me.freeShapeGaugeDualLeftHand)
        Me.freeShapeGaugeDualBase.Image = CType(resources.GetObject("freeShapeGaugeDualBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeDualBase.Location = New System.Drawing.Point(488, 408)
        Me.freeShapeGaugeDualBase.Name = "freeShapeGaugeDualBase"
        Me.freeShapeGaugeDualBase.Size = New System.Drawing.Size(201, 161)
        Me.freeShapeGaugeDualBase.TabIndex = 33
        Me.freeShapeGaugeDualBase.ZyxCode = CType(23957845, Long)
        Me.freeShapeGaugeDualBase.ZyxData = CType(632436746632276432, Long)
        '
        'freeShapeGaugeDualLeftHand
        '
        Me.freeShapeGaugeDualLeftHand.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeDualLeftHand.Controls.Add(Me.freeShapeGaugeDualRightHand)
        Me.freeShapeGaugeDualLeftHand.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Internal
        Me.freeShapeGaugeDualLeftHand.Image = CType(resources.GetObject("freeShapeGaugeDualLeftHand.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeDualLeftHand.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeDualLeftHand.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.freeShapeGaugeDualLeftHand.Name = "freeShapeGaugeDualLeftHand"
        Me.freeShapeGaugeDualLeftHand.Pivot = New System.Drawing.Point(88, 98)
        Me.freeShapeGaugeDualLeftHand.ScreenMaximum = 60.0!
        Me.freeShapeGaugeDualLeftHand.ScreenMinimum = -30.0!
        Me.freeShapeGaugeDualLeftHand.Size = New System.Drawing.Size(201, 161)
        Me.freeShapeGaugeDualLeftHand.TabIndex = 0
        Me.freeShapeGaugeDualLeftHand.ZyxCode = CType(23957845, Long)
        Me.freeShapeGaugeDualLeftHand.ZyxData = CType(632436746632276432, Long)
        '
        'freeShapeGaugeDualRightHand
        '
        Me.freeShapeGaugeDualRightHand.Controls.Add(Me.freeShapeGaugeDualAxes)
        Me.freeShapeGaugeDualRightHand.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Internal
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
        Me.freeShapeGaugeDualRightHand.ZyxCode = CType(23957845, Long)
        Me.freeShapeGaugeDualRightHand.ZyxData = CType(632436746632276432, Long)
        '
        'freeShapeGaugeDualAxes
        '
        Me.freeShapeGaugeDualAxes.Controls.Add(Me.freeShapeGaugeDualGlass)
        Me.freeShapeGaugeDualAxes.Image = CType(resources.GetObject("freeShapeGaugeDualAxes.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeDualAxes.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeDualAxes.Name = "freeShapeGaugeDualAxes"
        Me.freeShapeGaugeDualAxes.Size = New System.Drawing.Size(201, 161)
        Me.freeShapeGaugeDualAxes.TabIndex = 0
        Me.freeShapeGaugeDualAxes.ZyxCode = CType(23957845, Long)
        Me.freeShapeGaugeDualAxes.ZyxData = CType(632436746632276432, Long)
        '
        'freeShapeGaugeDualGlass
        '
        Me.freeShapeGaugeDualGlass.Image = CType(resources.GetObject("freeShapeGaugeDualGlass.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeDualGlass.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeDualGlass.Name = "freeShapeGaugeDualGlass"
        Me.freeShapeGaugeDualGlass.Size = New System.Drawing.Size(201, 161)
        Me.freeShapeGaugeDualGlass.TabIndex = 0
        Me.freeShapeGaugeDualGlass.ZyxCode = CType(23957845, Long)
        Me.freeShapeGaugeDualGlass.ZyxData = CType(632436746632276432, Long)
        '
        'checkBoxBiaxial
        '
        Me.checkBoxBiaxial.Checked = True
        Me.checkBoxBiaxial.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkBoxBiaxial.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.checkBoxBiaxial.ForeColor = System.Drawing.Color.Blue
        Me.checkBoxBiaxial.Location = New System.Drawing.Point(344, 456)
        Me.checkBoxBiaxial.Name = "checkBoxBiaxial"
        Me.checkBoxBiaxial.Size = New System.Drawing.Size(64, 16)
        Me.checkBoxBiaxial.TabIndex = 32
        Me.checkBoxBiaxial.Text = "Biaxial"
        '
        'freeShapeGaugeHorizontalSliderBase
        '
        Me.freeShapeGaugeHorizontalSliderBase.Controls.Add(Me.freeShapeSliderForHorizontal)
        Me.freeShapeGaugeHorizontalSliderBase.Image = CType(resources.GetObject("freeShapeGaugeHorizontalSliderBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeHorizontalSliderBase.Location = New System.Drawing.Point(8, 376)
        Me.freeShapeGaugeHorizontalSliderBase.Name = "freeShapeGaugeHorizontalSliderBase"
        Me.freeShapeGaugeHorizontalSliderBase.Size = New System.Drawing.Size(285, 48)
        Me.freeShapeGaugeHorizontalSliderBase.TabIndex = 31
        Me.freeShapeGaugeHorizontalSliderBase.ZyxCode = CType(261171318, Long)
        Me.freeShapeGaugeHorizontalSliderBase.ZyxData = CType(632436746632276432, Long)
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
        Me.freeShapeSliderForHorizontal.TabIndex = 33
        Me.freeShapeSliderForHorizontal.UseButtons = False
        Me.freeShapeSliderForHorizontal.ZyxCode = CType(33618022, Long)
        Me.freeShapeSliderForHorizontal.ZyxData = CType(632436746632276432, Long)
        '
        'freeShapeGaugeClockBase
        '
        Me.freeShapeGaugeClockBase.Controls.Add(Me.freeShapeGaugeClockSecond)
        Me.freeShapeGaugeClockBase.Image = CType(resources.GetObject("freeShapeGaugeClockBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeClockBase.Location = New System.Drawing.Point(640, 8)
        Me.freeShapeGaugeClockBase.Name = "freeShapeGaugeClockBase"
        Me.freeShapeGaugeClockBase.Size = New System.Drawing.Size(224, 225)
        Me.freeShapeGaugeClockBase.TabIndex = 30
        Me.freeShapeGaugeClockBase.ZyxCode = CType(7847035, Long)
        Me.freeShapeGaugeClockBase.ZyxData = CType(632436746632276432, Long)
        '
        'freeShapeGaugeClockSecond
        '
        Me.freeShapeGaugeClockSecond.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeClockSecond.Controls.Add(Me.freeShapeGaugeClockHour)
        Me.freeShapeGaugeClockSecond.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Internal
        Me.freeShapeGaugeClockSecond.Image = CType(resources.GetObject("freeShapeGaugeClockSecond.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeClockSecond.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeClockSecond.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.freeShapeGaugeClockSecond.Name = "freeShapeGaugeClockSecond"
        Me.freeShapeGaugeClockSecond.Pivot = New System.Drawing.Point(112, 153)
        Me.freeShapeGaugeClockSecond.ScreenMaximum = 360.0!
        Me.freeShapeGaugeClockSecond.Size = New System.Drawing.Size(224, 225)
        Me.freeShapeGaugeClockSecond.TabIndex = 1
        Me.freeShapeGaugeClockSecond.ZyxCode = CType(7847035, Long)
        Me.freeShapeGaugeClockSecond.ZyxData = CType(632436746632276432, Long)
        '
        'freeShapeGaugeClockHour
        '
        Me.freeShapeGaugeClockHour.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeClockHour.Controls.Add(Me.freeShapeGaugeClockMinute)
        Me.freeShapeGaugeClockHour.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Internal
        Me.freeShapeGaugeClockHour.Image = CType(resources.GetObject("freeShapeGaugeClockHour.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeClockHour.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeClockHour.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.freeShapeGaugeClockHour.Name = "freeShapeGaugeClockHour"
        Me.freeShapeGaugeClockHour.Pivot = New System.Drawing.Point(112, 114)
        Me.freeShapeGaugeClockHour.Resolution = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.freeShapeGaugeClockHour.ScreenMaximum = 360.0!
        Me.freeShapeGaugeClockHour.Size = New System.Drawing.Size(224, 225)
        Me.freeShapeGaugeClockHour.TabIndex = 0
        Me.freeShapeGaugeClockHour.ZyxCode = CType(7847035, Long)
        Me.freeShapeGaugeClockHour.ZyxData = CType(632436746632276432, Long)
        '
        'freeShapeGaugeClockMinute
        '
        Me.freeShapeGaugeClockMinute.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeClockMinute.Controls.Add(Me.freeShapeGaugeClockGlass)
        Me.freeShapeGaugeClockMinute.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Internal
        Me.freeShapeGaugeClockMinute.Image = CType(resources.GetObject("freeShapeGaugeClockMinute.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeClockMinute.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeClockMinute.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.freeShapeGaugeClockMinute.Name = "freeShapeGaugeClockMinute"
        Me.freeShapeGaugeClockMinute.Pivot = New System.Drawing.Point(112, 114)
        Me.freeShapeGaugeClockMinute.Resolution = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.freeShapeGaugeClockMinute.ScreenMaximum = 360.0!
        Me.freeShapeGaugeClockMinute.Size = New System.Drawing.Size(224, 225)
        Me.freeShapeGaugeClockMinute.TabIndex = 1
        Me.freeShapeGaugeClockMinute.ZyxCode = CType(7847035, Long)
        Me.freeShapeGaugeClockMinute.ZyxData = CType(632436746632276432, Long)
        '
        'freeShapeGaugeClockGlass
        '
        Me.freeShapeGaugeClockGlass.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeClockGlass.Image = CType(resources.GetObject("freeShapeGaugeClockGlass.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeClockGlass.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeClockGlass.Name = "freeShapeGaugeClockGlass"
        Me.freeShapeGaugeClockGlass.Size = New System.Drawing.Size(224, 225)
        Me.freeShapeGaugeClockGlass.TabIndex = 2
        Me.freeShapeGaugeClockGlass.ZyxCode = CType(7847035, Long)
        Me.freeShapeGaugeClockGlass.ZyxData = CType(632436746632276432, Long)
        '
        'freeShapeGaugeCircularBase
        '
        Me.freeShapeGaugeCircularBase.Controls.Add(Me.freeShapeGaugeCircularPointer)
        Me.freeShapeGaugeCircularBase.Image = CType(resources.GetObject("freeShapeGaugeCircularBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeCircularBase.Location = New System.Drawing.Point(664, 240)
        Me.freeShapeGaugeCircularBase.Name = "freeShapeGaugeCircularBase"
        Me.freeShapeGaugeCircularBase.Size = New System.Drawing.Size(191, 191)
        Me.freeShapeGaugeCircularBase.TabIndex = 28
        Me.freeShapeGaugeCircularBase.ZyxCode = CType(1152629464, Long)
        Me.freeShapeGaugeCircularBase.ZyxData = CType(632436746632276432, Long)
        '
        'freeShapeGaugeCircularPointer
        '
        Me.freeShapeGaugeCircularPointer.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeCircularPointer.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Internal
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
        Me.freeShapeGaugeCircularPointer.ZyxCode = CType(1152629464, Long)
        Me.freeShapeGaugeCircularPointer.ZyxData = CType(632436746632276432, Long)
        '
        'freeShapeGaugeHorizontalBBase
        '
        Me.freeShapeGaugeHorizontalBBase.Controls.Add(Me.freeShapeGaugeHorizontalBPointer)
        Me.freeShapeGaugeHorizontalBBase.Image = CType(resources.GetObject("freeShapeGaugeHorizontalBBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeHorizontalBBase.Location = New System.Drawing.Point(0, 416)
        Me.freeShapeGaugeHorizontalBBase.Name = "freeShapeGaugeHorizontalBBase"
        Me.freeShapeGaugeHorizontalBBase.Size = New System.Drawing.Size(293, 148)
        Me.freeShapeGaugeHorizontalBBase.TabIndex = 27
        Me.freeShapeGaugeHorizontalBBase.ZyxCode = CType(1677920501, Long)
        Me.freeShapeGaugeHorizontalBBase.ZyxData = CType(632436746632376576, Long)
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
        Me.freeShapeGaugeHorizontalBPointer.ZyxCode = CType(1677920501, Long)
        Me.freeShapeGaugeHorizontalBPointer.ZyxData = CType(632436746632376576, Long)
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
        Me.freeShapeGaugeHorizontalBCover.ZyxCode = CType(1677920501, Long)
        Me.freeShapeGaugeHorizontalBCover.ZyxData = CType(632436746632376576, Long)
        '
        'labelForHorizontalBPointerValue
        '
        Me.labelForHorizontalBPointerValue.Font = New System.Drawing.Font("7barSPBd", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelForHorizontalBPointerValue.ForeColor = System.Drawing.Color.Cyan
        Me.labelForHorizontalBPointerValue.Location = New System.Drawing.Point(32, 48)
        Me.labelForHorizontalBPointerValue.Name = "labelForHorizontalBPointerValue"
        Me.labelForHorizontalBPointerValue.Size = New System.Drawing.Size(40, 24)
        Me.labelForHorizontalBPointerValue.TabIndex = 3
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
        Me.labelForHorizontalB.Size = New System.Drawing.Size(72, 15)
        Me.labelForHorizontalB.TabIndex = 0
        Me.labelForHorizontalB.Text = "半透明パネル"
        '
        'checkBoxFitRegionToImage
        '
        Me.checkBoxFitRegionToImage.Checked = True
        Me.checkBoxFitRegionToImage.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkBoxFitRegionToImage.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.checkBoxFitRegionToImage.ForeColor = System.Drawing.Color.Blue
        Me.checkBoxFitRegionToImage.Location = New System.Drawing.Point(328, 216)
        Me.checkBoxFitRegionToImage.Name = "checkBoxFitRegionToImage"
        Me.checkBoxFitRegionToImage.Size = New System.Drawing.Size(152, 16)
        Me.checkBoxFitRegionToImage.TabIndex = 25
        Me.checkBoxFitRegionToImage.Text = "FitRegionToImage↑↓"
        '
        'freeShapeGaugeJogDialBase
        '
        Me.freeShapeGaugeJogDialBase.Controls.Add(Me.labelForJogDialTurnAngle)
        Me.freeShapeGaugeJogDialBase.Controls.Add(Me.labelForJogDialValue)
        Me.freeShapeGaugeJogDialBase.Controls.Add(Me.freeShapeJogDial)
        Me.freeShapeGaugeJogDialBase.Image = CType(resources.GetObject("freeShapeGaugeJogDialBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeJogDialBase.Location = New System.Drawing.Point(296, 248)
        Me.freeShapeGaugeJogDialBase.Name = "freeShapeGaugeJogDialBase"
        Me.freeShapeGaugeJogDialBase.Size = New System.Drawing.Size(211, 211)
        Me.freeShapeGaugeJogDialBase.TabIndex = 22
        Me.freeShapeGaugeJogDialBase.ZyxCode = CType(143664980, Long)
        Me.freeShapeGaugeJogDialBase.ZyxData = CType(632436746633878736, Long)
        '
        'labelForJogDialTurnAngle
        '
        Me.labelForJogDialTurnAngle.AutoSize = True
        Me.labelForJogDialTurnAngle.BackColor = System.Drawing.Color.Transparent
        Me.labelForJogDialTurnAngle.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelForJogDialTurnAngle.ForeColor = System.Drawing.Color.Green
        Me.labelForJogDialTurnAngle.Location = New System.Drawing.Point(64, 168)
        Me.labelForJogDialTurnAngle.Name = "labelForJogDialTurnAngle"
        Me.labelForJogDialTurnAngle.Size = New System.Drawing.Size(72, 16)
        Me.labelForJogDialTurnAngle.TabIndex = 25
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
        Me.labelForJogDialValue.Size = New System.Drawing.Size(45, 16)
        Me.labelForJogDialValue.TabIndex = 24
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
        Me.freeShapeJogDial.ZyxCode = CType(142162820, Long)
        Me.freeShapeJogDial.ZyxData = CType(632436746632376576, Long)
        '
        'freeShapeGaugeDialBase
        '
        Me.freeShapeGaugeDialBase.Controls.Add(Me.labelForDial)
        Me.freeShapeGaugeDialBase.Controls.Add(Me.freeShapeDial)
        Me.freeShapeGaugeDialBase.Image = CType(resources.GetObject("freeShapeGaugeDialBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeDialBase.Location = New System.Drawing.Point(296, 0)
        Me.freeShapeGaugeDialBase.Name = "freeShapeGaugeDialBase"
        Me.freeShapeGaugeDialBase.Size = New System.Drawing.Size(211, 211)
        Me.freeShapeGaugeDialBase.TabIndex = 21
        Me.freeShapeGaugeDialBase.ZyxCode = CType(144165700, Long)
        Me.freeShapeGaugeDialBase.ZyxData = CType(632436746634379456, Long)
        '
        'labelForDial
        '
        Me.labelForDial.BackColor = System.Drawing.Color.Transparent
        Me.labelForDial.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelForDial.ForeColor = System.Drawing.Color.White
        Me.labelForDial.Location = New System.Drawing.Point(88, 176)
        Me.labelForDial.Name = "labelForDial"
        Me.labelForDial.Size = New System.Drawing.Size(32, 24)
        Me.labelForDial.TabIndex = 2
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
        Me.freeShapeDial.TabIndex = 4
        Me.freeShapeDial.ZyxCode = CType(143664980, Long)
        Me.freeShapeDial.ZyxData = CType(632436746633878736, Long)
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
        Me.freeShapeSliderForVertical.Location = New System.Drawing.Point(600, 8)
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
        Me.freeShapeSliderForVertical.TabIndex = 19
        Me.freeShapeSliderForVertical.Text = "freeShapeSlider3"
        Me.freeShapeSliderForVertical.ZyxCode = CType(1918788206, Long)
        Me.freeShapeSliderForVertical.ZyxData = CType(632436746634379456, Long)
        '
        'freeShapeGaugeVerticalBase
        '
        Me.freeShapeGaugeVerticalBase.Controls.Add(Me.freeShapeGaugeVerticalPointer)
        Me.freeShapeGaugeVerticalBase.Image = CType(resources.GetObject("freeShapeGaugeVerticalBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeVerticalBase.Location = New System.Drawing.Point(512, 32)
        Me.freeShapeGaugeVerticalBase.Name = "freeShapeGaugeVerticalBase"
        Me.freeShapeGaugeVerticalBase.Size = New System.Drawing.Size(84, 330)
        Me.freeShapeGaugeVerticalBase.TabIndex = 17
        Me.freeShapeGaugeVerticalBase.ZyxCode = CType(172327064, Long)
        Me.freeShapeGaugeVerticalBase.ZyxData = CType(632436746634379456, Long)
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
        Me.freeShapeGaugeVerticalPointer.ZyxCode = CType(172327064, Long)
        Me.freeShapeGaugeVerticalPointer.ZyxData = CType(632436746634379456, Long)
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
        Me.freeShapeGaugeVerticalFrame.ZyxCode = CType(172327064, Long)
        Me.freeShapeGaugeVerticalFrame.ZyxData = CType(632436746634379456, Long)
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
        'freeShapeGaugeHorizontalABase
        '
        Me.freeShapeGaugeHorizontalABase.Controls.Add(Me.freeShapeGaugeHorizontalAPointer)
        Me.freeShapeGaugeHorizontalABase.Image = CType(resources.GetObject("freeShapeGaugeHorizontalABase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeHorizontalABase.Location = New System.Drawing.Point(0, 232)
        Me.freeShapeGaugeHorizontalABase.Name = "freeShapeGaugeHorizontalABase"
        Me.freeShapeGaugeHorizontalABase.Size = New System.Drawing.Size(293, 148)
        Me.freeShapeGaugeHorizontalABase.TabIndex = 15
        Me.freeShapeGaugeHorizontalABase.ZyxCode = CType(1680023525, Long)
        Me.freeShapeGaugeHorizontalABase.ZyxData = CType(632436746634479600, Long)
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
        Me.freeShapeGaugeHorizontalAPointer.ZyxCode = CType(1680023525, Long)
        Me.freeShapeGaugeHorizontalAPointer.ZyxData = CType(632436746634479600, Long)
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
        Me.freeShapeGaugeHorizontalACover.ZyxCode = CType(1680023525, Long)
        Me.freeShapeGaugeHorizontalACover.ZyxData = CType(632436746634479600, Long)
        '
        'labelForHorizontalAPointerValue
        '
        Me.labelForHorizontalAPointerValue.Font = New System.Drawing.Font("7barP", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelForHorizontalAPointerValue.ForeColor = System.Drawing.Color.Lime
        Me.labelForHorizontalAPointerValue.Location = New System.Drawing.Point(32, 48)
        Me.labelForHorizontalAPointerValue.Name = "labelForHorizontalAPointerValue"
        Me.labelForHorizontalAPointerValue.Size = New System.Drawing.Size(40, 24)
        Me.labelForHorizontalAPointerValue.TabIndex = 2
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
        Me.labelForHorizontalA.Size = New System.Drawing.Size(72, 15)
        Me.labelForHorizontalA.TabIndex = 0
        Me.labelForHorizontalA.Text = "不透明パネル"
        '
        'freeShapeGaugeSemiCircularBase
        '
        Me.freeShapeGaugeSemiCircularBase.Controls.Add(Me.freeShapeGaugeSemiCircularPointer)
        Me.freeShapeGaugeSemiCircularBase.Image = CType(resources.GetObject("freeShapeGaugeSemiCircularBase.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeSemiCircularBase.Location = New System.Drawing.Point(24, 8)
        Me.freeShapeGaugeSemiCircularBase.Name = "freeShapeGaugeSemiCircularBase"
        Me.freeShapeGaugeSemiCircularBase.Size = New System.Drawing.Size(253, 126)
        Me.freeShapeGaugeSemiCircularBase.TabIndex = 13
        Me.freeShapeGaugeSemiCircularBase.ZyxCode = CType(654041447, Long)
        Me.freeShapeGaugeSemiCircularBase.ZyxData = CType(632436746634479600, Long)
        '
        'freeShapeGaugeSemiCircularPointer
        '
        Me.freeShapeGaugeSemiCircularPointer.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeSemiCircularPointer.Controls.Add(Me.freeShapeGaugeSemiCircularGlass)
        Me.freeShapeGaugeSemiCircularPointer.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Internal
        Me.freeShapeGaugeSemiCircularPointer.Image = CType(resources.GetObject("freeShapeGaugeSemiCircularPointer.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeSemiCircularPointer.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeSemiCircularPointer.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.freeShapeGaugeSemiCircularPointer.Name = "freeShapeGaugeSemiCircularPointer"
        Me.freeShapeGaugeSemiCircularPointer.Pivot = New System.Drawing.Point(126, 132)
        Me.freeShapeGaugeSemiCircularPointer.ScreenMaximum = 67.0!
        Me.freeShapeGaugeSemiCircularPointer.ScreenMinimum = -67.0!
        Me.freeShapeGaugeSemiCircularPointer.Size = New System.Drawing.Size(252, 240)
        Me.freeShapeGaugeSemiCircularPointer.TabIndex = 0
        Me.freeShapeGaugeSemiCircularPointer.ZyxCode = CType(147556950, Long)
        Me.freeShapeGaugeSemiCircularPointer.ZyxData = CType(632436746634479600, Long)
        '
        'freeShapeGaugeSemiCircularGlass
        '
        Me.freeShapeGaugeSemiCircularGlass.Controls.Add(Me.freeShapeGaugeSemiCircularFrame)
        Me.freeShapeGaugeSemiCircularGlass.Image = CType(resources.GetObject("freeShapeGaugeSemiCircularGlass.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeSemiCircularGlass.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeSemiCircularGlass.Name = "freeShapeGaugeSemiCircularGlass"
        Me.freeShapeGaugeSemiCircularGlass.Size = New System.Drawing.Size(253, 126)
        Me.freeShapeGaugeSemiCircularGlass.TabIndex = 41
        Me.freeShapeGaugeSemiCircularGlass.ZyxCode = CType(654041447, Long)
        Me.freeShapeGaugeSemiCircularGlass.ZyxData = CType(632436746634479600, Long)
        '
        'freeShapeGaugeSemiCircularFrame
        '
        Me.freeShapeGaugeSemiCircularFrame.BackColor = System.Drawing.Color.Transparent
        Me.freeShapeGaugeSemiCircularFrame.Image = CType(resources.GetObject("freeShapeGaugeSemiCircularFrame.Image"), System.Drawing.Bitmap)
        Me.freeShapeGaugeSemiCircularFrame.Location = New System.Drawing.Point(0, 0)
        Me.freeShapeGaugeSemiCircularFrame.Name = "freeShapeGaugeSemiCircularFrame"
        Me.freeShapeGaugeSemiCircularFrame.Size = New System.Drawing.Size(253, 126)
        Me.freeShapeGaugeSemiCircularFrame.TabIndex = 42
        Me.freeShapeGaugeSemiCircularFrame.ZyxCode = CType(654041447, Long)
        Me.freeShapeGaugeSemiCircularFrame.ZyxData = CType(632436746634479600, Long)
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
        Me.freeShapeSliderForSemiCircular.Location = New System.Drawing.Point(24, 136)
        Me.freeShapeSliderForSemiCircular.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.freeShapeSliderForSemiCircular.Name = "freeShapeSliderForSemiCircular"
        Me.freeShapeSliderForSemiCircular.NormalBaseImage = CType(resources.GetObject("freeShapeSliderForSemiCircular.NormalBaseImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForSemiCircular.NormalDownButtonImage = CType(resources.GetObject("freeShapeSliderForSemiCircular.NormalDownButtonImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForSemiCircular.NormalLowerBaseImage = CType(resources.GetObject("freeShapeSliderForSemiCircular.NormalLowerBaseImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForSemiCircular.NormalSliderImage = CType(resources.GetObject("freeShapeSliderForSemiCircular.NormalSliderImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForSemiCircular.NormalUpButtonImage = CType(resources.GetObject("freeShapeSliderForSemiCircular.NormalUpButtonImage"), System.Drawing.Bitmap)
        Me.freeShapeSliderForSemiCircular.Size = New System.Drawing.Size(248, 24)
        Me.freeShapeSliderForSemiCircular.TabIndex = 18
        Me.freeShapeSliderForSemiCircular.Text = "freeShapeSliderForSemiCircular"
        Me.freeShapeSliderForSemiCircular.ZyxCode = CType(355980710, Long)
        Me.freeShapeSliderForSemiCircular.ZyxData = CType(632436746634479600, Long)
        '
        'numericUpDownForCircular
        '
        Me.numericUpDownForCircular.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericUpDownForCircular.Location = New System.Drawing.Point(736, 440)
        Me.numericUpDownForCircular.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericUpDownForCircular.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.numericUpDownForCircular.Name = "numericUpDownForCircular"
        Me.numericUpDownForCircular.Size = New System.Drawing.Size(48, 23)
        Me.numericUpDownForCircular.TabIndex = 29
        Me.numericUpDownForCircular.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'timer1
        '
        Me.timer1.Enabled = True
        Me.timer1.Interval = 1000
        '
        'checkBoxEnabled
        '
        Me.checkBoxEnabled.Checked = True
        Me.checkBoxEnabled.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkBoxEnabled.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.checkBoxEnabled.ForeColor = System.Drawing.Color.Red
        Me.checkBoxEnabled.Location = New System.Drawing.Point(320, 536)
        Me.checkBoxEnabled.Name = "checkBoxEnabled"
        Me.checkBoxEnabled.Size = New System.Drawing.Size(80, 24)
        Me.checkBoxEnabled.TabIndex = 7
        Me.checkBoxEnabled.Text = "Enabled"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(866, 569)
        Me.Controls.Add(Me.checkBoxEnabled)
        Me.Controls.Add(Me.panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "FreeShapeGauge Sample"
        Me.panel1.ResumeLayout(False)
        CType(Me.numericUpDownForDualRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericUpDownForDualLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.freeShapeGaugeDualBase.ResumeLayout(False)
        Me.freeShapeGaugeDualLeftHand.ResumeLayout(False)
        Me.freeShapeGaugeDualRightHand.ResumeLayout(False)
        Me.freeShapeGaugeDualAxes.ResumeLayout(False)
        Me.freeShapeGaugeHorizontalSliderBase.ResumeLayout(False)
        Me.freeShapeGaugeClockBase.ResumeLayout(False)
        Me.freeShapeGaugeClockSecond.ResumeLayout(False)
        Me.freeShapeGaugeClockHour.ResumeLayout(False)
        Me.freeShapeGaugeClockMinute.ResumeLayout(False)
        Me.freeShapeGaugeCircularBase.ResumeLayout(False)
        Me.freeShapeGaugeHorizontalBBase.ResumeLayout(False)
        Me.freeShapeGaugeHorizontalBPointer.ResumeLayout(False)
        Me.freeShapeGaugeHorizontalBCover.ResumeLayout(False)
        Me.freeShapeGaugeJogDialBase.ResumeLayout(False)
        Me.freeShapeGaugeDialBase.ResumeLayout(False)
        Me.freeShapeGaugeVerticalBase.ResumeLayout(False)
        Me.freeShapeGaugeVerticalPointer.ResumeLayout(False)
        Me.freeShapeGaugeVerticalFrame.ResumeLayout(False)
        Me.freeShapeGaugeHorizontalABase.ResumeLayout(False)
        Me.freeShapeGaugeHorizontalAPointer.ResumeLayout(False)
        Me.freeShapeGaugeHorizontalACover.ResumeLayout(False)
        Me.freeShapeGaugeSemiCircularBase.ResumeLayout(False)
        Me.freeShapeGaugeSemiCircularPointer.ResumeLayout(False)
        Me.freeShapeGaugeSemiCircularGlass.ResumeLayout(False)
        CType(Me.numericUpDownForCircular, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    ''' <summary>
    ''' 使用されているすべてのリソースをクリーンアップします。
    ''' </summary>
    Protected Overrides Sub Dispose( disposing As Boolean )
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
