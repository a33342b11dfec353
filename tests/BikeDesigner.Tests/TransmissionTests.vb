''' <summary>The transmission page: ratios, circumference, top speeds, chart and input filter.</summary>
Public Class TransmissionTests

    ''' <summary>
    ''' SixGears gives the ratios 11,468 down to 3,67 when multiplied by 1,6 × 2,867; the trailing
    ''' zero of 3,670 is not shown.
    ''' </summary>
    Private ReadOnly SixGears As String() = {"2,5", "1,8", "1,4", "1,15", "0,95", "0,8"}

    <Fact>
    Public Sub SprocketAndPinionGiveTheSecondaryRatio()
        Using form = StartForm()
            form.cboRitzel.SelectedItem = CShort(15)
            form.cboKettenrad.SelectedItem = CShort(43)
            ' 43 / 15 = 2,8667, shown rounded to three decimals.
            Assert.Equal("2,867", form.txbSekundaer.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EachGearGetsPrimaryTimesSecondaryTimesItsRatio()
        Using form = StartForm()
            TypeSetup(form, SixGears)
            ' For example, gear 4 is 1,6 × 2,867 × 1,15 = 5,275.
            Assert.Equal({"11,468", "8,257", "6,422", "5,275", "4,358", "3,67"}, Texts(RatioBoxes(form)))
        End Using
    End Sub

    <Fact>
    Public Sub AnEmptyZeroOrUnreadableGearStaysBlankWhateverElseChanges()
        Using form = StartForm()
            TypeSetup(form, SixGears)
            form.txbGang2.Text = ""
            form.txbGang3.Text = ","
            form.txbGang5.Text = "0"
            form.txbGang6.Text = " "
            Assert.Equal({"11,468", "", "", "5,275", "", ""}, Texts(RatioBoxes(form)))
            ' Gear 1 at 10000 rpm on 1978,58 mm: 10000 / 11,468 × 1,97858 × 60 / 1000 ≈ 103,52
            ' km/h.
            Assert.Equal({"103,52", "", "", "225,04", "", ""}, Texts(SpeedBoxes(form)))

            form.txbPrimaer.Text = "2"
            form.cboKettenrad.SelectedItem = CShort(42)
            form.txbReifenbreite.Text = "190"
            ClickOn(form.ckbRadumfang)
            form.txbRadumfang.Text = "2000"
            form.txbMaxdrehzahl.Text = "9000"
            ClickOn(form.btnLenkgeometrie)
            ClickOn(form.btnUebersetzung)
            ' 42 / 15 = 2,8, so gear 1 is 2 × 2,8 × 2,5 = 14 and gear 4 is 2 × 2,8 × 1,15 = 6,44.
            ' The blank gears stay blank after every input has changed and the page has been shown
            ' again.
            Assert.Equal({"14", "", "", "6,44", "", ""}, Texts(RatioBoxes(form)))
            ' At 9000 rpm on 2000 mm: 9000 / 14 × 0,12 ≈ 77,14 and 9000 / 6,44 × 0,12 ≈ 167,70,
            ' shown as 167,7.
            Assert.Equal({"77,14", "", "", "167,7", "", ""}, Texts(SpeedBoxes(form)))
        End Using
    End Sub

    <Fact>
    Public Sub ClearingThePrimaryRatioClearsEveryRatioAndSpeed()
        Using form = StartForm()
            TypeSetup(form, SixGears)
            form.txbPrimaer.Text = ""
            Assert.All(Texts(RatioBoxes(form)), Sub(text) Assert.Equal("", text))
            Assert.All(Texts(SpeedBoxes(form)), Sub(text) Assert.Equal("", text))
            ' Redrawing the chart now finds no speed to draw.
            form.txbNenndrehzahl.Text = "7000"
            ' Color.Red is checked exactly, and the red band is (255, 125, 125), so only a
            ' first-gear line could match. The band also starts at x 277, right of the scan.
            Assert.False(HasPixel(CType(form.pbDiagramm.Image, Bitmap), Color.Red, 5, 240))
        End Using
    End Sub

    <Fact>
    Public Sub TheTyreGivesTheCircumferenceUnlessItIsTypedByHand()
        Using form = StartForm()
            TypeSetup(form, "1,5")
            ' The tyre 180/55/17 gives a sidewall of 180 × 0,55 = 99 mm and a diameter of 17 ×
            ' 25,4 + 2 × 99 = 629,8 mm. Multiplied by π, that is ≈ 1978,58 mm.
            Assert.Equal("1978,58", form.txbRadumfang.Text)
            Assert.True(form.txbRadumfang.ReadOnly)

            ClickOn(form.ckbRadumfang)
            Assert.False(form.txbRadumfang.ReadOnly)
            form.txbRadumfang.Text = "2000"
            form.txbReifenbreite.Text = "190"
            Assert.Equal("2000", form.txbRadumfang.Text)
            ' 10000 / (1,6 × 2,867 × 1,5) × 2 m × 60 / 1000 ≈ 174,4 km/h, so the speed follows the
            ' typed circumference, not the tyre.
            Assert.Equal("174,4", form.txbVmax1.Text)

            ClickOn(form.ckbRadumfang)
            Assert.True(form.txbRadumfang.ReadOnly)
            ' Turning the toggle off brings back the tyre value for the new width: 431,8 + 2 ×
            ' 104,5 = 640,8 mm, multiplied by π gives ≈ 2013,13.
            Assert.Equal("2013,13", form.txbRadumfang.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EachGearGetsItsTopSpeedAtTheMaximumEngineSpeed()
        Using form = StartForm()
            TypeSetup(form, "1,5")
            Assert.Equal("172,53", form.txbVmax1.Text)
            form.txbMaxdrehzahl.Text = "5000"
            ' The speed scales with engine speed: half of 172,53 is 86,265, rounded to 86,27.
            Assert.Equal("86,27", form.txbVmax1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheChartDrawsALinePerGearAndBothBands()
        Using form = StartForm()
            TypeSetup(form, SixGears)
            Dim chart As Bitmap = CType(form.pbDiagramm.Image, Bitmap)
            For Each gearColour In {Color.Red, Color.DeepSkyBlue, Color.Green, Color.Magenta, Color.Brown, Color.HotPink}
                ' The scan starts at x 5, where 0 rpm lies; 8000 rpm lands at 5 + 8000 × 0,034 =
                ' 277.
                Assert.True(HasPixel(chart, gearColour, 5, 565), gearColour.Name & " line missing")
            Next
            ' Between rated (x 277) and maximum speed (x 345) lies the green band, right of it the red one.
            Assert.Equal(Color.FromArgb(225, 255, 225), Opaque(chart.GetPixel(300, 20)))
            Assert.Equal(Color.FromArgb(255, 125, 125), Opaque(chart.GetPixel(400, 20)))
        End Using
    End Sub

    <Fact>
    Public Sub EveryGearLineTurnsBlackFromTheRatedToTheMaximumSpeed()
        Using form = StartForm()
            TypeSetup(form, SixGears)
            ClickOn(form.ckbNenndrehzahl)
            ClickOn(form.ckbMaxDrehzahl)
            Dim chart As Bitmap = CType(form.pbDiagramm.Image, Bitmap)
            ' Rated speed 8000 lies at x 277, maximum speed 10000 at x 345.
            For Each gearColour In {Color.Red, Color.DeepSkyBlue, Color.Green, Color.Magenta, Color.Brown, Color.HotPink}
                ' With both bands toggled off, no gear colour may show between the rated and the
                ' maximum speed.
                Assert.False(HasPixel(chart, gearColour, 280, 345), gearColour.Name & " line runs past the rated speed")
            Next
            ' Sixth gear's black part runs from 258,79 km/h (y 136) to 323,49 km/h (y 72); x 311 is its middle.
            Assert.True(Enumerable.Range(100, 9).Any(Function(y) chart.GetPixel(311, y).ToArgb = Color.Black.ToArgb))
        End Using
    End Sub

    <Fact>
    Public Sub EachBandComesAndGoesWithItsToggle()
        Using form = StartForm()
            TypeSetup(form, SixGears)
            ClickOn(form.ckbNenndrehzahl)
            Dim chart As Bitmap = CType(form.pbDiagramm.Image, Bitmap)
            ' The first click removes the green band, which was shown at start, while the red band
            ' stays.
            Assert.Equal(Color.White.ToArgb, chart.GetPixel(300, 20).ToArgb)
            Assert.NotEqual(Color.White.ToArgb, chart.GetPixel(400, 20).ToArgb)

            ClickOn(form.ckbMaxDrehzahl)
            chart = CType(form.pbDiagramm.Image, Bitmap)
            Assert.Equal(Color.White.ToArgb, chart.GetPixel(400, 20).ToArgb)
            ' With the bands gone, the black lines from rated to maximum speed show.
            Assert.True(HasPixel(chart, Color.Black, 280, 340))

            ' A second click on the same toggle brings its band back.
            ClickOn(form.ckbNenndrehzahl)
            Assert.Equal(Color.FromArgb(225, 255, 225), Opaque(CType(form.pbDiagramm.Image, Bitmap).GetPixel(300, 20)))
        End Using
    End Sub

    <Fact>
    Public Sub TheInputBoxesTakeDigitsOneCommaBackspaceAndSpaceOnly()
        Using form = StartForm()
            Dim box = form.txbPrimaer
            ' ChrW(8) is backspace. Handled False means the box accepts the key.
            For Each key In "0123456789, " & ChrW(8)
                Assert.False(Press(box, key), "refused " & AscW(key))
            Next
            For Each key In "a.-+x"
                Assert.True(Press(box, key), "took " & key)
            Next
            box.Text = "1,6"
            ' A second comma is refused once the text already holds one.
            Assert.True(Press(box, ","c))
        End Using
    End Sub

    <Fact>
    Public Sub TheUebersetzungButtonShowsThePageAndRedrawsTheChart()
        Using form = StartForm()
            ClickOn(form.btnLenkgeometrie)
            Assert.False(form.gpltransmission.Visible)
            Dim before = form.pbDiagramm.Image
            ClickOn(form.btnUebersetzung)
            Assert.True(form.gpltransmission.Visible)
            ' Showing the page replaces the chart with a new image object, not the same one
            ' redrawn in place.
            Assert.NotSame(before, form.pbDiagramm.Image)
        End Using
    End Sub

    <Fact>
    Public Sub ATypedCircumferenceSurvivesShowingThePageAgain()
        Using form = StartForm()
            TypeSetup(form, "1,5")
            ClickOn(form.ckbRadumfang)
            form.txbRadumfang.Text = "2000"
            ClickOn(form.btnLenkgeometrie)
            ClickOn(form.btnUebersetzung)
            ' Showing the page again must not put back the circumference worked out from the tyre.
            Assert.Equal("2000", form.txbRadumfang.Text)
            Assert.Equal("174,4", form.txbVmax1.Text)
        End Using
    End Sub

    ''' <summary>True when the key is swallowed by the box's key filter.</summary>
    Private Shared Function Press(ByVal box As TextBox, ByVal key As Char) As Boolean
        Dim e As New KeyPressEventArgs(key)
        Raise(box, "OnKeyPress", e)
        Return e.Handled
    End Function

    ''' <summary>True when a pixel of exactly this colour lies between the two x positions.</summary>
    Private Shared Function HasPixel(ByVal chart As Bitmap, ByVal colour As Color, ByVal fromX As Integer, ByVal toX As Integer) As Boolean
        ' Both x bounds are inclusive, and only rows 10 to 390 are scanned.
        For x As Integer = fromX To toX
            For y As Integer = 10 To 390
                If chart.GetPixel(x, y).ToArgb = colour.ToArgb Then Return True
            Next
        Next
        Return False
    End Function

    Private Shared Function Opaque(ByVal pixel As Color) As Color
        ' The alpha is dropped, so a comparison against Color.FromArgb(r, g, b) checks only red,
        ' green and blue.
        Return Color.FromArgb(pixel.R, pixel.G, pixel.B)
    End Function

End Class
