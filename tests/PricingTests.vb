''' <summary>
''' Checks the gas-pricing calculators of Form1StartForm. Price types a value into TextBox111,
''' checks a unit radio button and clicks a gas button. ComboBox5 picks an exchange rate first;
''' index 6 gives $1.20 per Euro, and several expected outputs are the input multiplied or divided
''' by that rate. PricingFormulas drives a separate block, setting the NumericUpDown weights to
''' fixed values so each gas button gives the same figures. Number prompts and clear buttons are
''' checked as in the other calculators.
''' </summary>
Public Class PricingTests

    Private Sub Price(ByVal form As Form1StartForm, ByVal value As String, ByVal unit As RadioButton, ByVal gas As Button)
        form.TextBox111.Text = value
        unit.Checked = True
        Click(gas)
    End Sub

    <Fact>
    Public Sub HeliumPricing()
        Using form As New Form1StartForm
            ' Index 6 sets the $1.20 per Euro rate; the 8.333 below is 10 / 1.20.
            form.ComboBox5.SelectedIndex = 6
            Price(form, "10", form.RadioButton12, form.Button20)
            Assert.Equal("Helium pricing", form.TextBox112.Text)
            Assert.Equal("10.340", form.TextBox114.Text)
            Assert.Equal("3.933", form.TextBox254.Text)
            Assert.Equal("8.333", form.TextBox255.Text)
            ' The same 10 under RadioButton15 gives 12.000 in TextBox256, 10 × 1.20.
            Price(form, "10", form.RadioButton15, form.Button20)
            Assert.Equal("12.000", form.TextBox256.Text)
            Assert.Equal("5.629", form.TextBox114.Text)
            Assert.Equal("1.784", form.TextBox117.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CarbonDioxidePricing()
        Using form As New Form1StartForm
            form.ComboBox5.SelectedIndex = 6
            Price(form, "10", form.RadioButton10, form.Button21)
            Assert.Equal("Carbon Dioxide pricing", form.TextBox112.Text)
            Assert.Equal("0.874", form.TextBox113.Text)
            Assert.Equal("1,927.39", form.TextBox115.Text)
            Assert.Equal("1.604", form.TextBox116.Text)
            ' 1 under RadioButton14 yields 1.200 in TextBox254, the input times the euro rate.
            Price(form, "1", form.RadioButton14, form.Button21)
            Assert.Equal("0.275", form.TextBox113.Text)
            Assert.Equal("0.506", form.TextBox116.Text)
            Assert.Equal("1.200", form.TextBox254.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExistingGasPricingAndClear()
        Using form As New Form1StartForm
            form.ComboBox5.SelectedIndex = 6
            Assert.Equal("$1.20 Dollar per Euro", form.TextBox252.Text)
            ' Button17 prices argon; 10 / 1.20 = 8.333 lands in TextBox253.
            Price(form, "10", form.RadioButton10, form.Button17)
            Assert.Equal("Argon pricing", form.TextBox112.Text)
            Assert.Equal("0.967", form.TextBox113.Text)
            Assert.Equal("8.333", form.TextBox253.Text)
            Price(form, "1", form.RadioButton14, form.Button17)
            Assert.Equal("1.200", form.TextBox254.Text)
            Assert.Equal("0.305", form.TextBox113.Text)
            Assert.Equal("0.561", form.TextBox116.Text)
            ' A lone "." only prompts, so TextBox116 keeps the 0.561 from the click before.
            form.TextBox111.Text = "."
            Assert.Equal("Number needed", Answering(Sub() Click(form.Button17)).Single().Caption)
            Assert.Equal("0.561", form.TextBox116.Text)

            ' Button10 clears every pricing box, the entry TextBox111 and the gas label among
            ' them.
            Click(form.Button10)
            For Each box In {form.TextBox114, form.TextBox117, form.TextBox254, form.TextBox253, form.TextBox256, form.TextBox255, form.TextBox113, form.TextBox116, form.TextBox115, form.TextBox118, form.TextBox112, form.TextBox111}
                Assert.Equal("", box.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PricingFormulas()
        Using form As New Form1StartForm
            form.TextBox72.Text = "100"
            form.RadioButton21.Checked = True
            ' All eight weights go to zero first, so whatever values the form starts with play no
            ' part; then only weights 1 and 2 are set.
            For Each weight In {form.NumericUpDown1, form.NumericUpDown2, form.NumericUpDown3, form.NumericUpDown4, form.NumericUpDown5, form.NumericUpDown6, form.NumericUpDown7, form.NumericUpDown8}
                weight.Value = 0
            Next
            form.NumericUpDown1.Value = 50
            form.NumericUpDown2.Value = 4
            Dim gases As New Dictionary(Of Button, String) From {
                {form.Button11, "Oxygen"}, {form.Button27, "Nitrogen"}, {form.Button28, "Argon"},
                {form.Button29, "Hydrogen"}, {form.Button30, "Helium"}, {form.Button31, "Carbon Dioxide"},
                {form.Button32, "Methane"}, {form.Button33, "Propane"}, {form.Button34, "Ammonia"}}
            ' Each gas button is expected to give identical figures here, so with these weights
            ' the gas choice changes only the label.
            For Each gas In gases
                ' Emptied before each click so that its 102.000 must be written by that click, not
                ' left over from the gas before.
                form.TextBox105.Text = ""
                Click(gas.Key)
                Assert.Equal(gas.Value & ", $/100 scf", form.TextBox251.Text)
                Assert.Equal("100.000", form.TextBox73.Text)
                ' 102.000 is 100 plus 2 %, the 2.0% shown in TextBox109.
                Assert.Equal("102.000", form.TextBox105.Text)
                Assert.Equal("108.243", form.TextBox103.Text)
                Assert.Equal("2.0%", form.TextBox109.Text)
            Next

            ' Both Button11 and Button31 check their input; the prompt is tried on two different
            ' gas buttons.
            form.TextBox72.Text = "."
            Assert.Equal("Number needed", Answering(Sub() Click(form.Button11)).Single().Caption)
            Assert.Equal("Number needed", Answering(Sub() Click(form.Button31)).Single().Caption)

            ' Button35 clears this block, the entry TextBox72 among its boxes.
            Click(form.Button35)
            For Each box In {form.TextBox251, form.TextBox73, form.TextBox105, form.TextBox102, form.TextBox104, form.TextBox103, form.TextBox110, form.TextBox107, form.TextBox108, form.TextBox109, form.TextBox72}
                Assert.Equal("", box.Text)
            Next
        End Using
    End Sub

End Class
