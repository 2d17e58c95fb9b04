''' <summary>
''' Checks the gas-quantity converter of Form1StartForm end to end. Each test types a quantity into
''' TextBox1, checks a unit radio button, raises the gas button's click through FormDriver, then
''' reads the output boxes. The outputs carry three decimals, group separators and a unit suffix, so
''' whole strings are compared. A test that expects a prompt wraps the click in Answering, which
''' closes the message box and reports its caption. Each test builds its own form inside Using, so
''' no results carry over between tests.
''' </summary>
Public Class GasConversionsTests

    <Fact>
    Public Sub ArgonFromScf()
        Using form As New Form1StartForm
            form.TextBox1.Text = "100"
            form.RadioButton1.Checked = True
            ' Button1 converts argon, with RadioButton1 reading the 100 as SCF; the 4.690 kg below
            ' is 100 / 21.32, the SCF per kilogram implied by ArgonFromKilograms, where 10 kg
            ' gives 213.200 SCF.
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
            ' RadioButton3 reads the entry as kilograms; 10 kg gives 22.050 lbs, a factor of 2.205
            ' lb per kg.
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
            ' TextBox1 is left empty, so the click raises the prompt instead of converting, and
            ' the handler stops before writing anything: TextBox3 keeps its old text and no gas
            ' name is set.
            Dim shown = Answering(Sub() Click(form.Button1))
            Assert.Equal("Number needed", shown.Single().Caption)
            Assert.Equal("kept", form.TextBox3.Text)
            Assert.Equal("", form.TextBox24.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Checks the unit before the click because the click computes from whatever the form holds at
    ''' that moment.
    ''' </summary>
    Private Sub Convert(ByVal form As Form1StartForm, ByVal quantity As String, ByVal unit As RadioButton, ByVal gas As Button)
        form.TextBox1.Text = quantity
        unit.Checked = True
        Click(gas)
    End Sub

    <Fact>
    Public Sub Nitrogen()
        Using form As New Form1StartForm
            ' 100 of the RadioButton4 unit gives 1,380.000 SCF, 13.8 per unit, the nitrogen figure
            ' per pound that Tonnage uses.
            Convert(form, "100", form.RadioButton4, form.Button3)
            Assert.Equal("Nitrogen", form.TextBox24.Text)
            Assert.Equal("1,380.000 SCF", form.TextBox6.Text)
            Assert.Equal("36.270 Nm3", form.TextBox5.Text)
            ' A second conversion on the same form overwrites the earlier results, so each
            ' assertion reads the latest click.
            Convert(form, "1000", form.RadioButton1, form.Button3)
            Assert.Equal("72.460 lbs", form.TextBox3.Text)
            Assert.Equal("40.650 liter", form.TextBox7.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Hydrogen()
        Using form As New Form1StartForm
            Convert(form, "10", form.RadioButton3, form.Button4)
            Assert.Equal("Hydrogen", form.TextBox24.Text)
            Assert.Equal("22.050 lbs", form.TextBox3.Text)
            Assert.Equal("4,234.000 SCF", form.TextBox6.Text)
            ' Both hydrogen conversions come to roughly 423 SCF per kg: 4,234 for 10 kg and 11,341
            ' for 26.79 kg.
            Convert(form, "100", form.RadioButton7, form.Button4)
            Assert.Equal("11,341.000 SCF", form.TextBox6.Text)
            Assert.Equal("26.790 kg", form.TextBox4.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Helium()
        Using form As New Form1StartForm
            ' RadioButton5 takes tons: 2 gives 4,410.000 lbs, 2,205 lbs per ton, and 426,400 SCF,
            ' about 96.7 SCF per lb.
            Convert(form, "2", form.RadioButton5, form.Button5)
            Assert.Equal("Helium", form.TextBox24.Text)
            Assert.Equal("426,400.000 SCF", form.TextBox6.Text)
            Assert.Equal("4,410.000 lbs", form.TextBox3.Text)
            Assert.Equal("2.000 ton", form.TextBox9.Text)
            ' RadioButton6's 1000 gives 26,630 SCF beside 275.400 lbs, the same ratio of about
            ' 96.7 SCF per lb.
            Convert(form, "1000", form.RadioButton6, form.Button5)
            Assert.Equal("26,630.000 SCF", form.TextBox6.Text)
            Assert.Equal("275.400 lbs", form.TextBox3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub InfoLinksAndClear()
        Using form As New Form1StartForm
            ' Each LinkLabel's handler is raised with the label's first link, as OnLinkClicked
            ' needs; each opens a note that Answering closes with OK, in click order.
            Dim shown = Answering(Sub()
                                      Raise(form.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(form.LinkLabel1.Links(0)))
                                      Raise(form.LinkLabel2, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(form.LinkLabel2.Links(0)))
                                  End Sub)
            Assert.StartsWith("Note - Standard Cubic Feet (SCF)", shown(0).Text)
            Assert.StartsWith("Note - (2)NH3 + heat/catalyst", shown(1).Text)

            ' Fills the outputs with a real conversion first, so Button25 is seen to empty boxes
            ' that held text.
            Convert(form, "100", form.RadioButton1, form.Button1)
            Click(form.Button25)
            For Each box In {form.TextBox1, form.TextBox24, form.TextBox3, form.TextBox4, form.TextBox9, form.TextBox6, form.TextBox5, form.TextBox8, form.TextBox7}
                Assert.Equal("", box.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Tonnage()
        Using form As New Form1StartForm
            form.TextBox68.Text = "100"
            form.RadioButton8.Checked = True
            Click(form.Button12)
            ' 100 gives 2,400.000 SCF, 24 times the entry, the hour-to-day step that the nitrogen
            ' comment below spells out.
            Assert.Equal("Oxygen, tonnage", form.TextBox67.Text)
            Assert.Equal("0.090 tons", form.TextBox70.Text)
            Assert.Equal("2,400.000 SCF", form.TextBox69.Text)
            Assert.Equal("63.091 Nm3", form.TextBox71.Text)

            ' Nitrogen is 13.8 SCF/lb: 1000 SCF/hour is 0.789 tons/day, and 0.789 tons/day gives
            ' back the same 24,000 SCF/day.
            form.TextBox68.Text = "1000"
            ' Button14 converts nitrogen; RadioButton8 is still checked, so the entry is read in
            ' the same unit as the oxygen case.
            Click(form.Button14)
            Assert.Equal("0.789 tons", form.TextBox70.Text)
            form.TextBox68.Text = "0.789"
            form.RadioButton16.Checked = True
            Click(form.Button14)
            Assert.Equal("24,008.481 SCF", form.TextBox69.Text)

            form.TextBox68.Text = "10"
            form.RadioButton9.Checked = True
            Click(form.Button13)
            Assert.Equal("Argon, tonnage", form.TextBox67.Text)
            Assert.Equal("0.428 tons", form.TextBox70.Text)
            Assert.Equal("9,129.600 SCF", form.TextBox69.Text)

            form.TextBox68.Text = "1"
            form.RadioButton16.Checked = True
            ' Button15 converts hydrogen with RadioButton16, the unit the nitrogen check above
            ' used for tons/day: 1 gives 423,360.000 SCF.
            Click(form.Button15)
            Assert.Equal("Hydrogen, tonnage", form.TextBox67.Text)
            Assert.Equal("423,360.000 SCF", form.TextBox69.Text)
            Assert.Equal("11,128.635 Nm3", form.TextBox71.Text)

            ' Button26 clears all five tonnage boxes, the entry TextBox68 among them.
            Click(form.Button26)
            For Each box In {form.TextBox68, form.TextBox67, form.TextBox70, form.TextBox69, form.TextBox71}
                Assert.Equal("", box.Text)
            Next
        End Using
    End Sub

End Class
