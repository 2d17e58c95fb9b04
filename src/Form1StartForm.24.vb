' Runs the calculators on one tab of the start form: a daily evaporation and vent-loss estimate
' for a liquefied-gas storage tank, converters for pressure, temperature and volume units, and two
' buttons that fill a tank reference table in US or SI units. Each calculate button checks its
' input box with IsNumeric and leaves early with a warning if the check fails. Otherwise the text
' is converted to Double by implicit conversion into a class field. Then every checked unit radio
' button runs its own branch and writes formatted results to a fixed set of output boxes. The tank
' capacities used by the vent-loss estimate are the same figures the reference-table buttons
' display.
Imports System
Imports System.Data.OleDb
Imports System.Math
Imports System.Windows.Forms

Imports System.Drawing.Printing
Imports PS = System.Drawing.Printing
Imports PV = System.Windows.Forms
Imports System.Security.Permissions
Imports Microsoft.Win32

Partial Public Class Form1StartForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' These results are class-level fields, not locals, so they keep their values between clicks.
    ''' If no radio button in a group is checked, the handler reuses the last click's values; before
    ''' any click they are zero.
    ''' </summary>
    Dim Bar As Double
    Dim cc As Double
    Dim Celsius As Double
    Dim DailyUse As Double
    Dim EvapGals As Double
    Dim EvapLiters As Double
    Dim EvapNm3 As Double
    Dim EvapRate As Double
    Dim EvapSCF As Double
    Dim Fahren As Double
    Dim ft3 As Double
    ''' <summary>
    ''' Holds 1 to 9 for the checked gas. Button38_Click uses it only to choose the name shown in
    ''' TextBox371.
    ''' </summary>
    Dim GasChoice As Integer
    Dim in3 As Double
    Dim InchesH2O As Double
    Dim Kelvin As Double
    Dim kPa As Double
    Dim L As Double
    Dim LiqGal As Double
    Dim LiqLit As Double
    Dim m3 As Double
    Dim MPa As Double
    Dim Pressure As Double
    Dim PSI As Double
    Dim Rankine As Double
    Dim TankFlow As Double
    Dim Temperature As Double
    Dim Torr As Double
    Dim VentLoss As Double
    Dim Vol As Double

    ''' <summary>
    ''' Estimates how much of a tank's daily evaporation the hourly withdrawal uses up. Evaporation
    ''' is capacity times percent per day times a per-gas factor. Daily use is the hourly flow times
    ''' 24. The excess is reported as vented gas, and a shortfall is reported as spare draw.
    ''' </summary>
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click

        ' Both inputs are checked before any field changes, so a rejected click leaves the
        ' previous results on screen.
        If Not IsNumeric(TextBox361.Text) Then
            MessageBox.Show("Please enter an Average Hourly Flow Rate", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox361.Focus()
            Exit Sub
        End If
        If Not IsNumeric(TextBox362.Text) Then
            MessageBox.Show("Please enter an Evaporation Rate", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox362.Focus()
            Exit Sub
        End If
        ' This relies on implicit string-to-Double conversion, which is only reached after
        ' IsNumeric accepts the text. The value is a percent, and it is divided by 100 below.
        EvapRate = TextBox362.Text
        ' Each tank-size button sets a matching gallon and litre capacity. These are the same
        ' pairs the reference table shows, for example 300 gal and 1,135 L. Each If is separate,
        ' so if several were checked the last one in this order would win.
        If RadioButton50.Checked = True Then
            LiqGal = 45
            LiqLit = 170
        End If

        If RadioButton49.Checked = True Then
            LiqGal = 300
            LiqLit = 1135
        End If
        If RadioButton48.Checked = True Then
            LiqGal = 500
            LiqLit = 1890
        End If
        If RadioButton47.Checked = True Then
            LiqGal = 900
            LiqLit = 3405
        End If

        If RadioButton46.Checked = True Then
            LiqGal = 1500
            LiqLit = 5680
        End If

        If RadioButton45.Checked = True Then
            LiqGal = 3000
            LiqLit = 11355
        End If
        If RadioButton44.Checked = True Then
            LiqGal = 6000
            LiqLit = 22710
        End If
        If RadioButton43.Checked = True Then
            LiqGal = 9000
            LiqLit = 34065
        End If
        If RadioButton42.Checked = True Then
            LiqGal = 11000
            LiqLit = 41635
        End If
        If RadioButton41.Checked = True Then
            LiqGal = 13000
            LiqLit = 49205
        End If
        If RadioButton40.Checked = True Then
            LiqGal = 18000
            LiqLit = 68130
        End If

        ' The hourly flow is in whichever unit the SCF/Nm3 buttons below choose. The numeric check
        ' above covers this box as well.
        TankFlow = TextBox361.Text

        ' For example, a 3,000 gal (11,355 L) tank at 0.3 %/day gives 9 gal and 34.065 L
        ' evaporated per day.
        EvapGals = LiqGal * (EvapRate / 100)
        EvapLiters = LiqLit * (EvapRate / 100)

        ' Each gas multiplies evaporated gallons by its own SCF factor and evaporated litres by
        ' its own Nm3 factor. For Oxygen, 9 gal × 115.1 = 1,035.9 SCF/day, and 34.065 L × 0.7995 ≈
        ' 27.2 Nm3/day.
        If RadioButton53.Checked = True Then
            GasChoice = 1 ' Oxygen
            EvapSCF = EvapGals * 115.1
            EvapNm3 = EvapLiters * 0.7995
        End If
        If RadioButton54.Checked = True Then
            GasChoice = 2
            EvapSCF = EvapGals * 93.11
            EvapNm3 = EvapLiters * 0.6464
        End If
        If RadioButton55.Checked = True Then
            GasChoice = 3
            EvapSCF = EvapGals * 112.5
            EvapNm3 = EvapLiters * 0.7812
        End If
        If RadioButton56.Checked = True Then
            GasChoice = 4
            EvapSCF = EvapGals * 113.41
            EvapNm3 = EvapLiters * 0.7881
        End If
        If RadioButton57.Checked = True Then
            GasChoice = 5
            EvapSCF = EvapGals * 100.8
            EvapNm3 = EvapLiters * 0.6998
        End If
        If RadioButton58.Checked = True Then
            GasChoice = 6
            EvapSCF = EvapGals * 74.04
            EvapNm3 = EvapLiters * 0.5134
        End If

        If RadioButton59.Checked = True Then
            GasChoice = 7
            EvapSCF = EvapGals * 85.42
            EvapNm3 = EvapLiters * 0.595
        End If
        ' For the last two gas choices the evaporation is set to zero. Vent loss then equals minus
        ' the daily use, so these gases always report no vent losses.
        If RadioButton60.Checked = True Then
            GasChoice = 8
            EvapSCF = 0
            EvapNm3 = 0
        End If
        If RadioButton61.Checked = True Then
            GasChoice = 9
            EvapSCF = 0
            EvapNm3 = 0
        End If
        ' The name is chosen from GasChoice after the factor step. If no gas button is checked,
        ' the previous name and evaporation figures remain.
        If GasChoice = 1 Then
            TextBox371.Text = "Oxygen"
        End If
        If GasChoice = 2 Then
            TextBox371.Text = "Nitrogen"
        End If
        If GasChoice = 3 Then
            TextBox371.Text = "Argon"
        End If
        If GasChoice = 4 Then
            TextBox371.Text = "Hydrogen"
        End If
        If GasChoice = 5 Then
            TextBox371.Text = "Helium"
        End If
        If GasChoice = 6 Then
            TextBox371.Text = "Carbon Dioxide"
        End If
        If GasChoice = 7 Then
            TextBox371.Text = "Methane"
        End If
        If GasChoice = 8 Then
            TextBox371.Text = "Propane"
        End If
        If GasChoice = 9 Then
            TextBox371.Text = "Ammonia"
        End If
        ' SCF branch. Example: Oxygen at 1,035.9 SCF/day with 50 SCF/h gives daily use 1,200 and
        ' VentLoss -164.1, so there are no losses and 164 SCF/day of spare draw. With 40 SCF/h,
        ' daily use is 960 and VentLoss is 75.9, shown as 76/day, 2,277/month and 27,704/year.
        If RadioButton51.Checked = True Then

            ' A positive VentLoss means evaporation exceeds withdrawal and the surplus must vent.
            ' Zero or negative means the flow consumes all boil-off, so zero counts as the no-loss
            ' case.
            VentLoss = EvapSCF - TankFlow * 24
            DailyUse = TankFlow * 24
            TextBox364.Text = Format(DailyUse, "##,##0") & " SCF/day"
            TextBox365.Text = Format(EvapSCF, "##,##0") & " SCF/day"
            ' Each output box is written by a pair of complementary conditions, so exactly one
            ' message lands in each box. The format "##,##0" rounds to whole units with thousands
            ' separators.
            If VentLoss <= 0 Then TextBox372.Text = "Functions Without Vent Losses"
            If VentLoss > 0 Then TextBox372.Text = "Caution: Has Vent Losses"
            If VentLoss <= 0 Then TextBox366.Text = "No Vent Losses"
            If VentLoss > 0 Then TextBox366.Text = Format(VentLoss, "##,##0") & " SCF/day Vented"
            If VentLoss <= 0 Then TextBox367.Text = "No Vent Losses"
            If VentLoss > 0 Then TextBox367.Text = Format(VentLoss * 30, "##,##0") & " SCF/month Vented"
            If VentLoss <= 0 Then TextBox368.Text = "No Vent Losses"
            If VentLoss > 0 Then TextBox368.Text = Format(VentLoss * 365, "##,##0") & " SCF/year Vented"
            ' When there is no loss, the negated VentLoss is the extra daily draw still available
            ' beyond evaporation.
            If VentLoss <= 0 Then TextBox369.Text = Format(-VentLoss, "##,##0") & " SCF/day"
            If VentLoss > 0 Then TextBox369.Text = "None, Has Daily Vent Losses"
            ' This is evaporation as a percentage of daily use: 1,035.9 / 1,200 × 100 ≈ 86 %. Both
            ' lines of the pair compute the same value. A flow of zero makes the divisor zero;
            ' Double division then gives Infinity or NaN instead of raising an exception.
            If VentLoss <= 0 Then TextBox370.Text = Format(EvapSCF / (TankFlow * 24) * 100, "##,##0") & " %"
            If VentLoss > 0 Then TextBox370.Text = Format(EvapSCF / (TankFlow * 24) * 100, "##,##0") & " %"


        End If
        ' The Nm3 branch is the same logic as the SCF branch, but it uses the litre-based
        ' evaporation and labels everything in Nm3. For example, 27.2 Nm3/day evaporation against
        ' 1 Nm3/h (24/day) gives a loss of about 3 Nm3/day.
        If RadioButton52.Checked = True Then

            VentLoss = EvapNm3 - TankFlow * 24
            DailyUse = TankFlow * 24
            TextBox364.Text = Format(DailyUse, "##,##0") & " Nm3/day"
            TextBox365.Text = Format(EvapNm3, "##,##0") & " Nm3/day"
            If VentLoss <= 0 Then TextBox372.Text = "Functions Without Vent Losses"
            If VentLoss > 0 Then TextBox372.Text = "Caution: Has Vent Losses"
            If VentLoss <= 0 Then TextBox366.Text = "No Vent Losses"
            If VentLoss > 0 Then TextBox366.Text = Format(VentLoss, "##,##0") & " Nm3/day Vented"
            If VentLoss <= 0 Then TextBox367.Text = "No Vent Losses"
            If VentLoss > 0 Then TextBox367.Text = Format(VentLoss * 30, "##,##0") & " Nm3/month Vented"
            If VentLoss <= 0 Then TextBox368.Text = "No Vent Losses"
            If VentLoss > 0 Then TextBox368.Text = Format(VentLoss * 365, "##,##0") & " Nm3/year Vented"
            If VentLoss <= 0 Then TextBox369.Text = Format(-VentLoss, "##,##0") & " Nm3/day"
            If VentLoss > 0 Then TextBox369.Text = "None, Has Daily Vent Losses"

            If VentLoss <= 0 Then TextBox370.Text = Format(EvapNm3 / (TankFlow * 24) * 100, "##,##0") & " %"
            If VentLoss > 0 Then TextBox370.Text = Format(EvapNm3 / (TankFlow * 24) * 100, "##,##0") & " %"

        End If

    End Sub

    ''' <summary>
    ''' Blanks the vent-loss outputs and the flow input. The evaporation-rate box, the radio
    ''' selections and the fields keep their values.
    ''' </summary>
    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        TextBox372.Text = ""
        TextBox371.Text = ""
        TextBox364.Text = ""
        TextBox365.Text = ""
        TextBox366.Text = ""
        TextBox367.Text = ""
        TextBox368.Text = ""
        TextBox369.Text = ""
        TextBox370.Text = ""
        TextBox361.Text = ""
    End Sub

    Private Sub Label155_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label155.Click

    End Sub

    ''' <summary>
    ''' Rewrites the reference-table headers and values in metric units. Every value is a fixed
    ''' string, so nothing here reads the US figures or converts them at run time.
    ''' </summary>
    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        Label159.Text = "SI Metric Units"
        Label212.Text = "Liters"
        Label215.Text = "Diameter (cm)"
        Label216.Text = "Height (cm)"
        Label218.Text = "Weight (kg's, empty)"
        Label219.Text = "Design Pressure (BAR)"
        Label220.Text = "Evaporation (%/day N2)"

        ' The litre capacities match the LiqLit values in Button38_Click. For example, 300 gal
        ' appears here as 1,135 L.
        TextBox267.Text = "170"
        TextBox263.Text = "1,135"
        TextBox266.Text = "1,890"
        TextBox274.Text = "3,405"
        TextBox273.Text = "5,680"
        TextBox272.Text = "11,355"
        TextBox271.Text = "22,710"
        TextBox270.Text = "34,065"
        TextBox269.Text = "41,635"
        TextBox268.Text = "49,205"
        TextBox275.Text = "68,130"

        ' Dimensions are the US inch figures times 2.54, rounded. For example, 48 in becomes
        ' 121.9, shown as "122".
        TextBox295.Text = "51"
        TextBox297.Text = "122"
        TextBox296.Text = "122"
        TextBox288.Text = "152"
        TextBox289.Text = "152"
        TextBox290.Text = "244"
        TextBox291.Text = "244"

        TextBox292.Text = "305"
        TextBox293.Text = "305"
        TextBox294.Text = "305"
        TextBox287.Text = "366"

        TextBox306.Text = "152"
        TextBox308.Text = "244"
        TextBox307.Text = "305"

        TextBox299.Text = "366"
        TextBox300.Text = "457"
        TextBox301.Text = "488"
        TextBox302.Text = "762"
        TextBox303.Text = "823"
        TextBox304.Text = "975"
        TextBox305.Text = "1,128"
        TextBox298.Text = "1,524 (Length)"

        ' Weights are the US pound figures in kilograms, rounded. For example, 2,000 lb becomes
        ' 907 kg.
        TextBox317.Text = "113"
        TextBox319.Text = "907"
        TextBox318.Text = "1,361"
        TextBox310.Text = "2,268"
        TextBox311.Text = "3,628"
        TextBox312.Text = "6,349"
        TextBox313.Text = "11,791"
        TextBox314.Text = "13,605"
        TextBox315.Text = "16,327"
        TextBox316.Text = "19,501"
        TextBox309.Text = "24,943"

        ' Every row gets the same design pressure: 13.8 bar here, matching 200 PSIG in the US
        ' version.
        TextBox328.Text = "13.8"
        TextBox330.Text = "13.8"
        TextBox329.Text = "13.8"
        TextBox321.Text = "13.8"
        TextBox322.Text = "13.8"
        TextBox323.Text = "13.8"
        TextBox324.Text = "13.8"
        TextBox325.Text = "13.8"
        TextBox326.Text = "13.8"
        TextBox327.Text = "13.8"
        TextBox320.Text = "13.8"

        ' The evaporation column uses identical strings in both unit systems, because it is a
        ' percentage.
        TextBox339.Text = "2.0"
        TextBox341.Text = "1.0"
        TextBox340.Text = "0.75"
        TextBox332.Text = "0.5"
        TextBox333.Text = "0.5"
        TextBox334.Text = "0.3"
        TextBox335.Text = "0.3"
        TextBox336.Text = "0.2"
        TextBox337.Text = "0.2"
        TextBox338.Text = "0.2"
        TextBox331.Text = "0.2"
    End Sub

    ''' <summary>
    ''' Restores the US customary headers and values for the same text boxes that Button41_Click
    ''' fills in SI. Each button overwrites all of them, so the table never mixes the two systems.
    ''' </summary>
    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        Label159.Text = "US Customary Units"
        Label212.Text = "Gallons"
        Label215.Text = "Diameter (inches)"
        Label216.Text = "Height (inches)"
        Label218.Text = "Weight (Pounds, empty)"
        Label219.Text = "Design Pressure (PSIG)"
        Label220.Text = "Evaporation (%/day N2)"

        TextBox267.Text = "45"
        TextBox263.Text = "300"
        TextBox266.Text = "500"
        TextBox274.Text = "900"
        TextBox273.Text = "1,500"
        TextBox272.Text = "3,000"
        TextBox271.Text = "6,000"
        TextBox270.Text = "9,000"
        TextBox269.Text = "11,000"
        TextBox268.Text = "13,000"
        TextBox275.Text = "18,000"

        TextBox295.Text = "20"
        TextBox297.Text = "48"
        TextBox296.Text = "48"
        TextBox288.Text = "60"
        TextBox289.Text = "60"
        TextBox290.Text = "96"
        TextBox291.Text = "96"

        TextBox292.Text = "120"
        TextBox293.Text = "120"
        TextBox294.Text = "120"
        TextBox287.Text = "144"

        TextBox306.Text = "60"
        TextBox308.Text = "96"
        TextBox307.Text = "120"

        TextBox299.Text = "144"
        TextBox300.Text = "180"
        TextBox301.Text = "192"
        TextBox302.Text = "300"
        TextBox303.Text = "324"
        TextBox304.Text = "384"
        TextBox305.Text = "444"
        TextBox298.Text = "600 (Length)"

        TextBox317.Text = "250"
        TextBox319.Text = "2,000"
        TextBox318.Text = "3,000"
        TextBox310.Text = "5,000"
        TextBox311.Text = "8,000"
        TextBox312.Text = "14,000"
        TextBox313.Text = "26,000"
        TextBox314.Text = "30,000"
        TextBox315.Text = "36,000"
        TextBox316.Text = "43,000"
        TextBox309.Text = "55,000"

        TextBox328.Text = "200"
        TextBox330.Text = "200"
        TextBox329.Text = "200"
        TextBox321.Text = "200"
        TextBox322.Text = "200"
        TextBox323.Text = "200"
        TextBox324.Text = "200"
        TextBox325.Text = "200"
        TextBox326.Text = "200"
        TextBox327.Text = "200"
        TextBox320.Text = "200"

        TextBox339.Text = "2.0"
        TextBox341.Text = "1.0"
        TextBox340.Text = "0.75"
        TextBox332.Text = "0.5"
        TextBox333.Text = "0.5"
        TextBox334.Text = "0.3"
        TextBox335.Text = "0.3"
        TextBox336.Text = "0.2"
        TextBox337.Text = "0.2"
        TextBox338.Text = "0.2"
        TextBox331.Text = "0.2"
    End Sub

    Private Sub TabPage24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage24.Click

    End Sub

    ''' <summary>
    ''' Converts one pressure into six units. The branch for each checked source-unit button writes
    ''' all six outputs to three decimals. Later branches would overwrite earlier ones if more than
    ''' one ran.
    ''' </summary>
    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        If Not IsNumeric(TextBox277.Text) Then
            MessageBox.Show("Please enter a Pressure number.", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox277.Focus()
            Exit Sub
        End If
        Pressure = TextBox277.Text

        ' PSI source. For example, 14.7 psi gives 1.014 bar, 761.658 Torr, 101.351 kPa, 0.101 MPa
        ' and 406.955 inches of water (14.7 × 2.307 × 12).
        If RadioButton68.Checked = True Then
            PSI = Pressure
            Bar = Pressure * 0.06894649751792609
            Torr = Pressure * 51.81347150259067
            kPa = Pressure * 6.894649751792609
            MPa = kPa / 1000
            InchesH2O = Pressure * 2.307 * 12

            TextBox276.Text = Format(PSI, "##,##0.000")
            TextBox278.Text = Format(Bar, "##,##0.000")
            TextBox281.Text = Format(Torr, "##,##0.000")
            TextBox279.Text = Format(kPa, "##,##0.000")
            TextBox280.Text = Format(MPa, "##,##0.000")
            TextBox282.Text = Format(InchesH2O, "##,##0.000")
        End If
        '______________________________________________________

        If RadioButton67.Checked = True Then
            ' Bar source. For example, 1 bar gives 14.504 psi, 751.9 Torr, 100 kPa, 0.1 MPa and
            ' 401.529 inches of water. The water column goes through psi first.
            PSI = Pressure * 14.5040
            Bar = Pressure
            Torr = Pressure * 751.9
            kPa = Pressure * 100

            MPa = kPa / 1000
            InchesH2O = Pressure * 14.5040 * 2.307 * 12

            TextBox276.Text = Format(PSI, "##,##0.000")
            TextBox278.Text = Format(Bar, "##,##0.000")
            TextBox281.Text = Format(Torr, "##,##0.000")
            TextBox279.Text = Format(kPa, "##,##0.000")

            TextBox280.Text = Format(MPa, "##,##0.000")
            TextBox282.Text = Format(InchesH2O, "##,##0.000")
        End If
        '______________________________________________________ 

        If RadioButton66.Checked = True Then
            ' kPa source. For example, 100 kPa gives 14.504 psi, 1 bar, 751.880 Torr, 0.1 MPa and
            ' 401.52 inches of water (100 × 0.3346 × 12).
            PSI = Pressure * .14504
            Bar = Pressure * .01
            Torr = Pressure * 7.518796992481203
            kPa = Pressure

            MPa = kPa / 1000
            InchesH2O = Pressure * 0.3346 * 12

            TextBox276.Text = Format(PSI, "##,##0.000")
            TextBox278.Text = Format(Bar, "##,##0.000")
            TextBox281.Text = Format(Torr, "##,##0.000")
            TextBox279.Text = Format(kPa, "##,##0.000")
            TextBox280.Text = Format(MPa, "##,##0.000")
            TextBox282.Text = Format(InchesH2O, "##,##0.000")
        End If
        '________________________________________________________ 
        If RadioButton65.Checked = True Then
            ' MPa source. Psi, bar and Torr are scaled through a factor of 1,000,000 first. For
            ' example, 1 MPa gives 145.038 psi, 10 bar, 7,500.638 Torr, 1,000 kPa and 4,016.064
            ' inches of water.
            PSI = Pressure * 1000000 * 0.0001450376807894691
            Bar = Pressure * 1000000 * 0.00001
            Torr = Pressure * 1000000 * 0.007500637554192106
            kPa = Pressure * 1000

            MPa = Pressure
            InchesH2O = Pressure * 1000 * 4.016064257028113

            TextBox276.Text = Format(PSI, "##,##0.000")
            TextBox278.Text = Format(Bar, "##,##0.000")
            TextBox281.Text = Format(Torr, "##,##0.000")
            TextBox279.Text = Format(kPa, "##,##0.000")
            TextBox280.Text = Format(MPa, "##,##0.000")
            TextBox282.Text = Format(InchesH2O, "##,##0.000")
        End If
        '-------------------------------------------------------------
        If RadioButton64.Checked = True Then
            ' Inches-of-water source. Every factor is first multiplied by 12/144. For example, 144
            ' inches gives a multiplier of 12, so 5.202 psi, 0.358 bar, 269.058 Torr and 35.808
            ' kPa.
            PSI = Pressure * (12 / 144) * 0.4335
            Bar = Pressure * (12 / 144) * 2.984 * 0.01
            Torr = Pressure * (12 / 144) * 22.42152466367713
            kPa = Pressure * (12 / 144) * 2.984
            MPa = kPa / 1000
            InchesH2O = Pressure

            TextBox276.Text = Format(PSI, "##,##0.000")
            TextBox278.Text = Format(Bar, "##,##0.000")
            TextBox281.Text = Format(Torr, "##,##0.000")
            TextBox279.Text = Format(kPa, "##,##0.000")
            TextBox280.Text = Format(MPa, "##,##0.000")
            TextBox282.Text = Format(InchesH2O, "##,##0.000")
        End If


        ' Torr source. For example, 760 Torr gives 14.668 psi, 1.011 bar, 101.080 kPa, 0.101 MPa
        ' and 406.752 inches of water (760 × 0.0446 × 12).
        If RadioButton62.Checked = True Then
            PSI = Pressure * 0.0193
            Bar = Pressure * 0.00133
            Torr = Pressure
            kPa = Pressure * 0.133

            MPa = kPa / 1000
            InchesH2O = Pressure * 0.0446 * 12

            TextBox276.Text = Format(PSI, "##,##0.000")
            TextBox278.Text = Format(Bar, "##,##0.000")
            TextBox281.Text = Format(Torr, "##,##0.000")
            TextBox279.Text = Format(kPa, "##,##0.000")
            TextBox280.Text = Format(MPa, "##,##0.000")
            TextBox282.Text = Format(InchesH2O, "##,##0.000")
        End If

    End Sub

    ''' <summary>
    ''' Converts a temperature between Fahrenheit, Rankine, Celsius and Kelvin. The magnitude is
    ''' typed without a sign, and a pair of radio buttons supplies the sign. Results are shown to
    ''' two decimals.
    ''' </summary>
    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        If Not IsNumeric(TextBox411.Text) Then

            MessageBox.Show("Please enter a Temperature number.", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox411.Focus()
            Exit Sub
        End If

        ' RadioButton70 keeps the value as typed, and RadioButton71 negates it. If neither is
        ' checked, Temperature keeps its previous value.
        If RadioButton70.Checked = True Then
            Temperature = TextBox411.Text
        End If
        If RadioButton71.Checked = True Then
            Temperature = TextBox411.Text * -1
        End If

        '_________________________________________________________
        If RadioButton73.Checked = True Then
            ' Fahrenheit source. For example, 100 °F gives 559.67 °R, 37.78 °C and 310.93 K.
            ' Kelvin is computed from Rankine × 5/9.
            Fahren = Temperature
            Rankine = Temperature + 459.67
            Celsius = (Temperature - 32) * (5 / 9)
            Kelvin = (Temperature + 459.67) * (5 / 9)
            TextBox410.Text = Format(Fahren, "##,##0.00")
            TextBox409.Text = Format(Rankine, "##,##0.00")
            TextBox286.Text = Format(Celsius, "##,##0.00")
            TextBox285.Text = Format(Kelvin, "##,##0.00")
        End If
        '---------------------------------------------------------
        If RadioButton72.Checked = True Then
            ' Rankine source. For example, 491.67 °R gives 32 °F, 0 °C and 273.15 K.
            Fahren = Temperature - 459.67
            Rankine = Temperature
            Celsius = (Temperature - 491.67) * (5 / 9)
            Kelvin = Temperature * (5 / 9)
            TextBox410.Text = Format(Fahren, "##,##0.00")
            TextBox409.Text = Format(Rankine, "##,##0.00")
            TextBox286.Text = Format(Celsius, "##,##0.00")
            TextBox285.Text = Format(Kelvin, "##,##0.00")
        End If
        '-------------------------------------------------------
        If RadioButton69.Checked = True Then
            ' Celsius source. For example, 100 °C gives 212 °F, 671.67 °R and 373.15 K. Rankine is
            ' computed from Kelvin × 9/5.
            Fahren = (Temperature * (9 / 5)) + 32
            Rankine = (Temperature + 273.15) * (9 / 5)
            Celsius = Temperature
            Kelvin = Temperature + 273.15
            TextBox410.Text = Format(Fahren, "##,##0.00")
            TextBox409.Text = Format(Rankine, "##,##0.00")
            TextBox286.Text = Format(Celsius, "##,##0.00")
            TextBox285.Text = Format(Kelvin, "##,##0.00")
        End If

        If RadioButton63.Checked = True Then
            ' Kelvin source. For example, 273.15 K gives 32 °F, 491.67 °R and 0 °C. A negative
            ' Kelvin input is accepted and converted like any other value.
            Fahren = (Temperature * (9 / 5)) - 459.67
            Rankine = Temperature * (9 / 5)
            Celsius = Temperature - 273.15
            Kelvin = Temperature
            TextBox410.Text = Format(Fahren, "##,##0.00")
            TextBox409.Text = Format(Rankine, "##,##0.00")
            TextBox286.Text = Format(Celsius, "##,##0.00")
            TextBox285.Text = Format(Kelvin, "##,##0.00")
        End If

    End Sub

    ''' <summary>
    ''' Converts one volume into six units, using the same validate-then-branch pattern as the
    ''' pressure and temperature converters. Results are shown to three decimals.
    ''' </summary>
    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click

        If Not IsNumeric(TextBox416.Text) Then

            MessageBox.Show("Please enter a Volume number.", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox416.Focus()
            Exit Sub
        End If
        Vol = TextBox416.Text

        ' Cubic-inch source. For example, 231 in3 gives 0.134 ft3, 1 gallon, 3,785.397 cc, 0.004
        ' m3 and 3.785 L.
        If RadioButton79.Checked = True Then
            in3 = Vol
            ft3 = Vol * 0.0005787037037037037
            cc = Vol * 16.387
            m3 = Vol * 0.000016387263818560216
            gallon = Vol * 0.004329004329004329
            L = Vol * 0.016387263818560215

            TextBox415.Text = Format(in3, "##,##0.000")
            TextBox414.Text = Format(ft3, "##,##0.000")
            TextBox284.Text = Format(gallon, "##,##0.000")
            TextBox413.Text = Format(cc, "##,##0.000")
            TextBox412.Text = Format(m3, "##,##0.000")
            TextBox283.Text = Format(L, "##,##0.000")
        End If
        '_______________________________________________________

        If RadioButton78.Checked = True Then
            ' Cubic-foot source. For example, 1 ft3 gives 1,728 in3, 28,317 cc, 0.028 m3, 7.481
            ' gallons and 28.317 L.
            in3 = Vol * 1728
            ft3 = Vol
            cc = Vol * 28317
            m3 = Vol * 0.02832058906825262
            gallon = Vol * 7.481
            L = Vol * 28.317

            TextBox415.Text = Format(in3, "##,##0.000")
            TextBox414.Text = Format(ft3, "##,##0.000")
            TextBox284.Text = Format(gallon, "##,##0.000")
            TextBox413.Text = Format(cc, "##,##0.000")
            TextBox412.Text = Format(m3, "##,##0.000")
            TextBox283.Text = Format(L, "##,##0.000")
        End If
        '_______________________________________________________

        If RadioButton77.Checked = True Then
            ' Cubic-centimetre source. For example, 1,000 cc gives 61.024 in3, 0.035 ft3, 0.264
            ' gallons, 0.001 m3 and 1 L.
            in3 = Vol * 0.06102398242509306
            ft3 = Vol * 0.00003531447540346788
            cc = Vol
            m3 = Vol * 0.000001
            gallon = Vol * 0.0002641728747292228
            L = Vol * 0.001

            TextBox415.Text = Format(in3, "##,##0.000")
            TextBox414.Text = Format(ft3, "##,##0.000")
            TextBox284.Text = Format(gallon, "##,##0.000")
            TextBox413.Text = Format(cc, "##,##0.000")
            TextBox412.Text = Format(m3, "##,##0.000")
            TextBox283.Text = Format(L, "##,##0.000")
        End If
        '_______________________________________________________

        If RadioButton76.Checked = True Then
            ' Cubic-metre source. For example, 1 m3 gives 61,023 in3, 35.31 ft3, 1,000,000 cc,
            ' 264.2 gallons and 1,000 L.
            in3 = Vol * 61023
            ft3 = Vol * 35.31
            cc = Vol * 1000000
            m3 = Vol
            gallon = Vol * 264.2
            L = Vol * 1000

            TextBox415.Text = Format(in3, "##,##0.000")
            TextBox414.Text = Format(ft3, "##,##0.000")
            TextBox284.Text = Format(gallon, "##,##0.000")
            TextBox413.Text = Format(cc, "##,##0.000")
            TextBox412.Text = Format(m3, "##,##0.000")
            TextBox283.Text = Format(L, "##,##0.000")
        End If
        '_______________________________________________________

        If RadioButton75.Checked = True Then
            ' Gallon source. For example, 1 gallon gives 231 in3, 0.134 ft3, 3,785.4 cc, 0.004 m3
            ' and 3.785 L.
            in3 = Vol * 231
            ft3 = Vol * 0.1337
            cc = Vol * 3785.4
            m3 = Vol * 0.003785011355034065
            gallon = Vol
            L = Vol * 3.785

            TextBox415.Text = Format(in3, "##,##0.000")
            TextBox414.Text = Format(ft3, "##,##0.000")
            TextBox284.Text = Format(gallon, "##,##0.000")
            TextBox413.Text = Format(cc, "##,##0.000")
            TextBox412.Text = Format(m3, "##,##0.000")
            TextBox283.Text = Format(L, "##,##0.000")
        End If
        '_______________________________________________________

        If RadioButton74.Checked = True Then
            ' Litre source. For example, 1 L gives 61.023 in3, 0.035 ft3, 1,000 cc, 0.001 m3 and
            ' 0.264 gallons.
            in3 = Vol * 61.023
            ft3 = Vol * 0.03531
            cc = Vol * 1000
            m3 = Vol * 0.001
            gallon = Vol * 0.2642007926023778
            L = Vol

            TextBox415.Text = Format(in3, "##,##0.000")
            TextBox414.Text = Format(ft3, "##,##0.000")
            TextBox284.Text = Format(gallon, "##,##0.000")
            TextBox413.Text = Format(cc, "##,##0.000")
            TextBox412.Text = Format(m3, "##,##0.000")
            TextBox283.Text = Format(L, "##,##0.000")
        End If


    End Sub

End Class
