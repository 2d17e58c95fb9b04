Partial Public Class Form1StartForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes ten price boxes for argon from the one price in TextBox111. The checked unit
    ''' radio button decides the input unit and currency. The handler reads exrate but never assigns
    ''' it. It writes price and the dollar and euro result variables, none of which are declared
    ''' here, so they hold the last computed values after the click. Zero and negative prices pass
    ''' the IsNumeric check and go through every formula unchanged in sign.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' Argon pricing

        If Not IsNumeric(TextBox111.Text) Then
            ' The message box is modal, so focus moves back to TextBox111 only after the user
            ' closes it.
            MessageBox.Show("Please enter a numeric Price value", "Number needed", _
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox111.Focus()
            ' Nothing is recalculated on empty or non-numeric input. The result boxes and
            ' TextBox112 keep whatever the previous click left there.
            Exit Sub
        End If
        ' Text that is not numeric, such as a space or letters, is rejected above before CDbl.
        ' CDbl also parses using the current culture's decimal separator.
        price = CDbl(TextBox111.Text)
        ' This label is written before any unit branch runs. After switching gas with no unit
        ' checked, it names the new gas while the ten result boxes still show figures from the
        ' earlier calculation.
        TextBox112.Text = "Argon pricing"
        ' The input currency follows the selected unit. With RadioButton10 (CCF), 12 (lb) or 11
        ' (Ton) the price is taken as dollars, and euro values divide by exrate. With 14 (Nm3), 15
        ' (kg) or 13 (Mg) it is taken as euros, and dollar values multiply by exrate. So exrate is
        ' read as dollars per euro.
        If RadioButton10.Checked Then
            ' Here dollarCCF is just price under its output name. dollarNm is built from it, while
            ' the other figures multiply price directly, so each box depends only on price and
            ' exrate and not on the box above it.
            dollarCCF = price
            ' Prices show three decimals with group separators, and per-ton fields use two. Format
            ' follows the current culture, so 1234.5 shows as "1,234.500" under en-US.
            TextBox114.Text = Format(dollarCCF, "##,#0.000") ' DOLLAR/CCF
            ' A CCF price becomes a Nm3 price by multiplying by 0.3804. For example, $10/CCF gives
            ' $3.804/Nm3.
            dollarNm = dollarCCF * 0.01 * 38.04
            TextBox254.Text = Format(dollarNm, "##,#0.000") ' DOLLAR/Nm3
            ' The lb figure is price times 0.09671. For example, $10/CCF gives 10 * 0.01 * 9.671 =
            ' $0.967/lb.
            dollarLb = price * 0.01 * 9.671
            TextBox113.Text = Format(dollarLb, "##,#0.000") ' DOLLAR/lb
            ' Every per-ton figure in the dollar chain is 2205 times the per-lb figure. For
            ' example, $1/lb gives $2,205.00/Ton.
            dollarTon = dollarLb * 2205
            TextBox115.Text = Format(dollarTon, "##,#0.00") ' DOLLAR/Ton
            ' Double division by zero gives Infinity, so an exrate of 0 shows Infinity in every
            ' euro box instead of raising an error.
            euroNm = price * (1 / exrate) * 0.01 * 38.04
            ' With a price of 0 and an exrate of 0, each euro value is 0 * Infinity, which is NaN.
            ' In that case these euro boxes show NaN instead of 0.000.
            TextBox117.Text = Format(euroNm, "##,#0.000") ' EURO/Nm3
            ' Dividing by exrate turns the dollar price into euros. For example, $10 at exrate
            ' 1.25 gives €8.000.
            euroCCF = price * (1 / exrate)
            TextBox253.Text = Format(euroCCF, "##,#0.000") ' EURO/CCF
            ' For example, $10/CCF at exrate 1.25 gives 8 * 0.2132 = €1.706/kg.
            euroKg = price * (1 / exrate) * 0.01 * 21.321961620469086
            TextBox116.Text = Format(euroKg, "##,#0.000") ' EURO/kg
            euroTon = price * (1 / exrate) * 0.01 * 21325
            ' With exrate 1 this forces the euro ton figure to equal the dollar ton figure.
            ' Otherwise they differ: for price 100 the euro chain gives 100 * 0.01 * 21325 =
            ' 21,325.00, while the dollar chain gives 9.671 * 2205 = 21,324.56.
            If exrate = 1 Then euroTon = dollarTon
            TextBox118.Text = Format(euroTon, "##,#0.00") ' EURO/Ton
            ' dollarKg uses the same 21.321961620469086 factor as euroKg without the exchange
            ' step. At exrate 1 the two kg boxes therefore show the same value.
            dollarKg = price * 0.01 * 21.321961620469086
            TextBox256.Text = Format(dollarKg, "##,#0.000") ' DOLLAR/kg
            ' The euro lb factor 9.671179883945841 is slightly above the dollar lb factor 9.671.
            ' At exrate 1 and price 1,000, the lb boxes show 96.712 euros and 96.710 dollars.
            euroLb = price * (1 / exrate) * 0.01 * 9.671179883945841
            TextBox255.Text = Format(euroLb, "##,#0.000") ' EURO/lb
        End If
        ' These are separate If blocks, not ElseIf. If several buttons were checked, the later
        ' block in the order 10, 12, 11, 14, 15, 13 would overwrite the earlier results. If none
        ' is checked, only TextBox112 changes.
        If RadioButton12.Checked Then
            ' lb
            dollarCCF = price * 0.10341261633919338 * 100
            ' In the lb branch the CCF figure is price * 10.341261633919338. For example, $1/lb
            ' gives $10.341/CCF.
            TextBox114.Text = Format(dollarCCF, "##,#0.000") ' DOLLAR/CCF
            ' For example, $1/lb gives $3.932/Nm3.
            dollarNm = price * 3.932363350373574
            TextBox254.Text = Format(dollarNm, "##,#0.000") ' DOLLAR/Nm3
            dollarLb = price
            TextBox113.Text = Format(dollarLb, "##,#0.000") ' DOLLAR/lb
            dollarTon = dollarLb * 2205
            TextBox115.Text = Format(dollarTon, "##,#0.00") ' DOLLAR/Ton
            ' Each euro figure here is the matching dollar factor divided by exrate. For example,
            ' $1/lb at exrate 1.25 gives 3.9324 / 1.25 = €3.146/Nm3.
            euroNm = price * (1 / exrate) * 3.932363350373574
            TextBox117.Text = Format(euroNm, "##,#0.000") ' EURO/Nm3
            euroCCF = price * (1 / exrate) * 0.10341261633919338 * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000") ' EURO/CCF
            euroKg = price * (1 / exrate) * 2.204998732125729
            TextBox116.Text = Format(euroKg, "##,#0.000") ' EURO/kg
            euroTon = euroKg * 1000
            ' For exrate 1 and price 1, euroKg * 1000 gives 2,204.9987 against dollarTon 2,205, so
            ' this makes the two ton figures match.
            If exrate = 1 Then euroTon = dollarTon
            TextBox118.Text = Format(euroTon, "##,#0.00") ' EURO/Ton
            ' dollarKg uses 2.205, so dollarKg * 1000 matches dollarTon up to rounding. For
            ' example, $1/lb gives $2.205/kg and $2,205.00/Ton.
            dollarKg = price * 2.205
            TextBox256.Text = Format(dollarKg, "##,#0.000") ' DOLLAR/kg
            ' For example, with exrate 1.25, $1/lb shows €0.800/lb.
            euroLb = price * (1 / exrate)
            TextBox255.Text = Format(euroLb, "##,#0.000") ' EURO/lb
        End If
        ' For Ton input, the ton price is the base and every smaller unit scales it down. For
        ' example, $1,000/Ton gives $4.689/CCF, $1.784/Nm3 and $1.000/kg.
        If RadioButton11.Checked Then
            ' Ton
            dollarCCF = price * 4.6893317702227434E-05 * 100
            TextBox114.Text = Format(dollarCCF, "##,#0.000") ' DOLLAR/CCF
            dollarNm = price * 0.001784121320249777
            TextBox254.Text = Format(dollarNm, "##,#0.000") ' DOLLAR/Nm3
            ' 0.00045351473922902497 is 1/2205, the inverse of the lb-to-ton factor used in the
            ' other branches.
            dollarLb = price * 0.00045351473922902497
            TextBox113.Text = Format(dollarLb, "##,#0.000") ' DOLLAR/lb
            dollarTon = price
            TextBox115.Text = Format(dollarTon, "##,#0.00") ' DOLLAR/Ton
            euroNm = price * (1 / exrate) * 0.001784121320249777
            TextBox117.Text = Format(euroNm, "##,#0.000") ' EURO/Nm3
            euroCCF = price * (1 / exrate) * 4.6893317702227434E-05 * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000") ' EURO/CCF
            ' euroKg and dollarKg both use 0.001, so the kg boxes differ only by the exchange
            ' step.
            euroKg = price * (1 / exrate) * 0.001
            TextBox116.Text = Format(euroKg, "##,#0.000") ' EURO/kg
            ' This branch has no exrate = 1 override because euroTon is exactly price / exrate and
            ' already equals dollarTon when exrate is 1.
            euroTon = price * (1 / exrate)
            TextBox118.Text = Format(euroTon, "##,#0.00") ' EURO/Ton
            dollarKg = price * 0.001
            TextBox256.Text = Format(dollarKg, "##,#0.000") ' DOLLAR/kg
            euroLb = price * (1 / exrate) * 0.00045351473922902497
            TextBox255.Text = Format(euroLb, "##,#0.000") ' EURO/lb
        End If
        ' Nm3 input is read as euros. euroNm is the price unchanged, and every dollar figure
        ' carries a factor of exrate. For example, €3/Nm3 at exrate 1.25 gives $3.750/Nm3 and 3.75
        ' / 38.04 * 100 = $9.858/CCF.
        If RadioButton14.Checked Then
            ' Nm3
            dollarCCF = price * exrate * (1 / 38.04) * 100
            TextBox114.Text = Format(dollarCCF, "##,#0.000") ' DOLLAR/CCF
            dollarNm = price * exrate
            TextBox254.Text = Format(dollarNm, "##,#0.000") ' DOLLAR/Nm3
            dollarLb = price * exrate * 0.25425883549453343
            TextBox113.Text = Format(dollarLb, "##,#0.000") ' DOLLAR/lb
            ' The dollar ton value comes from the lb chain, while the euro ton value below comes
            ' from the kg chain.
            dollarTon = dollarLb * 2205
            TextBox115.Text = Format(dollarTon, "##,#0.00") ' DOLLAR/Ton
            euroNm = price
            TextBox117.Text = Format(euroNm, "##,#0.000") ' EURO/Nm3
            euroCCF = price * (1 / 38.04) * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000") ' EURO/CCF
            ' 0.5605381165919282 is 1/1.784. For example, €1/Nm3 gives €0.561/kg.
            euroKg = price * 0.5605381165919282
            TextBox116.Text = Format(euroKg, "##,#0.000") ' EURO/kg
            euroTon = euroKg * 1000
            ' This branch has no exrate = 1 override. With price 1 and exrate 1, the ton boxes
            ' show 560.64 dollars (0.254258835 * 2205) and 560.54 euros.
            TextBox118.Text = Format(euroTon, "##,#0.00") ' EURO/Ton
            dollarKg = price * exrate * 0.5605381165919282
            TextBox256.Text = Format(dollarKg, "##,#0.000") ' DOLLAR/kg
            euroLb = price * 0.25425883549453343
            TextBox255.Text = Format(euroLb, "##,#0.000") ' EURO/lb
        End If
        ' kg input is read as euros. For example, €1/kg at exrate 1.25 gives $1.250/kg, $0.567/lb
        ' and $1,250.00/Ton.
        If RadioButton15.Checked Then
            ' kg
            dollarCCF = price * exrate * 0.04690431519699812 * 100
            TextBox114.Text = Format(dollarCCF, "##,#0.000") ' DOLLAR/CCF
            dollarNm = price * exrate * 1.784121320249777
            TextBox254.Text = Format(dollarNm, "##,#0.000") ' DOLLAR/Nm3
            ' 0.4535147392290249 is 1/2.205. Multiplying by 2205 on the next line therefore brings
            ' the dollar ton figure back to 1000 times dollarKg, up to rounding.
            dollarLb = price * exrate * 0.4535147392290249
            TextBox113.Text = Format(dollarLb, "##,#0.000") ' DOLLAR/lb
            dollarTon = dollarLb * 2205
            TextBox115.Text = Format(dollarTon, "##,#0.00") ' DOLLAR/Ton
            euroNm = price * 1.784121320249777
            TextBox117.Text = Format(euroNm, "##,#0.000") ' EURO/Nm3
            ' 0.04690431519699812 is 1/21.32. For example, €1/kg gives €4.690/CCF.
            euroCCF = price * 0.04690431519699812 * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000") ' EURO/CCF
            euroKg = price
            TextBox116.Text = Format(euroKg, "##,#0.000") ' EURO/kg
            ' euroTon is 1000 times euroKg here, with no override, while dollarTon comes through
            ' the lb chain.
            euroTon = euroKg * 1000
            TextBox118.Text = Format(euroTon, "##,#0.00") ' EURO/Ton
            dollarKg = price * exrate
            TextBox256.Text = Format(dollarKg, "##,#0.000") ' DOLLAR/kg
            euroLb = price * 0.4535147392290249
            TextBox255.Text = Format(euroLb, "##,#0.000") ' EURO/lb
        End If
        ' For Mg input, the factors are the Ton branch's factors with the currency step reversed.
        ' For example, €1,000/Mg at exrate 1.25 gives $1,250.00/Ton and €1.000/kg.
        If RadioButton13.Checked Then
            ' Mg 
            dollarCCF = price * exrate * 4.6893317702227434E-05 * 100
            TextBox114.Text = Format(dollarCCF, "##,#0.000") ' DOLLAR/CCF
            dollarNm = price * exrate * 0.001784121320249777
            TextBox254.Text = Format(dollarNm, "##,#0.000") ' DOLLAR/Nm3
            dollarLb = price * exrate * 0.00045351473922902497
            TextBox113.Text = Format(dollarLb, "##,#0.000") ' DOLLAR/lb
            dollarTon = price * exrate
            TextBox115.Text = Format(dollarTon, "##,#0.00") ' DOLLAR/Ton
            euroNm = price * 0.001784121320249777
            TextBox117.Text = Format(euroNm, "##,#0.000") ' EURO/Nm3
            euroCCF = price * 4.6893317702227434E-05 * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000") ' EURO/CCF
            euroKg = price * 0.001
            TextBox116.Text = Format(euroKg, "##,#0.000") ' EURO/kg
            ' Ton and Mg are converted with a factor of 1 throughout, and kg is always 0.001 of
            ' either.
            euroTon = price
            TextBox118.Text = Format(euroTon, "##,#0.00") ' EURO/Ton
            ' For example, €1,000/Mg at exrate 1.25 gives $1.250/kg.
            dollarKg = price * exrate * 0.001
            TextBox256.Text = Format(dollarKg, "##,#0.000") ' DOLLAR/kg
            euroLb = price * 0.00045351473922902497
            TextBox255.Text = Format(euroLb, "##,#0.000") ' EURO/lb
        End If
    End Sub

    ''' <summary>
    ''' Validates TextBox111 the same way as the argon handler, so the same message appears on bad
    ''' input and the same ten boxes are overwritten on good input.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' Hydrogen pricing
        If Not IsNumeric(TextBox111.Text) Then
            MessageBox.Show("Please enter a numeric Price value", "Number needed", _
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox111.Focus()
            Exit Sub
        End If
        ' price is shared with the other gas handlers. After this click it holds the hydrogen
        ' input, whatever gas was priced before.
        price = CDbl(TextBox111.Text)
        TextBox112.Text = "Hydrogen pricing"
        ' This handler mirrors the argon one box for box. Only the gas-dependent factors differ,
        ' such as 192 here against 9.671 for argon in the CCF-to-lb step.
        If RadioButton10.Checked Then
            ' DOLLAR/CCF 
            dollarCCF = price
            ' For example, $1/CCF gives $0.380/Nm3 and 1 * 0.01 * 192 = $1.920/lb.
            TextBox114.Text = Format(dollarCCF, "##,#0.000") ' DOLLAR/CCF
            dollarNm = dollarCCF * 0.01 * 38.04
            TextBox254.Text = Format(dollarNm, "##,#0.000") ' DOLLAR/Nm3
            dollarLb = price * 0.01 * 192
            TextBox113.Text = Format(dollarLb, "##,#0.000") ' DOLLAR/lb
            ' For example, $1.920/lb times 2205 gives $4,233.60/Ton.
            dollarTon = dollarLb * 2205
            TextBox115.Text = Format(dollarTon, "##,#0.00") ' DOLLAR/Ton
            euroNm = price * (1 / exrate) * 0.01 * 38.04
            TextBox117.Text = Format(euroNm, "##,#0.000") ' EURO/Nm3
            euroCCF = price * (1 / exrate)
            TextBox253.Text = Format(euroCCF, "##,#0.000") ' EURO/CCF
            ' For example, at exrate 1, $1/CCF gives €4.232/kg.
            euroKg = price * (1 / exrate) * 0.01 * 423.1908590774439
            TextBox116.Text = Format(euroKg, "##,#0.000") ' EURO/kg
            euroTon = price * (1 / exrate) * 0.01 * 423360
            ' Here 192 * 2205 = 423,360, which is the same as the euro factor, so this override
            ' changes the value by at most floating-point rounding.
            If exrate = 1 Then euroTon = dollarTon
            TextBox118.Text = Format(euroTon, "##,#0.00") ' EURO/Ton
            ' The dollar kg factor is the same as euroKg's, so the kg boxes agree at exrate 1.
            dollarKg = price * 0.01 * 423.1908590774439
            TextBox256.Text = Format(dollarKg, "##,#0.000") ' DOLLAR/kg
            euroLb = price * (1 / exrate) * 0.01 * 191.9754271453254
            TextBox255.Text = Format(euroLb, "##,#0.000") ' EURO/lb
        End If
        If RadioButton12.Checked Then
            ' lb
            dollarCCF = price * (1 / 192) * 100
            ' The lb branch divides by 192 directly. For example, $1/lb gives 100/192 =
            ' $0.521/CCF.
            TextBox114.Text = Format(dollarCCF, "##,#0.000") ' DOLLAR/CCF
            dollarNm = price * 0.19813750743015654
            TextBox254.Text = Format(dollarNm, "##,#0.000") ' DOLLAR/Nm3
            dollarLb = price
            TextBox113.Text = Format(dollarLb, "##,#0.000") ' DOLLAR/lb
            dollarTon = dollarLb * 2205
            TextBox115.Text = Format(dollarTon, "##,#0.00") ' DOLLAR/Ton
            euroNm = price * (1 / exrate) * 0.19813750743015654
            TextBox117.Text = Format(euroNm, "##,#0.000") ' EURO/Nm3
            euroCCF = price * (1 / exrate) * (1 / 192) * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000") ' EURO/CCF
            ' The lb-to-kg factors 2.204998732125729 and 2.205 are identical in all four gas
            ' handlers.
            euroKg = price * (1 / exrate) * 2.204998732125729
            TextBox116.Text = Format(euroKg, "##,#0.000") ' EURO/kg
            euroTon = euroKg * 1000
            ' With price 1, both ton values round to 2,205.00 at two decimals anyway. At price
            ' 1,000, the unadjusted euro value would show 2,204,998.73 against 2,205,000.00.
            If exrate = 1 Then euroTon = dollarTon
            TextBox118.Text = Format(euroTon, "##,#0.00") ' EURO/Ton
            dollarKg = price * 2.205
            TextBox256.Text = Format(dollarKg, "##,#0.000") ' DOLLAR/kg
            euroLb = price * (1 / exrate)
            TextBox255.Text = Format(euroLb, "##,#0.000") ' EURO/lb
        End If
        If RadioButton11.Checked Then
            ' Ton
            dollarCCF = price * 2.362055933484505E-06 * 100
            ' For example, $1,000/Ton gives $0.236/CCF and $0.090/Nm3.
            TextBox114.Text = Format(dollarCCF, "##,#0.000") ' DOLLAR/CCF
            dollarNm = price * 8.987956138774042E-05
            TextBox254.Text = Format(dollarNm, "##,#0.000") ' DOLLAR/Nm3
            dollarLb = price * 0.00045351473922902497
            TextBox113.Text = Format(dollarLb, "##,#0.000") ' DOLLAR/lb
            dollarTon = price
            TextBox115.Text = Format(dollarTon, "##,#0.00") ' DOLLAR/Ton
            euroNm = price * (1 / exrate) * 8.987956138774042E-05
            TextBox117.Text = Format(euroNm, "##,#0.000") ' EURO/Nm3
            euroCCF = price * (1 / exrate) * 2.362055933484505E-06 * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000") ' EURO/CCF
            euroKg = price * (1 / exrate) * 0.001
            TextBox116.Text = Format(euroKg, "##,#0.000") ' EURO/kg
            euroTon = price * (1 / exrate)
            TextBox118.Text = Format(euroTon, "##,#0.00") ' EURO/Ton
            ' At exrate 1, dollarKg and euroKg are both price/1000.
            dollarKg = price * 0.001
            TextBox256.Text = Format(dollarKg, "##,#0.000") ' DOLLAR/kg
            euroLb = price * (1 / exrate) * 0.00045351473922902497
            TextBox255.Text = Format(euroLb, "##,#0.000") ' EURO/lb
        End If
        ' Nm3 input is read as euros. For example, €1/Nm3 at exrate 1 gives €11.126/kg and
        ' €11,125.95/Ton.
        If RadioButton14.Checked Then
            ' Nm3
            dollarCCF = price * exrate * (1 / 38.04) * 100
            TextBox114.Text = Format(dollarCCF, "##,#0.000") ' DOLLAR/CCF
            dollarNm = price * exrate
            TextBox254.Text = Format(dollarNm, "##,#0.000") ' DOLLAR/Nm3
            dollarLb = price * exrate * 5.046681806712087
            TextBox113.Text = Format(dollarLb, "##,#0.000") ' DOLLAR/lb
            ' For example, $5.047/lb times 2205 gives about $11,128/Ton. That is close to, but not
            ' the same as, the kg-based euro ton figure below.
            dollarTon = dollarLb * 2205
            TextBox115.Text = Format(dollarTon, "##,#0.00") ' DOLLAR/Ton
            euroNm = price
            TextBox117.Text = Format(euroNm, "##,#0.000") ' EURO/Nm3
            euroCCF = price * (1 / 38.04) * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000") ' EURO/CCF
            euroKg = price * 11.125945705384957
            TextBox116.Text = Format(euroKg, "##,#0.000") ' EURO/kg
            euroTon = euroKg * 1000
            TextBox118.Text = Format(euroTon, "##,#0.00") ' EURO/Ton
            dollarKg = price * exrate * 11.125945705384957
            TextBox256.Text = Format(dollarKg, "##,#0.000") ' DOLLAR/kg
            euroLb = price * 5.046681806712087
            TextBox255.Text = Format(euroLb, "##,#0.000") ' EURO/lb
        End If
        ' For example, €1/kg gives €0.236/CCF and €0.090/Nm3. These kg factors are about 1000
        ' times the Ton branch's factors.
        If RadioButton15.Checked Then
            ' kg
            dollarCCF = price * exrate * 0.0023623907394283014 * 100
            TextBox114.Text = Format(dollarCCF, "##,#0.000") ' DOLLAR/CCF
            dollarNm = price * exrate * 0.08987956138774043
            TextBox254.Text = Format(dollarNm, "##,#0.000") ' DOLLAR/Nm3
            dollarLb = price * exrate * 0.4535147392290249
            TextBox113.Text = Format(dollarLb, "##,#0.000") ' DOLLAR/lb
            ' For example, $1/kg at exrate 1 gives 0.4535 * 2205 = $1,000.00/Ton.
            dollarTon = dollarLb * 2205
            TextBox115.Text = Format(dollarTon, "##,#0.00") ' DOLLAR/Ton
            euroNm = price * 0.08987956138774043
            TextBox117.Text = Format(euroNm, "##,#0.000") ' EURO/Nm3
            euroCCF = price * 0.0023623907394283014 * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000") ' EURO/CCF
            euroKg = price
            TextBox116.Text = Format(euroKg, "##,#0.000") ' EURO/kg
            euroTon = euroKg * 1000
            TextBox118.Text = Format(euroTon, "##,#0.00") ' EURO/Ton
            dollarKg = price * exrate
            TextBox256.Text = Format(dollarKg, "##,#0.000") ' DOLLAR/kg
            euroLb = price * 0.4535147392290249
            TextBox255.Text = Format(euroLb, "##,#0.000") ' EURO/lb
        End If
        ' Uses the Ton branch's hydrogen factors, with the exrate multiply on the dollar side in
        ' place of the exrate divide on the euro side.
        If RadioButton13.Checked Then
            ' Mg 
            dollarCCF = price * exrate * 2.362055933484505E-06 * 100
            TextBox114.Text = Format(dollarCCF, "##,#0.000") ' DOLLAR/CCF
            dollarNm = price * exrate * 8.987956138774042E-05
            TextBox254.Text = Format(dollarNm, "##,#0.000") ' DOLLAR/Nm3
            dollarLb = price * exrate * 0.00045351473922902497
            TextBox113.Text = Format(dollarLb, "##,#0.000") ' DOLLAR/lb
            dollarTon = price * exrate
            TextBox115.Text = Format(dollarTon, "##,#0.00") ' DOLLAR/Ton
            euroNm = price * 8.987956138774042E-05
            TextBox117.Text = Format(euroNm, "##,#0.000") ' EURO/Nm3
            euroCCF = price * 2.362055933484505E-06 * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000") ' EURO/CCF
            euroKg = price * 0.001
            TextBox116.Text = Format(euroKg, "##,#0.000") ' EURO/kg
            ' euroTon is price unchanged, so the euro ton box shows the input itself.
            euroTon = price
            TextBox118.Text = Format(euroTon, "##,#0.00") ' EURO/Ton
            dollarKg = price * exrate * 0.001
            TextBox256.Text = Format(dollarKg, "##,#0.000") ' DOLLAR/kg
            euroLb = price * 0.00045351473922902497
            TextBox255.Text = Format(euroLb, "##,#0.000") ' EURO/lb
        End If
    End Sub

    ''' <summary>
    ''' Helium pricing uses the same computation with short rounded factors (96.71, 213.2, 0.3933,
    ''' 0.1784, 2.542, 5.606) written into each expression. Several branches divide by these with (1
    ''' / x) in place of a stored inverse.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ' Helium pricing
        If Not IsNumeric(TextBox111.Text) Then
            MessageBox.Show("Please enter a numeric Price value", "Number needed", _
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox111.Focus()
            Exit Sub
        End If
        price = CDbl(TextBox111.Text)
        TextBox112.Text = "Helium pricing"
        If RadioButton10.Checked Then
            ' DOLLAR/CCF
            dollarCCF = price
            TextBox114.Text = Format(dollarCCF, "##,#0.000") ' DOLLAR/CCF
            dollarNm = dollarCCF * 0.01 * 38.04
            TextBox254.Text = Format(dollarNm, "##,#0.000") ' DOLLAR/Nm3
            ' For example, $100/CCF gives $96.710/lb and $213.200/kg.
            dollarLb = price * 0.01 * 96.71
            TextBox113.Text = Format(dollarLb, "##,#0.000") ' DOLLAR/lb
            dollarTon = dollarLb * 2205
            TextBox115.Text = Format(dollarTon, "##,#0.00") ' DOLLAR/Ton
            euroNm = price * (1 / exrate) * 0.01 * 38.04
            TextBox117.Text = Format(euroNm, "##,#0.000") ' EURO/Nm3
            euroCCF = price * (1 / exrate)
            TextBox253.Text = Format(euroCCF, "##,#0.000") ' EURO/CCF
            euroKg = price * (1 / exrate) * 0.01 * 213.2
            TextBox116.Text = Format(euroKg, "##,#0.000") ' EURO/kg
            euroTon = price * (1 / exrate) * 0.01 * 213200
            ' With exrate 1 and price 100, the euro chain alone would give 213,200.00, while the
            ' dollar chain gives 96.71 * 2205 = 213,245.55. This line makes both boxes show
            ' 213,245.55.
            If exrate = 1 Then euroTon = dollarTon
            TextBox118.Text = Format(euroTon, "##,#0.00") ' EURO/Ton
            dollarKg = price * 0.01 * 213.2
            TextBox256.Text = Format(dollarKg, "##,#0.000") ' DOLLAR/kg
            ' euroLb uses the same 96.71 as dollarLb, so the lb boxes agree at exrate 1.
            euroLb = price * (1 / exrate) * 0.01 * 96.71
            TextBox255.Text = Format(euroLb, "##,#0.000") ' EURO/lb
        End If
        If RadioButton12.Checked Then
            ' lb
            dollarCCF = price * (1 / 96.71) * 100
            ' For example, $1/lb gives 100/96.71 = $1.034/CCF.
            TextBox114.Text = Format(dollarCCF, "##,#0.000") ' DOLLAR/CCF
            ' For example, $1/lb gives $0.393/Nm3.
            dollarNm = price * 0.3933
            TextBox254.Text = Format(dollarNm, "##,#0.000") ' DOLLAR/Nm3
            dollarLb = price
            TextBox113.Text = Format(dollarLb, "##,#0.000") ' DOLLAR/lb
            dollarTon = dollarLb * 2205
            TextBox115.Text = Format(dollarTon, "##,#0.00") ' DOLLAR/Ton
            euroNm = price * (1 / exrate) * 0.3933
            TextBox117.Text = Format(euroNm, "##,#0.000") ' EURO/Nm3
            euroCCF = price * (1 / exrate) * (1 / 96.71) * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000") ' EURO/CCF
            euroKg = price * (1 / exrate) * 2.204998732125729
            TextBox116.Text = Format(euroKg, "##,#0.000") ' EURO/kg
            euroTon = euroKg * 1000
            If exrate = 1 Then euroTon = dollarTon
            TextBox118.Text = Format(euroTon, "##,#0.00") ' EURO/Ton
            dollarKg = price * 2.205
            TextBox256.Text = Format(dollarKg, "##,#0.000") ' DOLLAR/kg
            euroLb = price * (1 / exrate)
            TextBox255.Text = Format(euroLb, "##,#0.000") ' EURO/lb
        End If
        If RadioButton11.Checked Then
            ' Ton
            dollarCCF = price * (1 / 213200) * 100
            ' This inverts the CCF branch's ton factor. For example, $213,200/Ton gives back
            ' $100.000/CCF.
            TextBox114.Text = Format(dollarCCF, "##,#0.000") ' DOLLAR/CCF
            ' For example, $1,000/Ton gives $0.178/Nm3.
            dollarNm = price * 0.0001784
            TextBox254.Text = Format(dollarNm, "##,#0.000") ' DOLLAR/Nm3
            dollarLb = price * 0.00045351473922902497
            TextBox113.Text = Format(dollarLb, "##,#0.000") ' DOLLAR/lb
            dollarTon = price
            TextBox115.Text = Format(dollarTon, "##,#0.00") ' DOLLAR/Ton
            euroNm = price * (1 / exrate) * 0.0001784
            TextBox117.Text = Format(euroNm, "##,#0.000") ' EURO/Nm3
            euroCCF = price * (1 / exrate) * (1 / 213200) * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000") ' EURO/CCF
            euroKg = price * (1 / exrate) * 0.001
            TextBox116.Text = Format(euroKg, "##,#0.000") ' EURO/kg
            euroTon = price * (1 / exrate)
            TextBox118.Text = Format(euroTon, "##,#0.00") ' EURO/Ton
            dollarKg = price * 0.001
            TextBox256.Text = Format(dollarKg, "##,#0.000") ' DOLLAR/kg
            euroLb = price * (1 / exrate) * 0.00045351473922902497
            TextBox255.Text = Format(euroLb, "##,#0.000") ' EURO/lb
        End If
        ' For example, €1/Nm3 at exrate 2 gives $2.000/Nm3, $5.084/lb and $11,210.22/Ton.
        If RadioButton14.Checked Then
            ' Nm3
            dollarCCF = price * exrate * (1 / 38.04) * 100
            TextBox114.Text = Format(dollarCCF, "##,#0.000") ' DOLLAR/CCF
            dollarNm = price * exrate
            TextBox254.Text = Format(dollarNm, "##,#0.000") ' DOLLAR/Nm3
            dollarLb = price * exrate * 2.542
            TextBox113.Text = Format(dollarLb, "##,#0.000") ' DOLLAR/lb
            dollarTon = dollarLb * 2205
            TextBox115.Text = Format(dollarTon, "##,#0.00") ' DOLLAR/Ton
            euroNm = price
            TextBox117.Text = Format(euroNm, "##,#0.000") ' EURO/Nm3
            euroCCF = price * (1 / 38.04) * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000") ' EURO/CCF
            ' For example, €1/Nm3 gives €5.606/kg and, on the following lines, €5,606.00/Ton.
            euroKg = price * 5.606
            TextBox116.Text = Format(euroKg, "##,#0.000") ' EURO/kg
            euroTon = euroKg * 1000
            TextBox118.Text = Format(euroTon, "##,#0.00") ' EURO/Ton
            dollarKg = price * exrate * 5.606
            TextBox256.Text = Format(dollarKg, "##,#0.000") ' DOLLAR/kg
            euroLb = price * 2.542
            TextBox255.Text = Format(euroLb, "##,#0.000") ' EURO/lb
        End If
        ' For example, €1/kg gives €0.469/CCF (100/213.2) and €0.178/Nm3.
        If RadioButton15.Checked Then
            ' kg
            dollarCCF = price * exrate * (1 / 213.2) * 100
            TextBox114.Text = Format(dollarCCF, "##,#0.000") ' DOLLAR/CCF
            dollarNm = price * exrate * 0.1784
            TextBox254.Text = Format(dollarNm, "##,#0.000") ' DOLLAR/Nm3
            dollarLb = price * exrate * 0.4535147392290249
            TextBox113.Text = Format(dollarLb, "##,#0.000") ' DOLLAR/lb
            dollarTon = dollarLb * 2205
            TextBox115.Text = Format(dollarTon, "##,#0.00") ' DOLLAR/Ton
            euroNm = price * 0.1784
            TextBox117.Text = Format(euroNm, "##,#0.000") ' EURO/Nm3
            euroCCF = price * (1 / 213.2) * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000") ' EURO/CCF
            euroKg = price
            TextBox116.Text = Format(euroKg, "##,#0.000") ' EURO/kg
            euroTon = euroKg * 1000
            TextBox118.Text = Format(euroTon, "##,#0.00") ' EURO/Ton
            dollarKg = price * exrate
            TextBox256.Text = Format(dollarKg, "##,#0.000") ' DOLLAR/kg
            euroLb = price * 0.4535147392290249
            TextBox255.Text = Format(euroLb, "##,#0.000") ' EURO/lb
        End If
        If RadioButton13.Checked Then
            ' Mg
            dollarCCF = price * exrate * (1 / 213200) * 100
            TextBox114.Text = Format(dollarCCF, "##,#0.000") ' DOLLAR/CCF
            dollarNm = price * exrate * 0.0001784
            TextBox254.Text = Format(dollarNm, "##,#0.000") ' DOLLAR/Nm3
            dollarLb = price * exrate * 0.00045351473922902497
            TextBox113.Text = Format(dollarLb, "##,#0.000") ' DOLLAR/lb
            ' dollarTon is price times exrate. For example, €1,000/Mg at exrate 2 gives
            ' $2,000.00/Ton.
            dollarTon = price * exrate
            TextBox115.Text = Format(dollarTon, "##,#0.00") ' DOLLAR/Ton
            euroNm = price * 0.0001784
            TextBox117.Text = Format(euroNm, "##,#0.000") ' EURO/Nm3
            euroCCF = price * (1 / 213200) * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000") ' EURO/CCF
            euroKg = price * 0.001
            TextBox116.Text = Format(euroKg, "##,#0.000") ' EURO/kg
            euroTon = price
            TextBox118.Text = Format(euroTon, "##,#0.00") ' EURO/Ton
            dollarKg = price * exrate * 0.001
            TextBox256.Text = Format(dollarKg, "##,#0.000") ' DOLLAR/kg
            euroLb = price * 0.00045351473922902497
            TextBox255.Text = Format(euroLb, "##,#0.000") ' EURO/lb
        End If
    End Sub

    ''' <summary>
    ''' Carbon dioxide pricing follows the helium handler line for line, including the (1 / x)
    ''' style. Only the label and the factors 8.741, 19.253, 4.359, 1.9772, 0.2294 and 0.5058
    ''' differ.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' Carbon Dioxide pricing
        If Not IsNumeric(TextBox111.Text) Then
            MessageBox.Show("Please enter a numeric Price value", "Number needed", _
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox111.Focus()
            Exit Sub
        End If
        ' IsNumeric has already accepted this text, so CDbl receives only values it can convert.
        price = CDbl(TextBox111.Text)
        TextBox112.Text = "Carbon Dioxide pricing"
        If RadioButton10.Checked Then
            ' DOLLAR/CCF
            dollarCCF = price
            TextBox114.Text = Format(dollarCCF, "##,#0.000") ' DOLLAR/CCF
            dollarNm = dollarCCF * 0.01 * 38.04
            TextBox254.Text = Format(dollarNm, "##,#0.000") ' DOLLAR/Nm3
            ' For example, $100/CCF gives $8.741/lb and, below, $19.253/kg.
            dollarLb = price * 0.01 * 8.741
            TextBox113.Text = Format(dollarLb, "##,#0.000") ' DOLLAR/lb
            dollarTon = dollarLb * 2205
            TextBox115.Text = Format(dollarTon, "##,#0.00") ' DOLLAR/Ton
            euroNm = price * (1 / exrate) * 0.01 * 38.04
            TextBox117.Text = Format(euroNm, "##,#0.000") ' EURO/Nm3
            euroCCF = price * (1 / exrate)
            TextBox253.Text = Format(euroCCF, "##,#0.000") ' EURO/CCF
            euroKg = price * (1 / exrate) * 0.01 * 19.253
            TextBox116.Text = Format(euroKg, "##,#0.000") ' EURO/kg
            euroTon = price * (1 / exrate) * 0.01 * 19253
            ' With price 10 and exrate 1, the euro chain would give 1,925.30 and the dollar chain
            ' 0.8741 * 2205 = 1,927.39. After this line both boxes show 1,927.39.
            If exrate = 1 Then euroTon = dollarTon
            TextBox118.Text = Format(euroTon, "##,#0.00") ' EURO/Ton
            dollarKg = price * 0.01 * 19.253
            TextBox256.Text = Format(dollarKg, "##,#0.000") ' DOLLAR/kg
            euroLb = price * (1 / exrate) * 0.01 * 8.741
            TextBox255.Text = Format(euroLb, "##,#0.000") ' EURO/lb
        End If
        If RadioButton12.Checked Then
            ' lb
            dollarCCF = price * (1 / 8.741) * 100
            ' For example, $1/lb gives 100/8.741 = $11.440/CCF and $4.359/Nm3.
            TextBox114.Text = Format(dollarCCF, "##,#0.000") ' DOLLAR/CCF
            dollarNm = price * 4.359
            TextBox254.Text = Format(dollarNm, "##,#0.000") ' DOLLAR/Nm3
            dollarLb = price
            TextBox113.Text = Format(dollarLb, "##,#0.000") ' DOLLAR/lb
            dollarTon = dollarLb * 2205
            TextBox115.Text = Format(dollarTon, "##,#0.00") ' DOLLAR/Ton
            euroNm = price * (1 / exrate) * 4.359
            TextBox117.Text = Format(euroNm, "##,#0.000") ' EURO/Nm3
            euroCCF = price * (1 / exrate) * (1 / 8.741) * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000") ' EURO/CCF
            euroKg = price * (1 / exrate) * 2.204998732125729
            TextBox116.Text = Format(euroKg, "##,#0.000") ' EURO/kg
            euroTon = euroKg * 1000
            ' The same override as in the other lb branches, since euroKg * 1000 uses
            ' 2.204998732125729 and not 2.205.
            If exrate = 1 Then euroTon = dollarTon
            TextBox118.Text = Format(euroTon, "##,#0.00") ' EURO/Ton
            dollarKg = price * 2.205
            TextBox256.Text = Format(dollarKg, "##,#0.000") ' DOLLAR/kg
            euroLb = price * (1 / exrate)
            TextBox255.Text = Format(euroLb, "##,#0.000") ' EURO/lb
        End If
        If RadioButton11.Checked Then
            ' Ton
            dollarCCF = price * (1 / 19253) * 100
            ' For example, $19,253/Ton gives back $100.000/CCF, the inverse of the CCF branch's
            ' ton factor.
            TextBox114.Text = Format(dollarCCF, "##,#0.000") ' DOLLAR/CCF
            ' For example, $1,000/Ton gives $1.977/Nm3.
            dollarNm = price * 0.0019772
            TextBox254.Text = Format(dollarNm, "##,#0.000") ' DOLLAR/Nm3
            dollarLb = price * 0.00045351473922902497
            TextBox113.Text = Format(dollarLb, "##,#0.000") ' DOLLAR/lb
            dollarTon = price
            TextBox115.Text = Format(dollarTon, "##,#0.00") ' DOLLAR/Ton
            euroNm = price * (1 / exrate) * 0.0019772
            TextBox117.Text = Format(euroNm, "##,#0.000") ' EURO/Nm3
            euroCCF = price * (1 / exrate) * (1 / 19253) * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000") ' EURO/CCF
            euroKg = price * (1 / exrate) * 0.001
            TextBox116.Text = Format(euroKg, "##,#0.000") ' EURO/kg
            euroTon = price * (1 / exrate)
            TextBox118.Text = Format(euroTon, "##,#0.00") ' EURO/Ton
            dollarKg = price * 0.001
            TextBox256.Text = Format(dollarKg, "##,#0.000") ' DOLLAR/kg
            euroLb = price * (1 / exrate) * 0.00045351473922902497
            TextBox255.Text = Format(euroLb, "##,#0.000") ' EURO/lb
        End If
        ' For example, €1/Nm3 at exrate 2 gives $2.000/Nm3, $0.459/lb and 0.4588 * 2205 =
        ' $1,011.65/Ton.
        If RadioButton14.Checked Then
            ' Nm3
            dollarCCF = price * exrate * (1 / 38.04) * 100
            TextBox114.Text = Format(dollarCCF, "##,#0.000") ' DOLLAR/CCF
            dollarNm = price * exrate
            TextBox254.Text = Format(dollarNm, "##,#0.000") ' DOLLAR/Nm3
            dollarLb = price * exrate * 0.2294
            TextBox113.Text = Format(dollarLb, "##,#0.000") ' DOLLAR/lb
            dollarTon = dollarLb * 2205
            TextBox115.Text = Format(dollarTon, "##,#0.00") ' DOLLAR/Ton
            euroNm = price
            TextBox117.Text = Format(euroNm, "##,#0.000") ' EURO/Nm3
            euroCCF = price * (1 / 38.04) * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000") ' EURO/CCF
            ' For example, €1/Nm3 gives €0.506/kg and €505.80/Ton.
            euroKg = price * 0.5058
            TextBox116.Text = Format(euroKg, "##,#0.000") ' EURO/kg
            euroTon = euroKg * 1000
            TextBox118.Text = Format(euroTon, "##,#0.00") ' EURO/Ton
            dollarKg = price * exrate * 0.5058
            TextBox256.Text = Format(dollarKg, "##,#0.000") ' DOLLAR/kg
            euroLb = price * 0.2294
            TextBox255.Text = Format(euroLb, "##,#0.000") ' EURO/lb
        End If
        ' For example, €1/kg gives €5.194/CCF (100/19.253) and €1.977/Nm3.
        If RadioButton15.Checked Then
            ' kg
            dollarCCF = price * exrate * (1 / 19.253) * 100
            TextBox114.Text = Format(dollarCCF, "##,#0.000") ' DOLLAR/CCF
            dollarNm = price * exrate * 1.9772
            TextBox254.Text = Format(dollarNm, "##,#0.000") ' DOLLAR/Nm3
            dollarLb = price * exrate * 0.4535147392290249
            TextBox113.Text = Format(dollarLb, "##,#0.000") ' DOLLAR/lb
            ' Because 0.4535147392290249 * 2205 is about 1, this ton figure is 1000 times dollarKg
            ' up to rounding.
            dollarTon = dollarLb * 2205
            TextBox115.Text = Format(dollarTon, "##,#0.00") ' DOLLAR/Ton
            euroNm = price * 1.9772
            TextBox117.Text = Format(euroNm, "##,#0.000") ' EURO/Nm3
            euroCCF = price * (1 / 19.253) * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000") ' EURO/CCF
            euroKg = price
            TextBox116.Text = Format(euroKg, "##,#0.000") ' EURO/kg
            euroTon = euroKg * 1000
            TextBox118.Text = Format(euroTon, "##,#0.00") ' EURO/Ton
            dollarKg = price * exrate
            TextBox256.Text = Format(dollarKg, "##,#0.000") ' DOLLAR/kg
            euroLb = price * 0.4535147392290249
            TextBox255.Text = Format(euroLb, "##,#0.000") ' EURO/lb
        End If
        ' For example, €19,253/Mg gives €100.000/CCF, and at exrate 1.25 gives $125.000/CCF.
        If RadioButton13.Checked Then
            ' Mg
            dollarCCF = price * exrate * (1 / 19253) * 100
            TextBox114.Text = Format(dollarCCF, "##,#0.000") ' DOLLAR/CCF
            dollarNm = price * exrate * 0.0019772
            TextBox254.Text = Format(dollarNm, "##,#0.000") ' DOLLAR/Nm3
            dollarLb = price * exrate * 0.00045351473922902497
            TextBox113.Text = Format(dollarLb, "##,#0.000") ' DOLLAR/lb
            dollarTon = price * exrate
            TextBox115.Text = Format(dollarTon, "##,#0.00") ' DOLLAR/Ton
            euroNm = price * 0.0019772
            TextBox117.Text = Format(euroNm, "##,#0.000") ' EURO/Nm3
            euroCCF = price * (1 / 19253) * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000") ' EURO/CCF
            euroKg = price * 0.001
            TextBox116.Text = Format(euroKg, "##,#0.000") ' EURO/kg
            ' The euro ton box shows the Mg input unchanged, while the dollar ton box above is
            ' that input times exrate.
            euroTon = price
            TextBox118.Text = Format(euroTon, "##,#0.00") ' EURO/Ton
            dollarKg = price * exrate * 0.001
            TextBox256.Text = Format(dollarKg, "##,#0.000") ' DOLLAR/kg
            euroLb = price * 0.00045351473922902497
            ' This is the last box written. When several unit buttons are checked, the Mg branch's
            ' results are what remain displayed.
            TextBox255.Text = Format(euroLb, "##,#0.000") ' EURO/lb
        End If
    End Sub

End Class
