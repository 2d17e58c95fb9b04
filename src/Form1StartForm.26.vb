' Runs several independent engineering calculators on one form, each with its own calculate and
' clear buttons: a flow-rate converter, an SI-prefix scaler, six ideal-gas two-state calculators
' linking volume, temperature and pressure, and a ppb/ppm-to-purity readout driven by two track
' bars. Each calculate handler checks its text boxes with IsNumeric, reads them with CDbl and
' applies the sign and unit radio buttons. It then converts to a common scale (Kelvin, cubic
' metres, a shared pressure factor), applies a ratio and converts back to the chosen unit for
' display. The form-level Double fields hold each calculator's inputs and intermediates between
' clicks, so a unit group with nothing checked reuses the values left by the previous run. Other
' buttons nudge two picture boxes sideways or open a pipe-table window.
Partial Public Class Form1StartForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The letter suffix on these fields ties them to one calculator: a is volume from temperature,
    ''' b is temperature from volume, c is volume from pressure, d is pressure from volume, e is
    ''' temperature from pressure and f is pressure from temperature. Fields without a suffix serve
    ''' the flow, SI-prefix and purity handlers.
    ''' </summary>
    Dim atto As Double
    Dim centi As Double
    Dim deca As Double
    Dim deci As Double
    Dim exa As Double
    Dim femto As Double
    Dim Flow As Double
    Dim ft3h As Double
    Dim ft3m As Double
    Dim giga As Double
    Dim hecto As Double
    Dim kilo As Double
    Dim Lph As Double
    Dim Lpm As Double
    Dim m3h As Double
    Dim m3m As Double
    Dim mega As Double
    Dim micro As Double
    Dim milli As Double
    Dim nano As Double
    ''' <summary>
    ''' The P and V fields keep the values as typed, while the Press and Volume fields keep them
    ''' after scaling to the shared pressure factor and to cubic metres.
    ''' </summary>
    Dim P1c As Double
    Dim P1d As Double
    Dim P1e As Double
    Dim P1f As Double
    Dim P2c As Double
    Dim P2d As Double
    Dim P2e As Double
    Dim P2f As Double
    Dim peta As Double
    Dim pico As Double
    Dim ppb As Double
    Dim ppm As Double
    Dim Press1c As Double
    Dim Press1d As Double
    Dim Press1e As Double
    Dim Press1f As Double
    Dim Press2c As Double
    Dim Press2d As Double
    Dim Press2e As Double
    Dim Press2f As Double
    Dim purity1 As Double
    Dim purity2 As Double
    Dim SInumber As Double
    Dim T1a As Double
    Dim T1b As Double
    Dim T1e As Double
    Dim T1f As Double
    Dim T2a As Double
    Dim T2b As Double
    Dim T2e As Double
    Dim T2f As Double
    ''' <summary>
    ''' The TempK fields are the absolute temperatures that every gas ratio divides by or multiplies
    ''' with; the T fields keep the typed value after any sign button has negated it.
    ''' </summary>
    Dim TempK1a As Double
    Dim TempK1b As Double
    Dim TempK1e As Double
    Dim TempK1f As Double
    Dim TempK2a As Double
    Dim TempK2b As Double
    Dim TempK2e As Double
    Dim TempK2f As Double
    Dim tera As Double
    Dim V1a As Double
    Dim V1b As Double
    Dim V1c As Double
    Dim V1d As Double
    Dim V2a As Double
    Dim V2b As Double
    Dim V2c As Double
    Dim V2d As Double
    Dim Volume1a As Double
    Dim Volume1b As Double
    Dim Volume1c As Double
    Dim Volume1d As Double
    Dim Volume2a As Double
    Dim Volume2b As Double
    Dim Volume2c As Double
    Dim Volume2d As Double
    Dim yocto As Double
    Dim yotta As Double
    Dim zepto As Double
    Dim zetta As Double


    ''' <summary>
    ''' Converts one flow value into six units by first reducing it to litres per minute and then
    ''' deriving the rest in a fixed chain: Lph = Lpm·60, m3m = Lph/60·0.001, m3h = m3m·60, ft3m =
    ''' m3h·35.31/60, ft3h = ft3m·60.
    ''' </summary>
    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        'check for a number to be inputted
        If Not IsNumeric(TextBox476.Text) Then
            ' Focus goes back to the box so the value can be typed straight away, and Exit Sub
            ' stops before CDbl meets text that is empty or not a number.
            MessageBox.Show("Please enter a Flow Rate value.", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox476.Focus()
            Exit Sub
        End If
        'Carry out the calculation based on the radiobutton selected 
        Flow = CDbl(TextBox476.Text)
        ' For 10 L/min the chain gives Lph 600, m3m 0.01, m3h 0.6, ft3m 0.3531 and ft3h 21.186,
        ' each shown to three decimals with thousands grouping.
        If RadioButton127.Checked Then   'lpm
            Lpm = Flow
            Lph = Lpm * 60.0
            m3m = Lph * (1 / 60.0) * 0.001
            m3h = m3m * 60.0
            ft3m = m3h * 35.31 * (1 / 60.0)
            ft3h = ft3m * 60.0
            TextBox473.Text = Format(Lpm, "##,##0.000")
            TextBox475.Text = Format(Lph, "##,##0.000")
            TextBox474.Text = Format(m3m, "##,##0.000")
            TextBox472.Text = Format(m3h, "##,##0.000")
            TextBox471.Text = Format(ft3m, "##,##0.000")
            TextBox470.Text = Format(ft3h, "##,##0.000")
        End If
        ' An hourly litre input is divided by 60 to reach Lpm, and the chain multiplies it back,
        ' so the Lph box shows the typed value.
        If RadioButton126.Checked Then  'lph
            Lpm = Flow * (1 / 60.0)
            Lph = Lpm * 60.0
            m3m = Lph * (1 / 60.0) * 0.001
            m3h = m3m * 60.0
            ft3m = m3h * 35.31 * (1 / 60.0)
            ft3h = ft3m * 60.0
            TextBox473.Text = Format(Lpm, "##,##0.000")
            TextBox475.Text = Format(Lph, "##,##0.000")
            TextBox474.Text = Format(m3m, "##,##0.000")
            TextBox472.Text = Format(m3h, "##,##0.000")
            TextBox471.Text = Format(ft3m, "##,##0.000")
            TextBox470.Text = Format(ft3h, "##,##0.000")
        End If
        ' Cubic metres per minute become litres per minute through 1000 litres per cubic metre,
        ' and the chain's 0.001 takes m3m back to the typed figure.
        If RadioButton129.Checked Then  'm3/m
            Lpm = Flow * 1000.0
            Lph = Lpm * 60.0
            m3m = Lph * (1 / 60.0) * 0.001
            m3h = m3m * 60.0
            ft3m = m3h * 35.31 * (1 / 60.0)
            ft3h = ft3m * 60.0
            TextBox473.Text = Format(Lpm, "##,##0.000")
            TextBox475.Text = Format(Lph, "##,##0.000")
            TextBox474.Text = Format(m3m, "##,##0.000")
            TextBox472.Text = Format(m3h, "##,##0.000")
            TextBox471.Text = Format(ft3m, "##,##0.000")
            TextBox470.Text = Format(ft3h, "##,##0.000")
        End If
        If RadioButton130.Checked Then  'm3/h
            ' An hourly cubic-metre input needs both the 1000 litre factor and 1/60 to reach a
            ' per-minute litre value.
            Lpm = Flow * 1000.0 * (1 / 60.0)
            Lph = Lpm * 60.0
            m3m = Lph * (1 / 60.0) * 0.001
            m3h = m3m * 60.0
            ft3m = m3h * 35.31 * (1 / 60.0)
            ft3h = ft3m * 60.0
            TextBox473.Text = Format(Lpm, "##,##0.000")
            TextBox475.Text = Format(Lph, "##,##0.000")
            TextBox474.Text = Format(m3m, "##,##0.000")
            TextBox472.Text = Format(m3h, "##,##0.000")
            TextBox471.Text = Format(ft3m, "##,##0.000")
            TextBox470.Text = Format(ft3h, "##,##0.000")
        End If
        ' The cubic-feet branches reach Lpm through 28.317 litres per cubic foot but set ft3m
        ' straight from the input instead of through the 35.31 step. The ft3 boxes therefore echo
        ' what was typed; for 1 ft3/min this gives Lpm 28.317, m3h 1.699, ft3m 1 and ft3h 60.
        If RadioButton131.Checked Then  'ft3/m
            Lpm = Flow * 28.317
            Lph = Lpm * 60.0
            m3m = Lph * (1 / 60.0) * 0.001
            m3h = m3m * 60.0
            ft3m = Flow
            ft3h = ft3m * 60.0
            TextBox473.Text = Format(Lpm, "##,##0.000")
            TextBox475.Text = Format(Lph, "##,##0.000")
            TextBox474.Text = Format(m3m, "##,##0.000")
            TextBox472.Text = Format(m3h, "##,##0.000")
            TextBox471.Text = Format(ft3m, "##,##0.000")
            TextBox470.Text = Format(ft3h, "##,##0.000")
        End If
        If RadioButton128.Checked Then  'ft3/h
            ' Here both Lpm and ft3m are cut by 1/60 because the typed value is per hour.
            Lpm = Flow * 28.317 * (1 / 60.0)
            Lph = Lpm * 60.0
            m3m = Lph * (1 / 60.0) * 0.001
            m3h = m3m * 60.0
            ft3m = Flow * (1 / 60.0)
            ft3h = ft3m * 60.0
            TextBox473.Text = Format(Lpm, "##,##0.000")
            TextBox475.Text = Format(Lph, "##,##0.000")
            TextBox474.Text = Format(m3m, "##,##0.000")
            TextBox472.Text = Format(m3h, "##,##0.000")
            TextBox471.Text = Format(ft3m, "##,##0.000")
            TextBox470.Text = Format(ft3h, "##,##0.000")
        End If
    End Sub

    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        'clear all boxes
        TextBox476.Text = ""
        TextBox473.Text = ""
        TextBox475.Text = ""
        TextBox474.Text = ""
        TextBox472.Text = ""
        TextBox471.Text = ""
        TextBox470.Text = ""
    End Sub

    Private Sub GroupBox53_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox53.Enter

    End Sub

    ''' <summary>
    ''' Expresses one base-unit number in ten larger and ten smaller SI prefixes.
    ''' </summary>
    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        'check for a number to be inputted
        If Not IsNumeric(TextBox477.Text) Then
            MessageBox.Show("Please enter a Number value.", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox477.Focus()
            Exit Sub
        End If
        'Carry out the calculation based on the radiobutton selected 
        SInumber = CDbl(TextBox477.Text)
        ' Larger prefixes divide because the input is taken in base units, so 1500 gives deca 150,
        ' kilo 1.5 and mega 0.0015.
        deca = SInumber * 10.0 ^ -1
        hecto = SInumber * 10.0 ^ -2
        kilo = SInumber * 10.0 ^ -3
        mega = SInumber * 10.0 ^ -6
        giga = SInumber * 10.0 ^ -9
        tera = SInumber * 10.0 ^ -12
        peta = SInumber * 10.0 ^ -15
        exa = SInumber * 10.0 ^ -18
        zetta = SInumber * 10.0 ^ -21
        yotta = SInumber * 10.0 ^ -24
        ' Smaller prefixes multiply, so 1500 gives deci 15,000, milli 1,500,000 and micro
        ' 1,500,000,000.
        deci = SInumber * 10.0 ^ 1
        centi = SInumber * 10.0 ^ 2
        milli = SInumber * 10.0 ^ 3
        micro = SInumber * 10.0 ^ 6
        nano = SInumber * 10.0 ^ 9
        pico = SInumber * 10.0 ^ 12
        femto = SInumber * 10.0 ^ 15
        atto = SInumber * 10.0 ^ 18
        zepto = SInumber * 10.0 ^ 21
        yocto = SInumber * 10.0 ^ 24
        ' Every box uses the same format with nineteen decimal places, so any result below
        ' 5·10^-20 prints as zeros. For example, yotta for an input of 1500 is 1.5·10^-21. The box
        ' numbers do not run in prefix order, so check the mapping before moving boxes.
        TextBox478.Text = Format(deca, "##,##0.0000000000000000000")
        TextBox479.Text = Format(hecto, "##,##0.0000000000000000000")
        TextBox481.Text = Format(kilo, "##,##0.0000000000000000000")
        TextBox480.Text = Format(mega, "##,##0.0000000000000000000")
        TextBox485.Text = Format(giga, "##,##0.0000000000000000000")
        TextBox484.Text = Format(tera, "##,##0.0000000000000000000")
        TextBox483.Text = Format(peta, "##,##0.0000000000000000000")
        TextBox482.Text = Format(exa, "##,##0.0000000000000000000")
        TextBox487.Text = Format(zetta, "##,##0.0000000000000000000")
        TextBox486.Text = Format(yotta, "##,##0.0000000000000000000")
        TextBox497.Text = Format(deci, "##,##0.0000000000000000000")
        TextBox496.Text = Format(centi, "##,##0.0000000000000000000")
        TextBox495.Text = Format(milli, "##,##0.0000000000000000000")
        TextBox494.Text = Format(micro, "##,##0.0000000000000000000")
        TextBox493.Text = Format(nano, "##,##0.0000000000000000000")
        TextBox492.Text = Format(pico, "##,##0.0000000000000000000")
        TextBox491.Text = Format(femto, "##,##0.0000000000000000000")
        TextBox490.Text = Format(atto, "##,##0.0000000000000000000")
        TextBox489.Text = Format(zepto, "##,##0.0000000000000000000")
        TextBox488.Text = Format(yocto, "##,##0.0000000000000000000")
    End Sub

    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        'clear boxes
        TextBox477.Text = ""
        ' Clears the input and all twenty prefix boxes; the prefix fields keep their last values
        ' until the next calculation overwrites them.
        TextBox478.Text = ""
        TextBox479.Text = ""
        TextBox481.Text = ""
        TextBox480.Text = ""
        TextBox485.Text = ""
        TextBox484.Text = ""
        TextBox483.Text = ""
        TextBox482.Text = ""
        TextBox487.Text = ""
        TextBox486.Text = ""
        TextBox497.Text = ""
        TextBox496.Text = ""
        TextBox495.Text = ""
        TextBox494.Text = ""
        TextBox493.Text = ""
        TextBox492.Text = ""
        TextBox491.Text = ""
        TextBox490.Text = ""
        TextBox489.Text = ""
        TextBox488.Text = ""
    End Sub

    ''' <summary>
    ''' Scales a gas volume with absolute temperature at constant pressure: V2 = V1 · T2K / T1K.
    ''' </summary>
    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        'check for a number to be inputted
        If Not IsNumeric(TextBox498.Text) Then
            MessageBox.Show("Please enter a Starting Gas Volume value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox498.Focus()
            Exit Sub
        End If
        If Not IsNumeric(TextBox499.Text) Then
            MessageBox.Show("Please enter a Starting Gas Temperature value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox499.Focus()
            Exit Sub
        End If
        If Not IsNumeric(TextBox500.Text) Then
            MessageBox.Show("Please enter a Final Gas Temperature value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox500.Focus()
            Exit Sub
        End If

        'Carry out the calculation based on the radiobutton selected 
        V1a = CDbl(TextBox498.Text)
        T1a = CDbl(TextBox499.Text)
        ' The sign radio button negates the typed magnitude, so a below-zero temperature can be
        ' typed without a minus sign; typing a minus while it is checked makes the value positive.
        If RadioButton157.Checked Then
            T1a = T1a * -1
        End If
        T2a = CDbl(TextBox500.Text)
        If RadioButton158.Checked Then
            T2a = T2a * -1
        End If
        ' Fahrenheit passes through (F − 32)·5/9 before the offset is added; this calculator and
        ' the pressure-from-temperature one add 273.2, while the temperature-result calculators
        ' use 273.15.
        If RadioButton135.Checked Then      'deg f
            TempK1a = (5 / 9) * (T1a - 32) + 273.2
            TempK2a = (5 / 9) * (T2a - 32) + 273.2
        End If
        If RadioButton134.Checked Then      'deg c
            TempK1a = T1a + 273.2
            TempK2a = T2a + 273.2
        End If
        ' Volumes are divided by 35.31 ft3 per m3 here and multiplied by it again after the ratio,
        ' so the factor cancels and the result comes out in the unit that was typed.
        If RadioButton132.Checked Then      'Volume is in ft3
            Volume1a = V1a / 35.31
        End If
        If RadioButton133.Checked Then      'Volume is in M3
            Volume1a = V1a
        End If
        ' Example: 10 m3 heated from 20 to 40 deg C gives 10 / 293.2 · 313.2 = 10.68 m3. A
        ' starting temperature that comes to exactly 0 K makes the divisor zero, and Double
        ' division then yields infinity or NaN rather than an exception.
        Volume2a = Volume1a / TempK1a * TempK2a
        If RadioButton132.Checked Then      'Volume is in ft3
            V2a = Volume2a * 35.31
            TextBox501.Text = Format(V2a, "##,##0.00") & " ft3"
        End If
        If RadioButton133.Checked Then      'Volume is in m3
            V2a = Volume2a
            TextBox501.Text = Format(V2a, "##,##0.00") & " m3"
        End If
    End Sub

    Private Sub RadioButton157_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton157.CheckedChanged

    End Sub

    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        'clear boxes
        TextBox498.Text = ""
        TextBox499.Text = ""
        TextBox500.Text = ""
        TextBox501.Text = ""
    End Sub

    ''' <summary>
    ''' Finds the temperature that matches a volume change at constant pressure: T2K = T1K · V2 /
    ''' V1.
    ''' </summary>
    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        'check for a number to be inputted
        If Not IsNumeric(TextBox505.Text) Then
            MessageBox.Show("Please enter a Starting Gas Temperature value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox505.Focus()
            Exit Sub
        End If
        If Not IsNumeric(TextBox504.Text) Then
            MessageBox.Show("Please enter a Starting Gas Volume value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox504.Focus()
            Exit Sub
        End If
        If Not IsNumeric(TextBox503.Text) Then
            MessageBox.Show("Please enter a Final Gas Volume value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox503.Focus()
            Exit Sub
        End If
        'Carry out the calculation based on the radiobutton selected 
        V1b = CDbl(TextBox504.Text)
        V2b = CDbl(TextBox503.Text)
        T1b = CDbl(TextBox505.Text)
        ' Only the starting temperature has a sign button, because the final temperature is the
        ' computed result.
        If RadioButton161.Checked Then
            T1b = T1b * -1
        End If
        If RadioButton137.Checked Then
            TempK1b = (5 / 9) * (T1b - 32) + 273.15
        End If
        If RadioButton136.Checked Then
            TempK1b = T1b + 273.15
        End If
        If RadioButton139.Checked Then      'Volume is in ft3
            Volume1b = V1b / 35.31
            Volume2b = V2b / 35.31
        End If
        If RadioButton138.Checked Then      'Volume is in m3
            Volume1b = V1b
            Volume2b = V2b
        End If
        ' Both volumes pass through the same conversion, so the ft3 factor cancels in V2/V1.
        ' Example: 20 deg C with 1 m3 growing to 2 m3 gives 293.15 · 2 = 586.3 K, shown as 313.15
        ' deg C.
        TempK2b = TempK1b / Volume1b * Volume2b

        ' The result is reported in the input's temperature unit; K·1.8 − 459.67 is the exact
        ' inverse of (F − 32)·5/9 + 273.15, so an unchanged volume returns the typed temperature.
        If RadioButton137.Checked Then
            T2b = TempK2b * 1.8 - 459.67
            TextBox502.Text = Format(T2b, "##,##0.00") & " deg F"
        End If
        If RadioButton136.Checked Then
            T2b = TempK2b - 273.15
            TextBox502.Text = Format(T2b, "##,##0.00") & " deg C"
        End If
    End Sub

    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        'clear boxes
        TextBox505.Text = ""
        TextBox504.Text = ""
        TextBox503.Text = ""
        TextBox502.Text = ""
    End Sub

    ''' <summary>
    ''' Applies the constant-temperature relation V2 = P1 · V1 / P2 to find the volume after a
    ''' pressure change.
    ''' </summary>
    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        'check for a number to be inputted
        If Not IsNumeric(TextBox512.Text) Then
            MessageBox.Show("Please enter a Starting Gas Volume value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox512.Focus()
            Exit Sub
        End If
        If Not IsNumeric(TextBox511.Text) Then
            MessageBox.Show("Please enter a Starting Gas Pressure value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox511.Focus()
            Exit Sub
        End If
        If Not IsNumeric(TextBox510.Text) Then
            MessageBox.Show("Please enter a Final Gas Pressure value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox510.Focus()
            Exit Sub
        End If
        'Carry out the calculation based on the radiobutton selected 
        V1c = CDbl(TextBox512.Text)
        P1c = CDbl(TextBox511.Text)
        P2c = CDbl(TextBox510.Text)
        ' Both pressures are scaled by the same factor for the chosen unit, 6895 for PSIA and
        ' 100000 for BAR-A, so the factor cancels in P1/P2 and only the two entries being in one
        ' unit matters.
        If RadioButton145.Checked Then      'PSIA
            Press1c = P1c * 6895
            Press2c = P2c * 6895
        End If
        If RadioButton144.Checked Then      'BAR-A
            Press1c = P1c * 100000
            Press2c = P2c * 100000
        End If
        If RadioButton147.Checked Then      'Volume is in ft3
            Volume1c = V1c / 35.31
        End If
        If RadioButton146.Checked Then      'Volume is in M3
            Volume1c = V1c
        End If
        ' Example: 10 ft3 at 15 PSIA squeezed to 30 PSIA gives 0.2832 m3 · 103425 / 206850 =
        ' 0.1416 m3, shown as 5.00 ft3. A final pressure of zero makes the divisor zero.
        Volume2c = Press1c * Volume1c / Press2c
        If RadioButton147.Checked Then      'Volume is in ft3
            V2c = Volume2c * 35.31
            TextBox513.Text = Format(V2c, "##,##0.00") & " ft3"
        End If
        If RadioButton146.Checked Then      'Volume is in m3
            V2c = Volume2c
            TextBox513.Text = Format(V2c, "##,##0.00") & " m3"
        End If
    End Sub
    Private Sub Button73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button73.Click
        'clear boxes
        TextBox512.Text = ""
        TextBox511.Text = ""
        TextBox510.Text = ""
        TextBox513.Text = ""
    End Sub

    ''' <summary>
    ''' Applies P2 = P1 · V1 / V2 to find the pressure after a volume change at constant
    ''' temperature.
    ''' </summary>
    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        'check for a number to be inputted
        If Not IsNumeric(TextBox508.Text) Then
            MessageBox.Show("Please enter a Starting Gas Pressure value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox508.Focus()
            Exit Sub
        End If
        If Not IsNumeric(TextBox507.Text) Then
            MessageBox.Show("Please enter a Starting Gas Volume value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox507.Focus()
            Exit Sub
        End If
        If Not IsNumeric(TextBox506.Text) Then
            MessageBox.Show("Please enter a Final Gas Volume value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox506.Focus()
            Exit Sub
        End If
        'Carry out the calculation based on the radiobutton selected 
        P1d = CDbl(TextBox508.Text)
        V1d = CDbl(TextBox507.Text)
        V2d = CDbl(TextBox506.Text)
        If RadioButton141.Checked Then      'PSIA
            Press1d = P1d * 6895
        End If
        If RadioButton140.Checked Then      'BAR-A
            Press1d = P1d * 100000
        End If
        ' Both volumes share one conversion, so the 35.31 factor cancels in V1/V2 and mixed units
        ' cannot occur.
        If RadioButton143.Checked Then      'Volume is in ft3
            Volume1d = V1d / 35.31
            Volume2d = V2d / 35.31
        End If
        If RadioButton142.Checked Then      'Volume is in M3
            Volume1d = V1d
            Volume2d = V2d
        End If
        ' Example: 2 BAR-A at 1 m3 reduced to 0.5 m3 gives 200000 · 1 / 0.5 = 400000, shown as
        ' 4.00 BAR-A.
        Press2d = Press1d * Volume1d / Volume2d
        ' The result is divided by the same factor the input was multiplied by, so the output
        ' follows the typed pressure unit.
        If RadioButton141.Checked Then      'PSIA
            P2d = Press2d / 6895
            TextBox509.Text = Format(P2d, "##,##0.00") & " PSIA"
        End If
        If RadioButton140.Checked Then      'BAR-A
            P2d = Press2d / 100000
            TextBox509.Text = Format(P2d, "##,##0.00") & " BAR-A"
        End If
    End Sub

    Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        'clear boxes
        TextBox508.Text = ""
        TextBox507.Text = ""
        TextBox506.Text = ""
        TextBox509.Text = ""
    End Sub

    ''' <summary>
    ''' Finds the temperature after a pressure change at constant volume: T2K = T1K · P2 / P1.
    ''' </summary>
    Private Sub Button78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button78.Click
        'check for a number to be inputted
        If Not IsNumeric(TextBox520.Text) Then
            MessageBox.Show("Please enter a Starting Gas Temperature value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox520.Focus()
            Exit Sub
        End If
        If Not IsNumeric(TextBox519.Text) Then
            MessageBox.Show("Please enter a Starting Gas Pressure value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox519.Focus()
            Exit Sub
        End If
        If Not IsNumeric(TextBox518.Text) Then
            MessageBox.Show("Please enter a Final Gas Pressure value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox518.Focus()
            Exit Sub
        End If
        'Carry out the calculation based on the radiobutton selected 
        T1e = CDbl(TextBox520.Text)
        ' As in the other temperature-result calculator, only the starting temperature can be
        ' negated.
        If RadioButton163.Checked Then
            T1e = T1e * -1
        End If
        P1e = CDbl(TextBox519.Text)
        P2e = CDbl(TextBox518.Text)
        If RadioButton155.Checked Then      'deg F
            TempK1e = (5 / 9) * (T1e - 32) + 273.15
        End If
        If RadioButton154.Checked Then      'deg C
            TempK1e = T1e + 273.15
        End If
        If RadioButton153.Checked Then      'PSIA
            Press1e = P1e * 6895
            Press2e = P2e * 6895
        End If
        If RadioButton152.Checked Then      'BAR-A
            Press1e = P1e * 100000
            Press2e = P2e * 100000
        End If
        ' Example: 68 deg F is (36·5/9) + 273.15 = 293.15 K; doubling the pressure gives 586.3 K,
        ' which 1.8·K − 459.67 turns into 595.67 deg F.
        TempK2e = TempK1e / Press1e * Press2e
        If RadioButton155.Checked Then      'deg F
            T2e = TempK2e * 1.8 - 459.67
            TextBox521.Text = Format(T2e, "##,##0.00") & " deg F"
        End If
        If RadioButton154.Checked Then      'deg C
            T2e = TempK2e - 273.15
            TextBox521.Text = Format(T2e, "##,##0.00") & " deg C"
        End If
    End Sub

    Private Sub Button77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button77.Click
        'clear boxes
        TextBox520.Text = ""
        TextBox519.Text = ""
        TextBox518.Text = ""
        TextBox521.Text = ""
    End Sub

    ''' <summary>
    ''' Finds the pressure after a temperature change at constant volume: P2 = P1 · T2K / T1K.
    ''' </summary>
    Private Sub Button76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button76.Click
        'check for a number to be inputted
        If Not IsNumeric(TextBox516.Text) Then
            MessageBox.Show("Please enter a Starting Gas Pressure value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox516.Focus()
            Exit Sub
        End If
        If Not IsNumeric(TextBox515.Text) Then
            MessageBox.Show("Please enter a Starting Gas Temperature value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox515.Focus()
            Exit Sub
        End If
        If Not IsNumeric(TextBox514.Text) Then
            MessageBox.Show("Please enter a Final Gas Temperature value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox514.Focus()
            Exit Sub
        End If
        'Carry out the calculation based on the radiobutton selected 
        P1f = CDbl(TextBox516.Text)
        T1f = CDbl(TextBox515.Text)
        If RadioButton165.Checked Then
            T1f = T1f * -1
        End If
        T2f = CDbl(TextBox514.Text)
        If RadioButton167.Checked Then
            T2f = T2f * -1
        End If
        ' The 273.2 offset is added before the ratio, so it does not cancel and its value shifts
        ' the result.
        If RadioButton151.Checked Then      'deg F
            TempK1f = (5 / 9) * (T1f - 32) + 273.2
            TempK2f = (5 / 9) * (T2f - 32) + 273.2
        End If
        If RadioButton150.Checked Then      'deg C
            TempK1f = T1f + 273.2
            TempK2f = T2f + 273.2
        End If
        If RadioButton149.Checked Then      'PSIA
            Press1f = P1f * 6895
        End If
        If RadioButton148.Checked Then      'BAR-A
            Press1f = P1f * 100000
        End If
        ' Example: 30 PSIA warmed from 20 to 40 deg C gives 30 · 313.2 / 293.2 = 32.05 PSIA.
        Press2f = Press1f / TempK1f * TempK2f
        If RadioButton149.Checked Then      'PSIA
            P2f = Press2f / 6895
            TextBox517.Text = Format(P2f, "##,##0.00") & " PSIA"
        End If
        If RadioButton148.Checked Then      'BAR-A
            P2f = Press2f / 100000
            TextBox517.Text = Format(P2f, "##,##0.00") & " BAR-A"
        End If
    End Sub

    Private Sub Button75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click
        'clear boxes
        TextBox516.Text = ""
        TextBox515.Text = ""
        TextBox514.Text = ""
        TextBox517.Text = ""
    End Sub

    Private Sub TabPage17_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabPage17.Paint

    End Sub

    Private Sub Button79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button79.Click
        ' Buttons 79 to 82 move PictureBox83 sideways by 1 or 25 pixels per click. Nothing limits
        ' Left, so repeated clicks can push the picture beyond its container's edge.
        PictureBox83.Left = PictureBox83.Left + 1
    End Sub

    Private Sub Button80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button80.Click
        PictureBox83.Left = PictureBox83.Left - 1
    End Sub

    Private Sub Button81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button81.Click
        PictureBox83.Left = PictureBox83.Left - 25
    End Sub

    Private Sub Button82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button82.Click
        PictureBox83.Left = PictureBox83.Left + 25
    End Sub

    Private Sub Button83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button83.Click
        ' The same nudging applies to PictureBox85: buttons 83 and 86 move it left, and buttons 84
        ' and 85 move it right.
        PictureBox85.Left = PictureBox85.Left - 1
    End Sub

    Private Sub Button84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button84.Click
        PictureBox85.Left = PictureBox85.Left + 1
    End Sub

    Private Sub Button86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button86.Click
        PictureBox85.Left = PictureBox85.Left - 25
    End Sub

    Private Sub Button85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button85.Click
        PictureBox85.Left = PictureBox85.Left + 25
    End Sub

    Private Sub Button87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button87.Click
        ' Each click creates a new Form2PipeTable and shows it modelessly. Repeated clicks open
        ' several windows, and this form stays usable while they are open.
        Dim pipeTable As New Form2PipeTable()
        pipeTable.Show()
    End Sub

    Private Sub Label174_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label174.Click

    End Sub

    Private Sub TrackBar3_Scroll(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles TrackBar3.Scroll

        ' The track bar value is read as parts per billion, and purity = 100 − ppb/1e9·100, so 500
        ' ppb gives 99.99995 %. The ppm box is blanked so that only the source of the displayed
        ' purity stays visible.
        ppb = TrackBar3.Value
        TextBox523.Text = Format(ppb, "##,##0") & " ppb's"
        TextBox524.Text = ""
        purity1 = 100.0 - ppb / 1000000000.0 * 100.0
        TextBox522.Text = Format(purity1, "##,##0.000000000") & " %"

    End Sub

    Private Sub TrackBar4_Scroll(ByVal sender As System.Object, _
                ByVal e As System.EventArgs) Handles TrackBar4.Scroll

        ' 500 ppm gives 100 − 0.05 = 99.95 %. Both track bars write the same purity box, so the
        ' one moved last sets it.
        ppm = TrackBar4.Value
        TextBox524.Text = Format(ppm, "##,##0") & " ppm's"
        TextBox523.Text = ""
        purity2 = 100.0 - ppm / 1000000.0 * 100.0
        TextBox522.Text = Format(purity2, "##,##0.000000000") & " %"

    End Sub

    Private Sub Button88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button88.Click
        ' Only the text is cleared; both track bars keep their positions until moved again.
        TextBox523.Text = ""
        TextBox524.Text = ""
        TextBox522.Text = ""
    End Sub
End Class
