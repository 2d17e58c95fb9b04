Public Class GasConversionsTests

    <Fact>
    Public Sub ArgonFromScf()
        Using form As New Form1StartForm
            form.TextBox1.Text = "100"
            form.RadioButton1.Checked = True
            Click(form.Button1)
            Assert.Equal("Argon", form.TextBox24.Text)
            Assert.Equal("10.340 lbs", form.TextBox3.Text)
            Assert.Equal("4.690 kg", form.TextBox4.Text)
            Assert.Equal("2.628 Nm3", form.TextBox5.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ArgonFromKilograms()
        Using form As New Form1StartForm
            form.TextBox1.Text = "10"
            form.RadioButton3.Checked = True
            Click(form.Button1)
            Assert.Equal("22.050 lbs", form.TextBox3.Text)
            Assert.Equal("10.000 kg", form.TextBox4.Text)
            Assert.Equal("213.200 SCF", form.TextBox6.Text)
            Assert.Equal("7.176 liter", form.TextBox7.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyQuantityAsksForNumber()
        Using form As New Form1StartForm
            form.TextBox3.Text = "kept"
            Dim shown = Answering(Sub() Click(form.Button1))
            Assert.Equal("Number needed", shown.Single().Caption)
            Assert.Equal("kept", form.TextBox3.Text)
            Assert.Equal("", form.TextBox24.Text)
        End Using
    End Sub

End Class
