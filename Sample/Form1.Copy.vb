' Wires a sample form's controls to gauges from the FreeShapeGauge library, copying each input
' control's value to one or more gauge pointers and labels in its change handler. The resolution
' combo box sets the step size shared by the semicircular slider and the dial. The jog dial's Turn
' events add up the absolute degrees turned, and about every half second that total becomes a
' turning speed that drives the vertical slider. A timer moves the three clock hands from the
' system time. The load handler seeds the tick baseline, the clock and the resolution before any
' user input arrives.
Imports Comrade.FreeShapeGauge

''' <summary>
''' Form1 の概要の説明です。
''' </summary>
Partial Public Class Form1

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' アプリケーションのメイン エントリ ポイントです。
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New Form1())
    End Sub

    Private Sub comboBoxResolution_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboBoxResolution.SelectedIndexChanged
        ' The chosen value is written as both Resolution and Increment on the slider and the dial,
        ' so both controls step in the same units.
        Dim resolution As Integer = Convert.ToInt32(comboBoxResolution.SelectedItem)
        freeShapeSliderForSemiCircular.Resolution = resolution
        freeShapeSliderForSemiCircular.Increment = resolution
        freeShapeDial.Resolution = resolution
        freeShapeDial.Increment = resolution
    End Sub

    Private Sub freeShapeSliderForSemiCircular_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles freeShapeSliderForSemiCircular.ValueChanged
        freeShapeGaugeSemiCircularPointer.Value = freeShapeSliderForSemiCircular.Value
    End Sub

    Private Sub freeShapeSliderForHorizontal_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles freeShapeSliderForHorizontal.ValueChanged
        freeShapeGaugeHorizontalAPointer.Value = freeShapeSliderForHorizontal.Value
        freeShapeGaugeHorizontalBPointer.Value = freeShapeSliderForHorizontal.Value
        ' Both labels show the same value because both horizontal pointers follow one slider.
        labelForHorizontalAPointerValue.Text = freeShapeSliderForHorizontal.Value.ToString()
        labelForHorizontalBPointerValue.Text = freeShapeSliderForHorizontal.Value.ToString()
    End Sub

    Private Sub freeShapeSliderForVertical_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles freeShapeSliderForVertical.ValueChanged
        freeShapeGaugeVerticalPointer.Value = freeShapeSliderForVertical.Value
        ' "N1" shows one decimal place, so a value of 4 reads as "4.0".
        labelForVerticalPointerValue.Text = freeShapeSliderForVertical.Value.ToString("N1")
    End Sub

    Private Sub freeShapeDial_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles freeShapeDial.ValueChanged
        labelForDial.Text = freeShapeDial.Value.ToString()
    End Sub

    Private Sub freeShapeJogDial_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles freeShapeJogDial.ValueChanged
        labelForJogDialValue.Text = "角度: " & freeShapeJogDial.Value.ToString()
    End Sub

    ''' <summary>
    ''' Sum of absolute degrees turned on the jog dial since the last speed sample, so turning in
    ''' either direction counts. Reset to 0 each time a sample is taken.
    ''' </summary>
    Private angle As Double = 0

    Private Sub freeShapeJogDial_Turn(ByVal sender As Object, ByVal te As TurnEventArgs) Handles freeShapeJogDial.Turn
        labelForJogDialTurnAngle.Text = "移動角度: " & te.Angle.ToString()
        Dim current As DateTime = DateTime.Now
        Dim currentTick As Long = current.Ticks
        ' The interval is measured in 100-nanosecond ticks since the last sample, or since form
        ' load for the first one.
        Dim interval As Long = currentTick - ticks
        ' 5,000,000 ticks is half a second. Until that much time has passed, turns are only
        ' accumulated, so speed is never computed over a very short window.
        If interval >= &H4C4B40 Then
            ' 10,000,000 ticks per second turns the total into degrees per second. The later /10
            ' together with /36 divides by 360, giving turns per second. Example: 720 degrees over
            ' 5,000,000 ticks gives 720*1e7/36/5e6 = 40, then 40/10 = 4 turns per second, capped
            ' at 60.
            Dim ta As Double = angle * 10000000 / 36 / interval
            freeShapeSliderForVertical.Value = Math.Min(ta / 10, 60)
            ticks = currentTick
            angle = 0
        End If
        ' Added after the reset, so the angle of the event that triggered a sample counts toward
        ' the next window.
        angle += Math.Abs(te.Angle)
    End Sub

    Private Sub numericUpDownForCircular_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numericUpDownForCircular.ValueChanged
        freeShapeGaugeCircularPointer.Value = numericUpDownForCircular.Value
    End Sub

    Private Sub numericUpDownForDualLeft_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numericUpDownForDualLeft.ValueChanged
        freeShapeGaugeDualLeftHand.Value = numericUpDownForDualLeft.Value
    End Sub

    Private Sub numericUpDownForDualRight_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numericUpDownForDualRight.ValueChanged
        ' Subtracting from 30 reverses the direction. An input of 10 puts the right hand at 20.
        freeShapeGaugeDualRightHand.Value = 30 - numericUpDownForDualRight.Value
    End Sub

    Private Sub checkBoxFitRegionToImage_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkBoxFitRegionToImage.CheckedChanged
        Dim val As Boolean = checkBoxFitRegionToImage.Checked, c As Cursor
        ' The hand cursor shows when the dials' clickable region follows their image.
        If val Then
            c = Cursors.Hand
        Else
            c = Cursors.Default
        End If
        freeShapeDial.FitRegionToImage = val
        freeShapeJogDial.FitRegionToImage = val
        freeShapeDial.Cursor = c
        freeShapeJogDial.Cursor = c
    End Sub

    Private Sub checkBoxBiaxial_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkBoxBiaxial.CheckedChanged
        freeShapeJogDial.Biaxial = checkBoxBiaxial.Checked
    End Sub

    Private Sub checkBoxEnabled_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkBoxEnabled.CheckedChanged
        panel1.Enabled = checkBoxEnabled.Checked
    End Sub

    Private Sub timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timer1.Tick
        Dim current As DateTime = DateTime.Now
        current = DateTime.Now

        ' Mod binds tighter than +, so 14:30 gives 2 + 0.5 = 2.5 on the 12-hour face. The minute
        ' hand similarly moves by a fraction of the seconds, so 30 min 15 s gives 30.25.
        freeShapeGaugeClockHour.Value = current.Hour Mod 12 + current.Minute / 60.0
        freeShapeGaugeClockMinute.Value = current.Minute + current.Second / 60.0
        freeShapeGaugeClockSecond.Value = current.Second
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets the baseline for the first jog-dial speed interval.
        ticks = DateTime.Now.Ticks
        ' Draws the clock hands at once instead of waiting for the first timer tick.
        timer1_Tick(Nothing, Nothing)
        ' Selecting an item raises SelectedIndexChanged when the index changes, which applies the
        ' first resolution to the slider and the dial.
        comboBoxResolution.SelectedIndex = 0
    End Sub

End Class
