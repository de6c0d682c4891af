' Drives a set of gauge controls from the form's inputs and clock. Each spin-box handler copies
' its value into one gauge, some directly and some reversed, offset or negated. A timer moves the
' watch hands and refreshes its date parts. Form1_Load fills arrays of picture boxes that serve as
' image sources, then sets formLoaded and shows the date. The handlers that read those arrays
' depend on Load having run, and both Load and the timer rely on SetWatchDay.
Imports Comrade.FreeShapeGauge
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The array slots follow the values used to look them up: rotary pointers by dial value
        ' plus 2, and day digits by the tens and units of the day of month. Tens slot 0 serves
        ' days 1 to 9.
        pictureBoxRotaryPointers(0) = pictureBoxRotaryPointer30
        pictureBoxRotaryPointers(1) = pictureBoxRotaryPointer60
        pictureBoxRotaryPointers(2) = pictureBoxRotaryPointer90
        pictureBoxRotaryPointers(3) = pictureBoxRotaryPointer120
        pictureBoxRotaryPointers(4) = pictureBoxRotaryPointer150
        pictureBoxCrossBases(0) = pictureBoxCrossBaseA
        pictureBoxCrossBases(1) = pictureBoxCrossBaseB
        pictureBoxWatchDay10s(0) = pictureBoxWatchDay__
        pictureBoxWatchDay10s(1) = pictureBoxWatchDay1_
        pictureBoxWatchDay10s(2) = pictureBoxWatchDay2_
        pictureBoxWatchDay10s(3) = pictureBoxWatchDay3_
        pictureBoxWatchDay1s(0) = pictureBoxWatchDay_0
        pictureBoxWatchDay1s(1) = pictureBoxWatchDay_1
        pictureBoxWatchDay1s(2) = pictureBoxWatchDay_2
        pictureBoxWatchDay1s(3) = pictureBoxWatchDay_3
        pictureBoxWatchDay1s(4) = pictureBoxWatchDay_4
        pictureBoxWatchDay1s(5) = pictureBoxWatchDay_5
        pictureBoxWatchDay1s(6) = pictureBoxWatchDay_6
        pictureBoxWatchDay1s(7) = pictureBoxWatchDay_7
        pictureBoxWatchDay1s(8) = pictureBoxWatchDay_8
        pictureBoxWatchDay1s(9) = pictureBoxWatchDay_9

        ' This is set only after every array is filled, so the handlers that check it never read
        ' an empty slot.
        formLoaded = True
        ' Shows the date parts at once. Otherwise the timer updates them only when the day changes.
        SetWatchDay(DateTime.Now)
    End Sub
    Private Sub numericUpDownOldFasionPointer_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numericUpDownOldFasionPointer.ValueChanged
        ' The value is reversed so the pointer turns the other way: spin value 3 gives gauge value
        ' 7, and 0 gives 10.
        freeShapeGaugeOldFasionPointer.Value = 10 - numericUpDownOldFasionPointer.Value
    End Sub
    Private Sub numericUpDownDoubleLeftPointer_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numericUpDownDoubleLeftPointer.ValueChanged
        ' The value is reversed about 40: spin value 15 gives 25.
        freeShapeGaugeDoubleLeftPointer.Value = 40 - numericUpDownDoubleLeftPointer.Value
    End Sub

    Private Sub numericUpDownDoubleRightPointer_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numericUpDownDoubleRightPointer.ValueChanged
        freeShapeGaugeDoubleRightPointer.Value = numericUpDownDoubleRightPointer.Value
    End Sub

    Private Sub numericUpDownTripleLeftPointer_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numericUpDownTripleLeftPointer.ValueChanged
        freeShapeGaugeTripleLeftPointer.Value = numericUpDownTripleLeftPointer.Value
    End Sub

    Private Sub numericUpDownTripleRightPointer_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numericUpDownTripleRightPointer.ValueChanged
        ' The value is reversed about 90: spin value 30 gives 60.
        freeShapeGaugeTripleRightPointer.Value = 90 - numericUpDownTripleRightPointer.Value
    End Sub

    Private Sub numericUpDownTripleLowerPointer_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numericUpDownTripleLowerPointer.ValueChanged
        ' The value is negated: spin value 5 gives -5.
        freeShapeGaugeTripleLowerPointer.Value = -numericUpDownTripleLowerPointer.Value
    End Sub


    ''' <summary>
    ''' The check is needed because this event can fire before Load has filled the array. Tab 0
    ''' shows base A and tab 1 shows base B.
    ''' </summary>
    Private Sub tabControlCrossBase_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabControlCrossBase.SelectedIndexChanged
        If formLoaded Then
            freeShapeGaugeCrossBase.Image = pictureBoxCrossBases(tabControlCrossBase.SelectedIndex).Image
        End If
    End Sub

    Private Sub numericUpDownCrossGreenPointer_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numericUpDownCrossGreenPointer.ValueChanged
        freeShapeGaugeCrossGreenPointer.Value = numericUpDownCrossGreenPointer.Value
    End Sub

    Private Sub numericUpDownCrossYellowPointer_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numericUpDownCrossYellowPointer.ValueChanged
        ' The value is reversed about 70: spin value 20 gives 50.
        freeShapeGaugeCrossYellowPointer.Value = 70 - numericUpDownCrossYellowPointer.Value
    End Sub

    Private Sub freeShapeDialRotaryPointer_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles freeShapeDialRotaryPointer.ValueChanged
        ' Adding 2 maps dial values -2 to 2 onto slots 0 to 4. For example, a value of 0 picks
        ' slot 2, the 90 image. Convert.ToInt32 rounds a fractional Decimal to the nearest whole
        ' number.
        freeShapeDialRotaryPointer.NormalImage = pictureBoxRotaryPointers(Convert.ToInt32(freeShapeDialRotaryPointer.Value + 2)).Image
    End Sub

    Private Sub checkBoxFitRegionToImage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBoxFitRegionToImage.CheckedChanged
        Dim fitting As Boolean = checkBoxFitRegionToImage.Checked
        Dim newCursor As Cursor = If(fitting, Cursors.Hand, Cursors.Default)

        freeShapeDialRotaryPointer.FitRegionToImage = fitting
        freeShapeDialRotaryPointer.Cursor = newCursor
    End Sub

    Private Sub timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer1.Tick
        Dim dateTimeNow As DateTime = DateTime.Now

        ' The hour hand uses a 12-hour scale plus a fraction of the hour, since VB "/" divides as
        ' floating point. At 14:30 this gives 2 + 30/60 = 2.5.
        freeShapeGaugeWatchHourHand.Value = CDec(dateTimeNow.Hour Mod 12 + dateTimeNow.Minute / 60)
        ' At 10:20:45 the minute hand gets 20 + 45/60 = 20.75. The second hand gets whole seconds
        ' only.
        freeShapeGaugeWatchMinuteHand.Value = CDec(dateTimeNow.Minute + dateTimeNow.Second / 60)
        freeShapeGaugeWatchSecondHand.Value = CDec(dateTimeNow.Second)


        ' Besides the call at load, the date parts are refreshed, once the form is loaded, by the
        ' first tick whose weekday differs from the one shown, so a tick that misses 00:00:00
        ' still turns them.
        If formLoaded And freeShapeGaugeWatchDayHand.Value <> CDec(dateTimeNow.DayOfWeek) Then
            SetWatchDay(dateTimeNow)
        End If
    End Sub
    Private Sub SetWatchDay(ByVal dt As DateTime)
        ' DayOfWeek counts Sunday as 0 through Saturday as 6. The month is shifted down by one so
        ' that January is 0.
        freeShapeGaugeWatchDayHand.Value = CDec(dt.DayOfWeek)
        freeShapeGaugeWatchMonthHand.Value = CDec(dt.Month - 1)
        ' For day 27, integer division gives tens slot 2, and Mod 10 gives units slot 7.
        freeShapeGaugeWatchDay10.Image = pictureBoxWatchDay10s(dt.Day \ 10).Image
        freeShapeGaugeWatchDay1.Image = pictureBoxWatchDay1s(dt.Day Mod 10).Image
    End Sub

    Private Sub numericUpDownThermometer_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numericUpDownThermometer.ValueChanged
        ' The spin value is passed through unchanged.
        freeShapeGaugeThermometerGaugeOff.Value = numericUpDownThermometer.Value
    End Sub

    Private Sub numericUpDownSemicircle_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numericUpDownSemicircle.ValueChanged
        freeShapeGaugeSemicircleGaugeOff.Value = numericUpDownSemicircle.Value
    End Sub

End Class ' Form1
