' Converts one entered unit price into ten related dollar and euro price figures, and projects a
' base price forward four years under weighted percentage increases. Button24 reads TextBox111 and
' picks the input unit and currency from whichever of six radio buttons is checked. It scales the
' price by fixed factors and exrate and writes formatted results to ten text boxes; Button10
' blanks them again. Five near-identical escalation handlers differ only in the gas name they
' write to TextBox251. Each reads a base price and four index/increase pairs, compounds one growth
' factor over four years, and shows the prices with year-over-year percentages. Each of the five
' re-reads all its inputs from the controls, so none depends on an earlier click.
Partial Public Class Form1StartForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Holds the base price parsed from TextBox72. It is overwritten by whichever escalation button
    ''' was clicked last.
    ''' </summary>
    Dim baseprice As Double
    ''' <summary>
    ''' increase1 to increase4 are read from NumericUpDown2, 5, 3 and 7, in that order. Each one
    ''' multiplies the index of the same number in the growth factor.
    ''' </summary>
    Dim increase1 As Double
    Dim increase2 As Double
    Dim increase3 As Double
    Dim increase4 As Double
    ''' <summary>
    ''' index1 to index4 are read from NumericUpDown1, 6, 4 and 8. The control numbers are not in
    ''' field order, so check the mapping before rewiring a spin box.
    ''' </summary>
    Dim index1 As Double
    Dim index2 As Double
    Dim index3 As Double
    Dim index4 As Double
    ''' <summary>
    ''' Year-over-year change as a fraction, such as 0.02. The percent format later shows it as
    ''' 2.0%.
    ''' </summary>
    Dim percentYr2 As Double
    Dim percentYr3 As Double
    Dim percentYr4 As Double
    Dim percentYr5 As Double
    ''' <summary>
    ''' Compounded prices for years two to five. Each one is built from the one before, never
    ''' straight from baseprice.
    ''' </summary>
    Dim yr2price As Double
    Dim yr3price As Double
    Dim yr4price As Double
    Dim yr5price As Double

    ''' <summary>
    ''' The six radio branches are separate If blocks, not ElseIf. If none is checked, only the
    ''' label in TextBox112 is written, and the ten result boxes keep their previous text. Euro and
    ''' dollar figures are tied by exrate: dollar = euro × exrate.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        'enter cost per unit convert to USD (dollars)
        If TextBox111.Text = "" OrElse Not IsNumeric(TextBox111.Text) Then
            MessageBox.Show("Please enter a numeric Price value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox111.Focus()
            Exit Sub
        End If
        ' An empty box or non-numeric text is rejected above. price and the result fields
        ' belong to the form, so they keep their values
        ' after the click.
        price = TextBox111.Text
        ' The label is written before any branch runs, so it changes even when no unit option is
        ' checked.
        TextBox112.Text = "Ammonia (Dis.) pricing"
        'price per Nm3
        'dollars
        If RadioButton10.Checked = True Then
            ' In this branch, price goes straight into dollarCCF. The other dollar figures scale
            ' price by 0.01 times a fixed factor, and the euro figures also divide by exrate.
            dollarCCF = price
            TextBox114.Text = Format(dollarCCF, "##,#0.000")
            ' Worked example: price 10 gives 10 × 0.01 × 38.04 = 3.804, shown as "3.804".
            dollarNm = dollarCCF * 0.01 * 38.04
            TextBox254.Text = Format(dollarNm, "##,#0.000")
            dollarLb = (price * 0.01) * 44.7654 'CCF
            TextBox113.Text = Format(dollarLb, "##,#0.000")
            ' Built from the unrounded Double dollarLb, not from the three-decimal text in
            ' TextBox113. For price 10: 4.47654 × 2205 = 9870.7707, shown as "9,870.77".
            dollarTon = (dollarLb) * 2205
            TextBox115.Text = Format(dollarTon, "##,#0.00")
            ' Euro values are the dollar values divided by exrate. With price 10 and exrate 1.25:
            ' 10 × 0.8 × 0.01 × 38.04 = 3.0432.
            euroNm = (price * (1 / exrate) * 0.01) * 38.04 'Nm3
            TextBox117.Text = Format(euroNm, "##,#0.000")
            euroCCF = (price * (1 / exrate))
            TextBox253.Text = Format(euroCCF, "##,#0.000")
            euroKg = (price * (1 / exrate) * 0.01) * 98.71668311944718
            TextBox116.Text = Format(euroKg, "##,#0.000")

            ' Uses its own factor rather than dollarTon. With price 10 and exrate 1.25: 0.08 ×
            ' 98707 = 7896.56.
            euroTon = (price * (1 / exrate) * 0.01) * 98707  'take out exchange if in euro
            ' This is an exact equality test, so a rate such as 1.0001 keeps the computed euroTon.
            ' At exactly 1.0, price 10 shows 9,870.77 (dollarTon) instead of 9,870.70.
            If exrate = 1.0 Then
                euroTon = dollarTon  'old dollarton as euroton
            End If

            TextBox118.Text = Format(euroTon, "##,#0.00")
            dollarKg = (price * 0.01) * 98.71668311944718
            TextBox256.Text = Format(dollarKg, "##,#0.000")
            euroLb = (price * (1 / exrate) * 0.01) * 44.7654
            TextBox255.Text = Format(euroLb, "##,#0.000")
        End If
        'pound
        If RadioButton12.Checked = True Then
            ' In the pound branch, price is dollarLb itself. For price 2, dollarCCF = 2 ×
            ' 0.0223386... × 100 ≈ 4.468.
            dollarCCF = price * 0.022338681213615874 * 100 'get lb & multiply by 100 so lb goes into Nm3
            TextBox114.Text = Format(dollarCCF, "##,#0.000")
            dollarNm = (price * 0.8500510030601837)  'Nm3
            TextBox254.Text = Format(dollarNm, "##,#0.000")
            dollarLb = price  'lb
            TextBox113.Text = Format(dollarLb, "##,#0.000")
            ' For price 2: dollarTon = 2 × 2205 = 4410, shown as "4,410.00".
            dollarTon = (dollarLb) * 2205  'ton
            TextBox115.Text = Format(dollarTon, "##,#0.00")
            euroNm = (price * (1 / exrate) * 0.8500510030601837) 'Nm3
            TextBox117.Text = Format(euroNm, "##,#0.000")
            euroCCF = (price * (1 / exrate) * 0.022338681213615874 * 100) 'ccf
            TextBox253.Text = Format(euroCCF, "##,#0.000")
            euroKg = (price * (1 / exrate)) * 2.204998732125729  'kg
            TextBox116.Text = Format(euroKg, "##,#0.000")
            ' Derived from euroKg × 1000 rather than from a pound figure. For price 2 and exrate
            ' 1.0, this gives about 4409.997, which the override below replaces with dollarTon,
            ' 4410.
            euroTon = euroKg * 1000  'ton  take out exchange if in euro
            If exrate = 1.0 Then
                euroTon = dollarTon  'old dollarton as euroton
            End If
            TextBox118.Text = Format(euroTon, "##,#0.00")
            ' Uses 2.205 directly on price, while euroKg above uses 2.204998... divided by exrate.
            dollarKg = ((price)) * 2.205
            TextBox256.Text = Format(dollarKg, "##,#0.000")
            euroLb = ((price * (1 / exrate)))
            TextBox255.Text = Format(euroLb, "##,#0.000")
        End If
        'kilo
        If RadioButton11.Checked = True Then
            ' In the kilo branch, price is taken unchanged as dollarTon, and each kg figure is
            ' price × 0.001. Example: price 500 and exrate 1.25 give dollarKg 0.5, euroKg 0.4 and
            ' euroTon 400.
            dollarCCF = price * 0.000010130993749176856 * 100
            TextBox114.Text = Format(dollarCCF, "##,#0.000")
            dollarNm = (price * 0.00038550501156515033)
            TextBox254.Text = Format(dollarNm, "##,#0.000")
            dollarLb = price * 0.00045351473922902497  'lb
            TextBox113.Text = Format(dollarLb, "##,#0.000")
            dollarTon = (price)  'ton
            TextBox115.Text = Format(dollarTon, "##,#0.00")
            euroNm = (price * (1 / exrate) * 0.00038550501156515033)
            TextBox117.Text = Format(euroNm, "##,#0.000")
            euroCCF = (price * (1 / exrate) * 0.000010130993749176856 * 100)
            TextBox253.Text = Format(euroCCF, "##,#0.000")
            euroKg = (price * (1 / exrate) * 0.001)
            TextBox116.Text = Format(euroKg, "##,#0.000")
            ' This branch has no exrate = 1.0 override. At that rate, price / 1 already equals
            ' dollarTon.
            euroTon = (price * (1 / exrate))
            TextBox118.Text = Format(euroTon, "##,#0.00")
            dollarKg = (price * 0.001)
            TextBox256.Text = Format(dollarKg, "##,#0.000")
            euroLb = (price * (1 / exrate) * 0.00045351473922902497)
            TextBox255.Text = Format(euroLb, "##,#0.000")
        End If
        'price per sm3
        'dollars
        If RadioButton14.Checked = True Then
            ' From here on the direction reverses. Euro figures come from price alone, and dollar
            ' figures multiply price by exrate. Example: price 2 and exrate 1.1 give dollarNm 2.2
            ' and euroNm 2.
            dollarCCF = price * exrate * 0.026288117770767613 * 100
            TextBox114.Text = Format(dollarCCF, "##,#0.000")
            dollarNm = price * exrate
            TextBox254.Text = Format(dollarNm, "##,#0.000")
            dollarLb = (price * exrate * 1.1763321962122104)  'lb
            TextBox113.Text = Format(dollarLb, "##,#0.000")
            ' dollarTon goes through dollarLb × 2205, while euroTon below is euroKg × 1000. For
            ' price 2 and exrate 1.1 these give about 5706.39 and 5188.07.
            dollarTon = (dollarLb) * 2205  'ton
            TextBox115.Text = Format(dollarTon, "##,#0.00")
            euroNm = price  'Nm3
            TextBox117.Text = Format(euroNm, "##,#0.000")
            euroCCF = (price * 0.026288117770767613 * 100)
            TextBox253.Text = Format(euroCCF, "##,#0.000")
            euroKg = (price * 2.594033722438392)
            TextBox116.Text = Format(euroKg, "##,#0.000")
            euroTon = euroKg * 1000  'ton
            TextBox118.Text = Format(euroTon, "##,#0.00")
            dollarKg = price * exrate * 2.594033722438392
            TextBox256.Text = Format(dollarKg, "##,#0.000")
            euroLb = (price * 1.1763321962122104)  'lb
            TextBox255.Text = Format(euroLb, "##,#0.000")
        End If
        'Scf
        If RadioButton15.Checked = True Then
            ' In the Scf branch, price is euroKg itself, and dollarKg is price × exrate. Example:
            ' price 3 and exrate 1.1 give dollarKg 3.3 and euroTon 3000.
            dollarCCF = price * exrate * 0.010130993749176857 * 100
            TextBox114.Text = Format(dollarCCF, "##,#0.000")
            dollarNm = price * exrate * 0.3855050115651504
            TextBox254.Text = Format(dollarNm, "##,#0.000")
            dollarLb = (price * exrate * 0.4535147392290249)  'lb
            TextBox113.Text = Format(dollarLb, "##,#0.000")
            dollarTon = (dollarLb) * 2205  'ton
            TextBox115.Text = Format(dollarTon, "##,#0.00")
            euroNm = (price * 0.3855050115651504)
            TextBox117.Text = Format(euroNm, "##,#0.000")
            euroCCF = (price * 0.010130993749176857 * 100)
            TextBox253.Text = Format(euroCCF, "##,#0.000")
            euroKg = (price)  'kg
            TextBox116.Text = Format(euroKg, "##,#0.000")
            euroTon = euroKg * 1000  'ton
            TextBox118.Text = Format(euroTon, "##,#0.00")
            dollarKg = price * exrate
            TextBox256.Text = Format(dollarKg, "##,#0.000")
            euroLb = (price * 0.4535147392290249)  'lb
            TextBox255.Text = Format(euroLb, "##,#0.000")
        End If
        'Nm3
        If RadioButton13.Checked = True Then
            ' In the Nm3 branch, price is euroTon itself. Dollar figures multiply by exrate, and
            ' kg figures multiply by 0.001. Example: price 400 and exrate 1.1 give dollarTon 440,
            ' dollarKg 0.44 and euroKg 0.4.
            dollarCCF = price * exrate * 0.000010130993749176856 * 100
            TextBox114.Text = Format(dollarCCF, "##,#0.000")
            dollarNm = price * exrate * 0.00038550501156515033
            TextBox254.Text = Format(dollarNm, "##,#0.000")
            dollarLb = (price * exrate * 0.00045351473922902497)  'lb
            TextBox113.Text = Format(dollarLb, "##,#0.000")
            dollarTon = (price * exrate)  'ton
            TextBox115.Text = Format(dollarTon, "##,#0.00")
            euroNm = (price * 0.00038550501156515033)
            TextBox117.Text = Format(euroNm, "##,#0.000")
            euroCCF = (price * 0.000010130993749176856 * 100)
            TextBox253.Text = Format(euroCCF, "##,#0.000")
            euroKg = (price * 0.001)
            TextBox116.Text = Format(euroKg, "##,#0.000")
            euroTon = (price)
            TextBox118.Text = Format(euroTon, "##,#0.00")
            dollarKg = ((price * exrate) * 0.001)
            TextBox256.Text = Format(dollarKg, "##,#0.000")
            euroLb = (price * 0.00045351473922902497)  'lb
            TextBox255.Text = Format(euroLb, "##,#0.000")
        End If
    End Sub

    ''' <summary>
    ''' Blanks the ten result boxes, the label and the price input. The dollar and euro fields and
    ''' the radio selection are left as they are. Because TextBox111 is emptied, the next Button24
    ''' click is rejected until a number is typed.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        'reset Non HVO scf textboxes
        TextBox114.Text = ""
        TextBox117.Text = ""
        TextBox254.Text = ""
        TextBox253.Text = ""
        TextBox256.Text = ""
        TextBox255.Text = ""
        TextBox113.Text = ""
        TextBox116.Text = ""
        TextBox115.Text = ""
        TextBox118.Text = ""
        TextBox112.Text = ""
        TextBox111.Text = ""
    End Sub

    ''' <summary>
    ''' NumericUpDown.Value is a Decimal and is widened to the Double field on assignment. Every
    ''' escalation button reads NumericUpDown1 again before calculating.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        'variables for Non HVO index calculations
        index1 = NumericUpDown1.Value
    End Sub

    ''' <summary>
    ''' The check runs before the label is set, so a rejected entry leaves TextBox251 and all result
    ''' boxes unchanged.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        'Non HVO apply index calculations to the user input base price via user input index percent increase
        'enter base price
        If TextBox72.Text = "" OrElse Not IsNumeric(TextBox72.Text) Then
            MessageBox.Show("Please enter a numeric Base Price value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox72.Focus()
            Exit Sub
        End If
        ' These are four separate If tests. If none is checked, TextBox251 keeps its earlier text;
        ' if more than one were checked, the last match (RadioButton19) would win.
        If RadioButton21.Checked = True Then
            TextBox251.Text = "Oxygen, $/100 scf"
        End If
        If RadioButton18.Checked = True Then
            TextBox251.Text = "Oxygen, $/ton"
        End If
        If RadioButton17.Checked = True Then
            TextBox251.Text = "Oxygen, E/Nm3"
        End If
        If RadioButton19.Checked = True Then
            TextBox251.Text = "Oxygen, E/ton"
        End If
        ' An empty box or non-numeric text is rejected above.
        baseprice = TextBox72.Text

        'increase percent
        index1 = NumericUpDown1.Value
        ' Each index is paired with the increase of the same number. A pair adds nothing to the
        ' factor when either of its values is 0.
        index2 = NumericUpDown6.Value
        index3 = NumericUpDown4.Value
        index4 = NumericUpDown8.Value

        increase1 = NumericUpDown2.Value
        increase2 = NumericUpDown5.Value
        increase3 = NumericUpDown3.Value
        increase4 = NumericUpDown7.Value

        ' Growth factor f = 1 + Σ (index/100 × increase/100). Example: base 100, index1 50,
        ' increase1 4 and the rest 0 give f = 1 + 0.5 × 0.04 = 1.02, so yr2price = 102.
        yr2price = baseprice * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100)))
        ' The same factor is reapplied each year, so yr5price = base × f⁴. In the example: 104.04,
        ' 106.1208 and 108.243216.
        yr3price = (yr2price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100))))
        yr4price = (yr3price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100))))
        yr5price = (yr4price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100))))
        'display show calculations
        TextBox73.Text = Format(baseprice, "##,#0.000")
        TextBox105.Text = Format(yr2price, "##,#0.000")
        TextBox102.Text = Format(yr3price, "##,#0.000")
        TextBox104.Text = Format(yr4price, "##,#0.000")
        TextBox103.Text = Format(yr5price, "##,#0.000")
        ' Each percentage is year-over-year, not cumulative from the base. Since f never changes,
        ' all four equal f − 1 apart from floating-point rounding. A base price of 0 makes every
        ' year 0, and Double 0/0 yields NaN.
        percentYr2 = ((yr2price - baseprice) / (baseprice))
        percentYr3 = ((yr3price - yr2price) / (yr2price))
        percentYr4 = ((yr4price - yr3price) / (yr3price))
        percentYr5 = ((yr5price - yr4price) / (yr4price))

        ' The % pattern multiplies by 100 and keeps one decimal, so 0.02 is shown as "2.0%".
        TextBox110.Text = Format(percentYr2, "##,#0.0%")
        TextBox107.Text = Format(percentYr3, "##,#0.0%")
        TextBox108.Text = Format(percentYr4, "##,#0.0%")
        TextBox109.Text = Format(percentYr5, "##,#0.0%")
    End Sub

    ''' <summary>
    ''' Same steps and controls as Button11; only the gas name in the label differs. A formula
    ''' change has to be repeated in all five escalation handlers.
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        'Non HVO apply index calculations to the user input base price via user input index percent increase
        'enter base price
        If TextBox72.Text = "" OrElse Not IsNumeric(TextBox72.Text) Then
            MessageBox.Show("Please enter a numeric Base Price value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox72.Focus()
            Exit Sub
        End If
        If RadioButton21.Checked = True Then
            TextBox251.Text = "Nitrogen, $/100 scf"
        End If
        If RadioButton18.Checked = True Then
            TextBox251.Text = "Nitrogen, $/ton"
        End If
        If RadioButton17.Checked = True Then
            TextBox251.Text = "Nitrogen, E/Nm3"
        End If
        If RadioButton19.Checked = True Then
            TextBox251.Text = "Nitrogen, E/ton"
        End If
        ' The text is implicitly converted to Double only after IsNumeric has accepted it, so
        ' separators follow the current culture.
        baseprice = TextBox72.Text

        'increase percent
        index1 = NumericUpDown1.Value
        index2 = NumericUpDown6.Value
        index3 = NumericUpDown4.Value
        index4 = NumericUpDown8.Value

        increase1 = NumericUpDown2.Value
        increase2 = NumericUpDown5.Value
        increase3 = NumericUpDown3.Value
        increase4 = NumericUpDown7.Value

        ' The same f as Button11 is built from the same eight spin boxes.
        yr2price = baseprice * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100)))
        yr3price = (yr2price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100))))
        yr4price = (yr3price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100))))
        yr5price = (yr4price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100))))
        'display show calculations
        TextBox73.Text = Format(baseprice, "##,#0.000")
        TextBox105.Text = Format(yr2price, "##,#0.000")
        TextBox102.Text = Format(yr3price, "##,#0.000")
        TextBox104.Text = Format(yr4price, "##,#0.000")
        TextBox103.Text = Format(yr5price, "##,#0.000")
        ' A negative total increase below −1 makes f negative, so the prices alternate in sign
        ' from year to year.
        percentYr2 = ((yr2price - baseprice) / (baseprice))
        percentYr3 = ((yr3price - yr2price) / (yr2price))
        percentYr4 = ((yr4price - yr3price) / (yr3price))
        percentYr5 = ((yr5price - yr4price) / (yr4price))

        TextBox110.Text = Format(percentYr2, "##,#0.0%")
        TextBox107.Text = Format(percentYr3, "##,#0.0%")
        TextBox108.Text = Format(percentYr4, "##,#0.0%")
        TextBox109.Text = Format(percentYr5, "##,#0.0%")
    End Sub

    ''' <summary>
    ''' Argon variant: label text only, with identical validation, compounding and output boxes.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        'Non HVO apply index calculations to the user input base price via user input index percent increase
        'enter base price
        If TextBox72.Text = "" OrElse Not IsNumeric(TextBox72.Text) Then
            MessageBox.Show("Please enter a numeric Base Price value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox72.Focus()
            Exit Sub
        End If
        If RadioButton21.Checked = True Then
            TextBox251.Text = "Argon, $/100 scf"
        End If
        If RadioButton18.Checked = True Then
            TextBox251.Text = "Argon, $/ton"
        End If
        If RadioButton17.Checked = True Then
            TextBox251.Text = "Argon, E/Nm3"
        End If
        If RadioButton19.Checked = True Then
            TextBox251.Text = "Argon, E/ton"
        End If
        ' This overwrites the shared baseprice field, replacing any value left by another
        ' escalation button.
        baseprice = TextBox72.Text

        'increase percent
        index1 = NumericUpDown1.Value
        index2 = NumericUpDown6.Value
        index3 = NumericUpDown4.Value
        index4 = NumericUpDown8.Value

        increase1 = NumericUpDown2.Value
        increase2 = NumericUpDown5.Value
        increase3 = NumericUpDown3.Value
        increase4 = NumericUpDown7.Value

        ' yr2price is built from baseprice; the three lines after it chain from the previous year.
        yr2price = baseprice * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100)))
        yr3price = (yr2price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100))))
        yr4price = (yr3price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100))))
        yr5price = (yr4price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100))))
        'display show calculations
        TextBox73.Text = Format(baseprice, "##,#0.000")
        TextBox105.Text = Format(yr2price, "##,#0.000")
        TextBox102.Text = Format(yr3price, "##,#0.000")
        TextBox104.Text = Format(yr4price, "##,#0.000")
        TextBox103.Text = Format(yr5price, "##,#0.000")
        ' A base of 0 makes all four results 0/0, which is NaN for Double.
        percentYr2 = ((yr2price - baseprice) / (baseprice))
        percentYr3 = ((yr3price - yr2price) / (yr2price))
        percentYr4 = ((yr4price - yr3price) / (yr3price))
        percentYr5 = ((yr5price - yr4price) / (yr4price))

        TextBox110.Text = Format(percentYr2, "##,#0.0%")
        TextBox107.Text = Format(percentYr3, "##,#0.0%")
        TextBox108.Text = Format(percentYr4, "##,#0.0%")
        TextBox109.Text = Format(percentYr5, "##,#0.0%")
    End Sub

    ''' <summary>
    ''' Hydrogen variant: label text only, with identical validation, compounding and output boxes.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        'Non HVO apply index calculations to the user input base price via user input index percent increase
        'enter base price
        If TextBox72.Text = "" OrElse Not IsNumeric(TextBox72.Text) Then
            MessageBox.Show("Please enter a numeric Base Price value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox72.Focus()
            Exit Sub
        End If
        If RadioButton21.Checked = True Then
            TextBox251.Text = "Hydrogen, $/100 scf"
        End If
        If RadioButton18.Checked = True Then
            TextBox251.Text = "Hydrogen, $/ton"
        End If
        If RadioButton17.Checked = True Then
            TextBox251.Text = "Hydrogen, E/Nm3"
        End If
        If RadioButton19.Checked = True Then
            TextBox251.Text = "Hydrogen, E/ton"
        End If
        ' Reached only after the numeric check, so the conversion to Double does not fail on empty
        ' text.
        baseprice = TextBox72.Text

        'increase percent
        index1 = NumericUpDown1.Value
        index2 = NumericUpDown6.Value
        index3 = NumericUpDown4.Value
        index4 = NumericUpDown8.Value

        increase1 = NumericUpDown2.Value
        increase2 = NumericUpDown5.Value
        increase3 = NumericUpDown3.Value
        increase4 = NumericUpDown7.Value

        ' Example: index2 20 and increase2 10 give f = 1 + 0.2 × 0.1 = 1.02.
        yr2price = baseprice * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100)))
        yr3price = (yr2price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100))))
        yr4price = (yr3price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100))))
        yr5price = (yr4price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100))))
        'display show calculations
        TextBox73.Text = Format(baseprice, "##,#0.000")
        TextBox105.Text = Format(yr2price, "##,#0.000")
        TextBox102.Text = Format(yr3price, "##,#0.000")
        TextBox104.Text = Format(yr4price, "##,#0.000")
        TextBox103.Text = Format(yr5price, "##,#0.000")
        ' All four fractions use the previous year as the divisor, not baseprice.
        percentYr2 = ((yr2price - baseprice) / (baseprice))
        percentYr3 = ((yr3price - yr2price) / (yr2price))
        percentYr4 = ((yr4price - yr3price) / (yr3price))
        percentYr5 = ((yr5price - yr4price) / (yr4price))

        TextBox110.Text = Format(percentYr2, "##,#0.0%")
        TextBox107.Text = Format(percentYr3, "##,#0.0%")
        TextBox108.Text = Format(percentYr4, "##,#0.0%")
        TextBox109.Text = Format(percentYr5, "##,#0.0%")
    End Sub

    ''' <summary>
    ''' Helium variant: label text only. The five handlers write to the same output boxes, so the
    ''' last one clicked determines what is shown.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        'Non HVO apply index calculations to the user input base price via user input index percent increase
        'enter base price
        If TextBox72.Text = "" OrElse Not IsNumeric(TextBox72.Text) Then
            MessageBox.Show("Please enter a numeric Base Price value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox72.Focus()
            Exit Sub
        End If
        If RadioButton21.Checked = True Then
            TextBox251.Text = "Helium, $/100 scf"
        End If
        If RadioButton18.Checked = True Then
            TextBox251.Text = "Helium, $/ton"
        End If
        If RadioButton17.Checked = True Then
            TextBox251.Text = "Helium, E/Nm3"
        End If
        If RadioButton19.Checked = True Then
            TextBox251.Text = "Helium, E/ton"
        End If
        ' Like the other four handlers, this replaces the shared baseprice field.
        baseprice = TextBox72.Text

        'increase percent
        index1 = NumericUpDown1.Value
        index2 = NumericUpDown6.Value
        index3 = NumericUpDown4.Value
        index4 = NumericUpDown8.Value

        increase1 = NumericUpDown2.Value
        increase2 = NumericUpDown5.Value
        increase3 = NumericUpDown3.Value
        increase4 = NumericUpDown7.Value

        ' f is computed inline four times. Each copy must stay identical for the years to compound
        ' by the same rate.
        yr2price = baseprice * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100)))
        yr3price = (yr2price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100))))
        yr4price = (yr3price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100))))
        yr5price = (yr4price * (1 + ((index1 / 100) * (increase1 / 100)) + ((index2 / 100) * (increase2 / 100)) + ((index3 / 100) * (increase3 / 100)) + ((index4 / 100) * (increase4 / 100))))
        'display show calculations
        TextBox73.Text = Format(baseprice, "##,#0.000")
        TextBox105.Text = Format(yr2price, "##,#0.000")
        TextBox102.Text = Format(yr3price, "##,#0.000")
        TextBox104.Text = Format(yr4price, "##,#0.000")
        TextBox103.Text = Format(yr5price, "##,#0.000")
        ' Year-over-year change; for f = 1.02 each value is 0.02.
        percentYr2 = ((yr2price - baseprice) / (baseprice))
        percentYr3 = ((yr3price - yr2price) / (yr2price))
        percentYr4 = ((yr4price - yr3price) / (yr3price))
        percentYr5 = ((yr5price - yr4price) / (yr4price))

        ' Percent format: 0.02 becomes "2.0%" and −0.015 becomes "-1.5%".
        TextBox110.Text = Format(percentYr2, "##,#0.0%")
        TextBox107.Text = Format(percentYr3, "##,#0.0%")
        TextBox108.Text = Format(percentYr4, "##,#0.0%")
        TextBox109.Text = Format(percentYr5, "##,#0.0%")
    End Sub

End Class
