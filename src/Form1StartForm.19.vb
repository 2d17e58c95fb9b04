Partial Public Class Form1StartForm
    Inherits System.Windows.Forms.Form
    Dim exrate As Double   'exchange rate euro/$
    Dim price As Double       'price
    Dim dollarCCF, dollarLb, dollarTon, euroNm, euroKg, euroTon, dollarNm, euroCCF, dollarKg, euroLb As Double  'price equivalences 

    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox116 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox117 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox118 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox113 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox115 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox252 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox253 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox254 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox255 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox256 As System.Windows.Forms.TextBox


    ''' <summary>
    ''' Converts a hydrogen rate into daily tons, SCF and Nm3. The SCF and Nm3 options take an
    ''' hourly figure and multiply by 24; the tons option takes a daily figure as it is. Text that
    ''' is empty or not numeric in the current culture is caught before the implicit conversion to
    ''' Double. If none of the three options is checked, only the caption in
    ''' TextBox67 changes.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click   'Convert qty units Button
        If Not IsNumeric(Me.TextBox68.Text) Then                  'quantity text box

            MessageBox.Show("Please enter a numeric Quantity value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.TextBox68.Focus()                        'focus on the quantity text box

        Else
            quant = Me.TextBox68.Text                   'the amount entered into the textbox

            Me.TextBox67.Text = "Hydrogen, tonnage"
            If RadioButton8.Checked = True Then

                ' 0.0052083333 is 1/192 and 0.0004535147 is 1/2205, the SCF per lb and lb per ton
                ' figures of the tons branch. Example: 100 SCF per hour gives 2,400 SCF, 63.091
                ' Nm3 and 0.006 tons per day.
                tonsD = quant * 24 * 0.005208333333333333 * 0.00045351473922902497              'calculate tons/day
                ' "##,#0.000" groups thousands and keeps at least one integer digit and three
                ' decimals, so 1234.5 shows as 1,234.500. Small tonnages round to 0.000.
                Me.TextBox70.Text = Format(tonsD, "##,#0.000") + " tons"

                SCFD = quant * 24     'calculate SCF/day
                Me.TextBox69.Text = Format(SCFD, "##,#0.000") + " SCF"

                Nm3D = quant * 24 * 0.026288117770767613  'calculate Nm3/day
                Me.TextBox71.Text = Format(Nm3D, "##,#0.000") + " Nm3"

            End If

            If RadioButton9.Checked = True Then


                ' 0.1981375 is 1/5.047, so Nm3 becomes lb through the 5.047 Nm3 per lb of the tons
                ' branch, then tons through 1/2205.
                tonsD = quant * 24 * 0.19813750743015654 * 0.00045351473922902497 'calculate tons/day
                Me.TextBox70.Text = Format(tonsD, "##,#0.000") + " tons"

                ' 38.04 SCF per Nm3, the inverse of the factor in the SCF branch.
                SCFD = quant * 24 * 38.04        'calculate SCF/day
                Me.TextBox69.Text = Format(SCFD, "##,#0.000") + " SCF"

                Nm3D = quant * 24                'calculate Nm3/day
                Me.TextBox71.Text = Format(Nm3D, "##,#0.000") + " Nm3"


            End If

            If RadioButton16.Checked = True Then

                tonsD = quant  'calculate tons/day
                Me.TextBox70.Text = Format(tonsD, "##,#0.000") + " tons"

                ' 2205 lb per ton, then 192 SCF or 5.047 Nm3 per lb. Example: 1 ton per day gives
                ' 423,360 SCF and 11,128.635 Nm3.
                SCFD = quant * 2205 * 192  'calculate SCF/day
                Me.TextBox69.Text = Format(SCFD, "##,#0.000") + " SCF"

                Nm3D = quant * 2205 * 5.047      'calculate Nm3/day
                Me.TextBox71.Text = Format(Nm3D, "##,#0.000") + " Nm3"

            End If
        End If

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked        'conversion equivalences note

        MsgBox("Note - Standard Cubic Feet (SCF) measured at 1 atmosphere pressure and 70 deg F.  Liquids measured at 1 atmosphere and their respective boiling points.  Normal Cubic Meters (Nm3) measured at 1 atmosphere and 0 deg C.  Ammonia is assumed to dissociate into a 75% H2 and 25%N2 mix at 1800 deg F.")

    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click           'clear Convert qty units Button
        ' Clears only the quantity panel. quant and the daily fields keep their last values until
        ' the next conversion overwrites them.
        Me.TextBox68.Text = "" : Me.TextBox67.Text = "" : Me.TextBox70.Text = "" : Me.TextBox69.Text = "" : Me.TextBox71.Text = ""
    End Sub

    Private Sub TabPage12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)              'conversions menu

    End Sub

    Private Sub TabPage7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7.Click

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        MsgBox("Note - (2)NH3 + heat/catalyst => N2 + 3H2 ; Ammonia is assumed to dissociate into a 75% H2 and 25%N2 mix at 1800 deg F.")
    End Sub

    ''' <summary>
    ''' exrate is dollars per euro, so euro = dollar / exrate and dollar = euro * exrate. At 1.20,
    ''' $12.00 is €10.00. Index 0 is the "Choose Exchange Rate" entry and still sets a rate of 1. An
    ''' index outside 0 to 14, including -1 when nothing is selected, leaves exrate and TextBox252
    ''' as they were. exrate starts at 0 and only this handler changes it, so a rate must be chosen
    ''' before the euro figures mean anything.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged         'select exchange rate
        Select Case ComboBox5.SelectedIndex
            Case 0 : exrate = 1 : TextBox252.Text = "Choose Exchange Rate"
            Case 1 : exrate = 0.7 : TextBox252.Text = "$0.70 Dollar per Euro"
            Case 2 : exrate = 0.8 : TextBox252.Text = "$0.80 Dollar per Euro"
            Case 3 : exrate = 0.9 : TextBox252.Text = "$0.90 Dollar per Euro"
            Case 4 : exrate = 1 : TextBox252.Text = "$1.00 Dollar per Euro"
            Case 5 : exrate = 1.1 : TextBox252.Text = "$1.10 Dollar per Euro"
            Case 6 : exrate = 1.2 : TextBox252.Text = "$1.20 Dollar per Euro"
            Case 7 : exrate = 1.3 : TextBox252.Text = "$1.30 Dollar per Euro"
            Case 8 : exrate = 1.4 : TextBox252.Text = "$1.40 Dollar per Euro"
            Case 9 : exrate = 1.5 : TextBox252.Text = "$1.50 Dollar per Euro"
            Case 10 : exrate = 1.6 : TextBox252.Text = "$1.60 Dollar per Euro"
            Case 11 : exrate = 1.7 : TextBox252.Text = "$1.70 Dollar per Euro"
            Case 12 : exrate = 1.8 : TextBox252.Text = "$1.80 Dollar per Euro"
            Case 13 : exrate = 1.9 : TextBox252.Text = "$1.90 Dollar per Euro"
            Case 14 : exrate = 2 : TextBox252.Text = "$2.00 Dollar per Euro"

        End Select

    End Sub

    ''' <summary>
    ''' The six branches take two kinds of input. Three take dollars (per CCF, per lb, per tonne)
    ''' and reach euros by multiplying by 1 / exrate. Three take euros (per Nm3, per kg, per tonne)
    ''' and reach dollars by multiplying by exrate. Every branch fills the same ten result boxes. If
    ''' none of the radio buttons is checked, those boxes keep their previous figures.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click             'Ox conversion button Button
        If Not IsNumeric(Me.TextBox111.Text) Then                  'price text box

            MessageBox.Show("Please enter a numeric Price value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.TextBox111.Focus()                        'focus on the price text box

        Else                                                     'if price is to be converted

            ' Only numeric text reaches here; it converts implicitly to Double.
            price = Me.TextBox111.Text                   'the amount entered into the price textbox
            Me.TextBox112.Text = "Oxygen pricing"      'dispay in this text box
            ' Here price is read as dollars per CCF (100 SCF). * 0.01 gives dollars per SCF, then
            ' 38.04 SCF per Nm3 or 12.076 SCF per lb scales it up. Example: $1.00/CCF gives
            ' $0.380/Nm3 and $0.121/lb.
            If RadioButton10.Checked = True Then                                                'if the from O2 radio button is clicked


                dollarCCF = price        'price for Dollar/CCF
                Me.TextBox114.Text = Format(dollarCCF, "##,#0.000")     'dispay in dollar/CCF textbox

                dollarNm = dollarCCF * 0.01 * 38.04        'Price for dollar/Nm3
                Me.TextBox254.Text = Format(dollarNm, "##,#0.000")      'dispay in dollar/Nm3 textbox

                dollarLb = price * 0.01 * 12.076   'price for dollar/lb
                Me.TextBox113.Text = Format(dollarLb, "##,#0.000")    'display in dollar/lb textbox

                ' 2205 lb per ton, the same figure used for the hydrogen tonnage. Per-ton prices
                ' show two decimals, the rest three.
                dollarTon = dollarLb * 2205        'price for dollar/Imperial ton
                Me.TextBox115.Text = Format(dollarTon, "##,#0.00")     'dispay in dollar/Imperial ton textbox

                euroNm = price * (1 / exrate) * .01 * 38.04        'price for Euro/Nm3
                Me.TextBox117.Text = Format(euroNm, "##,#0.000")      'display in Euro/Nm3 textbox

                euroCCF = price * (1 / exrate)       'price for Euro/CCF
                Me.TextBox253.Text = Format(euroCCF, "##,#0.000")     'dispay in Euro/CCF textbox

                euroKg = price * (1 / exrate) * .01 * 26.595744680851062  'price for Euro/kg
                Me.TextBox116.Text = Format(euroKg, "##,#0.000")    'display in Euro/kg textbox

                ' Price per CCF * 0.01 is price per SCF, so 26633 is the SCF counted per tonne of
                ' oxygen. Its reciprocal, 0.0000375474, is the factor the tonne branches use.
                euroTon = price * (1 / exrate) * .01 * 26633   'price for Euro/metrictonne
                ' exrate is assigned the literal 1 for index 0 and index 4, so this exact Double
                ' comparison holds for those two choices. At that rate euroTon is replaced by
                ' dollarTon, so both per-ton boxes show the same figure.
                If exrate = 1 Then euroTon = dollarTon
                Me.TextBox118.Text = Format(euroTon, "##,#0.00")      'display in Euro/metrictons textbox

                dollarKg = price * 0.01 * 26.63115845539281  'price for dollar/kg
                Me.TextBox256.Text = Format(dollarKg, "##,#0.000")    'display in dollar/kg textbox
                euroLb = price * (1 / exrate) * .01 * 12.078753472641623 'price for Euro/lb
                Me.TextBox255.Text = Format(euroLb, "##,#0.000")    'display in Euro/lb textbox

            End If
            ' Here price is taken as dollars per lb, because dollarLb is price unchanged.
            ' 0.0828088... is 1/12.076, the SCF per lb of the CCF branch, so the product is per
            ' SCF and * 100 makes it per CCF. dollarKg uses 2.205 lb per kg.
            If RadioButton12.Checked = True Then                                                'if the from kg textbox textbox is clicked


                dollarCCF = price * 0.08280887711162636 * 100          'price for Dollar/CCF
                Me.TextBox114.Text = Format(dollarCCF, "##,#0.000")     'dispay in dollar/CCF textbox

                dollarNm = price * 3.1515915537346357    'Price for dollar/Nm3
                Me.TextBox254.Text = Format(dollarNm, "##,#0.000")      'dispay in dollar/Nm3 textbox

                dollarLb = price  'price for dollar/lb
                Me.TextBox113.Text = Format(dollarLb, "##,#0.000")    'display in dollar/lb textbox

                dollarTon = dollarLb * 2205   'price for dollar/Imperial ton
                Me.TextBox115.Text = Format(dollarTon, "##,#0.00")     'dispay in dollar/Imperial ton textbox

                euroNm = price * (1 / exrate) * 3.1515915537346357    'price for Euro/Nm3
                Me.TextBox117.Text = Format(euroNm, "##,#0.000")      'display in Euro/Nm3 textbox

                euroCCF = price * (1 / exrate) * 0.08279516476237789 * 100   'price for Euro/CCF
                Me.TextBox253.Text = Format(euroCCF, "##,#0.000")     'dispay in Euro/CCF textbox

                euroKg = price * (1 / exrate) * 2.204998732125729  'price for Euro/kg
                Me.TextBox116.Text = Format(euroKg, "##,#0.000")    'display in Euro/kg textbox

                euroTon = euroKg * 1000  'price for Euro/metrictonne
                If exrate = 1 Then euroTon = dollarTon
                Me.TextBox118.Text = Format(euroTon, "##,#0.00")      'display in Euro/metrictons textbox

                dollarKg = price * 2.205  'price for dollar/kg
                Me.TextBox256.Text = Format(dollarKg, "##,#0.000")    'display in dollar/kg textbox
                euroLb = price * (1 / exrate) 'price for Euro/lb
                Me.TextBox255.Text = Format(euroLb, "##,#0.000")    'display in Euro/lb textbox

            End If
            ' Here price is taken as dollars per tonne: dollarTon is price unchanged and dollarKg
            ' is price / 1000. 0.00045351... is 1/2205 and 0.0014285714 is 1/700, so a tonne is
            ' counted as 2205 lb and 700 Nm3. Example: $150 per tonne gives $0.068/lb, $0.150/kg
            ' and $0.214/Nm3.
            If RadioButton11.Checked = True Then                                                'if the from metrictonne textbox textbox is clicked

                ' 0.0000375474 is 1/26633, the same SCF per tonne as the CCF branch, and * 100
                ' turns per SCF into per CCF.
                dollarCCF = price * 0.00003754740359704126 * 100        'price for Dollar/CCF
                Me.TextBox114.Text = Format(dollarCCF, "##,#0.000")     'dispay in dollar/CCF textbox

                dollarNm = price * 0.0014285714285714286     'Price for dollar/Nm3
                Me.TextBox254.Text = Format(dollarNm, "##,#0.000")      'dispay in dollar/Nm3 textbox

                dollarLb = price * 0.00045351473922902497  'price for dollar/lb
                Me.TextBox113.Text = Format(dollarLb, "##,#0.000")    'display in dollar/lb textbox

                dollarTon = price   'price for dollar/Imperial ton
                Me.TextBox115.Text = Format(dollarTon, "##,#0.00")     'dispay in dollar/Imperial ton textbox

                euroNm = price * (1 / exrate) * 0.0014285714285714286   'price for Euro/Nm3
                Me.TextBox117.Text = Format(euroNm, "##,#0.000")      'display in Euro/Nm3 textbox

                euroCCF = price * (1 / exrate) * 0.00003754740359704126 * 100   'price for Euro/CCF
                Me.TextBox253.Text = Format(euroCCF, "##,#0.000")     'dispay in Euro/CCF textbox

                euroKg = price * (1 / exrate) * 0.001  'price for Euro/kg
                Me.TextBox116.Text = Format(euroKg, "##,#0.000")    'display in Euro/kg textbox

                euroTon = price * (1 / exrate)  'price for Euro/metrictonne
                Me.TextBox118.Text = Format(euroTon, "##,#0.00")      'display in Euro/metrictons textbox

                dollarKg = price * 0.001  'price for dollar/kg
                Me.TextBox256.Text = Format(dollarKg, "##,#0.000")    'display in dollar/kg textbox

                euroLb = price * (1 / exrate) * 0.00045351473922902497 'price for Euro/lb
                Me.TextBox255.Text = Format(euroLb, "##,#0.000")    'display in Euro/lb textbox

            End If
            ' Here price is taken as euros per Nm3: euroNm is price unchanged and the dollar
            ' figures multiply by exrate. 0.0262881... is 1/38.04 SCF per Nm3, so * 100 gives per
            ' CCF. Example: €0.10/Nm3 at 1.20 gives $0.120/Nm3 and $0.315/CCF.
            If RadioButton14.Checked = True Then                                                'if the from USgal textbox textbox is clicked
                dollarCCF = price * exrate * 0.026288117770767613 * 100         'price for Dollar/CCF
                Me.TextBox114.Text = Format(dollarCCF, "##,#0.000")     'dispay in dollar/CCF textbox

                dollarNm = price * exrate    'Price for dollar/Nm3
                Me.TextBox254.Text = Format(dollarNm, "##,#0.000")      'dispay in dollar/Nm3 textbox

                dollarLb = price * exrate * 0.31756113051762463  'price for dollar/lb
                Me.TextBox113.Text = Format(dollarLb, "##,#0.000")    'display in dollar/lb textbox

                dollarTon = dollarLb * 2205  'price for dollar/Imperial ton
                Me.TextBox115.Text = Format(dollarTon, "##,#0.00")     'dispay in dollar/Imperial ton textbox

                euroNm = price    'price for Euro/Nm3
                Me.TextBox117.Text = Format(euroNm, "##,#0.000")      'display in Euro/Nm3 textbox

                euroCCF = price * 0.026288117770767613 * 100    'price for Euro/CCF
                Me.TextBox253.Text = Format(euroCCF, "##,#0.000")     'dispay in Euro/CCF textbox

                euroKg = price * 0.700280112044818   'price for Euro/kg
                Me.TextBox116.Text = Format(euroKg, "##,#0.000")    'display in Euro/kg textbox

                euroTon = euroKg * 1000   'price for Euro/metrictonne
                Me.TextBox118.Text = Format(euroTon, "##,#0.00")      'display in Euro/metrictons textbox

                dollarKg = price * exrate * 0.7001820473323065  'price for dollar/kg
                Me.TextBox256.Text = Format(dollarKg, "##,#0.000")    'display in dollar/kg textbox

                euroLb = price * 0.3175510463306977  'price for Euro/lb
                Me.TextBox255.Text = Format(euroLb, "##,#0.000")    'display in Euro/lb textbox

            End If
            ' Here price is taken as euros per kg: euroKg is price unchanged. Per kg times
            ' 1.4293882 kg per Nm3 gives per Nm3. 0.4535147 is 1/2.205 kg per lb.
            If RadioButton15.Checked = True Then                                                'if the from kmol    textbox textbox is clicked
                dollarCCF = price * exrate * 0.03755163349605708 * 100      'price for Dollar/CCF
                Me.TextBox114.Text = Format(dollarCCF, "##,#0.000")     'dispay in dollar/CCF textbox

                dollarNm = price * exrate * 1.429388221841052    'Price for dollar/Nm3
                Me.TextBox254.Text = Format(dollarNm, "##,#0.000")      'dispay in dollar/Nm3 textbox

                dollarLb = price * exrate * 0.4535147392290249  'price for dollar/lb
                Me.TextBox113.Text = Format(dollarLb, "##,#0.000")    'display in dollar/lb textbox

                dollarTon = dollarLb * 2205  'price for dollar/Imperial ton
                Me.TextBox115.Text = Format(dollarTon, "##,#0.00")     'dispay in dollar/Imperial ton textbox

                euroNm = price * 1.429388221841052    'price for Euro/Nm3
                Me.TextBox117.Text = Format(euroNm, "##,#0.000")      'display in Euro/Nm3 textbox

                euroCCF = price * 0.03755163349605708 * 100   'price for Euro/CCF
                Me.TextBox253.Text = Format(euroCCF, "##,#0.000")     'dispay in Euro/CCF textbox

                euroKg = price
                Me.TextBox116.Text = Format(euroKg, "##,#0.000")    'display in Euro/kg textbox

                euroTon = euroKg * 1000   'price for Euro/metrictonne
                Me.TextBox118.Text = Format(euroTon, "##,#0.00")      'display in Euro/metrictons textbox

                dollarKg = price * exrate  'price for dollar/kg
                Me.TextBox256.Text = Format(dollarKg, "##,#0.000")    'display in dollar/kg textbox

                euroLb = price * 0.4535147392290249   'price for Euro/lb
                Me.TextBox255.Text = Format(euroLb, "##,#0.000")    'display in Euro/lb textbox

            End If
            ' Here price is taken as euros per tonne: euroTon is price unchanged. The factors
            ' match the dollar-per-tonne branch, with exrate applied to the dollar results instead
            ' of 1 / exrate to the euro ones.
            If RadioButton13.Checked = True Then                                                'if the from lbs    textbox textbox is clicked
                dollarCCF = price * exrate * 0.00003754740359704126 * 100      'price for Dollar/CCF
                Me.TextBox114.Text = Format(dollarCCF, "##,#0.000")     'dispay in dollar/CCF textbox

                dollarNm = price * exrate * 0.0014285714285714286    'Price for dollar/Nm3
                Me.TextBox254.Text = Format(dollarNm, "##,#0.000")      'dispay in dollar/Nm3 textbox

                dollarLb = price * exrate * 0.00045351473922902497  'price for dollar/lb
                Me.TextBox113.Text = Format(dollarLb, "##,#0.000")    'display in dollar/lb textbox

                dollarTon = price * exrate  'price for dollar/Imperial ton
                Me.TextBox115.Text = Format(dollarTon, "##,#0.00")     'dispay in dollar/Imperial ton textbox

                euroNm = price * 0.0014285714285714286    'price for Euro/Nm3
                Me.TextBox117.Text = Format(euroNm, "##,#0.000")      'display in Euro/Nm3 textbox

                euroCCF = price * 0.00003754740359704126 * 100  'price for Euro/CCF
                Me.TextBox253.Text = Format(euroCCF, "##,#0.000")     'dispay in Euro/CCF textbox

                euroKg = price * 0.001 'price for Euro/kg
                Me.TextBox116.Text = Format(euroKg, "##,#0.000")    'display in Euro/kg textbox

                euroTon = price   'price for Euro/metrictonne
                Me.TextBox118.Text = Format(euroTon, "##,#0.00")      'display in Euro/metrictons textbox

                dollarKg = price * exrate * 0.001  'price for dollar/kg
                Me.TextBox256.Text = Format(dollarKg, "##,#0.000")    'display in dollar/kg textbox

                euroLb = price * 0.00045351473922902497   'price for Euro/lb
                Me.TextBox255.Text = Format(euroLb, "##,#0.000")    'display in Euro/lb textbox

            End If
        End If


    End Sub

    ''' <summary>
    ''' Same layout and same branch inputs as the oxygen button, with nitrogen factors: 13.8 SCF per
    ''' lb, 30436 SCF per tonne and 1.2506 kg per Nm3. Both buttons read TextBox111 and write the
    ''' same result boxes. TextBox112 is the only place that tells which gas the shown figures
    ''' belong to.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        If Not IsNumeric(Me.TextBox111.Text) Then                  'price text box

            MessageBox.Show("Please enter a numeric Price value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.TextBox111.Focus()                        'focus on the price text box

        Else

            price = Me.TextBox111.Text                   'the amount entered into the textbox
            Me.TextBox112.Text = "Nitrogen pricing"
            If RadioButton10.Checked = True Then                                                'if the from N2 radio button is clicked

                dollarCCF = price        'price for Dollar/CCF
                Me.TextBox114.Text = Format(dollarCCF, "##,#0.000")     'dispay in dollar/CCF textbox

                dollarNm = dollarCCF * 0.01 * 38.04        'Price for dollar/Nm3
                Me.TextBox254.Text = Format(dollarNm, "##,#0.000")      'dispay in dollar/Nm3 textbox

                dollarLb = price * 0.01 * 13.8   'price for dollar/lb
                Me.TextBox113.Text = Format(dollarLb, "##,#0.000")    'display in dollar/lb textbox

                dollarTon = dollarLb * 2205      'price for dollar/Imperial ton
                Me.TextBox115.Text = Format(dollarTon, "##,#0.00")     'dispay in dollar/Imperial ton textbox

                euroNm = price * (1 / exrate) * .01 * 38.04        'price for Euro/Nm3
                Me.TextBox117.Text = Format(euroNm, "##,#0.000")      'display in Euro/Nm3 textbox

                euroCCF = price * (1 / exrate)      'price for Euro/CCF
                Me.TextBox253.Text = Format(euroCCF, "##,#0.000")     'dispay in Euro/CCF textbox

                euroKg = price * (1 / exrate) * .01 * 30.432136335970785  'price for Euro/kg
                Me.TextBox116.Text = Format(euroKg, "##,#0.000")    'display in Euro/kg textbox

                ' 30436 SCF per tonne of nitrogen. Its reciprocal, 0.0000328558, is the factor the
                ' tonne branches use for per CCF.
                euroTon = price * (1 / exrate) * .01 * 30436   'price for Euro/metrictonne
                If exrate = 1 Then euroTon = dollarTon
                Me.TextBox118.Text = Format(euroTon, "##,#0.00")      'display in Euro/metrictons textbox

                dollarKg = price * 0.01 * 30.432136335970785 'price for dollar/kg
                Me.TextBox256.Text = Format(dollarKg, "##,#0.000")    'display in dollar/kg textbox

                euroLb = price * (1 / exrate) * .01 * 13.802622498274673  'price for Euro/lb
                Me.TextBox255.Text = Format(euroLb, "##,#0.000")    'display in Euro/lb textbox

            End If
            If RadioButton12.Checked = True Then                                                'if the from kg textbox textbox is clicked

                ' 0.0724637... is 1/13.8 SCF per lb, so per lb becomes per SCF, then * 100 makes
                ' it per CCF.
                dollarCCF = price * 0.07246376811594203 * 100     'price for Dollar/CCF
                Me.TextBox114.Text = Format(dollarCCF, "##,#0.000")     'dispay in dollar/CCF textbox

                dollarNm = price * 2.7570995312930795     'Price for dollar/Nm3
                Me.TextBox254.Text = Format(dollarNm, "##,#0.000")      'dispay in dollar/Nm3 textbox

                dollarLb = price  'price for dollar/lb
                Me.TextBox113.Text = Format(dollarLb, "##,#0.000")    'display in dollar/lb textbox

                dollarTon = dollarLb * 2205  'price for dollar/Imperial ton
                Me.TextBox115.Text = Format(dollarTon, "##,#0.00")     'dispay in dollar/Imperial ton textbox

                euroNm = price * (1 / exrate) * 2.7570995312930795    'price for Euro/Nm3
                Me.TextBox117.Text = Format(euroNm, "##,#0.000")      'display in Euro/Nm3 textbox

                euroCCF = price * (1 / exrate) * 0.07246376811594203 * 100    'price for Euro/CCF
                Me.TextBox253.Text = Format(euroCCF, "##,#0.000")     'dispay in Euro/CCF textbox

                euroKg = price * (1 / exrate) * 2.204998732125729  'price for Euro/kg
                Me.TextBox116.Text = Format(euroKg, "##,#0.000")    'display in Euro/kg textbox

                euroTon = euroKg * 1000  'price for Euro/metrictonne
                If exrate = 1 Then euroTon = dollarTon
                Me.TextBox118.Text = Format(euroTon, "##,#0.00")      'display in Euro/metrictons textbox

                dollarKg = price * 2.205  'price for dollar/kg
                Me.TextBox256.Text = Format(dollarKg, "##,#0.000")    'display in dollar/kg textbox

                euroLb = price * (1 / exrate) 'price for Euro/lb
                Me.TextBox255.Text = Format(euroLb, "##,#0.000")    'display in Euro/lb textbox

            End If
            If RadioButton11.Checked = True Then                                                'if the from metrictonne textbox textbox is clicked

                dollarCCF = price * 0.0000328558286239979 * 100    'price for Dollar/CCF
                Me.TextBox114.Text = Format(dollarCCF, "##,#0.000")     'dispay in dollar/CCF textbox

                ' 0.00125063 is 1.2506 / 1000, so one tonne of nitrogen is counted as about 799.6
                ' Nm3.
                dollarNm = price * 0.0012506253126563281  'Price for dollar/Nm3
                Me.TextBox254.Text = Format(dollarNm, "##,#0.000")      'dispay in dollar/Nm3 textbox

                dollarLb = price * 0.00045351473922902497  'price for dollar/lb
                Me.TextBox113.Text = Format(dollarLb, "##,#0.000")    'display in dollar/lb textbox

                dollarTon = price  'price for dollar/Imperial ton
                Me.TextBox115.Text = Format(dollarTon, "##,#0.00")     'dispay in dollar/Imperial ton textbox

                euroNm = price * (1 / exrate) * 0.0012506253126563281    'price for Euro/Nm3
                Me.TextBox117.Text = Format(euroNm, "##,#0.000")      'display in Euro/Nm3 textbox

                euroCCF = price * (1 / exrate) * 0.0000328558286239979 * 100    'price for Euro/CCF
                Me.TextBox253.Text = Format(euroCCF, "##,#0.000")     'dispay in Euro/CCF textbox

                euroKg = price * (1 / exrate) * 0.001 'price for Euro/kg
                Me.TextBox116.Text = Format(euroKg, "##,#0.000")    'display in Euro/kg textbox

                euroTon = price * (1 / exrate)  'price for Euro/metrictonne
                Me.TextBox118.Text = Format(euroTon, "##,#0.00")      'display in Euro/metrictons textbox

                dollarKg = price * 0.001 'price for dollar/kg
                Me.TextBox256.Text = Format(dollarKg, "##,#0.000")    'display in dollar/kg textbox

                euroLb = price * (1 / exrate) * 0.00045351473922902497  'price for Euro/lb
                Me.TextBox255.Text = Format(euroLb, "##,#0.000")    'display in Euro/lb textbox

            End If
            If RadioButton14.Checked = True Then                                                'if the from USgal textbox textbox is clicked

                dollarCCF = price * exrate * 0.026288117770767613 * 100       'price for Dollar/CCF
                Me.TextBox114.Text = Format(dollarCCF, "##,#0.000")     'dispay in dollar/CCF textbox

                dollarNm = price * exrate  'Price for dollar/Nm3
                Me.TextBox254.Text = Format(dollarNm, "##,#0.000")      'dispay in dollar/Nm3 textbox

                dollarLb = price * exrate * 0.3627130939426913  'price for dollar/lb
                Me.TextBox113.Text = Format(dollarLb, "##,#0.000")    'display in dollar/lb textbox

                dollarTon = dollarLb * 2205  'price for dollar/Imperial ton
                Me.TextBox115.Text = Format(dollarTon, "##,#0.00")     'dispay in dollar/Imperial ton textbox

                euroNm = price 'price for Euro/Nm3
                Me.TextBox117.Text = Format(euroNm, "##,#0.000")      'display in Euro/Nm3 textbox

                euroCCF = price * 0.026288117770767613 * 100 'price for Euro/CCF
                Me.TextBox253.Text = Format(euroCCF, "##,#0.000")     'dispay in Euro/CCF textbox

                euroKg = price * 0.7996161842315689  'price for Euro/kg
                Me.TextBox116.Text = Format(euroKg, "##,#0.000")    'display in Euro/kg textbox

                euroTon = euroKg * 1000   'price for Euro/metrictonne
                Me.TextBox118.Text = Format(euroTon, "##,#0.00")      'display in Euro/metrictons textbox

                dollarKg = price * exrate * 0.7996161842315689    'price for dollar/kg
                Me.TextBox256.Text = Format(dollarKg, "##,#0.000")    'display in dollar/kg textbox

                euroLb = price * 0.3627130939426913    'price for Euro/lb
                Me.TextBox255.Text = Format(euroLb, "##,#0.000")    'display in Euro/lb textbox

            End If
            If RadioButton15.Checked = True Then                                                'if the from kmol    textbox textbox is clicked

                dollarCCF = price * exrate * 0.03287310979618672 * 100     'price for Dollar/CCF
                Me.TextBox114.Text = Format(dollarCCF, "##,#0.000")     'dispay in dollar/CCF textbox

                dollarNm = price * exrate * 1.2506253126563283      'Price for dollar/Nm3
                Me.TextBox254.Text = Format(dollarNm, "##,#0.000")      'dispay in dollar/Nm3 textbox

                dollarLb = price * exrate * 0.4535147392290249   'price for dollar/lb
                Me.TextBox113.Text = Format(dollarLb, "##,#0.000")    'display in dollar/lb textbox

                dollarTon = dollarLb * 2205   'price for dollar/Imperial ton
                Me.TextBox115.Text = Format(dollarTon, "##,#0.00")     'dispay in dollar/Imperial ton textbox

                euroNm = price * 1.2506253126563283 'price for Euro/Nm3
                Me.TextBox117.Text = Format(euroNm, "##,#0.000")      'display in Euro/Nm3 textbox

                euroCCF = price * 0.03287310979618672 * 100     'price for Euro/CCF
                Me.TextBox253.Text = Format(euroCCF, "##,#0.000")     'dispay in Euro/CCF textbox

                euroKg = price  'price for Euro/kg
                Me.TextBox116.Text = Format(euroKg, "##,#0.000")    'display in Euro/kg textbox

                euroTon = euroKg * 1000    'price for Euro/metrictonne
                Me.TextBox118.Text = Format(euroTon, "##,#0.00")      'display in Euro/metrictons textbox

                dollarKg = price * exrate 'price for dollar/kg
                Me.TextBox256.Text = Format(dollarKg, "##,#0.000")    'display in dollar/kg textbox

                euroLb = price * 0.4535147392290249   'price for Euro/lb
                Me.TextBox255.Text = Format(euroLb, "##,#0.000")    'display in Euro/lb textbox

            End If
            If RadioButton13.Checked = True Then                                                'if the from lbs    textbox textbox is clicked
                dollarCCF = price * exrate * 0.0000328558286239979 * 100      'price for Dollar/CCF
                Me.TextBox114.Text = Format(dollarCCF, "##,#0.000")     'dispay in dollar/CCF textbox

                dollarNm = price * exrate * 0.0012506253126563281   'Price for dollar/Nm3
                Me.TextBox254.Text = Format(dollarNm, "##,#0.000")      'dispay in dollar/Nm3 textbox

                dollarLb = price * exrate * 0.00045351473922902497  'price for dollar/lb
                Me.TextBox113.Text = Format(dollarLb, "##,#0.000")    'display in dollar/lb textbox

                dollarTon = price * exrate  'price for dollar/Imperial ton
                Me.TextBox115.Text = Format(dollarTon, "##,#0.00")     'dispay in dollar/Imperial ton textbox

                euroNm = price * 0.0012506253126563281 'price for Euro/Nm3
                Me.TextBox117.Text = Format(euroNm, "##,#0.000")      'display in Euro/Nm3 textbox

                euroCCF = price * 0.0000328558286239979 * 100  'price for Euro/CCF
                Me.TextBox253.Text = Format(euroCCF, "##,#0.000")     'dispay in Euro/CCF textbox

                euroKg = price * 0.001 'price for Euro/kg
                Me.TextBox116.Text = Format(euroKg, "##,#0.000")    'display in Euro/kg textbox

                euroTon = price  'price for Euro/metrictonne
                Me.TextBox118.Text = Format(euroTon, "##,#0.00")      'display in Euro/metrictons textbox

                dollarKg = price * exrate * 0.001  'price for dollar/kg
                Me.TextBox256.Text = Format(dollarKg, "##,#0.000")    'display in dollar/kg textbox

                euroLb = price * 0.00045351473922902497  'price for Euro/lb
                Me.TextBox255.Text = Format(euroLb, "##,#0.000")    'display in Euro/lb textbox



            End If
        End If
    End Sub
End Class
