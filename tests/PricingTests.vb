Public Class PricingTests

    Private Sub Price(ByVal form As Form1StartForm, ByVal value As String, ByVal unit As RadioButton, ByVal gas As Button)
        form.TextBox111.Text = value
        unit.Checked = True
        Click(gas)
    End Sub

    <Fact>
    Public Sub HeliumPricing()
        Using form As New Form1StartForm
            form.ComboBox5.SelectedIndex = 6
            Price(form, "10", form.RadioButton12, form.Button20)
            Assert.Equal("Helium pricing", form.TextBox112.Text)
            Assert.Equal("10.340", form.TextBox114.Text)
            Assert.Equal("3.933", form.TextBox254.Text)
            Assert.Equal("8.333", form.TextBox255.Text)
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
            Price(form, "1", form.RadioButton14, form.Button21)
            Assert.Equal("0.275", form.TextBox113.Text)
            Assert.Equal("0.506", form.TextBox116.Text)
            Assert.Equal("1.200", form.TextBox254.Text)
        End Using
    End Sub

End Class
