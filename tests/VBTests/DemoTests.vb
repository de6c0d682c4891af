Imports VBTests.Notices

''' <summary>The VB demo and the Sample program share most of their parts; both are tested here.</summary>
Public Class DemoTests

    <Fact>
    Public Sub DemoStartOpensTheWindowWithItsTabs()
        ' Using disposes the Notices helper even when an Assert inside the block throws.
        Using n As New Notices()
            ' Start is handed the program's Main entry point itself, along with a check to run
            ' against the form it opens. Here the check expects tabControl1 to hold seven pages.
            n.Start(AddressOf Demo.Form1.Main, Sub(form) Assert.Equal(7, CInt(Part(form, "tabControl1").TabPages.Count)))
        End Using
    End Sub

    <Fact>
    Public Sub DemoHorizontalSlidersFollowEachOther()
        Using n As New Notices()
            Dim form As Form = n.Show(New Demo.Form1())
            ' Setting the Solo slider must carry its value over to the main horizontal slider, and
            ' the reverse is checked next.
            Part(form, "freeShapeSliderForHorizontalSolo").Value = 12
            Assert.Equal(12D, Part(form, "freeShapeSliderForHorizontal").Value)
            Part(form, "freeShapeSliderForHorizontal").Value = 20
            Assert.Equal(20D, Part(form, "freeShapeSliderForHorizontalSolo").Value)
            ' The main slider's ValueChanged copies its value to both pointers and both labels.
            ' Decimal 20 prints as "20", which is the text the two label checks expect.
            Assert.Equal(20D, Part(form, "freeShapeGaugeHorizontalAPointer").Value)
            Assert.Equal(20D, Part(form, "freeShapeGaugeHorizontalBPointer").Value)
            Assert.Equal("20", Part(form, "labelForHorizontalAPointerValue").Text)
            Assert.Equal("20", Part(form, "labelForHorizontalBPointerValue").Text)
        End Using
    End Sub

    ''' <summary>
    ''' Each Theory using this data runs once per type, so both the Demo and Sample forms are
    ''' tested.
    ''' </summary>
    Public Shared ReadOnly Forms As New TheoryData(Of Type) From {GetType(Demo.Form1), GetType(Sample.Form1)}

    Private Shared Function Show(ByVal n As Notices, ByVal type As Type) As Form
        ' Activator.CreateInstance calls the public parameterless constructor, which runs
        ' InitializeComponent before the form is shown.
        Return n.Show(CType(Activator.CreateInstance(type), Form))
    End Function

    <Theory, MemberData(NameOf(Forms))>
    Public Sub SemicircularSliderSetsItsPointer(ByVal type As Type)
        Using n As New Notices()
            Dim form As Form = Show(n, type)
            ' Expecting 1 relies on the slider starting at 0 and on Load having set Increment to
            ' the first resolution item, 1.
            Part(form, "freeShapeSliderForSemiCircular").Up()
            Assert.Equal(1D, Part(form, "freeShapeGaugeSemiCircularPointer").Value)
        End Using
    End Sub

    <Theory, MemberData(NameOf(Forms))>
    Public Sub DialsShowTheirValuesAndTurns(ByVal type As Type)
        Using n As New Notices()
            Dim form As Form = Show(n, type)
            ' On the Demo form the dials are on a tab page, so that page is selected first.
            ' DoEvents then processes the queued window messages before input is simulated.
            If type Is GetType(Demo.Form1) Then Part(form, "tabControl1").SelectedTab = Part(form, "DialAndJogDial")
            Application.DoEvents()
            ' A wheel delta of 120 is one standard notch. It moves the dial by one step.
            Raise(Part(form, "freeShapeDial"), "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, 120))
            Assert.Equal("1", Part(form, "labelForDial").Text)
            Dim jog As Object = Part(form, "freeShapeJogDial")
            jog.Value = 175
            ' One notch turns the jog dial 10 degrees from 175. The expected -175 shows the value
            ' wrapping past 180: 175 + 10 = 185, which becomes -175.
            Raise(jog, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, 120))
            Assert.Equal("角度: " & (-175.0F).ToString(), Part(form, "labelForJogDialValue").Text)
            Assert.Equal("移動角度: " & (10.0F).ToString(), Part(form, "labelForJogDialTurnAngle").Text)
        End Using
    End Sub

    <Theory, MemberData(NameOf(Forms))>
    Public Sub CheckBoxesSwitchTheDials(ByVal type As Type)
        Using n As New Notices()
            Dim form As Form = Show(n, type)
            Dim dial As Object = Part(form, "freeShapeDial")
            Dim jog As Object = Part(form, "freeShapeJogDial")
            ' Each box is set False and then True, so CheckedChanged fires at least once whatever
            ' its designer state. Setting a CheckBox to its current value raises no event.
            Part(form, "checkBoxFitRegionToImage").Checked = False
            Assert.False(dial.FitRegionToImage)
            Assert.False(jog.FitRegionToImage)
            Assert.Equal(Cursors.Default, dial.Cursor)
            Assert.Equal(Cursors.Default, jog.Cursor)
            Part(form, "checkBoxFitRegionToImage").Checked = True
            Assert.True(dial.FitRegionToImage)
            Assert.True(jog.FitRegionToImage)
            Assert.Equal(Cursors.Hand, dial.Cursor)
            Assert.Equal(Cursors.Hand, jog.Cursor)
            Part(form, "checkBoxBiaxial").Checked = False
            Assert.False(jog.Biaxial)
            Part(form, "checkBoxBiaxial").Checked = True
            Assert.True(jog.Biaxial)
        End Using
    End Sub

    <Theory, MemberData(NameOf(Forms))>
    Public Sub VerticalSliderSetsItsPointerAndLabel(ByVal type As Type)
        Using n As New Notices()
            Dim form As Form = Show(n, type)
            Part(form, "freeShapeSliderForVertical").Value = 2.57D
            ' The slider keeps 2.5 rather than 2.57, and ValueChanged passes that kept value to
            ' the gauge. The expected label is built with the same "N1" format and culture as the
            ' handler uses.
            Assert.Equal(2.5D, Part(form, "freeShapeGaugeVerticalPointer").Value)
            Assert.Equal((2.5D).ToString("N1"), Part(form, "labelForVerticalPointerValue").Text)
        End Using
    End Sub

    <Theory, MemberData(NameOf(Forms))>
    Public Sub ClockTimerSetsTheHands(ByVal type As Type)
        Using n As New Notices()
            Dim form As Form = Show(n, type)
            Dim now As DateTime = Tick(Part(form, "timer1"))
            ' The hour and minute hands carry a fraction (minute / 60, second / 60), so only their
            ' floors are compared. The second hand gets whole seconds.
            Assert.Equal(CDec(now.Hour Mod 12), Math.Floor(CDec(Part(form, "freeShapeGaugeClockHour").Value)))
            Assert.Equal(CDec(now.Minute), Math.Floor(CDec(Part(form, "freeShapeGaugeClockMinute").Value)))
            Assert.Equal(CDec(now.Second), CDec(Part(form, "freeShapeGaugeClockSecond").Value))
        End Using
    End Sub

    <Theory, MemberData(NameOf(Forms))>
    Public Sub SpinBoxesSetCircularAndDualHands(ByVal type As Type)
        Using n As New Notices()
            Dim form As Form = Show(n, type)
            ' -12 checks that a negative spin box value reaches the gauge unchanged.
            Part(form, "numericUpDownForCircular").Value = -12
            Assert.Equal(-12D, Part(form, "freeShapeGaugeCircularPointer").Value)
            Part(form, "numericUpDownForDualLeft").Value = 8
            Assert.Equal(8D, Part(form, "freeShapeGaugeDualLeftHand").Value)
            Part(form, "numericUpDownForDualRight").Value = 8
            ' The right hand is inverted, so a spin box value of 8 gives 30 - 8 = 22.
            Assert.Equal(22D, Part(form, "freeShapeGaugeDualRightHand").Value)
        End Using
    End Sub
End Class
