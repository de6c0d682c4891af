using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;
using Comrade.FreeShapeGauge;

namespace Demo
{
	public partial class Form1 : System.Windows.Forms.Form
	{
		/// <summary>
		/// Each gauge layer is added as a child of the layer below, so its transparent parts show
		/// the lower layers.
		/// </summary>
		private void InitializeComponent()
		{
            this.components = new System.ComponentModel.Container();
            System.Resources.ResourceManager resources = new System.Resources.ResourceManager(typeof(Form1));
            this.tabControl1 = new System.Windows.Forms.TabControl();
            this.SemiCircularGaugeAndSlider = new System.Windows.Forms.TabPage();
            this.labelSliderForSemiCircularFocused = new System.Windows.Forms.Label();
            this.pictureBoxSliderUpButtonFocusedForSemiCircular = new System.Windows.Forms.PictureBox();
            this.pictureBoxSliderDownButtonFocusedForSemiCircular = new System.Windows.Forms.PictureBox();
            this.pictureBoxSliderFocusedForSemiCircular = new System.Windows.Forms.PictureBox();
            this.pictureBoxSliderFocusedLowerBaseForSemiCircular = new System.Windows.Forms.PictureBox();
            this.pictureBoxSliderFocusedBaseForSemiCircular = new System.Windows.Forms.PictureBox();
            this.freeShapeSliderForSemiCircular = new Comrade.FreeShapeGauge.FreeShapeSlider();
            this.freeShapeGaugeSemiCircularBase = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.freeShapeGaugeSemiCircularPointer = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.freeShapeGaugeSemiCircularGlass = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.freeShapeGaugeSemiCircularFrame = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.labelSemiCircularGlass = new System.Windows.Forms.Label();
            this.pictureBoxSemiCircularGlass = new System.Windows.Forms.PictureBox();
            this.labelSliderForSemiCircularGauge = new System.Windows.Forms.Label();
            this.labelSemiCircularGauge = new System.Windows.Forms.Label();
            this.labelSliderForSemiCircularActive = new System.Windows.Forms.Label();
            this.labelSliderForSemiCircularHover = new System.Windows.Forms.Label();
            this.labelSliderForSemiCircularNormal = new System.Windows.Forms.Label();
            this.labelSliderForSemiCircularBase = new System.Windows.Forms.Label();
            this.labelSliderForSemiCircularLowerBase = new System.Windows.Forms.Label();
            this.labelSliderForSemiCircularUpButton = new System.Windows.Forms.Label();
            this.labelSliderForSemiCircular = new System.Windows.Forms.Label();
            this.labelSliderForSemiCircularDownButton = new System.Windows.Forms.Label();
            this.labelSemiCircularBase = new System.Windows.Forms.Label();
            this.labelSemiCircularPointer = new System.Windows.Forms.Label();
            this.labelSemiCircularFrame = new System.Windows.Forms.Label();
            this.pictureBoxSliderUpButtonHoverForSemiCircular = new System.Windows.Forms.PictureBox();
            this.pictureBoxSliderUpButtonActiveForSemiCircular = new System.Windows.Forms.PictureBox();
            this.pictureBoxSliderUpButtonNormalForSemiCircular = new System.Windows.Forms.PictureBox();
            this.pictureBoxSliderDownButtonHoverForSemiCircular = new System.Windows.Forms.PictureBox();
            this.pictureBoxSliderDownButtonActiveForSemiCircular = new System.Windows.Forms.PictureBox();
            this.pictureBoxSliderDownButtonNormalForSemiCircular = new System.Windows.Forms.PictureBox();
            this.pictureBoxSliderHoverForSemiCircular = new System.Windows.Forms.PictureBox();
            this.pictureBoxSliderActiveForSemiCircular = new System.Windows.Forms.PictureBox();
            this.pictureBoxSliderNormalForSemiCircular = new System.Windows.Forms.PictureBox();
            this.pictureBoxSliderNormalLowerBaseForSemiCircular = new System.Windows.Forms.PictureBox();
            this.pictureBoxSliderNormalBaseForSemiCircular = new System.Windows.Forms.PictureBox();
            this.pictureBoxSemiCircularFrame = new System.Windows.Forms.PictureBox();
            this.pictureBoxSemiCircularPointer = new System.Windows.Forms.PictureBox();
            this.pictureBoxSemiCircularBase = new System.Windows.Forms.PictureBox();
            this.HorizontalGaugeAndSlider = new System.Windows.Forms.TabPage();
            this.freeShapeSliderForHorizontalSolo = new Comrade.FreeShapeGauge.FreeShapeSlider();
            this.freeShapeGaugeHorizontalSliderBase = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.freeShapeSliderForHorizontal = new Comrade.FreeShapeGauge.FreeShapeSlider();
            this.freeShapeGaugeHorizontalBBase = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.freeShapeGaugeHorizontalBPointer = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.freeShapeGaugeHorizontalBCover = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.labelForHorizontalBPointerValue = new System.Windows.Forms.Label();
            this.labelForHorizontalB = new System.Windows.Forms.Label();
            this.freeShapeGaugeHorizontalABase = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.freeShapeGaugeHorizontalAPointer = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.freeShapeGaugeHorizontalACover = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.labelForHorizontalAPointerValue = new System.Windows.Forms.Label();
            this.labelForHorizontalA = new System.Windows.Forms.Label();
            this.labelSliderForHorizontal = new System.Windows.Forms.Label();
            this.labelHorizontalBGauge = new System.Windows.Forms.Label();
            this.pictureBoxHorizontalSliderBase = new System.Windows.Forms.PictureBox();
            this.labelSliderForHorizontalSolo = new System.Windows.Forms.Label();
            this.labelHorizontalAGauge = new System.Windows.Forms.Label();
            this.labelHorizontalBValue = new System.Windows.Forms.Label();
            this.labelHorizontalBPanel = new System.Windows.Forms.Label();
            this.labelHorizontalAValue = new System.Windows.Forms.Label();
            this.labelHorizontalAPanel = new System.Windows.Forms.Label();
            this.pictureBoxHorizontalCover = new System.Windows.Forms.PictureBox();
            this.tabControl2 = new System.Windows.Forms.TabControl();
            this.Pointer = new System.Windows.Forms.TabPage();
            this.pictureBoxHorizontalPointer = new System.Windows.Forms.PictureBox();
            this.PointerTranslucent = new System.Windows.Forms.TabPage();
            this.pictureBoxHorizontalPointerTranslucent = new System.Windows.Forms.PictureBox();
            this.pictureBoxHorizontalBase = new System.Windows.Forms.PictureBox();
            this.DialAndJogDial = new System.Windows.Forms.TabPage();
            this.labelDial = new System.Windows.Forms.Label();
            this.labelBiaxial = new System.Windows.Forms.Label();
            this.labelFitRegionToImage = new System.Windows.Forms.Label();
            this.checkBoxBiaxial = new System.Windows.Forms.CheckBox();
            this.checkBoxFitRegionToImage = new System.Windows.Forms.CheckBox();
            this.freeShapeGaugeJogDialBase = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.labelForJogDialTurnAngle = new System.Windows.Forms.Label();
            this.labelForJogDialValue = new System.Windows.Forms.Label();
            this.freeShapeJogDial = new Comrade.FreeShapeGauge.FreeShapeJogDial();
            this.freeShapeGaugeDialBase = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.labelForDial = new System.Windows.Forms.Label();
            this.freeShapeDial = new Comrade.FreeShapeGauge.FreeShapeDial();
            this.labelNote2 = new System.Windows.Forms.Label();
            this.labelNote1 = new System.Windows.Forms.Label();
            this.labelJogDialTurnAngle = new System.Windows.Forms.Label();
            this.labelJogDialValue = new System.Windows.Forms.Label();
            this.labelDialValue = new System.Windows.Forms.Label();
            this.labelJogDial = new System.Windows.Forms.Label();
            this.tabControl3 = new System.Windows.Forms.TabControl();
            this.JogDialNormal = new System.Windows.Forms.TabPage();
            this.pictureBoxJogDialNormal = new System.Windows.Forms.PictureBox();
            this.JogDialActive = new System.Windows.Forms.TabPage();
            this.pictureBoxJogDialActive = new System.Windows.Forms.PictureBox();
            this.pictureBoxDial = new System.Windows.Forms.PictureBox();
            this.pictureBoxJogDialBase = new System.Windows.Forms.PictureBox();
            this.pictureBoxDialBase = new System.Windows.Forms.PictureBox();
            this.VerticalGaugeAndSlider = new System.Windows.Forms.TabPage();
            this.freeShapeSliderForVertical = new Comrade.FreeShapeGauge.FreeShapeSlider();
            this.freeShapeGaugeVerticalBase = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.freeShapeGaugeVerticalPointer = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.freeShapeGaugeVerticalFrame = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.labelForVerticalPointerValue = new System.Windows.Forms.Label();
            this.labelSliderForVerticalGauge = new System.Windows.Forms.Label();
            this.labelVerticalGauge = new System.Windows.Forms.Label();
            this.labelSliderForVerticalActive = new System.Windows.Forms.Label();
            this.labelSliderForVerticalHover = new System.Windows.Forms.Label();
            this.labelSliderForVerticalNormal = new System.Windows.Forms.Label();
            this.labelSliderForVerticalBase = new System.Windows.Forms.Label();
            this.labelSliderForVerticalLowerBase = new System.Windows.Forms.Label();
            this.labelSliderForVerticalUpButton = new System.Windows.Forms.Label();
            this.labelSliderForVertical = new System.Windows.Forms.Label();
            this.labelSliderForVerticalDownButton = new System.Windows.Forms.Label();
            this.labelVerticalBase = new System.Windows.Forms.Label();
            this.labelVerticalPointer = new System.Windows.Forms.Label();
            this.labelVerticalFrame = new System.Windows.Forms.Label();
            this.pictureBoxSliderSliderBaseForVertical = new System.Windows.Forms.PictureBox();
            this.pictureBoxSliderSliderLowerBaseForVertical = new System.Windows.Forms.PictureBox();
            this.pictureBoxSliderSliderActiveForVertical = new System.Windows.Forms.PictureBox();
            this.pictureBoxSliderSliderHoverForVertical = new System.Windows.Forms.PictureBox();
            this.pictureBoxSliderSliderNormalForVertical = new System.Windows.Forms.PictureBox();
            this.pictureBoxSliderDownButtonActiveForVertical = new System.Windows.Forms.PictureBox();
            this.pictureBoxSliderDownButtonHoverForVertical = new System.Windows.Forms.PictureBox();
            this.pictureBoxSliderDownButtonNormalForVertical = new System.Windows.Forms.PictureBox();
            this.pictureBoxSliderUpButtonActiveForVertical = new System.Windows.Forms.PictureBox();
            this.pictureBoxSliderUpButtonHoverForVertical = new System.Windows.Forms.PictureBox();
            this.pictureBoxSliderUpButtonNormalForVertical = new System.Windows.Forms.PictureBox();
            this.labelVerticalPointerValue = new System.Windows.Forms.Label();
            this.pictureBoxVerticalFrame = new System.Windows.Forms.PictureBox();
            this.pictureBoxVerticalPointer = new System.Windows.Forms.PictureBox();
            this.pictureBoxVerticalBase = new System.Windows.Forms.PictureBox();
            this.Clock = new System.Windows.Forms.TabPage();
            this.freeShapeGaugeClockBase = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.freeShapeGaugeClockSecond = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.freeShapeGaugeClockHour = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.freeShapeGaugeClockMinute = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.freeShapeGaugeClockGlass = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.labelClock = new System.Windows.Forms.Label();
            this.pictureBoxClockGlass = new System.Windows.Forms.PictureBox();
            this.pictureBoxClockMinuteHand = new System.Windows.Forms.PictureBox();
            this.pictureBoxClockHourHand = new System.Windows.Forms.PictureBox();
            this.pictureBoxClockSecondHand = new System.Windows.Forms.PictureBox();
            this.pictureBoxClockBase = new System.Windows.Forms.PictureBox();
            this.Circular = new System.Windows.Forms.TabPage();
            this.freeShapeGaugeCircularBase = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.freeShapeGaugeCircularPointer = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.labelCircularGauge = new System.Windows.Forms.Label();
            this.numericUpDownForCircular = new System.Windows.Forms.NumericUpDown();
            this.pictureBoxCircularPointer = new System.Windows.Forms.PictureBox();
            this.pictureBoxCircularBase = new System.Windows.Forms.PictureBox();
            this.Dual = new System.Windows.Forms.TabPage();
            this.freeShapeGaugeDualBase = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.freeShapeGaugeDualLeftHand = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.freeShapeGaugeDualRightHand = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.freeShapeGaugeDualAxes = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.freeShapeGaugeDualGlass = new Comrade.FreeShapeGauge.FreeShapeGauge();
            this.pictureBoxDualGlass = new System.Windows.Forms.PictureBox();
            this.pictureBoxDualAxes = new System.Windows.Forms.PictureBox();
            this.labelDualGauge = new System.Windows.Forms.Label();
            this.numericUpDownForDualRight = new System.Windows.Forms.NumericUpDown();
            this.numericUpDownForDualLeft = new System.Windows.Forms.NumericUpDown();
            this.pictureBoxDualBase = new System.Windows.Forms.PictureBox();
            this.tabControl4 = new System.Windows.Forms.TabControl();
            this.LeftHand = new System.Windows.Forms.TabPage();
            this.pictureBoxDualLeftHand = new System.Windows.Forms.PictureBox();
            this.RightHand = new System.Windows.Forms.TabPage();
            this.pictureBoxRightHand = new System.Windows.Forms.PictureBox();
            this.timer1 = new System.Windows.Forms.Timer(this.components);
            this.tabControl1.SuspendLayout();
            this.SemiCircularGaugeAndSlider.SuspendLayout();
            this.freeShapeGaugeSemiCircularBase.SuspendLayout();
            this.freeShapeGaugeSemiCircularPointer.SuspendLayout();
            this.freeShapeGaugeSemiCircularGlass.SuspendLayout();
            this.HorizontalGaugeAndSlider.SuspendLayout();
            this.freeShapeGaugeHorizontalSliderBase.SuspendLayout();
            this.freeShapeGaugeHorizontalBBase.SuspendLayout();
            this.freeShapeGaugeHorizontalBPointer.SuspendLayout();
            this.freeShapeGaugeHorizontalBCover.SuspendLayout();
            this.freeShapeGaugeHorizontalABase.SuspendLayout();
            this.freeShapeGaugeHorizontalAPointer.SuspendLayout();
            this.freeShapeGaugeHorizontalACover.SuspendLayout();
            this.tabControl2.SuspendLayout();
            this.Pointer.SuspendLayout();
            this.PointerTranslucent.SuspendLayout();
            this.DialAndJogDial.SuspendLayout();
            this.freeShapeGaugeJogDialBase.SuspendLayout();
            this.freeShapeGaugeDialBase.SuspendLayout();
            this.tabControl3.SuspendLayout();
            this.JogDialNormal.SuspendLayout();
            this.JogDialActive.SuspendLayout();
            this.VerticalGaugeAndSlider.SuspendLayout();
            this.freeShapeGaugeVerticalBase.SuspendLayout();
            this.freeShapeGaugeVerticalPointer.SuspendLayout();
            this.freeShapeGaugeVerticalFrame.SuspendLayout();
            this.Clock.SuspendLayout();
            this.freeShapeGaugeClockBase.SuspendLayout();
            this.freeShapeGaugeClockSecond.SuspendLayout();
            this.freeShapeGaugeClockHour.SuspendLayout();
            this.freeShapeGaugeClockMinute.SuspendLayout();
            this.Circular.SuspendLayout();
            this.freeShapeGaugeCircularBase.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.numericUpDownForCircular)).BeginInit();
            this.Dual.SuspendLayout();
            this.freeShapeGaugeDualBase.SuspendLayout();
            this.freeShapeGaugeDualLeftHand.SuspendLayout();
            this.freeShapeGaugeDualRightHand.SuspendLayout();
            this.freeShapeGaugeDualAxes.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.numericUpDownForDualRight)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.numericUpDownForDualLeft)).BeginInit();
            this.tabControl4.SuspendLayout();
            this.LeftHand.SuspendLayout();
            this.RightHand.SuspendLayout();
            this.SuspendLayout();
            // 
            // tabControl1
            // 
            this.tabControl1.Controls.Add(this.SemiCircularGaugeAndSlider);
            this.tabControl1.Controls.Add(this.HorizontalGaugeAndSlider);
            this.tabControl1.Controls.Add(this.DialAndJogDial);
            this.tabControl1.Controls.Add(this.VerticalGaugeAndSlider);
            this.tabControl1.Controls.Add(this.Clock);
            this.tabControl1.Controls.Add(this.Circular);
            this.tabControl1.Controls.Add(this.Dual);
            this.tabControl1.Font = new System.Drawing.Font("MS UI Gothic", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.tabControl1.Location = new System.Drawing.Point(1, 0);
            this.tabControl1.Multiline = true;
            this.tabControl1.Name = "tabControl1";
            this.tabControl1.SelectedIndex = 0;
            this.tabControl1.Size = new System.Drawing.Size(792, 568);
            this.tabControl1.TabIndex = 1;
            // 
            // SemiCircularGaugeAndSlider
            // 
            this.SemiCircularGaugeAndSlider.BackColor = System.Drawing.SystemColors.Control;
            this.SemiCircularGaugeAndSlider.Controls.Add(this.labelSliderForSemiCircularFocused);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.pictureBoxSliderUpButtonFocusedForSemiCircular);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.pictureBoxSliderDownButtonFocusedForSemiCircular);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.pictureBoxSliderFocusedForSemiCircular);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.pictureBoxSliderFocusedLowerBaseForSemiCircular);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.pictureBoxSliderFocusedBaseForSemiCircular);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.freeShapeSliderForSemiCircular);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.freeShapeGaugeSemiCircularBase);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.labelSemiCircularGlass);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.pictureBoxSemiCircularGlass);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.labelSliderForSemiCircularGauge);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.labelSemiCircularGauge);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.labelSliderForSemiCircularActive);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.labelSliderForSemiCircularHover);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.labelSliderForSemiCircularNormal);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.labelSliderForSemiCircularBase);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.labelSliderForSemiCircularLowerBase);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.labelSliderForSemiCircularUpButton);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.labelSliderForSemiCircular);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.labelSliderForSemiCircularDownButton);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.labelSemiCircularBase);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.labelSemiCircularPointer);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.labelSemiCircularFrame);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.pictureBoxSliderUpButtonHoverForSemiCircular);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.pictureBoxSliderUpButtonActiveForSemiCircular);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.pictureBoxSliderUpButtonNormalForSemiCircular);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.pictureBoxSliderDownButtonHoverForSemiCircular);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.pictureBoxSliderDownButtonActiveForSemiCircular);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.pictureBoxSliderDownButtonNormalForSemiCircular);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.pictureBoxSliderHoverForSemiCircular);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.pictureBoxSliderActiveForSemiCircular);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.pictureBoxSliderNormalForSemiCircular);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.pictureBoxSliderNormalLowerBaseForSemiCircular);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.pictureBoxSliderNormalBaseForSemiCircular);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.pictureBoxSemiCircularFrame);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.pictureBoxSemiCircularPointer);
            this.SemiCircularGaugeAndSlider.Controls.Add(this.pictureBoxSemiCircularBase);
            this.SemiCircularGaugeAndSlider.Location = new System.Drawing.Point(4, 21);
            this.SemiCircularGaugeAndSlider.Name = "SemiCircularGaugeAndSlider";
            this.SemiCircularGaugeAndSlider.Size = new System.Drawing.Size(784, 543);
            this.SemiCircularGaugeAndSlider.TabIndex = 42;
            this.SemiCircularGaugeAndSlider.Text = "上半円ゲージと横スライダ";
            // 
            // labelSliderForSemiCircularFocused
            // 
            this.labelSliderForSemiCircularFocused.AutoSize = true;
            this.labelSliderForSemiCircularFocused.Location = new System.Drawing.Point(536, 456);
            this.labelSliderForSemiCircularFocused.Name = "labelSliderForSemiCircularFocused";
            this.labelSliderForSemiCircularFocused.Size = new System.Drawing.Size(48, 15);
            this.labelSliderForSemiCircularFocused.TabIndex = 60;
            this.labelSliderForSemiCircularFocused.Text = "Focused";
            // 
            // pictureBoxSliderUpButtonFocusedForSemiCircular
            // 
            this.pictureBoxSliderUpButtonFocusedForSemiCircular.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderUpButtonFocusedForSemiCircular.Image")));
            this.pictureBoxSliderUpButtonFocusedForSemiCircular.Location = new System.Drawing.Point(512, 448);
            this.pictureBoxSliderUpButtonFocusedForSemiCircular.Name = "pictureBoxSliderUpButtonFocusedForSemiCircular";
            this.pictureBoxSliderUpButtonFocusedForSemiCircular.Size = new System.Drawing.Size(23, 24);
            this.pictureBoxSliderUpButtonFocusedForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderUpButtonFocusedForSemiCircular.TabIndex = 59;
            this.pictureBoxSliderUpButtonFocusedForSemiCircular.TabStop = false;
            // 
            // pictureBoxSliderDownButtonFocusedForSemiCircular
            // 
            this.pictureBoxSliderDownButtonFocusedForSemiCircular.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderDownButtonFocusedForSemiCircular.Image")));
            this.pictureBoxSliderDownButtonFocusedForSemiCircular.Location = new System.Drawing.Point(288, 448);
            this.pictureBoxSliderDownButtonFocusedForSemiCircular.Name = "pictureBoxSliderDownButtonFocusedForSemiCircular";
            this.pictureBoxSliderDownButtonFocusedForSemiCircular.Size = new System.Drawing.Size(23, 24);
            this.pictureBoxSliderDownButtonFocusedForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderDownButtonFocusedForSemiCircular.TabIndex = 58;
            this.pictureBoxSliderDownButtonFocusedForSemiCircular.TabStop = false;
            // 
            // pictureBoxSliderFocusedForSemiCircular
            // 
            this.pictureBoxSliderFocusedForSemiCircular.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderFocusedForSemiCircular.Image")));
            this.pictureBoxSliderFocusedForSemiCircular.Location = new System.Drawing.Point(408, 448);
            this.pictureBoxSliderFocusedForSemiCircular.Name = "pictureBoxSliderFocusedForSemiCircular";
            this.pictureBoxSliderFocusedForSemiCircular.Size = new System.Drawing.Size(9, 24);
            this.pictureBoxSliderFocusedForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderFocusedForSemiCircular.TabIndex = 57;
            this.pictureBoxSliderFocusedForSemiCircular.TabStop = false;
            // 
            // pictureBoxSliderFocusedLowerBaseForSemiCircular
            // 
            this.pictureBoxSliderFocusedLowerBaseForSemiCircular.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderFocusedLowerBaseForSemiCircular.Image")));
            this.pictureBoxSliderFocusedLowerBaseForSemiCircular.Location = new System.Drawing.Point(352, 448);
            this.pictureBoxSliderFocusedLowerBaseForSemiCircular.Name = "pictureBoxSliderFocusedLowerBaseForSemiCircular";
            this.pictureBoxSliderFocusedLowerBaseForSemiCircular.Size = new System.Drawing.Size(2, 24);
            this.pictureBoxSliderFocusedLowerBaseForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderFocusedLowerBaseForSemiCircular.TabIndex = 56;
            this.pictureBoxSliderFocusedLowerBaseForSemiCircular.TabStop = false;
            // 
            // pictureBoxSliderFocusedBaseForSemiCircular
            // 
            this.pictureBoxSliderFocusedBaseForSemiCircular.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderFocusedBaseForSemiCircular.Image")));
            this.pictureBoxSliderFocusedBaseForSemiCircular.Location = new System.Drawing.Point(464, 448);
            this.pictureBoxSliderFocusedBaseForSemiCircular.Name = "pictureBoxSliderFocusedBaseForSemiCircular";
            this.pictureBoxSliderFocusedBaseForSemiCircular.Size = new System.Drawing.Size(1, 24);
            this.pictureBoxSliderFocusedBaseForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderFocusedBaseForSemiCircular.TabIndex = 55;
            this.pictureBoxSliderFocusedBaseForSemiCircular.TabStop = false;
            // 
            // freeShapeSliderForSemiCircular
            // 
            this.freeShapeSliderForSemiCircular.ActiveDownButtonImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForSemiCircular.ActiveDownButtonImage")));
            this.freeShapeSliderForSemiCircular.ActiveSliderImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForSemiCircular.ActiveSliderImage")));
            this.freeShapeSliderForSemiCircular.ActiveUpButtonImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForSemiCircular.ActiveUpButtonImage")));
            this.freeShapeSliderForSemiCircular.BackColor = System.Drawing.Color.Transparent;
            this.freeShapeSliderForSemiCircular.Cursor = System.Windows.Forms.Cursors.Hand;
            this.freeShapeSliderForSemiCircular.FocusedBaseImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForSemiCircular.FocusedBaseImage")));
            this.freeShapeSliderForSemiCircular.FocusedDownButtonImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForSemiCircular.FocusedDownButtonImage")));
            this.freeShapeSliderForSemiCircular.FocusedLowerBaseImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForSemiCircular.FocusedLowerBaseImage")));
            this.freeShapeSliderForSemiCircular.FocusedSliderImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForSemiCircular.FocusedSliderImage")));
            this.freeShapeSliderForSemiCircular.FocusedUpButtonImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForSemiCircular.FocusedUpButtonImage")));
            this.freeShapeSliderForSemiCircular.HoverDownButtonImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForSemiCircular.HoverDownButtonImage")));
            this.freeShapeSliderForSemiCircular.HoverSliderImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForSemiCircular.HoverSliderImage")));
            this.freeShapeSliderForSemiCircular.HoverUpButtonImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForSemiCircular.HoverUpButtonImage")));
            this.freeShapeSliderForSemiCircular.Interval = 50;
            this.freeShapeSliderForSemiCircular.Location = new System.Drawing.Point(288, 264);
            this.freeShapeSliderForSemiCircular.Maximum = new decimal(new int[] {
            60,
            0,
            0,
            0});
            this.freeShapeSliderForSemiCircular.Name = "freeShapeSliderForSemiCircular";
            this.freeShapeSliderForSemiCircular.NormalBaseImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForSemiCircular.NormalBaseImage")));
            this.freeShapeSliderForSemiCircular.NormalDownButtonImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForSemiCircular.NormalDownButtonImage")));
            this.freeShapeSliderForSemiCircular.NormalLowerBaseImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForSemiCircular.NormalLowerBaseImage")));
            this.freeShapeSliderForSemiCircular.NormalSliderImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForSemiCircular.NormalSliderImage")));
            this.freeShapeSliderForSemiCircular.NormalUpButtonImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForSemiCircular.NormalUpButtonImage")));
            this.freeShapeSliderForSemiCircular.Size = new System.Drawing.Size(248, 24);
            this.freeShapeSliderForSemiCircular.TabIndex = 5;
            this.freeShapeSliderForSemiCircular.Text = "freeShapeSliderForSemiCircular";
            this.freeShapeSliderForSemiCircular.ZyxCode = ((int)(1970118694));
            this.freeShapeSliderForSemiCircular.ZyxData = ((long)(632436782362453904));
            this.freeShapeSliderForSemiCircular.ValueChanged += new Comrade.FreeShapeGauge.ValueChangedEventHandler(this.freeShapeSliderForSemiCircular_ValueChanged);
            // 
            // freeShapeGaugeSemiCircularBase
            // 
            this.freeShapeGaugeSemiCircularBase.Controls.Add(this.freeShapeGaugeSemiCircularPointer);
            this.freeShapeGaugeSemiCircularBase.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeSemiCircularBase.Image")));
            this.freeShapeGaugeSemiCircularBase.Location = new System.Drawing.Point(288, 136);
            this.freeShapeGaugeSemiCircularBase.Name = "freeShapeGaugeSemiCircularBase";
            this.freeShapeGaugeSemiCircularBase.Size = new System.Drawing.Size(253, 126);
            this.freeShapeGaugeSemiCircularBase.TabIndex = 52;
            this.freeShapeGaugeSemiCircularBase.ZyxCode = ((int)(25140977));
            this.freeShapeGaugeSemiCircularBase.ZyxData = ((long)(632436782362554048));
            // 
            // freeShapeGaugeSemiCircularPointer
            // 
            this.freeShapeGaugeSemiCircularPointer.BackColor = System.Drawing.Color.Transparent;
            this.freeShapeGaugeSemiCircularPointer.Controls.Add(this.freeShapeGaugeSemiCircularGlass);
            this.freeShapeGaugeSemiCircularPointer.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Circular;
            this.freeShapeGaugeSemiCircularPointer.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeSemiCircularPointer.Image")));
            this.freeShapeGaugeSemiCircularPointer.Location = new System.Drawing.Point(0, 0);
            this.freeShapeGaugeSemiCircularPointer.Maximum = new decimal(new int[] {
            60,
            0,
            0,
            0});
            this.freeShapeGaugeSemiCircularPointer.Name = "freeShapeGaugeSemiCircularPointer";
            this.freeShapeGaugeSemiCircularPointer.Pivot = new System.Drawing.Point(126, 132);
            this.freeShapeGaugeSemiCircularPointer.ScreenMaximum = 67F;
            this.freeShapeGaugeSemiCircularPointer.ScreenMinimum = -67F;
            this.freeShapeGaugeSemiCircularPointer.Size = new System.Drawing.Size(252, 240);
            this.freeShapeGaugeSemiCircularPointer.TabIndex = 0;
            this.freeShapeGaugeSemiCircularPointer.ZyxCode = ((int)(693502598));
            this.freeShapeGaugeSemiCircularPointer.ZyxData = ((long)(632436782362554048));
            // 
            // freeShapeGaugeSemiCircularGlass
            // 
            this.freeShapeGaugeSemiCircularGlass.Controls.Add(this.freeShapeGaugeSemiCircularFrame);
            this.freeShapeGaugeSemiCircularGlass.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeSemiCircularGlass.Image")));
            this.freeShapeGaugeSemiCircularGlass.Location = new System.Drawing.Point(0, 0);
            this.freeShapeGaugeSemiCircularGlass.Name = "freeShapeGaugeSemiCircularGlass";
            this.freeShapeGaugeSemiCircularGlass.Size = new System.Drawing.Size(253, 126);
            this.freeShapeGaugeSemiCircularGlass.TabIndex = 53;
            this.freeShapeGaugeSemiCircularGlass.ZyxCode = ((int)(25140977));
            this.freeShapeGaugeSemiCircularGlass.ZyxData = ((long)(632436782362554048));
            // 
            // freeShapeGaugeSemiCircularFrame
            // 
            this.freeShapeGaugeSemiCircularFrame.BackColor = System.Drawing.Color.Transparent;
            this.freeShapeGaugeSemiCircularFrame.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeSemiCircularFrame.Image")));
            this.freeShapeGaugeSemiCircularFrame.Location = new System.Drawing.Point(0, 0);
            this.freeShapeGaugeSemiCircularFrame.Name = "freeShapeGaugeSemiCircularFrame";
            this.freeShapeGaugeSemiCircularFrame.Size = new System.Drawing.Size(253, 126);
            this.freeShapeGaugeSemiCircularFrame.TabIndex = 0;
            this.freeShapeGaugeSemiCircularFrame.ZyxCode = ((int)(25140977));
            this.freeShapeGaugeSemiCircularFrame.ZyxData = ((long)(632436782362554048));
            // 
            // labelSemiCircularGlass
            // 
            this.labelSemiCircularGlass.AutoSize = true;
            this.labelSemiCircularGlass.Location = new System.Drawing.Point(16, 144);
            this.labelSemiCircularGlass.Name = "labelSemiCircularGlass";
            this.labelSemiCircularGlass.Size = new System.Drawing.Size(33, 15);
            this.labelSemiCircularGlass.TabIndex = 1;
            this.labelSemiCircularGlass.Text = "Glass";
            // 
            // pictureBoxSemiCircularGlass
            // 
            this.pictureBoxSemiCircularGlass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pictureBoxSemiCircularGlass.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSemiCircularGlass.Image")));
            this.pictureBoxSemiCircularGlass.Location = new System.Drawing.Point(8, 136);
            this.pictureBoxSemiCircularGlass.Name = "pictureBoxSemiCircularGlass";
            this.pictureBoxSemiCircularGlass.Size = new System.Drawing.Size(253, 126);
            this.pictureBoxSemiCircularGlass.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSemiCircularGlass.TabIndex = 50;
            this.pictureBoxSemiCircularGlass.TabStop = false;
            // 
            // labelSliderForSemiCircularGauge
            // 
            this.labelSliderForSemiCircularGauge.AutoSize = true;
            this.labelSliderForSemiCircularGauge.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.labelSliderForSemiCircularGauge.Location = new System.Drawing.Point(536, 272);
            this.labelSliderForSemiCircularGauge.Name = "labelSliderForSemiCircularGauge";
            this.labelSliderForSemiCircularGauge.TabIndex = 11;
            this.labelSliderForSemiCircularGauge.Text = "FreeShapeSlider";
            // 
            // labelSemiCircularGauge
            // 
            this.labelSemiCircularGauge.AutoSize = true;
            this.labelSemiCircularGauge.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.labelSemiCircularGauge.Location = new System.Drawing.Point(336, 120);
            this.labelSemiCircularGauge.Name = "labelSemiCircularGauge";
            this.labelSemiCircularGauge.Size = new System.Drawing.Size(147, 16);
            this.labelSemiCircularGauge.TabIndex = 4;
            this.labelSemiCircularGauge.Text = "4 layer FreeShapeGauge";
            // 
            // labelSliderForSemiCircularActive
            // 
            this.labelSliderForSemiCircularActive.AutoSize = true;
            this.labelSliderForSemiCircularActive.Location = new System.Drawing.Point(536, 408);
            this.labelSliderForSemiCircularActive.Name = "labelSliderForSemiCircularActive";
            this.labelSliderForSemiCircularActive.Size = new System.Drawing.Size(38, 15);
            this.labelSliderForSemiCircularActive.TabIndex = 14;
            this.labelSliderForSemiCircularActive.Text = "Active";
            // 
            // labelSliderForSemiCircularHover
            // 
            this.labelSliderForSemiCircularHover.AutoSize = true;
            this.labelSliderForSemiCircularHover.Location = new System.Drawing.Point(536, 360);
            this.labelSliderForSemiCircularHover.Name = "labelSliderForSemiCircularHover";
            this.labelSliderForSemiCircularHover.Size = new System.Drawing.Size(35, 15);
            this.labelSliderForSemiCircularHover.TabIndex = 13;
            this.labelSliderForSemiCircularHover.Text = "Hover";
            // 
            // labelSliderForSemiCircularNormal
            // 
            this.labelSliderForSemiCircularNormal.AutoSize = true;
            this.labelSliderForSemiCircularNormal.Location = new System.Drawing.Point(536, 312);
            this.labelSliderForSemiCircularNormal.Name = "labelSliderForSemiCircularNormal";
            this.labelSliderForSemiCircularNormal.Size = new System.Drawing.Size(41, 15);
            this.labelSliderForSemiCircularNormal.TabIndex = 12;
            this.labelSliderForSemiCircularNormal.Text = "Normal";
            // 
            // labelSliderForSemiCircularBase
            // 
            this.labelSliderForSemiCircularBase.AutoSize = true;
            this.labelSliderForSemiCircularBase.Location = new System.Drawing.Point(448, 336);
            this.labelSliderForSemiCircularBase.Name = "labelSliderForSemiCircularBase";
            this.labelSliderForSemiCircularBase.Size = new System.Drawing.Size(30, 15);
            this.labelSliderForSemiCircularBase.TabIndex = 7;
            this.labelSliderForSemiCircularBase.Text = "Base";
            // 
            // labelSliderForSemiCircularLowerBase
            // 
            this.labelSliderForSemiCircularLowerBase.AutoSize = true;
            this.labelSliderForSemiCircularLowerBase.Location = new System.Drawing.Point(328, 336);
            this.labelSliderForSemiCircularLowerBase.Name = "labelSliderForSemiCircularLowerBase";
            this.labelSliderForSemiCircularLowerBase.Size = new System.Drawing.Size(62, 15);
            this.labelSliderForSemiCircularLowerBase.TabIndex = 6;
            this.labelSliderForSemiCircularLowerBase.Text = "LowerBase";
            // 
            // labelSliderForSemiCircularUpButton
            // 
            this.labelSliderForSemiCircularUpButton.AutoSize = true;
            this.labelSliderForSemiCircularUpButton.Location = new System.Drawing.Point(488, 480);
            this.labelSliderForSemiCircularUpButton.Name = "labelSliderForSemiCircularUpButton";
            this.labelSliderForSemiCircularUpButton.Size = new System.Drawing.Size(54, 15);
            this.labelSliderForSemiCircularUpButton.TabIndex = 10;
            this.labelSliderForSemiCircularUpButton.Text = "UpButton";
            // 
            // labelSliderForSemiCircular
            // 
            this.labelSliderForSemiCircular.AutoSize = true;
            this.labelSliderForSemiCircular.Location = new System.Drawing.Point(400, 480);
            this.labelSliderForSemiCircular.Name = "labelSliderForSemiCircular";
            this.labelSliderForSemiCircular.Size = new System.Drawing.Size(34, 15);
            this.labelSliderForSemiCircular.TabIndex = 9;
            this.labelSliderForSemiCircular.Text = "Slider";
            // 
            // labelSliderForSemiCircularDownButton
            // 
            this.labelSliderForSemiCircularDownButton.AutoSize = true;
            this.labelSliderForSemiCircularDownButton.Location = new System.Drawing.Point(280, 480);
            this.labelSliderForSemiCircularDownButton.Name = "labelSliderForSemiCircularDownButton";
            this.labelSliderForSemiCircularDownButton.Size = new System.Drawing.Size(68, 15);
            this.labelSliderForSemiCircularDownButton.TabIndex = 8;
            this.labelSliderForSemiCircularDownButton.Text = "DownButton";
            // 
            // labelSemiCircularBase
            // 
            this.labelSemiCircularBase.AutoSize = true;
            this.labelSemiCircularBase.Location = new System.Drawing.Point(16, 408);
            this.labelSemiCircularBase.Name = "labelSemiCircularBase";
            this.labelSemiCircularBase.Size = new System.Drawing.Size(30, 15);
            this.labelSemiCircularBase.TabIndex = 3;
            this.labelSemiCircularBase.Text = "Base";
            // 
            // labelSemiCircularPointer
            // 
            this.labelSemiCircularPointer.AutoSize = true;
            this.labelSemiCircularPointer.Location = new System.Drawing.Point(16, 272);
            this.labelSemiCircularPointer.Name = "labelSemiCircularPointer";
            this.labelSemiCircularPointer.Size = new System.Drawing.Size(42, 15);
            this.labelSemiCircularPointer.TabIndex = 2;
            this.labelSemiCircularPointer.Text = "Pointer";
            // 
            // labelSemiCircularFrame
            // 
            this.labelSemiCircularFrame.AutoSize = true;
            this.labelSemiCircularFrame.Location = new System.Drawing.Point(16, 16);
            this.labelSemiCircularFrame.Name = "labelSemiCircularFrame";
            this.labelSemiCircularFrame.Size = new System.Drawing.Size(37, 15);
            this.labelSemiCircularFrame.TabIndex = 0;
            this.labelSemiCircularFrame.Text = "Frame";
            // 
            // pictureBoxSliderUpButtonHoverForSemiCircular
            // 
            this.pictureBoxSliderUpButtonHoverForSemiCircular.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderUpButtonHoverForSemiCircular.Image")));
            this.pictureBoxSliderUpButtonHoverForSemiCircular.Location = new System.Drawing.Point(512, 352);
            this.pictureBoxSliderUpButtonHoverForSemiCircular.Name = "pictureBoxSliderUpButtonHoverForSemiCircular";
            this.pictureBoxSliderUpButtonHoverForSemiCircular.Size = new System.Drawing.Size(23, 24);
            this.pictureBoxSliderUpButtonHoverForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderUpButtonHoverForSemiCircular.TabIndex = 35;
            this.pictureBoxSliderUpButtonHoverForSemiCircular.TabStop = false;
            // 
            // pictureBoxSliderUpButtonActiveForSemiCircular
            // 
            this.pictureBoxSliderUpButtonActiveForSemiCircular.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderUpButtonActiveForSemiCircular.Image")));
            this.pictureBoxSliderUpButtonActiveForSemiCircular.Location = new System.Drawing.Point(512, 400);
            this.pictureBoxSliderUpButtonActiveForSemiCircular.Name = "pictureBoxSliderUpButtonActiveForSemiCircular";
            this.pictureBoxSliderUpButtonActiveForSemiCircular.Size = new System.Drawing.Size(23, 24);
            this.pictureBoxSliderUpButtonActiveForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderUpButtonActiveForSemiCircular.TabIndex = 34;
            this.pictureBoxSliderUpButtonActiveForSemiCircular.TabStop = false;
            // 
            // pictureBoxSliderUpButtonNormalForSemiCircular
            // 
            this.pictureBoxSliderUpButtonNormalForSemiCircular.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderUpButtonNormalForSemiCircular.Image")));
            this.pictureBoxSliderUpButtonNormalForSemiCircular.Location = new System.Drawing.Point(512, 304);
            this.pictureBoxSliderUpButtonNormalForSemiCircular.Name = "pictureBoxSliderUpButtonNormalForSemiCircular";
            this.pictureBoxSliderUpButtonNormalForSemiCircular.Size = new System.Drawing.Size(23, 24);
            this.pictureBoxSliderUpButtonNormalForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderUpButtonNormalForSemiCircular.TabIndex = 33;
            this.pictureBoxSliderUpButtonNormalForSemiCircular.TabStop = false;
            // 
            // pictureBoxSliderDownButtonHoverForSemiCircular
            // 
            this.pictureBoxSliderDownButtonHoverForSemiCircular.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderDownButtonHoverForSemiCircular.Image")));
            this.pictureBoxSliderDownButtonHoverForSemiCircular.Location = new System.Drawing.Point(288, 352);
            this.pictureBoxSliderDownButtonHoverForSemiCircular.Name = "pictureBoxSliderDownButtonHoverForSemiCircular";
            this.pictureBoxSliderDownButtonHoverForSemiCircular.Size = new System.Drawing.Size(23, 24);
            this.pictureBoxSliderDownButtonHoverForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderDownButtonHoverForSemiCircular.TabIndex = 31;
            this.pictureBoxSliderDownButtonHoverForSemiCircular.TabStop = false;
            // 
            // pictureBoxSliderDownButtonActiveForSemiCircular
            // 
            this.pictureBoxSliderDownButtonActiveForSemiCircular.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderDownButtonActiveForSemiCircular.Image")));
            this.pictureBoxSliderDownButtonActiveForSemiCircular.Location = new System.Drawing.Point(288, 400);
            this.pictureBoxSliderDownButtonActiveForSemiCircular.Name = "pictureBoxSliderDownButtonActiveForSemiCircular";
            this.pictureBoxSliderDownButtonActiveForSemiCircular.Size = new System.Drawing.Size(23, 24);
            this.pictureBoxSliderDownButtonActiveForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderDownButtonActiveForSemiCircular.TabIndex = 30;
            this.pictureBoxSliderDownButtonActiveForSemiCircular.TabStop = false;
            // 
            // pictureBoxSliderDownButtonNormalForSemiCircular
            // 
            this.pictureBoxSliderDownButtonNormalForSemiCircular.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderDownButtonNormalForSemiCircular.Image")));
            this.pictureBoxSliderDownButtonNormalForSemiCircular.Location = new System.Drawing.Point(288, 304);
            this.pictureBoxSliderDownButtonNormalForSemiCircular.Name = "pictureBoxSliderDownButtonNormalForSemiCircular";
            this.pictureBoxSliderDownButtonNormalForSemiCircular.Size = new System.Drawing.Size(23, 24);
            this.pictureBoxSliderDownButtonNormalForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderDownButtonNormalForSemiCircular.TabIndex = 29;
            this.pictureBoxSliderDownButtonNormalForSemiCircular.TabStop = false;
            // 
            // pictureBoxSliderHoverForSemiCircular
            // 
            this.pictureBoxSliderHoverForSemiCircular.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderHoverForSemiCircular.Image")));
            this.pictureBoxSliderHoverForSemiCircular.Location = new System.Drawing.Point(408, 352);
            this.pictureBoxSliderHoverForSemiCircular.Name = "pictureBoxSliderHoverForSemiCircular";
            this.pictureBoxSliderHoverForSemiCircular.Size = new System.Drawing.Size(9, 24);
            this.pictureBoxSliderHoverForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderHoverForSemiCircular.TabIndex = 28;
            this.pictureBoxSliderHoverForSemiCircular.TabStop = false;
            // 
            // pictureBoxSliderActiveForSemiCircular
            // 
            this.pictureBoxSliderActiveForSemiCircular.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderActiveForSemiCircular.Image")));
            this.pictureBoxSliderActiveForSemiCircular.Location = new System.Drawing.Point(408, 400);
            this.pictureBoxSliderActiveForSemiCircular.Name = "pictureBoxSliderActiveForSemiCircular";
            this.pictureBoxSliderActiveForSemiCircular.Size = new System.Drawing.Size(9, 24);
            this.pictureBoxSliderActiveForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderActiveForSemiCircular.TabIndex = 27;
            this.pictureBoxSliderActiveForSemiCircular.TabStop = false;
            // 
            // pictureBoxSliderNormalForSemiCircular
            // 
            this.pictureBoxSliderNormalForSemiCircular.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderNormalForSemiCircular.Image")));
            this.pictureBoxSliderNormalForSemiCircular.Location = new System.Drawing.Point(408, 304);
            this.pictureBoxSliderNormalForSemiCircular.Name = "pictureBoxSliderNormalForSemiCircular";
            this.pictureBoxSliderNormalForSemiCircular.Size = new System.Drawing.Size(9, 24);
            this.pictureBoxSliderNormalForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderNormalForSemiCircular.TabIndex = 26;
            this.pictureBoxSliderNormalForSemiCircular.TabStop = false;
            // 
            // pictureBoxSliderNormalLowerBaseForSemiCircular
            // 
            this.pictureBoxSliderNormalLowerBaseForSemiCircular.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderNormalLowerBaseForSemiCircular.Image")));
            this.pictureBoxSliderNormalLowerBaseForSemiCircular.Location = new System.Drawing.Point(352, 304);
            this.pictureBoxSliderNormalLowerBaseForSemiCircular.Name = "pictureBoxSliderNormalLowerBaseForSemiCircular";
            this.pictureBoxSliderNormalLowerBaseForSemiCircular.Size = new System.Drawing.Size(2, 24);
            this.pictureBoxSliderNormalLowerBaseForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderNormalLowerBaseForSemiCircular.TabIndex = 25;
            this.pictureBoxSliderNormalLowerBaseForSemiCircular.TabStop = false;
            // 
            // pictureBoxSliderNormalBaseForSemiCircular
            // 
            this.pictureBoxSliderNormalBaseForSemiCircular.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderNormalBaseForSemiCircular.Image")));
            this.pictureBoxSliderNormalBaseForSemiCircular.Location = new System.Drawing.Point(464, 304);
            this.pictureBoxSliderNormalBaseForSemiCircular.Name = "pictureBoxSliderNormalBaseForSemiCircular";
            this.pictureBoxSliderNormalBaseForSemiCircular.Size = new System.Drawing.Size(1, 24);
            this.pictureBoxSliderNormalBaseForSemiCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderNormalBaseForSemiCircular.TabIndex = 24;
            this.pictureBoxSliderNormalBaseForSemiCircular.TabStop = false;
            // 
            // pictureBoxSemiCircularFrame
            // 
            this.pictureBoxSemiCircularFrame.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pictureBoxSemiCircularFrame.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSemiCircularFrame.Image")));
            this.pictureBoxSemiCircularFrame.Location = new System.Drawing.Point(8, 8);
            this.pictureBoxSemiCircularFrame.Name = "pictureBoxSemiCircularFrame";
            this.pictureBoxSemiCircularFrame.Size = new System.Drawing.Size(253, 126);
            this.pictureBoxSemiCircularFrame.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSemiCircularFrame.TabIndex = 23;
            this.pictureBoxSemiCircularFrame.TabStop = false;
            // 
            // pictureBoxSemiCircularPointer
            // 
            this.pictureBoxSemiCircularPointer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pictureBoxSemiCircularPointer.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSemiCircularPointer.Image")));
            this.pictureBoxSemiCircularPointer.Location = new System.Drawing.Point(8, 264);
            this.pictureBoxSemiCircularPointer.Name = "pictureBoxSemiCircularPointer";
            this.pictureBoxSemiCircularPointer.Size = new System.Drawing.Size(252, 132);
            this.pictureBoxSemiCircularPointer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSemiCircularPointer.TabIndex = 22;
            this.pictureBoxSemiCircularPointer.TabStop = false;
            // 
            // pictureBoxSemiCircularBase
            // 
            this.pictureBoxSemiCircularBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pictureBoxSemiCircularBase.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSemiCircularBase.Image")));
            this.pictureBoxSemiCircularBase.Location = new System.Drawing.Point(8, 400);
            this.pictureBoxSemiCircularBase.Name = "pictureBoxSemiCircularBase";
            this.pictureBoxSemiCircularBase.Size = new System.Drawing.Size(253, 126);
            this.pictureBoxSemiCircularBase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSemiCircularBase.TabIndex = 21;
            this.pictureBoxSemiCircularBase.TabStop = false;
            // 
            // HorizontalGaugeAndSlider
            // 
            this.HorizontalGaugeAndSlider.BackColor = System.Drawing.SystemColors.Control;
            this.HorizontalGaugeAndSlider.Controls.Add(this.freeShapeSliderForHorizontalSolo);
            this.HorizontalGaugeAndSlider.Controls.Add(this.freeShapeGaugeHorizontalSliderBase);
            this.HorizontalGaugeAndSlider.Controls.Add(this.freeShapeGaugeHorizontalBBase);
            this.HorizontalGaugeAndSlider.Controls.Add(this.freeShapeGaugeHorizontalABase);
            this.HorizontalGaugeAndSlider.Controls.Add(this.labelSliderForHorizontal);
            this.HorizontalGaugeAndSlider.Controls.Add(this.labelHorizontalBGauge);
            this.HorizontalGaugeAndSlider.Controls.Add(this.pictureBoxHorizontalSliderBase);
            this.HorizontalGaugeAndSlider.Controls.Add(this.labelSliderForHorizontalSolo);
            this.HorizontalGaugeAndSlider.Controls.Add(this.labelHorizontalAGauge);
            this.HorizontalGaugeAndSlider.Controls.Add(this.labelHorizontalBValue);
            this.HorizontalGaugeAndSlider.Controls.Add(this.labelHorizontalBPanel);
            this.HorizontalGaugeAndSlider.Controls.Add(this.labelHorizontalAValue);
            this.HorizontalGaugeAndSlider.Controls.Add(this.labelHorizontalAPanel);
            this.HorizontalGaugeAndSlider.Controls.Add(this.pictureBoxHorizontalCover);
            this.HorizontalGaugeAndSlider.Controls.Add(this.tabControl2);
            this.HorizontalGaugeAndSlider.Controls.Add(this.pictureBoxHorizontalBase);
            this.HorizontalGaugeAndSlider.Location = new System.Drawing.Point(4, 21);
            this.HorizontalGaugeAndSlider.Name = "HorizontalGaugeAndSlider";
            this.HorizontalGaugeAndSlider.Size = new System.Drawing.Size(784, 543);
            this.HorizontalGaugeAndSlider.TabIndex = 43;
            this.HorizontalGaugeAndSlider.Text = "横ゲージと横スライダ";
            this.HorizontalGaugeAndSlider.Visible = false;
            // 
            // freeShapeSliderForHorizontalSolo
            // 
            this.freeShapeSliderForHorizontalSolo.BackColor = System.Drawing.Color.White;
            this.freeShapeSliderForHorizontalSolo.Cursor = System.Windows.Forms.Cursors.Hand;
            this.freeShapeSliderForHorizontalSolo.Interval = 50;
            this.freeShapeSliderForHorizontalSolo.Location = new System.Drawing.Point(343, 440);
            this.freeShapeSliderForHorizontalSolo.Maximum = new decimal(new int[] {
            30,
            0,
            0,
            0});
            this.freeShapeSliderForHorizontalSolo.Name = "freeShapeSliderForHorizontalSolo";
            this.freeShapeSliderForHorizontalSolo.NormalSliderImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForHorizontalSolo.NormalSliderImage")));
            this.freeShapeSliderForHorizontalSolo.Size = new System.Drawing.Size(255, 20);
            this.freeShapeSliderForHorizontalSolo.TabIndex = 57;
            this.freeShapeSliderForHorizontalSolo.UseButtons = false;
            this.freeShapeSliderForHorizontalSolo.ZyxCode = ((int)(422751564));
            this.freeShapeSliderForHorizontalSolo.ZyxData = ((long)(632436782384786016));
            this.freeShapeSliderForHorizontalSolo.ValueChanged += new Comrade.FreeShapeGauge.ValueChangedEventHandler(this.freeShapeSliderForHorizontalSolo_ValueChanged);
            // 
            // freeShapeGaugeHorizontalSliderBase
            // 
            this.freeShapeGaugeHorizontalSliderBase.Controls.Add(this.freeShapeSliderForHorizontal);
            this.freeShapeGaugeHorizontalSliderBase.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeHorizontalSliderBase.Image")));
            this.freeShapeGaugeHorizontalSliderBase.Location = new System.Drawing.Point(328, 376);
            this.freeShapeGaugeHorizontalSliderBase.Name = "freeShapeGaugeHorizontalSliderBase";
            this.freeShapeGaugeHorizontalSliderBase.Size = new System.Drawing.Size(285, 48);
            this.freeShapeGaugeHorizontalSliderBase.TabIndex = 56;
            this.freeShapeGaugeHorizontalSliderBase.ZyxCode = ((int)(192928522));
            this.freeShapeGaugeHorizontalSliderBase.ZyxData = ((long)(632436782384886160));
            // 
            // freeShapeSliderForHorizontal
            // 
            this.freeShapeSliderForHorizontal.BackColor = System.Drawing.Color.Transparent;
            this.freeShapeSliderForHorizontal.Cursor = System.Windows.Forms.Cursors.Hand;
            this.freeShapeSliderForHorizontal.Interval = 50;
            this.freeShapeSliderForHorizontal.Location = new System.Drawing.Point(15, 14);
            this.freeShapeSliderForHorizontal.Maximum = new decimal(new int[] {
            30,
            0,
            0,
            0});
            this.freeShapeSliderForHorizontal.Name = "freeShapeSliderForHorizontal";
            this.freeShapeSliderForHorizontal.NormalSliderImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForHorizontal.NormalSliderImage")));
            this.freeShapeSliderForHorizontal.Size = new System.Drawing.Size(255, 20);
            this.freeShapeSliderForHorizontal.TabIndex = 0;
            this.freeShapeSliderForHorizontal.UseButtons = false;
            this.freeShapeSliderForHorizontal.ZyxCode = ((int)(422851708));
            this.freeShapeSliderForHorizontal.ZyxData = ((long)(632436782384886160));
            this.freeShapeSliderForHorizontal.ValueChanged += new Comrade.FreeShapeGauge.ValueChangedEventHandler(this.freeShapeSliderForHorizontal_ValueChanged);
            // 
            // freeShapeGaugeHorizontalBBase
            // 
            this.freeShapeGaugeHorizontalBBase.Controls.Add(this.freeShapeGaugeHorizontalBPointer);
            this.freeShapeGaugeHorizontalBBase.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeHorizontalBBase.Image")));
            this.freeShapeGaugeHorizontalBBase.Location = new System.Drawing.Point(320, 200);
            this.freeShapeGaugeHorizontalBBase.Name = "freeShapeGaugeHorizontalBBase";
            this.freeShapeGaugeHorizontalBBase.Size = new System.Drawing.Size(293, 148);
            this.freeShapeGaugeHorizontalBBase.TabIndex = 60;
            this.freeShapeGaugeHorizontalBBase.ZyxCode = ((int)(1160346200));
            this.freeShapeGaugeHorizontalBBase.ZyxData = ((long)(632436782384986304));
            // 
            // freeShapeGaugeHorizontalBPointer
            // 
            this.freeShapeGaugeHorizontalBPointer.BackColor = System.Drawing.Color.Transparent;
            this.freeShapeGaugeHorizontalBPointer.Controls.Add(this.freeShapeGaugeHorizontalBCover);
            this.freeShapeGaugeHorizontalBPointer.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Horizontal;
            this.freeShapeGaugeHorizontalBPointer.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeHorizontalBPointer.Image")));
            this.freeShapeGaugeHorizontalBPointer.Location = new System.Drawing.Point(0, 0);
            this.freeShapeGaugeHorizontalBPointer.Maximum = new decimal(new int[] {
            30,
            0,
            0,
            0});
            this.freeShapeGaugeHorizontalBPointer.Name = "freeShapeGaugeHorizontalBPointer";
            this.freeShapeGaugeHorizontalBPointer.ScreenMaximum = 254F;
            this.freeShapeGaugeHorizontalBPointer.ScreenMinimum = 14F;
            this.freeShapeGaugeHorizontalBPointer.ScreenValue = 14F;
            this.freeShapeGaugeHorizontalBPointer.Size = new System.Drawing.Size(293, 148);
            this.freeShapeGaugeHorizontalBPointer.TabIndex = 0;
            this.freeShapeGaugeHorizontalBPointer.ZyxCode = ((int)(1160346200));
            this.freeShapeGaugeHorizontalBPointer.ZyxData = ((long)(632436782384986304));
            // 
            // freeShapeGaugeHorizontalBCover
            // 
            this.freeShapeGaugeHorizontalBCover.BackColor = System.Drawing.Color.Transparent;
            this.freeShapeGaugeHorizontalBCover.Controls.Add(this.labelForHorizontalBPointerValue);
            this.freeShapeGaugeHorizontalBCover.Controls.Add(this.labelForHorizontalB);
            this.freeShapeGaugeHorizontalBCover.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeHorizontalBCover.Image")));
            this.freeShapeGaugeHorizontalBCover.Location = new System.Drawing.Point(0, 0);
            this.freeShapeGaugeHorizontalBCover.Name = "freeShapeGaugeHorizontalBCover";
            this.freeShapeGaugeHorizontalBCover.Size = new System.Drawing.Size(293, 148);
            this.freeShapeGaugeHorizontalBCover.TabIndex = 0;
            this.freeShapeGaugeHorizontalBCover.ZyxCode = ((int)(1160346200));
            this.freeShapeGaugeHorizontalBCover.ZyxData = ((long)(632436782384986304));
            // 
            // labelForHorizontalBPointerValue
            // 
            this.labelForHorizontalBPointerValue.Font = new System.Drawing.Font("7barSPBd", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelForHorizontalBPointerValue.ForeColor = System.Drawing.Color.Cyan;
            this.labelForHorizontalBPointerValue.Location = new System.Drawing.Point(32, 48);
            this.labelForHorizontalBPointerValue.Name = "labelForHorizontalBPointerValue";
            this.labelForHorizontalBPointerValue.Size = new System.Drawing.Size(40, 24);
            this.labelForHorizontalBPointerValue.TabIndex = 1;
            this.labelForHorizontalBPointerValue.Text = "0";
            this.labelForHorizontalBPointerValue.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // labelForHorizontalB
            // 
            this.labelForHorizontalB.AutoSize = true;
            this.labelForHorizontalB.Font = new System.Drawing.Font("MS UI Gothic", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.labelForHorizontalB.ForeColor = System.Drawing.Color.White;
            this.labelForHorizontalB.Location = new System.Drawing.Point(24, 24);
            this.labelForHorizontalB.Name = "labelForHorizontalB";
            this.labelForHorizontalB.Size = new System.Drawing.Size(72, 15);
            this.labelForHorizontalB.TabIndex = 0;
            this.labelForHorizontalB.Text = "半透明パネル";
            // 
            // freeShapeGaugeHorizontalABase
            // 
            this.freeShapeGaugeHorizontalABase.Controls.Add(this.freeShapeGaugeHorizontalAPointer);
            this.freeShapeGaugeHorizontalABase.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeHorizontalABase.Image")));
            this.freeShapeGaugeHorizontalABase.Location = new System.Drawing.Point(320, 32);
            this.freeShapeGaugeHorizontalABase.Name = "freeShapeGaugeHorizontalABase";
            this.freeShapeGaugeHorizontalABase.Size = new System.Drawing.Size(293, 148);
            this.freeShapeGaugeHorizontalABase.TabIndex = 59;
            this.freeShapeGaugeHorizontalABase.ZyxCode = ((int)(1160446344));
            this.freeShapeGaugeHorizontalABase.ZyxData = ((long)(632436782385086448));
            // 
            // freeShapeGaugeHorizontalAPointer
            // 
            this.freeShapeGaugeHorizontalAPointer.BackColor = System.Drawing.Color.Transparent;
            this.freeShapeGaugeHorizontalAPointer.Controls.Add(this.freeShapeGaugeHorizontalACover);
            this.freeShapeGaugeHorizontalAPointer.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Horizontal;
            this.freeShapeGaugeHorizontalAPointer.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeHorizontalAPointer.Image")));
            this.freeShapeGaugeHorizontalAPointer.Location = new System.Drawing.Point(0, 0);
            this.freeShapeGaugeHorizontalAPointer.Maximum = new decimal(new int[] {
            30,
            0,
            0,
            0});
            this.freeShapeGaugeHorizontalAPointer.Name = "freeShapeGaugeHorizontalAPointer";
            this.freeShapeGaugeHorizontalAPointer.ScreenMaximum = 254F;
            this.freeShapeGaugeHorizontalAPointer.ScreenMinimum = 14F;
            this.freeShapeGaugeHorizontalAPointer.ScreenValue = 14F;
            this.freeShapeGaugeHorizontalAPointer.Size = new System.Drawing.Size(293, 148);
            this.freeShapeGaugeHorizontalAPointer.TabIndex = 0;
            this.freeShapeGaugeHorizontalAPointer.ZyxCode = ((int)(1160446344));
            this.freeShapeGaugeHorizontalAPointer.ZyxData = ((long)(632436782385086448));
            // 
            // freeShapeGaugeHorizontalACover
            // 
            this.freeShapeGaugeHorizontalACover.BackColor = System.Drawing.Color.Transparent;
            this.freeShapeGaugeHorizontalACover.Controls.Add(this.labelForHorizontalAPointerValue);
            this.freeShapeGaugeHorizontalACover.Controls.Add(this.labelForHorizontalA);
            this.freeShapeGaugeHorizontalACover.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeHorizontalACover.Image")));
            this.freeShapeGaugeHorizontalACover.Location = new System.Drawing.Point(0, 0);
            this.freeShapeGaugeHorizontalACover.Name = "freeShapeGaugeHorizontalACover";
            this.freeShapeGaugeHorizontalACover.Size = new System.Drawing.Size(293, 148);
            this.freeShapeGaugeHorizontalACover.TabIndex = 0;
            this.freeShapeGaugeHorizontalACover.ZyxCode = ((int)(1160446344));
            this.freeShapeGaugeHorizontalACover.ZyxData = ((long)(632436782385086448));
            // 
            // labelForHorizontalAPointerValue
            // 
            this.labelForHorizontalAPointerValue.Font = new System.Drawing.Font("7barP", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelForHorizontalAPointerValue.ForeColor = System.Drawing.Color.Lime;
            this.labelForHorizontalAPointerValue.Location = new System.Drawing.Point(32, 48);
            this.labelForHorizontalAPointerValue.Name = "labelForHorizontalAPointerValue";
            this.labelForHorizontalAPointerValue.Size = new System.Drawing.Size(40, 24);
            this.labelForHorizontalAPointerValue.TabIndex = 1;
            this.labelForHorizontalAPointerValue.Text = "0";
            this.labelForHorizontalAPointerValue.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // labelForHorizontalA
            // 
            this.labelForHorizontalA.AutoSize = true;
            this.labelForHorizontalA.Font = new System.Drawing.Font("MS UI Gothic", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.labelForHorizontalA.ForeColor = System.Drawing.Color.White;
            this.labelForHorizontalA.Location = new System.Drawing.Point(24, 24);
            this.labelForHorizontalA.Name = "labelForHorizontalA";
            this.labelForHorizontalA.Size = new System.Drawing.Size(72, 15);
            this.labelForHorizontalA.TabIndex = 0;
            this.labelForHorizontalA.Text = "不透明パネル";
            // 
            // labelSliderForHorizontal
            // 
            this.labelSliderForHorizontal.AutoSize = true;
            this.labelSliderForHorizontal.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.labelSliderForHorizontal.Location = new System.Drawing.Point(392, 360);
            this.labelSliderForHorizontal.Name = "labelSliderForHorizontal";
            this.labelSliderForHorizontal.Size = new System.Drawing.Size(215, 16);
            this.labelSliderForHorizontal.TabIndex = 55;
            this.labelSliderForHorizontal.Text = "FreeShapeGauge + FreeShapeSlider";
            // 
            // labelHorizontalBGauge
            // 
            this.labelHorizontalBGauge.AutoSize = true;
            this.labelHorizontalBGauge.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.labelHorizontalBGauge.Location = new System.Drawing.Point(416, 184);
            this.labelHorizontalBGauge.Name = "labelHorizontalBGauge";
            this.labelHorizontalBGauge.Size = new System.Drawing.Size(194, 16);
            this.labelHorizontalBGauge.TabIndex = 54;
            this.labelHorizontalBGauge.Text = "3 layer FreeShapeGauge + Label";
            // 
            // pictureBoxHorizontalSliderBase
            // 
            this.pictureBoxHorizontalSliderBase.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxHorizontalSliderBase.Image")));
            this.pictureBoxHorizontalSliderBase.Location = new System.Drawing.Point(328, 464);
            this.pictureBoxHorizontalSliderBase.Name = "pictureBoxHorizontalSliderBase";
            this.pictureBoxHorizontalSliderBase.Size = new System.Drawing.Size(285, 48);
            this.pictureBoxHorizontalSliderBase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxHorizontalSliderBase.TabIndex = 58;
            this.pictureBoxHorizontalSliderBase.TabStop = false;
            // 
            // labelSliderForHorizontalSolo
            // 
            this.labelSliderForHorizontalSolo.AutoSize = true;
            this.labelSliderForHorizontalSolo.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.labelSliderForHorizontalSolo.Location = new System.Drawing.Point(608, 440);
            this.labelSliderForHorizontalSolo.Name = "labelSliderForHorizontalSolo";
            this.labelSliderForHorizontalSolo.Size = new System.Drawing.Size(153, 16);
            this.labelSliderForHorizontalSolo.TabIndex = 10;
            this.labelSliderForHorizontalSolo.Text = "White BackColor for Test";
            // 
            // labelHorizontalAGauge
            // 
            this.labelHorizontalAGauge.AutoSize = true;
            this.labelHorizontalAGauge.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.labelHorizontalAGauge.Location = new System.Drawing.Point(416, 16);
            this.labelHorizontalAGauge.Name = "labelHorizontalAGauge";
            this.labelHorizontalAGauge.Size = new System.Drawing.Size(194, 16);
            this.labelHorizontalAGauge.TabIndex = 5;
            this.labelHorizontalAGauge.Text = "3 layer FreeShapeGauge + Label";
            // 
            // labelHorizontalBValue
            // 
            this.labelHorizontalBValue.Font = new System.Drawing.Font("7barSPBd", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelHorizontalBValue.ForeColor = System.Drawing.Color.Cyan;
            this.labelHorizontalBValue.Location = new System.Drawing.Point(264, 8);
            this.labelHorizontalBValue.Name = "labelHorizontalBValue";
            this.labelHorizontalBValue.Size = new System.Drawing.Size(40, 24);
            this.labelHorizontalBValue.TabIndex = 3;
            this.labelHorizontalBValue.Text = "0";
            this.labelHorizontalBValue.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // labelHorizontalBPanel
            // 
            this.labelHorizontalBPanel.AutoSize = true;
            this.labelHorizontalBPanel.Font = new System.Drawing.Font("MS UI Gothic", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.labelHorizontalBPanel.ForeColor = System.Drawing.Color.White;
            this.labelHorizontalBPanel.Location = new System.Drawing.Point(176, 8);
            this.labelHorizontalBPanel.Name = "labelHorizontalBPanel";
            this.labelHorizontalBPanel.Size = new System.Drawing.Size(72, 15);
            this.labelHorizontalBPanel.TabIndex = 2;
            this.labelHorizontalBPanel.Text = "半透明パネル";
            // 
            // labelHorizontalAValue
            // 
            this.labelHorizontalAValue.Font = new System.Drawing.Font("7barP", 20.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelHorizontalAValue.ForeColor = System.Drawing.Color.Lime;
            this.labelHorizontalAValue.Location = new System.Drawing.Point(104, 8);
            this.labelHorizontalAValue.Name = "labelHorizontalAValue";
            this.labelHorizontalAValue.Size = new System.Drawing.Size(40, 24);
            this.labelHorizontalAValue.TabIndex = 1;
            this.labelHorizontalAValue.Text = "0";
            this.labelHorizontalAValue.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // labelHorizontalAPanel
            // 
            this.labelHorizontalAPanel.AutoSize = true;
            this.labelHorizontalAPanel.Font = new System.Drawing.Font("MS UI Gothic", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.labelHorizontalAPanel.ForeColor = System.Drawing.Color.White;
            this.labelHorizontalAPanel.Location = new System.Drawing.Point(24, 8);
            this.labelHorizontalAPanel.Name = "labelHorizontalAPanel";
            this.labelHorizontalAPanel.Size = new System.Drawing.Size(72, 15);
            this.labelHorizontalAPanel.TabIndex = 0;
            this.labelHorizontalAPanel.Text = "不透明パネル";
            // 
            // pictureBoxHorizontalCover
            // 
            this.pictureBoxHorizontalCover.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxHorizontalCover.Image")));
            this.pictureBoxHorizontalCover.Location = new System.Drawing.Point(16, 32);
            this.pictureBoxHorizontalCover.Name = "pictureBoxHorizontalCover";
            this.pictureBoxHorizontalCover.Size = new System.Drawing.Size(293, 148);
            this.pictureBoxHorizontalCover.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxHorizontalCover.TabIndex = 38;
            this.pictureBoxHorizontalCover.TabStop = false;
            // 
            // tabControl2
            // 
            this.tabControl2.Controls.Add(this.Pointer);
            this.tabControl2.Controls.Add(this.PointerTranslucent);
            this.tabControl2.Location = new System.Drawing.Point(8, 184);
            this.tabControl2.Name = "tabControl2";
            this.tabControl2.SelectedIndex = 0;
            this.tabControl2.Size = new System.Drawing.Size(304, 176);
            this.tabControl2.TabIndex = 4;
            // 
            // Pointer
            // 
            this.Pointer.Controls.Add(this.pictureBoxHorizontalPointer);
            this.Pointer.Location = new System.Drawing.Point(4, 21);
            this.Pointer.Name = "Pointer";
            this.Pointer.Size = new System.Drawing.Size(296, 151);
            this.Pointer.TabIndex = 0;
            this.Pointer.Text = "不透明パネル";
            // 
            // pictureBoxHorizontalPointer
            // 
            this.pictureBoxHorizontalPointer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pictureBoxHorizontalPointer.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxHorizontalPointer.Image")));
            this.pictureBoxHorizontalPointer.Location = new System.Drawing.Point(2, 1);
            this.pictureBoxHorizontalPointer.Name = "pictureBoxHorizontalPointer";
            this.pictureBoxHorizontalPointer.Size = new System.Drawing.Size(293, 148);
            this.pictureBoxHorizontalPointer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxHorizontalPointer.TabIndex = 37;
            this.pictureBoxHorizontalPointer.TabStop = false;
            // 
            // PointerTranslucent
            // 
            this.PointerTranslucent.Controls.Add(this.pictureBoxHorizontalPointerTranslucent);
            this.PointerTranslucent.Location = new System.Drawing.Point(4, 21);
            this.PointerTranslucent.Name = "PointerTranslucent";
            this.PointerTranslucent.Size = new System.Drawing.Size(296, 151);
            this.PointerTranslucent.TabIndex = 1;
            this.PointerTranslucent.Text = "半透明パネル";
            this.PointerTranslucent.Visible = false;
            // 
            // pictureBoxHorizontalPointerTranslucent
            // 
            this.pictureBoxHorizontalPointerTranslucent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pictureBoxHorizontalPointerTranslucent.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxHorizontalPointerTranslucent.Image")));
            this.pictureBoxHorizontalPointerTranslucent.Location = new System.Drawing.Point(2, 1);
            this.pictureBoxHorizontalPointerTranslucent.Name = "pictureBoxHorizontalPointerTranslucent";
            this.pictureBoxHorizontalPointerTranslucent.Size = new System.Drawing.Size(293, 148);
            this.pictureBoxHorizontalPointerTranslucent.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxHorizontalPointerTranslucent.TabIndex = 36;
            this.pictureBoxHorizontalPointerTranslucent.TabStop = false;
            // 
            // pictureBoxHorizontalBase
            // 
            this.pictureBoxHorizontalBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pictureBoxHorizontalBase.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxHorizontalBase.Image")));
            this.pictureBoxHorizontalBase.Location = new System.Drawing.Point(16, 368);
            this.pictureBoxHorizontalBase.Name = "pictureBoxHorizontalBase";
            this.pictureBoxHorizontalBase.Size = new System.Drawing.Size(293, 148);
            this.pictureBoxHorizontalBase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxHorizontalBase.TabIndex = 35;
            this.pictureBoxHorizontalBase.TabStop = false;
            // 
            // DialAndJogDial
            // 
            this.DialAndJogDial.BackColor = System.Drawing.SystemColors.Control;
            this.DialAndJogDial.Controls.Add(this.labelDial);
            this.DialAndJogDial.Controls.Add(this.labelBiaxial);
            this.DialAndJogDial.Controls.Add(this.labelFitRegionToImage);
            this.DialAndJogDial.Controls.Add(this.checkBoxBiaxial);
            this.DialAndJogDial.Controls.Add(this.checkBoxFitRegionToImage);
            this.DialAndJogDial.Controls.Add(this.freeShapeGaugeJogDialBase);
            this.DialAndJogDial.Controls.Add(this.freeShapeGaugeDialBase);
            this.DialAndJogDial.Controls.Add(this.labelNote2);
            this.DialAndJogDial.Controls.Add(this.labelNote1);
            this.DialAndJogDial.Controls.Add(this.labelJogDialTurnAngle);
            this.DialAndJogDial.Controls.Add(this.labelJogDialValue);
            this.DialAndJogDial.Controls.Add(this.labelDialValue);
            this.DialAndJogDial.Controls.Add(this.labelJogDial);
            this.DialAndJogDial.Controls.Add(this.tabControl3);
            this.DialAndJogDial.Controls.Add(this.pictureBoxDial);
            this.DialAndJogDial.Controls.Add(this.pictureBoxJogDialBase);
            this.DialAndJogDial.Controls.Add(this.pictureBoxDialBase);
            this.DialAndJogDial.Location = new System.Drawing.Point(4, 21);
            this.DialAndJogDial.Name = "DialAndJogDial";
            this.DialAndJogDial.Size = new System.Drawing.Size(784, 543);
            this.DialAndJogDial.TabIndex = 44;
            this.DialAndJogDial.Text = "ダイアルとジョグダイアル";
            this.DialAndJogDial.Visible = false;
            // 
            // labelDial
            // 
            this.labelDial.AutoSize = true;
            this.labelDial.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.labelDial.Location = new System.Drawing.Point(480, 8);
            this.labelDial.Name = "labelDial";
            this.labelDial.Size = new System.Drawing.Size(250, 16);
            this.labelDial.TabIndex = 1;
            this.labelDial.Text = "FreeShapeGauge + Label + FreeShapeDial";
            // 
            // labelBiaxial
            // 
            this.labelBiaxial.AutoSize = true;
            this.labelBiaxial.ForeColor = System.Drawing.Color.Blue;
            this.labelBiaxial.Location = new System.Drawing.Point(640, 472);
            this.labelBiaxial.Name = "labelBiaxial";
            this.labelBiaxial.Size = new System.Drawing.Size(61, 15);
            this.labelBiaxial.TabIndex = 11;
            this.labelBiaxial.Text = "(二軸回転)";
            this.labelBiaxial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // labelFitRegionToImage
            // 
            this.labelFitRegionToImage.AutoSize = true;
            this.labelFitRegionToImage.ForeColor = System.Drawing.Color.Blue;
            this.labelFitRegionToImage.Location = new System.Drawing.Point(600, 248);
            this.labelFitRegionToImage.Name = "labelFitRegionToImage";
            this.labelFitRegionToImage.Size = new System.Drawing.Size(110, 15);
            this.labelFitRegionToImage.TabIndex = 4;
            this.labelFitRegionToImage.Text = "(低速環境ではオフに)";
            // 
            // checkBoxBiaxial
            // 
            this.checkBoxBiaxial.Checked = true;
            this.checkBoxBiaxial.CheckState = System.Windows.Forms.CheckState.Checked;
            this.checkBoxBiaxial.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.checkBoxBiaxial.ForeColor = System.Drawing.Color.Blue;
            this.checkBoxBiaxial.Location = new System.Drawing.Point(576, 472);
            this.checkBoxBiaxial.Name = "checkBoxBiaxial";
            this.checkBoxBiaxial.Size = new System.Drawing.Size(64, 16);
            this.checkBoxBiaxial.TabIndex = 10;
            this.checkBoxBiaxial.Text = "Biaxial";
            this.checkBoxBiaxial.CheckedChanged += new System.EventHandler(this.checkBoxBiaxial_CheckedChanged);
            // 
            // checkBoxFitRegionToImage
            // 
            this.checkBoxFitRegionToImage.Checked = true;
            this.checkBoxFitRegionToImage.CheckState = System.Windows.Forms.CheckState.Checked;
            this.checkBoxFitRegionToImage.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.checkBoxFitRegionToImage.ForeColor = System.Drawing.Color.Blue;
            this.checkBoxFitRegionToImage.Location = new System.Drawing.Point(560, 232);
            this.checkBoxFitRegionToImage.Name = "checkBoxFitRegionToImage";
            this.checkBoxFitRegionToImage.Size = new System.Drawing.Size(152, 16);
            this.checkBoxFitRegionToImage.TabIndex = 3;
            this.checkBoxFitRegionToImage.Text = "FitRegionToImage↑↓";
            this.checkBoxFitRegionToImage.CheckedChanged += new System.EventHandler(this.checkBoxFitRegionToImage_CheckedChanged);
            // 
            // freeShapeGaugeJogDialBase
            // 
            this.freeShapeGaugeJogDialBase.Controls.Add(this.labelForJogDialTurnAngle);
            this.freeShapeGaugeJogDialBase.Controls.Add(this.labelForJogDialValue);
            this.freeShapeGaugeJogDialBase.Controls.Add(this.freeShapeJogDial);
            this.freeShapeGaugeJogDialBase.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeJogDialBase.Image")));
            this.freeShapeGaugeJogDialBase.Location = new System.Drawing.Point(528, 264);
            this.freeShapeGaugeJogDialBase.Name = "freeShapeGaugeJogDialBase";
            this.freeShapeGaugeJogDialBase.Size = new System.Drawing.Size(211, 211);
            this.freeShapeGaugeJogDialBase.TabIndex = 57;
            this.freeShapeGaugeJogDialBase.ZyxCode = ((int)(74031462));
            this.freeShapeGaugeJogDialBase.ZyxData = ((long)(632436782401910640));
            // 
            // labelForJogDialTurnAngle
            // 
            this.labelForJogDialTurnAngle.AutoSize = true;
            this.labelForJogDialTurnAngle.BackColor = System.Drawing.Color.Transparent;
            this.labelForJogDialTurnAngle.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.labelForJogDialTurnAngle.ForeColor = System.Drawing.Color.Green;
            this.labelForJogDialTurnAngle.Location = new System.Drawing.Point(64, 168);
            this.labelForJogDialTurnAngle.Name = "labelForJogDialTurnAngle";
            this.labelForJogDialTurnAngle.Size = new System.Drawing.Size(72, 16);
            this.labelForJogDialTurnAngle.TabIndex = 2;
            this.labelForJogDialTurnAngle.Text = "移動角度: 0";
            // 
            // labelForJogDialValue
            // 
            this.labelForJogDialValue.AutoSize = true;
            this.labelForJogDialValue.BackColor = System.Drawing.Color.Transparent;
            this.labelForJogDialValue.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.labelForJogDialValue.ForeColor = System.Drawing.Color.Green;
            this.labelForJogDialValue.Location = new System.Drawing.Point(72, 16);
            this.labelForJogDialValue.Name = "labelForJogDialValue";
            this.labelForJogDialValue.Size = new System.Drawing.Size(45, 16);
            this.labelForJogDialValue.TabIndex = 1;
            this.labelForJogDialValue.Text = "角度: 0";
            // 
            // freeShapeJogDial
            // 
            this.freeShapeJogDial.ActiveImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeJogDial.ActiveImage")));
            this.freeShapeJogDial.BackColor = System.Drawing.Color.Transparent;
            this.freeShapeJogDial.Biaxial = true;
            this.freeShapeJogDial.Cursor = System.Windows.Forms.Cursors.Hand;
            this.freeShapeJogDial.FitRegionToImage = true;
            this.freeShapeJogDial.HoverImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeJogDial.HoverImage")));
            this.freeShapeJogDial.Increment = 10F;
            this.freeShapeJogDial.Location = new System.Drawing.Point(0, 0);
            this.freeShapeJogDial.Name = "freeShapeJogDial";
            this.freeShapeJogDial.NormalImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeJogDial.NormalImage")));
            this.freeShapeJogDial.Pivot = new System.Drawing.Point(104, 100);
            this.freeShapeJogDial.Size = new System.Drawing.Size(211, 211);
            this.freeShapeJogDial.TabIndex = 0;
            this.freeShapeJogDial.Text = "freeShapeJogDial";
            this.freeShapeJogDial.ZyxCode = ((int)(72629446));
            this.freeShapeJogDial.ZyxData = ((long)(632436782400508624));
            this.freeShapeJogDial.Turn += new Comrade.FreeShapeGauge.TurnEventHandler(this.freeShapeJogDial_Turn);
            this.freeShapeJogDial.ValueChanged += new Comrade.FreeShapeGauge.ValueChangedEventHandler(this.freeShapeJogDial_ValueChanged);
            // 
            // freeShapeGaugeDialBase
            // 
            this.freeShapeGaugeDialBase.Controls.Add(this.labelForDial);
            this.freeShapeGaugeDialBase.Controls.Add(this.freeShapeDial);
            this.freeShapeGaugeDialBase.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeDialBase.Image")));
            this.freeShapeGaugeDialBase.Location = new System.Drawing.Point(528, 16);
            this.freeShapeGaugeDialBase.Name = "freeShapeGaugeDialBase";
            this.freeShapeGaugeDialBase.Size = new System.Drawing.Size(211, 211);
            this.freeShapeGaugeDialBase.TabIndex = 56;
            this.freeShapeGaugeDialBase.ZyxCode = ((int)(74532182));
            this.freeShapeGaugeDialBase.ZyxData = ((long)(632436782402411360));
            // 
            // labelForDial
            // 
            this.labelForDial.BackColor = System.Drawing.Color.Transparent;
            this.labelForDial.Font = new System.Drawing.Font("Times New Roman", 15.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelForDial.ForeColor = System.Drawing.Color.White;
            this.labelForDial.Location = new System.Drawing.Point(88, 176);
            this.labelForDial.Name = "labelForDial";
            this.labelForDial.Size = new System.Drawing.Size(32, 24);
            this.labelForDial.TabIndex = 1;
            this.labelForDial.Text = "0";
            this.labelForDial.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // freeShapeDial
            // 
            this.freeShapeDial.BackColor = System.Drawing.Color.Transparent;
            this.freeShapeDial.Cursor = System.Windows.Forms.Cursors.Hand;
            this.freeShapeDial.FitRegionToImage = true;
            this.freeShapeDial.Location = new System.Drawing.Point(0, 0);
            this.freeShapeDial.Maximum = new decimal(new int[] {
            60,
            0,
            0,
            0});
            this.freeShapeDial.Name = "freeShapeDial";
            this.freeShapeDial.NormalImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeDial.NormalImage")));
            this.freeShapeDial.Pivot = new System.Drawing.Point(105, 111);
            this.freeShapeDial.ScreenMaximum = 90F;
            this.freeShapeDial.ScreenMinimum = -90F;
            this.freeShapeDial.ScreenValue = -90F;
            this.freeShapeDial.Size = new System.Drawing.Size(211, 211);
            this.freeShapeDial.TabIndex = 0;
            this.freeShapeDial.ZyxCode = ((int)(74031462));
            this.freeShapeDial.ZyxData = ((long)(632436782401910640));
            this.freeShapeDial.ValueChanged += new Comrade.FreeShapeGauge.ValueChangedEventHandler(this.freeShapeDial_ValueChanged);
            // 
            // labelNote2
            // 
            this.labelNote2.AutoSize = true;
            this.labelNote2.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.labelNote2.ForeColor = System.Drawing.Color.Crimson;
            this.labelNote2.Location = new System.Drawing.Point(8, 504);
            this.labelNote2.Name = "labelNote2";
            this.labelNote2.Size = new System.Drawing.Size(316, 16);
            this.labelNote2.TabIndex = 8;
            this.labelNote2.Text = "Biaxial : 二軸回転にするとつまみの「向き」が維持できます。";
            // 
            // labelNote1
            // 
            this.labelNote1.AutoSize = true;
            this.labelNote1.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.labelNote1.ForeColor = System.Drawing.Color.Crimson;
            this.labelNote1.Location = new System.Drawing.Point(8, 488);
            this.labelNote1.Name = "labelNote1";
            this.labelNote1.Size = new System.Drawing.Size(427, 16);
            this.labelNote1.TabIndex = 7;
            this.labelNote1.Text = "FitRegionToImage : コントロールのリージョンをイメージの有効部分に合わせます。";
            // 
            // labelJogDialTurnAngle
            // 
            this.labelJogDialTurnAngle.AutoSize = true;
            this.labelJogDialTurnAngle.BackColor = System.Drawing.Color.Transparent;
            this.labelJogDialTurnAngle.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.labelJogDialTurnAngle.ForeColor = System.Drawing.Color.Green;
            this.labelJogDialTurnAngle.Location = new System.Drawing.Point(456, 432);
            this.labelJogDialTurnAngle.Name = "labelJogDialTurnAngle";
            this.labelJogDialTurnAngle.Size = new System.Drawing.Size(72, 16);
            this.labelJogDialTurnAngle.TabIndex = 6;
            this.labelJogDialTurnAngle.Text = "移動角度: 0";
            // 
            // labelJogDialValue
            // 
            this.labelJogDialValue.AutoSize = true;
            this.labelJogDialValue.BackColor = System.Drawing.Color.Transparent;
            this.labelJogDialValue.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.labelJogDialValue.ForeColor = System.Drawing.Color.Green;
            this.labelJogDialValue.Location = new System.Drawing.Point(464, 280);
            this.labelJogDialValue.Name = "labelJogDialValue";
            this.labelJogDialValue.Size = new System.Drawing.Size(45, 16);
            this.labelJogDialValue.TabIndex = 5;
            this.labelJogDialValue.Text = "角度: 0";
            // 
            // labelDialValue
            // 
            this.labelDialValue.BackColor = System.Drawing.Color.Transparent;
            this.labelDialValue.Font = new System.Drawing.Font("Times New Roman", 15.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelDialValue.ForeColor = System.Drawing.Color.White;
            this.labelDialValue.Location = new System.Drawing.Point(456, 192);
            this.labelDialValue.Name = "labelDialValue";
            this.labelDialValue.Size = new System.Drawing.Size(32, 24);
            this.labelDialValue.TabIndex = 2;
            this.labelDialValue.Text = "0";
            this.labelDialValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // labelJogDial
            // 
            this.labelJogDial.AutoSize = true;
            this.labelJogDial.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.labelJogDial.Location = new System.Drawing.Point(480, 496);
            this.labelJogDial.Name = "labelJogDial";
            this.labelJogDial.Size = new System.Drawing.Size(271, 16);
            this.labelJogDial.TabIndex = 9;
            this.labelJogDial.Text = "FreeShapeGauge + Label + FreeShapeJogDial";
            // 
            // tabControl3
            // 
            this.tabControl3.Controls.Add(this.JogDialNormal);
            this.tabControl3.Controls.Add(this.JogDialActive);
            this.tabControl3.Location = new System.Drawing.Point(224, 240);
            this.tabControl3.Name = "tabControl3";
            this.tabControl3.SelectedIndex = 0;
            this.tabControl3.Size = new System.Drawing.Size(224, 240);
            this.tabControl3.TabIndex = 0;
            // 
            // JogDialNormal
            // 
            this.JogDialNormal.Controls.Add(this.pictureBoxJogDialNormal);
            this.JogDialNormal.Location = new System.Drawing.Point(4, 21);
            this.JogDialNormal.Name = "JogDialNormal";
            this.JogDialNormal.Size = new System.Drawing.Size(216, 215);
            this.JogDialNormal.TabIndex = 0;
            this.JogDialNormal.Text = "Normal";
            // 
            // pictureBoxJogDialNormal
            // 
            this.pictureBoxJogDialNormal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pictureBoxJogDialNormal.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxJogDialNormal.Image")));
            this.pictureBoxJogDialNormal.Location = new System.Drawing.Point(3, 2);
            this.pictureBoxJogDialNormal.Name = "pictureBoxJogDialNormal";
            this.pictureBoxJogDialNormal.Size = new System.Drawing.Size(211, 211);
            this.pictureBoxJogDialNormal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxJogDialNormal.TabIndex = 48;
            this.pictureBoxJogDialNormal.TabStop = false;
            // 
            // JogDialActive
            // 
            this.JogDialActive.Controls.Add(this.pictureBoxJogDialActive);
            this.JogDialActive.Location = new System.Drawing.Point(4, 21);
            this.JogDialActive.Name = "JogDialActive";
            this.JogDialActive.Size = new System.Drawing.Size(216, 215);
            this.JogDialActive.TabIndex = 1;
            this.JogDialActive.Text = "Active";
            this.JogDialActive.Visible = false;
            // 
            // pictureBoxJogDialActive
            // 
            this.pictureBoxJogDialActive.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pictureBoxJogDialActive.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxJogDialActive.Image")));
            this.pictureBoxJogDialActive.Location = new System.Drawing.Point(3, 2);
            this.pictureBoxJogDialActive.Name = "pictureBoxJogDialActive";
            this.pictureBoxJogDialActive.Size = new System.Drawing.Size(211, 211);
            this.pictureBoxJogDialActive.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxJogDialActive.TabIndex = 49;
            this.pictureBoxJogDialActive.TabStop = false;
            // 
            // pictureBoxDial
            // 
            this.pictureBoxDial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pictureBoxDial.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxDial.Image")));
            this.pictureBoxDial.Location = new System.Drawing.Point(232, 16);
            this.pictureBoxDial.Name = "pictureBoxDial";
            this.pictureBoxDial.Size = new System.Drawing.Size(211, 211);
            this.pictureBoxDial.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxDial.TabIndex = 46;
            this.pictureBoxDial.TabStop = false;
            // 
            // pictureBoxJogDialBase
            // 
            this.pictureBoxJogDialBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pictureBoxJogDialBase.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxJogDialBase.Image")));
            this.pictureBoxJogDialBase.Location = new System.Drawing.Point(8, 264);
            this.pictureBoxJogDialBase.Name = "pictureBoxJogDialBase";
            this.pictureBoxJogDialBase.Size = new System.Drawing.Size(211, 211);
            this.pictureBoxJogDialBase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxJogDialBase.TabIndex = 45;
            this.pictureBoxJogDialBase.TabStop = false;
            // 
            // pictureBoxDialBase
            // 
            this.pictureBoxDialBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pictureBoxDialBase.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxDialBase.Image")));
            this.pictureBoxDialBase.Location = new System.Drawing.Point(8, 16);
            this.pictureBoxDialBase.Name = "pictureBoxDialBase";
            this.pictureBoxDialBase.Size = new System.Drawing.Size(211, 211);
            this.pictureBoxDialBase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxDialBase.TabIndex = 44;
            this.pictureBoxDialBase.TabStop = false;
            // 
            // VerticalGaugeAndSlider
            // 
            this.VerticalGaugeAndSlider.Controls.Add(this.freeShapeSliderForVertical);
            this.VerticalGaugeAndSlider.Controls.Add(this.freeShapeGaugeVerticalBase);
            this.VerticalGaugeAndSlider.Controls.Add(this.labelSliderForVerticalGauge);
            this.VerticalGaugeAndSlider.Controls.Add(this.labelVerticalGauge);
            this.VerticalGaugeAndSlider.Controls.Add(this.labelSliderForVerticalActive);
            this.VerticalGaugeAndSlider.Controls.Add(this.labelSliderForVerticalHover);
            this.VerticalGaugeAndSlider.Controls.Add(this.labelSliderForVerticalNormal);
            this.VerticalGaugeAndSlider.Controls.Add(this.labelSliderForVerticalBase);
            this.VerticalGaugeAndSlider.Controls.Add(this.labelSliderForVerticalLowerBase);
            this.VerticalGaugeAndSlider.Controls.Add(this.labelSliderForVerticalUpButton);
            this.VerticalGaugeAndSlider.Controls.Add(this.labelSliderForVertical);
            this.VerticalGaugeAndSlider.Controls.Add(this.labelSliderForVerticalDownButton);
            this.VerticalGaugeAndSlider.Controls.Add(this.labelVerticalBase);
            this.VerticalGaugeAndSlider.Controls.Add(this.labelVerticalPointer);
            this.VerticalGaugeAndSlider.Controls.Add(this.labelVerticalFrame);
            this.VerticalGaugeAndSlider.Controls.Add(this.pictureBoxSliderSliderBaseForVertical);
            this.VerticalGaugeAndSlider.Controls.Add(this.pictureBoxSliderSliderLowerBaseForVertical);
            this.VerticalGaugeAndSlider.Controls.Add(this.pictureBoxSliderSliderActiveForVertical);
            this.VerticalGaugeAndSlider.Controls.Add(this.pictureBoxSliderSliderHoverForVertical);
            this.VerticalGaugeAndSlider.Controls.Add(this.pictureBoxSliderSliderNormalForVertical);
            this.VerticalGaugeAndSlider.Controls.Add(this.pictureBoxSliderDownButtonActiveForVertical);
            this.VerticalGaugeAndSlider.Controls.Add(this.pictureBoxSliderDownButtonHoverForVertical);
            this.VerticalGaugeAndSlider.Controls.Add(this.pictureBoxSliderDownButtonNormalForVertical);
            this.VerticalGaugeAndSlider.Controls.Add(this.pictureBoxSliderUpButtonActiveForVertical);
            this.VerticalGaugeAndSlider.Controls.Add(this.pictureBoxSliderUpButtonHoverForVertical);
            this.VerticalGaugeAndSlider.Controls.Add(this.pictureBoxSliderUpButtonNormalForVertical);
            this.VerticalGaugeAndSlider.Controls.Add(this.labelVerticalPointerValue);
            this.VerticalGaugeAndSlider.Controls.Add(this.pictureBoxVerticalFrame);
            this.VerticalGaugeAndSlider.Controls.Add(this.pictureBoxVerticalPointer);
            this.VerticalGaugeAndSlider.Controls.Add(this.pictureBoxVerticalBase);
            this.VerticalGaugeAndSlider.Location = new System.Drawing.Point(4, 21);
            this.VerticalGaugeAndSlider.Name = "VerticalGaugeAndSlider";
            this.VerticalGaugeAndSlider.Size = new System.Drawing.Size(784, 543);
            this.VerticalGaugeAndSlider.TabIndex = 45;
            this.VerticalGaugeAndSlider.Text = "縦ゲージと縦スライダ";
            this.VerticalGaugeAndSlider.Visible = false;
            // 
            // freeShapeSliderForVertical
            // 
            this.freeShapeSliderForVertical.ActiveDownButtonImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForVertical.ActiveDownButtonImage")));
            this.freeShapeSliderForVertical.ActiveSliderImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForVertical.ActiveSliderImage")));
            this.freeShapeSliderForVertical.ActiveUpButtonImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForVertical.ActiveUpButtonImage")));
            this.freeShapeSliderForVertical.Cursor = System.Windows.Forms.Cursors.Hand;
            this.freeShapeSliderForVertical.HoverDownButtonImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForVertical.HoverDownButtonImage")));
            this.freeShapeSliderForVertical.HoverSliderImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForVertical.HoverSliderImage")));
            this.freeShapeSliderForVertical.HoverUpButtonImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForVertical.HoverUpButtonImage")));
            this.freeShapeSliderForVertical.Increment = new decimal(new int[] {
            1,
            0,
            0,
            65536});
            this.freeShapeSliderForVertical.Interval = 50;
            this.freeShapeSliderForVertical.Location = new System.Drawing.Point(472, 8);
            this.freeShapeSliderForVertical.Maximum = new decimal(new int[] {
            10,
            0,
            0,
            0});
            this.freeShapeSliderForVertical.Name = "freeShapeSliderForVertical";
            this.freeShapeSliderForVertical.NormalBaseImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForVertical.NormalBaseImage")));
            this.freeShapeSliderForVertical.NormalDownButtonImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForVertical.NormalDownButtonImage")));
            this.freeShapeSliderForVertical.NormalLowerBaseImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForVertical.NormalLowerBaseImage")));
            this.freeShapeSliderForVertical.NormalSliderImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForVertical.NormalSliderImage")));
            this.freeShapeSliderForVertical.NormalUpButtonImage = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeSliderForVertical.NormalUpButtonImage")));
            this.freeShapeSliderForVertical.Orientation = System.Windows.Forms.Orientation.Vertical;
            this.freeShapeSliderForVertical.Resolution = new decimal(new int[] {
            1,
            0,
            0,
            65536});
            this.freeShapeSliderForVertical.Size = new System.Drawing.Size(38, 376);
            this.freeShapeSliderForVertical.TabIndex = 60;
            this.freeShapeSliderForVertical.Text = "freeShapeSlider3";
            this.freeShapeSliderForVertical.ZyxCode = ((int)(126775388));
            this.freeShapeSliderForVertical.ZyxData = ((long)(632436782416431520));
            this.freeShapeSliderForVertical.ValueChanged += new Comrade.FreeShapeGauge.ValueChangedEventHandler(this.freeShapeSliderForVertical_ValueChanged);
            // 
            // freeShapeGaugeVerticalBase
            // 
            this.freeShapeGaugeVerticalBase.Controls.Add(this.freeShapeGaugeVerticalPointer);
            this.freeShapeGaugeVerticalBase.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeVerticalBase.Image")));
            this.freeShapeGaugeVerticalBase.Location = new System.Drawing.Point(352, 32);
            this.freeShapeGaugeVerticalBase.Name = "freeShapeGaugeVerticalBase";
            this.freeShapeGaugeVerticalBase.Size = new System.Drawing.Size(84, 330);
            this.freeShapeGaugeVerticalBase.TabIndex = 61;
            this.freeShapeGaugeVerticalBase.ZyxCode = ((int)(243954296));
            this.freeShapeGaugeVerticalBase.ZyxData = ((long)(632436782416531664));
            // 
            // freeShapeGaugeVerticalPointer
            // 
            this.freeShapeGaugeVerticalPointer.BackColor = System.Drawing.Color.Transparent;
            this.freeShapeGaugeVerticalPointer.Controls.Add(this.freeShapeGaugeVerticalFrame);
            this.freeShapeGaugeVerticalPointer.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Vertical;
            this.freeShapeGaugeVerticalPointer.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeVerticalPointer.Image")));
            this.freeShapeGaugeVerticalPointer.Location = new System.Drawing.Point(0, 0);
            this.freeShapeGaugeVerticalPointer.Maximum = new decimal(new int[] {
            10,
            0,
            0,
            0});
            this.freeShapeGaugeVerticalPointer.Name = "freeShapeGaugeVerticalPointer";
            this.freeShapeGaugeVerticalPointer.Resolution = new decimal(new int[] {
            1,
            0,
            0,
            65536});
            this.freeShapeGaugeVerticalPointer.ScreenMaximum = 290F;
            this.freeShapeGaugeVerticalPointer.Size = new System.Drawing.Size(84, 330);
            this.freeShapeGaugeVerticalPointer.TabIndex = 0;
            this.freeShapeGaugeVerticalPointer.ZyxCode = ((int)(243954296));
            this.freeShapeGaugeVerticalPointer.ZyxData = ((long)(632436782416531664));
            // 
            // freeShapeGaugeVerticalFrame
            // 
            this.freeShapeGaugeVerticalFrame.BackColor = System.Drawing.Color.Transparent;
            this.freeShapeGaugeVerticalFrame.Controls.Add(this.labelForVerticalPointerValue);
            this.freeShapeGaugeVerticalFrame.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeVerticalFrame.Image")));
            this.freeShapeGaugeVerticalFrame.Location = new System.Drawing.Point(0, 0);
            this.freeShapeGaugeVerticalFrame.Name = "freeShapeGaugeVerticalFrame";
            this.freeShapeGaugeVerticalFrame.Size = new System.Drawing.Size(84, 330);
            this.freeShapeGaugeVerticalFrame.TabIndex = 0;
            this.freeShapeGaugeVerticalFrame.ZyxCode = ((int)(243954296));
            this.freeShapeGaugeVerticalFrame.ZyxData = ((long)(632436782416531664));
            // 
            // labelForVerticalPointerValue
            // 
            this.labelForVerticalPointerValue.Font = new System.Drawing.Font("MS UI Gothic", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.labelForVerticalPointerValue.ForeColor = System.Drawing.Color.White;
            this.labelForVerticalPointerValue.Location = new System.Drawing.Point(24, 312);
            this.labelForVerticalPointerValue.Name = "labelForVerticalPointerValue";
            this.labelForVerticalPointerValue.Size = new System.Drawing.Size(32, 16);
            this.labelForVerticalPointerValue.TabIndex = 0;
            this.labelForVerticalPointerValue.Text = "0.0";
            this.labelForVerticalPointerValue.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // labelSliderForVerticalGauge
            // 
            this.labelSliderForVerticalGauge.AutoSize = true;
            this.labelSliderForVerticalGauge.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.labelSliderForVerticalGauge.Location = new System.Drawing.Point(440, 392);
            this.labelSliderForVerticalGauge.Name = "labelSliderForVerticalGauge";
            this.labelSliderForVerticalGauge.TabIndex = 6;
            this.labelSliderForVerticalGauge.Text = "FreeShapeSlider";
            // 
            // labelVerticalGauge
            // 
            this.labelVerticalGauge.AutoSize = true;
            this.labelVerticalGauge.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.labelVerticalGauge.Location = new System.Drawing.Point(272, 16);
            this.labelVerticalGauge.Name = "labelVerticalGauge";
            this.labelVerticalGauge.Size = new System.Drawing.Size(194, 16);
            this.labelVerticalGauge.TabIndex = 3;
            this.labelVerticalGauge.Text = "3 layer FreeShapeGauge + Label";
            // 
            // labelSliderForVerticalActive
            // 
            this.labelSliderForVerticalActive.AutoSize = true;
            this.labelSliderForVerticalActive.Location = new System.Drawing.Point(672, 392);
            this.labelSliderForVerticalActive.Name = "labelSliderForVerticalActive";
            this.labelSliderForVerticalActive.Size = new System.Drawing.Size(38, 15);
            this.labelSliderForVerticalActive.TabIndex = 13;
            this.labelSliderForVerticalActive.Text = "Active";
            // 
            // labelSliderForVerticalHover
            // 
            this.labelSliderForVerticalHover.AutoSize = true;
            this.labelSliderForVerticalHover.Location = new System.Drawing.Point(624, 392);
            this.labelSliderForVerticalHover.Name = "labelSliderForVerticalHover";
            this.labelSliderForVerticalHover.Size = new System.Drawing.Size(35, 15);
            this.labelSliderForVerticalHover.TabIndex = 12;
            this.labelSliderForVerticalHover.Text = "Hover";
            // 
            // labelSliderForVerticalNormal
            // 
            this.labelSliderForVerticalNormal.AutoSize = true;
            this.labelSliderForVerticalNormal.Location = new System.Drawing.Point(576, 392);
            this.labelSliderForVerticalNormal.Name = "labelSliderForVerticalNormal";
            this.labelSliderForVerticalNormal.Size = new System.Drawing.Size(41, 15);
            this.labelSliderForVerticalNormal.TabIndex = 11;
            this.labelSliderForVerticalNormal.Text = "Normal";
            // 
            // labelSliderForVerticalBase
            // 
            this.labelSliderForVerticalBase.AutoSize = true;
            this.labelSliderForVerticalBase.Location = new System.Drawing.Point(624, 96);
            this.labelSliderForVerticalBase.Name = "labelSliderForVerticalBase";
            this.labelSliderForVerticalBase.Size = new System.Drawing.Size(30, 15);
            this.labelSliderForVerticalBase.TabIndex = 8;
            this.labelSliderForVerticalBase.Text = "Base";
            // 
            // labelSliderForVerticalLowerBase
            // 
            this.labelSliderForVerticalLowerBase.AutoSize = true;
            this.labelSliderForVerticalLowerBase.Location = new System.Drawing.Point(624, 256);
            this.labelSliderForVerticalLowerBase.Name = "labelSliderForVerticalLowerBase";
            this.labelSliderForVerticalLowerBase.Size = new System.Drawing.Size(62, 15);
            this.labelSliderForVerticalLowerBase.TabIndex = 10;
            this.labelSliderForVerticalLowerBase.Text = "LowerBase";
            // 
            // labelSliderForVerticalUpButton
            // 
            this.labelSliderForVerticalUpButton.AutoSize = true;
            this.labelSliderForVerticalUpButton.Location = new System.Drawing.Point(712, 16);
            this.labelSliderForVerticalUpButton.Name = "labelSliderForVerticalUpButton";
            this.labelSliderForVerticalUpButton.Size = new System.Drawing.Size(54, 15);
            this.labelSliderForVerticalUpButton.TabIndex = 7;
            this.labelSliderForVerticalUpButton.Text = "UpButton";
            // 
            // labelSliderForVertical
            // 
            this.labelSliderForVertical.AutoSize = true;
            this.labelSliderForVertical.Location = new System.Drawing.Point(712, 184);
            this.labelSliderForVertical.Name = "labelSliderForVertical";
            this.labelSliderForVertical.Size = new System.Drawing.Size(34, 15);
            this.labelSliderForVertical.TabIndex = 9;
            this.labelSliderForVertical.Text = "Slider";
            // 
            // labelSliderForVerticalDownButton
            // 
            this.labelSliderForVerticalDownButton.AutoSize = true;
            this.labelSliderForVerticalDownButton.Location = new System.Drawing.Point(712, 360);
            this.labelSliderForVerticalDownButton.Name = "labelSliderForVerticalDownButton";
            this.labelSliderForVerticalDownButton.Size = new System.Drawing.Size(68, 15);
            this.labelSliderForVerticalDownButton.TabIndex = 14;
            this.labelSliderForVerticalDownButton.Text = "DownButton";
            // 
            // labelVerticalBase
            // 
            this.labelVerticalBase.AutoSize = true;
            this.labelVerticalBase.Location = new System.Drawing.Point(32, 16);
            this.labelVerticalBase.Name = "labelVerticalBase";
            this.labelVerticalBase.Size = new System.Drawing.Size(30, 15);
            this.labelVerticalBase.TabIndex = 0;
            this.labelVerticalBase.Text = "Base";
            // 
            // labelVerticalPointer
            // 
            this.labelVerticalPointer.AutoSize = true;
            this.labelVerticalPointer.Location = new System.Drawing.Point(112, 16);
            this.labelVerticalPointer.Name = "labelVerticalPointer";
            this.labelVerticalPointer.Size = new System.Drawing.Size(42, 15);
            this.labelVerticalPointer.TabIndex = 1;
            this.labelVerticalPointer.Text = "Pointer";
            // 
            // labelVerticalFrame
            // 
            this.labelVerticalFrame.AutoSize = true;
            this.labelVerticalFrame.Location = new System.Drawing.Point(208, 16);
            this.labelVerticalFrame.Name = "labelVerticalFrame";
            this.labelVerticalFrame.Size = new System.Drawing.Size(37, 15);
            this.labelVerticalFrame.TabIndex = 2;
            this.labelVerticalFrame.Text = "Frame";
            // 
            // pictureBoxSliderSliderBaseForVertical
            // 
            this.pictureBoxSliderSliderBaseForVertical.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderSliderBaseForVertical.Image")));
            this.pictureBoxSliderSliderBaseForVertical.Location = new System.Drawing.Point(576, 104);
            this.pictureBoxSliderSliderBaseForVertical.Name = "pictureBoxSliderSliderBaseForVertical";
            this.pictureBoxSliderSliderBaseForVertical.Size = new System.Drawing.Size(38, 4);
            this.pictureBoxSliderSliderBaseForVertical.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderSliderBaseForVertical.TabIndex = 36;
            this.pictureBoxSliderSliderBaseForVertical.TabStop = false;
            // 
            // pictureBoxSliderSliderLowerBaseForVertical
            // 
            this.pictureBoxSliderSliderLowerBaseForVertical.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderSliderLowerBaseForVertical.Image")));
            this.pictureBoxSliderSliderLowerBaseForVertical.Location = new System.Drawing.Point(576, 264);
            this.pictureBoxSliderSliderLowerBaseForVertical.Name = "pictureBoxSliderSliderLowerBaseForVertical";
            this.pictureBoxSliderSliderLowerBaseForVertical.Size = new System.Drawing.Size(38, 4);
            this.pictureBoxSliderSliderLowerBaseForVertical.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderSliderLowerBaseForVertical.TabIndex = 35;
            this.pictureBoxSliderSliderLowerBaseForVertical.TabStop = false;
            // 
            // pictureBoxSliderSliderActiveForVertical
            // 
            this.pictureBoxSliderSliderActiveForVertical.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderSliderActiveForVertical.Image")));
            this.pictureBoxSliderSliderActiveForVertical.Location = new System.Drawing.Point(672, 184);
            this.pictureBoxSliderSliderActiveForVertical.Name = "pictureBoxSliderSliderActiveForVertical";
            this.pictureBoxSliderSliderActiveForVertical.Size = new System.Drawing.Size(38, 10);
            this.pictureBoxSliderSliderActiveForVertical.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderSliderActiveForVertical.TabIndex = 34;
            this.pictureBoxSliderSliderActiveForVertical.TabStop = false;
            // 
            // pictureBoxSliderSliderHoverForVertical
            // 
            this.pictureBoxSliderSliderHoverForVertical.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderSliderHoverForVertical.Image")));
            this.pictureBoxSliderSliderHoverForVertical.Location = new System.Drawing.Point(624, 184);
            this.pictureBoxSliderSliderHoverForVertical.Name = "pictureBoxSliderSliderHoverForVertical";
            this.pictureBoxSliderSliderHoverForVertical.Size = new System.Drawing.Size(38, 10);
            this.pictureBoxSliderSliderHoverForVertical.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderSliderHoverForVertical.TabIndex = 33;
            this.pictureBoxSliderSliderHoverForVertical.TabStop = false;
            // 
            // pictureBoxSliderSliderNormalForVertical
            // 
            this.pictureBoxSliderSliderNormalForVertical.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderSliderNormalForVertical.Image")));
            this.pictureBoxSliderSliderNormalForVertical.Location = new System.Drawing.Point(576, 184);
            this.pictureBoxSliderSliderNormalForVertical.Name = "pictureBoxSliderSliderNormalForVertical";
            this.pictureBoxSliderSliderNormalForVertical.Size = new System.Drawing.Size(38, 10);
            this.pictureBoxSliderSliderNormalForVertical.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderSliderNormalForVertical.TabIndex = 32;
            this.pictureBoxSliderSliderNormalForVertical.TabStop = false;
            // 
            // pictureBoxSliderDownButtonActiveForVertical
            // 
            this.pictureBoxSliderDownButtonActiveForVertical.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderDownButtonActiveForVertical.Image")));
            this.pictureBoxSliderDownButtonActiveForVertical.Location = new System.Drawing.Point(672, 347);
            this.pictureBoxSliderDownButtonActiveForVertical.Name = "pictureBoxSliderDownButtonActiveForVertical";
            this.pictureBoxSliderDownButtonActiveForVertical.Size = new System.Drawing.Size(38, 37);
            this.pictureBoxSliderDownButtonActiveForVertical.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderDownButtonActiveForVertical.TabIndex = 31;
            this.pictureBoxSliderDownButtonActiveForVertical.TabStop = false;
            // 
            // pictureBoxSliderDownButtonHoverForVertical
            // 
            this.pictureBoxSliderDownButtonHoverForVertical.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderDownButtonHoverForVertical.Image")));
            this.pictureBoxSliderDownButtonHoverForVertical.Location = new System.Drawing.Point(624, 347);
            this.pictureBoxSliderDownButtonHoverForVertical.Name = "pictureBoxSliderDownButtonHoverForVertical";
            this.pictureBoxSliderDownButtonHoverForVertical.Size = new System.Drawing.Size(38, 37);
            this.pictureBoxSliderDownButtonHoverForVertical.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderDownButtonHoverForVertical.TabIndex = 30;
            this.pictureBoxSliderDownButtonHoverForVertical.TabStop = false;
            // 
            // pictureBoxSliderDownButtonNormalForVertical
            // 
            this.pictureBoxSliderDownButtonNormalForVertical.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderDownButtonNormalForVertical.Image")));
            this.pictureBoxSliderDownButtonNormalForVertical.Location = new System.Drawing.Point(576, 347);
            this.pictureBoxSliderDownButtonNormalForVertical.Name = "pictureBoxSliderDownButtonNormalForVertical";
            this.pictureBoxSliderDownButtonNormalForVertical.Size = new System.Drawing.Size(38, 37);
            this.pictureBoxSliderDownButtonNormalForVertical.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderDownButtonNormalForVertical.TabIndex = 29;
            this.pictureBoxSliderDownButtonNormalForVertical.TabStop = false;
            // 
            // pictureBoxSliderUpButtonActiveForVertical
            // 
            this.pictureBoxSliderUpButtonActiveForVertical.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderUpButtonActiveForVertical.Image")));
            this.pictureBoxSliderUpButtonActiveForVertical.Location = new System.Drawing.Point(672, 8);
            this.pictureBoxSliderUpButtonActiveForVertical.Name = "pictureBoxSliderUpButtonActiveForVertical";
            this.pictureBoxSliderUpButtonActiveForVertical.Size = new System.Drawing.Size(38, 37);
            this.pictureBoxSliderUpButtonActiveForVertical.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderUpButtonActiveForVertical.TabIndex = 28;
            this.pictureBoxSliderUpButtonActiveForVertical.TabStop = false;
            // 
            // pictureBoxSliderUpButtonHoverForVertical
            // 
            this.pictureBoxSliderUpButtonHoverForVertical.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderUpButtonHoverForVertical.Image")));
            this.pictureBoxSliderUpButtonHoverForVertical.Location = new System.Drawing.Point(624, 8);
            this.pictureBoxSliderUpButtonHoverForVertical.Name = "pictureBoxSliderUpButtonHoverForVertical";
            this.pictureBoxSliderUpButtonHoverForVertical.Size = new System.Drawing.Size(38, 37);
            this.pictureBoxSliderUpButtonHoverForVertical.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderUpButtonHoverForVertical.TabIndex = 27;
            this.pictureBoxSliderUpButtonHoverForVertical.TabStop = false;
            // 
            // pictureBoxSliderUpButtonNormalForVertical
            // 
            this.pictureBoxSliderUpButtonNormalForVertical.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxSliderUpButtonNormalForVertical.Image")));
            this.pictureBoxSliderUpButtonNormalForVertical.Location = new System.Drawing.Point(576, 8);
            this.pictureBoxSliderUpButtonNormalForVertical.Name = "pictureBoxSliderUpButtonNormalForVertical";
            this.pictureBoxSliderUpButtonNormalForVertical.Size = new System.Drawing.Size(38, 37);
            this.pictureBoxSliderUpButtonNormalForVertical.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxSliderUpButtonNormalForVertical.TabIndex = 26;
            this.pictureBoxSliderUpButtonNormalForVertical.TabStop = false;
            // 
            // labelVerticalPointerValue
            // 
            this.labelVerticalPointerValue.Font = new System.Drawing.Font("MS UI Gothic", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.labelVerticalPointerValue.ForeColor = System.Drawing.Color.White;
            this.labelVerticalPointerValue.Location = new System.Drawing.Point(272, 344);
            this.labelVerticalPointerValue.Name = "labelVerticalPointerValue";
            this.labelVerticalPointerValue.Size = new System.Drawing.Size(32, 16);
            this.labelVerticalPointerValue.TabIndex = 4;
            this.labelVerticalPointerValue.Text = "0.0";
            this.labelVerticalPointerValue.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // pictureBoxVerticalFrame
            // 
            this.pictureBoxVerticalFrame.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxVerticalFrame.Image")));
            this.pictureBoxVerticalFrame.Location = new System.Drawing.Point(184, 32);
            this.pictureBoxVerticalFrame.Name = "pictureBoxVerticalFrame";
            this.pictureBoxVerticalFrame.Size = new System.Drawing.Size(84, 330);
            this.pictureBoxVerticalFrame.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxVerticalFrame.TabIndex = 24;
            this.pictureBoxVerticalFrame.TabStop = false;
            // 
            // pictureBoxVerticalPointer
            // 
            this.pictureBoxVerticalPointer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pictureBoxVerticalPointer.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxVerticalPointer.Image")));
            this.pictureBoxVerticalPointer.Location = new System.Drawing.Point(96, 32);
            this.pictureBoxVerticalPointer.Name = "pictureBoxVerticalPointer";
            this.pictureBoxVerticalPointer.Size = new System.Drawing.Size(84, 330);
            this.pictureBoxVerticalPointer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxVerticalPointer.TabIndex = 23;
            this.pictureBoxVerticalPointer.TabStop = false;
            // 
            // pictureBoxVerticalBase
            // 
            this.pictureBoxVerticalBase.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxVerticalBase.Image")));
            this.pictureBoxVerticalBase.Location = new System.Drawing.Point(8, 32);
            this.pictureBoxVerticalBase.Name = "pictureBoxVerticalBase";
            this.pictureBoxVerticalBase.Size = new System.Drawing.Size(84, 330);
            this.pictureBoxVerticalBase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxVerticalBase.TabIndex = 22;
            this.pictureBoxVerticalBase.TabStop = false;
            // 
            // Clock
            // 
            this.Clock.Controls.Add(this.freeShapeGaugeClockBase);
            this.Clock.Controls.Add(this.labelClock);
            this.Clock.Controls.Add(this.pictureBoxClockGlass);
            this.Clock.Controls.Add(this.pictureBoxClockMinuteHand);
            this.Clock.Controls.Add(this.pictureBoxClockHourHand);
            this.Clock.Controls.Add(this.pictureBoxClockSecondHand);
            this.Clock.Controls.Add(this.pictureBoxClockBase);
            this.Clock.Location = new System.Drawing.Point(4, 21);
            this.Clock.Name = "Clock";
            this.Clock.Size = new System.Drawing.Size(784, 543);
            this.Clock.TabIndex = 46;
            this.Clock.Text = "時計";
            this.Clock.Visible = false;
            // 
            // freeShapeGaugeClockBase
            // 
            this.freeShapeGaugeClockBase.Controls.Add(this.freeShapeGaugeClockSecond);
            this.freeShapeGaugeClockBase.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeClockBase.Image")));
            this.freeShapeGaugeClockBase.Location = new System.Drawing.Point(504, 56);
            this.freeShapeGaugeClockBase.Name = "freeShapeGaugeClockBase";
            this.freeShapeGaugeClockBase.Size = new System.Drawing.Size(224, 225);
            this.freeShapeGaugeClockBase.TabIndex = 63;
            this.freeShapeGaugeClockBase.ZyxCode = ((int)(432201528));
            this.freeShapeGaugeClockBase.ZyxData = ((long)(632436782434056864));
            // 
            // freeShapeGaugeClockSecond
            // 
            this.freeShapeGaugeClockSecond.BackColor = System.Drawing.Color.Transparent;
            this.freeShapeGaugeClockSecond.Controls.Add(this.freeShapeGaugeClockHour);
            this.freeShapeGaugeClockSecond.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Circular;
            this.freeShapeGaugeClockSecond.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeClockSecond.Image")));
            this.freeShapeGaugeClockSecond.Location = new System.Drawing.Point(0, 0);
            this.freeShapeGaugeClockSecond.Maximum = new decimal(new int[] {
            60,
            0,
            0,
            0});
            this.freeShapeGaugeClockSecond.Name = "freeShapeGaugeClockSecond";
            this.freeShapeGaugeClockSecond.Pivot = new System.Drawing.Point(112, 153);
            this.freeShapeGaugeClockSecond.ScreenMaximum = 360F;
            this.freeShapeGaugeClockSecond.Size = new System.Drawing.Size(224, 225);
            this.freeShapeGaugeClockSecond.TabIndex = 1;
            this.freeShapeGaugeClockSecond.ZyxCode = ((int)(432201528));
            this.freeShapeGaugeClockSecond.ZyxData = ((long)(632436782434056864));
            // 
            // freeShapeGaugeClockHour
            // 
            this.freeShapeGaugeClockHour.BackColor = System.Drawing.Color.Transparent;
            this.freeShapeGaugeClockHour.Controls.Add(this.freeShapeGaugeClockMinute);
            this.freeShapeGaugeClockHour.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Circular;
            this.freeShapeGaugeClockHour.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeClockHour.Image")));
            this.freeShapeGaugeClockHour.Location = new System.Drawing.Point(0, 0);
            this.freeShapeGaugeClockHour.Maximum = new decimal(new int[] {
            12,
            0,
            0,
            0});
            this.freeShapeGaugeClockHour.Name = "freeShapeGaugeClockHour";
            this.freeShapeGaugeClockHour.Pivot = new System.Drawing.Point(112, 114);
            this.freeShapeGaugeClockHour.Resolution = new decimal(new int[] {
            1,
            0,
            0,
            65536});
            this.freeShapeGaugeClockHour.ScreenMaximum = 360F;
            this.freeShapeGaugeClockHour.Size = new System.Drawing.Size(224, 225);
            this.freeShapeGaugeClockHour.TabIndex = 0;
            this.freeShapeGaugeClockHour.ZyxCode = ((int)(432201528));
            this.freeShapeGaugeClockHour.ZyxData = ((long)(632436782434056864));
            // 
            // freeShapeGaugeClockMinute
            // 
            this.freeShapeGaugeClockMinute.BackColor = System.Drawing.Color.Transparent;
            this.freeShapeGaugeClockMinute.Controls.Add(this.freeShapeGaugeClockGlass);
            this.freeShapeGaugeClockMinute.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Circular;
            this.freeShapeGaugeClockMinute.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeClockMinute.Image")));
            this.freeShapeGaugeClockMinute.Location = new System.Drawing.Point(0, 0);
            this.freeShapeGaugeClockMinute.Maximum = new decimal(new int[] {
            60,
            0,
            0,
            0});
            this.freeShapeGaugeClockMinute.Name = "freeShapeGaugeClockMinute";
            this.freeShapeGaugeClockMinute.Pivot = new System.Drawing.Point(112, 114);
            this.freeShapeGaugeClockMinute.Resolution = new decimal(new int[] {
            1,
            0,
            0,
            65536});
            this.freeShapeGaugeClockMinute.ScreenMaximum = 360F;
            this.freeShapeGaugeClockMinute.Size = new System.Drawing.Size(224, 225);
            this.freeShapeGaugeClockMinute.TabIndex = 1;
            this.freeShapeGaugeClockMinute.ZyxCode = ((int)(432201528));
            this.freeShapeGaugeClockMinute.ZyxData = ((long)(632436782434056864));
            // 
            // freeShapeGaugeClockGlass
            // 
            this.freeShapeGaugeClockGlass.BackColor = System.Drawing.Color.Transparent;
            this.freeShapeGaugeClockGlass.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeClockGlass.Image")));
            this.freeShapeGaugeClockGlass.Location = new System.Drawing.Point(0, 0);
            this.freeShapeGaugeClockGlass.Name = "freeShapeGaugeClockGlass";
            this.freeShapeGaugeClockGlass.Size = new System.Drawing.Size(224, 225);
            this.freeShapeGaugeClockGlass.TabIndex = 0;
            this.freeShapeGaugeClockGlass.ZyxCode = ((int)(432201528));
            this.freeShapeGaugeClockGlass.ZyxData = ((long)(632436782434056864));
            // 
            // labelClock
            // 
            this.labelClock.AutoSize = true;
            this.labelClock.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.labelClock.Location = new System.Drawing.Point(544, 40);
            this.labelClock.Name = "labelClock";
            this.labelClock.Size = new System.Drawing.Size(147, 16);
            this.labelClock.TabIndex = 0;
            this.labelClock.Text = "5 layer FreeShapeGauge";
            // 
            // pictureBoxClockGlass
            // 
            this.pictureBoxClockGlass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pictureBoxClockGlass.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxClockGlass.Image")));
            this.pictureBoxClockGlass.Location = new System.Drawing.Point(472, 312);
            this.pictureBoxClockGlass.Name = "pictureBoxClockGlass";
            this.pictureBoxClockGlass.Size = new System.Drawing.Size(224, 225);
            this.pictureBoxClockGlass.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxClockGlass.TabIndex = 60;
            this.pictureBoxClockGlass.TabStop = false;
            // 
            // pictureBoxClockMinuteHand
            // 
            this.pictureBoxClockMinuteHand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pictureBoxClockMinuteHand.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxClockMinuteHand.Image")));
            this.pictureBoxClockMinuteHand.Location = new System.Drawing.Point(240, 80);
            this.pictureBoxClockMinuteHand.Name = "pictureBoxClockMinuteHand";
            this.pictureBoxClockMinuteHand.Size = new System.Drawing.Size(224, 225);
            this.pictureBoxClockMinuteHand.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxClockMinuteHand.TabIndex = 59;
            this.pictureBoxClockMinuteHand.TabStop = false;
            // 
            // pictureBoxClockHourHand
            // 
            this.pictureBoxClockHourHand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pictureBoxClockHourHand.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxClockHourHand.Image")));
            this.pictureBoxClockHourHand.Location = new System.Drawing.Point(240, 312);
            this.pictureBoxClockHourHand.Name = "pictureBoxClockHourHand";
            this.pictureBoxClockHourHand.Size = new System.Drawing.Size(224, 225);
            this.pictureBoxClockHourHand.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxClockHourHand.TabIndex = 58;
            this.pictureBoxClockHourHand.TabStop = false;
            // 
            // pictureBoxClockSecondHand
            // 
            this.pictureBoxClockSecondHand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pictureBoxClockSecondHand.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxClockSecondHand.Image")));
            this.pictureBoxClockSecondHand.Location = new System.Drawing.Point(8, 80);
            this.pictureBoxClockSecondHand.Name = "pictureBoxClockSecondHand";
            this.pictureBoxClockSecondHand.Size = new System.Drawing.Size(224, 225);
            this.pictureBoxClockSecondHand.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxClockSecondHand.TabIndex = 57;
            this.pictureBoxClockSecondHand.TabStop = false;
            // 
            // pictureBoxClockBase
            // 
            this.pictureBoxClockBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pictureBoxClockBase.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxClockBase.Image")));
            this.pictureBoxClockBase.Location = new System.Drawing.Point(8, 312);
            this.pictureBoxClockBase.Name = "pictureBoxClockBase";
            this.pictureBoxClockBase.Size = new System.Drawing.Size(224, 225);
            this.pictureBoxClockBase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxClockBase.TabIndex = 56;
            this.pictureBoxClockBase.TabStop = false;
            // 
            // Circular
            // 
            this.Circular.Controls.Add(this.freeShapeGaugeCircularBase);
            this.Circular.Controls.Add(this.labelCircularGauge);
            this.Circular.Controls.Add(this.numericUpDownForCircular);
            this.Circular.Controls.Add(this.pictureBoxCircularPointer);
            this.Circular.Controls.Add(this.pictureBoxCircularBase);
            this.Circular.Location = new System.Drawing.Point(4, 21);
            this.Circular.Name = "Circular";
            this.Circular.Size = new System.Drawing.Size(784, 543);
            this.Circular.TabIndex = 47;
            this.Circular.Text = "円ゲージ";
            this.Circular.Visible = false;
            // 
            // freeShapeGaugeCircularBase
            // 
            this.freeShapeGaugeCircularBase.Controls.Add(this.freeShapeGaugeCircularPointer);
            this.freeShapeGaugeCircularBase.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeCircularBase.Image")));
            this.freeShapeGaugeCircularBase.Location = new System.Drawing.Point(408, 8);
            this.freeShapeGaugeCircularBase.Name = "freeShapeGaugeCircularBase";
            this.freeShapeGaugeCircularBase.Size = new System.Drawing.Size(191, 191);
            this.freeShapeGaugeCircularBase.TabIndex = 64;
            this.freeShapeGaugeCircularBase.ZyxCode = ((int)(444775184));
            this.freeShapeGaugeCircularBase.ZyxData = ((long)(632436782440265792));
            // 
            // freeShapeGaugeCircularPointer
            // 
            this.freeShapeGaugeCircularPointer.BackColor = System.Drawing.Color.Transparent;
            this.freeShapeGaugeCircularPointer.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Circular;
            this.freeShapeGaugeCircularPointer.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeCircularPointer.Image")));
            this.freeShapeGaugeCircularPointer.Location = new System.Drawing.Point(0, 0);
            this.freeShapeGaugeCircularPointer.Maximum = new decimal(new int[] {
            30,
            0,
            0,
            0});
            this.freeShapeGaugeCircularPointer.Minimum = new decimal(new int[] {
            30,
            0,
            0,
            -2147483648});
            this.freeShapeGaugeCircularPointer.Name = "freeShapeGaugeCircularPointer";
            this.freeShapeGaugeCircularPointer.Pivot = new System.Drawing.Point(95, 95);
            this.freeShapeGaugeCircularPointer.ScreenMaximum = 134F;
            this.freeShapeGaugeCircularPointer.ScreenMinimum = -136F;
            this.freeShapeGaugeCircularPointer.Size = new System.Drawing.Size(191, 191);
            this.freeShapeGaugeCircularPointer.TabIndex = 0;
            this.freeShapeGaugeCircularPointer.ZyxCode = ((int)(444775184));
            this.freeShapeGaugeCircularPointer.ZyxData = ((long)(632436782440265792));
            // 
            // labelCircularGauge
            // 
            this.labelCircularGauge.AutoSize = true;
            this.labelCircularGauge.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.labelCircularGauge.Location = new System.Drawing.Point(608, 184);
            this.labelCircularGauge.Name = "labelCircularGauge";
            this.labelCircularGauge.Size = new System.Drawing.Size(147, 16);
            this.labelCircularGauge.TabIndex = 1;
            this.labelCircularGauge.Text = "2 layer FreeShapeGauge";
            // 
            // numericUpDownForCircular
            // 
            this.numericUpDownForCircular.Font = new System.Drawing.Font("MS UI Gothic", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.numericUpDownForCircular.Location = new System.Drawing.Point(480, 208);
            this.numericUpDownForCircular.Maximum = new decimal(new int[] {
            30,
            0,
            0,
            0});
            this.numericUpDownForCircular.Minimum = new decimal(new int[] {
            30,
            0,
            0,
            -2147483648});
            this.numericUpDownForCircular.Name = "numericUpDownForCircular";
            this.numericUpDownForCircular.Size = new System.Drawing.Size(48, 23);
            this.numericUpDownForCircular.TabIndex = 0;
            this.numericUpDownForCircular.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            this.numericUpDownForCircular.ValueChanged += new System.EventHandler(this.numericUpDownForCircular_ValueChanged);
            // 
            // pictureBoxCircularPointer
            // 
            this.pictureBoxCircularPointer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pictureBoxCircularPointer.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxCircularPointer.Image")));
            this.pictureBoxCircularPointer.Location = new System.Drawing.Point(208, 8);
            this.pictureBoxCircularPointer.Name = "pictureBoxCircularPointer";
            this.pictureBoxCircularPointer.Size = new System.Drawing.Size(191, 191);
            this.pictureBoxCircularPointer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxCircularPointer.TabIndex = 56;
            this.pictureBoxCircularPointer.TabStop = false;
            // 
            // pictureBoxCircularBase
            // 
            this.pictureBoxCircularBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pictureBoxCircularBase.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxCircularBase.Image")));
            this.pictureBoxCircularBase.Location = new System.Drawing.Point(8, 8);
            this.pictureBoxCircularBase.Name = "pictureBoxCircularBase";
            this.pictureBoxCircularBase.Size = new System.Drawing.Size(191, 191);
            this.pictureBoxCircularBase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxCircularBase.TabIndex = 55;
            this.pictureBoxCircularBase.TabStop = false;
            // 
            // Dual
            // 
            this.Dual.Controls.Add(this.freeShapeGaugeDualBase);
            this.Dual.Controls.Add(this.pictureBoxDualGlass);
            this.Dual.Controls.Add(this.pictureBoxDualAxes);
            this.Dual.Controls.Add(this.labelDualGauge);
            this.Dual.Controls.Add(this.numericUpDownForDualRight);
            this.Dual.Controls.Add(this.numericUpDownForDualLeft);
            this.Dual.Controls.Add(this.pictureBoxDualBase);
            this.Dual.Controls.Add(this.tabControl4);
            this.Dual.Location = new System.Drawing.Point(4, 21);
            this.Dual.Name = "Dual";
            this.Dual.Size = new System.Drawing.Size(784, 543);
            this.Dual.TabIndex = 48;
            this.Dual.Text = "二軸ゲージ";
            this.Dual.Visible = false;
            // 
            // freeShapeGaugeDualBase
            // 
            this.freeShapeGaugeDualBase.Controls.Add(this.freeShapeGaugeDualLeftHand);
            this.freeShapeGaugeDualBase.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeDualBase.Image")));
            this.freeShapeGaugeDualBase.Location = new System.Drawing.Point(216, 208);
            this.freeShapeGaugeDualBase.Name = "freeShapeGaugeDualBase";
            this.freeShapeGaugeDualBase.Size = new System.Drawing.Size(201, 161);
            this.freeShapeGaugeDualBase.TabIndex = 62;
            this.freeShapeGaugeDualBase.ZyxCode = ((int)(861339392));
            this.freeShapeGaugeDualBase.ZyxData = ((long)(632436782444471840));
            // 
            // freeShapeGaugeDualLeftHand
            // 
            this.freeShapeGaugeDualLeftHand.BackColor = System.Drawing.Color.Transparent;
            this.freeShapeGaugeDualLeftHand.Controls.Add(this.freeShapeGaugeDualRightHand);
            this.freeShapeGaugeDualLeftHand.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Circular;
            this.freeShapeGaugeDualLeftHand.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeDualLeftHand.Image")));
            this.freeShapeGaugeDualLeftHand.Location = new System.Drawing.Point(0, 0);
            this.freeShapeGaugeDualLeftHand.Maximum = new decimal(new int[] {
            30,
            0,
            0,
            0});
            this.freeShapeGaugeDualLeftHand.Name = "freeShapeGaugeDualLeftHand";
            this.freeShapeGaugeDualLeftHand.Pivot = new System.Drawing.Point(88, 98);
            this.freeShapeGaugeDualLeftHand.ScreenMaximum = 60F;
            this.freeShapeGaugeDualLeftHand.ScreenMinimum = -30F;
            this.freeShapeGaugeDualLeftHand.Size = new System.Drawing.Size(201, 161);
            this.freeShapeGaugeDualLeftHand.TabIndex = 0;
            this.freeShapeGaugeDualLeftHand.ZyxCode = ((int)(861339392));
            this.freeShapeGaugeDualLeftHand.ZyxData = ((long)(632436782444471840));
            // 
            // freeShapeGaugeDualRightHand
            // 
            this.freeShapeGaugeDualRightHand.Controls.Add(this.freeShapeGaugeDualAxes);
            this.freeShapeGaugeDualRightHand.GaugeStyle = Comrade.FreeShapeGauge.GaugeStyle.Circular;
            this.freeShapeGaugeDualRightHand.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeDualRightHand.Image")));
            this.freeShapeGaugeDualRightHand.Location = new System.Drawing.Point(0, 0);
            this.freeShapeGaugeDualRightHand.Maximum = new decimal(new int[] {
            30,
            0,
            0,
            0});
            this.freeShapeGaugeDualRightHand.Name = "freeShapeGaugeDualRightHand";
            this.freeShapeGaugeDualRightHand.Pivot = new System.Drawing.Point(114, 98);
            this.freeShapeGaugeDualRightHand.ScreenMaximum = 30F;
            this.freeShapeGaugeDualRightHand.ScreenMinimum = -60F;
            this.freeShapeGaugeDualRightHand.Size = new System.Drawing.Size(201, 161);
            this.freeShapeGaugeDualRightHand.TabIndex = 0;
            this.freeShapeGaugeDualRightHand.Value = new decimal(new int[] {
            30,
            0,
            0,
            0});
            this.freeShapeGaugeDualRightHand.ZyxCode = ((int)(861339392));
            this.freeShapeGaugeDualRightHand.ZyxData = ((long)(632436782444471840));
            // 
            // freeShapeGaugeDualAxes
            // 
            this.freeShapeGaugeDualAxes.Controls.Add(this.freeShapeGaugeDualGlass);
            this.freeShapeGaugeDualAxes.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeDualAxes.Image")));
            this.freeShapeGaugeDualAxes.Location = new System.Drawing.Point(0, 0);
            this.freeShapeGaugeDualAxes.Name = "freeShapeGaugeDualAxes";
            this.freeShapeGaugeDualAxes.Size = new System.Drawing.Size(201, 161);
            this.freeShapeGaugeDualAxes.TabIndex = 0;
            this.freeShapeGaugeDualAxes.ZyxCode = ((int)(861339392));
            this.freeShapeGaugeDualAxes.ZyxData = ((long)(632436782444471840));
            // 
            // freeShapeGaugeDualGlass
            // 
            this.freeShapeGaugeDualGlass.Image = ((System.Drawing.Bitmap)(resources.GetObject("freeShapeGaugeDualGlass.Image")));
            this.freeShapeGaugeDualGlass.Location = new System.Drawing.Point(0, 0);
            this.freeShapeGaugeDualGlass.Name = "freeShapeGaugeDualGlass";
            this.freeShapeGaugeDualGlass.Size = new System.Drawing.Size(201, 161);
            this.freeShapeGaugeDualGlass.TabIndex = 0;
            this.freeShapeGaugeDualGlass.ZyxCode = ((int)(861339392));
            this.freeShapeGaugeDualGlass.ZyxData = ((long)(632436782444471840));
            // 
            // pictureBoxDualGlass
            // 
            this.pictureBoxDualGlass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pictureBoxDualGlass.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxDualGlass.Image")));
            this.pictureBoxDualGlass.Location = new System.Drawing.Point(424, 208);
            this.pictureBoxDualGlass.Name = "pictureBoxDualGlass";
            this.pictureBoxDualGlass.Size = new System.Drawing.Size(201, 161);
            this.pictureBoxDualGlass.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxDualGlass.TabIndex = 61;
            this.pictureBoxDualGlass.TabStop = false;
            // 
            // pictureBoxDualAxes
            // 
            this.pictureBoxDualAxes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pictureBoxDualAxes.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxDualAxes.Image")));
            this.pictureBoxDualAxes.Location = new System.Drawing.Point(8, 208);
            this.pictureBoxDualAxes.Name = "pictureBoxDualAxes";
            this.pictureBoxDualAxes.Size = new System.Drawing.Size(201, 161);
            this.pictureBoxDualAxes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxDualAxes.TabIndex = 60;
            this.pictureBoxDualAxes.TabStop = false;
            // 
            // labelDualGauge
            // 
            this.labelDualGauge.AutoSize = true;
            this.labelDualGauge.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.labelDualGauge.Location = new System.Drawing.Point(40, 168);
            this.labelDualGauge.Name = "labelDualGauge";
            this.labelDualGauge.Size = new System.Drawing.Size(147, 16);
            this.labelDualGauge.TabIndex = 1;
            this.labelDualGauge.Text = "4 layer FreeShapeGauge";
            // 
            // numericUpDownForDualRight
            // 
            this.numericUpDownForDualRight.Font = new System.Drawing.Font("MS UI Gothic", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.numericUpDownForDualRight.Location = new System.Drawing.Point(424, 376);
            this.numericUpDownForDualRight.Maximum = new decimal(new int[] {
            30,
            0,
            0,
            0});
            this.numericUpDownForDualRight.Name = "numericUpDownForDualRight";
            this.numericUpDownForDualRight.Size = new System.Drawing.Size(48, 23);
            this.numericUpDownForDualRight.TabIndex = 3;
            this.numericUpDownForDualRight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            this.numericUpDownForDualRight.ValueChanged += new System.EventHandler(this.numericUpDownForDualRight_ValueChanged);
            // 
            // numericUpDownForDualLeft
            // 
            this.numericUpDownForDualLeft.Font = new System.Drawing.Font("MS UI Gothic", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.numericUpDownForDualLeft.Location = new System.Drawing.Point(160, 376);
            this.numericUpDownForDualLeft.Maximum = new decimal(new int[] {
            30,
            0,
            0,
            0});
            this.numericUpDownForDualLeft.Name = "numericUpDownForDualLeft";
            this.numericUpDownForDualLeft.Size = new System.Drawing.Size(48, 23);
            this.numericUpDownForDualLeft.TabIndex = 2;
            this.numericUpDownForDualLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            this.numericUpDownForDualLeft.ValueChanged += new System.EventHandler(this.numericUpDownForDualLeft_ValueChanged);
            // 
            // pictureBoxDualBase
            // 
            this.pictureBoxDualBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pictureBoxDualBase.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxDualBase.Image")));
            this.pictureBoxDualBase.Location = new System.Drawing.Point(216, 376);
            this.pictureBoxDualBase.Name = "pictureBoxDualBase";
            this.pictureBoxDualBase.Size = new System.Drawing.Size(201, 161);
            this.pictureBoxDualBase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxDualBase.TabIndex = 49;
            this.pictureBoxDualBase.TabStop = false;
            // 
            // tabControl4
            // 
            this.tabControl4.Controls.Add(this.LeftHand);
            this.tabControl4.Controls.Add(this.RightHand);
            this.tabControl4.Location = new System.Drawing.Point(208, 8);
            this.tabControl4.Name = "tabControl4";
            this.tabControl4.SelectedIndex = 0;
            this.tabControl4.Size = new System.Drawing.Size(216, 192);
            this.tabControl4.TabIndex = 0;
            // 
            // LeftHand
            // 
            this.LeftHand.Controls.Add(this.pictureBoxDualLeftHand);
            this.LeftHand.Location = new System.Drawing.Point(4, 21);
            this.LeftHand.Name = "LeftHand";
            this.LeftHand.Size = new System.Drawing.Size(208, 167);
            this.LeftHand.TabIndex = 0;
            this.LeftHand.Text = "左";
            // 
            // pictureBoxDualLeftHand
            // 
            this.pictureBoxDualLeftHand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pictureBoxDualLeftHand.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxDualLeftHand.Image")));
            this.pictureBoxDualLeftHand.Location = new System.Drawing.Point(4, 3);
            this.pictureBoxDualLeftHand.Name = "pictureBoxDualLeftHand";
            this.pictureBoxDualLeftHand.Size = new System.Drawing.Size(201, 161);
            this.pictureBoxDualLeftHand.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxDualLeftHand.TabIndex = 42;
            this.pictureBoxDualLeftHand.TabStop = false;
            // 
            // RightHand
            // 
            this.RightHand.Controls.Add(this.pictureBoxRightHand);
            this.RightHand.Location = new System.Drawing.Point(4, 21);
            this.RightHand.Name = "RightHand";
            this.RightHand.Size = new System.Drawing.Size(208, 167);
            this.RightHand.TabIndex = 1;
            this.RightHand.Text = "右";
            this.RightHand.Visible = false;
            // 
            // pictureBoxRightHand
            // 
            this.pictureBoxRightHand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pictureBoxRightHand.Image = ((System.Drawing.Image)(resources.GetObject("pictureBoxRightHand.Image")));
            this.pictureBoxRightHand.Location = new System.Drawing.Point(4, 3);
            this.pictureBoxRightHand.Name = "pictureBoxRightHand";
            this.pictureBoxRightHand.Size = new System.Drawing.Size(201, 161);
            this.pictureBoxRightHand.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pictureBoxRightHand.TabIndex = 43;
            this.pictureBoxRightHand.TabStop = false;
            // 
            // timer1
            // 
            this.timer1.Enabled = true;
            this.timer1.Interval = 1000;
            this.timer1.Tick += new System.EventHandler(this.timer1_Tick);
            // 
            // Form1
            // 
            this.AutoScaleBaseSize = new System.Drawing.Size(5, 12);
            this.ClientSize = new System.Drawing.Size(794, 569);
            this.Controls.Add(this.tabControl1);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "Form1";
            this.Text = "FreeShapeGauge Demo";
            this.tabControl1.ResumeLayout(false);
            this.SemiCircularGaugeAndSlider.ResumeLayout(false);
            this.freeShapeGaugeSemiCircularBase.ResumeLayout(false);
            this.freeShapeGaugeSemiCircularPointer.ResumeLayout(false);
            this.freeShapeGaugeSemiCircularGlass.ResumeLayout(false);
            this.HorizontalGaugeAndSlider.ResumeLayout(false);
            this.freeShapeGaugeHorizontalSliderBase.ResumeLayout(false);
            this.freeShapeGaugeHorizontalBBase.ResumeLayout(false);
            this.freeShapeGaugeHorizontalBPointer.ResumeLayout(false);
            this.freeShapeGaugeHorizontalBCover.ResumeLayout(false);
            this.freeShapeGaugeHorizontalABase.ResumeLayout(false);
            this.freeShapeGaugeHorizontalAPointer.ResumeLayout(false);
            this.freeShapeGaugeHorizontalACover.ResumeLayout(false);
            this.tabControl2.ResumeLayout(false);
            this.Pointer.ResumeLayout(false);
            this.PointerTranslucent.ResumeLayout(false);
            this.DialAndJogDial.ResumeLayout(false);
            this.freeShapeGaugeJogDialBase.ResumeLayout(false);
            this.freeShapeGaugeDialBase.ResumeLayout(false);
            this.tabControl3.ResumeLayout(false);
            this.JogDialNormal.ResumeLayout(false);
            this.JogDialActive.ResumeLayout(false);
            this.VerticalGaugeAndSlider.ResumeLayout(false);
            this.freeShapeGaugeVerticalBase.ResumeLayout(false);
            this.freeShapeGaugeVerticalPointer.ResumeLayout(false);
            this.freeShapeGaugeVerticalFrame.ResumeLayout(false);
            this.Clock.ResumeLayout(false);
            this.freeShapeGaugeClockBase.ResumeLayout(false);
            this.freeShapeGaugeClockSecond.ResumeLayout(false);
            this.freeShapeGaugeClockHour.ResumeLayout(false);
            this.freeShapeGaugeClockMinute.ResumeLayout(false);
            this.Circular.ResumeLayout(false);
            this.freeShapeGaugeCircularBase.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.numericUpDownForCircular)).EndInit();
            this.Dual.ResumeLayout(false);
            this.freeShapeGaugeDualBase.ResumeLayout(false);
            this.freeShapeGaugeDualLeftHand.ResumeLayout(false);
            this.freeShapeGaugeDualRightHand.ResumeLayout(false);
            this.freeShapeGaugeDualAxes.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.numericUpDownForDualRight)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.numericUpDownForDualLeft)).EndInit();
            this.tabControl4.ResumeLayout(false);
            this.LeftHand.ResumeLayout(false);
            this.RightHand.ResumeLayout(false);
            this.ResumeLayout(false);

		}
    }
}
