' Adds several engineering calculators and a few menu handlers to the start form. The calculators
' cover refrigeration unit conversion, cooling-medium quantities for a heat load, air-separation
' and nitrogen plant costs, and three hydrogen cost estimates. Most calculators follow one
' pattern. Trackbar Scroll handlers copy a scaled slider value into a form-level Double and echo
' it to a text box, a calculate button reads those fields and writes formatted results, and a
' reset button blanks the text boxes. Because values live in fields rather than being reread from
' the controls, a calculate button uses whatever each slider last reported, and a slider that was
' never moved leaves its field at zero. The two refrigeration calculators instead read typed text,
' check it with IsNumeric and convert it on each click.
Partial Public Class Form1StartForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Form-level state shared between handlers: a Scroll handler writes a field and a later button
    ''' click reads it. All fields start at zero. Reset buttons clear only text boxes, so these
    ''' fields keep their last values after a reset.
    ''' </summary>
    Dim ARSCFday As Double
    Dim ARtpd As Double
    Dim ASUotherCost As Double
    Dim ASUpower1 As Double
    Dim ASUpwrCost As Double
    Dim BTUhRef As Double
    Dim DAcostCCF As Double
    Dim DAotherCost As Double
    Dim DApwrCost As Double
    Dim DApwrCostCCF As Double
    Dim DApwrRate As Double
    Dim DAscfd As Double
    Dim DollarsTon As Double
    Dim DryIce As Double
    Dim ElectroKWH As Double
    Dim ElectroOtherCost As Double
    Dim ElectroPwrCost As Double
    Dim FrigRef As Double
    Dim GANASUotherCost As Double
    Dim GANASUpower1 As Double
    Dim GANASUpwrCost As Double
    Dim GANDollarsTon As Double
    Dim GANOtherDollarsDay As Double
    Dim GANPwrDollarsDay As Double
    Dim GANSCFday As Double
    Dim GANTotalDollarsDay As Double
    Dim GANTotalTPD As Double
    Dim GANtpd As Double
    Dim H2costCCF As Double
    Dim H2costTon As Double
    Dim H2EcostCCF As Double
    Dim H2EcostTon As Double
    Dim H2Escfd As Double
    ''' <summary>
    ''' Written by both TrackBar21 (thousands) and TrackBar20 (millions); whichever was scrolled
    ''' last sets the value Button101 uses.
    ''' </summary>
    Dim H2scfd As Double
    Dim Heat As Double
    Dim Ice As Double
    Dim kWRef As Double
    Dim LARSCFday As Double
    Dim LARtpd As Double
    Dim LASUotherCost As Double
    Dim LASUpower1 As Double
    Dim LASUpwrCost As Double
    Dim LDollarsTon As Double
    Dim LIN As Double
    Dim LINSCFday As Double
    Dim LINtpd As Double
    Dim LiqCO2 As Double
    Dim LOtherDollarsDay As Double
    Dim LOXSCFday As Double
    Dim LOXtpd As Double
    Dim LPwrDollarsDay As Double
    Dim LTotalDollarsDay As Double
    Dim LTotalTPD As Double
    Dim MassRef As Double
    Dim N2SCFday As Double
    Dim N2tpd As Double
    Dim NatGasCost As Double
    Dim NGcostDay As Double
    Dim NGscfd As Double
    Dim NH3cost As Double
    Dim O2SCFday As Double
    Dim O2tpd As Double
    Dim OtherDollarsDay As Double
    Dim PwrDollarsDay As Double
    Dim Refrig As Double
    Dim SMRHHV As Double
    Dim SMRotherCost As Double
    Dim TonsRef As Double
    Dim TotalDAcostCCF As Double
    Dim TotalDAcostTon As Double
    Dim TotalDollarsDay As Double
    Dim TotalPureH2costCCF As Double
    Dim TotalPureH2scfd As Double
    Dim TotalTPD As Double

    ''' <summary>
    ''' Converts one refrigeration quantity into four related quantities. The checked radio button
    ''' says which of the four the input is: that one is copied through and the other three are
    ''' derived from it by fixed factors. If none of the four buttons is checked, the outputs are
    ''' left unchanged.
    ''' </summary>
    Private Sub Button90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button90.Click

        ' IsNumeric guards the implicit String-to-Double conversion below, which would otherwise
        ' throw on non-numeric text.
        If Not IsNumeric(TextBox529.Text) Then
            MessageBox.Show("Please enter a Refrigeration Quantity value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox529.Focus()
            Exit Sub
        End If

        ' Text that is empty or not a number is rejected above.
        Refrig = TextBox529.Text

        If RadioButton173.Checked = True Then
            BTUhRef = Refrig
            ' 8.333...E-05 is 1/12000, the inverse of the factor the RadioButton172 branch
            ' multiplies by, so the branches agree. For example, 24,000 entered here gives TonsRef
            ' 2, kWRef 7.034 and FrigRef 6,051.8.
            TonsRef = BTUhRef * 8.333333333333333E-05
            kWRef = TonsRef * 3.517
            FrigRef = TonsRef * 3025.9

            TextBox528.Text = Format(BTUhRef, "##,##0.00")
            TextBox527.Text = Format(TonsRef, "##,##0.00")
            TextBox526.Text = Format(kWRef, "##,##0.00")
            TextBox525.Text = Format(FrigRef, "##,##0.00")

        End If

        If RadioButton172.Checked = True Then
            ' Each TonsRef unit is 12000 BTUhRef units, so 3 gives 36,000.
            BTUhRef = Refrig * 12000
            TonsRef = Refrig
            kWRef = TonsRef * 3.517
            FrigRef = TonsRef * 3025.9

            TextBox528.Text = Format(BTUhRef, "##,##0.00")
            TextBox527.Text = Format(TonsRef, "##,##0.00")
            TextBox526.Text = Format(kWRef, "##,##0.00")
            TextBox525.Text = Format(FrigRef, "##,##0.00")

        End If

        If RadioButton171.Checked = True Then
            ' These factors are 12000/3.517 and 1/3.517, which invert the TonsRef-to-kWRef factor
            ' used in the other branches. Entering 3.517 gives TonsRef 1 and BTUhRef about 12,000.
            BTUhRef = Refrig * 3411.998862667046
            TonsRef = Refrig * 0.2843332385555872
            kWRef = Refrig
            FrigRef = TonsRef * 3025.9

            TextBox528.Text = Format(BTUhRef, "##,##0.00")
            TextBox527.Text = Format(TonsRef, "##,##0.00")
            TextBox526.Text = Format(kWRef, "##,##0.00")
            TextBox525.Text = Format(FrigRef, "##,##0.00")
        End If

        If RadioButton170.Checked = True Then
            ' These factors are 12000/3025.9 and 1/3025.9, which invert the TonsRef-to-FrigRef
            ' factor. Entering 3,025.9 gives TonsRef 1 and BTUhRef about 12,000.
            BTUhRef = Refrig * (3.965762252552959)
            TonsRef = Refrig * (0.0003304801877127466)
            kWRef = TonsRef * 3.517
            FrigRef = Refrig

            TextBox528.Text = Format(BTUhRef, "##,##0.00")
            TextBox527.Text = Format(TonsRef, "##,##0.00")
            TextBox526.Text = Format(kWRef, "##,##0.00")
            TextBox525.Text = Format(FrigRef, "##,##0.00")

        End If

    End Sub

    ''' <summary>
    ''' Clears the input and the four outputs. The conversion fields keep their values, but the next
    ''' conversion recomputes them.
    ''' </summary>
    Private Sub Button89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button89.Click
        TextBox529.Text = ""
        TextBox528.Text = ""
        TextBox527.Text = ""
        TextBox526.Text = ""
        TextBox525.Text = ""
    End Sub

    ''' <summary>
    ''' Computes the amount of four cooling media for a heat quantity and a weight. Each result is
    ''' Heat × MassRef divided by a per-medium constant. RadioButton175 (lbs) and RadioButton169
    ''' (kg) choose between two constant sets. Both inputs are checked first so that the implicit
    ''' conversions cannot fail.
    ''' </summary>
    Private Sub Button92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button92.Click

        If Not IsNumeric(TextBox570.Text) Then
            MessageBox.Show("Please enter a Heat Quantity value to remove", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox570.Focus()
            Exit Sub
        End If

        If Not IsNumeric(TextBox575.Text) Then
            MessageBox.Show("Please enter a Weight value to refrigerate", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox575.Focus()
            Exit Sub
        End If

        Heat = TextBox570.Text
        MassRef = TextBox575.Text

        If RadioButton175.Checked = True Then

            ' Heat 10 and MassRef 304 give Ice = 10 × 2 = 20.00 lbs; doubling either input doubles
            ' every result.
            Ice = Heat * (MassRef / 152)
            LiqCO2 = Heat * (MassRef / 142.8)
            DryIce = Heat * (MassRef / 276.1)
            LIN = Heat * (MassRef / 176.2)

            TextBox571.Text = Format(Ice, "##,##0.00") & " lbs"
            TextBox572.Text = Format(LiqCO2, "##,##0.00") & " lbs"
            TextBox573.Text = Format(DryIce, "##,##0.00") & " lbs"
            TextBox574.Text = Format(LIN, "##,##0.00") & " lbs"

        End If

        If RadioButton169.Checked = True Then

            ' Metric constants; if neither radio button is checked, no output is written.
            Ice = Heat * (MassRef / 72.7)
            LiqCO2 = Heat * (MassRef / 68.4)
            DryIce = Heat * (MassRef / 132.1)
            LIN = Heat * (MassRef / 84.3)

            TextBox571.Text = Format(Ice, "##,##0.00") & " kg"
            TextBox572.Text = Format(LiqCO2, "##,##0.00") & " kg"
            TextBox573.Text = Format(DryIce, "##,##0.00") & " kg"
            TextBox574.Text = Format(LIN, "##,##0.00") & " kg"

        End If

    End Sub

    Private Sub Button91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button91.Click
        TextBox570.Text = ""
        TextBox571.Text = ""
        TextBox572.Text = ""
        TextBox573.Text = ""
        TextBox574.Text = ""
        TextBox575.Text = ""
    End Sub

    Private Sub Button94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button94.Click
        ' Each click shifts the picture 40 pixels right and Button93 applies the opposite shift;
        ' no bound is applied.
        PictureBox113.Left = PictureBox113.Left + 40
    End Sub

    Private Sub Button93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button93.Click
        PictureBox113.Left = PictureBox113.Left - 40
    End Sub

    ''' <summary>
    ''' Sets the gas plant's O2 rate from the slider and derives the other two rates from it. N2 is
    ''' twice O2 and crude argon is 1% of their sum, so 100 gives 200 and 3. These three fields feed
    ''' Button96.
    ''' </summary>
    Private Sub TrackBar5_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar5.Scroll
        O2tpd = TrackBar5.Value
        TextBox640.Text = Format(O2tpd, "##,##0") & " tons/day O2"

        N2tpd = 2 * O2tpd
        TextBox641.Text = Format(N2tpd, "##,##0") & " tons/day N2"

        ARtpd = (O2tpd + N2tpd) * 0.01
        TextBox642.Text = Format(ARtpd, "##,##0") & " tons/day Ar Crude"

    End Sub

    Private Sub TrackBar6_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar6.Scroll
        ' The raw slider value is kWh per ton and Button96 uses it unscaled.
        ASUpower1 = TrackBar6.Value
        TextBox643.Text = Format(ASUpower1, "##,##0") & " kWh/ton gas"
    End Sub

    Private Sub TrackBar7_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar7.Scroll
        ' The slider holds hundredths, so 5 becomes 0.05 $/kWh.
        ASUpwrCost = TrackBar7.Value / 100
        TextBox644.Text = Format(ASUpwrCost, "##,##0.00") & " $/kWh"
    End Sub

    Private Sub TrackBar8_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar8.Scroll
        ' The slider holds tenths, so 50 becomes 5.0 $/ton.
        ASUotherCost = TrackBar8.Value / 10
        TextBox645.Text = Format(ASUotherCost, "##,##0.00") & " $/ton"
    End Sub

    ''' <summary>
    ''' Combines the rates and costs from the four sliders. Power cost per day is tons × kWh/ton ×
    ''' $/kWh, other cost is $/ton × tons, and dividing their sum by tons gives a blended $/ton. For
    ''' example, 303 tpd, 400 kWh/ton, 0.05 $/kWh and 5.0 $/ton give 6,060 + 1,515 = 7,575 $/day,
    ''' which is 25.00 $/ton.
    ''' </summary>
    Private Sub Button96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button96.Click
        TotalTPD = N2tpd + O2tpd + ARtpd
        TextBox646.Text = Format(TotalTPD, "##,##0") & " tons/day"

        PwrDollarsDay = TotalTPD * ASUpower1 * ASUpwrCost
        OtherDollarsDay = ASUotherCost * TotalTPD
        TotalDollarsDay = PwrDollarsDay + OtherDollarsDay
        ' If TrackBar5 was never moved or sits at zero, TotalTPD is 0 and the Double division
        ' yields NaN instead of raising an error.
        DollarsTon = TotalDollarsDay / TotalTPD
        TextBox647.Text = Format(DollarsTon, "##,##0.00") & " $/ton"

        ' Each gas volume is tons × 2205 × a per-gas factor; 100 tpd O2 gives 2,663,199 SCF/day.
        O2SCFday = O2tpd * 2205 * 12.078
        TextBox648.Text = Format(O2SCFday, "##,##0") & " SCF/day O2"

        N2SCFday = N2tpd * 2205 * 13.803
        TextBox649.Text = Format(N2SCFday, "##,##0") & " SCF/day N2"

        ARSCFday = ARtpd * 2205 * 9.671
        TextBox650.Text = Format(ARSCFday, "##,##0") & " SCF/day Crude Ar"

    End Sub

    ''' <summary>
    ''' Blanks only the displayed values. The sliders and their fields keep their settings, so
    ''' pressing Button96 again reproduces the last results.
    ''' </summary>
    Private Sub Button95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button95.Click
        TextBox640.Text = ""
        TextBox641.Text = ""
        TextBox642.Text = ""
        TextBox643.Text = ""
        TextBox644.Text = ""
        TextBox645.Text = ""
        TextBox646.Text = ""
        TextBox647.Text = ""
        TextBox648.Text = ""
        TextBox649.Text = ""
        TextBox650.Text = ""
    End Sub

    ''' <summary>
    ''' Liquid-plant counterpart of TrackBar5, with the same 1 : 2 : 1% split between LOX, LIN and
    ''' LAR.
    ''' </summary>
    Private Sub TrackBar12_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar12.Scroll
        LOXtpd = TrackBar12.Value
        TextBox659.Text = Format(LOXtpd, "##,##0") & " tons/day LOX"

        LINtpd = 2 * LOXtpd
        TextBox661.Text = Format(LINtpd, "##,##0") & " tons/day LIN"

        LARtpd = (LOXtpd + LINtpd) * 0.01
        TextBox660.Text = Format(LARtpd, "##,##0") & " tons/day LAR"
    End Sub

    Private Sub TrackBar11_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar11.Scroll
        LASUpower1 = TrackBar11.Value
        TextBox658.Text = Format(LASUpower1, "##,##0") & " kWh/ton liquid"
    End Sub

    Private Sub TrackBar10_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar10.Scroll
        LASUpwrCost = TrackBar10.Value / 100
        TextBox657.Text = Format(LASUpwrCost, "##,##0.00") & " $/kWh"
    End Sub

    Private Sub TrackBar9_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar9.Scroll
        LASUotherCost = TrackBar9.Value / 10
        TextBox656.Text = Format(LASUotherCost, "##,##0.00") & " $/ton"
    End Sub

    ''' <summary>
    ''' Same arithmetic as Button96 but over separate liquid-plant fields, so the two calculators do
    ''' not affect each other. The zero-tonnage NaN case applies here too.
    ''' </summary>
    Private Sub Button97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button97.Click
        LTotalTPD = LINtpd + LOXtpd + LARtpd
        TextBox655.Text = Format(LTotalTPD, "##,##0") & " tons/day"

        LPwrDollarsDay = LTotalTPD * LASUpower1 * LASUpwrCost
        LOtherDollarsDay = LASUotherCost * LTotalTPD
        LTotalDollarsDay = LPwrDollarsDay + LOtherDollarsDay
        LDollarsTon = LTotalDollarsDay / LTotalTPD
        TextBox654.Text = Format(LDollarsTon, "##,##0.00") & " $/ton"

        LOXSCFday = LOXtpd * 2205 * 12.078
        TextBox653.Text = Format(LOXSCFday, "##,##0") & " SCF/day LOX"

        ' Uses the same per-gas factors as the gaseous calculator, so equal tonnage gives equal
        ' volumes in both.
        LINSCFday = LINtpd * 2205 * 13.803
        TextBox652.Text = Format(LINSCFday, "##,##0") & " SCF/day LIN"

        LARSCFday = LARtpd * 2205 * 9.671
        TextBox651.Text = Format(LARSCFday, "##,##0") & " SCF/day LAR"

    End Sub

    Private Sub Button98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button98.Click
        TextBox659.Text = ""
        TextBox661.Text = ""
        TextBox660.Text = ""
        TextBox658.Text = ""
        TextBox657.Text = ""
        TextBox656.Text = ""
        TextBox655.Text = ""
        TextBox654.Text = ""
        TextBox653.Text = ""
        TextBox652.Text = ""
        TextBox651.Text = ""
    End Sub

    Private Sub TrackBar16_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar16.Scroll
        ' Unlike the other plant calculators, the nitrogen plant takes its tonnage directly and
        ' derives no co-products.
        GANtpd = TrackBar16.Value
        TextBox672.Text = Format(GANtpd, "##,##0") & " tons/day GAN"
    End Sub

    Private Sub TrackBar15_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar15.Scroll
        GANASUpower1 = TrackBar15.Value
        TextBox669.Text = Format(GANASUpower1, "##,##0") & " kWh/ton gas N2"
    End Sub

    Private Sub TrackBar14_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar14.Scroll
        GANASUpwrCost = TrackBar14.Value / 100
        TextBox668.Text = Format(GANASUpwrCost, "##,##0.00") & " $/kWh"
    End Sub

    Private Sub TrackBar13_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar13.Scroll
        GANASUotherCost = TrackBar13.Value / 10
        TextBox667.Text = Format(GANASUotherCost, "##,##0.00") & " $/ton"
    End Sub

    ''' <summary>
    ''' Computes cost per ton as Button96 does, then adds hourly volume and cost per 100 SCF, which
    ''' is $/day divided by hundreds of SCF per day. For example, 100 tpd gives 3,043,561.5 SCF/day,
    ''' or about 126,815 SCF/hour. With 400 kWh/ton, 0.05 $/kWh and 5.0 $/ton the cost is 2,500
    ''' $/day, which is about 0.08 $/100 SCF.
    ''' </summary>
    Private Sub Button99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button99.Click
        GANTotalTPD = GANtpd
        TextBox666.Text = Format(GANTotalTPD, "##,##0") & " tons/day"

        GANPwrDollarsDay = GANTotalTPD * GANASUpower1 * GANASUpwrCost
        GANOtherDollarsDay = GANASUotherCost * GANTotalTPD
        GANTotalDollarsDay = GANPwrDollarsDay + GANOtherDollarsDay
        GANDollarsTon = GANTotalDollarsDay / GANTotalTPD
        TextBox665.Text = Format(GANDollarsTon, "##,##0.00") & " $/ton"

        GANSCFday = GANtpd * 2205 * 13.803
        TextBox663.Text = Format(GANSCFday, "##,##0") & " SCF/day GAN"

        TextBox662.Text = Format(GANSCFday / 24, "##,##0") & " SCF/hour GAN"

        ' With zero tonnage the divisor here is zero, so the result is NaN.
        TextBox664.Text = Format(GANTotalDollarsDay / (GANSCFday / 100), "##,##0.00") & " $/100 SCF GAN"

    End Sub

    Private Sub Button100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button100.Click
        TextBox672.Text = ""
        TextBox669.Text = ""
        TextBox668.Text = ""
        TextBox667.Text = ""
        TextBox666.Text = ""
        TextBox665.Text = ""
        TextBox663.Text = ""
        TextBox662.Text = ""
        TextBox664.Text = ""

    End Sub

    Private Sub TrackBar21_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar21.Scroll

        ' Fine slider: each step adds 1,000 SCF/day.
        H2scfd = TrackBar21.Value * 1000

        TextBox679.Text = Format(H2scfd, "##,##0") & "  SCF/day H2"
        TextBox680.Text = Format(H2scfd / 24, "##,##0") & "  SCF/hour H2"
    End Sub

    Private Sub TrackBar20_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar20.Scroll

        ' Coarse slider: each step adds 1,000,000 SCF/day, and scrolling it overwrites any value
        ' set by TrackBar21.
        H2scfd = TrackBar20.Value * 1000000

        TextBox679.Text = Format(H2scfd, "##,##0") & "  SCF/day H2"
        TextBox680.Text = Format(H2scfd / 24, "##,##0") & "  SCF/hour H2"

    End Sub

    Private Sub TrackBar19_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar19.Scroll
        ' A whole-number percent. Button101 divides by it, so leaving it at zero makes the gas
        ' figure infinite or NaN.
        SMRHHV = TrackBar19.Value
        TextBox678.Text = Format(SMRHHV, "##,##0") & "% HHV Efficiency"
    End Sub

    Private Sub TrackBar18_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar18.Scroll
        ' Used unscaled, unlike the other cost sliders, so only whole dollars per 1,000 SCF are
        ' possible.
        NatGasCost = TrackBar18.Value
        TextBox677.Text = Format(NatGasCost, "##,##0.00") & "  $/1000 SCF"
    End Sub

    Private Sub TrackBar17_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar17.Scroll
        SMRotherCost = TrackBar17.Value / 100
        TextBox676.Text = Format(SMRotherCost, "##,##0.00") & "  $/100 SCF"
    End Sub
    ''' <summary>
    ''' Estimates hydrogen cost from natural gas use. Gas volume scales with H2 volume and inversely
    ''' with the efficiency percent, and its daily cost follows from the price per 1,000 SCF. That
    ''' cost spread over the H2 volume, plus the other cost, gives $/100 SCF.
    ''' </summary>
    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click

        TextBox675.Text = Format(H2scfd, "##,##0") & " SCF/day"

        ' For example, 1,000,000 SCF/day H2 at 80% gives 1e6 × 320 / 80,000 × 100 = 400,000
        ' SCF/day of gas, which costs 2,000 $/day at 5 $/1000 SCF.
        NGscfd = H2scfd * 320 / (SMRHHV * 1000) * 100
        NGcostDay = NGscfd / 1000 * NatGasCost
        ' 2,000 $/day over 10,000 hundreds of SCF is 0.20; adding 0.30 other cost gives 0.50 $/100
        ' SCF.
        H2costCCF = (NGcostDay / (H2scfd / 100)) + SMRotherCost
        TextBox670.Text = Format(H2costCCF, "##,##0.00") & "  $/100 SCF"

        ' 0.01 × 192 × 2205 = 4,233.6, so 0.50 $/100 SCF becomes 2,116.80 $/Ton. Button103 uses
        ' the same multiplier.
        H2costTon = H2costCCF * 0.01 * 192 * 2205
        TextBox674.Text = Format(H2costTon, "##,##0.00") & "  $/Ton"

    End Sub

    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        TextBox679.Text = ""
        TextBox680.Text = ""
        TextBox678.Text = ""
        TextBox677.Text = ""
        TextBox676.Text = ""
        TextBox675.Text = ""
        TextBox670.Text = ""
        TextBox674.Text = ""
    End Sub

    Private Sub TrackBar26_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar26.Scroll


        ' Each step adds 1,000 SCF/day. Button103 only echoes this volume, and it does not enter
        ' the cost.
        H2Escfd = TrackBar26.Value * 1000

        TextBox686.Text = Format(H2Escfd, "##,##0") & "  SCF/day H2"
        TextBox685.Text = Format(H2Escfd / 24, "##,##0") & "  SCF/hour H2"

    End Sub

    Private Sub TrackBar24_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar24.Scroll
        ' Unscaled kWh per 100 SCF.
        ElectroKWH = TrackBar24.Value
        TextBox684.Text = Format(ElectroKWH, "##,##0") & " kWh / 100scf"
    End Sub

    Private Sub TrackBar23_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar23.Scroll
        ElectroPwrCost = TrackBar23.Value / 100
        TextBox683.Text = Format(ElectroPwrCost, "##,##0.00") & " $/kWh"
    End Sub

    Private Sub TrackBar22_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar22.Scroll
        ElectroOtherCost = TrackBar22.Value / 100
        TextBox682.Text = Format(ElectroOtherCost, "##,##0.00") & "  $/100 SCF"
    End Sub

    ''' <summary>
    ''' Electrolysis cost per 100 SCF is energy use × power price plus other cost, so it does not
    ''' depend on plant size. For example, 6 kWh × 0.05 $/kWh + 0.10 gives 0.40 $/100 SCF, and 0.40
    ''' × 4,233.6 ≈ 1,693 $/Ton, shown without decimals.
    ''' </summary>
    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click

        TextBox681.Text = Format(H2Escfd, "##,##0") & " SCF/day"

        H2EcostCCF = (ElectroKWH * ElectroPwrCost) + ElectroOtherCost
        TextBox671.Text = Format(H2EcostCCF, "##,##0.00") & "  $/100 SCF"
        H2EcostTon = H2EcostCCF * 0.01 * 192 * 2205
        TextBox673.Text = Format(H2EcostTon, "##,##0") & "  $/Ton"

    End Sub

    Private Sub Button104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button104.Click
        TextBox686.Text = ""
        TextBox685.Text = ""
        TextBox684.Text = ""
        TextBox683.Text = ""
        TextBox682.Text = ""
        TextBox681.Text = ""
        TextBox671.Text = ""
        TextBox673.Text = ""
    End Sub

    Private Sub TrackBar25_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar25.Scroll

        ' Each step adds 1,000 SCF/day of the mixed gas.
        DAscfd = TrackBar25.Value * 1000

        TextBox688.Text = Format(DAscfd, "##,##0") & "  SCF/day 75/25 DA"
        TextBox687.Text = Format(DAscfd / 24, "##,##0") & "  SCF/hour 75/25 DA"

    End Sub

    Private Sub TrackBar27_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar27.Scroll
        ' The slider holds tenths, so 15 gives 1.5 kWh/100 SCF, shown with one decimal.
        DApwrRate = (TrackBar27.Value / 10)
        TextBox689.Text = Format(DApwrRate, "##,##0.0") & " kWh/100scf DA"
    End Sub

    Private Sub TrackBar29_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar29.Scroll
        ' Unscaled $/ton of ammonia.
        NH3cost = TrackBar29.Value
        TextBox691.Text = Format(NH3cost, "##,##0") & " $/ton NH3"
    End Sub

    Private Sub TrackBar28_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar28.Scroll
        DApwrCost = (TrackBar28.Value / 100)
        TextBox690.Text = Format(DApwrCost, "##,##0.00") & " $/kWh"
    End Sub

    Private Sub TrackBar30_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar30.Scroll
        DAotherCost = (TrackBar30.Value / 100)
        TextBox692.Text = Format(DAotherCost, "##,##0.00") & "  $/100 SCF DA"
    End Sub

    ''' <summary>
    ''' Sums three costs per 100 SCF of mixed gas (ammonia feed, power and other) and converts the
    ''' total to $/ton. It then restates the volume and the cost for hydrogen alone.
    ''' </summary>
    Private Sub Button105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button105.Click

        TextBox695.Text = Format(DAscfd, "##,##0") & " SCF/day DA"

        ' Feed cost is the ammonia price × a fixed factor × 100, so 400 $/ton gives about 0.405
        ' $/100 SCF.
        DAcostCCF = NH3cost * 1.0131014276625318E-05 * 100
        DApwrCostCCF = DApwrRate * DApwrCost
        ' Adding 1.5 kWh × 0.05 $/kWh = 0.075 and 0.10 other gives about 0.580 $/100 SCF. The
        ' 987.068 multiplier turns that into about 573 $/ton.
        TotalDAcostCCF = DAcostCCF + DApwrCostCCF + DAotherCost
        TextBox693.Text = Format(TotalDAcostCCF, "##,##0.00") & " $/100 SCF DA"
        TotalDAcostTon = TotalDAcostCCF * 987.068
        TextBox694.Text = Format(TotalDAcostTon, "##,##0") & " $/ton DA"

        ' Hydrogen volume is the mixture × 0.75 × 0.8, so 100,000 SCF/day gives 60,000. The cost
        ' divides by the same two factors, which raises it by 1/0.6, so 0.580 becomes about 0.967.
        TotalPureH2scfd = 0.75 * DAscfd * 0.8
        TextBox697.Text = Format(TotalPureH2scfd, "##,##0") & " SCF/day H2"
        TotalPureH2costCCF = TotalDAcostCCF / 0.75 / 0.8
        TextBox696.Text = Format(TotalPureH2costCCF, "##,##0.00") & " $/100 SCF H2"

    End Sub

    Private Sub Button106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button106.Click
        TextBox688.Text = ""
        TextBox687.Text = ""
        TextBox689.Text = ""
        TextBox691.Text = ""
        TextBox690.Text = ""
        TextBox692.Text = ""
        TextBox695.Text = ""
        TextBox693.Text = ""
        TextBox694.Text = ""
        TextBox697.Text = ""
        TextBox696.Text = ""
    End Sub

    Private Sub Button107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button107.Click
        ' Moves the picture down 60 pixels; Button108 moves it back up by the same step.
        PictureBox137.Top = PictureBox137.Top + 60
    End Sub

    Private Sub Button108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button108.Click
        PictureBox137.Top = PictureBox137.Top - 60
    End Sub


    Private Sub ApplyPermanentLicenseeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplyPermanentLicenseeToolStripMenuItem.Click
        Call CheckLicense()
    End Sub

    Private Sub VersionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VersionToolStripMenuItem.Click
        MsgBox("Industrial Gases Desktop 2008, Version 1.1, Copyright 2007-2008, All Rights Reserved, Fenbezasoftware, LLC")

    End Sub

    Private Sub LicenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenseToolStripMenuItem.Click
        ' A new dialog instance is created on each click, and ShowDialog blocks this form until
        ' the dialog closes.
        Dim ASEULA As New frmEULA1
        ASEULA.ShowDialog()

    End Sub

    Private Sub DisclaimerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisclaimerToolStripMenuItem.Click
        MsgBox("Industrial Gases Desktop software should be used for estimation and support purposes only.  This software should not be solely relied upon for design and construction purposes.  Fenbeza Software, LLC makes no claims, representations or warrants regarding accuracy, use or applications of this software.  Users are advised to verify any software results with other resources for confirmation and in keeping with good and standard industry practices. LIMITATION OF WARRANTIES AND LIABILITY: THE PRODUCT IS PROVIDED ON AN AS IS BASIS, WITHOUT ANY  WARRANTIES OR CONDITIONS, EXPRESS OR IMPLIED, INCLUDING, BUT NOT LIMITED TO, ANY IMPLIED WARRANTY OF MERCHANTABILITY OR FITNESS FOR A PARTICULAR PURPOSE, OR ANY WARRANTY ARISING BY LAW, STATUTE, USAGE OF TRADE, OR COURSE OF DEALING. YOU ASSUME ALL RESPONSIBILITY AND RISK FOR THE USE OF THIS PRODUCT AND FENBEZA DISCLAIMS ALL LIABILITY FOR ANY LOSS, INJURY OR DAMAGE RESULTING FROM USE OF THIS PRODUCT, WHETHER DIRECT OR INDIRECT, AND WHETHER OR NOT FENBEZA HAS BEEN ADVISED OF OR HAS KNOWLEDGE OF THE POSSIBILITY OF SUCH LOSS, INJURY OR DAMAGE. IN NO EVENT SHALL FENBEZA HAVE ANY LIABILITY TO YOU OR ANY OTHER PERSON OR ENTITY FOR ANY COMPENSATORY, INDIRECT, INCIDENTAL, SPECIAL, CONSEQUENTIAL OR EXEMPLARY DAMAGES WHATSOEVER, INCLUDING, BUT NOT LIMITED TO, LOSS OF REVENUE OR PROFIT, LOST OR DAMAGED DATA OR OTHER COMMERCIAL OR ECONOMIC LOSS, EVEN IF WE HAVE BEEN ADVISED OF THE POSSIBILITY OF SUCH DAMAGES, OR THEY ARE FORESEEABLE.  WE ARE ALSO NOT RESPONSIBLE FOR CLAIMS BY A THIRD PARTY. OUR MAXIMUM AGGREGATE LIABILITY TO YOU SHALL NOT EXCEED THE AMOUNT PAID BY YOU FOR THE PRODUCT. THE LIMITATIONS IN THIS SECTION SHALL APPLY WHETHER OR NOT THE ALLEGED BREACH OR DEFAULT IS A BREACH OF A FUNDAMENTAL CONDITION OR TERM OR A FUNDAMENTAL BREACH.")
    End Sub

End Class
