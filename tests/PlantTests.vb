''' <summary>
''' Exercises the plant and utility calculators of Form1StartForm: purity and dew-point sliders,
''' refrigeration units, refrigerant loading, chart moves, and the cost models for gas, liquid,
''' on-site nitrogen and three hydrogen routes. Slider inputs go through Slide, which sets the value
''' and then raises Scroll, so the form's Scroll handlers run as they would for a user's drag. Each
''' cost model then needs its calculate button clicked. Most sections end by clicking their clear
''' button and checking that an output box is empty.
''' </summary>
Public Class PlantTests

    <Fact>
    Public Sub PurityAndDewPoints()
        Using form As New Form1StartForm
            ' 500 ppb of impurity leaves 100 − 500 / 10,000,000 = 99.99995 %, shown with nine
            ' decimals.
            Slide(form.TrackBar3, 500)
            Assert.Equal("500 ppb's", form.TextBox523.Text)
            Assert.Equal("99.999950000 %", form.TextBox522.Text)
            ' Moving the ppm slider empties the ppb box, so the slider moved last counts; 250 ppm
            ' leaves 100 − 0.025 = 99.975 %.
            Slide(form.TrackBar4, 250)
            Assert.Equal("250 ppm's", form.TextBox524.Text)
            Assert.Equal("", form.TextBox523.Text)
            Assert.Equal("99.975000000 %", form.TextBox522.Text)
            Click(form.Button88)
            Assert.Equal("", form.TextBox522.Text)

            Dim top As Integer = form.PictureBox137.Top
            ' Button107 moves PictureBox137 down 60 pixels, and Button108 moves it back up by the
            ' same amount.
            Click(form.Button107)
            Assert.Equal(top + 60, form.PictureBox137.Top)
            Click(form.Button108)
            Assert.Equal(top, form.PictureBox137.Top)
        End Using
    End Sub

    <Fact>
    Public Sub RefrigerationUnits()
        Using form As New Form1StartForm
            form.TextBox529.Text = "24000"
            form.RadioButton173.Checked = True
            ' 24,000 BTU/hr with RadioButton173 gives 2.00 tons at 12,000 BTU/hr per ton, and 7.03
            ' kW at about 3.516 kW per ton.
            Click(form.Button90)
            Assert.Equal("2.00", form.TextBox527.Text)
            Assert.Equal("7.03", form.TextBox526.Text)
            Assert.Equal("6,051.80", form.TextBox525.Text)

            ' One kW is 3,412 BTU/hr, as its 0.28 tons say.
            form.TextBox529.Text = "1"
            form.RadioButton171.Checked = True
            Click(form.Button90)
            Assert.Equal("3,412.00", form.TextBox528.Text)
            Assert.Equal("0.28", form.TextBox527.Text)

            ' Button89 also clears the entry box TextBox529, not just the results.
            Click(form.Button89)
            Assert.Equal("", form.TextBox528.Text)
            Assert.Equal("", form.TextBox529.Text)

            ' A lone "." fails the number check, so the click prompts rather than converting.
            form.TextBox529.Text = "."
            Assert.Equal("Number needed", Answering(Sub() Click(form.Button90)).Single().Caption)
        End Using
    End Sub

    <Fact>
    Public Sub RefrigerantLoading()
        Using form As New Form1StartForm
            form.TextBox570.Text = "100"
            form.TextBox575.Text = "10"
            form.RadioButton175.Checked = True
            ' Button92 works the loading from both entries and writes two separate results, to
            ' TextBox571 and TextBox574.
            Click(form.Button92)
            Assert.Equal("6.58 lbs", form.TextBox571.Text)
            Assert.Equal("5.68 lbs", form.TextBox574.Text)
            Click(form.Button91)
            Assert.Equal("", form.TextBox574.Text)

            form.TextBox570.Text = "100"
            form.TextBox575.Text = "ten"
            ' A non-numeric weight brings up this prompt and leaves TextBox574 empty, so the
            ' handler stops before writing a result.
            Assert.Equal("Please enter a Weight value to refrigerate", Answering(Sub() Click(form.Button92)).Single().Text)
            Assert.Equal("", form.TextBox574.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ChemicalSafetyChartMoves()
        Using form As New Form1StartForm
            Dim left As Integer = form.PictureBox113.Left
            ' Button94 shifts the chart 40 pixels right, and Button93 brings it back by the same
            ' 40.
            Click(form.Button94)
            Assert.Equal(left + 40, form.PictureBox113.Left)
            Click(form.Button93)
            Assert.Equal(left, form.PictureBox113.Left)
        End Using
    End Sub

    <Fact>
    Public Sub GasPlant()
        Using form As New Form1StartForm
            Slide(form.TrackBar5, 100)
            Slide(form.TrackBar6, 200)
            Slide(form.TrackBar7, 5)
            Slide(form.TrackBar8, 20)
            ' TextBox641 already shows TrackBar6's 200 before Button96 is clicked, so the sliders
            ' update it directly.
            Assert.Equal("200 tons/day N2", form.TextBox641.Text)
            Click(form.Button96)
            Assert.Equal("303 tons/day", form.TextBox646.Text)
            Assert.Equal("12.00 $/ton", form.TextBox647.Text)
            Assert.Equal("2,663,199 SCF/day O2", form.TextBox648.Text)
            ' Button95 clears the gas-plant outputs.
            Click(form.Button95)
            Assert.Equal("", form.TextBox647.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LiquidPlant()
        Using form As New Form1StartForm
            ' The liquid plant takes TrackBar9 to TrackBar12; with TrackBar12 at 100 its capacity
            ' shows 303 tons/day, the same as the gas plant with TrackBar5 at 100.
            Slide(form.TrackBar12, 100)
            Slide(form.TrackBar11, 500)
            Slide(form.TrackBar10, 6)
            Slide(form.TrackBar9, 50)
            Click(form.Button97)
            Assert.Equal("303 tons/day", form.TextBox655.Text)
            Assert.Equal("35.00 $/ton", form.TextBox654.Text)
            Assert.Equal("6,087,123 SCF/day LIN", form.TextBox652.Text)
            Click(form.Button98)
            Assert.Equal("", form.TextBox654.Text)
        End Using
    End Sub

    <Fact>
    Public Sub OnsiteNitrogen()
        Using form As New Form1StartForm
            Slide(form.TrackBar16, 20)
            Slide(form.TrackBar15, 300)
            Slide(form.TrackBar14, 5)
            Slide(form.TrackBar13, 20)
            Click(form.Button99)
            Assert.Equal("17.00 $/ton", form.TextBox665.Text)
            Assert.Equal("608,712 SCF/day GAN", form.TextBox663.Text)
            ' 25,363 SCF/hour is the 608,712 SCF/day divided by 24.
            Assert.Equal("25,363 SCF/hour GAN", form.TextBox662.Text)
            ' 0.06 $/100 SCF is 17.00 $/ton spread over about 304 hundreds of SCF per ton of
            ' nitrogen at 13.8 SCF/lb, rounded to two places.
            Assert.Equal("0.06 $/100 SCF GAN", form.TextBox664.Text)
            Click(form.Button100)
            Assert.Equal("", form.TextBox664.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HydrogenViaSteamReforming()
        Using form As New Form1StartForm
            Slide(form.TrackBar21, 500)
            ' 500 on TrackBar21 shows 500,000 SCF/day as soon as it scrolls, 1,000 SCF per step;
            ' the double space is part of the text the form writes.
            Assert.Equal("500,000  SCF/day H2", form.TextBox679.Text)
            ' The slider moved last sets the rate.
            Slide(form.TrackBar20, 1)
            Slide(form.TrackBar19, 64)
            Slide(form.TrackBar18, 4)
            Slide(form.TrackBar17, 10)
            Click(form.Button101)
            ' The 1,000,000 SCF/day comes from TrackBar20 at 1, which replaces TrackBar21's
            ' 500,000 because it moved later.
            Assert.Equal("1,000,000 SCF/day", form.TextBox675.Text)
            Assert.Equal("0.30  $/100 SCF", form.TextBox670.Text)
            ' 1,270.08 $/Ton is 0.30 $/100 SCF × 4,233.6, the 423,360 SCF per ton that the Tonnage
            ' test shows for hydrogen, counted in hundreds.
            Assert.Equal("1,270.08  $/Ton", form.TextBox674.Text)
            Click(form.Button102)
            Assert.Equal("", form.TextBox670.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HydrogenViaElectrolysis()
        Using form As New Form1StartForm
            Slide(form.TrackBar26, 50)
            Slide(form.TrackBar24, 20)
            Slide(form.TrackBar23, 5)
            Slide(form.TrackBar22, 20)
            Click(form.Button103)
            Assert.Equal("50,000 SCF/day", form.TextBox681.Text)
            Assert.Equal("1.20  $/100 SCF", form.TextBox671.Text)
            ' 5,080 $/Ton is 1.20 × 4,233.6, the same per-ton factor as steam reforming, shown
            ' without decimals.
            Assert.Equal("5,080  $/Ton", form.TextBox673.Text)
            Click(form.Button104)
            Assert.Equal("", form.TextBox671.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HydrogenViaAmmonia()
        Using form As New Form1StartForm
            Slide(form.TrackBar25, 100)
            Slide(form.TrackBar27, 40)
            Slide(form.TrackBar29, 400)
            Slide(form.TrackBar28, 5)
            Slide(form.TrackBar30, 20)
            ' Five sliders feed this model, and Button105 writes both the DA figures and the H2
            ' figures from them.
            Click(form.Button105)
            Assert.Equal("0.81 $/100 SCF DA", form.TextBox693.Text)
            Assert.Equal("795 $/ton DA", form.TextBox694.Text)
            Assert.Equal("60,000 SCF/day H2", form.TextBox697.Text)
            Assert.Equal("1.34 $/100 SCF H2", form.TextBox696.Text)
            ' Button106 clears the ammonia outputs, the H2 cost among them.
            Click(form.Button106)
            Assert.Equal("", form.TextBox696.Text)
        End Using
    End Sub

End Class
