''' <summary>
''' Exercises the gas-law calculators and the pipe-size and fittings controls of Form1StartForm. A
''' gas-law check fills three entry boxes through Enter, checks two unit radio buttons, clicks the
''' calculate button and reads one result box, then clicks that calculator's own clear button and
''' expects the result emptied. The pipe checks confirm that shift buttons move a chart picture by a
''' fixed number of pixels, and that the fittings button opens a second form that its own button
''' disposes.
''' </summary>
Public Class GasLawsAndPipeTests

    ''' <summary>
    ''' Takes pairs of a TextBox and its text one after the other; the count must be even, as each
    ''' step reads two entries.
    ''' </summary>
    Private Shared Sub Enter(ParamArray entries() As Object)
        For i As Integer = 0 To entries.Length - 1 Step 2
            CType(entries(i), TextBox).Text = CStr(entries(i + 1))
        Next
    End Sub

    <Fact>
    Public Sub VolumeAndTemperature()
        Using form As New Form1StartForm
            ' The 1.07 m3 fits 1 × (40 + 273.15) / (20 + 273.15) ≈ 1.068 rounded to two places, so
            ' these temperatures enter as Celsius.
            Enter(form.TextBox498, "1", form.TextBox499, "20", form.TextBox500, "40")
            form.RadioButton133.Checked = True
            form.RadioButton134.Checked = True
            Click(form.Button67)
            Assert.Equal("1.07 m3", form.TextBox501.Text)
            Click(form.Button69)
            Assert.Equal("", form.TextBox501.Text)

            ' Doubling the volume from 1 to 2 at 20 deg C gives 2 × 293.15 = 586.30 K, shown as
            ' 313.15 deg C once 273.15 is taken off.
            Enter(form.TextBox505, "20", form.TextBox504, "1", form.TextBox503, "2")
            form.RadioButton136.Checked = True
            form.RadioButton138.Checked = True
            Click(form.Button68)
            Assert.Equal("313.15 deg C", form.TextBox502.Text)
            ' A lone "." is no number, so the click only prompts, and Answering records exactly
            ' one window.
            form.TextBox505.Text = "."
            Assert.Equal("Number needed", Answering(Sub() Click(form.Button68)).Single().Caption)
            Click(form.Button70)
            Assert.Equal("", form.TextBox502.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PressureAndVolume()
        Using form As New Form1StartForm
            ' Volume from pressure: 10 m3 with pressure going from 2 to 1 gives 10 × 2 / 1 = 20.00
            ' m3.
            Enter(form.TextBox512, "10", form.TextBox511, "2", form.TextBox510, "1")
            form.RadioButton146.Checked = True
            form.RadioButton144.Checked = True
            Click(form.Button74)
            Assert.Equal("20.00 m3", form.TextBox513.Text)
            Click(form.Button73)
            Assert.Equal("", form.TextBox513.Text)

            ' The entries 1, 2 and 1 give 2.00 BAR-A, the pressure doubling as the volume halves.
            Enter(form.TextBox508, "1", form.TextBox507, "2", form.TextBox506, "1")
            form.RadioButton140.Checked = True
            form.RadioButton142.Checked = True
            Click(form.Button72)
            Assert.Equal("2.00 BAR-A", form.TextBox509.Text)
            Click(form.Button71)
            Assert.Equal("", form.TextBox509.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PressureAndTemperature()
        Using form As New Form1StartForm
            ' Same arithmetic as the volume case: 20 deg C with pressure going from 1 to 2 gives
            ' 313.15 deg C.
            Enter(form.TextBox520, "20", form.TextBox519, "1", form.TextBox518, "2")
            form.RadioButton154.Checked = True
            form.RadioButton152.Checked = True
            Click(form.Button78)
            Assert.Equal("313.15 deg C", form.TextBox521.Text)
            Click(form.Button77)
            Assert.Equal("", form.TextBox521.Text)

            ' Pressure from temperature mirrors the volume case: 1 BAR-A heated from 20 to 40 deg
            ' C gives 1.07.
            Enter(form.TextBox516, "1", form.TextBox515, "20", form.TextBox514, "40")
            form.RadioButton148.Checked = True
            form.RadioButton150.Checked = True
            Click(form.Button76)
            Assert.Equal("1.07 BAR-A", form.TextBox517.Text)
            Click(form.Button75)
            Assert.Equal("", form.TextBox517.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PipeSizeScalesSlide()
        Using form As New Form1StartForm
            ' Each step is compared with the position read just before it, so the moves need not
            ' cancel: Button79 and Button80 move PictureBox83 one pixel each way, Button81 and
            ' Button82 by 25.
            Dim moves As New Dictionary(Of Button, Integer) From {{form.Button79, 1}, {form.Button80, -1}, {form.Button81, -25}, {form.Button82, 25}}
            For Each move In moves
                Dim before As Integer = form.PictureBox83.Left
                Click(move.Key)
                Assert.Equal(before + move.Value, form.PictureBox83.Left)
            Next
            ' The second chart pairs its buttons the other way round: Button83 moves PictureBox85
            ' left and Button84 right.
            moves = New Dictionary(Of Button, Integer) From {{form.Button83, -1}, {form.Button84, 1}, {form.Button86, -25}, {form.Button85, 25}}
            For Each move In moves
                Dim before As Integer = form.PictureBox85.Left
                Click(move.Key)
                Assert.Equal(before + move.Value, form.PictureBox85.Left)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ValveAndFittingsTableOpensAndCloses()
        Using form As New Form1StartForm
            Click(form.Button87)
            ' Click returns before the table is found, so Button87 shows it without waiting on it;
            ' Single also requires exactly one table to be open.
            Dim table As Form2PipeTable = Application.OpenForms.OfType(Of Form2PipeTable)().Single()
            Assert.Equal("Piping Equivalent Lengths Table", table.Text)
            ' The table's Button1 closes it, and closing a form shown modelessly disposes it.
            Click(table.Button1)
            Assert.True(table.IsDisposed)
        End Using
    End Sub

End Class
