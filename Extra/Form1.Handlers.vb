' Wires the demo form's controls to gauges and a dial. Most numeric up-downs push their value into
' a gauge, some reversed by subtracting from a constant or by negating. Tab and dial changes swap
' in images held by hidden picture boxes, and a timer drives a watch face. Load fills the
' picture-box arrays before setting formLoaded. The handlers that read those arrays wait on that
' flag, or, for the dial, run only after user input.
Imports Comrade.FreeShapeGauge

Partial Public Class Form1
#Region " Windows Form Designer generated code "
	Inherits System.Windows.Forms.Form
#End Region

	Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

		' The dial handler adds 2 to its value to index this array, so dial values -2 through 2
		' select slots 0 through 4.
		pictureBoxRotaryPointers(0) = pictureBoxRotaryPointer30
		pictureBoxRotaryPointers(1) = pictureBoxRotaryPointer60
		pictureBoxRotaryPointers(2) = pictureBoxRotaryPointer90
		pictureBoxRotaryPointers(3) = pictureBoxRotaryPointer120
		pictureBoxRotaryPointers(4) = pictureBoxRotaryPointer150

		'cross base picturesをarrayに登録
		pictureBoxCrossBases(0) = pictureBoxCrossBaseA
		pictureBoxCrossBases(1) = pictureBoxCrossBaseB

		'watch day pictures をarrayに登録
		pictureBoxWatchDay10s(0) = pictureBoxWatchDay__
		' SetWatchDay picks the tens digit with Day \ 10, so slots 0 to 3 cover days 1 to 31.
		pictureBoxWatchDay10s(1) = pictureBoxWatchDay1_
		pictureBoxWatchDay10s(2) = pictureBoxWatchDay2_
		pictureBoxWatchDay10s(3) = pictureBoxWatchDay3_
		' The ones digit comes from Day Mod 10, so all ten slots 0 to 9 are reachable.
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

		' This is set only after every array slot above is filled, so the handlers guarded by it
		' never index an unfilled array.
		formLoaded = True

		' This shows the date once at startup; the timer refreshes it when the day changes.
		SetWatchDay(DateTime.Now)
	End Sub

	Private Sub numericUpDownOldFasionPointer_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numericUpDownOldFasionPointer.ValueChanged
		' This reverses the direction: with the up-down at 3, the gauge gets 7.
		freeShapeGaugeOldFasionPointer.Value = 10 - numericUpDownOldFasionPointer.Value
	End Sub

	Private Sub numericUpDownDoubleLeftPointer_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numericUpDownDoubleLeftPointer.ValueChanged
		freeShapeGaugeDoubleLeftPointer.Value = 40 - numericUpDownDoubleLeftPointer.Value
	End Sub

	Private Sub numericUpDownDoubleRightPointer_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numericUpDownDoubleRightPointer.ValueChanged
		freeShapeGaugeDoubleRightPointer.Value = numericUpDownDoubleRightPointer.Value
	End Sub

	Private Sub numericUpDownTripleLeftPointer_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numericUpDownTripleLeftPointer.ValueChanged
		freeShapeGaugeTripleLeftPointer.Value = numericUpDownTripleLeftPointer.Value
	End Sub

	Private Sub numericUpDownTripleRightPointer_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numericUpDownTripleRightPointer.ValueChanged
		freeShapeGaugeTripleRightPointer.Value = 90 - numericUpDownTripleRightPointer.Value
	End Sub

	Private Sub numericUpDownTripleLowerPointer_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numericUpDownTripleLowerPointer.ValueChanged
		' Negating flips the sign, so an up-down value of 5 sets the gauge to -5.
		freeShapeGaugeTripleLowerPointer.Value = -numericUpDownTripleLowerPointer.Value
	End Sub

	Private Sub tabControlCrossBase_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles tabControlCrossBase.SelectedIndexChanged
		' The handler returns until Load has filled pictureBoxCrossBases.
		If Not formLoaded Then Return

		' The tab index is used directly as the array index, so the tab control must have no more
		' tabs than pictureBoxCrossBases has slots.
		freeShapeGaugeCrossBase.Image = pictureBoxCrossBases(tabControlCrossBase.SelectedIndex).Image
	End Sub

	Private Sub numericUpDownCrossGreenPointer_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numericUpDownCrossGreenPointer.ValueChanged
		freeShapeGaugeCrossGreenPointer.Value = numericUpDownCrossGreenPointer.Value
	End Sub

	Private Sub numericUpDownCrossYellowPointer_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numericUpDownCrossYellowPointer.ValueChanged
		freeShapeGaugeCrossYellowPointer.Value = 70 - numericUpDownCrossYellowPointer.Value
	End Sub

	Private Sub freeShapeDialRotaryPointer_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles freeShapeDialRotaryPointer.ValueChanged
		' For example, a dial value of 0 gives index 2, pictureBoxRotaryPointer90. Convert.ToInt32
		' rounds a fractional Decimal to the nearest integer, ties to even.
		freeShapeDialRotaryPointer.NormalImage = pictureBoxRotaryPointers(Convert.ToInt32(freeShapeDialRotaryPointer.Value + 2)).Image
	End Sub

	Private Sub checkBoxFitRegionToImage_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles checkBoxFitRegionToImage.CheckedChanged
		Dim fitRegionToImage As Boolean = checkBoxFitRegionToImage.Checked

		Dim cursor As Cursor

		If fitRegionToImage Then
			cursor = Cursors.Hand
		Else
			cursor = Cursors.Default
		End If

		' The cursor is Hand while the region follows the image and Default otherwise.
		freeShapeDialRotaryPointer.FitRegionToImage = fitRegionToImage
		freeShapeDialRotaryPointer.Cursor = cursor
	End Sub

	Private Sub timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer1.Tick
		Dim dt As DateTime = DateTime.Now

		' At 14:30 this gives 2 + 30/60 = 2.5, so the hour hand moves smoothly between hours on a
		' 0–12 scale.
		freeShapeGaugeWatchHourHand.Value = CDec((dt.Hour Mod 12) + (dt.Minute / 60))
		' At 10:15:45 this gives 15 + 45/60 = 15.75.
		freeShapeGaugeWatchMinuteHand.Value = CDec(dt.Minute + (dt.Second / 60))
		freeShapeGaugeWatchSecondHand.Value = CDec(dt.Second)

		' Once the form is loaded, the date changes on the first tick whose weekday differs from
		' the one shown, so a tick that misses the 00:00:00 second still turns it.
		If formLoaded And freeShapeGaugeWatchDayHand.Value <> CDec(dt.DayOfWeek) Then
			SetWatchDay(dt)
		End If
	End Sub

	Private Sub SetWatchDay(ByVal dt As DateTime)
		' DayOfWeek runs from Sunday = 0 to Saturday = 6, and the month is shifted from 1–12 to
		' 0–11.
		freeShapeGaugeWatchDayHand.Value = CDec(dt.DayOfWeek)
		freeShapeGaugeWatchMonthHand.Value = CDec(dt.Month - 1)

		' For the 27th, 27 \ 10 = 2 picks the tens image and 27 Mod 10 = 7 picks the ones image.
		freeShapeGaugeWatchDay10.Image = pictureBoxWatchDay10s(dt.Day \ 10).Image
		freeShapeGaugeWatchDay1.Image = pictureBoxWatchDay1s(dt.Day Mod 10).Image
	End Sub

	Private Sub numericUpDownThermometer_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numericUpDownThermometer.ValueChanged
		' The thermometer and semicircle gauges take the up-down value unchanged.
		freeShapeGaugeThermometerGaugeOff.Value = numericUpDownThermometer.Value
	End Sub

	Private Sub numericUpDownSemicircle_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numericUpDownSemicircle.ValueChanged
		freeShapeGaugeSemicircleGaugeOff.Value = numericUpDownSemicircle.Value
	End Sub

End Class
