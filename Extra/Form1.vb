Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field attaches its Handles-clause handlers when InitializeComponent assigns
    ''' it. Assigning a new object to the field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents tabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' The old-fashion tab's fields follow: one spin box, three gauges (base, pointer, pin) and
    ''' three pictures. Unlike the double, triple, cross, thermometer and semicircle tabs, it has no
    ''' frame gauge.
    ''' </summary>
    Friend WithEvents tabPageOldFashion As System.Windows.Forms.TabPage
    ''' <summary>
    ''' This is the old-fashion tab's only NumericUpDown. Of its three gauges, only the pointer has
    ''' a matching spin box. The base and pin gauges have none.
    ''' </summary>
    Friend WithEvents numericUpDownOldFasionPointer As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' The gauges on a tab are separate controls, one each for base, pointer, pin or frame. Each
    ''' has a PictureBox of the same role that holds its picture.
    ''' </summary>
    Friend WithEvents freeShapeGaugeOldFasionBase As Comrade.FreeShapeGauge.FreeShapeGauge
    ''' <summary>
    ''' The order of these fields does not set which gauge is drawn on top. Overlap order follows
    ''' the order in which InitializeComponent adds the controls to their parent.
    ''' </summary>
    Friend WithEvents freeShapeGaugeOldFasionPointer As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeOldFasionPin As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents pictureBoxOldFasionPin As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxOldFashionPointer As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxOldFasionBase As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The double tab pairs each of its four gauges (base, left pointer, right pointer, frame) with
    ''' a picture of the same role. Only the two pointers get a spin box.
    ''' </summary>
    Friend WithEvents tabPageDouble As System.Windows.Forms.TabPage
    Friend WithEvents freeShapeGaugeDoubleBase As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeDoubleLeftPointer As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeDoubleRightPointer As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeDoubleFrame As Comrade.FreeShapeGauge.FreeShapeGauge
    ''' <summary>
    ''' A spin box field is not linked to its gauge by declaration alone. The link comes only from a
    ''' ValueChanged handler that copies Value across, as the Sample form's spin box handlers do.
    ''' </summary>
    Friend WithEvents numericUpDownDoubleRightPointer As System.Windows.Forms.NumericUpDown
    Friend WithEvents numericUpDownDoubleLeftPointer As System.Windows.Forms.NumericUpDown
    Friend WithEvents pictureBoxDoubleFrame As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxDoubleRightPointer As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxDoubleLeftPointer As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The field is spelled pictureBoxDobleBase, so any lookup of this control by name must use
    ''' that exact spelling.
    ''' </summary>
    Friend WithEvents pictureBoxDobleBase As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The triple tab declares five gauges but only three pictures: frame, base and one pointer
    ''' picture, pictureBoxTriplePointer. That single pointer picture stands against the lower, left
    ''' and right pointer gauges.
    ''' </summary>
    Friend WithEvents tabPageTriple As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Each of the three triple pointer gauges has its own spin box. Right is declared here, and
    ''' lower and left come further down.
    ''' </summary>
    Friend WithEvents numericUpDownTripleRightPointer As System.Windows.Forms.NumericUpDown
    Friend WithEvents freeShapeGaugeTripleBase As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeTripleLowerPointer As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeTripleLeftPointer As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeTripleRightPointer As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeTripleFrame As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents pictureBoxTripleFrame As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxTriplePointer As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxTripleBase As System.Windows.Forms.PictureBox
    Friend WithEvents numericUpDownTripleLowerPointer As System.Windows.Forms.NumericUpDown
    Friend WithEvents numericUpDownTripleLeftPointer As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' The cross tab's fields include two inner TabControls. In tabControlCrossPointer, the yellow
    ''' and green pages each hold one pointer picture. In tabControlCrossBase, pages A and B each
    ''' hold one base picture.
    ''' </summary>
    Friend WithEvents tabPageCross As System.Windows.Forms.TabPage
    Friend WithEvents tabControlCrossPointer As System.Windows.Forms.TabControl
    Friend WithEvents tabPageCrossYellowPointer As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxCrossYellowPointer As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageCrossGreenPointer As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxCrossGreenPointer As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The yellow and green pointers each have a spin box and a gauge. The base and frame gauges
    ''' have no spin box.
    ''' </summary>
    Friend WithEvents numericUpDownCrossYellowPointer As System.Windows.Forms.NumericUpDown
    Friend WithEvents numericUpDownCrossGreenPointer As System.Windows.Forms.NumericUpDown
    Friend WithEvents freeShapeGaugeCrossBase As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeCrossGreenPointer As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeCrossYellowPointer As Comrade.FreeShapeGauge.FreeShapeGauge
    ''' <summary>
    ''' The frame has a single picture, pictureBoxCrossFrame. The base has two, A and B, each on its
    ''' own page.
    ''' </summary>
    Friend WithEvents freeShapeGaugeCrossFrame As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents pictureBoxCrossFrame As System.Windows.Forms.PictureBox
    Friend WithEvents tabControlCrossBase As System.Windows.Forms.TabControl
    Friend WithEvents tabPageCrossBaseA As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxCrossBaseA As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageCrossBaseB As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxCrossBaseB As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageRotary As System.Windows.Forms.TabPage
    ''' <summary>
    ''' As with every WithEvents field, assigning Nothing to this field detaches its Handles-clause
    ''' handlers until another object is assigned.
    ''' </summary>
    Friend WithEvents freeShapeGaugeRotaryBase As Comrade.FreeShapeGauge.FreeShapeGauge
    ''' <summary>
    ''' This is the only FreeShapeDial on the form. All other shaped parts are FreeShapeGauge.
    ''' </summary>
    Friend WithEvents freeShapeDialRotaryPointer As Comrade.FreeShapeGauge.FreeShapeDial
    ''' <summary>
    ''' The rotary tab has no NumericUpDown. It holds this check box and a set of pointer picture
    ''' tabs.
    ''' </summary>
    Friend WithEvents checkBoxFitRegionToImage As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The rotary tab declares one base picture against five pointer pictures.
    ''' </summary>
    Friend WithEvents pictureBoxRotaryBase As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' This control has five pointer pages: 30, 60, 90, 120 and 150. Each page is paired with
    ''' exactly one PictureBox field.
    ''' </summary>
    Friend WithEvents tabControlRotaryPointer As System.Windows.Forms.TabControl
    Friend WithEvents tabPageRotaryPointer30 As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxRotaryPointer30 As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageRotaryPointer60 As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxRotaryPointer60 As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageRotaryPointer90 As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxRotaryPointer90 As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageRotaryPointer120 As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxRotaryPointer120 As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageRotaryPointer150 As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxRotaryPointer150 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The watch tab declares ten gauges and no spin box. Its pictures are split across two
    ''' TabControls. tabControlWatch1 has fourteen day-digit pages, and tabControlWatch2 has seven
    ''' hand and catch pages.
    ''' </summary>
    Friend WithEvents tabPageWatch As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Four tens-digit pages (__, 1_, 2_, 3_) come first, then ten ones-digit pages (_0 to _9).
    ''' Every page is paired with exactly one PictureBox field.
    ''' </summary>
    Friend WithEvents tabControlWatch1 As System.Windows.Forms.TabControl
    Friend WithEvents tabPageWatchDay__ As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxWatchDay__ As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageWatchDay1_ As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxWatchDay1_ As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageWatchDay2_ As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxWatchDay2_ As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageWatchDay3_ As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxWatchDay3_ As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageWatchDay_0 As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxWatchDay_0 As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageWatchDay_1 As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxWatchDay_1 As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageWatchDay_2 As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxWatchDay_2 As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageWatchDay_3 As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxWatchDay_3 As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageWatchDay_4 As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxWatchDay_4 As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageWatchDay_5 As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxWatchDay_5 As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageWatchDay_6 As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxWatchDay_6 As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageWatchDay_7 As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxWatchDay_7 As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageWatchDay_8 As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxWatchDay_8 As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageWatchDay_9 As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxWatchDay_9 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The page and picture here are named WatchDayOfWeekHand, while the matching gauge further
    ''' down is freeShapeGaugeWatchDayHand. Code that pairs them by name must allow for this
    ''' difference.
    ''' </summary>
    Friend WithEvents tabControlWatch2 As System.Windows.Forms.TabControl
    Friend WithEvents tabPageWatchDayOfWeekHand As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxWatchDayOfWeekHand As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageWatchMonthHand As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxWatchMonthHand As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageWatchSecondHand As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxWatchSecondHand As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageWatchOthersCatch As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxWatchOthersCatch As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageWatchHourHand As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxWatchHourHand As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageWatchMinuteHand As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxWatchMinuteHand As System.Windows.Forms.PictureBox
    Friend WithEvents tabPageWatchWatchCatch As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxWatchWatchCatch As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Unlike the hand and digit pictures, the watch base picture has no TabPage field paired with
    ''' it.
    ''' </summary>
    Friend WithEvents pictureBoxWatchBase As System.Windows.Forms.PictureBox
    Friend WithEvents freeShapeGaugeWatchBase As Comrade.FreeShapeGauge.FreeShapeGauge
    ''' <summary>
    ''' The day is shown by two gauges: tens (Day10) and ones (Day1). Their names match the two
    ''' day-digit picture arrays declared at the end of the class.
    ''' </summary>
    Friend WithEvents freeShapeGaugeWatchDay10 As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeWatchDay1 As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeWatchDayHand As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeWatchMonthHand As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeWatchSecondHand As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeWatchOthersCatch As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeWatchHourHand As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeWatchMinuteHand As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeWatchWatchCatch As Comrade.FreeShapeGauge.FreeShapeGauge
    ''' <summary>
    ''' The thermometer and semicircle tabs are built the same way: base, GaugeOff and frame gauges,
    ''' one picture for each, and a single spin box.
    ''' </summary>
    Friend WithEvents tabPageThermometer As System.Windows.Forms.TabPage
    Friend WithEvents freeShapeGaugeThermometerBase As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeThermometerGaugeOff As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeThermometerFrame As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents pictureBoxThermometerFrame As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxThermometerGaugeOff As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxThermometerBase As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each of these two tabs has one spin box. Neither the frame gauge nor the GaugeOff gauge has
    ''' a spin box of its own.
    ''' </summary>
    Friend WithEvents numericUpDownThermometer As System.Windows.Forms.NumericUpDown
    Friend WithEvents tabPageSemicircle As System.Windows.Forms.TabPage
    Friend WithEvents pictureBoxSemicircleFrame As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSemicircleGaugeOff As System.Windows.Forms.PictureBox
    Friend WithEvents pictureBoxSemicircleBase As System.Windows.Forms.PictureBox
    Friend WithEvents numericUpDownSemicircle As System.Windows.Forms.NumericUpDown
    Friend WithEvents freeShapeGaugeSemicircleBase As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeSemicircleGaugeOff As Comrade.FreeShapeGauge.FreeShapeGauge
    Friend WithEvents freeShapeGaugeSemicircleFrame As Comrade.FreeShapeGauge.FreeShapeGauge
    ''' <summary>
    ''' This is a Windows Forms timer, so its Tick runs on the UI thread and can touch the gauges
    ''' directly.
    ''' </summary>
    Friend WithEvents timer1 As System.Windows.Forms.Timer

    ''' <summary>
    ''' VB array bounds are upper indexes, so this holds 6 slots, 0 to 5. Any loop over it must
    ''' allow for slots that stay Nothing if fewer pointer pictures are stored in it.
    ''' </summary>
    Dim pictureBoxRotaryPointers(5) As PictureBox
    ''' <summary>
    ''' Declared with upper bound 2, so it has 3 slots, 0 to 2, while the cross base pictures on the
    ''' form are A and B.
    ''' </summary>
    Dim pictureBoxCrossBases(2) As PictureBox
    ''' <summary>
    ''' Upper bound 4 gives 5 slots, 0 to 4. The form declares four tens-digit pictures for the
    ''' watch day (__, 1_, 2_, 3_).
    ''' </summary>
    Dim pictureBoxWatchDay10s(4) As PictureBox
    ''' <summary>
    ''' Upper bound 10 gives 11 slots, 0 to 10. The form declares ten ones-digit pictures, _0 to _9,
    ''' so indexing by digit uses 0 to 9.
    ''' </summary>
    Dim pictureBoxWatchDay1s(10) As PictureBox
    ''' <summary>
    ''' Field initializers run before the constructor body, so this is already False while
    ''' InitializeComponent sets up controls and may raise their change events.
    ''' </summary>
    Dim formLoaded As Boolean = False

End Class
