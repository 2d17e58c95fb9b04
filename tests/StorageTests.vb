''' <summary>
''' Drives the storage calculators on the start form as a user would: each test fills text boxes,
''' picks radio buttons or moves a slider, presses a button, and compares the formatted text left in
''' output boxes. Every test builds its own form inside a Using block, so no state passes between
''' tests. Invalid input is checked by expecting exactly one message, captioned "Number needed",
''' from Answering.
''' </summary>
Public Class StorageTests

    <Fact>
    Public Sub GaseousTankCapacity()
        Using form As New Form1StartForm
            form.TextBox257.Text = "1"
            form.TextBox258.Text = "10"
            form.TextBox259.Text = "1"
            form.TextBox260.Text = "20"
            form.RadioButton23.Checked = True
            form.RadioButton25.Checked = True
            form.RadioButton28.Checked = True
            Click(form.Button36)
            Assert.Equal("379.95 SCF", form.TextBox261.Text)
            Assert.Equal("10.06 Nm3", form.TextBox262.Text)
            Assert.Equal("312.35 SCF", form.TextBox264.Text)
            Assert.Equal("8.22 Nm3", form.TextBox265.Text)
            ' A lone decimal point does not parse as a number, and Single makes the test fail if
            ' more than one message appears.
            form.TextBox260.Text = "."
            Assert.Equal("Number needed", Answering(Sub() Click(form.Button36)).Single().Caption)

            ' Button37 empties the inputs and resets the outputs to bare unit labels, as the
            ' asserts below show.
            Click(form.Button37)
            Assert.Equal("", form.TextBox257.Text)
            Assert.Equal("SCF", form.TextBox261.Text)
            Assert.Equal("Nm3", form.TextBox265.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LiquidCapacityAtLevel()
        Using form As New Form1StartForm
            form.RadioButton31.Checked = True
            Slide(form.TrackBar1, 50)
            ' The text box echoes the slider position, and both capacity readouts follow from that
            ' level.
            Assert.Equal("50", form.TextBox342.Text)
            Assert.Equal("28,775 SCF", form.TextBox343.Text)
            Assert.Equal("754 Nm3", form.TextBox344.Text)
        End Using
    End Sub

    <Fact>
    Public Sub VentLossClearAndRunAgain()
        Using form As New Form1StartForm
            form.RadioButton45.Checked = True
            form.RadioButton54.Checked = True
            form.RadioButton51.Checked = True
            Slide(form.TrackBar2, 2)
            Assert.Equal("0.5", form.TextBox362.Text)
            form.TextBox361.Text = "40"
            Click(form.Button38)
            Assert.Equal("Nitrogen", form.TextBox371.Text)
            ' 960 is the entered 40 times 24, so the flow box is read per hour and reported per
            ' day.
            Assert.Equal("960 SCF/day", form.TextBox364.Text)
            Assert.Equal("1,397 SCF/day", form.TextBox365.Text)
            Assert.Equal("Caution: Has Vent Losses", form.TextBox372.Text)
            ' 437 = 1,397 − 960: the shortfall between the two daily figures is what gets reported
            ' as vented.
            Assert.Equal("437 SCF/day Vented", form.TextBox366.Text)

            ' Clear keeps the slider's rate, so the next run needs only a new flow.
            Click(form.Button39)
            Assert.Equal("", form.TextBox366.Text)
            Assert.Equal("0.5", form.TextBox362.Text)
            form.TextBox361.Text = "100"
            Click(form.Button38)
            Assert.Equal("Functions Without Vent Losses", form.TextBox372.Text)
            ' With 100 entered, 100 × 24 = 2,400 exceeds 1,397, and the margin 2,400 − 1,397 =
            ' 1,003 shows here.
            Assert.Equal("1,003 SCF/day", form.TextBox369.Text)

            ' An empty rate box brings the same prompt, so empty counts as non-numeric.
            form.TextBox362.Text = ""
            Assert.Equal("Number needed", Answering(Sub() Click(form.Button38)).Single().Caption)
        End Using
    End Sub

    <Fact>
    Public Sub LiquidStorageStations()
        Using form As New Form1StartForm
            Click(form.Button41)
            Assert.Equal("SI Metric Units", form.Label159.Text)
            ' The pairs 3,000/11,355 and 200/13.8 agree with gallons to litres and psi to bar.
            Assert.Equal("11,355", form.TextBox272.Text)
            Assert.Equal("13.8", form.TextBox328.Text)
            Click(form.Button40)
            Assert.Equal("US Customary Units", form.Label159.Text)
            Assert.Equal("3,000", form.TextBox272.Text)
            Assert.Equal("200", form.TextBox328.Text)
        End Using
    End Sub

End Class
