Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports InteractiveStudios.QlmLicenseLib


Partial Public Class Form1StartForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One license object serves every check. CheckLicense defines the product on it once, and each
    ''' ValidateLicense call then validates a key against it and reads back its status.
    ''' </summary>
    Private license As New QlmLicense
    ''' <summary>
    ''' This stays Nothing until ValidateLicense sets it to True. With Option Strict Off, an If test
    ''' on Nothing reads as False.
    ''' </summary>
    Private blnTrialLicenseKey As Object
    ''' <summary>
    ''' Only ValidateLicense's flag-2 branch sets this to True, and CheckLicense then hides the
    ''' upgrade menu item. No code in this class sets either license flag back to False.
    ''' </summary>
    Private blnPermanentLicenseKey As Object

    ''' <summary>
    ''' These hold intermediate values only; each click recomputes all of them from quant for the
    ''' checked unit.
    ''' </summary>
    Dim quant As Double
    Dim SCF As Double
    Dim lbs As Double
    Dim kg As Double
    Dim tons As Double
    Dim Nm3 As Double
    Dim gal As Double
    Dim liter As Double
    Dim gallon As Double

    ''' <summary>
    ''' TextBox1 holds the quantity that every gas button reads. It is the only input box, and
    ''' Button25 empties it.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Every unit block fills the same result boxes: TextBox3 lbs, TextBox4 kg, TextBox9 tons,
    ''' TextBox6 SCF, TextBox5 Nm3, TextBox8 gallons and TextBox7 liters. TextBox24 shows the gas
    ''' name.
    ''' </summary>
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each radio button picks the unit of the value in TextBox1, and every gas handler maps them
    ''' the same way: RadioButton1 SCF, RadioButton2 Nm3, RadioButton4 lbs, RadioButton3 kg,
    ''' RadioButton5 tons, RadioButton7 gallons and RadioButton6 liters.
    ''' </summary>
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton


    ''' <summary>
    ''' Converts the quantity as argon. The handler validates and parses TextBox1, writes the gas
    ''' name, then runs the block for the checked unit, and that block computes and formats all
    ''' seven units. Button2 to Button5 repeat the same steps for other gases with their own
    ''' factors.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The empty-text test and IsNumeric together keep CDbl below from seeing text it cannot
        ' convert.
        If TextBox1.Text = "" OrElse Not IsNumeric(TextBox1.Text) Then

            ' The message is modal, so focus moves back to the input box only after the user
            ' dismisses it. Exit Sub then leaves every result box as it was.
            MessageBox.Show("Please enter a numeric Quantity value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            TextBox1.Focus()

            Exit Sub

        End If

        ' quant is a class field, so a rejected entry leaves the previous value in place. Negative
        ' numbers pass both checks and give negative results, because no range check is applied.
        quant = CDbl(TextBox1.Text)

        ' The gas name is set before the unit blocks. If no unit button is checked, only this box
        ' changes and the result boxes keep their earlier values.
        TextBox24.Text = "Argon"


        ' Each block is separate, so only the checked button's block runs. The input unit is
        ' always passed through unchanged; here it is SCF.
        If RadioButton1.Checked Then

            ' Every other unit is quant times a per-gas factor. For example, 1 SCF of argon weighs
            ' 0.1034 lbs, and 1 / 0.1034 ≈ 9.671, which matches the SCF-per-lb factor in the lbs
            ' block.
            lbs = quant * 0.1034

            ' The format adds group separators and always three decimals: 1234.5 becomes
            ' "1,234.500". The separator characters follow the current culture.
            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 0.0469
            ' The kg factor follows from the lbs factor: 0.1034 × 0.453515 ≈ 0.0469.
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            ' Tons come from lbs, not from quant, and 2205 lbs make one ton, so these are metric
            ' tons. For example, 22050 SCF gives 22050 × 0.1034 = 2279.97 lbs, and 2279.97 / 2205
            ' = 1.034 ton.
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            SCF = quant
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            ' This volume-to-volume factor is the same for both gases (1 / 38.04 ≈ 0.02628), so it
            ' must stay equal in Button2_Click.
            Nm3 = quant * 0.02628
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"


            ' The liter factor is the gallon factor times 3.785: 0.008893 × 3.785 ≈ 0.03366. A
            ' change to one should carry to the other.
            gal = quant * 0.008893
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 0.03366
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

        ' Each Nm3 factor here is the SCF-block factor times 38.04. For lbs, 0.1034 × 38.04 ≈
        ' 3.933.
        If RadioButton2.Checked Then

            ' In this block the input unit is Nm3.
            lbs = quant * 3.933

            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 1.784
            ' Like every kg result, this is the lbs factor times 0.453515: 3.933 × 0.453515 ≈
            ' 1.784.
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            ' 38.04 SCF per Nm3 is the same for every gas in this class. Only the mass and liquid
            ' factors vary by gas.
            SCF = quant * 38.04
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"


            ' The gallon factor matches the SCF block scaled by 38.04: 0.008893 × 38.04 ≈ 0.3382.
            ' The liter factor is then 0.3382 × 3.785 ≈ 1.2802.
            gal = quant * 0.3382
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 1.2802
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

        If RadioButton4.Checked Then

            ' In this block the input unit is lbs. Its kg factor, 0.453515, is the inverse of the
            ' 2.205 used in the kg block.
            lbs = quant

            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 0.453515
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            SCF = quant * 9.671
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            ' Volume per lb is the SCF-per-lb factor divided by 38.04: 9.671 / 38.04 ≈ 0.2543.
            Nm3 = quant * 0.2543
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"


            ' Gallons per lb equal SCF per lb times gallons per SCF: 9.671 × 0.008893 ≈ 0.086.
            ' Liters then follow as 0.086 × 3.785 ≈ 0.3255.
            gal = quant * 0.086
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 0.3255
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If


        If RadioButton3.Checked Then

            ' In this block the input unit is kg.
            lbs = quant * 2.205

            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            ' The SCF-per-kg factor is the SCF-per-lb factor times 2.205: 9.671 × 2.205 ≈ 21.32.
            ' Nm3 then follows as 21.32 / 38.04 ≈ 0.5605.
            SCF = quant * 21.32
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant * 0.5605
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"


            ' Gallons per kg are gallons per lb times 2.205: 0.086 × 2.205 ≈ 0.1896.
            gal = quant * 0.18957
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 0.7176
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

        If RadioButton5.Checked Then

            ' In this block the input unit is metric tons, so every factor is the kg-block factor
            ' × 1000; for SCF, 21.32 × 1000 = 21320.
            lbs = quant * 2205

            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 1000
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = quant
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            SCF = quant * 21320
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            ' The volume and liquid factors here are the kg-block factors scaled by 1000: 0.5605
            ' gives 560.5, 0.18957 gives about 189.6, and 0.7176 gives 717.6.
            Nm3 = quant * 560.5
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            gal = quant * 189.6
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 717.6
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If


        ' In this block the input unit is gallons; the liter factor 3.785 does not depend on the
        ' gas.
        If RadioButton7.Checked Then

            ' The lbs-per-gallon factor is the inverse of gallons per lb: 1 / 0.086 ≈ 11.63. The
            ' kg factor is that times 0.453515, which is about 5.27.
            lbs = quant * 11.63

            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 5.276
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            ' SCF per gallon is the inverse of the SCF block's gallon factor: 1 / 0.008893 ≈
            ' 112.5. Nm3 then follows as 112.5 / 38.04 ≈ 2.957.
            SCF = quant * 112.5
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant * 2.957
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            gal = quant
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 3.785
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If


        ' In this block the input unit is liters; 0.2642 gallons per liter is the inverse of
        ' 3.785.
        If RadioButton6.Checked Then

            ' Per-liter factors are the per-gallon factors divided by 3.785. For lbs, 11.63 /
            ' 3.785 ≈ 3.072.
            lbs = quant * 3.072

            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 1.3936
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            ' SCF per liter is the inverse of the SCF block's liter factor: 1 / 0.03366 ≈ 29.71.
            ' Nm3 then follows as 29.71 / 38.04 ≈ 0.781.
            SCF = quant * 29.71
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant * 0.7812
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            gal = quant * 0.2642
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If
    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged

    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click

    End Sub

    ''' <summary>
    ''' The license check runs during Load. If it ends the program, the form is never shown.
    ''' </summary>
    Private Sub Form1StartForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckLicense()
    End Sub

    ''' <summary>
    ''' Defines the product, makes sure a stored key exists, and validates the last stored key. It
    ''' offers one re-entry on failure and an upgrade prompt for a trial key, then shows or hides
    ''' the upgrade menu item from the two flags ValidateLicense set. Every path that is not
    ''' accepted ends the process with End.
    ''' </summary>
    Private Sub CheckLicense()
        ' The same adapter and dataset are reused for each refill, so each Fill reads the stored
        ' rows again into dsLicense.License.
        Dim qlm As New IndustrialGases1.DataSet1TableAdapters.LicenseTableAdapter
        Dim blnValid As Boolean
        Dim dsLicense As New DataSet1

        ' The product must be defined on the license object before ValidateLicense is called,
        ' because that call relies on it.
        license.DefineProduct(6, "IndustrialGasesDesktop", 1, 1, "independent", "{00000000-0000-0000-0000-000000000000}")

        ' This reads the stored key rows. An empty table means no key has been entered yet, so the
        ' key dialog opens first.
        qlm.Fill(dsLicense.License)

        ' Check to see if a License Key was entered
        If dsLicense.Tables("License").Rows.Count = 0 Then
            ' ShowDialog blocks until the key dialog closes. The Fill that follows re-reads the
            ' table, so a row added while the dialog was open is seen.
            Dim GetLicense As New frmLicenseKey()
            GetLicense.ShowDialog()
        End If

        'refresh Dataset
        qlm.Fill(dsLicense.License)

        Dim drLicense As DataRow
        ' If there are several rows, the last one read sets mLicenseKey. If there are none,
        ' mLicenseKey keeps whatever value it had before.
        For Each drLicense In dsLicense.Tables("License").Rows
            mLicenseKey = drLicense.Item("LicenseKey")
        Next

        ' ValidateLicense also shows the library's message for trial and rejected keys, and sets
        ' the trial or permanent flag that the steps below test.
        blnValid = ValidateLicense()

        ' Show appropriate message and terminate, if not valid
        If blnValid = False Then
            ' If the License was invalid - Ask the User to re-enter License Key
            If MessageBox.Show("Invalid License Key" _
            & "Do you want to Enter a License Key?", _
            "Validation of License Key", _
            MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                ' This is the only re-entry chance. The dialog, refill, re-read and validate steps
                ' run once, and a second failure ends the program.
                Dim GetLicense As New frmLicenseKey()
                GetLicense.ShowDialog()
                ' The table must be refilled after the dialog so that the loop below reads the
                ' newly stored key rather than the rejected one.
                qlm.Fill(dsLicense.License)

                For Each drLicense In dsLicense.Tables("License").Rows
                    mLicenseKey = drLicense.Item("LicenseKey")
                Next
                blnValid = ValidateLicense()

                If blnValid = False Then
                    ' If the License was invalid - Exit
                    MessageBox.Show("This is not a valid License Key!", "Invalid License Key", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End
                End If
            Else
                ' If the License was invalid - Exit
                End
            End If
        End If

        ' The upgrade offer follows the same steps: dialog, refill, re-read, validate. A failed
        ' upgrade ends the program even though the trial key was valid.
        If blnTrialLicenseKey Then
            ' This prompt appears only after a key was accepted through the trial branch. Choosing
            ' No keeps the trial key and goes on to the menu logic.
            If MessageBox.Show("Do you want to replace your Temporary License Key with a Permanent Key?", _
            "Update License Key", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

                Dim GetLicense As New frmLicenseKey()
                GetLicense.ShowDialog()

                qlm.Fill(dsLicense.License)

                For Each drLicense In dsLicense.Tables("License").Rows
                    mLicenseKey = drLicense.Item("LicenseKey")
                Next
                ' If the new key is accepted as permanent, blnPermanentLicenseKey becomes True
                ' while blnTrialLicenseKey stays True, which is the both-set case handled below.
                blnValid = ValidateLicense()

                If blnValid = False Then
                    ' If the License was invalid - Exit
                    MessageBox.Show("This is not a valid License Key!" _
                    & "Be sure you have a valid License Key.", _
                    "Invalid License Key", _
                    MessageBoxButtons.OK, _
                    MessageBoxIcon.Exclamation)
                    End
                End If
            End If
        End If

        If blnPermanentLicenseKey Then
            ' With a permanent key and no trial flag, the menu item for applying a permanent
            ' license is hidden.
            ApplyPermanentLicenseeToolStripMenuItem.Visible = False
        End If


        ' The trial flag is checked after the permanent one, so when both are set the upgrade menu
        ' stays visible.
        If blnTrialLicenseKey Then
            ApplyPermanentLicenseeToolStripMenuItem.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Validates mLicenseKey with the license object and maps the returned status bits to a result.
    ''' Flags 8, 16, 32, 256 and 128 reject the key first. Flag 4 without 64 accepts a trial key,
    ''' and flag 2 accepts a permanent key. A status matching none of these returns False. For
    ''' example, status 2 fails every reject test and IsTrue(2, 4), then passes IsTrue(2, 2), so it
    ''' returns True and sets the permanent flag.
    ''' </summary>
    Private Function ValidateLicense() As Boolean
        Dim lStatus As Integer
        Dim sTemp As String
        Dim sLicenseKey As String
        Dim bReturn As Boolean = False
        Try

            ' The key is copied from mLicenseKey, so CheckLicense must read the stored rows into
            ' it before each call.
            sLicenseKey = mLicenseKey
            ' The returned text is kept to be shown in the message boxes below. The status that
            ' decides the result is read separately by GetStatus.
            sTemp = license.ValidateLicense(sLicenseKey)

            ' Get the Status of the License Key
            lStatus = license.GetStatus()

            ' Map the Status of the License Key to known values
            If IsTrue(lStatus, 8) Or _
                       IsTrue(lStatus, 16) Or _
                       IsTrue(lStatus, 32) Or _
                       IsTrue(lStatus, 256) Or _
                       IsTrue(lStatus, 128) Then
                ' Reject flags are tested first, so a status that also has bit 2 or 4 set is still
                ' rejected when any of these bits is present.
                MessageBox.Show(sTemp)
                bReturn = False

            ElseIf IsTrue(lStatus, 4) Then
                ' Flag 4 together with 64 is rejected; flag 4 alone is accepted as a trial key.
                If IsTrue(lStatus, 64) Then
                    MessageBox.Show(sTemp)
                    bReturn = False

                Else
                    MessageBox.Show(sTemp)
                    ' Only trial and rejected keys show the library's message text; a key accepted
                    ' through flag 2 is silent.
                    bReturn = True
                    blnTrialLicenseKey = True
                End If

            ElseIf IsTrue(lStatus, 2) Then
                ' No message is shown here. Only this branch sets the permanent flag that hides
                ' the upgrade menu.
                bReturn = True
                blnPermanentLicenseKey = True
            End If

            ' Return the functions value
            ValidateLicense = bReturn

        Catch ex As Exception
        End Try

    End Function

    ''' <summary>
    ''' Returns True when the bits of one argument all lie within the other, in either direction.
    ''' For a single-bit nVal2, that means nVal1 is 0 or has that bit set.
    ''' </summary>
    Private Function IsTrue(ByVal nVal1 As Integer, ByVal nVal2 As Integer) As Boolean
        ' A zero nVal1 passes both tests, so a status of 0 matches every flag and lands in the
        ' first, rejecting branch of ValidateLicense. Otherwise, with nVal2 a single bit, this is
        ' a bit test: for status 6, IsTrue(6, 4) is True (6 And 4 = 4) and IsTrue(6, 8) is False
        ' (6 And 8 = 0).
        If ((nVal1 And nVal2) = nVal1) Or ((nVal1 And nVal2) = nVal2) Then
            IsTrue = True
        Else
            IsTrue = False
        End If
    End Function

    Private Sub Label31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox6.Enter

    End Sub

    Private Sub ContactFenbeZaSoftwareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactFenbeZaSoftwareToolStripMenuItem.Click
        ' Process.Start with an address string hands it to the shell, which opens it with the
        ' system's default handler.
        System.Diagnostics.Process.Start("http://www.vendor.example")
    End Sub

    ''' <summary>
    ''' This follows the same layout and button-to-unit mapping as Button1_Click, but with oxygen
    ''' factors. Only the mass-dependent factors differ, not the pure volume or mass ratios.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The same input check as in Button1_Click. An empty or non-numeric entry exits before
        ' quant or any box changes.
        If TextBox1.Text = "" OrElse Not IsNumeric(TextBox1.Text) Then

            MessageBox.Show("Please enter a numeric Quantity value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            TextBox1.Focus()

            Exit Sub

        End If

        ' quant is overwritten with the new value; the unit fields are all recomputed by the
        ' checked block below.
        quant = CDbl(TextBox1.Text)

        ' The gas name is written whether or not a unit button is checked.
        TextBox24.Text = "Oxygen"

        If RadioButton1.Checked Then

            ' 1 SCF of oxygen weighs 0.08279 lbs; 1 / 0.08279 ≈ 12.078, the SCF-per-lb factor used
            ' below.
            lbs = quant * 0.08279

            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 0.03755
            ' The kg factor is the lbs factor times 0.453515: 0.08279 × 0.453515 ≈ 0.03755.
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            SCF = quant
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            ' The Nm3 factor per SCF is the same 0.02628 as for argon, so it does not change with
            ' the gas.
            Nm3 = quant * 0.02628
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"


            ' The liter factor is the gallon factor times 3.785: 0.008689 × 3.785 ≈ 0.03289.
            gal = quant * 0.008689
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 0.03289
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

        If RadioButton2.Checked Then

            ' Nm3 factors are the SCF factors times 38.04. For lbs, 0.08279 × 38.04 ≈ 3.149, and
            ' for gallons, 0.008689 × 38.04 ≈ 0.3305.
            lbs = quant * 3.1491

            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 1.4282
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            SCF = quant * 38.04
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"


            gal = quant * 0.3305
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 1.2511
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

        If RadioButton4.Checked Then

            lbs = quant


            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 0.453515
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            SCF = quant * 12.078
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant * 0.3173
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"


            ' Gallons per lb are SCF per lb times gallons per SCF: 12.078 × 0.008689 ≈ 0.105.
            ' Liters follow as 0.105 × 3.785 ≈ 0.3975.
            gal = quant * 0.105
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 0.3975
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If


        If RadioButton3.Checked Then

            lbs = quant * 2.205

            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            ' SCF per kg is SCF per lb times 2.205: 12.078 × 2.205 ≈ 26.632. The gallon factor
            ' below is 0.105 × 2.205 ≈ 0.2315.
            SCF = quant * 26.632
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant * 0.6996
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"


            gal = quant * 0.2315
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 0.8762
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

        If RadioButton5.Checked Then

            lbs = quant * 2205

            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 1000
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = quant
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            ' Oxygen's SCF-per-kg factor, 26.632, times 1000 gives 26632; this line uses 26633.
            SCF = quant * 26633
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            ' These are the kg-block factors scaled by 1000: 0.6996, 0.2315 and 0.8762 become
            ' 699.6, 231.5 and 876.2.
            Nm3 = quant * 699.6
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            gal = quant * 231.5
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 876.2
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If


        If RadioButton7.Checked Then

            ' lbs per gallon is about the inverse of gallons per lb (1 / 0.105 ≈ 9.52), and SCF
            ' per gallon is 1 / 0.008689 ≈ 115.1.
            lbs = quant * 9.528

            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 4.321
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            SCF = quant * 115.1
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant * 3.026
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            gal = quant
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 3.785
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If


        If RadioButton6.Checked Then

            ' Per-liter factors are per-gallon factors divided by 3.785. For lbs, 9.528 / 3.785 ≈
            ' 2.517. SCF per liter is 1 / 0.03289 ≈ 30.41.
            lbs = quant * 2.517

            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 1.1416
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            SCF = quant * 30.41
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant * 0.7995
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            gal = quant * 0.2642
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

    End Sub
    ''' <summary>
    ''' Nitrogen. This follows the same layout and button-to-unit mapping as Button1_Click.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Same input check as the other gas buttons.
        If TextBox1.Text = "" OrElse Not IsNumeric(TextBox1.Text) Then

            MessageBox.Show("Please enter a numeric Quantity value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            TextBox1.Focus()

            Exit Sub

        End If

        quant = CDbl(TextBox1.Text)

        TextBox24.Text = "Nitrogen"

        If RadioButton1.Checked Then

            ' 1 SCF of nitrogen weighs 0.07246 lbs, and 1 / 0.07246 ≈ 13.8 is the SCF-per-lb
            ' factor in the lbs block. The kg factor is 0.07246 × 0.453515 ≈ 0.03286.
            lbs = quant * 0.07246
            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 0.03286
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            SCF = quant
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant * 0.02628
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            ' The gallon factor times 3.785 gives the liter factor: 0.01074 × 3.785 ≈ 0.04065.
            gal = quant * 0.01074
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 0.04065
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

        If RadioButton2.Checked Then

            ' Nm3 factors are the SCF factors times 38.04. For lbs, 0.07246 × 38.04 ≈ 2.757, and
            ' for gallons, 0.01074 × 38.04 ≈ 0.4085.
            lbs = quant * 2.757
            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 1.2506
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            SCF = quant * 38.04
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            gal = quant * 0.4085
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 1.547
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

        If RadioButton4.Checked Then

            lbs = quant
            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 0.453515
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            SCF = quant * 13.8
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant * 0.3627
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            ' Gallons per lb: 13.8 × 0.01074 ≈ 0.1482. Liters then follow as 0.1482 × 3.785 ≈
            ' 0.561.
            gal = quant * 0.1482
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 0.561
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

        If RadioButton3.Checked Then

            lbs = quant * 2.205
            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            ' SCF per kg is 13.8 × 2.205 ≈ 30.43, and the tons block uses 30.43 × 1000 = 30430.
            SCF = quant * 30.43
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant * 0.7996
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            gal = quant * 0.3268
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 1.237
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

        If RadioButton5.Checked Then

            lbs = quant * 2205
            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 1000
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = quant
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            SCF = quant * 30430
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant * 799.6
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            gal = quant * 326.8
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 1237
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

        If RadioButton7.Checked Then

            ' lbs per gallon is the inverse of gallons per lb (1 / 0.1482 ≈ 6.747), and SCF per
            ' gallon is 1 / 0.01074 ≈ 93.11.
            lbs = quant * 6.747
            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 3.06
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            SCF = quant * 93.11
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant * 2.448
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            gal = quant
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 3.785
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

        If RadioButton6.Checked Then

            ' Per-liter lbs is 6.747 / 3.785 ≈ 1.783, and SCF per liter is 1 / 0.04065 ≈ 24.6.
            lbs = quant * 1.783
            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 0.8084
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            SCF = quant * 24.6
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant * 0.6464
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            gal = quant * 0.2642
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

    End Sub

    ''' <summary>
    ''' Hydrogen. This follows the same layout and button-to-unit mapping as Button1_Click.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Same input check as the other gas buttons.
        If TextBox1.Text = "" OrElse Not IsNumeric(TextBox1.Text) Then

            MessageBox.Show("Please enter a numeric Quantity value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            TextBox1.Focus()

            Exit Sub

        End If

        quant = CDbl(TextBox1.Text)

        TextBox24.Text = "Hydrogen"

        If RadioButton1.Checked Then

            ' 1 SCF of hydrogen weighs 0.005208 lbs, and 1 / 0.005208 ≈ 192 is the SCF-per-lb
            ' factor in the lbs block. With such small factors, the three-decimal format can show
            ' small inputs as 0.000 lbs.
            lbs = quant * 0.005208
            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 0.002362
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            SCF = quant
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant * 0.02628
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            ' The liter factor is the gallon factor times 3.785: 0.008818 × 3.785 ≈ 0.03337.
            gal = quant * 0.008818
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 0.03337
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

        If RadioButton2.Checked Then

            ' Nm3 factors are the SCF factors times 38.04. For lbs, 0.005208 × 38.04 ≈ 0.1981, and
            ' for gallons, 0.008818 × 38.04 ≈ 0.3354.
            lbs = quant * 0.1981
            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 0.08988
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            SCF = quant * 38.04
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            gal = quant * 0.3354
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 1.269
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

        If RadioButton4.Checked Then

            lbs = quant
            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 0.453515
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            SCF = quant * 192
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant * 5.047
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            ' Gallons per lb: 192 × 0.008818 ≈ 1.693. Liters follow as 1.693 × 3.785 ≈ 6.408.
            gal = quant * 1.693
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 6.408
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

        If RadioButton3.Checked Then

            lbs = quant * 2.205
            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            ' SCF per kg is 192 × 2.205 ≈ 423.4, and gallons per kg are 1.693 × 2.205 ≈ 3.733.
            SCF = quant * 423.4
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant * 11.13
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            gal = quant * 3.733
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 14.13
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

        If RadioButton5.Checked Then

            lbs = quant * 2205
            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 1000
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = quant
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            ' The tons factors are the kg factors times 1000: 423.4 becomes 423400, and 11.13
            ' becomes 11130.
            SCF = quant * 423400
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant * 11130
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            gal = quant * 3733
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 14130
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

        If RadioButton7.Checked Then

            ' lbs per gallon is 1 / 1.693 ≈ 0.5907, and SCF per gallon is 1 / 0.008818 ≈ 113.4.
            lbs = quant * 0.5907
            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 0.2679
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            SCF = quant * 113.41
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant * 2.981
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            gal = quant
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 3.785
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

        If RadioButton6.Checked Then

            ' Per-liter lbs is 0.5907 / 3.785 ≈ 0.1561, and SCF per liter is 1 / 0.03337 ≈ 29.96.
            lbs = quant * 0.1561
            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 0.07077
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            SCF = quant * 29.96
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant * 0.7881
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            gal = quant * 0.2642
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

    End Sub

    ''' <summary>
    ''' Helium. This follows the same layout and button-to-unit mapping as Button1_Click.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Same input check as the other gas buttons.
        If TextBox1.Text = "" OrElse Not IsNumeric(TextBox1.Text) Then

            MessageBox.Show("Please enter a numeric Quantity value", "Number needed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            TextBox1.Focus()

            Exit Sub

        End If

        quant = CDbl(TextBox1.Text)

        TextBox24.Text = "Helium"

        If RadioButton1.Checked Then

            ' Helium's lbs-per-SCF factor is one tenth of argon's (0.01034 against 0.1034), and 1
            ' / 0.01034 ≈ 96.71 is the SCF-per-lb factor in the lbs block.
            lbs = quant * 0.01034
            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 0.004689
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            SCF = quant
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant * 0.02628
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            ' The liter factor is the gallon factor times 3.785: 0.009921 × 3.785 ≈ 0.03755.
            gal = quant * 0.009921
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 0.03755
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

        If RadioButton2.Checked Then

            ' Nm3 factors are the SCF factors times 38.04. For lbs, 0.01034 × 38.04 ≈ 0.3933, and
            ' for gallons, 0.009921 × 38.04 ≈ 0.3774.
            lbs = quant * 0.3933
            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 0.1784
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            SCF = quant * 38.04
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            gal = quant * 0.3774
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 1.429
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

        If RadioButton4.Checked Then

            lbs = quant
            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 0.453515
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            SCF = quant * 96.71
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant * 2.542
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            ' Gallons per lb: 96.71 × 0.009921 ≈ 0.9594. Liters follow as 0.9594 × 3.785 ≈ 3.631.
            gal = quant * 0.9594
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 3.631
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

        If RadioButton3.Checked Then

            lbs = quant * 2.205
            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            ' SCF per kg is about 96.71 × 2.205, giving 213.2, and gallons per kg are 0.9594 ×
            ' 2.205 ≈ 2.116. The tons block scales these by 1000.
            SCF = quant * 213.2
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant * 5.606
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            gal = quant * 2.116
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 8.007
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

        If RadioButton5.Checked Then

            lbs = quant * 2205
            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 1000
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = quant
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            SCF = quant * 213200
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant * 5606
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            gal = quant * 2116
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 8007
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

        If RadioButton7.Checked Then

            ' lbs per gallon is 1 / 0.9594 ≈ 1.042, and SCF per gallon is 1 / 0.009921 ≈ 100.8.
            lbs = quant * 1.042
            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 0.4727
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            SCF = quant * 100.8
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant * 2.65
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            gal = quant
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant * 3.785
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

        If RadioButton6.Checked Then

            ' Per-liter lbs is about 1.042 / 3.785, giving 0.2754, and SCF per liter is 1 /
            ' 0.03755 ≈ 26.63.
            lbs = quant * 0.2754
            TextBox3.Text = Format(lbs, "##,#0.000") + " lbs"

            'kg
            kg = quant * 0.1249
            TextBox4.Text = Format(kg, "##,#0.000") + " kg"

            'tons
            tons = lbs / 2205
            TextBox9.Text = Format(tons, "##,#0.000") + " ton"

            SCF = quant * 26.63
            TextBox6.Text = Format(SCF, "##,#0.000") + " SCF"

            Nm3 = quant * 0.6998
            TextBox5.Text = Format(Nm3, "##,#0.000") + " Nm3"

            gal = quant * 0.2642
            TextBox8.Text = Format(gal, "##,#0.000") + " gallon"

            liter = quant
            TextBox7.Text = Format(liter, "##,#0.000") + " liter"

        End If

    End Sub
    ''' <summary>
    ''' This clears the input, the gas name and every result box. The fields above are not reset,
    ''' but the next conversion overwrites them.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        ' Once the input is empty, any gas button shows the numeric prompt until a new value is
        ' typed.
        TextBox1.Text = ""
        TextBox24.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox9.Text = ""
        TextBox6.Text = ""
        TextBox5.Text = ""
        TextBox8.Text = ""
        TextBox7.Text = ""
    End Sub


End Class
