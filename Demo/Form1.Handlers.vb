' Handles the demo form's control events by copying values from sliders, numeric up-downs, check
' boxes and a timer into gauge pointers, dials and labels. Each handler reads its source control's
' current Value or Checked state and writes it to its targets. The two horizontal sliders set each
' other, so either one drives both horizontal gauges and their labels.
Imports Comrade.FreeShapeGauge

Namespace Demo
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region " Event Handlers "

    '半円グレージップスライダの値が変わったら、ゲージに反映する。
    Private Sub freeShapeSliderForSemiCircular_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles freeShapeSliderForSemiCircular.ValueChanged
        freeShapeGaugeSemiCircularPointer.Value = freeShapeSliderForSemiCircular.Value
    End Sub


    '水平方向ゲージ用のグレージップスライダの値が変わったら、各種に反映する。
    Private Sub freeShapeSliderForHorizontal_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles freeShapeSliderForHorizontal.ValueChanged
        ' Sets the solo slider first so both horizontal sliders show the same position.
        freeShapeSliderForHorizontalSolo.Value = freeShapeSliderForHorizontal.Value
        freeShapeGaugeHorizontalAPointer.Value = freeShapeSliderForHorizontal.Value
        freeShapeGaugeHorizontalBPointer.Value = freeShapeSliderForHorizontal.Value
        labelForHorizontalAPointerValue.Text = freeShapeSliderForHorizontal.Value.ToString
        labelForHorizontalBPointerValue.Text = freeShapeSliderForHorizontal.Value.ToString
    End Sub


    ''' <summary>
    ''' Sets the main horizontal slider, whose handler then updates both horizontal gauges and both
    ''' labels.
    ''' </summary>
    Private Sub freeShapeSliderForHorizontalSolo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles freeShapeSliderForHorizontalSolo.ValueChanged
        freeShapeSliderForHorizontal.Value = freeShapeSliderForHorizontalSolo.Value
    End Sub


    Private Sub freeShapeDial_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles freeShapeDial.ValueChanged
        labelForDial.Text = freeShapeDial.Value.ToString
    End Sub


    Private Sub freeShapeJogDial_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles freeShapeJogDial.ValueChanged
        labelForJogDialValue.Text = "角度: " & (freeShapeJogDial.Value).ToString
    End Sub

    ''' <summary>
    ''' Turn reports the angle moved in one gesture, while ValueChanged reports the dial's resulting
    ''' angle.
    ''' </summary>
    Private Sub freeShapeJogDial_Turn(ByVal sender As Object, ByVal te As TurnEventArgs) Handles freeShapeJogDial.Turn
        labelForJogDialTurnAngle.Text = "移動角度: " & te.Angle.ToString
    End Sub


    ''' <summary>
    ''' Both dials get the same region setting and the same cursor, Hand when fitting and Default
    ''' otherwise.
    ''' </summary>
    Private Sub checkBoxFitRegionToImage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBoxFitRegionToImage.CheckedChanged
        Dim toFit As Boolean = checkBoxFitRegionToImage.Checked
        Dim dialCursor As System.Windows.Forms.Cursor
        If toFit Then
            dialCursor = System.Windows.Forms.Cursors.Hand
        Else
            dialCursor = System.Windows.Forms.Cursors.Default
        End If
        freeShapeDial.FitRegionToImage = toFit
        freeShapeJogDial.FitRegionToImage = toFit
        freeShapeDial.Cursor = dialCursor
        freeShapeJogDial.Cursor = dialCursor
    End Sub


    Private Sub checkBoxBiaxial_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkBoxBiaxial.CheckedChanged
        freeShapeJogDial.Biaxial = checkBoxBiaxial.Checked
    End Sub


    Private Sub freeShapeSliderForVertical_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles freeShapeSliderForVertical.ValueChanged
        freeShapeGaugeVerticalPointer.Value = freeShapeSliderForVertical.Value
        ' N1 shows one decimal place, so 12.345 appears as 12.3 with the current culture's
        ' separator.
        labelForVerticalPointerValue.Text = freeShapeSliderForVertical.Value.ToString("N1")
    End Sub



    '時計の針である。
    Private Sub timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer1.Tick
        ' Reading the time once keeps all three hands on the same instant.
        Dim now As DateTime = DateTime.Now
        ' Mod binds tighter than +, so 14:30 gives 14 Mod 12 = 2 plus 30/60, which is 2.5.
        freeShapeGaugeClockHour.Value = CDec(now.Hour Mod 12 + (now.Minute / 60))
        ' Fractional minutes move the hand smoothly, so 30 minutes 45 seconds gives 30.75.
        freeShapeGaugeClockMinute.Value = CDec(now.Minute + (now.Second / 60))
        freeShapeGaugeClockSecond.Value = CDec(now.Second)
    End Sub


    Private Sub numericUpDownForCircular_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numericUpDownForCircular.ValueChanged
        freeShapeGaugeCircularPointer.Value = numericUpDownForCircular.Value
    End Sub


    Private Sub numericUpDownForDualLeft_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numericUpDownForDualLeft.ValueChanged
        freeShapeGaugeDualLeftHand.Value = numericUpDownForDualLeft.Value
    End Sub

    Private Sub numericUpDownForDualRight_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numericUpDownForDualRight.ValueChanged
        ' The right hand runs in reverse from 30, so an input of 10 sets the pointer to 20.
        freeShapeGaugeDualRightHand.Value = Decimal.Subtract(30D, numericUpDownForDualRight.Value)
    End Sub

#End Region

End Class
End Namespace
