Imports QlmLicenseLib

Partial Public Class Form1StartForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Daily-rate results for the oxygen, nitrogen and argon buttons, which all write to the same
    ''' three output boxes.
    ''' </summary>
    Dim tonsD As Double
    ''' <summary>
    ''' SCFD is the daily volume in standard cubic feet. In every hourly-SCF branch it is just the
    ''' hourly input times 24. Each of the three gas buttons overwrites it along with tonsD and
    ''' Nm3D.
    ''' </summary>
    Dim SCFD As Double
    ''' <summary>
    ''' Nm3D is tied to the SCF figure through the ratio of 38.04 SCF per Nm3, which the three gas
    ''' buttons share.
    ''' </summary>
    Dim Nm3D As Double

    ''' <summary>
    ''' These are the unit options read by the oxygen, nitrogen and argon buttons: RadioButton8
    ''' means input in SCF per hour, RadioButton9 in Nm3 per hour and RadioButton16 in tons per day.
    ''' The buttons test them in separate If blocks, so if more than one were checked, the later
    ''' block would overwrite the earlier results.
    ''' </summary>
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Converts the quantity in TextBox1 from the unit of the checked option into all seven units
    ''' at once. Each branch marks its own unit as the output set equal to quant. If no option is
    ''' checked, only the gas label changes and the result boxes keep their previous text.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' The key filter still lets through an empty box, several decimal points or pasted text.
        ' The value is checked here because CDbl throws on such text.
        If Not IsNumeric(TextBox1.Text) Then
            ' The message box is modal, so the focus moves back to the input box only after the
            ' user dismisses it.
            MessageBox.Show("Please enter a numeric Quantity value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox1.Focus()
            ' Exit Sub leaves quant and every result box as they were, so the last valid
            ' conversion stays on screen.
            Exit Sub

        End If
        ' Every branch below reads quant rather than the box, so the text is parsed only once,
        ' here.
        quant = CDbl(TextBox1.Text)
        ' Only this label names the gas. The seven result boxes carry unit suffixes but no gas
        ' name.
        TextBox24.Text = "Ammonia (dissociated)"

        ' Input is SCF. 0.02628 Nm3 per SCF is close to the reciprocal of the 38.04 SCF per Nm3
        ' used in the next branch, so the two branches agree.
        If RadioButton1.Checked = True Then
            ' The other factors in this branch build on 0.0224 lb per SCF. The pound branch's
            ' 44.765 SCF per lb is close to its reciprocal (1 / 0.0224 is about 44.64).
            lbs = quant * 0.0224
            ' Shows three decimals with thousands grouping, e.g. 12345.6789 -> 12,345.679. The
            ' separators follow the current culture.
            TextBox3.Text = Format(lbs, "##,#0.000") & " lbs"
            ' 0.0101 kg per SCF is close to 0.0224 / 2.205 (about 0.01016), so the pound and
            ' kilogram results agree to within about one percent.
            kg = quant * 0.0101
            TextBox4.Text = Format(kg, "##,#0.000") & " kg"
            ' Tons are metric, taken from pounds at 2205 lb per tonne. Example: 1000 SCF -> 22.4
            ' lbs -> 0.010 ton.
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") & " ton"
            SCF = quant
            TextBox6.Text = Format(SCF, "##,#0.000") & " SCF"
            Nm3 = quant * 0.02628
            TextBox5.Text = Format(Nm3, "##,#0.000") & " Nm3"
            ' 0.0043 gallon times 3.785 liters per gallon is about 0.0163, close to the 0.0162
            ' liter factor below. Example: 1000 SCF -> 4.300 gallon and 16.200 liter.
            gal = quant * 0.0043
            TextBox8.Text = Format(gal, "##,#0.000") & " gallon"
            liter = quant * 0.0162
            TextBox7.Text = Format(liter, "##,#0.000") & " liter"
        End If

        ' Input is Nm3.
        If RadioButton2.Checked = True Then
            ' 0.8501 lb per Nm3 is close to 0.0224 times 38.04 (about 0.852). The kilogram factor
            ' 0.3855 is 0.8501 / 2.205.
            lbs = quant * 0.8501
            TextBox3.Text = Format(lbs, "##,#0.000") & " lbs"
            kg = quant * 0.3855
            TextBox4.Text = Format(kg, "##,#0.000") & " kg"
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") & " ton"
            SCF = quant * 38.04
            TextBox6.Text = Format(SCF, "##,#0.000") & " SCF"
            Nm3 = quant
            TextBox5.Text = Format(Nm3, "##,#0.000") & " Nm3"
            ' 0.1626 gallon per Nm3 times 3.785 is about 0.6154, close to the 0.6158 liter factor.
            ' Example: 10 Nm3 -> 1.626 gallon and 6.158 liter.
            gal = quant * 0.1626
            TextBox8.Text = Format(gal, "##,#0.000") & " gallon"
            liter = quant * 0.6158
            TextBox7.Text = Format(liter, "##,#0.000") & " liter"
        End If

        'Pounds
        If RadioButton4.Checked = True Then
            lbs = quant
            TextBox3.Text = Format(lbs, "##,#0.000") & " lbs"
            ' 0.453515 kg per lb is 1 / 2.205, the same pound-kilogram ratio the kilogram and
            ' tonne branches use.
            kg = quant * 0.453515
            TextBox4.Text = Format(kg, "##,#0.000") & " kg"
            ' Because lbs equals the input here, 2205 lbs gives exactly 1.000 ton.
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") & " ton"
            ' The per-pound factors are reciprocals of the other branches' pound factors: 1.176
            ' Nm3 is 1 / 0.8501, 0.1943 gallon is 1 / 5.147 and 0.7354 liter is 1 / 1.36. 44.765
            ' SCF divided by 38.04 gives 1.1768, which matches the Nm3 factor.
            SCF = quant * 44.765
            TextBox6.Text = Format(SCF, "##,#0.000") & " SCF"
            Nm3 = quant * 1.176
            TextBox5.Text = Format(Nm3, "##,#0.000") & " Nm3"
            gal = quant * 0.1943
            TextBox8.Text = Format(gal, "##,#0.000") & " gallon"
            liter = quant * 0.7354
            TextBox7.Text = Format(liter, "##,#0.000") & " liter"
        End If

        'Kilograms
        If RadioButton3.Checked = True Then
            ' The kilogram factors are about the pound factors times 2.205: 44.765 -> 98.71 SCF,
            ' 1.176 -> 2.594 Nm3, 0.1943 -> 0.4283 gallon, 0.7354 -> 1.621 liter. Example: 10 kg
            ' -> 22.050 lbs -> 0.010 ton.
            lbs = quant * 2.205
            TextBox3.Text = Format(lbs, "##,#0.000") & " lbs"
            kg = quant
            TextBox4.Text = Format(kg, "##,#0.000") & " kg"
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") & " ton"
            SCF = quant * 98.71
            TextBox6.Text = Format(SCF, "##,#0.000") & " SCF"
            Nm3 = quant * 2.594
            TextBox5.Text = Format(Nm3, "##,#0.000") & " Nm3"
            gal = quant * 0.4283
            TextBox8.Text = Format(gal, "##,#0.000") & " gallon"
            liter = quant * 1.621
            TextBox7.Text = Format(liter, "##,#0.000") & " liter"
        End If

        'Tonnes
        If RadioButton5.Checked = True Then
            ' Each tonne factor is the kilogram factor times 1000 (2.205 -> 2205 lbs, 98.71 ->
            ' 98710 SCF, 2.594 -> 2594 Nm3, 0.4283 -> 428.3 gallon, 1.621 -> 1621 liter). A change
            ' in one branch needs the same change in the other.
            lbs = quant * 2205
            TextBox3.Text = Format(lbs, "##,#0.000") & " lbs"
            kg = quant * 1000
            TextBox4.Text = Format(kg, "##,#0.000") & " kg"
            ' Equal to lbs / 2205 here, because lbs is quant * 2205.
            tons = quant
            TextBox9.Text = Format(tons, "##,#0.000") & " ton"
            SCF = quant * 98710
            TextBox6.Text = Format(SCF, "##,#0.000") & " SCF"
            Nm3 = quant * 2594
            TextBox5.Text = Format(Nm3, "##,#0.000") & " Nm3"
            gal = quant * 428.3
            TextBox8.Text = Format(gal, "##,#0.000") & " gallon"
            liter = quant * 1621
            TextBox7.Text = Format(liter, "##,#0.000") & " liter"
        End If

        'Gallon liquid
        If RadioButton7.Checked = True Then
            ' 2.335 kg per gallon is about 5.147 / 2.205. The liter branch's 1.36 lb is close to
            ' 5.147 / 3.785 (about 1.3598).
            lbs = quant * 5.147
            TextBox3.Text = Format(lbs, "##,#0.000") & " lbs"
            kg = quant * 2.335
            TextBox4.Text = Format(kg, "##,#0.000") & " kg"
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") & " ton"
            ' 233.87 SCF divided by 38.04 gives 6.148, the Nm3 factor two lines down. Example: 2
            ' gallon -> 467.740 SCF and 12.296 Nm3.
            SCF = quant * 233.87
            TextBox6.Text = Format(SCF, "##,#0.000") & " SCF"
            Nm3 = quant * 6.148
            TextBox5.Text = Format(Nm3, "##,#0.000") & " Nm3"
            gal = quant
            TextBox8.Text = Format(gal, "##,#0.000") & " gallon"
            ' 3.785 liters per gallon. The liter branch uses its reciprocal, 0.2642.
            liter = quant * 3.785
            TextBox7.Text = Format(liter, "##,#0.000") & " liter"
        End If

        'Liter
        If RadioButton6.Checked = True Then
            ' Each liter factor is about the gallon factor divided by 3.785: 5.147 -> 1.36 lbs,
            ' 2.335 -> 0.617 kg, 233.87 -> 61.79 SCF, 6.148 -> 1.624 Nm3.
            lbs = quant * 1.36
            TextBox3.Text = Format(lbs, "##,#0.000") & " lbs"
            kg = quant * 0.617
            TextBox4.Text = Format(kg, "##,#0.000") & " kg"
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") & " ton"
            SCF = quant * 61.79
            TextBox6.Text = Format(SCF, "##,#0.000") & " SCF"
            Nm3 = quant * 1.624
            TextBox5.Text = Format(Nm3, "##,#0.000") & " Nm3"
            gal = quant * 0.2642
            TextBox8.Text = Format(gal, "##,#0.000") & " gallon"
            liter = quant
            TextBox7.Text = Format(liter, "##,#0.000") & " liter"
        End If
    End Sub

    ''' <summary>
    ''' The body is empty, so editing TextBox1 does not refresh the results. They change only when
    ''' Button9 is clicked.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Blocks every typed character except digits, '.' and control keys. Control keys stay allowed
    ''' so Backspace and the clipboard shortcuts still work. The decimal point is not limited to
    ''' one, and a minus sign or comma cannot be typed, so only non-negative plain numbers can be
    ''' keyed in.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            ' Setting Handled to True makes the TextBox drop the character, so it never reaches
            ' the text. Char.IsDigit tests the Unicode decimal-digit category, so it is not
            ' limited to 0 through 9.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same digit-and-point filter as TextBox1_KeyPress. The handlers below repeat it for each of
    ''' their input boxes.
    ''' </summary>
    Private Sub TextBox111_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox111.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        ' Both early Returns leave e.Handled at its default False. Only this last test ever sets
        ' it, so a character that reaches here and is not a digit is dropped.
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Asks before quitting. Yes runs End, which stops the whole application at once. No sets
    ''' e.Cancel, so the form stays open.
    ''' </summary>
    Private Sub Form1StartForm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' New DialogResult gives the enum's zero value, and MessageBox.Show replaces it at once.
        Dim result As New DialogResult

        ' FormClosing fires for each close request on this form, so the question appears whether
        ' the user clicks the close box or code calls Close.
        result = MessageBox.Show("Are you ready to Exit Industrial Gases Desktop 2008?", "Exit", _
                                 MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        ' A YesNo box returns either Yes or No, so anything other than Yes falls to the Else
        ' branch and the form is kept open.
        If result = DialogResult.Yes Then
            End
        Else
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox68 is the flow box read by the oxygen, nitrogen and argon buttons, so this one filter
    ''' serves all three.
    ''' </summary>
    Private Sub TextBox68_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox68.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True

        End If
    End Sub

    ''' <summary>
    ''' A point typed as the first character is also accepted. This gives text such as ".5", which
    ''' the numeric checks in the click handlers still accept.
    ''' </summary>
    Private Sub TextBox72_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox72.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True

        End If
    End Sub

    ''' <summary>
    ''' A digit gets past both If blocks without a Return, and the final test does not set Handled
    ''' for it, so the digit is inserted.
    ''' </summary>
    Private Sub TextBox277_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox277.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True

        End If
    End Sub

    ''' <summary>
    ''' A space is neither a control character nor a digit, so it is blocked.
    ''' </summary>
    Private Sub TextBox411_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox411.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True

        End If

    End Sub

    ''' <summary>
    ''' Enter arrives as a control character and passes the first test, so what it does is left to
    ''' the TextBox and the form.
    ''' </summary>
    Private Sub TextBox423_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox423.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True

        End If
    End Sub

    ''' <summary>
    ''' A plus sign or an exponent letter such as E is blocked, so scientific notation cannot be
    ''' typed here.
    ''' </summary>
    Private Sub TextBox430_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox430.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox441_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox441.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox448_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox448.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True

        End If
    End Sub

    Private Sub TextBox455_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox455.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox462_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox462.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox126_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox126.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox476_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox476.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox477_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox477.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If

    End Sub

    Private Sub TextBox498_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox498.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True

        End If
    End Sub

    Private Sub TextBox499_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox499.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True

        End If
    End Sub

    Private Sub TextBox500_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox500.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True

        End If
    End Sub

    Private Sub TextBox505_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox505.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True

        End If
    End Sub

    Private Sub TextBox504_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox504.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True

        End If
    End Sub

    Private Sub TextBox503_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox503.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True

        End If
    End Sub

    ''' <summary>
    ''' The filter sees only the new character, not the text that results from it, so a digit typed
    ''' over a selection simply replaces the selection.
    ''' </summary>
    Private Sub TextBox512_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox512.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox511_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox511.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox510_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox510.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox508_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox508.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If

    End Sub

    Private Sub TextBox507_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox507.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If

    End Sub

    Private Sub TextBox506_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox506.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox516_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox516.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If

    End Sub

    Private Sub TextBox515_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox515.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If

    End Sub

    Private Sub TextBox514_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox514.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If

    End Sub

    Private Sub TextBox529_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox529.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The Handles clause binds this filter to TextBox570 when the code is compiled, so the box's
    ''' WithEvents field must keep this name.
    ''' </summary>
    Private Sub TextBox570_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox570.KeyPress
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If CStr(e.KeyChar) = "." Then
            Return
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Oxygen: turns the flow in TextBox68 into daily figures. The 24 in the two hourly branches is
    ''' hours per day. TextBox68 and the unit options are shared with the nitrogen and argon
    ''' buttons, so TextBox67 names the gas the results belong to.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' The three gas buttons read this same box, so clicking them one after another converts
        ' one flow for each gas in turn.
        If Not IsNumeric(TextBox68.Text) Then
            MessageBox.Show("Please enter a numeric Quantity value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox68.Focus()
            Exit Sub

        End If
        quant = CDbl(TextBox68.Text)
        ' TextBox67 is set before the unit checks, so it changes even when no unit option is
        ' checked. In that case the output boxes still show figures computed for an earlier gas.
        TextBox67.Text = "Oxygen, tonnage"

        ' Input in SCF per hour. 0.0828 is pounds of oxygen per SCF, 0.00045351473922902497 is 1 /
        ' 2205 (tonnes per lb) and 0.026288117770767613 is 1 / 38.04 (Nm3 per SCF). Example: 100
        ' SCFH -> 2400 SCF/day -> 198.74 lb -> 0.090 tons and 63.091 Nm3.
        If RadioButton8.Checked = True Then
            tonsD = quant * 24 * 0.08280887711162636 * 0.00045351473922902497
            TextBox70.Text = Format(tonsD, "##,#0.000") & " tons"
            ' With hourly SCF input the daily SCF needs no density. Example: 100 SCFH gives
            ' 2,400.000 SCF.
            SCFD = quant * 24
            TextBox69.Text = Format(SCFD, "##,#0.000") & " SCF"
            Nm3D = quant * 24 * 0.026288117770767613
            TextBox71.Text = Format(Nm3D, "##,#0.000") & " Nm3"
        End If

        ' Input in Nm3 per hour. 3.1506 lb per Nm3 is the SCF density 0.0828 times 38.04.
        If RadioButton9.Checked = True Then
            ' Example: 10 Nm3/h -> 240 Nm3/day -> 9,129.600 SCF. 240 times 3.1506 is 756.14 lb,
            ' and dividing by 2205 gives 0.343 tons.
            tonsD = quant * 24 * 3.15059861373661 * 0.00045351473922902497
            TextBox70.Text = Format(tonsD, "##,#0.000") & " tons"
            SCFD = quant * 24 * 38.04
            TextBox69.Text = Format(SCFD, "##,#0.000") & " SCF"
            Nm3D = quant * 24
            TextBox71.Text = Format(Nm3D, "##,#0.000") & " Nm3"
        End If

        ' Input is already tons per day, so there is no factor of 24. Volume goes through pounds:
        ' 12.076 SCF per lb is 1 / 0.0828, and 0.3174 Nm3 per lb is 12.076 / 38.04.
        If RadioButton16.Checked = True Then
            tonsD = quant
            TextBox70.Text = Format(tonsD, "##,#0.000") & " tons"
            ' Example: 1 ton/day -> 2205 * 12.076 = 26,627.580 SCF and 2205 * 0.3174, about 699.87
            ' Nm3.
            SCFD = quant * 2205 * 12.076
            TextBox69.Text = Format(SCFD, "##,#0.000") & " SCF"
            Nm3D = quant * 2205 * 0.3174
            TextBox71.Text = Format(Nm3D, "##,#0.000") & " Nm3"
        End If
    End Sub

    ''' <summary>
    ''' Nitrogen: same input box, unit options and output boxes as the oxygen button. Only the gas
    ''' factors differ.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        If Not IsNumeric(TextBox68.Text) Then
            MessageBox.Show("Please enter a numeric Quantity value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox68.Focus()
            Exit Sub

        End If
        quant = CDbl(TextBox68.Text)
        ' The output boxes are the same ones the oxygen button fills, so this label is the only
        ' sign of which gas the figures on screen belong to.
        TextBox67.Text = "Nitrogen, tonnage"

        If RadioButton8.Checked = True Then
            ' 0.07246 lb per SCF is 1 / 13.8, the reciprocal of the 13.8 SCF per lb used in the
            ' tons branch. Example: 100 SCFH -> 2400 SCF -> 173.91 lb -> 0.079 tons.
            tonsD = quant * 24 * 0.07246376811594203 * 0.00045351473922902497
            TextBox70.Text = Format(tonsD, "##,#0.000") & " tons"
            SCFD = quant * 24
            TextBox69.Text = Format(SCFD, "##,#0.000") & " SCF"
            Nm3D = quant * 24 * 0.026288117770767613
            TextBox71.Text = Format(Nm3D, "##,#0.000") & " Nm3"
        End If

        ' Only the density factor in the tons line differs between gases. The SCF and Nm3 lines
        ' here match oxygen's, because volume conversion does not depend on the gas.
        If RadioButton9.Checked = True Then
            ' 2.7571 lb per Nm3 is close to 38.04 / 13.8 (about 2.7565). Example: 10 Nm3/h -> 240
            ' * 2.7571 = 661.70 lb -> 0.300 tons.
            tonsD = quant * 24 * 2.7570995312930795 * 0.00045351473922902497
            TextBox70.Text = Format(tonsD, "##,#0.000") & " tons"
            SCFD = quant * 24 * 38.04
            TextBox69.Text = Format(SCFD, "##,#0.000") & " SCF"
            Nm3D = quant * 24
            TextBox71.Text = Format(Nm3D, "##,#0.000") & " Nm3"
        End If


        If RadioButton16.Checked = True Then
            tonsD = quant
            TextBox70.Text = Format(tonsD, "##,#0.000") & " tons"
            ' 0.3627 Nm3 per lb is 13.8 / 38.04, so SCF and Nm3 stay consistent within this
            ' branch.
            SCFD = quant * 2205 * 13.8
            TextBox69.Text = Format(SCFD, "##,#0.000") & " SCF"
            ' Example: 1 ton/day -> 2205 * 13.8 = 30,429.000 SCF and 2205 * 0.3627, about 799.75
            ' Nm3.
            Nm3D = quant * 2205 * 0.3627
            TextBox71.Text = Format(Nm3D, "##,#0.000") & " Nm3"
        End If

    End Sub

    ''' <summary>
    ''' Argon: same layout as the oxygen button.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        If Not IsNumeric(TextBox68.Text) Then
            MessageBox.Show("Please enter a numeric Quantity value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox68.Focus()
            Exit Sub

        End If
        quant = CDbl(TextBox68.Text)
        ' This label is written before any branch runs, just as in the oxygen and nitrogen
        ' buttons.
        TextBox67.Text = "Argon, tonnage"

        If RadioButton8.Checked = True Then
            ' Argon's density is 0.1034 lb per SCF. Example: 100 SCFH -> 2400 * 0.1034 = 248.16 lb
            ' -> 0.113 tons.
            tonsD = quant * 24 * 0.10340192327577294 * 0.00045351473922902497
            TextBox70.Text = Format(tonsD, "##,#0.000") & " tons"
            SCFD = quant * 24
            TextBox69.Text = Format(SCFD, "##,#0.000") & " SCF"
            Nm3D = quant * 24 * 0.026288117770767613
            TextBox71.Text = Format(Nm3D, "##,#0.000") & " Nm3"
        End If

        If RadioButton9.Checked = True Then
            ' 3.9324 lb per Nm3 is close to the SCF density 0.1034 times 38.04.
            tonsD = quant * 24 * 3.932363350373574 * 0.00045351473922902497
            TextBox70.Text = Format(tonsD, "##,#0.000") & " tons"
            SCFD = quant * 24 * 38.04
            TextBox69.Text = Format(SCFD, "##,#0.000") & " SCF"
            Nm3D = quant * 24
            TextBox71.Text = Format(Nm3D, "##,#0.000") & " Nm3"
        End If

        If RadioButton16.Checked = True Then
            ' Unlike the hourly branches, this branch takes tons as given and computes the volumes
            ' from them, so the tons box shows the input rounded to three decimals.
            tonsD = quant
            TextBox70.Text = Format(tonsD, "##,#0.000") & " tons"
            ' 9.67 SCF per lb is 1 / 0.1034, the density used in the hourly SCF branch. 0.2543 Nm3
            ' per lb is 9.67 / 38.04.
            SCFD = quant * 2205 * 9.67
            TextBox69.Text = Format(SCFD, "##,#0.000") & " SCF"
            ' Example: 1 ton/day -> 2205 * 9.67 = 21,322.350 SCF and 2205 * 0.2543, about 560.73
            ' Nm3.
            Nm3D = quant * 2205 * 0.2543
            TextBox71.Text = Format(Nm3D, "##,#0.000") & " Nm3"
        End If

    End Sub
End Class
