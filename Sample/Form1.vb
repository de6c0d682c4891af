' Demonstrates a set of gauge, slider, dial and jog-dial controls by wiring each control's change
' event to the controls and labels it drives. Most handlers copy a source value into one or more
' gauge pointers. Turn events from the jog dial add up the angle turned, and every half second or
' more that total becomes a speed value on the vertical slider, whose own handler then moves the
' vertical gauge. A timer moves three clock hands from the current time. Form1_Load sets the
' starting tick, draws the clock once and picks the first resolution.
Option Explicit On 

Imports System
Imports System.Drawing
Imports System.Windows.Forms


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region " Windows フォーム デザイナで生成されたコード "


    <STAThread()> _
    Public Shared Sub Main()
        ' Runs the My.Forms default instance, so My.Forms.Form1 and the running form are the same
        ' object.
        Application.Run(My.Forms.Form1)
    End Sub


    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期化処理を InitializeComponent() 呼び出しの後で追加してください。

    End Sub

#End Region

    ''' <summary>
    ''' Date.Now.Ticks at the start of the current jog-dial measuring window.
    ''' </summary>
    Private ticks As Long = 0
    ''' <summary>
    ''' Sum of the absolute turn angles reported since ticks was last reset.
    ''' </summary>
    Private angle As Double = 0.0R

    Private Sub comboBoxResolution_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboBoxResolution.SelectedIndexChanged

        ' The chosen item is used as both Resolution and Increment on the semicircular slider and
        ' on the dial.
        Dim resolution As Integer = Convert.ToInt32(Me.comboBoxResolution.SelectedItem)
        Me.freeShapeSliderForSemiCircular.Resolution = resolution
        Me.freeShapeSliderForSemiCircular.Increment = resolution
        Me.freeShapeDial.Resolution = resolution
        Me.freeShapeDial.Increment = resolution

    End Sub

    Private Sub freeShapeSliderForSemiCircular_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles freeShapeSliderForSemiCircular.ValueChanged

        freeShapeGaugeSemiCircularPointer.Value = freeShapeSliderForSemiCircular.Value

    End Sub

    Private Sub freeShapeSliderForHorizontal_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles freeShapeSliderForHorizontal.ValueChanged

        Me.freeShapeGaugeHorizontalAPointer.Value = Me.freeShapeSliderForHorizontal.Value
        Me.freeShapeGaugeHorizontalBPointer.Value = Me.freeShapeSliderForHorizontal.Value
        ' Both labels show the same value because both horizontal pointers follow the one slider.
        Me.labelForHorizontalAPointerValue.Text = Me.freeShapeSliderForHorizontal.Value.ToString
        Me.labelForHorizontalBPointerValue.Text = Me.freeShapeSliderForHorizontal.Value.ToString

    End Sub

    Private Sub freeShapeSliderForVertical_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles freeShapeSliderForVertical.ValueChanged

        freeShapeGaugeVerticalPointer.Value = freeShapeSliderForVertical.Value
        ' "N1" formats the value with one decimal place.
        labelForVerticalPointerValue.Text = freeShapeSliderForVertical.Value.ToString("N1")

    End Sub

    Private Sub freeShapeDial_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles freeShapeDial.ValueChanged

        labelForDial.Text = freeShapeDial.Value.ToString

    End Sub

    Private Sub freeShapeJogDial_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles freeShapeJogDial.ValueChanged

        labelForJogDialValue.Text = "角度: " + freeShapeJogDial.Value.ToString

    End Sub

    Private Sub freeShapeJogDial_Turn(ByVal sender As System.Object, ByVal te As Comrade.FreeShapeGauge.TurnEventArgs) Handles freeShapeJogDial.Turn

        labelForJogDialTurnAngle.Text = "移動角度: " + te.Angle.ToString

        Dim newTicks As Long = Date.Now.Ticks
        Dim dTicks As Long = newTicks - ticks
        ' A tick is 100 ns, so 5,000,000 ticks is half a second. Shorter gaps only add to angle
        ' and wait.
        If dTicks >= 5000000 Then
            ' Example: an angle of 360 over 5,000,000 ticks gives 360 × 10,000,000 / 36 /
            ' 5,000,000 = 20. That becomes 2 on the slider, and Math.Min keeps it no higher than
            ' 60.
            Dim revolutionsPerSecondTimes10 As Double = (Me.angle * TimeSpan.TicksPerSecond) / 36 / dTicks
            Me.freeShapeSliderForVertical.Value = Math.Min(revolutionsPerSecondTimes10 / 10, 60)
            ' The window resets before this event's angle is added, so this turn counts toward the
            ' next window.
            ticks = newTicks
            angle = 0
        End If
        angle += Math.Abs(te.Angle)

    End Sub

    Private Sub numericUpDownForCircular_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numericUpDownForCircular.ValueChanged

        Me.freeShapeGaugeCircularPointer.Value = Me.numericUpDownForCircular.Value

    End Sub

    Private Sub numericUpDownForDualLeft_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numericUpDownForDualLeft.ValueChanged

        Me.freeShapeGaugeDualLeftHand.Value = Me.numericUpDownForDualLeft.Value

    End Sub

    Private Sub numericUpDownForDualRight_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numericUpDownForDualRight.ValueChanged

        ' The hand gets 30 minus the input, so an input of 10 sets it to 20 and the hand moves
        ' against the input.
        Me.freeShapeGaugeDualRightHand.Value = 30 - Me.numericUpDownForDualRight.Value

    End Sub

    Private Sub checkBoxFitRegionToImage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBoxFitRegionToImage.CheckedChanged

        Dim isChecked As Boolean = Me.checkBoxFitRegionToImage.Checked
        Dim cur As System.Windows.Forms.Cursor
        If isChecked Then
            cur = System.Windows.Forms.Cursors.Hand
        Else
            cur = System.Windows.Forms.Cursors.Default
        End If
        ' The cursor becomes a hand while the dials fit their region to the image.
        Me.freeShapeDial.FitRegionToImage = isChecked
        Me.freeShapeJogDial.FitRegionToImage = isChecked
        Me.freeShapeDial.Cursor = cur
        Me.freeShapeJogDial.Cursor = cur

    End Sub

    Private Sub checkBoxBiaxial_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBoxBiaxial.CheckedChanged

        freeShapeJogDial.Biaxial = checkBoxBiaxial.Checked

    End Sub

    Private Sub checkBoxEnabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBoxEnabled.CheckedChanged

        ' Disabling the panel also disables every control inside it.
        Me.panel1.Enabled = checkBoxEnabled.Checked

    End Sub

    Private Sub timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer1.Tick

        Dim dt As DateTime = DateTime.Now

        ' The hour uses a 12-hour value plus the minute as a fraction. For example, 14:30 gives
        ' 2.5, and 07:45:30 puts the minute hand at 45.5.
        freeShapeGaugeClockHour.Value = CDec(dt.Hour Mod 12 + dt.Minute / 60)
        freeShapeGaugeClockMinute.Value = CDec(dt.Minute + dt.Second / 60)
        freeShapeGaugeClockSecond.Value = CDec(dt.Second)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.ticks = System.DateTime.Now.Ticks
        ' Called directly so the clock shows the current time before the timer's first tick.
        timer1_Tick(Nothing, Nothing)
        ' Setting the index raises SelectedIndexChanged, which applies the first resolution to the
        ' slider and the dial.
        Me.comboBoxResolution.SelectedIndex = 0

    End Sub
End Class
