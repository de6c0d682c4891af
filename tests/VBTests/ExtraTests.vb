Imports VBTests.Notices

''' <summary>
''' Each test builds the Extra project's form, reaches its controls by designer name through Part,
''' and compares gauge values as Decimal or images by reference. Part returns Object, so every
''' member used on a part is late-bound.
''' </summary>
Public Class ExtraTests

    <Fact>
    Public Sub StartOpensEightTabsAndShowsTodaysDate()
        Using n As New Notices()
            ' Start runs the program's own Main, and the callback runs once the window is up.
            ' Notices then closes that window, so the assertions see the form exactly as Main
            ' leaves it.
            n.Start(AddressOf Extra.Form1.Main,
                Sub(form)
                    Dim today As DateTime = DateTime.Now
                    Assert.Equal(8, Part(form, "tabControl1").TabPages.Count)
                    ' DayOfWeek converts to its enum number, with Sunday as 0. The month hand is
                    ' zero-based, so January expects 0 and December expects 11.
                    Assert.Equal(CDec(today.DayOfWeek), Part(form, "freeShapeGaugeWatchDayHand").Value)
                    Assert.Equal(CDec(today.Month - 1), Part(form, "freeShapeGaugeWatchMonthHand").Value)
                    ' Day 23 gives "2_", which names pictureBoxWatchDay2_. Days 1 to 9 use the
                    ' "__" picture.
                    Dim tens As String = If(today.Day < 10, "__", (today.Day \ 10) & "_")
                    ' Assert.Same checks that the gauge holds the very Image object of the picture
                    ' box, not an equal copy.
                    Assert.Same(Part(form, "pictureBoxWatchDay" & tens).Image, Part(form, "freeShapeGaugeWatchDay10").Image)
                    ' The units digit of day 23 is 3, which names pictureBoxWatchDay_3.
                    Assert.Same(Part(form, "pictureBoxWatchDay_" & (today.Day Mod 10)).Image, Part(form, "freeShapeGaugeWatchDay1").Image)
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub OldFashionSpinBoxSetsThePointer()
        Using n As New Notices()
            Dim form As Form = n.Show(New Extra.Form1())
            ' The spin box value 3 is expected to show as 7 on the pointer, so the pointer does
            ' not simply copy the spin box.
            Part(form, "numericUpDownOldFasionPointer").Value = 3
            Assert.Equal(7D, Part(form, "freeShapeGaugeOldFasionPointer").Value)
        End Using
    End Sub

    <Fact>
    Public Sub DoubleSpinBoxesSetThePointers()
        Using n As New Notices()
            Dim form As Form = n.Show(New Extra.Form1())
            Part(form, "numericUpDownDoubleLeftPointer").Value = 15
            ' The left pointer expects 25 for an input of 15, while the right one expects 15 for
            ' 15, so the two spin boxes map their values differently.
            Assert.Equal(25D, Part(form, "freeShapeGaugeDoubleLeftPointer").Value)
            Part(form, "numericUpDownDoubleRightPointer").Value = 15
            Assert.Equal(15D, Part(form, "freeShapeGaugeDoubleRightPointer").Value)
        End Using
    End Sub

    <Fact>
    Public Sub TripleSpinBoxesSetThePointers()
        Using n As New Notices()
            Dim form As Form = n.Show(New Extra.Form1())
            Part(form, "numericUpDownTripleLeftPointer").Value = 20
            Assert.Equal(20D, Part(form, "freeShapeGaugeTripleLeftPointer").Value)
            Part(form, "numericUpDownTripleRightPointer").Value = 20
            ' Of the three pointers, only the left one repeats its input: right 20 expects 70, and
            ' lower 1 expects -1.
            Assert.Equal(70D, Part(form, "freeShapeGaugeTripleRightPointer").Value)
            Part(form, "numericUpDownTripleLowerPointer").Value = 1
            Assert.Equal(-1D, Part(form, "freeShapeGaugeTripleLowerPointer").Value)
        End Using
    End Sub

    <Fact>
    Public Sub ThermometerAndSemicircleSpinBoxesSetTheGauges()
        Using n As New Notices()
            Dim form As Form = n.Show(New Extra.Form1())
            Part(form, "numericUpDownThermometer").Value = 25
            ' The thermometer and semicircle gauges are expected to take the spin box value
            ' unchanged.
            Assert.Equal(25D, Part(form, "freeShapeGaugeThermometerGaugeOff").Value)
            Part(form, "numericUpDownSemicircle").Value = 9
            Assert.Equal(9D, Part(form, "freeShapeGaugeSemicircleGaugeOff").Value)
        End Using
    End Sub

    <Fact>
    Public Sub CrossSpinBoxesSetThePointersAndTabsSwitchTheBase()
        Using n As New Notices()
            Dim form As Form = n.Show(New Extra.Form1())
            Part(form, "numericUpDownCrossGreenPointer").Value = 30
            Assert.Equal(30D, Part(form, "freeShapeGaugeCrossGreenPointer").Value)
            Part(form, "numericUpDownCrossYellowPointer").Value = 30
            ' Green passes 30 through, while yellow 30 expects 40.
            Assert.Equal(40D, Part(form, "freeShapeGaugeCrossYellowPointer").Value)
            ' The outer tab moves to the Cross page before the base tab control changes index.
            ' Setting index 1 and then 0 checks both base pictures.
            Part(form, "tabControl1").SelectedTab = Part(form, "tabPageCross")
            Part(form, "tabControlCrossBase").SelectedIndex = 1
            Assert.Same(Part(form, "pictureBoxCrossBaseB").Image, Part(form, "freeShapeGaugeCrossBase").Image)
            Part(form, "tabControlCrossBase").SelectedIndex = 0
            Assert.Same(Part(form, "pictureBoxCrossBaseA").Image, Part(form, "freeShapeGaugeCrossBase").Image)
        End Using
    End Sub

    <Fact>
    Public Sub RotaryDialShowsItsPointerPictureAndFitsRegion()
        Using n As New Notices()
            Dim form As Form = n.Show(New Extra.Form1())
            Part(form, "tabControl1").SelectedTab = Part(form, "tabPageRotary")
            ' DoEvents lets the queued window messages from the page switch run before the dial
            ' receives any input.
            Application.DoEvents()
            Dim dial As Object = Part(form, "freeShapeDialRotaryPointer")
            ' Raise calls the protected OnMouseWheel directly. A delta of 120 is one wheel notch,
            ' after which the dial is expected to show the 120 picture.
            Raise(dial, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, 120))
            Assert.Same(Part(form, "pictureBoxRotaryPointer120").Image, dial.NormalImage)
            Dim pictures() As String = {"30", "60", "90", "120", "150"}
            ' Values -2 to 2 index the array at value + 2: -2 shows the 30 picture, 0 the 90
            ' picture and 2 the 150 picture.
            For value As Integer = -2 To 2
                dial.Value = value
                Assert.Same(Part(form, "pictureBoxRotaryPointer" & pictures(value + 2)).Image, dial.NormalImage)
            Next
            Dim check As CheckBox = Part(form, "checkBoxFitRegionToImage")
            ' Flipping the box, rather than setting a fixed state, changes it whatever it starts
            ' as. A checked box is expected to fit the region and show the hand cursor; an
            ' unchecked one shows the default cursor.
            check.Checked = Not check.Checked
            Assert.Equal(check.Checked, dial.FitRegionToImage)
            Assert.Equal(If(check.Checked, Cursors.Hand, Cursors.Default), dial.Cursor)
            ' Flipping back covers the other state.
            check.Checked = Not check.Checked
            Assert.Equal(check.Checked, dial.FitRegionToImage)
            Assert.Equal(If(check.Checked, Cursors.Hand, Cursors.Default), dial.Cursor)
        End Using
    End Sub

    <Fact>
    Public Sub WatchTimerSetsTheHands()
        Using n As New Notices()
            Dim form As Form = n.Show(New Extra.Form1())
            ' Tick returns the time read just before the tick, kept within the same second, so the
            ' second hand can be compared exactly.
            Dim now As DateTime = Tick(Part(form, "timer1"))
            ' The hour and minute hands may carry a fraction of the next unit, so only their whole
            ' part is compared; hour 15 expects 3.
            Assert.Equal(CDec(now.Hour Mod 12), Math.Floor(Part(form, "freeShapeGaugeWatchHourHand").Value))
            Assert.Equal(CDec(now.Minute), Math.Floor(Part(form, "freeShapeGaugeWatchMinuteHand").Value))
            Assert.Equal(CDec(now.Second), Part(form, "freeShapeGaugeWatchSecondHand").Value)
        End Using
    End Sub
End Class
