' Form event handlers for four gas calculators, each driven only by the values currently in its
' controls. The pricing buttons read a base price and four percentage pairs, compound the price
' over five years and set a product and unit caption. The pressure-build button applies the ideal
' gas law to a tank's volume, maximum and minimum pressure and temperature to show total and
' usable gas. Key filters limit typing in the numeric boxes, and two track bars turn a tank fill
' percentage into gas quantities and scale an evaporation value. The handlers share no state
' except controls and need no call order.
Imports QlmLicenseLib
Imports System.Drawing.Printing

Partial Public Class Form1StartForm
    Inherits System.Windows.Forms.Form

#Region "Pricing & Inflation"

    ''' <summary>
    ''' Carbon dioxide price projection. Every year gets the same growth factor: one plus the sum,
    ''' over four pairs, of a weight percent times an increase percent. The price is compounded from
    ''' the base to years 2 through 5. Buttons 32, 33 and 34 repeat this logic and differ only in
    ''' the gas named in the caption.
    ''' </summary>
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        Dim percentYr2, percentYr3, percentYr4, percentYr5 As Double
        Dim yr2price, yr3price, yr4price, yr5price As Double
        Dim baseprice, index1, index2, index3, index4 As Double
        Dim increase1, increase2, increase3, increase4 As Double

        ' An empty box or text that is not a number is caught here, before CDbl below.
        If Not IsNumeric(TextBox72.Text) Then
            MessageBox.Show("Please enter a numeric Base Price value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox72.Focus()
            Exit Sub
        End If

        ' Sets the caption from the unit choice. The checks run one after another, so if several
        ' were checked the last one would win. If none is checked, TextBox251 keeps whatever text
        ' it had before.
        If RadioButton21.Checked = True Then
            TextBox251.Text = "Carbon Dioxide, $/100 scf"
        End If

        If RadioButton18.Checked = True Then
            TextBox251.Text = "Carbon Dioxide, $/ton"
        End If

        If RadioButton17.Checked = True Then
            TextBox251.Text = "Carbon Dioxide, E/Nm3"
        End If

        If RadioButton19.Checked = True Then
            TextBox251.Text = "Carbon Dioxide, E/ton"
        End If

        ' CDbl is reached only after the IsNumeric check above, so it does not throw on an empty
        ' box.
        baseprice = CDbl(TextBox72.Text)
        ' NumericUpDown.Value is Decimal. It is converted to Double so that every term in the
        ' formula uses the same type. The pairs are 1 with 2, 6 with 5, 4 with 3, and 8 with 7,
        ' matching index1 to index4 and increase1 to increase4.
        index1 = Convert.ToDouble(NumericUpDown1.Value)
        index2 = Convert.ToDouble(NumericUpDown6.Value)
        index3 = Convert.ToDouble(NumericUpDown4.Value)
        index4 = Convert.ToDouble(NumericUpDown8.Value)
        increase1 = Convert.ToDouble(NumericUpDown2.Value)
        increase2 = Convert.ToDouble(NumericUpDown5.Value)
        increase3 = Convert.ToDouble(NumericUpDown3.Value)
        increase4 = Convert.ToDouble(NumericUpDown7.Value)

        ' Each pair adds (index/100)*(increase/100) to the factor. For example, base 10.000 with
        ' index1 = 50, increase1 = 4 and the other pairs at zero gives a factor of 1 + 0.5*0.04 =
        ' 1.02, so yr2price = 10.200.
        yr2price = baseprice * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100)))
        ' Each year multiplies the previous year's price by the same factor. Continuing the
        ' example gives 10.404, then 10.612 and 10.824.
        yr3price = yr2price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100)))
        yr4price = yr3price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100)))
        yr5price = yr4price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100)))

        ' The "##,#0.000" format groups thousands and always shows three decimals. For example,
        ' 1234.5 is shown as "1,234.500".
        TextBox73.Text = Format(baseprice, "##,#0.000")
        TextBox105.Text = Format(yr2price, "##,#0.000")
        TextBox102.Text = Format(yr3price, "##,#0.000")
        TextBox104.Text = Format(yr4price, "##,#0.000")
        TextBox103.Text = Format(yr5price, "##,#0.000")

        ' Year-over-year change. Because the factor never varies, all four values equal factor
        ' minus 1 (0.02 in the example). A base price of 0 makes every price 0, so each division
        ' is 0/0 and gives NaN.
        percentYr2 = ((yr2price - baseprice) / baseprice)
        percentYr3 = ((yr3price - yr2price) / yr2price)
        percentYr4 = ((yr4price - yr3price) / yr3price)
        percentYr5 = ((yr5price - yr4price) / yr4price)

        ' The % format multiplies by 100, so 0.02 is shown as "2.0%".
        TextBox110.Text = Format(percentYr2, "##,#0.0%")
        TextBox107.Text = Format(percentYr3, "##,#0.0%")
        TextBox108.Text = Format(percentYr4, "##,#0.0%")
        TextBox109.Text = Format(percentYr5, "##,#0.0%")

    End Sub

    ''' <summary>
    ''' Same projection as the carbon dioxide handler, with methane in the caption.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        Dim percentYr2, percentYr3, percentYr4, percentYr5 As Double
        Dim yr2price, yr3price, yr4price, yr5price As Double
        Dim baseprice, index1, index2, index3, index4 As Double
        Dim increase1, increase2, increase3, increase4 As Double

        If Not IsNumeric(TextBox72.Text) Then
            MessageBox.Show("Please enter a numeric Base Price value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox72.Focus()
            Exit Sub
        End If

        If RadioButton21.Checked = True Then
            TextBox251.Text = "Methane, $/100 scf"
        End If

        If RadioButton18.Checked = True Then
            TextBox251.Text = "Methane, $/ton"
        End If

        If RadioButton17.Checked = True Then
            TextBox251.Text = "Methane, E/Nm3"
        End If

        If RadioButton19.Checked = True Then
            TextBox251.Text = "Methane, E/ton"
        End If

        baseprice = CDbl(TextBox72.Text)
        index1 = Convert.ToDouble(NumericUpDown1.Value)
        index2 = Convert.ToDouble(NumericUpDown6.Value)
        index3 = Convert.ToDouble(NumericUpDown4.Value)
        index4 = Convert.ToDouble(NumericUpDown8.Value)
        increase1 = Convert.ToDouble(NumericUpDown2.Value)
        increase2 = Convert.ToDouble(NumericUpDown5.Value)
        increase3 = Convert.ToDouble(NumericUpDown3.Value)
        increase4 = Convert.ToDouble(NumericUpDown7.Value)

        yr2price = baseprice * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100)))
        yr3price = yr2price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100)))
        yr4price = yr3price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100)))
        yr5price = yr4price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100)))

        TextBox73.Text = Format(baseprice, "##,#0.000")
        TextBox105.Text = Format(yr2price, "##,#0.000")
        TextBox102.Text = Format(yr3price, "##,#0.000")
        TextBox104.Text = Format(yr4price, "##,#0.000")
        TextBox103.Text = Format(yr5price, "##,#0.000")

        percentYr2 = ((yr2price - baseprice) / baseprice)
        percentYr3 = ((yr3price - yr2price) / yr2price)
        percentYr4 = ((yr4price - yr3price) / yr3price)
        percentYr5 = ((yr5price - yr4price) / yr4price)


        TextBox110.Text = Format(percentYr2, "##,#0.0%")
        TextBox107.Text = Format(percentYr3, "##,#0.0%")
        TextBox108.Text = Format(percentYr4, "##,#0.0%")
        TextBox109.Text = Format(percentYr5, "##,#0.0%")

    End Sub

    ''' <summary>
    ''' Same projection as the carbon dioxide handler, with propane in the caption.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        Dim percentYr2, percentYr3, percentYr4, percentYr5 As Double
        Dim yr2price, yr3price, yr4price, yr5price As Double
        Dim baseprice, index1, index2, index3, index4 As Double
        Dim increase1, increase2, increase3, increase4 As Double

        If Not IsNumeric(TextBox72.Text) Then
            MessageBox.Show("Please enter a numeric Base Price value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox72.Focus()
            Exit Sub
        End If

        If RadioButton21.Checked = True Then
            TextBox251.Text = "Propane, $/100 scf"
        End If

        If RadioButton18.Checked = True Then
            TextBox251.Text = "Propane, $/ton"
        End If

        If RadioButton17.Checked = True Then
            TextBox251.Text = "Propane, E/Nm3"
        End If

        If RadioButton19.Checked = True Then
            TextBox251.Text = "Propane, E/ton"
        End If

        baseprice = CDbl(TextBox72.Text)
        index1 = Convert.ToDouble(NumericUpDown1.Value)
        index2 = Convert.ToDouble(NumericUpDown6.Value)
        index3 = Convert.ToDouble(NumericUpDown4.Value)
        index4 = Convert.ToDouble(NumericUpDown8.Value)
        increase1 = Convert.ToDouble(NumericUpDown2.Value)
        increase2 = Convert.ToDouble(NumericUpDown5.Value)
        increase3 = Convert.ToDouble(NumericUpDown3.Value)
        increase4 = Convert.ToDouble(NumericUpDown7.Value)

        yr2price = baseprice * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100)))
        yr3price = yr2price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100)))
        yr4price = yr3price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100)))
        yr5price = yr4price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100)))

        TextBox73.Text = Format(baseprice, "##,#0.000")
        TextBox105.Text = Format(yr2price, "##,#0.000")
        TextBox102.Text = Format(yr3price, "##,#0.000")
        TextBox104.Text = Format(yr4price, "##,#0.000")
        TextBox103.Text = Format(yr5price, "##,#0.000")

        percentYr2 = ((yr2price - baseprice) / baseprice)
        percentYr3 = ((yr3price - yr2price) / yr2price)
        percentYr4 = ((yr4price - yr3price) / yr3price)
        percentYr5 = ((yr5price - yr4price) / yr4price)


        TextBox110.Text = Format(percentYr2, "##,#0.0%")
        TextBox107.Text = Format(percentYr3, "##,#0.0%")
        TextBox108.Text = Format(percentYr4, "##,#0.0%")
        TextBox109.Text = Format(percentYr5, "##,#0.0%")
    End Sub

    ''' <summary>
    ''' Same projection as the carbon dioxide handler, with ammonia in the caption.
    ''' </summary>
    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        Dim percentYr2, percentYr3, percentYr4, percentYr5 As Double
        Dim yr2price, yr3price, yr4price, yr5price As Double
        Dim baseprice, index1, index2, index3, index4 As Double
        Dim increase1, increase2, increase3, increase4 As Double

        If Not IsNumeric(TextBox72.Text) Then
            MessageBox.Show("Please enter a numeric Base Price value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox72.Focus()
            Exit Sub
        End If

        If RadioButton21.Checked = True Then
            TextBox251.Text = "Ammonia, $/100 scf"
        End If

        If RadioButton18.Checked = True Then
            TextBox251.Text = "Ammonia, $/ton"
        End If

        If RadioButton17.Checked = True Then
            TextBox251.Text = "Ammonia, E/Nm3"
        End If

        If RadioButton19.Checked = True Then
            TextBox251.Text = "Ammonia, E/ton"
        End If


        baseprice = CDbl(TextBox72.Text)
        index1 = Convert.ToDouble(NumericUpDown1.Value)
        index2 = Convert.ToDouble(NumericUpDown6.Value)
        index3 = Convert.ToDouble(NumericUpDown4.Value)
        index4 = Convert.ToDouble(NumericUpDown8.Value)
        increase1 = Convert.ToDouble(NumericUpDown2.Value)
        increase2 = Convert.ToDouble(NumericUpDown5.Value)
        increase3 = Convert.ToDouble(NumericUpDown3.Value)
        increase4 = Convert.ToDouble(NumericUpDown7.Value)

        yr2price = baseprice * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100)))
        yr3price = yr2price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100)))
        yr4price = yr3price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100)))
        yr5price = yr4price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100)))

        TextBox73.Text = Format(baseprice, "##,#0.000")
        TextBox105.Text = Format(yr2price, "##,#0.000")
        TextBox102.Text = Format(yr3price, "##,#0.000")
        TextBox104.Text = Format(yr4price, "##,#0.000")
        TextBox103.Text = Format(yr5price, "##,#0.000")

        percentYr2 = ((yr2price - baseprice) / baseprice)
        percentYr3 = ((yr3price - yr2price) / yr2price)
        percentYr4 = ((yr4price - yr3price) / yr3price)
        percentYr5 = ((yr5price - yr4price) / yr4price)


        TextBox110.Text = Format(percentYr2, "##,#0.0%")
        TextBox107.Text = Format(percentYr3, "##,#0.0%")
        TextBox108.Text = Format(percentYr4, "##,#0.0%")
        TextBox109.Text = Format(percentYr5, "##,#0.0%")
    End Sub

    ''' <summary>
    ''' Blanks the caption, all pricing outputs and the base price input. The NumericUpDown
    ''' percentages keep their values.
    ''' </summary>
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click

        TextBox251.Text = ""
        TextBox73.Text = ""
        TextBox105.Text = ""
        TextBox102.Text = ""
        TextBox104.Text = ""
        TextBox103.Text = ""
        TextBox110.Text = ""
        TextBox107.Text = ""
        TextBox108.Text = ""
        TextBox109.Text = ""
        TextBox72.Text = ""
    End Sub
#End Region

#Region "Pressure Build"
    ''' <summary>
    ''' Computes the moles at maximum and at minimum pressure with n = PV/(RT), then turns them into
    ''' SCF and Nm3 totals and the usable difference between the two.
    ''' </summary>
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        'The equation is nRT = PV where n = moles, R= gas constant, T = absolute temp in Kelvin, P = absolute press in pascals and V = volume in m3

        Dim nMax, nMin, T1, T2, T3, T5, R, Volume, Volume2, MinPress, MaxPress, TempK, SCFtot, Nm3tot, SCFuse, Nm3use, SCFmin, Nm3min As Double
        ' The key filters accept several dots, for example "1.2.3", so this check is still needed
        ' before CDbl.
        If Not IsNumeric(TextBox257.Text) Then
            MessageBox.Show("Please enter a Water Volume value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox257.Focus()
            Exit Sub
        End If
        If Not IsNumeric(TextBox258.Text) Then
            MessageBox.Show("Please enter a Maximum Tank Pressure", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox258.Focus()
            Exit Sub
        End If
        If Not IsNumeric(TextBox259.Text) Then
            MessageBox.Show("Please enter a Minimum Tank Pressure", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox259.Focus()
            Exit Sub
        End If
        If Not IsNumeric(TextBox260.Text) Then
            MessageBox.Show("Please enter an Ambient Temperature", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox260.Focus()
            Exit Sub
        End If
        T1 = CDbl(TextBox257.Text)
        T2 = CDbl(TextBox258.Text)
        T3 = CDbl(TextBox259.Text)
        T5 = CDbl(TextBox260.Text)
        ' The gas constant in J/(mol K), which matches pascals, cubic metres and kelvin.
        R = 8.314
        ' Exactly one volume unit must be checked. If none is, Volume stays 0 and every output is
        ' 0. The divisors are cubic metre equivalents: 264 for US gallons and 35.31 for cubic
        ' feet.
        If RadioButton20.Checked = True Then      'Converts liquid tank volume to m3
            Volume = T1 / 264
        End If
        If RadioButton22.Checked = True Then
            Volume = T1 / 35.31
        End If
        If RadioButton23.Checked = True Then
            Volume = T1
        End If

        ' One unit choice serves both pressures, so the maximum and minimum must be entered in the
        ' same unit. The multipliers give pascals: 6895 per psi, 100000 per bar and 1000000 per
        ' MPa.
        If RadioButton26.Checked = True Then       ' Pressure is converted to pascals
            MaxPress = (T2 * 6895)
        End If
        If RadioButton25.Checked = True Then
            MaxPress = (T2 * 100000)
        End If
        If RadioButton24.Checked = True Then
            MaxPress = (T2 * 1000000)
        End If
        If RadioButton26.Checked = True Then       ' Pressure is converted to pascals
            MinPress = (T3 * 6895)
        End If
        If RadioButton25.Checked = True Then
            MinPress = (T3 * 100000)
        End If
        If RadioButton24.Checked = True Then
            MinPress = (T3 * 1000000)
        End If

        ' Fahrenheit or Celsius to kelvin. For example, 68 F gives 5/9*36 + 273.2 = 293.2 K. If
        ' neither option is checked, TempK stays 0 and the divisions below produce infinite or NaN
        ' results.
        If RadioButton29.Checked = True Then       ' Temp is converted to kelvin
            TempK = (5 / 9 * (T5 - 32)) + 273.2
        End If
        If RadioButton28.Checked = True Then
            TempK = (T5 + 273.2)
        End If
        ' Example: 1 m3 at 10 bar (1,000,000 Pa) and 293.2 K gives 1,000,000 / (8.314*293.2),
        ' which is about 410.2 mol.
        nMax = (Volume * MaxPress) / (R * TempK)

        ' The volume is scaled from the ambient temperature to 273.2 K. For example, 1 m3 at 293.2
        ' K becomes about 0.9318.
        Volume2 = Volume * 273.2 / TempK        'the tank volume is temperature adjusted (ie smaller at standard when hot)
        ' Example: 410.2 mol * 2 * 0.423 is about 347.0. The total shown adds the adjusted volume,
        ' 0.9318*35.31 = 32.9, so the display reads about "379.95 SCF".
        SCFtot = nMax * 2 * 0.423
        TextBox261.Text = Format(Volume2 * 35.31 + SCFtot, "##,##0.00") & " SCF"   'displaying scf
        ' Same example in metric: 410.2 * 0.02226 is about 9.13, plus 0.93 for the adjusted
        ' volume, shown as about "10.06 Nm3".
        Nm3tot = (nMax * 2 * 0.01113)
        TextBox262.Text = Format(Volume2 + Nm3tot, "##,##0.00") & " Nm3"          'displaying Nm3

        ' Same formula at the minimum pressure. In the example, 2 bar gives about 82.0 mol, 69.4
        ' SCF and 1.83 Nm3.
        nMin = (Volume * MinPress) / (R * TempK)      'Equals moles of gas in tank at minimum pressure and temp 
        SCFmin = nMin * 2 * 0.423
        Nm3min = (nMin * 2 * 0.01113)
        ' The usable amount subtracts only the mole-based terms. The Volume2 term added to the
        ' displayed totals never enters it. The example gives about 347.0 - 69.4 = 277.6 SCF and
        ' 9.13 - 1.83 = 7.30 Nm3.
        SCFuse = SCFtot - SCFmin
        TextBox264.Text = Format(SCFuse, "##,##0.00") & " SCF"   'displaying scf
        Nm3use = Nm3tot - Nm3min
        TextBox265.Text = Format(Nm3use, "##,##0.00") & " Nm3"   'displaying Nm3

    End Sub

    ''' <summary>
    ''' Typing filter. Control characters such as Backspace and the dot pass through, and any other
    ''' non-digit is discarded by setting Handled. The minus sign is also blocked, so negative
    ''' values cannot be typed; the filter does not apply to pasted text.
    ''' </summary>
    Private Sub TextBox257_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox257.KeyPress
        If Char.IsControl(e.KeyChar) = True Then
            Exit Sub
        End If

        If e.KeyChar = "." Then Exit Sub
        If Char.IsDigit(e.KeyChar) = False Then e.Handled = True


    End Sub

    ''' <summary>
    ''' Same filter as TextBox257, for the maximum pressure.
    ''' </summary>
    Private Sub TextBox258_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox258.KeyPress
        If Char.IsControl(e.KeyChar) = True Then
            Exit Sub
        End If

        If e.KeyChar = "." Then Exit Sub
        If Char.IsDigit(e.KeyChar) = False Then e.Handled = True

    End Sub

    ''' <summary>
    ''' Same filter as TextBox257, for the minimum pressure.
    ''' </summary>
    Private Sub TextBox259_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox259.KeyPress
        If Char.IsControl(e.KeyChar) = True Then
            Exit Sub
        End If

        If e.KeyChar = "." Then Exit Sub
        If Char.IsDigit(e.KeyChar) = False Then e.Handled = True

    End Sub

    ''' <summary>
    ''' Same filter as TextBox257, for the ambient temperature.
    ''' </summary>
    Private Sub TextBox260_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox260.KeyPress
        If Char.IsControl(e.KeyChar) = True Then
            Exit Sub
        End If


        If e.KeyChar = "." Then Exit Sub
        If Char.IsDigit(e.KeyChar) = False Then e.Handled = True


    End Sub


    ''' <summary>
    ''' Same digit-and-dot filter as TextBox257.
    ''' </summary>
    Private Sub TextBox416_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox416.KeyPress
        If Char.IsControl(e.KeyChar) = True Then
            Exit Sub
        End If

        If e.KeyChar = "." Then Exit Sub
        If Char.IsDigit(e.KeyChar) = False Then e.Handled = True

    End Sub


    ''' <summary>
    ''' Restores the results to their bare unit labels, the same suffixes the calculation appends,
    ''' and blanks the four inputs.
    ''' </summary>
    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click

        TextBox257.Text = ""
        TextBox258.Text = ""
        TextBox259.Text = ""
        TextBox260.Text = ""
        TextBox261.Text = "SCF"
        TextBox262.Text = "Nm3"
        TextBox264.Text = "SCF"
        TextBox265.Text = "Nm3"


    End Sub

