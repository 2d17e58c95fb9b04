''' <summary>
''' Checks each converter panel on the start form by typing a value, selecting the source unit,
''' pressing that panel's button and comparing several formatted outputs. Run bundles those three
''' steps, so most tests are one call plus asserts. Expected strings carry thousands separators and
''' a fixed count of decimals, so a change in formatting fails these tests just as a wrong factor
''' would. The last test covers the empty-input message and the key filter on one input box.
''' </summary>
Public Class UnitConversionsTests

    ''' <summary>
    ''' Used by every test here except SIUnits and EmptyInputAndDigitFilter, which set up by hand.
    ''' </summary>
    Private Shared Sub Run(ByVal input As TextBox, ByVal value As String, ByVal unit As RadioButton, ByVal button As Button)
        input.Text = value
        unit.Checked = True
        Click(button)
    End Sub

    <Fact>
    Public Sub Pressure()
        Using form As New Form1StartForm
            Run(form.TextBox277, "100", form.RadioButton68, form.Button42)
            ' The results match 100 psi: about 6.895 bar, 689.465 kPa and 2,768.4 inches of water.
            Assert.Equal("6.895", form.TextBox278.Text)
            Assert.Equal("689.465", form.TextBox279.Text)
            Assert.Equal("2,768.400", form.TextBox282.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Temperature()
        Using form As New Form1StartForm
            ' With this option set, the entered 320 comes back as -320.00; then (−320 − 32) × 5/9
            ' = −195.56, plus 273.15 gives 77.59, and −320 + 459.67 = 139.67.
            form.RadioButton71.Checked = True
            Run(form.TextBox411, "320", form.RadioButton73, form.Button43)
            Assert.Equal("-320.00", form.TextBox410.Text)
            Assert.Equal("139.67", form.TextBox409.Text)
            Assert.Equal("-195.56", form.TextBox286.Text)
            Assert.Equal("77.59", form.TextBox285.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Volume()
        Using form As New Form1StartForm
            Run(form.TextBox416, "1", form.RadioButton78, form.Button44)
            ' One cubic foot gives 12³ = 1,728 cubic inches and about 7.481 US gallons.
            Assert.Equal("1,728.000", form.TextBox415.Text)
            Assert.Equal("7.481", form.TextBox284.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Weight()
        Using form As New Form1StartForm
            Run(form.TextBox423, "1", form.RadioButton81, form.Button45)
            ' The outputs fit one short ton: 2,000 × 16 = 32,000 ounces, 907,184.74 grams, 907.185
            ' kg and 0.907 tonne.
            Assert.Equal("32,000.000", form.TextBox422.Text)
            Assert.Equal("2,000.000", form.TextBox421.Text)
            Assert.Equal("1.000", form.TextBox418.Text)
            Assert.Equal("907,184.740", form.TextBox420.Text)
            Assert.Equal("907.185", form.TextBox419.Text)
            Assert.Equal("0.907", form.TextBox417.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Length()
        Using form As New Form1StartForm
            Run(form.TextBox430, "1", form.RadioButton88, form.Button46)
            ' One mile: 5,280 × 12 = 63,360 inches, and 1,609.344 metres scales to the centimetre,
            ' millimetre and kilometre boxes.
            Assert.Equal("63,360.000", form.TextBox429.Text)
            Assert.Equal("5,280.000", form.TextBox428.Text)
            Assert.Equal("1,760.000", form.TextBox425.Text)
            Assert.Equal("1.000", form.TextBox432.Text)
            Assert.Equal("1,609,344.000", form.TextBox427.Text)
            Assert.Equal("160,934.400", form.TextBox426.Text)
            Assert.Equal("1,609.344", form.TextBox424.Text)
            Assert.Equal("1.609", form.TextBox431.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Area()
        Using form As New Form1StartForm
            Run(form.TextBox441, "1", form.RadioButton98, form.Button47)
            ' One square mile is 5,280² = 27,878,400 square feet, 640 acres and about 2.590 square
            ' kilometres.
            Assert.Equal("4,014,489,600.000", form.TextBox440.Text)
            Assert.Equal("27,878,400.000", form.TextBox439.Text)
            Assert.Equal("640.000", form.TextBox436.Text)
            Assert.Equal("1.000", form.TextBox434.Text)
            Assert.Equal("25,899,881,103.360", form.TextBox438.Text)
            Assert.Equal("2,589,988.110", form.TextBox437.Text)
            Assert.Equal("258.999", form.TextBox435.Text)
            Assert.Equal("2.590", form.TextBox433.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Velocity()
        Using form As New Form1StartForm
            Run(form.TextBox448, "60", form.RadioButton105, form.Button48)
            ' 60 × 5,280 / 3,600 = 88 feet per second, and 60 × 1.609344 ≈ 96.556.
            Assert.Equal("88.000", form.TextBox447.Text)
            Assert.Equal("5,280.000", form.TextBox446.Text)
            Assert.Equal("96.556", form.TextBox442.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Energy()
        Using form As New Form1StartForm
            Run(form.TextBox455, "778.12", form.RadioButton110, form.Button49)
            ' About 778 foot-pounds make one Btu, so the Btu box reads 1.000 next to 0.252 and
            ' 1,055.075.
            Assert.Equal("1.000", form.TextBox453.Text)
            Assert.Equal("0.252", form.TextBox450.Text)
            Assert.Equal("1,055.075", form.TextBox452.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Power()
        Using form As New Form1StartForm
            Run(form.TextBox462, "2545", form.RadioButton115, form.Button50)
            ' 2,545 Btu per hour is about one horsepower, hence 550 and roughly 745.7 watts.
            Assert.Equal("1.000", form.TextBox461.Text)
            Assert.Equal("550.000", form.TextBox460.Text)
            Assert.Equal("745.678", form.TextBox458.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Density()
        Using form As New Form1StartForm
            Run(form.TextBox126, "1", form.RadioButton121, form.Button61)
            ' 1 × 12³ = 1,728; the other boxes match 231.034 and 27.675 for the same input.
            Assert.Equal("1,728.000", form.TextBox125.Text)
            Assert.Equal("231.034", form.TextBox80.Text)
            Assert.Equal("27.675", form.TextBox78.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Flow()
        Using form As New Form1StartForm
            Run(form.TextBox476, "100", form.RadioButton127, form.Button63)
            ' Per-minute input times 60 gives 6,000 per hour; 6.000, 3.531 and 211.860 fit litres
            ' to cubic metres per hour and cubic feet per minute and per hour.
            Assert.Equal("6,000.000", form.TextBox475.Text)
            Assert.Equal("6.000", form.TextBox472.Text)
            Assert.Equal("3.531", form.TextBox471.Text)
            Assert.Equal("211.860", form.TextBox470.Text)
            form.TextBox476.Text = "."
            Assert.Equal("Number needed", Answering(Sub() Click(form.Button63)).Single().Caption)
        End Using
    End Sub

    <Fact>
    Public Sub SIUnits()
        Using form As New Form1StartForm
            form.TextBox477.Text = "5"
            Click(form.Button64)
            ' Outputs carry nineteen decimals, so a result below that precision prints as all
            ' zeros while a very large one keeps every integer digit.
            Assert.Equal("0.5000000000000000000", form.TextBox478.Text)
            Assert.Equal("5,000.0000000000000000000", form.TextBox495.Text)
            Assert.Equal("0.0000000000000000000", form.TextBox487.Text)
            Assert.Equal("5,000,000,000,000,000,000,000.0000000000000000000", form.TextBox489.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyInputAndDigitFilter()
        Using form As New Form1StartForm
            ' With the input empty, the click shows one message naming the quantity and writes
            ' nothing to the outputs.
            Dim shown = Answering(Sub() Click(form.Button45))
            Assert.Equal("Please enter a Weight value.", shown.Single().Text)
            Assert.Equal("", form.TextBox421.Text)

            For Each typed In {"a"c, "5"c, "."c}
                Dim key As New KeyPressEventArgs(typed)
                Raise(form.TextBox423, "OnKeyPress", key)
                ' Only the letter is marked Handled, so in WinForms digits and the decimal point
                ' reach the box while letters are dropped.
                Assert.Equal(typed = "a"c, key.Handled)
            Next
        End Using
    End Sub

End Class
