Partial Public Class Form1StartForm
    Inherits System.Windows.Forms.Form

#Region " calculate other gas prices based on price of methane "

    ''' <summary>
    ''' The six unit buttons are tested with separate Ifs, not ElseIf, so the result depends on
    ''' exactly one being checked. With none checked, only the heading changes and the rows keep
    ''' their last values. IsNumeric and CDbl both follow the current culture's decimal separator.
    ''' Zero or negative prices pass the check and scale linearly into zero or negative results.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click

        'Calculates the price of methane in other units once we know the price of methane by volume, mass or volumetric flow rate. 
        'Price of methane by mass uses 24.09 cubic feet per pound. 
        'Pressure and temp are 60F and 14.7 PSIA for SCF, CCF, MMSCF and 15 C and 1 atmosphere for Normal Cubic Meter and Cubic Meter Per Hour.
        'The next line of code checks input for the textbox to see if value depicting price is empty. If empty it puts up a messagebox

        If TextBox111.Text = "" OrElse Not IsNumeric(TextBox111.Text) Then
            ' Returning here leaves every result box as it was after the last successful run.
            MessageBox.Show("Please enter a numeric Price value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox111.Focus()
            Exit Sub
        End If

        'if value is numeric, sets the variable price to the value in the textbox
        price = CDbl(TextBox111.Text)
        'Sets textbox describing prices to methane pricing 
        TextBox112.Text = "Methane pricing"

        ' Input is dollars per CCF, so dollarCCF equals the price. Example: 1.00 gives 0.380 $/Nm
        ' (1 x 0.01 x 38.04) and 0.241 $/lb (1 x 0.01 x 24.09).
        If RadioButton10.Checked = True Then
            'then we re pricing by standard cubic foot..

            'puts SCF price into dollarCCF
            dollarCCF = price
            'sets display of SCF price with entry in $CCF row
            TextBox114.Text = Format(dollarCCF, "##,#0.000")
            'Normal cubic meters per CCF
            dollarNm = dollarCCF * 0.01 * 38.04
            ' Format uses the current culture for group and decimal separators. Price rows show
            ' three decimals and ton rows show two.
            TextBox254.Text = Format(dollarNm, "##,#0.000")

            'Methane mass pricing
            'convert CCF price to price per pound
            dollarLb = price * 0.01 * 24.09
            TextBox113.Text = Format(dollarLb, "##,#0.000")
            'Methane priced by ton (2205 pounds)
            dollarTon = dollarLb * 2205
            ' Example: 0.2409 $/lb x 2205 gives 531.18 in this two-decimal box.
            TextBox115.Text = Format(dollarTon, "##,#0.00")

            'Methane priced by Normal Cubic Meter
            euroNm = price * (1 / exrate) * 0.01 * 38.04
            ' Dollars become euros by multiplying by 1/exrate. With a rate of 1.10, an input of
            ' 1.00 $/CCF shows 0.909 €/CCF.
            TextBox117.Text = Format(euroNm, "##,#0.000")

            'Methane priced by CCF
            euroCCF = price * (1 / exrate)
            TextBox253.Text = Format(euroCCF, "##,#0.000")

            'Methane priced by kg
            'convert price in dollars to euros, then from ccf to kg
            euroKg = price * (1 / exrate) * 0.01 * 53.191489361702125

            TextBox116.Text = Format(euroKg, "##,#0.000")
            'Methane priced by metric ton (1000 kilograms)
            euroTon = price * (1 / exrate) * 0.01 * 53190
            'if exchange rate is 1 then dollars and euros are priced equally. In this case, set euro priced gasees to display in $
            If exrate = 1 Then
                ' This is an exact Double comparison, so only a rate of exactly 1 takes this path.
                ' The euro ton box then shows the 2205-pound dollar figure instead of the 1000-kg
                ' figure computed above.
                euroTon = dollarTon
            End If

            'show euro cost values in Tonnage row
            TextBox118.Text = Format(euroTon, "##,#0.00")

            'Methane priced by kg
            dollarKg = price * 0.01 * 53.191489361702125
            TextBox256.Text = Format(dollarKg, "##,#0.000")

            'Methane priced by lb
            euroLb = price * (1 / exrate) * 0.01 * 24.096385542168672
            TextBox255.Text = Format(euroLb, "##,#0.000")


        End If

        ' This branch copies the price unchanged into dollarLb, and dollarKg is price x 2.205. So
        ' in the mass rows the entered number acts as dollars per pound.
        If RadioButton12.Checked = True Then
            'then we price by normal cubic meters ..
            dollarCCF = (price * 0.04151100041511) * 100

            TextBox114.Text = Format(dollarCCF, "##,#0.000")

            'puts NM price into dollarNm
            dollarNm = price * 1.5787811809283234
            TextBox254.Text = Format(dollarNm, "##,#0.000")
            'mass pricing
            dollarLb = price
            TextBox113.Text = Format(dollarLb, "##,#0.000")
            'methane priced by ton (2205 pounds)
            dollarTon = dollarLb * 2205
            TextBox115.Text = Format(dollarTon, "##,#0.00")

            'Methane pricing in Euros by Normal Cubic Meter
            'change dollar price to euro price and then convert
            euroNm = price * (1 / exrate) * 1.5787811809283234
            TextBox117.Text = Format(euroNm, "##,#0.000")


            'change dollar price to euro price and then convert to CCF
            euroCCF = price * (1 / exrate) * 0.04151100041511 * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000")
            'convert price to price per kg
            euroKg = price * (1 / exrate) * 2.204998732125729
            TextBox116.Text = Format(euroKg, "##,#0.000")
            'Methane priced by metric ton
            euroTon = euroKg * 1000
            'if exchange rate is 1 than dollars and euros are priced equally. In this case, set euro priced gasees to display in $
            If exrate = 1 Then
                euroTon = dollarTon
            End If
            TextBox118.Text = Format(euroTon, "##,#0.00")

            'Methane priced by kg
            dollarKg = price * 2.205
            TextBox256.Text = Format(dollarKg, "##,#0.000")

            'Methane priced by lb
            euroLb = price * (1 / exrate)
            TextBox255.Text = Format(euroLb, "##,#0.000")


        End If


        ' Input is dollars per metric ton: dollarTon takes the price directly and kg is price x
        ' 0.001. 0.00045351473922902497 is 1/2205, the same 2205 pounds per ton used elsewhere.
        ' Example: 2205 $/t gives 1.000 $/lb and 2.205 $/kg.
        If RadioButton11.Checked = True Then
            'its pricing by Cubic Meters ...
            dollarCCF = (price * 1.880052641473961E-05) * 100
            TextBox114.Text = Format(dollarCCF, "##,#0.000")

            'puts CM price into dollarNm
            dollarNm = price * 0.0007168458781362007
            TextBox254.Text = Format(dollarNm, "##,#0.000")

            'Methane priced by lb
            dollarLb = price * 0.00045351473922902497
            TextBox113.Text = Format(dollarLb, "##,#0.000")
            'Methane priced by ton
            dollarTon = price
            TextBox115.Text = Format(dollarTon, "##,#0.00")

            'Methane prices by Normal Cubic Meter
            'convert dollars to euros, then to Nm
            euroNm = price * (1 / exrate) * 0.0007168458781362007
            TextBox117.Text = Format(euroNm, "##,#0.000")

            'Methane prices by CCF
            euroCCF = (price * (1 / exrate) * 1.880052641473961E-05) * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000")

            'Methane priced by kg
            euroKg = price * (1 / exrate) * 0.001
            TextBox116.Text = Format(euroKg, "##,#0.000")


            'Methane priced by metric ton
            euroTon = price * (1 / exrate)
            TextBox118.Text = Format(euroTon, "##,#0.00")

            'Methane priced by kg
            dollarKg = price * 0.001
            TextBox256.Text = Format(dollarKg, "##,#0.000")

            'Methane priced by lb
            euroLb = price * (1 / exrate) * 0.00045351473922902497
            TextBox255.Text = Format(euroLb, "##,#0.000")


        End If

        ' This branch and the next two take euro input and get dollars by multiplying by exrate,
        ' the inverse of the division above. Here euroNm equals the price. Example: 1.00 €/Nm at
        ' rate 1.10 gives 1.100 $/Nm and 2.892 $/CCF (1.10 x 0.026288 x 100).
        If RadioButton14.Checked = True Then
            'using hour instead of minute

            'actual cubic foot = CCF
            dollarCCF = (price * exrate * 0.026288117770767613) * 100
            TextBox114.Text = Format(dollarCCF, "##,#0.000")

            'methane priced by NCM 
            dollarNm = price * exrate
            TextBox254.Text = Format(dollarNm, "##,#0.000")
            'methane priced by pound
            dollarLb = price * exrate * 0.6334325711028062
            TextBox113.Text = Format(dollarLb, "##,#0.000")
            'ton
            dollarTon = dollarLb * 2205
            TextBox115.Text = Format(dollarTon, "##,#0.00")
            'Methane cost by NCM
            euroNm = price
            TextBox117.Text = Format(euroNm, "##,#0.000")
            euroCCF = (price * 0.026288117770767613) * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000")
            euroKg = price * 1.394700139470014
            TextBox116.Text = Format(euroKg, "##,#0.000")
            'methane priced by metric ton
            euroTon = euroKg * 1000
            TextBox118.Text = Format(euroTon, "##,#0.00")

            'methane priced by dollars Kg
            dollarKg = price * exrate * 1.394700139470014
            TextBox256.Text = Format(dollarKg, "##,#0.000")

            'methane priced by pound in Euros
            euroLb = price * 0.6334325711028062
            TextBox255.Text = Format(euroLb, "##,#0.000")

        End If

        ' Input is euros per kilogram, so euroKg equals the price. 0.4535147392290249 is
        ' 1000/2205, turning a per-kg price into a per-pound price. 0.7168458781362007 is 1000
        ' times the Nm factor of the per-ton branch below, so kg and ton input agree.
        If RadioButton15.Checked = True Then
            'actual cubic foot = CCF
            dollarCCF = (price * exrate * 0.018800526414739612) * 100
            TextBox114.Text = Format(dollarCCF, "##,#0.000")

            'methane priced by NCM 
            dollarNm = price * exrate * 0.7168458781362007
            TextBox254.Text = Format(dollarNm, "##,#0.000")

            'methane priced by pound
            dollarLb = price * exrate * 0.4535147392290249
            TextBox113.Text = Format(dollarLb, "##,#0.000")

            'methane priced by ton
            dollarTon = dollarLb * 2205
            TextBox115.Text = Format(dollarTon, "##,#0.00")

            'Methane cost by NCM
            euroNm = price * 0.7168458781362007
            TextBox117.Text = Format(euroNm, "##,#0.000")

            euroCCF = (price * 0.018800526414739612) * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000")

            euroKg = price
            TextBox116.Text = Format(euroKg, "##,#0.000")

            'methane priced by Euro metric ton
            euroTon = euroKg * 1000
            TextBox118.Text = Format(euroTon, "##,#0.00")

            'methane priced by dollars per Kg
            dollarKg = price * exrate
            TextBox256.Text = Format(dollarKg, "##,#0.000")

            'methane priced by pound in Euros
            euroLb = price * 0.4535147392290249
            TextBox255.Text = Format(euroLb, "##,#0.000")

        End If

        ' Input is euros per metric ton, so euroTon equals the price. Other rows use the same
        ' factors as the dollar-per-ton branch, with exrate applied only to the dollar rows.
        If RadioButton13.Checked = True Then
            'actual cubic foot = CCF
            dollarCCF = (price * exrate * 1.880052641473961E-05) * 100
            TextBox114.Text = Format(dollarCCF, "##,#0.000")

            'puts NM price into dollarNm
            dollarNm = price * exrate * 0.0007168458781362007
            TextBox254.Text = Format(dollarNm, "##,#0.000")
            'methane priced by pound
            dollarLb = price * exrate * 0.00045351473922902497
            TextBox113.Text = Format(dollarLb, "##,#0.000")

            'methane cost by ton
            dollarTon = price * exrate
            TextBox115.Text = Format(dollarTon, "##,#0.00")

            'Methane cost by NCM
            euroNm = price * 0.0007168458781362007
            TextBox117.Text = Format(euroNm, "##,#0.000")

            euroCCF = (price * 1.880052641473961E-05) * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000")
            euroKg = price * 0.001
            TextBox116.Text = Format(euroKg, "##,#0.000")

            'methane cost by euro metric ton
            euroTon = price
            TextBox118.Text = Format(euroTon, "##,#0.00")

            'methane cost by dollars Kg
            dollarKg = price * exrate * 0.001
            TextBox256.Text = Format(dollarKg, "##,#0.000")

            'methane priced by pound in Euros
            euroLb = price * 0.00045351473922902497
            TextBox255.Text = Format(euroLb, "##,#0.000")

        End If

    End Sub

    ''' <summary>
    ''' Same layout as the methane handler, with propane volume-to-mass factors. The CCF-to-Nm
    ''' factor 38.04 stays the same as for methane because that step converts volume only.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        'Calculates the price of propane in other units once we know the price of propane by volume, mass or volumetric flow rate. 
        'Price of propane by mass uses 8.63 cubic feet per pound at 60F. 
        'Pressure is 14.7 PSIA, temp is 60F for SCF, CCF and MMSCF and 15 C and 1 atm for Normal Cubic Meter and Cubic Meter Per Hour
        'The next line of code checks input for the textbox to see if value depicting price is empty. If empty it puts up a messagebox
        If TextBox111.Text = "" OrElse Not IsNumeric(TextBox111.Text) Then
            MessageBox.Show("Please enter a numeric Price value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox111.Focus()
            Exit Sub
        End If

        'if value is numeric, sets the variable price to the value in the textbox
        price = CDbl(TextBox111.Text)
        'Sets textbox describing prices to propane pricing 
        TextBox112.Text = "Propane pricing"

        ' Example: 1.00 $/CCF gives 0.086 $/lb (1 x 0.01 x 8.6286) and 190.26 $/ton (0.086286 x
        ' 2205). The 19026 factor below makes euroTon equal dollarTon/exrate to two decimals.
        If RadioButton10.Checked = True Then
            'then we re pricing by standard cubic foot..
            'puts SCF price into dollarCCF
            dollarCCF = price
            'sets display of SCF price with entry in $CCF row
            TextBox114.Text = Format(dollarCCF, "##,#0.000")

            'Normal cubic meters per CCF
            dollarNm = dollarCCF * 0.01 * 38.04
            TextBox254.Text = Format(dollarNm, "##,#0.000")

            'Propane mass pricing
            'convert CCF price to price per pound
            dollarLb = price * 0.01 * 8.6286
            TextBox113.Text = Format(dollarLb, "##,#0.000")
            'Propane priced by ton (2205 pounds)
            dollarTon = dollarLb * 2205
            TextBox115.Text = Format(dollarTon, "##,#0.00")

            'Propane priced by Normal Cubic Meter
            euroNm = price * (1 / exrate) * 0.01 * 38.04
            TextBox117.Text = Format(euroNm, "##,#0.000")

            'Propane priced by CCF
            euroCCF = price * (1 / exrate)
            TextBox253.Text = Format(euroCCF, "##,#0.000")

            'Propane priced by kg
            'convert price in dollars to euros, then from ccf to kg
            euroKg = price * (1 / exrate) * 0.01 * 19.011406844106464

            TextBox116.Text = Format(euroKg, "##,#0.000")
            'Propane priced by metric ton (1000 kilograms)
            euroTon = price * (1 / exrate) * 0.01 * 19026
            'if exchange rate is 1 then dollars and euros are priced equally. In this case, set euro priced gasees to display in $
            If exrate = 1 Then
                euroTon = dollarTon
            End If

            'show euro cost values in Tonnage row
            TextBox118.Text = Format(euroTon, "##,#0.00")

            'Propane priced by Kg
            dollarKg = price * 0.01 * 19.011406844106464
            TextBox256.Text = Format(dollarKg, "##,#0.000")

            'Propane priced by lb
            euroLb = price * (1 / exrate) * 0.01 * 8.628127696289905
            TextBox255.Text = Format(euroLb, "##,#0.000")


        End If

        ' As in the methane handler, dollarLb takes the price unchanged and dollarKg is price x
        ' 2.205, so the mass rows treat the input as dollars per pound.
        If RadioButton12.Checked = True Then
            'then we price by normal cubic meters ..
            dollarCCF = price * 0.11589365598127158 * 100

            TextBox114.Text = Format(dollarCCF, "##,#0.000")

            'puts NM price into dollarNm
            dollarNm = price * 4.411116012351124
            TextBox254.Text = Format(dollarNm, "##,#0.000")
            'mass pricing
            dollarLb = price
            TextBox113.Text = Format(dollarLb, "##,#0.000")
            'propane priced by ton (2205 pounds)
            dollarTon = dollarLb * 2205
            TextBox115.Text = Format(dollarTon, "##,#0.00")

            'Propane pricing in Euros by Normal Cubic Meter
            'change dollar price to euro price and then convert
            euroNm = price * (1 / exrate) * 4.411116012351124
            TextBox117.Text = Format(euroNm, "##,#0.000")

            'Propane pricing in Euros by CCF
            'change dollar price to euro price and then price in NM to price in CCF
            euroCCF = price * (1 / exrate) * 0.11589365598127158 * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000")
            'convert price to price per kg
            euroKg = price * (1 / exrate) * 2.204998732125729
            TextBox116.Text = Format(euroKg, "##,#0.000")
            'Propane priced by metric ton
            euroTon = euroKg * 1000
            'if exchange rate is 1 than dollars and euros are priced equally. In this case, set euro priced gasees to display in $
            If exrate = 1 Then
                euroTon = dollarTon
            End If
            TextBox118.Text = Format(euroTon, "##,#0.00")

            'Propane priced by kg
            dollarKg = price * 2.205
            TextBox256.Text = Format(dollarKg, "##,#0.000")

            'Propane priced by lb
            euroLb = price * (1 / exrate)
            TextBox255.Text = Format(euroLb, "##,#0.000")


        End If
        ' Input is dollars per metric ton. The Nm factor 0.002 is 1/1000 of the factor 2 in the
        ' per-kg branch, and the pound factor is 1/2205 as for methane.
        If RadioButton11.Checked = True Then
            'its pricing by Cubic Meters ...
            dollarCCF = price * 5.255965520866183E-05 * 100

            TextBox114.Text = Format(dollarCCF, "##,#0.000")
            'puts CM price into dollarNm
            dollarNm = price * 0.002
            TextBox254.Text = Format(dollarNm, "##,#0.000")
            'Propane priced by lb
            dollarLb = price * 0.00045351473922902497
            TextBox113.Text = Format(dollarLb, "##,#0.000")
            'Propane priced by ton
            dollarTon = price
            TextBox115.Text = Format(dollarTon, "##,#0.00")

            'Propane prices by Normal Cubic Meter
            'convert dollars to euros, then to Nm
            euroNm = price * (1 / exrate) * 0.002
            TextBox117.Text = Format(euroNm, "##,#0.000")

            'Propane prices by CCF
            euroCCF = price * (1 / exrate) * 5.255965520866183E-05 * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000")

            'Propane priced by kg
            euroKg = price * (1 / exrate) * 0.001
            TextBox116.Text = Format(euroKg, "##,#0.000")


            'Propane priced by euro metric ton
            euroTon = price * (1 / exrate)
            TextBox118.Text = Format(euroTon, "##,#0.00")

            'Propane priced by Kg
            dollarKg = price * 0.001
            TextBox256.Text = Format(dollarKg, "##,#0.000")

            'Propane priced by lb
            euroLb = price * (1 / exrate) * 0.00045351473922902497
            TextBox255.Text = Format(euroLb, "##,#0.000")


        End If

        ' The kg-per-Nm factor here is 0.5, and the per-kg branch below uses its reciprocal, 2, so
        ' converting between the two inputs round-trips.
        If RadioButton14.Checked = True Then
            'using hour instead of minute

            'actual cubic foot = CCF
            dollarCCF = price * exrate * 0.026288117770767613 * 100

            TextBox114.Text = Format(dollarCCF, "##,#0.000")


            'propane priced by NCM 
            dollarNm = price * exrate
            TextBox254.Text = Format(dollarNm, "##,#0.000")
            'propane priced by pound
            dollarLb = price * exrate * 0.22670596236681026
            TextBox113.Text = Format(dollarLb, "##,#0.000")
            'ton
            dollarTon = dollarLb * 2205
            TextBox115.Text = Format(dollarTon, "##,#0.00")

            'Propane cost by NCM
            euroNm = price
            TextBox117.Text = Format(euroNm, "##,#0.000")
            euroCCF = price * 0.026288117770767613 * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000")
            'Propane cost by kg
            euroKg = price * 0.5
            TextBox116.Text = Format(euroKg, "##,#0.000")
            'propane priced by metric ton
            euroTon = euroKg * 1000

            TextBox118.Text = Format(euroTon, "##,#0.00")
            'propane priced by dollars Kg
            dollarKg = price * exrate * 0.5
            TextBox256.Text = Format(dollarKg, "##,#0.000")
            'propane priced by pound in Euros
            euroLb = price * 0.22670596236681026
            TextBox255.Text = Format(euroLb, "##,#0.000")

        End If

        ' Input is euros per kilogram; 0.052559655208661835 is 1000 times the CCF factor of the
        ' per-ton branch below.
        If RadioButton15.Checked = True Then
            'actual cubic foot = CCF
            dollarCCF = price * exrate * 0.052559655208661835 * 100
            TextBox114.Text = Format(dollarCCF, "##,#0.000")

            'propane priced by NCM 
            dollarNm = price * exrate * 2
            TextBox254.Text = Format(dollarNm, "##,#0.000")

            'propane priced by pound
            dollarLb = price * exrate * 0.4535147392290249
            TextBox113.Text = Format(dollarLb, "##,#0.000")
            'propane priced by ton
            dollarTon = dollarLb * 2205
            TextBox115.Text = Format(dollarTon, "##,#0.00")
            'Propane cost by NCM
            euroNm = price * 2
            TextBox117.Text = Format(euroNm, "##,#0.000")
            euroCCF = price * 0.052559655208661835 * 100
            TextBox253.Text = Format(euroCCF, "##,#0.000")
            'Propane cost by kg
            euroKg = price

            TextBox116.Text = Format(euroKg, "##,#0.000")
            'propane priced by euro metric ton
            euroTon = euroKg * 1000

            TextBox118.Text = Format(euroTon, "##,#0.00")
            'propane priced by dollars Kg
            dollarKg = price * exrate
            TextBox256.Text = Format(dollarKg, "##,#0.000")

            'propane priced by pound in Euros
            euroLb = price * 0.4535147392290249
            TextBox255.Text = Format(euroLb, "##,#0.000")

        End If

        ' Input is euros per metric ton; dollars come from multiplying by exrate, and every factor
        ' is 1/1000 of the per-kg branch above.
        If RadioButton13.Checked = True Then
            'actual cubic foot = CCF
            dollarCCF = price * exrate * 5.255965520866183E-05 * 100

            TextBox114.Text = Format(dollarCCF, "##,#0.000")
            'puts NM price into dollarNm
            dollarNm = price * exrate * 0.002
            TextBox254.Text = Format(dollarNm, "##,#0.000")
            'propane priced by pound
            dollarLb = price * exrate * 0.00045351473922902497
            TextBox113.Text = Format(dollarLb, "##,#0.000")

            'propane cost by ton
            dollarTon = price * exrate

            TextBox115.Text = Format(dollarTon, "##,#0.00")
            'Propane cost by NCM
            euroNm = price * 0.002

            TextBox117.Text = Format(euroNm, "##,#0.000")

            euroCCF = price * 5.255965520866183E-05 * 100

            TextBox253.Text = Format(euroCCF, "##,#0.000")
            'Propane cost by kg
            euroKg = price * 0.001

            TextBox116.Text = Format(euroKg, "##,#0.000")

            'propane cost by euro metric ton
            euroTon = price

            TextBox118.Text = Format(euroTon, "##,#0.00")


            'propane cost by dollars Kg
            dollarKg = price * exrate * 0.001
            TextBox256.Text = Format(dollarKg, "##,#0.000")

            'propane priced by pound in Euros
            euroLb = price * 0.00045351473922902497
            TextBox255.Text = Format(euroLb, "##,#0.000")


        End If

    End Sub
#End Region


End Class