#End Region

#Region "Utilities"
    ''' <summary>
    ''' These handlers have empty bodies, so the events they are bound to run no code here.
    ''' </summary>
    Private Sub TabPage38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage38.Click

    End Sub

    Private Sub GroupBox22_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox22.Enter

    End Sub

    Private Sub RadioButton35_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton35.CheckedChanged

    End Sub

    Private Sub RadioButton39_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton39.CheckedChanged

    End Sub

    Private Sub GroupBox21_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox21.Enter

    End Sub

    ''' <summary>
    ''' TrackBar1_Scroll writes TextBox354, so this handler runs on every scroll and does nothing.
    ''' </summary>
    Private Sub TextBox354_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox354.TextChanged

    End Sub
#End Region

#Region "Trackbar"
    ''' <summary>
    ''' Converts the tank fill level into gas equivalents for nine gases. The amount is fill
    ''' fraction times rated capacity times a gas-specific coefficient, in gallons for SCF and in
    ''' litres for Nm3.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        Dim LiqGal, LiqLit, O2scf, O2nm3, LiqTankPC As Double
        Dim N2scf, N2nm3, Arscf, Arnm3, H2scf, H2nm3, CO2scf, CO2nm3, CH4scf, CH4nm3, C3H8scf, C3H8nm3, NH3scf, NH3nm3, Hescf, Henm3 As Double

        ' The track bar value is read as a percentage and divided by 100 below.
        LiqTankPC = TrackBar1.Value
        ' Assigning a Double to Text relies on implicit conversion to String, for example 50
        ' becomes "50".
        TextBox342.Text = LiqTankPC
        ' Each option sets a paired capacity in gallons and litres. If none is checked, both stay
        ' 0 and every quantity shown is 0.
        If RadioButton27.Checked = True Then
            LiqGal = 45
            LiqLit = 170
        End If
        If RadioButton30.Checked = True Then
            LiqGal = 300
            LiqLit = 1135
        End If
        If RadioButton31.Checked = True Then
            LiqGal = 500
            LiqLit = 1890
        End If
        If RadioButton32.Checked = True Then
            LiqGal = 900
            LiqLit = 3405
        End If
        If RadioButton33.Checked = True Then
            LiqGal = 1500
            LiqLit = 5680
        End If
        If RadioButton34.Checked = True Then
            LiqGal = 3000
            LiqLit = 11355
        End If
        If RadioButton35.Checked = True Then
            LiqGal = 6000
            LiqLit = 22710
        End If
        If RadioButton36.Checked = True Then
            LiqGal = 9000
            LiqLit = 34065
        End If
        If RadioButton37.Checked = True Then
            LiqGal = 11000
            LiqLit = 41635
        End If
        If RadioButton38.Checked = True Then
            LiqGal = 13000
            LiqLit = 49205
        End If
        If RadioButton39.Checked = True Then
            LiqGal = 18000
            LiqLit = 68130
        End If

        ' Example: 50% of a 1500 gallon tank gives 0.5*1500*115.1 = 86,325, shown as "86,325 SCF".
        ' With 5680 litres, 0.5*5680*0.7983 = 2267.2, shown as "2,267 Nm3" because "##,##0" rounds
        ' to whole units.
        O2scf = (((LiqTankPC / 100) * LiqGal) * 115.1)              ' numbers are cooeff for liquid gas conversion
        TextBox343.Text = Format(O2scf, "##,##0") & " SCF"
        O2nm3 = ((LiqTankPC / 100) * LiqLit) * 0.7983
        TextBox344.Text = Format(O2nm3, "##,##0") & " Nm3"
        N2scf = (((LiqTankPC / 100) * LiqGal) * 93.11)
        TextBox348.Text = Format(N2scf, "##,##0") & " SCF"
        N2nm3 = ((LiqTankPC / 100) * LiqLit) * 0.6464
        TextBox347.Text = Format(N2nm3, "##,##0") & " Nm3"
        Arscf = (((LiqTankPC / 100) * LiqGal) * 112.5)
        TextBox350.Text = Format(Arscf, "##,##0") & " SCF"
        Arnm3 = ((LiqTankPC / 100) * LiqLit) * 0.7812
        TextBox349.Text = Format(Arnm3, "##,##0") & " Nm3"
        H2scf = (((LiqTankPC / 100) * LiqGal) * 113.41)
        TextBox352.Text = Format(H2scf, "##,##0") & " SCF"
        H2nm3 = ((LiqTankPC / 100) * LiqLit) * 0.7881
        TextBox351.Text = Format(H2nm3, "##,##0") & " Nm3"
        Hescf = (((LiqTankPC / 100) * LiqGal) * 100.8)
        TextBox354.Text = Format(Hescf, "##,##0") & " SCF"
        Henm3 = ((LiqTankPC / 100) * LiqLit) * 0.6998
        TextBox353.Text = Format(Henm3, "##,##0") & " Nm3"
        CO2scf = (((LiqTankPC / 100) * LiqGal) * 74.04)
        TextBox346.Text = Format(CO2scf, "##,##0") & " SCF"
        CO2nm3 = ((LiqTankPC / 100) * LiqLit) * 0.5134
        TextBox345.Text = Format(CO2nm3, "##,##0") & " Nm3"
        CH4scf = (((LiqTankPC / 100) * LiqGal) * 85.42)
        TextBox356.Text = Format(CH4scf, "##,##0") & " SCF"
        CH4nm3 = ((LiqTankPC / 100) * LiqLit) * 0.595
        TextBox355.Text = Format(CH4nm3, "##,##0") & " Nm3"
        C3H8scf = (((LiqTankPC / 100) * LiqGal) * 36.5)
        TextBox358.Text = Format(C3H8scf, "##,##0") & " SCF"
        C3H8nm3 = ((LiqTankPC / 100) * LiqLit) * 0.2534
        TextBox357.Text = Format(C3H8nm3, "##,##0") & " Nm3"
        NH3scf = (((LiqTankPC / 100) * LiqGal) * 233.87)
        TextBox360.Text = Format(NH3scf, "##,##0") & " SCF"
        NH3nm3 = ((LiqTankPC / 100) * LiqLit) * 1.6238
        TextBox359.Text = Format(NH3nm3, "##,##0") & " Nm3"
    End Sub

    ''' <summary>
    ''' Same digit-and-dot filter as TextBox257.
    ''' </summary>
    Private Sub TextBox361_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox361.KeyPress
        If Char.IsControl(e.KeyChar) = True Then
            Exit Sub
        End If

        If e.KeyChar = "." Then Exit Sub
        If Char.IsDigit(e.KeyChar) = False Then e.Handled = True

    End Sub

    ''' <summary>
    ''' The track bar moves in whole steps. Dividing by 4 gives quarter steps, so a value of 3 shows
    ''' 0.75 through implicit Double-to-String conversion.
    ''' </summary>
    Private Sub TrackBar2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll
        Dim EvapRate As Double
        EvapRate = TrackBar2.Value / 4
        TextBox362.Text = EvapRate

    End Sub

#End Region

End Class
