Imports QlmLicenseLib
Imports System.Drawing.Printing
Partial Public Class Form1StartForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Form-level working values shared by the converter handlers below. Every branch assigns each
    ''' value before it reads it, so nothing from an earlier click leaks into a new result. A click
    ''' with no radio button checked leaves them unchanged and unshown.
    ''' </summary>
    Dim BTU As Double
    Dim BTUh As Double
    ''' <summary>
    ''' Raw number parsed from the density input box. Every branch of the density handler reads it
    ''' once as its starting unit.
    ''' </summary>
    Dim Density As Double
    ''' <summary>
    ''' Raw number parsed from the energy input box. It is kept apart from the derived energy units
    ''' so each branch can scale it by its own factor.
    ''' </summary>
    Dim Energy As Double
    ''' <summary>
    ''' fpm, fps, kmh, kts, mph and mps hold the six velocity results. fps is the pivot that every
    ''' velocity branch fills first.
    ''' </summary>
    Dim fpm As Double
    Dim fps As Double
    ''' <summary>
    ''' ftlb, BTU, kcal, J, kJ and MJ hold the energy results. ftlbs, BTUh, hph, Wh, kWh and MWh
    ''' hold the power results.
    ''' </summary>
    Dim ftlb As Double
    Dim ftlbs As Double
    ''' <summary>
    ''' gcm3, kgL, kgm3, lbft3, lbgal and lbin3 hold the density results. Their values are written
    ''' only by the density handler.
    ''' </summary>
    Dim gcm3 As Double
    Dim hph As Double
    Dim J As Double
    Dim kcal As Double
    Dim kgL As Double
    Dim kgm3 As Double
    Dim kJ As Double
    Dim kmh As Double
    Dim kts As Double
    Dim kWh As Double
    Dim lbft3 As Double
    Dim lbgal As Double
    Dim lbin3 As Double
    Dim MJ As Double
    Dim mph As Double
    Dim mps As Double
    Dim MWh As Double
    ''' <summary>
    ''' Raw number parsed from the power input box. Every power branch starts from it.
    ''' </summary>
    Dim Power As Double
    ''' <summary>
    ''' Raw number parsed from the velocity input box before any branch turns it into fps.
    ''' </summary>
    Dim Velo As Double
    Dim Wh As Double
    ''' <summary>
    ''' Raw number parsed from the weight input box. The weight handler also writes lbs and kg,
    ''' which it uses as pounds and kilograms.
    ''' </summary>
    Dim Weight As Double
    ''' <summary>
    ''' oz, g, USton and MetricTon are weight results that are derived from the pound figure in
    ''' every branch.
    ''' </summary>
    Dim oz As Double
    Dim g As Double
    Dim USton As Double
    Dim MetricTon As Double
    ''' <summary>
    ''' Raw number parsed from the length input box before any branch turns it into feet.
    ''' </summary>
    Dim Length As Double
    ''' <summary>
    ''' inch, ft, yd, mile, meter, mm, cm and km are the eight length results. ft is the pivot for
    ''' every branch.
    ''' </summary>
    Dim inch As Double
    Dim ft As Double
    Dim yd As Double
    Dim mile As Double
    Dim meter As Double
    Dim mm As Double
    Dim cm As Double
    Dim km As Double
    ''' <summary>
    ''' Raw number parsed from the area input box before any branch turns it into square feet.
    ''' </summary>
    Dim Area As Double
    ''' <summary>
    ''' sqin, sqft, acre, sqmi, sqm, sqcm, ha and sqkm are the eight area results. sqft is the pivot
    ''' for every branch.
    ''' </summary>
    Dim sqin As Double
    Dim sqft As Double
    Dim acre As Double
    Dim sqmi As Double
    Dim sqm As Double
    Dim sqcm As Double
    Dim ha As Double
    Dim sqkm As Double

    ''' <summary>
    ''' Every branch first turns the input into feet per second and derives the other units from
    ''' that. A new unit needs only its own line into fps and one more output. If no radio button is
    ''' checked, nothing is computed and the result boxes keep their last values.
    ''' </summary>
    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        '
        ' Velocity Conversions
        '
        If Not IsNumeric(TextBox448.Text) Then
            ' Modal warning. Nothing below runs until the user dismisses it.
            MessageBox.Show("Please enter a Velocity rate.", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox448.Focus()
            ' Leaving here keeps the six velocity result boxes as they were, so a failed entry
            ' does not wipe an earlier answer.
            Exit Sub
        End If
        ' CDbl parses by the current culture's number rules. Text that is empty or not a number,
        ' such as spaces or letters, gets the prompt above.
        Velo = CDbl(TextBox448.Text)
        '
        ' fts
        '
        If RadioButton107.Checked = True Then
            ' The input is already in feet per second, so it becomes the pivot without scaling.
            fps = Velo
            fpm = fps * 60
            ' fpm * 60 gives feet per hour, and dividing by 5280 gives miles per hour. Example: 88
            ' fps gives 5,280 fpm and then 60 mph.
            mph = fpm * 60 / 5280
            ' Knots come from mph and not from fps, so the knot figure carries the same rounding
            ' as mph. Example: 60 mph gives 52.129 kts.
            kts = mph / 1.151
            ' 3.281 ft per metre. Example: 1 fps gives 60 fpm, 0.682 mph, 0.592 kts, 0.305 m/s and
            ' 1.097 km/h.
            mps = fps / 3.281
            ' Dividing by 1000 gives km per second, and multiplying by 3600 gives km per hour.
            ' Example: 10 m/s gives 36 km/h.
            kmh = mps / 1000 * 3600
            ' Three decimals with thousands grouping, rounded for display only. Any result under
            ' 0.0005 shows as 0.000.
            TextBox447.Text = Format(fps, "##,##0.000")
            ' The six boxes are written in the same order in every branch. The clear button for
            ' this section empties them in that order.
            TextBox446.Text = Format(fpm, "##,##0.000")
            TextBox443.Text = Format(mph, "##,##0.000")
            TextBox445.Text = Format(kts, "##,##0.000")
            TextBox444.Text = Format(mps, "##,##0.000")
            TextBox442.Text = Format(kmh, "##,##0.000")
        End If
        '
        ' ft/min
        '
        If RadioButton106.Checked = True Then
            ' Feet per minute divided by 60 gives the fps pivot. Example: 120 fpm gives 2 fps and
            ' then 1.364 mph.
            fps = Velo / 60
            ' fpm is recomputed from fps rather than copied, so it shows the input after a divide
            ' and multiply by 60.
            fpm = fps * 60
            mph = fpm * 60 / 5280
            ' Knots use the same 1.151 mph-per-knot factor as every other branch. This keeps the
            ' knot output consistent whichever unit is typed.
            kts = mph / 1.151
            mps = fps / 3.281
            kmh = mps / 1000 * 3600
            TextBox447.Text = Format(fps, "##,##0.000")
            TextBox446.Text = Format(fpm, "##,##0.000")
            TextBox443.Text = Format(mph, "##,##0.000")
            TextBox445.Text = Format(kts, "##,##0.000")
            TextBox444.Text = Format(mps, "##,##0.000")
            TextBox442.Text = Format(kmh, "##,##0.000")
        End If
        '
        ' mls/hr
        '
        If RadioButton105.Checked = True Then
            ' 5280 ft per mile, 3600 s per hour. Example: 60 mph gives 88 fps.
            fps = Velo * 5280 / 3600
            ' The remaining outputs come from fps exactly as in the first branch. Only the line
            ' that sets fps differs between branches.
            fpm = fps * 60
            ' mph is rebuilt from fpm, so the shown mph is the input after a multiply and divide
            ' by the same factors. It matches the input up to floating-point rounding.
            mph = fpm * 60 / 5280
            kts = mph / 1.151
            mps = fps / 3.281
            kmh = mps / 1000 * 3600
            TextBox447.Text = Format(fps, "##,##0.000")
            TextBox446.Text = Format(fpm, "##,##0.000")
            TextBox443.Text = Format(mph, "##,##0.000")
            TextBox445.Text = Format(kts, "##,##0.000")
            TextBox444.Text = Format(mps, "##,##0.000")
            TextBox442.Text = Format(kmh, "##,##0.000")
        End If
        '
        ' knts/hr
        '
        If RadioButton104.Checked = True Then
            ' 1.151 mph per knot. Example: 1 knot gives 1.688 fps.
            fps = Velo * 1.151 * 5280 / 3600
            fpm = fps * 60
            mph = fpm * 60 / 5280
            ' Dividing by the same 1.151 used to build fps returns the knots that were typed in,
            ' up to rounding.
            kts = mph / 1.151
            mps = fps / 3.281
            kmh = mps / 1000 * 3600
            TextBox447.Text = Format(fps, "##,##0.000")
            TextBox446.Text = Format(fpm, "##,##0.000")
            TextBox443.Text = Format(mph, "##,##0.000")
            TextBox445.Text = Format(kts, "##,##0.000")
            TextBox444.Text = Format(mps, "##,##0.000")
            TextBox442.Text = Format(kmh, "##,##0.000")
        End If
        '
        ' m/sec
        '
        If RadioButton103.Checked = True Then
            ' Metres per second times 3.281 ft per metre gives the fps pivot. Example: 1 m/s gives
            ' 3.281 fps and 3.6 km/h.
            fps = Velo * 3.281
            fpm = fps * 60
            mph = fpm * 60 / 5280
            kts = mph / 1.151
            ' This undoes the multiply two lines up, so the m/s box shows the typed value.
            mps = fps / 3.281
            kmh = mps / 1000 * 3600
            TextBox447.Text = Format(fps, "##,##0.000")
            TextBox446.Text = Format(fpm, "##,##0.000")
            TextBox443.Text = Format(mph, "##,##0.000")
            TextBox445.Text = Format(kts, "##,##0.000")
            TextBox444.Text = Format(mps, "##,##0.000")
            TextBox442.Text = Format(kmh, "##,##0.000")
        End If
        '
        ' km/hr
        '
        If RadioButton102.Checked = True Then
            ' Example: 1 km/h gives 1000 * 3.281 / 3600 = 0.911 fps.
            fps = Velo * 1000 * 3.281 / 3600
            fpm = fps * 60
            mph = fpm * 60 / 5280
            kts = mph / 1.151
            mps = fps / 3.281
            ' Dividing and multiplying by 3.281, 1000 and 3600 along the chain returns the typed
            ' km/h value, up to rounding.
            kmh = mps / 1000 * 3600
            TextBox447.Text = Format(fps, "##,##0.000")
            TextBox446.Text = Format(fpm, "##,##0.000")
            TextBox443.Text = Format(mph, "##,##0.000")
            TextBox445.Text = Format(kts, "##,##0.000")
            TextBox444.Text = Format(mps, "##,##0.000")
            TextBox442.Text = Format(kmh, "##,##0.000")
        End If


    End Sub

    ''' <summary>
    ''' Energy converter. It fills ftlb, BTU, kcal, J, kJ and MJ from whichever unit is checked and
    ''' writes them to six boxes. The ft·lb, BTU and kcal values are tied together by 778.12 ft·lb
    ''' per BTU and 1055.0749103186326 / 4186.8 kcal per BTU. The J, kJ and MJ branches set the
    ''' joule figure straight from the input. Those branches reach ft·lb through 0.7375 per joule
    ''' rather than through that chain.
    ''' </summary>
    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        '
        ' Energy Conversions
        '
        If Not IsNumeric(TextBox455.Text) Then
            ' Modal warning for a non-numeric entry. The six energy result boxes keep their
            ' earlier contents.
            MessageBox.Show("Please enter an Energy value.", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox455.Focus()
            Exit Sub
        End If

        ' CDbl follows the current culture's decimal and grouping rules, the same as IsNumeric
        ' above.
        Energy = CDbl(TextBox455.Text)
        '
        '
        'ft/lb Conversions (work into energy)
        '
        If RadioButton110.Checked = True Then
            ' The chain is BTU = ft·lb / 778.12, kcal = BTU * 1055.0749103186326 / 4186.8, then J
            ' = kcal * 4186.8. Example: 778.12 ft·lb gives 1 BTU, 0.252 kcal and 1,055.075 J.
            ftlb = Energy
            BTU = ftlb / 778.12
            kcal = BTU * 1055.0749103186326 / 4186.8
            J = kcal * 4186.8
            ' kJ and MJ are plain decimal scalings of J, so they share whatever rounding J already
            ' carries.
            kJ = J / 1000
            MJ = kJ / 1000
            ' All branches write the same six boxes in the same order. The energy clear button
            ' empties them in that order.
            TextBox454.Text = Format(ftlb, "##,##0.000")
            TextBox453.Text = Format(BTU, "##,##0.000")
            TextBox450.Text = Format(kcal, "##,##0.000")
            TextBox452.Text = Format(J, "##,##0.000")
            TextBox451.Text = Format(kJ, "##,##0.000")
            TextBox449.Text = Format(MJ, "##,##0.000")
        End If
        '
        'Btu Conversions
        '
        If RadioButton109.Checked = True Then
            ' 778.12 ft·lb per BTU is the same factor that the ft·lb branch divides by. Example: 1
            ' BTU gives 778.120 ft·lb.
            ftlb = Energy * 778.12
            BTU = Energy
            ' Same BTU-to-kcal factor as the ft·lb branch. Example: 1 BTU gives 0.252 kcal and
            ' then 1,055.075 J.
            kcal = BTU * 1055.0749103186326 / 4186.8
            J = kcal * 4186.8
            kJ = J / 1000
            MJ = kJ / 1000
            TextBox454.Text = Format(ftlb, "##,##0.000")
            TextBox453.Text = Format(BTU, "##,##0.000")
            TextBox450.Text = Format(kcal, "##,##0.000")
            TextBox452.Text = Format(J, "##,##0.000")
            TextBox451.Text = Format(kJ, "##,##0.000")
            TextBox449.Text = Format(MJ, "##,##0.000")
        End If
        '
        ' kcal
        '
        If RadioButton108.Checked = True Then
            ' 4186.8 J per kcal times 0.737571913261543 ft·lb per J. Example: 1 kcal gives
            ' 3,088.030 ft·lb and 3.969 BTU.
            ftlb = Energy * 4186.8 * 0.737571913261543
            ' BTU is derived from the ft·lb just computed, not directly from kcal. Example: 1 kcal
            ' gives 3,088.030 / 778.12 = 3.969 BTU.
            BTU = ftlb / 778.12
            kcal = Energy
            ' J comes straight from the typed kcal times 4186.8. Example: 1 kcal gives 4,186.800 J
            ' and 4.187 kJ.
            J = kcal * 4186.8
            kJ = J / 1000
            MJ = kJ / 1000
            TextBox454.Text = Format(ftlb, "##,##0.000")
            TextBox453.Text = Format(BTU, "##,##0.000")
            TextBox450.Text = Format(kcal, "##,##0.000")
            TextBox452.Text = Format(J, "##,##0.000")
            TextBox451.Text = Format(kJ, "##,##0.000")
            TextBox449.Text = Format(MJ, "##,##0.000")
        End If
        '
        ' J Conversions
        '
        If RadioButton113.Checked = True Then
            ' J is shown as typed. ft·lb uses 0.7375 per joule, and BTU and kcal follow from
            ' ft·lb. Example: 1,000 J gives 737.500 ft·lb and 0.948 BTU.
            ftlb = Energy * 0.7375
            BTU = ftlb / 778.12
            ' kcal follows the ft·lb and BTU chain. Example: 1,000 J gives about 0.239 kcal.
            kcal = BTU * 1055.0749103186326 / 4186.8
            ' J is shown exactly as typed, while the imperial values above carry the 0.7375
            ' factor.
            J = Energy
            kJ = J / 1000
            MJ = kJ / 1000
            TextBox454.Text = Format(ftlb, "##,##0.000")
            TextBox453.Text = Format(BTU, "##,##0.000")
            TextBox450.Text = Format(kcal, "##,##0.000")
            TextBox452.Text = Format(J, "##,##0.000")
            TextBox451.Text = Format(kJ, "##,##0.000")
            TextBox449.Text = Format(MJ, "##,##0.000")
        End If
        '
        ' kJ
        '
        If RadioButton112.Checked = True Then
            ' ft·lb uses 737.5 per kJ. J comes straight from the input times 1000, not from the
            ' ft·lb chain.
            ftlb = Energy * 737.5
            ' BTU and kcal follow the same chain as the joule branch. Example: 1 kJ gives 737.500
            ' ft·lb, 0.948 BTU and 0.239 kcal.
            BTU = ftlb / 778.12
            kcal = BTU * 1055.0749103186326 / 4186.8
            J = Energy * 1000
            ' Dividing the 1000-times value gives back the typed kJ, up to rounding.
            kJ = J / 1000
            MJ = kJ / 1000
            TextBox454.Text = Format(ftlb, "##,##0.000")
            TextBox453.Text = Format(BTU, "##,##0.000")
            TextBox450.Text = Format(kcal, "##,##0.000")
            TextBox452.Text = Format(J, "##,##0.000")
            TextBox451.Text = Format(kJ, "##,##0.000")
            TextBox449.Text = Format(MJ, "##,##0.000")
        End If
        '
        ' MJ Conversions
        '
        If RadioButton111.Checked = True Then
            ' 737.5 ft·lb per kJ times 1000 kJ per MJ. Example: 1 MJ gives 737,500 ft·lb and
            ' 947.797 BTU.
            ftlb = Energy * 737.5 * 1000
            BTU = ftlb / 778.12
            kcal = BTU * 1055.0749103186326 / 4186.8
            ' J is set straight from the typed MJ times 1,000,000. kJ and MJ below then divide it
            ' back down.
            J = Energy * 1000000
            kJ = J / 1000
            MJ = kJ / 1000
            TextBox454.Text = Format(ftlb, "##,##0.000")
            TextBox453.Text = Format(BTU, "##,##0.000")
            TextBox450.Text = Format(kcal, "##,##0.000")
            TextBox452.Text = Format(J, "##,##0.000")
            TextBox451.Text = Format(kJ, "##,##0.000")
            TextBox449.Text = Format(MJ, "##,##0.000")
        End If


    End Sub

    ''' <summary>
    ''' Power converter. It fills BTUh, hph, ftlbs, Wh, kWh and MWh from whichever unit is checked
    ''' and writes them to six boxes. The factors are 2545 BTU/h per hp, 550 ft·lb/s per hp, 3.413
    ''' BTU/h per W and 745.7 W per hp. The W figure is computed through 3.413 in some branches and
    ''' through 745.7 in others. So the same power typed in different units can differ in the third
    ''' decimal.
    ''' </summary>
    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        '
        ' Power Conversions
        '
        If Not IsNumeric(TextBox462.Text) Then
            ' Modal warning. The six power result boxes keep their earlier contents.
            MessageBox.Show("Please enter a Power value.", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox462.Focus()
            Exit Sub
        End If
        ' Parsed with the current culture's rules, the same as the IsNumeric check.
        Power = CDbl(TextBox462.Text)
        '
        '
        ' Btu/hr Conversions
        '
        If RadioButton115.Checked = True Then
            ' hp = BTU/h / 2545, ft·lb/s = hp * 550 and W = BTU/h / 3.413. Example: 2,545 BTU/h
            ' gives 1 hp, 550 ft·lb/s and 745.678 W.
            BTUh = Power
            hph = BTUh / 2545
            ftlbs = hph * 550
            ' The watt figure is taken straight from the typed BTU/h and not from hph. So here it
            ' rests on 3.413 rather than 745.7.
            Wh = Power / 3.413
            ' kW and MW are plain decimal scalings of the watt figure.
            kWh = Wh / 1000
            MWh = kWh / 1000
            ' All branches write the same six boxes in the same order. The power clear button
            ' empties them in that order.
            TextBox459.Text = Format(BTUh, "##,##0.000")
            TextBox461.Text = Format(hph, "##,##0.000")
            TextBox460.Text = Format(ftlbs, "##,##0.000")
            TextBox458.Text = Format(Wh, "##,##0.000")
            TextBox457.Text = Format(kWh, "##,##0.000")
            TextBox456.Text = Format(MWh, "##,##0.000")
        End If
        '
        ' Hp/hr Conversions
        '
        If RadioButton114.Checked = True Then
            ' Example: 1 hp gives 2,545 BTU/h, 550 ft·lb/s and 745.700 W.
            BTUh = Power * 2545
            hph = Power
            ftlbs = hph * 550
            ' Watts here use 745.7 per hp. The BTU/h branch would turn the same 2,545 BTU/h into
            ' 745.678 W.
            Wh = Power * 745.7
            kWh = Wh / 1000
            MWh = kWh / 1000
            TextBox459.Text = Format(BTUh, "##,##0.000")
            TextBox461.Text = Format(hph, "##,##0.000")
            TextBox460.Text = Format(ftlbs, "##,##0.000")
            TextBox458.Text = Format(Wh, "##,##0.000")
            TextBox457.Text = Format(kWh, "##,##0.000")
            TextBox456.Text = Format(MWh, "##,##0.000")
        End If
        '
        ' ft/lb
        '
        If RadioButton117.Checked = True Then
            ' Dividing by 550 turns ft·lb/s into hp first. Example: 550 gives 1 hp, 2,545 BTU/h
            ' and 745.700 W.
            BTUh = Power / 550 * 2545
            ' Dividing the BTU/h just built by 2545 gives back Power / 550, the horsepower figure.
            hph = BTUh / 2545
            ftlbs = Power
            ' The watt figure goes through 745.7 W per hp, like the horsepower branch, and not
            ' through 3.413.
            Wh = Power / 550 * 745.7
            kWh = Wh / 1000
            MWh = kWh / 1000
            TextBox459.Text = Format(BTUh, "##,##0.000")
            TextBox461.Text = Format(hph, "##,##0.000")
            TextBox460.Text = Format(ftlbs, "##,##0.000")
            TextBox458.Text = Format(Wh, "##,##0.000")
            TextBox457.Text = Format(kWh, "##,##0.000")
            TextBox456.Text = Format(MWh, "##,##0.000")
        End If
        '
        ' W Conversions
        '
        If RadioButton118.Checked = True Then
            ' 1 W is taken as 3.413 BTU/h. Example: 1,000 W gives 3,413 BTU/h, 1.341 hp and
            ' 737.584 ft·lb/s.
            BTUh = Power * 3.413
            ' hp and ft·lb/s both follow from the BTU/h figure, so they inherit the 3.413 factor.
            hph = BTUh / 2545
            ftlbs = hph * 550
            ' The watt figure is the typed value itself.
            Wh = Power
            kWh = Wh / 1000
            MWh = kWh / 1000
            TextBox459.Text = Format(BTUh, "##,##0.000")
            TextBox461.Text = Format(hph, "##,##0.000")
            TextBox460.Text = Format(ftlbs, "##,##0.000")
            TextBox458.Text = Format(Wh, "##,##0.000")
            TextBox457.Text = Format(kWh, "##,##0.000")
            TextBox456.Text = Format(MWh, "##,##0.000")
        End If
        '
        ' kW/hr Conversions
        '
        If RadioButton119.Checked = True Then
            ' 3.413 BTU/h per W times 1000 W per kW. Example: 1 kW gives 3,413 BTU/h, 1.341 hp and
            ' 737.584 ft·lb/s.
            BTUh = Power * 3.413 * 1000
            hph = BTUh / 2545
            ftlbs = hph * 550
            ' The watt figure comes straight from the typed kW and not from the BTU/h chain.
            Wh = Power * 1000
            kWh = Wh / 1000
            MWh = kWh / 1000
            TextBox459.Text = Format(BTUh, "##,##0.000")
            TextBox461.Text = Format(hph, "##,##0.000")
            TextBox460.Text = Format(ftlbs, "##,##0.000")
            TextBox458.Text = Format(Wh, "##,##0.000")
            TextBox457.Text = Format(kWh, "##,##0.000")
            TextBox456.Text = Format(MWh, "##,##0.000")
        End If
        '
        ' MW/hr Coversions
        '
        If RadioButton116.Checked = True Then
            ' 1 MW gives 3,413,000 BTU/h. The hp and ft·lb/s results follow from that figure.
            BTUh = Power * 3.413 * 1000000
            ' Example: 1 MW gives 3,413,000 / 2545 = 1,341.061 hp and 737,583.497 ft·lb/s.
            hph = BTUh / 2545
            ftlbs = hph * 550
            ' The watt figure comes straight from the typed MW. kW and MW below divide it back
            ' down.
            Wh = Power * 1000000
            kWh = Wh / 1000
            MWh = kWh / 1000
            TextBox459.Text = Format(BTUh, "##,##0.000")
            TextBox461.Text = Format(hph, "##,##0.000")
            TextBox460.Text = Format(ftlbs, "##,##0.000")
            TextBox458.Text = Format(Wh, "##,##0.000")
            TextBox457.Text = Format(kWh, "##,##0.000")
            TextBox456.Text = Format(MWh, "##,##0.000")
        End If


    End Sub

    ''' <summary>
    ''' Empties the power input and its six results. The chosen radio button stays as it is.
    ''' </summary>
    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        ' The input box is cleared first, then the six results in the order the power handler
        ' writes them.
        TextBox462.Text = ""
        TextBox459.Text = ""
        TextBox461.Text = ""
        TextBox460.Text = ""
        TextBox458.Text = ""
        TextBox457.Text = ""
        TextBox456.Text = ""
    End Sub

    ''' <summary>
    ''' Empties the energy input and its six results in the order the energy handler writes them.
    ''' The checked radio button is left alone.
    ''' </summary>
    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        TextBox455.Text = ""
        TextBox454.Text = ""
        TextBox453.Text = ""
        TextBox450.Text = ""
        TextBox452.Text = ""
        TextBox451.Text = ""
        TextBox449.Text = ""
    End Sub

    ''' <summary>
    ''' Empties the velocity input and its six results in the order the velocity handler writes
    ''' them. The checked radio button is left alone.
    ''' </summary>
    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        TextBox448.Text = ""
        TextBox447.Text = ""
        TextBox446.Text = ""
        TextBox443.Text = ""
        TextBox445.Text = ""
        TextBox444.Text = ""
        TextBox442.Text = ""
    End Sub


    ''' <summary>
    ''' Every branch first turns the input into pounds (1 lb = 16 oz = 453.59237 g) and derives the
    ''' other units from that.
    ''' </summary>
    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        '
        ' Weight Conversions
        '
        If Not IsNumeric(TextBox423.Text) Then
            ' Modal warning. The six weight result boxes keep their earlier contents.
            MessageBox.Show("Please enter a Weight value.", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox423.Focus()
            Exit Sub
        End If
        ' Parsed with the current culture's rules, the same as the IsNumeric check.
        Weight = CDbl(TextBox423.Text)
        '
        ' oz
        '
        If RadioButton85.Checked = True Then
            ' 16 oz per lb gives the pound pivot. Example: 32 oz gives 2 lb and 907.185 g.
            lbs = Weight / 16
            ' The ounce box is rebuilt from lbs, so it shows the typed value up to rounding.
            oz = lbs * 16
            g = lbs * 453.59237
            ' kg comes from grams, and the metric ton from kg, so all three metric outputs rest on
            ' the single 453.59237 factor.
            kg = g / 1000
            ' 2000 lb per US ton. Example: 2,000 lb gives 1 US ton, 907.185 kg and 0.907 metric
            ' ton.
            USton = lbs / 2000
            MetricTon = kg / 1000
            ' All branches write the same six boxes in the same order. The weight clear button
            ' empties them in that order.
            TextBox422.Text = Format(oz, "##,##0.000")
            TextBox421.Text = Format(lbs, "##,##0.000")
            TextBox418.Text = Format(USton, "##,##0.000")
            TextBox420.Text = Format(g, "##,##0.000")
            TextBox419.Text = Format(kg, "##,##0.000")
            TextBox417.Text = Format(MetricTon, "##,##0.000")
        End If
        '
        ' lb
        '
        If RadioButton84.Checked = True Then
            lbs = Weight
            oz = lbs * 16
            g = lbs * 453.59237
            kg = g / 1000
            USton = lbs / 2000
            MetricTon = kg / 1000
            TextBox422.Text = Format(oz, "##,##0.000")
            TextBox421.Text = Format(lbs, "##,##0.000")
            TextBox418.Text = Format(USton, "##,##0.000")
            TextBox420.Text = Format(g, "##,##0.000")
            TextBox419.Text = Format(kg, "##,##0.000")
            TextBox417.Text = Format(MetricTon, "##,##0.000")
        End If
        '
        ' g
        '
        If RadioButton83.Checked = True Then
            ' Grams divided by grams-per-pound give pounds. Example: 1,000 g gives 2.205 lb.
            lbs = Weight / 453.59237
            oz = lbs * 16
            g = lbs * 453.59237
            kg = g / 1000
            USton = lbs / 2000
            MetricTon = kg / 1000
            TextBox422.Text = Format(oz, "##,##0.000")
            TextBox421.Text = Format(lbs, "##,##0.000")
            TextBox418.Text = Format(USton, "##,##0.000")
            TextBox420.Text = Format(g, "##,##0.000")
            TextBox419.Text = Format(kg, "##,##0.000")
            TextBox417.Text = Format(MetricTon, "##,##0.000")
        End If
        '
        ' kg
        '
        If RadioButton82.Checked = True Then
            ' kg times 1000 gives grams, and then pounds. Example: 1 kg gives 2.205 lb and 35.274
            ' oz.
            lbs = Weight * 1000 / 453.59237
            oz = lbs * 16
            g = lbs * 453.59237
            kg = g / 1000
            USton = lbs / 2000
            MetricTon = kg / 1000
            TextBox422.Text = Format(oz, "##,##0.000")
            TextBox421.Text = Format(lbs, "##,##0.000")
            TextBox418.Text = Format(USton, "##,##0.000")
            TextBox420.Text = Format(g, "##,##0.000")
            TextBox419.Text = Format(kg, "##,##0.000")
            TextBox417.Text = Format(MetricTon, "##,##0.000")
        End If
        '
        ' US ton
        '
        If RadioButton81.Checked = True Then
            ' Example: 1 US ton gives 2,000 lb, 32,000 oz and 907.185 kg.
            lbs = Weight * 2000
            oz = lbs * 16
            g = lbs * 453.59237
            kg = g / 1000
            USton = lbs / 2000
            MetricTon = kg / 1000
            TextBox422.Text = Format(oz, "##,##0.000")
            TextBox421.Text = Format(lbs, "##,##0.000")
            TextBox418.Text = Format(USton, "##,##0.000")
            TextBox420.Text = Format(g, "##,##0.000")
            TextBox419.Text = Format(kg, "##,##0.000")
            TextBox417.Text = Format(MetricTon, "##,##0.000")
        End If
        '
        ' metric ton
        '
        If RadioButton80.Checked = True Then
            ' One metric ton is 1,000,000 g. Example: 1 metric ton gives 2,204.623 lb and 1.102 US
            ' tons.
            lbs = Weight * 1000000 / 453.59237
            oz = lbs * 16
            g = lbs * 453.59237
            kg = g / 1000
            USton = lbs / 2000
            MetricTon = kg / 1000
            TextBox422.Text = Format(oz, "##,##0.000")
            TextBox421.Text = Format(lbs, "##,##0.000")
            TextBox418.Text = Format(USton, "##,##0.000")
            TextBox420.Text = Format(g, "##,##0.000")
            TextBox419.Text = Format(kg, "##,##0.000")
            TextBox417.Text = Format(MetricTon, "##,##0.000")
        End If


    End Sub

    ''' <summary>
    ''' Every branch first turns the input into feet (1 ft = 12 in = 0.3048 m) and derives the other
    ''' units from that.
    ''' </summary>
    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        '
        ' Length Conversions
        '
        If Not IsNumeric(TextBox430.Text) Then
            ' Modal warning. The eight length result boxes keep their earlier contents.
            MessageBox.Show("Please enter a Length value.", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox430.Focus()
            Exit Sub
        End If
        ' Parsed with the current culture's rules, the same as the IsNumeric check.
        Length = CDbl(TextBox430.Text)
        '
        ' inch
        '
        If RadioButton91.Checked = True Then
            ' 12 in per ft gives the foot pivot. Example: 36 in gives 3 ft, 1 yd and 0.914 m.
            ft = Length / 12
            inch = ft * 12
            yd = ft / 3
            ' 5280 ft per mile. Short lengths round to 0.000 miles in the display. For example, 1
            ' ft is about 0.00019 mile.
            mile = ft / 5280
            ' 0.3048 m per ft is the only bridge to the metric side. mm, cm and km all scale from
            ' meter.
            meter = ft * 0.3048
            mm = meter * 1000
            cm = meter * 100
            km = meter / 1000
            ' All branches write the same eight boxes in the same order. The length clear button
            ' empties them in that order.
            TextBox429.Text = Format(inch, "##,##0.000")
            TextBox428.Text = Format(ft, "##,##0.000")
            TextBox425.Text = Format(yd, "##,##0.000")
            TextBox432.Text = Format(mile, "##,##0.000")
            TextBox427.Text = Format(mm, "##,##0.000")
            TextBox426.Text = Format(cm, "##,##0.000")
            TextBox424.Text = Format(meter, "##,##0.000")
            TextBox431.Text = Format(km, "##,##0.000")
        End If
        '
        ' foot
        '
        If RadioButton90.Checked = True Then
            ft = Length
            inch = ft * 12
            yd = ft / 3
            mile = ft / 5280
            meter = ft * 0.3048
            mm = meter * 1000
            cm = meter * 100
            km = meter / 1000
            TextBox429.Text = Format(inch, "##,##0.000")
            TextBox428.Text = Format(ft, "##,##0.000")
            TextBox425.Text = Format(yd, "##,##0.000")
            TextBox432.Text = Format(mile, "##,##0.000")
            TextBox427.Text = Format(mm, "##,##0.000")
            TextBox426.Text = Format(cm, "##,##0.000")
            TextBox424.Text = Format(meter, "##,##0.000")
            TextBox431.Text = Format(km, "##,##0.000")
        End If
        '
        ' yard
        '
        If RadioButton89.Checked = True Then
            ' 3 ft per yard. Example: 1 yd gives 36 in and 0.914 m.
            ft = Length * 3
            inch = ft * 12
            yd = ft / 3
            mile = ft / 5280
            meter = ft * 0.3048
            mm = meter * 1000
            cm = meter * 100
            km = meter / 1000
            TextBox429.Text = Format(inch, "##,##0.000")
            TextBox428.Text = Format(ft, "##,##0.000")
            TextBox425.Text = Format(yd, "##,##0.000")
            TextBox432.Text = Format(mile, "##,##0.000")
            TextBox427.Text = Format(mm, "##,##0.000")
            TextBox426.Text = Format(cm, "##,##0.000")
            TextBox424.Text = Format(meter, "##,##0.000")
            TextBox431.Text = Format(km, "##,##0.000")
        End If
        '
        ' mile
        '
        If RadioButton88.Checked = True Then
            ' Example: 1 mile gives 5,280 ft, 1,760 yd, 1,609.344 m and 1.609 km.
            ft = Length * 5280
            inch = ft * 12
            yd = ft / 3
            mile = ft / 5280
            meter = ft * 0.3048
            mm = meter * 1000
            cm = meter * 100
            km = meter / 1000
            TextBox429.Text = Format(inch, "##,##0.000")
            TextBox428.Text = Format(ft, "##,##0.000")
            TextBox425.Text = Format(yd, "##,##0.000")
            TextBox432.Text = Format(mile, "##,##0.000")
            TextBox427.Text = Format(mm, "##,##0.000")
            TextBox426.Text = Format(cm, "##,##0.000")
            TextBox424.Text = Format(meter, "##,##0.000")
            TextBox431.Text = Format(km, "##,##0.000")
        End If
        '
        ' millimeter
        '
        If RadioButton87.Checked = True Then
            ' Dividing by 1000 gives metres, and dividing by 0.3048 gives feet. Example: 1,000 mm
            ' gives 3.281 ft.
            ft = Length / 1000 / 0.3048
            inch = ft * 12
            yd = ft / 3
            mile = ft / 5280
            meter = ft * 0.3048
            mm = meter * 1000
            cm = meter * 100
            km = meter / 1000
            TextBox429.Text = Format(inch, "##,##0.000")
            TextBox428.Text = Format(ft, "##,##0.000")
            TextBox425.Text = Format(yd, "##,##0.000")
            TextBox432.Text = Format(mile, "##,##0.000")
            TextBox427.Text = Format(mm, "##,##0.000")
            TextBox426.Text = Format(cm, "##,##0.000")
            TextBox424.Text = Format(meter, "##,##0.000")
            TextBox431.Text = Format(km, "##,##0.000")
        End If
        '
        ' centimeter
        '
        If RadioButton86.Checked = True Then
            ' Dividing by 100 gives metres, then feet. Example: 30.48 cm gives 1 ft.
            ft = Length / 100 / 0.3048
            inch = ft * 12
            yd = ft / 3
            mile = ft / 5280
            meter = ft * 0.3048
            mm = meter * 1000
            cm = meter * 100
            km = meter / 1000
            TextBox429.Text = Format(inch, "##,##0.000")
            TextBox428.Text = Format(ft, "##,##0.000")
            TextBox425.Text = Format(yd, "##,##0.000")
            TextBox432.Text = Format(mile, "##,##0.000")
            TextBox427.Text = Format(mm, "##,##0.000")
            TextBox426.Text = Format(cm, "##,##0.000")
            TextBox424.Text = Format(meter, "##,##0.000")
            TextBox431.Text = Format(km, "##,##0.000")
        End If
        '
        ' meter
        '
        If RadioButton93.Checked = True Then
            ' Example: 1 m gives 3.281 ft and 39.370 in.
            ft = Length / 0.3048
            inch = ft * 12
            yd = ft / 3
            mile = ft / 5280
            ' meter is rebuilt from ft, so it shows the typed value up to rounding.
            meter = ft * 0.3048
            mm = meter * 1000
            cm = meter * 100
            km = meter / 1000
            TextBox429.Text = Format(inch, "##,##0.000")
            TextBox428.Text = Format(ft, "##,##0.000")
            TextBox425.Text = Format(yd, "##,##0.000")
            TextBox432.Text = Format(mile, "##,##0.000")
            TextBox427.Text = Format(mm, "##,##0.000")
            TextBox426.Text = Format(cm, "##,##0.000")
            TextBox424.Text = Format(meter, "##,##0.000")
            TextBox431.Text = Format(km, "##,##0.000")
        End If
        '
        ' kilometer
        '
        If RadioButton92.Checked = True Then
            ' Example: 1 km gives 3,280.840 ft and 0.621 mile.
            ft = Length * 1000 / 0.3048
            inch = ft * 12
            yd = ft / 3
            mile = ft / 5280
            meter = ft * 0.3048
            mm = meter * 1000
            cm = meter * 100
            km = meter / 1000
            TextBox429.Text = Format(inch, "##,##0.000")
            TextBox428.Text = Format(ft, "##,##0.000")
            TextBox425.Text = Format(yd, "##,##0.000")
            TextBox432.Text = Format(mile, "##,##0.000")
            TextBox427.Text = Format(mm, "##,##0.000")
            TextBox426.Text = Format(cm, "##,##0.000")
            TextBox424.Text = Format(meter, "##,##0.000")
            TextBox431.Text = Format(km, "##,##0.000")
        End If


    End Sub

    ''' <summary>
    ''' Every branch first turns the input into square feet (1 acre = 43,560 ft2, 1 mi2 = 640 acres)
    ''' and derives the other units from that.
    ''' </summary>
    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        '
        ' Area Conversions
        '
        If Not IsNumeric(TextBox441.Text) Then
            ' Modal warning. The eight area result boxes keep their earlier contents.
            MessageBox.Show("Please enter an Area value.", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox441.Focus()
            Exit Sub
        End If
        ' Parsed with the current culture's rules, the same as the IsNumeric check.
        Area = CDbl(TextBox441.Text)
        '
        ' sq inch
        '
        If RadioButton101.Checked = True Then
            ' 144 in² per ft² gives the square-foot pivot. Example: 288 in² gives 2 ft².
            sqft = Area / 144
            sqin = sqft * 144
            acre = sqft / 43560
            sqmi = acre / 640
            ' 0.3048 squared is 0.09290304 m² per ft², the only bridge to the metric side.
            sqm = sqft * (0.3048 * 0.3048)
            ' cm², hectare and km² all scale from m² by 10,000, 1/10,000 and 1/1,000,000.
            sqcm = sqm * 10000
            ha = sqm / 10000
            sqkm = sqm / 1000000
            ' All branches write the same eight boxes in the same order. The area clear button
            ' empties them in that order.
            TextBox440.Text = Format(sqin, "##,##0.000")
            TextBox439.Text = Format(sqft, "##,##0.000")
            TextBox436.Text = Format(acre, "##,##0.000")
            TextBox434.Text = Format(sqmi, "##,##0.000")
            TextBox438.Text = Format(sqcm, "##,##0.000")
            TextBox437.Text = Format(sqm, "##,##0.000")
            TextBox435.Text = Format(ha, "##,##0.000")
            TextBox433.Text = Format(sqkm, "##,##0.000")
        End If
        '
        ' sq foot
        '
        If RadioButton100.Checked = True Then
            sqft = Area
            sqin = sqft * 144
            acre = sqft / 43560
            sqmi = acre / 640
            sqm = sqft * (0.3048 * 0.3048)
            sqcm = sqm * 10000
            ha = sqm / 10000
            sqkm = sqm / 1000000
            TextBox440.Text = Format(sqin, "##,##0.000")
            TextBox439.Text = Format(sqft, "##,##0.000")
            TextBox436.Text = Format(acre, "##,##0.000")
            TextBox434.Text = Format(sqmi, "##,##0.000")
            TextBox438.Text = Format(sqcm, "##,##0.000")
            TextBox437.Text = Format(sqm, "##,##0.000")
            TextBox435.Text = Format(ha, "##,##0.000")
            TextBox433.Text = Format(sqkm, "##,##0.000")
        End If
        '
        ' acre
        '
        If RadioButton99.Checked = True Then
            ' Example: 1 acre gives 43,560 ft², 4,046.856 m² and 0.405 ha.
            sqft = Area * 43560
            sqin = sqft * 144
            acre = sqft / 43560
            sqmi = acre / 640
            sqm = sqft * (0.3048 * 0.3048)
            sqcm = sqm * 10000
            ha = sqm / 10000
            sqkm = sqm / 1000000
            TextBox440.Text = Format(sqin, "##,##0.000")
            TextBox439.Text = Format(sqft, "##,##0.000")
            TextBox436.Text = Format(acre, "##,##0.000")
            TextBox434.Text = Format(sqmi, "##,##0.000")
            TextBox438.Text = Format(sqcm, "##,##0.000")
            TextBox437.Text = Format(sqm, "##,##0.000")
            TextBox435.Text = Format(ha, "##,##0.000")
            TextBox433.Text = Format(sqkm, "##,##0.000")
        End If
        '
        ' sq mile
        '
        If RadioButton98.Checked = True Then
            ' 640 acres times 43,560 ft² gives 27,878,400 ft² per square mile. Example: 1 mi²
            ' gives 2.590 km².
            sqft = Area * 640 * 43560
            sqin = sqft * 144
            acre = sqft / 43560
            sqmi = acre / 640
            sqm = sqft * (0.3048 * 0.3048)
            sqcm = sqm * 10000
            ha = sqm / 10000
            sqkm = sqm / 1000000
            TextBox440.Text = Format(sqin, "##,##0.000")
            TextBox439.Text = Format(sqft, "##,##0.000")
            TextBox436.Text = Format(acre, "##,##0.000")
            TextBox434.Text = Format(sqmi, "##,##0.000")
            TextBox438.Text = Format(sqcm, "##,##0.000")
            TextBox437.Text = Format(sqm, "##,##0.000")
            TextBox435.Text = Format(ha, "##,##0.000")
            TextBox433.Text = Format(sqkm, "##,##0.000")
        End If
        '
        ' sq centimeter
        '
        If RadioButton97.Checked = True Then
            ' Dividing by 10,000 gives m², and dividing by 0.09290304 gives ft². Example: 929.0304
            ' cm² gives 1 ft².
            sqft = Area / 10000 / (0.3048 * 0.3048)
            sqin = sqft * 144
            acre = sqft / 43560
            sqmi = acre / 640
            sqm = sqft * (0.3048 * 0.3048)
            sqcm = sqm * 10000
            ha = sqm / 10000
            sqkm = sqm / 1000000
            TextBox440.Text = Format(sqin, "##,##0.000")
            TextBox439.Text = Format(sqft, "##,##0.000")
            TextBox436.Text = Format(acre, "##,##0.000")
            TextBox434.Text = Format(sqmi, "##,##0.000")
            TextBox438.Text = Format(sqcm, "##,##0.000")
            TextBox437.Text = Format(sqm, "##,##0.000")
            TextBox435.Text = Format(ha, "##,##0.000")
            TextBox433.Text = Format(sqkm, "##,##0.000")
        End If
        '
        ' sq meter
        '
        If RadioButton96.Checked = True Then
            ' Example: 1 m² gives 10.764 ft² and 1,550.003 in².
            sqft = Area / (0.3048 * 0.3048)
            sqin = sqft * 144
            acre = sqft / 43560
            sqmi = acre / 640
            sqm = sqft * (0.3048 * 0.3048)
            sqcm = sqm * 10000
            ha = sqm / 10000
            sqkm = sqm / 1000000
            TextBox440.Text = Format(sqin, "##,##0.000")
            TextBox439.Text = Format(sqft, "##,##0.000")
            TextBox436.Text = Format(acre, "##,##0.000")
            TextBox434.Text = Format(sqmi, "##,##0.000")
            TextBox438.Text = Format(sqcm, "##,##0.000")
            TextBox437.Text = Format(sqm, "##,##0.000")
            TextBox435.Text = Format(ha, "##,##0.000")
            TextBox433.Text = Format(sqkm, "##,##0.000")
        End If
        '
        ' hectare
        '
        If RadioButton95.Checked = True Then
            ' One hectare is 10,000 m². Example: 1 ha gives 107,639.104 ft² and 2.471 acres.
            sqft = Area * 10000 / (0.3048 * 0.3048)
            sqin = sqft * 144
            acre = sqft / 43560
            sqmi = acre / 640
            sqm = sqft * (0.3048 * 0.3048)
            sqcm = sqm * 10000
            ha = sqm / 10000
            sqkm = sqm / 1000000
            TextBox440.Text = Format(sqin, "##,##0.000")
            TextBox439.Text = Format(sqft, "##,##0.000")
            TextBox436.Text = Format(acre, "##,##0.000")
            TextBox434.Text = Format(sqmi, "##,##0.000")
            TextBox438.Text = Format(sqcm, "##,##0.000")
            TextBox437.Text = Format(sqm, "##,##0.000")
            TextBox435.Text = Format(ha, "##,##0.000")
            TextBox433.Text = Format(sqkm, "##,##0.000")
        End If
        '
        ' sq kilometer
        '
        If RadioButton94.Checked = True Then
            ' One km² is 1,000,000 m². Example: 1 km² gives 247.105 acres and 0.386 mi².
            sqft = Area * 1000000 / (0.3048 * 0.3048)
            sqin = sqft * 144
            acre = sqft / 43560
            sqmi = acre / 640
            sqm = sqft * (0.3048 * 0.3048)
            sqcm = sqm * 10000
            ha = sqm / 10000
            sqkm = sqm / 1000000
            TextBox440.Text = Format(sqin, "##,##0.000")
            TextBox439.Text = Format(sqft, "##,##0.000")
            TextBox436.Text = Format(acre, "##,##0.000")
            TextBox434.Text = Format(sqmi, "##,##0.000")
            TextBox438.Text = Format(sqcm, "##,##0.000")
            TextBox437.Text = Format(sqm, "##,##0.000")
            TextBox435.Text = Format(ha, "##,##0.000")
            TextBox433.Text = Format(sqkm, "##,##0.000")
        End If


    End Sub

    ''' <summary>
    ''' Empties the area input and its eight results.
    ''' </summary>
    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        ' The input box is cleared first, then the eight results in the order the area handler
        ' writes them.
        TextBox441.Text = ""
        TextBox440.Text = ""
        TextBox439.Text = ""
        TextBox436.Text = ""
        TextBox434.Text = ""
        TextBox438.Text = ""
        TextBox437.Text = ""
        TextBox435.Text = ""
        TextBox433.Text = ""
    End Sub


    ''' <summary>
    ''' Empties the length input and its eight results in the order the length handler writes them.
    ''' The checked radio button is left alone.
    ''' </summary>
    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        TextBox430.Text = ""
        TextBox429.Text = ""
        TextBox428.Text = ""
        TextBox425.Text = ""
        TextBox432.Text = ""
        TextBox427.Text = ""
        TextBox426.Text = ""
        TextBox424.Text = ""
        TextBox431.Text = ""
    End Sub

    ''' <summary>
    ''' Empties the weight input and its six results in the order the weight handler writes them.
    ''' The checked radio button is left alone.
    ''' </summary>
    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        TextBox423.Text = ""
        TextBox422.Text = ""
        TextBox421.Text = ""
        TextBox418.Text = ""
        TextBox420.Text = ""
        TextBox419.Text = ""
        TextBox417.Text = ""
    End Sub

    ''' <summary>
    ''' Empties seven text boxes. No radio button is touched.
    ''' </summary>
    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        TextBox416.Text = ""
        TextBox415.Text = ""
        TextBox414.Text = ""
        TextBox284.Text = ""
        TextBox413.Text = ""
        TextBox412.Text = ""
        TextBox283.Text = ""
    End Sub

    ''' <summary>
    ''' Empties five text boxes. No radio button is touched.
    ''' </summary>
    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        TextBox411.Text = ""
        TextBox410.Text = ""
        TextBox409.Text = ""
        TextBox286.Text = ""
        TextBox285.Text = ""
    End Sub

    ''' <summary>
    ''' Empties seven text boxes. No radio button is touched.
    ''' </summary>
    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        TextBox277.Text = ""
        TextBox276.Text = ""
        TextBox278.Text = ""
        TextBox281.Text = ""
        TextBox279.Text = ""
        TextBox280.Text = ""
        TextBox282.Text = ""
    End Sub

    ''' <summary>
    ''' Density converter. It fills lbin3, lbft3, lbgal, gcm3, kgm3 and kgL from whichever unit is
    ''' checked and writes them to six boxes. There is no single pivot. Each branch reaches the
    ''' imperial side and the g/cm³ value from the input with its own factors, such as 0.002205 lb
    ''' per g, 16.38706, 28316.8 and 3785 cm³, 2.205 lb per kg and 39.37 in per metre. So the same
    ''' density typed in different units can differ slightly in the lower decimals.
    ''' </summary>
    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        '
        ' Density Conversions
        '
        If Not IsNumeric(TextBox126.Text) Then
            ' Modal warning. The six density result boxes keep their earlier contents.
            MessageBox.Show("Please enter a Density value.", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox126.Focus()
            Exit Sub
        End If
        ' Parsed with the current culture's rules, the same as the IsNumeric check.
        Density = CDbl(TextBox126.Text)
        '
        '
        ' lb/in^3 
        '
        If RadioButton121.Checked = True Then
            ' lb/in³ is the base here. 1728 in³ per ft³ and 0.1337 ft³ per gallon apply. 0.002205
            ' lb per gram and 16.38706 cm³ per in³ give g/cm³. Example: 1 lb/in³ gives 1,728
            ' lb/ft³, 231.034 lb/gal and 27.675 g/cm³.
            lbin3 = Density
            lbft3 = lbin3 * (12 * 12 * 12)
            lbgal = lbft3 * 0.1337
            gcm3 = Density / 0.002205 / 16.38706
            ' Dividing by 1000 then multiplying by 1,000,000 is a net factor of 1000. kg/L then
            ' equals g/cm³ in value.
            kgm3 = gcm3 / 1000 * 1000000
            ' kg/L is kg/m³ divided by 1000. Example: 1,000 kg/m³ gives 1 kg/L.
            kgL = kgm3 / 1000
            ' All branches write the same six boxes in the same order. The density clear button
            ' empties them in that order.
            TextBox79.Text = Format(lbin3, "##,##0.000")
            TextBox125.Text = Format(lbft3, "##,##0.000")
            TextBox80.Text = Format(lbgal, "##,##0.000")
            TextBox78.Text = Format(gcm3, "##,##0.000")
            TextBox77.Text = Format(kgm3, "##,##0.000")
            TextBox76.Text = Format(kgL, "##,##0.000")
        End If
        '
        ' lb/ft^3 Conversions
        '
        If RadioButton120.Checked = True Then
            ' lbft3 is recomputed from lbin3, so it shows the input after one divide and multiply
            ' by 1728. g/cm³ uses 28316.8 cm³ per ft³.
            lbin3 = Density / (12 * 12 * 12)
            lbft3 = lbin3 * (12 * 12 * 12)
            ' lb/gal is taken from lb/ft³ times 0.1337 ft³ per gallon. Example: 62.4 lb/ft³ gives
            ' 8.343 lb/gal and 0.999 g/cm³.
            lbgal = lbft3 * 0.1337
            gcm3 = Density / 0.002205 / 28316.8
            kgm3 = gcm3 / 1000 * 1000000
            kgL = kgm3 / 1000
            TextBox79.Text = Format(lbin3, "##,##0.000")
            TextBox125.Text = Format(lbft3, "##,##0.000")
            TextBox80.Text = Format(lbgal, "##,##0.000")
            TextBox78.Text = Format(gcm3, "##,##0.000")
            TextBox77.Text = Format(kgm3, "##,##0.000")
            TextBox76.Text = Format(kgL, "##,##0.000")
        End If
        '
        ' lb/gal Conversions
        '
        If RadioButton123.Checked = True Then
            ' 231 in³ and 3785 cm³ per gallon. Example: 1 lb/gal gives 0.004 lb/in³ and 0.120
            ' g/cm³.
            lbin3 = Density / 231
            ' lb/ft³ follows from lb/in³ times 1728. Example: 1 lb/gal gives 1728 / 231 = 7.481
            ' lb/ft³.
            lbft3 = lbin3 * (12 * 12 * 12)
            ' The typed value is shown as lb/gal directly, not rebuilt through 0.1337.
            lbgal = Density
            gcm3 = Density / 0.002205 / 3785
            kgm3 = gcm3 / 1000 * 1000000
            kgL = kgm3 / 1000
            TextBox79.Text = Format(lbin3, "##,##0.000")
            TextBox125.Text = Format(lbft3, "##,##0.000")
            TextBox80.Text = Format(lbgal, "##,##0.000")
            TextBox78.Text = Format(gcm3, "##,##0.000")
            TextBox77.Text = Format(kgm3, "##,##0.000")
            TextBox76.Text = Format(kgL, "##,##0.000")
        End If
        '
        ' g/cm3 Conversions
        '
        '
        If RadioButton124.Checked = True Then
            ' The reverse of the lb/in³ branch. Example: 1 g/cm³ gives 0.036 lb/in³, 62.439 lb/ft³
            ' and 8.348 lb/gal.
            lbin3 = Density * 0.002205 * 16.38706
            lbft3 = lbin3 * (12 * 12 * 12)
            lbgal = lbft3 * 0.1337
            gcm3 = Density
            ' Net factor of 1000. Example: 1 g/cm³ gives 1,000 kg/m³ and then 1 kg/L.
            kgm3 = gcm3 / 1000 * 1000000
            kgL = kgm3 / 1000
            TextBox79.Text = Format(lbin3, "##,##0.000")
            TextBox125.Text = Format(lbft3, "##,##0.000")
            TextBox80.Text = Format(lbgal, "##,##0.000")
            TextBox78.Text = Format(gcm3, "##,##0.000")
            TextBox77.Text = Format(kgm3, "##,##0.000")
            TextBox76.Text = Format(kgL, "##,##0.000")
        End If
        ' 
        ' kg/m3
        '
        If RadioButton125.Checked = True Then
            ' 39.37 in per metre and 2.205 lb per kg apply. Example: 1,000 kg/m³ gives 0.036
            ' lb/in³ and 62.440 lb/ft³.
            lbin3 = Density * 2.205 * ((1 / 39.37) * (1 / 39.37) * (1 / 39.37))
            lbft3 = lbin3 * (12 * 12 * 12)
            lbgal = lbft3 * 0.1337
            ' Multiplying by 1000 and then by 1/1,000,000 divides by 1000. Example: 1,000 kg/m³
            ' gives 1 g/cm³.
            gcm3 = Density * 1000 * (1 / 1000000)
            ' This undoes the line above, so the kg/m³ box shows the typed value up to rounding.
            kgm3 = gcm3 / 1000 * 1000000
            kgL = kgm3 / 1000
            TextBox79.Text = Format(lbin3, "##,##0.000")
            TextBox125.Text = Format(lbft3, "##,##0.000")
            TextBox80.Text = Format(lbgal, "##,##0.000")
            TextBox78.Text = Format(gcm3, "##,##0.000")
            TextBox77.Text = Format(kgm3, "##,##0.000")
            TextBox76.Text = Format(kgL, "##,##0.000")
        End If
        '
        ' kg/L Conversions
        '
        If RadioButton122.Checked = True Then
            ' kg/L is 1,000 times kg/m³, hence the extra factor of 1000 in the bracket.
            lbin3 = Density * 2.205 * ((1 / 39.37) * (1 / 39.37) * (1 / 39.37) * 1000)
            ' lb/ft³ and lb/gal follow from lb/in³ as in the other branches. Example: 1 kg/L gives
            ' about 0.036 lb/in³.
            lbft3 = lbin3 * (12 * 12 * 12)
            lbgal = lbft3 * 0.1337
            ' Multiplying and dividing by 1000 leaves the value unchanged, since kg/L and g/cm³
            ' are equal in value.
            gcm3 = Density * 1000 / 1000
            ' Example: 1 kg/L gives 1 g/cm³, then 1,000 kg/m³, then back to 1 kg/L.
            kgm3 = gcm3 / 1000 * 1000000
            kgL = kgm3 / 1000
            TextBox79.Text = Format(lbin3, "##,##0.000")
            TextBox125.Text = Format(lbft3, "##,##0.000")
            TextBox80.Text = Format(lbgal, "##,##0.000")
            TextBox78.Text = Format(gcm3, "##,##0.000")
            TextBox77.Text = Format(kgm3, "##,##0.000")
            TextBox76.Text = Format(kgL, "##,##0.000")
        End If

    End Sub

    ''' <summary>
    ''' Empties the density input and its six results in the order the density handler writes them.
    ''' The checked radio button is left alone.
    ''' </summary>
    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        TextBox126.Text = ""
        TextBox79.Text = ""
        TextBox125.Text = ""
        TextBox80.Text = ""
        TextBox78.Text = ""
        TextBox77.Text = ""
        TextBox76.Text = ""
    End Sub
End Class
