Imports System.Threading
Imports VBTests.Notices

''' <summary>
''' Each test drives Sample.Form1 by designer name. Values read through Part are late-bound, so CDec
''' and CInt give Assert a typed value.
''' </summary>
Public Class SampleTests

    <Fact>
    Public Sub StartOpensTheWindowAndSetsTheClock()
        Using n As New Notices()
            n.Start(AddressOf Sample.Form1.Main,
                Sub(form)
                    Assert.True(Part(form, "panel1").Visible)
                    ' The hour hand may carry a fraction of the hour, so only its whole part is
                    ' compared with the 12-hour hour.
                    Assert.Equal(CDec(DateTime.Now.Hour Mod 12), Math.Floor(CDec(Part(form, "freeShapeGaugeClockHour").Value)))
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ResolutionListSetsSliderAndDial()
        Using n As New Notices()
            Dim form As Form = n.Show(New Sample.Form1())
            Assert.Equal(0, CInt(Part(form, "comboBoxResolution").SelectedIndex))
            ' The list holds strings, so the item is picked as "15". Before this, the selected
            ' index was 0.
            Part(form, "comboBoxResolution").SelectedItem = "15"
            ' Both controls are expected to take 15 as their resolution and as their increment.
            For Each name As String In {"freeShapeSliderForSemiCircular", "freeShapeDial"}
                Assert.Equal(15D, Part(form, name).Resolution)
                Assert.Equal(15D, Part(form, name).Increment)
            Next
            Part(form, "freeShapeDial").Value = 40
            ' With a resolution of 15, a value of 40 is expected to show as 30.
            Assert.Equal("30", Part(form, "labelForDial").Text)
        End Using
    End Sub

    <Fact>
    Public Sub HorizontalSliderSetsBothPointersAndLabels()
        Using n As New Notices()
            Dim form As Form = n.Show(New Sample.Form1())
            ' One slider drives both pointers and both value labels.
            Part(form, "freeShapeSliderForHorizontal").Value = 20
            Assert.Equal(20D, Part(form, "freeShapeGaugeHorizontalAPointer").Value)
            Assert.Equal(20D, Part(form, "freeShapeGaugeHorizontalBPointer").Value)
            Assert.Equal("20", Part(form, "labelForHorizontalAPointerValue").Text)
            Assert.Equal("20", Part(form, "labelForHorizontalBPointerValue").Text)
        End Using
    End Sub

    <Fact>
    Public Sub TurningTheJogDialSetsTheSpeed()
        Using n As New Notices()
            Dim form As Form = n.Show(New Sample.Form1())
            Thread.Sleep(600)
            Dim started As DateTime = DateTime.Now
            Dim jog As Object = Part(form, "freeShapeJogDial")
            Dim slider As Object = Part(form, "freeShapeSliderForVertical")
            ' These 72 steps make the two turns named in the comment below. Right after them, the
            ' speed is still expected to be 0.
            For i As Integer = 1 To 72
                jog.Up()
            Next
            Assert.Equal(0D, slider.Value)
            Thread.Sleep(600)
            jog.Up()
            ' 720 degrees, two turns, within the time since the form was loaded.
            Dim slowest As Decimal = CDec(2 / (DateTime.Now - started).TotalSeconds)
            ' For example, if 0.7 s have passed since started, slowest is 2 / 0.7 ≈ 2.86. The
            ' speed must then lie between 2.76 and 2 / 0.6 ≈ 3.33, the upper bound being two turns
            ' in the 0.6 s pause.
            Assert.InRange(CDec(slider.Value), slowest - 0.1D, 2 / 0.6D)
        End Using
    End Sub

    <Fact>
    Public Sub EnabledCheckBoxSwitchesThePanel()
        Using n As New Notices()
            Dim form As Form = n.Show(New Sample.Form1())
            ' Unchecking disables both the panel and the dial; checking the box again re-enables
            ' the panel.
            Part(form, "checkBoxEnabled").Checked = False
            Assert.False(Part(form, "panel1").Enabled)
            Assert.False(Part(form, "freeShapeDial").Enabled)
            Part(form, "checkBoxEnabled").Checked = True
            Assert.True(Part(form, "panel1").Enabled)
        End Using
    End Sub
End Class
