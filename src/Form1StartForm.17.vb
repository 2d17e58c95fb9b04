' Converts a typed quantity of carbon dioxide, methane or propane from one chosen unit into seven
' units (lbs, kg, ton, SCF, Nm3, gallon, liter) and shows each result on the form. Each of the
' three button handlers checks TextBox1, stores it in quant and writes the gas name to TextBox24.
' It then runs one block per unit radio button, and the checked button tells it which unit the
' input is in. Results pass through the variables lbs, kg, tons, SCF, Nm3, gal and liter before
' reaching their text boxes, so those variables keep the figures from the last click.
Imports QlmLicenseLib
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System.Drawing.Printing

Partial Public Class Form1StartForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Carbon dioxide handler. Each unit has its own If rather than an ElseIf chain. If no unit
    ''' button is checked, only TextBox24 changes and the seven result boxes keep the text from an
    ''' earlier click. If more than one were checked, the later block would overwrite the earlier
    ''' one's output.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button6.Click
        'Enter quantity
        If Not IsNumeric(TextBox1.Text) Then
            MessageBox.Show("Please enter a numeric Quantity value", _
                    "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox1.Focus()
            Exit Sub
        End If
        ' quant is the only input every branch below reads. Each branch derives all seven outputs
        ' from it or from lbs.
        quant = TextBox1.Text
        ' The gas label is written before any unit branch runs, so it changes even when no unit
        ' radio button is checked.
        TextBox24.Text = "Carbon Dioxide"
        'Measured in SCF
        If RadioButton1.Checked = True Then
            ' SCF input. Each output is quant times a gas-specific factor. The format "##,#0.000"
            ' groups thousands and keeps three decimals. For example, 100 SCF gives 11.44, shown
            ' as "11.440 lbs".
            lbs = quant * 0.1144 'lbs
            TextBox3.Text = Format(lbs, "##,#0.000") & " " & "lbs"

            kg = quant * 0.05189
            TextBox4.Text = Format(kg, "##,#0.000") & " " & "kg"

            ' Tons come from the pounds just computed, at 2205 lbs per ton, not from quant
            ' directly. For 100 SCF, 11.44 / 2205 is about 0.00519, displayed as "0.005 ton".
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") & " " & "ton"

            SCF = quant 'SCF
            TextBox6.Text = Format(SCF, "##,#0.000") & " " & "SCF"

            ' The SCF-to-Nm3 factor 0.02628 is the same in all three gases' SCF branches. The
            ' reverse Nm3-to-SCF factor 38.04 is also shared by all three gases.
            Nm3 = quant * 0.02628
            TextBox5.Text = Format(Nm3, "##,#0.000") & " " & "Nm3"

            ' With 100 SCF, gallons are 1.3506, shown as "1.351 gallon" after rounding to three
            ' decimals, and liters are 5.113.
            gal = quant * 0.013506
            TextBox8.Text = Format(gal, "##,#0.000") & " " & "gallon"

            liter = quant * 0.05113
            TextBox7.Text = Format(liter, "##,#0.000") & " " & "liter"
        End If
        'Conversions if measured in Nm3
        If RadioButton2.Checked = True Then
            ' Nm3 input. Nm3 is set to quant unchanged, and the other six units use factors per
            ' normal cubic metre of carbon dioxide.
            lbs = quant * 4.359 'lbs
            TextBox3.Text = Format(lbs, "##,#0.000") & " " & "lbs"

            kg = quant * 1.9772
            TextBox4.Text = Format(kg, "##,#0.000") & " " & "kg"

            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") & " " & "ton"

            SCF = quant * 38.04 'SCF
            TextBox6.Text = Format(SCF, "##,#0.000") & " " & "SCF"

            Nm3 = quant
            TextBox5.Text = Format(Nm3, "##,#0.000") & " " & "Nm3"

            gal = quant * 0.5146
            TextBox8.Text = Format(gal, "##,#0.000") & " " & "gallon"

            liter = quant * 1.948
            TextBox7.Text = Format(liter, "##,#0.000") & " " & "liter"
        End If
        'Conversions if measured in lbs
        If RadioButton4.Checked = True Then
            ' Pounds input. The kg factor 0.453515 is shared by all three gases. Tons again divide
            ' by 2205, so 2205 lbs shows as "1.000 ton".
            lbs = quant 'lbs
            TextBox3.Text = Format(lbs, "##,#0.000") & " " & "lbs"

            kg = quant * 0.453515
            TextBox4.Text = Format(kg, "##,#0.000") & " " & "kg"

            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") & " " & "ton"

            SCF = quant * 8.741 'SCF
            TextBox6.Text = Format(SCF, "##,#0.000") & " " & "SCF"

            Nm3 = quant * 0.2294
            TextBox5.Text = Format(Nm3, "##,#0.000") & " " & "Nm3"

            gal = quant * 0.11806
            TextBox8.Text = Format(gal, "##,#0.000") & " " & "gallon"

            liter = quant * 0.4469
            TextBox7.Text = Format(liter, "##,#0.000") & " " & "liter"
        End If
        'Conversions if measured in kg
        If RadioButton3.Checked = True Then
            ' Kilogram input. Pounds use 2.205 per kg, which matches the 2205 lbs per ton used for
            ' tons. As a result, 1000 kg shows as "1.000 ton" here, agreeing with the tons branch.
            lbs = quant * 2.205 'lbs
            TextBox3.Text = Format(lbs, "##,#0.000") & " " & "lbs"

            kg = quant
            TextBox4.Text = Format(kg, "##,#0.000") & " " & "kg"

            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") & " " & "ton"

            SCF = quant * 19.253 'SCF
            TextBox6.Text = Format(SCF, "##,#0.000") & " " & "SCF"

            Nm3 = quant * 0.5058
            TextBox5.Text = Format(Nm3, "##,#0.000") & " " & "Nm3"

            gal = quant * 0.2603
            TextBox8.Text = Format(gal, "##,#0.000") & " " & "gallon"

            liter = quant * 0.986
            TextBox7.Text = Format(liter, "##,#0.000") & " " & "liter"
        End If
        'Conversions if measured in tons
        If RadioButton5.Checked = True Then
            ' Ton input. This is the only branch where tons come straight from quant. Pounds are
            ' 2205 per ton and kg are 1000 per ton. For carbon dioxide, the SCF, Nm3, gallon and
            ' liter factors are exactly 1000 times the kg-branch factors (19.253, 0.5058, 0.2603,
            ' 0.986).
            lbs = quant * 2205 'lbs
            TextBox3.Text = Format(lbs, "##,#0.000") & " " & "lbs"

            kg = quant * 1000
            TextBox4.Text = Format(kg, "##,#0.000") & " " & "kg"

            tons = quant
            TextBox9.Text = Format(tons, "##,#0.000") & " " & "ton"

            SCF = quant * 19253 'SCF
            TextBox6.Text = Format(SCF, "##,#0.000") & " " & "SCF"

            Nm3 = quant * 505.8
            TextBox5.Text = Format(Nm3, "##,#0.000") & " " & "Nm3"

            gal = quant * 260.3
            TextBox8.Text = Format(gal, "##,#0.000") & " " & "gallon"

            liter = quant * 986
            TextBox7.Text = Format(liter, "##,#0.000") & " " & "liter"
        End If
        'Conversions if measured in gal
        If RadioButton7.Checked = True Then
            ' Gallon input. The gallon-to-liter factor 3.785 is the same for every gas, because
            ' both units are volumes of the same material.
            lbs = quant * 8.47 'lbs
            TextBox3.Text = Format(lbs, "##,#0.000") & " " & "lbs"

            kg = quant * 3.842
            TextBox4.Text = Format(kg, "##,#0.000") & " " & "kg"

            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") & " " & "ton"

            SCF = quant * 74.04 'SCF
            TextBox6.Text = Format(SCF, "##,#0.000") & " " & "SCF"

            Nm3 = quant * 1.9431
            TextBox5.Text = Format(Nm3, "##,#0.000") & " " & "Nm3"

            gal = quant
            TextBox8.Text = Format(gal, "##,#0.000") & " " & "gallon"

            liter = quant * 3.785
            TextBox7.Text = Format(liter, "##,#0.000") & " " & "liter"
        End If
        'Conversions if measured in Liters
        If RadioButton6.Checked = True Then
            ' Liter input. The liter-to-gallon factor 0.2642 is shared by all three gases. For
            ' example, 10 liters gives 2.642, shown as "2.642 gallon".
            lbs = quant * 2.238 'lbs
            TextBox3.Text = Format(lbs, "##,#0.000") & " " & "lbs"

            kg = quant * 1.0151
            TextBox4.Text = Format(kg, "##,#0.000") & " " & "kg"

            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") & " " & "ton"

            SCF = quant * 19.562 'SCF
            TextBox6.Text = Format(SCF, "##,#0.000") & " " & "SCF"

            Nm3 = quant * 0.5134
            TextBox5.Text = Format(Nm3, "##,#0.000") & " " & "Nm3"

            gal = quant * 0.2642
            TextBox8.Text = Format(gal, "##,#0.000") & " " & "gallon"

            liter = quant
            TextBox7.Text = Format(liter, "##,#0.000") & " " & "liter"
        End If
    End Sub

    ''' <summary>
    ''' Methane handler. It has the same validation, branch layout and output boxes as the carbon
    ''' dioxide handler; only the gas label and the factors differ.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button7.Click
        'Enter quantity
        If Not IsNumeric(TextBox1.Text) Then
            MessageBox.Show("Please enter a numeric Quantity value", _
                    "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox1.Focus()
            Exit Sub
        End If
        ' Like the other handlers, this overwrites the shared conversion variables, so after this
        ' click they hold methane figures.
        quant = TextBox1.Text
        TextBox24.Text = "Methane"
        'Measured in SCF
        If RadioButton1.Checked = True Then
            ' SCF input for methane. For example, 1000 SCF gives 41.5 lbs and 18.8 kg, and tons
            ' are 41.5 / 2205, about 0.019.
            lbs = quant * 0.0415 'lbs
            TextBox3.Text = Format(lbs, "##,#0.000") & " " & "lbs"

            kg = quant * 0.0188
            TextBox4.Text = Format(kg, "##,#0.000") & " " & "kg"

            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") & " " & "ton"

            SCF = quant 'SCF
            TextBox6.Text = Format(SCF, "##,#0.000") & " " & "SCF"

            Nm3 = quant * 0.02628
            TextBox5.Text = Format(Nm3, "##,#0.000") & " " & "Nm3"

            gal = quant * 0.0117
            TextBox8.Text = Format(gal, "##,#0.000") & " " & "gallon"

            liter = quant * 0.0443
            TextBox7.Text = Format(liter, "##,#0.000") & " " & "liter"
        End If
        'Conversions if measured in Nm3
        If RadioButton2.Checked = True Then
            ' Nm3 input for methane. SCF still uses the 38.04 factor shared by every gas, since
            ' that conversion depends only on volume.
            lbs = quant * 1.5787 'lbs
            TextBox3.Text = Format(lbs, "##,#0.000") & " " & "lbs"

            kg = quant * 0.717
            TextBox4.Text = Format(kg, "##,#0.000") & " " & "kg"

            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") & " " & "ton"

            SCF = quant * 38.04 'SCF
            TextBox6.Text = Format(SCF, "##,#0.000") & " " & "SCF"

            Nm3 = quant
            TextBox5.Text = Format(Nm3, "##,#0.000") & " " & "Nm3"

            gal = quant * 0.444
            TextBox8.Text = Format(gal, "##,#0.000") & " " & "gallon"

            liter = quant * 1.681
            TextBox7.Text = Format(liter, "##,#0.000") & " " & "liter"
        End If
        'Conversions if measured in lbs
        If RadioButton4.Checked = True Then
            ' Pounds input for methane. The lbs-to-kg and lbs-to-ton steps are identical to the
            ' other gases; only the volume-side factors are methane-specific.
            lbs = quant 'lbs
            TextBox3.Text = Format(lbs, "##,#0.000") & " " & "lbs"

            kg = quant * 0.453515
            TextBox4.Text = Format(kg, "##,#0.000") & " " & "kg"

            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") & " " & "ton"

            SCF = quant * 24.09 'SCF
            TextBox6.Text = Format(SCF, "##,#0.000") & " " & "SCF"

            Nm3 = quant * 0.6334
            TextBox5.Text = Format(Nm3, "##,#0.000") & " " & "Nm3"

            gal = quant * 0.283
            TextBox8.Text = Format(gal, "##,#0.000") & " " & "gallon"

            liter = quant * 1.071
            TextBox7.Text = Format(liter, "##,#0.000") & " " & "liter"
        End If
        'Conversions if measured in kg
        If RadioButton3.Checked = True Then
            ' Kilogram input for methane. Tons follow the kg-to-lbs-to-tons path, so 1000 kg gives
            ' 2205 lbs and "1.000 ton".
            lbs = quant * 2.205 'lbs
            TextBox3.Text = Format(lbs, "##,#0.000") & " " & "lbs"

            kg = quant
            TextBox4.Text = Format(kg, "##,#0.000") & " " & "kg"

            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") & " " & "ton"

            SCF = quant * 53.19 'SCF
            TextBox6.Text = Format(SCF, "##,#0.000") & " " & "SCF"

            Nm3 = quant * 1.395
            TextBox5.Text = Format(Nm3, "##,#0.000") & " " & "Nm3"

            gal = quant * 0.63
            TextBox8.Text = Format(gal, "##,#0.000") & " " & "gallon"

            liter = quant * 2.36
            TextBox7.Text = Format(liter, "##,#0.000") & " " & "liter"
        End If
        'Conversions if measured in tons
        If RadioButton5.Checked = True Then
            ' Ton input for methane. These factors sit close to 1000 times the kg-branch factors
            ' but are not exact multiples of them (for example, 1384 against 1.395, and 625
            ' against 0.63).
            lbs = quant * 2205 'lbs
            TextBox3.Text = Format(lbs, "##,#0.000") & " " & "lbs"

            kg = quant * 1000
            TextBox4.Text = Format(kg, "##,#0.000") & " " & "kg"

            tons = quant
            TextBox9.Text = Format(tons, "##,#0.000") & " " & "ton"

            SCF = quant * 53190 'SCF
            TextBox6.Text = Format(SCF, "##,#0.000") & " " & "SCF"

            Nm3 = quant * 1384
            TextBox5.Text = Format(Nm3, "##,#0.000") & " " & "Nm3"

            gal = quant * 625
            TextBox8.Text = Format(gal, "##,#0.000") & " " & "gallon"

            liter = quant * 2366
            TextBox7.Text = Format(liter, "##,#0.000") & " " & "liter"
        End If
        'Conversions if measured in gal
        If RadioButton7.Checked = True Then
            ' Gallon input for methane. Pounds and kg are per gallon of methane, and liters use
            ' the shared 3.785.
            lbs = quant * 3.528  'lbs
            TextBox3.Text = Format(lbs, "##,#0.000") & " " & "lbs"

            kg = quant * 1.6
            TextBox4.Text = Format(kg, "##,#0.000") & " " & "kg"

            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") & " " & "ton"

            SCF = quant * 85.42 'SCF
            TextBox6.Text = Format(SCF, "##,#0.000") & " " & "SCF"

            Nm3 = quant * 2.25
            TextBox5.Text = Format(Nm3, "##,#0.000") & " " & "Nm3"

            gal = quant
            TextBox8.Text = Format(gal, "##,#0.000") & " " & "gallon"

            liter = quant * 3.785
            TextBox7.Text = Format(liter, "##,#0.000") & " " & "liter"
        End If
        'Conversions if measured in Liters
        If RadioButton6.Checked = True Then
            ' Liter input for methane. For example, 10 liters gives 9.34 lbs, 4.24 kg and 225.7
            ' SCF.
            lbs = quant * 0.934  'lbs
            TextBox3.Text = Format(lbs, "##,#0.000") & " " & "lbs"

            kg = quant * 0.424
            TextBox4.Text = Format(kg, "##,#0.000") & " " & "kg"

            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") & " " & "ton"

            SCF = quant * 22.57  'SCF
            TextBox6.Text = Format(SCF, "##,#0.000") & " " & "SCF"

            Nm3 = quant * 0.595
            TextBox5.Text = Format(Nm3, "##,#0.000") & " " & "Nm3"

            gal = quant * 0.2642
            TextBox8.Text = Format(gal, "##,#0.000") & " " & "gallon"

            liter = quant
            TextBox7.Text = Format(liter, "##,#0.000") & " " & "liter"
        End If
    End Sub

    ''' <summary>
    ''' Propane handler. Its structure matches the two handlers above, with propane factors in each
    ''' unit branch.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button8.Click
        'For the Propane Gas
        'Enter quantity
        If Not IsNumeric(TextBox1.Text) Then
            MessageBox.Show("Please enter a numeric Quantity value", _
                    "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox1.Focus()
            Exit Sub
        End If
        ' A click here replaces any carbon dioxide or methane figures left in the shared variables
        ' and result boxes.
        quant = TextBox1.Text
        TextBox24.Text = "Propane"
        'Measured in SCF
        If RadioButton1.Checked = True Then
            ' SCF input for propane. For example, 100 SCF gives 11.59 lbs, 5.26 kg and 2.74
            ' gallons.
            lbs = quant * 0.1159 'lbs
            TextBox3.Text = Format(lbs, "##,#0.000") & " " & "lbs"

            kg = quant * 0.0526
            TextBox4.Text = Format(kg, "##,#0.000") & " " & "kg"

            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") & " " & "ton"

            SCF = quant 'SCF
            TextBox6.Text = Format(SCF, "##,#0.000") & " " & "SCF"

            Nm3 = quant * 0.02628
            TextBox5.Text = Format(Nm3, "##,#0.000") & " " & "Nm3"

            gal = quant * 0.0274
            TextBox8.Text = Format(gal, "##,#0.000") & " " & "gallon"

            liter = quant * 0.1037
            TextBox7.Text = Format(liter, "##,#0.000") & " " & "liter"
        End If
        'Conversions if measured in Nm3
        If RadioButton2.Checked = True Then
            ' Nm3 input for propane. Kilograms use a flat factor of 2, so 3 Nm3 shows as "6.000
            ' kg".
            lbs = quant * 4.411 'lbs
            TextBox3.Text = Format(lbs, "##,#0.000") & " " & "lbs"

            kg = quant * 2
            TextBox4.Text = Format(kg, "##,#0.000") & " " & "kg"

            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") & " " & "ton"

            SCF = quant * 38.04 'SCF
            TextBox6.Text = Format(SCF, "##,#0.000") & " " & "SCF"

            Nm3 = quant
            TextBox5.Text = Format(Nm3, "##,#0.000") & " " & "Nm3"

            gal = quant * 1.0425
            TextBox8.Text = Format(gal, "##,#0.000") & " " & "gallon"

            liter = quant * 3.946
            TextBox7.Text = Format(liter, "##,#0.000") & " " & "liter"
        End If
        'Conversions if measured in lbs
        If RadioButton4.Checked = True Then
            lbs = quant 'lbs
            TextBox3.Text = Format(lbs, "##,#0.000") & " " & "lbs"

            kg = quant * 0.453515
            TextBox4.Text = Format(kg, "##,#0.000") & " " & "kg"

            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") & " " & "ton"

            ' Pounds input for propane. As in the other gases' pounds branches, lbs is quant
            ' itself and tons are quant / 2205.
            SCF = quant * 8.6286 'SCF
            TextBox6.Text = Format(SCF, "##,#0.000") & " " & "SCF"

            Nm3 = quant * 0.2267
            TextBox5.Text = Format(Nm3, "##,#0.000") & " " & "Nm3"

            gal = quant * 0.2364
            TextBox8.Text = Format(gal, "##,#0.000") & " " & "gallon"

            liter = quant * 0.8948
            TextBox7.Text = Format(liter, "##,#0.000") & " " & "liter"
        End If
        'Conversions if measured in kg
        If RadioButton3.Checked = True Then
            lbs = quant * 2.205 'lbs
            TextBox3.Text = Format(lbs, "##,#0.000") & " " & "lbs"

            kg = quant
            TextBox4.Text = Format(kg, "##,#0.000") & " " & "kg"

            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") & " " & "ton"

            SCF = quant * 19.026 'SCF
            TextBox6.Text = Format(SCF, "##,#0.000") & " " & "SCF"

            ' Kilogram input for propane. Nm3 uses half the kg value, the inverse of the factor 2
            ' in the Nm3 branch.
            Nm3 = quant * 0.5
            TextBox5.Text = Format(Nm3, "##,#0.000") & " " & "Nm3"

            gal = quant * 0.5212
            TextBox8.Text = Format(gal, "##,#0.000") & " " & "gallon"

            liter = quant * 1.9728
            TextBox7.Text = Format(liter, "##,#0.000") & " " & "liter"
        End If
        'Conversions if measured in tons
        If RadioButton5.Checked = True Then
            ' Ton input for propane. SCF and Nm3 are 1000 times the kg-branch factors (19.026,
            ' 0.5). Gallons and liters are those factors times 1000, rounded to whole numbers
            ' (0.5212 becomes 521, and 1.9728 becomes 1973).
            lbs = quant * 2205 'lbs
            TextBox3.Text = Format(lbs, "##,#0.000") & " " & "lbs"

            kg = quant * 1000
            TextBox4.Text = Format(kg, "##,#0.000") & " " & "kg"

            tons = quant
            TextBox9.Text = Format(tons, "##,#0.000") & " " & "ton"

            SCF = quant * 19026 'SCF
            TextBox6.Text = Format(SCF, "##,#0.000") & " " & "SCF"

            Nm3 = quant * 500
            TextBox5.Text = Format(Nm3, "##,#0.000") & " " & "Nm3"

            gal = quant * 521
            TextBox8.Text = Format(gal, "##,#0.000") & " " & "gallon"

            liter = quant * 1973
            TextBox7.Text = Format(liter, "##,#0.000") & " " & "liter"
        End If
        'Conversions if measured in gal
        If RadioButton7.Checked = True Then
            ' Gallon input for propane. For example, 10 gallons gives 42.3 lbs, so tons are 42.3 /
            ' 2205, shown as "0.019 ton".
            lbs = quant * 4.23 'lbs
            TextBox3.Text = Format(lbs, "##,#0.000") & " " & "lbs"

            kg = quant * 1.9187
            TextBox4.Text = Format(kg, "##,#0.000") & " " & "kg"

            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") & " " & "ton"

            SCF = quant * 36.5 'SCF
            TextBox6.Text = Format(SCF, "##,#0.000") & " " & "SCF"

            Nm3 = quant * 0.9592
            TextBox5.Text = Format(Nm3, "##,#0.000") & " " & "Nm3"

            gal = quant
            TextBox8.Text = Format(gal, "##,#0.000") & " " & "gallon"

            liter = quant * 3.785
            TextBox7.Text = Format(liter, "##,#0.000") & " " & "liter"
        End If
        'Conversions if measured in Liters
        If RadioButton6.Checked = True Then
            ' Liter input for propane. For example, 10 liters gives 11.176 lbs, 5.069 kg and
            ' 96.433 SCF.
            lbs = quant * 1.1176  'lbs
            TextBox3.Text = Format(lbs, "##,#0.000") & " " & "lbs"

            kg = quant * 0.5069
            TextBox4.Text = Format(kg, "##,#0.000") & " " & "kg"

            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") & " " & "ton"

            SCF = quant * 9.6433  'SCF
            TextBox6.Text = Format(SCF, "##,#0.000") & " " & "SCF"

            Nm3 = quant * 0.2534
            TextBox5.Text = Format(Nm3, "##,#0.000") & " " & "Nm3"

            ' The liter-to-gallon factor 0.2642 is the one used for all gases. It is roughly the
            ' inverse of the 3.785 used in the gallon branches.
            gal = quant * 0.2642
            TextBox8.Text = Format(gal, "##,#0.000") & " " & "gallon"

            liter = quant
            TextBox7.Text = Format(liter, "##,#0.000") & " " & "liter"
        End If
    End Sub


End Class
