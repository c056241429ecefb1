' Keeps the day counts for months 11 and 12 consistent while the user types. Each TextChanged
' handler passes its text to JestLiczbąDni, reads the worked, absence and due counts with
' Integer.TryParse, and recolours that month's fields. Empty or unparsable text counts as 0. The
' colour step turns every field of the month black and clears the shared lblKomunikatIlośćDni
' label when the six counts add up to the due count. When they do not and the month is checked, it
' turns them red and shows a message. The unexcused handlers, the due-days handler and the month
' 12 worked-days handler also check or uncheck the month's checkbox by comparing worked plus
' unexcused days with half the due days. Leave handlers write "0" into an emptied box, and because
' handlers assign Text to other boxes, one edit can run several handlers nested inside each other.
Partial Public Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Unexcused days for month 11. Besides the sum check, this handler recomputes the month
    ''' checkbox, because unexcused days enter the half-month threshold together with worked days.
    ''' </summary>
    Private Sub txtNieusprawiedliwiona11_TextChanged(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona11.TextChanged
        ' An empty box skips validation, so the user can clear it while typing. A rejected entry
        ' is cleared after the message. Clearing raises this handler again with empty text, and
        ' that nested run finishes both checks. This outer run then carries on with the same empty
        ' text and repeats them.
        If txtNieusprawiedliwiona11.Text = "" Then
        ElseIf Not JestLiczbąDni(txtNieusprawiedliwiona11.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtNieusprawiedliwiona11.Text = ""
        End If

        ' Locals start at 0. Integer.TryParse also writes 0 when the text is empty, non-numeric or
        ' too large for Integer, so any such box counts as zero days.
        Dim IlośćDniPrzepracowanych, IlośćDniMiałWMiesiącu, LiczbaDniChorobowych, LiczbaDniMacierzyński, LiczbaDniOpieka, LiczbaDniBezpłatny, LiczbaDniNieusprawiedliwiona As Integer
        Dim Czerwony As Color

        ' The explicit empty test gives the same 0 that TryParse would, so a blank worked box
        ' counts as no days either way.
        If txtPrzepracowałMiesiąc11.Text = "" Then
            IlośćDniPrzepracowanych = 0
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc11.Text, IlośćDniPrzepracowanych)

        End If

        ' Due days are parsed without an empty test. A blank due box gives 0, which makes the half
        ' threshold 0, so any non-negative worked plus unexcused count checks the month.
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc11.Text, IlośćDniMiałWMiesiącu)

        If txtNieusprawiedliwiona11.Text = "" Then
            LiczbaDniNieusprawiedliwiona = 0
        Else
            Integer.TryParse(txtNieusprawiedliwiona11.Text, LiczbaDniNieusprawiedliwiona)
        End If

        ' "/" is floating division, so an odd due count gives a fractional threshold. With 21 due
        ' days the threshold is 10.5: 10 worked plus 0 unexcused unchecks the month, while 10 plus
        ' 1 checks it. Illness, maternity, care and unpaid days play no part here.
        If (IlośćDniPrzepracowanych + LiczbaDniNieusprawiedliwiona) < (IlośćDniMiałWMiesiącu / 2) Then
            chbMiesiąc11.Checked = False
        Else
            ' Reaching the threshold both checks and enables the box. Falling short only unchecks
            ' it and leaves Enabled as it was.
            chbMiesiąc11.Checked = True
            chbMiesiąc11.Enabled = True

        End If

        ' All six counts and the due count are read again, now without empty tests, since TryParse
        ' maps blank text to 0 anyway. The checkbox state just set decides whether the red branch
        ' below can run.
        Integer.TryParse(txtPrzepracowałMiesiąc11.Text, IlośćDniPrzepracowanych)
        Integer.TryParse(txtChoroba11.Text, LiczbaDniChorobowych)
        Integer.TryParse(txtMacierzyński11.Text, LiczbaDniMacierzyński)
        Integer.TryParse(txtOpieka11.Text, LiczbaDniOpieka)
        Integer.TryParse(txtBezpłatny11.Text, LiczbaDniBezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona11.Text, LiczbaDniNieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc11.Text, IlośćDniMiałWMiesiącu)

        ' Example: 18 worked, 2 illness, 0 elsewhere and 20 due gives 20 = 20, so the fields go
        ' black and the message is cleared. With 21 due the sum is one short. The red branch then
        ' runs because the half check left the month checked (18 >= 10.5).
        If (IlośćDniPrzepracowanych + LiczbaDniChorobowych + LiczbaDniMacierzyński + LiczbaDniOpieka + LiczbaDniBezpłatny + LiczbaDniNieusprawiedliwiona) = IlośćDniMiałWMiesiącu Then
            txtPrzepracowałMiesiąc11.ForeColor = Color.Black
            txtMacierzyński11.ForeColor = Color.Black
            txtChoroba11.ForeColor = Color.Black
            txtOpieka11.ForeColor = Color.Black
            txtBezpłatny11.ForeColor = Color.Black
            txtNieusprawiedliwiona11.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc11.Checked Then
            txtPrzepracowałMiesiąc11.ForeColor = Color.Red
            txtMacierzyński11.ForeColor = Color.Red
            txtChoroba11.ForeColor = Color.Red
            txtOpieka11.ForeColor = Color.Red
            txtBezpłatny11.ForeColor = Color.Red
            txtNieusprawiedliwiona11.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = ("Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!")
        End If
    End Sub

    ''' <summary>
    ''' Leaving an empty unexcused box writes "0". The text change raises
    ''' txtNieusprawiedliwiona11_TextChanged, which recomputes the checkbox and colours with 0 days.
    ''' A non-empty box is left as typed.
    ''' </summary>
    Private Sub txtNieusprawiedliwiona11_Leave(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona11.Leave
        If txtNieusprawiedliwiona11.Text = "" Then
            txtNieusprawiedliwiona11.Text = "0"
            Return
        End If
    End Sub


    ''' <summary>
    ''' Maternity days for month 11. After validation only the sum and colour step runs. The month
    ''' checkbox is not recomputed, since maternity days are not part of the half-month threshold.
    ''' </summary>
    Private Sub txtMacierzyński11_TextChanged(sender As Object, e As EventArgs) Handles txtMacierzyński11.TextChanged
        If txtMacierzyński11.Text = "" Then
        ElseIf Not JestLiczbąDni(txtMacierzyński11.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtMacierzyński11.Text = ""


        End If
        Dim IlośćDniPrzepracowanych, IlośćDniMiałWMiesiącu, LiczbaDniChorobowych, LiczbaDniMacierzyński, LiczbaDniOpieka, LiczbaDniBezpłatny, LiczbaDniNieusprawiedliwiona As Integer
        Dim Czerwony As Color


        ' A box just cleared by the validation above parses to 0 here, so a rejected value is
        ' summed as zero days.
        Integer.TryParse(txtPrzepracowałMiesiąc11.Text, IlośćDniPrzepracowanych)
        Integer.TryParse(txtChoroba11.Text, LiczbaDniChorobowych)
        Integer.TryParse(txtMacierzyński11.Text, LiczbaDniMacierzyński)
        Integer.TryParse(txtOpieka11.Text, LiczbaDniOpieka)
        Integer.TryParse(txtBezpłatny11.Text, LiczbaDniBezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona11.Text, LiczbaDniNieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc11.Text, IlośćDniMiałWMiesiącu)

        If (IlośćDniPrzepracowanych + LiczbaDniChorobowych + LiczbaDniMacierzyński + LiczbaDniOpieka + LiczbaDniBezpłatny + LiczbaDniNieusprawiedliwiona) = IlośćDniMiałWMiesiącu Then
            txtPrzepracowałMiesiąc11.ForeColor = Color.Black
            txtMacierzyński11.ForeColor = Color.Black
            txtChoroba11.ForeColor = Color.Black
            txtOpieka11.ForeColor = Color.Black
            txtBezpłatny11.ForeColor = Color.Black
            txtNieusprawiedliwiona11.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc11.Checked Then
            txtPrzepracowałMiesiąc11.ForeColor = Color.Red
            txtMacierzyński11.ForeColor = Color.Red
            txtChoroba11.ForeColor = Color.Red
            txtOpieka11.ForeColor = Color.Red
            txtBezpłatny11.ForeColor = Color.Red
            txtNieusprawiedliwiona11.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = ("Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!")
        End If
    End Sub

    ''' <summary>
    ''' Same exit rule as the other boxes: blank becomes "0", and the resulting TextChanged reruns
    ''' the month 11 sum check.
    ''' </summary>
    Private Sub txtMacierzyński11_Leave(sender As Object, e As EventArgs) Handles txtMacierzyński11.Leave
        If txtMacierzyński11.Text = "" Then
            txtMacierzyński11.Text = "0"
            Return
        End If
    End Sub

    ''' <summary>
    ''' Care days for month 11. Validation is followed by the month 11 sum and colour step, and the
    ''' checkbox is left as it is.
    ''' </summary>
    Private Sub txtOpieka11_TextChanged(sender As Object, e As EventArgs) Handles txtOpieka11.TextChanged
        If txtOpieka11.Text = "" Then
        ElseIf Not JestLiczbąDni(txtOpieka11.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            ' Clearing raises this handler again. The nested run sees empty text, skips the
            ' message and recolours, and the outer run then recolours once more with the same
            ' values.
            txtOpieka11.Text = ""

        End If
        Dim IlośćDniPrzepracowanych, IlośćDniMiałWMiesiącu, LiczbaDniChorobowych, LiczbaDniMacierzyński, LiczbaDniOpieka, LiczbaDniBezpłatny, LiczbaDniNieusprawiedliwiona As Integer
        Dim Czerwony As Color

        Integer.TryParse(txtPrzepracowałMiesiąc11.Text, IlośćDniPrzepracowanych)
        Integer.TryParse(txtChoroba11.Text, LiczbaDniChorobowych)
        Integer.TryParse(txtMacierzyński11.Text, LiczbaDniMacierzyński)
        Integer.TryParse(txtOpieka11.Text, LiczbaDniOpieka)
        Integer.TryParse(txtBezpłatny11.Text, LiczbaDniBezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona11.Text, LiczbaDniNieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc11.Text, IlośćDniMiałWMiesiącu)

        ' A count that pushes the sum past the due days is flagged the same way as one that leaves
        ' it short. Only exact equality turns the fields black.
        If (IlośćDniPrzepracowanych + LiczbaDniChorobowych + LiczbaDniMacierzyński + LiczbaDniOpieka + LiczbaDniBezpłatny + LiczbaDniNieusprawiedliwiona) = IlośćDniMiałWMiesiącu Then
            txtPrzepracowałMiesiąc11.ForeColor = Color.Black
            txtMacierzyński11.ForeColor = Color.Black
            txtChoroba11.ForeColor = Color.Black
            txtOpieka11.ForeColor = Color.Black
            txtBezpłatny11.ForeColor = Color.Black
            txtNieusprawiedliwiona11.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc11.Checked Then
            txtPrzepracowałMiesiąc11.ForeColor = Color.Red
            txtMacierzyński11.ForeColor = Color.Red
            txtChoroba11.ForeColor = Color.Red
            txtOpieka11.ForeColor = Color.Red
            txtBezpłatny11.ForeColor = Color.Red
            txtNieusprawiedliwiona11.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = ("Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!")
        End If
    End Sub

    ''' <summary>
    ''' An emptied care box becomes "0" on exit, which reruns the handler above with zero care days.
    ''' </summary>
    Private Sub txtOpieka11_Leave(sender As Object, e As EventArgs) Handles txtOpieka11.Leave
        If txtOpieka11.Text = "" Then
            txtOpieka11.Text = "0"
            Return
        End If
    End Sub

    ''' <summary>
    ''' Unpaid days for month 11, handled like maternity and care: validated, then summed with the
    ''' other five counts against the due count.
    ''' </summary>
    Private Sub txtBezpłatny11_TextChanged(sender As Object, e As EventArgs) Handles txtBezpłatny11.TextChanged
        If txtBezpłatny11.Text = "" Then
        ElseIf Not JestLiczbąDni(txtBezpłatny11.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtBezpłatny11.Text = ""

        End If
        Dim IlośćDniPrzepracowanych, IlośćDniMiałWMiesiącu, LiczbaDniChorobowych, LiczbaDniMacierzyński, LiczbaDniOpieka, LiczbaDniBezpłatny, LiczbaDniNieusprawiedliwiona As Integer
        Dim Czerwony As Color

        Integer.TryParse(txtPrzepracowałMiesiąc11.Text, IlośćDniPrzepracowanych)
        Integer.TryParse(txtChoroba11.Text, LiczbaDniChorobowych)
        Integer.TryParse(txtMacierzyński11.Text, LiczbaDniMacierzyński)
        Integer.TryParse(txtOpieka11.Text, LiczbaDniOpieka)
        Integer.TryParse(txtBezpłatny11.Text, LiczbaDniBezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona11.Text, LiczbaDniNieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc11.Text, IlośćDniMiałWMiesiącu)

        ' Example: due 20, worked 15, unpaid 5, others blank: 15 + 0 + 0 + 0 + 5 + 0 = 20, so
        ' month 11 is shown black.
        If (IlośćDniPrzepracowanych + LiczbaDniChorobowych + LiczbaDniMacierzyński + LiczbaDniOpieka + LiczbaDniBezpłatny + LiczbaDniNieusprawiedliwiona) = IlośćDniMiałWMiesiącu Then
            txtPrzepracowałMiesiąc11.ForeColor = Color.Black
            txtMacierzyński11.ForeColor = Color.Black
            txtChoroba11.ForeColor = Color.Black
            txtOpieka11.ForeColor = Color.Black
            txtBezpłatny11.ForeColor = Color.Black
            txtNieusprawiedliwiona11.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc11.Checked Then
            txtPrzepracowałMiesiąc11.ForeColor = Color.Red
            txtMacierzyński11.ForeColor = Color.Red
            txtChoroba11.ForeColor = Color.Red
            txtOpieka11.ForeColor = Color.Red
            txtBezpłatny11.ForeColor = Color.Red
            txtNieusprawiedliwiona11.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = ("Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!")
        End If
    End Sub

    ''' <summary>
    ''' A blank box on exit becomes "0" so the sum sees an explicit zero. The assignment triggers
    ''' txtBezpłatny11_TextChanged.
    ''' </summary>
    Private Sub txtBezpłatny11_Leave(sender As Object, e As EventArgs) Handles txtBezpłatny11.Leave
        If txtBezpłatny11.Text = "" Then
            txtBezpłatny11.Text = "0"
            Return
        End If
    End Sub

    ''' <summary>
    ''' Due days for month 11. This handler does not pass its own text to JestLiczbąDni, so anything
    ''' TryParse cannot read counts as 0 due days. It resets illness, then reruns the half-month
    ''' check and the sum check.
    ''' </summary>
    Private Sub txtMiałPrzepracowaćMiesiąc11_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc11.TextChanged
        Dim IlośćDniPrzepracowanych, IlośćDniMiałWMiesiącu, LiczbaDniChorobowych, LiczbaDniMacierzyński, LiczbaDniOpieka, LiczbaDniBezpłatny, LiczbaDniNieusprawiedliwiona As Integer
        Dim Czerwony As Color

        ' With a blank worked box nothing is reset. Otherwise the illness box is set to zero.
        If txtPrzepracowałMiesiąc11.Text = "" Then
        Else

            Integer.TryParse(txtPrzepracowałMiesiąc11.Text, IlośćDniPrzepracowanych)
            Integer.TryParse(txtMiałPrzepracowaćMiesiąc11.Text, IlośćDniMiałWMiesiącu)

            ' Either branch leaves txtChoroba11 holding "0". The assignment raises the illness
            ' box's TextChanged event whenever its text was not already "0".
            If IlośćDniPrzepracowanych <= IlośćDniMiałWMiesiącu Then
                ' The Integer 0 is converted to the string "0" when assigned to Text.
                txtChoroba11.Text = 0
            Else
                txtChoroba11.Text = "0"

            End If
        End If

        ' From here the handler repeats the unexcused handler's steps for month 11, so changing
        ' the due days can check or uncheck the month as well as recolour it.
        If txtPrzepracowałMiesiąc11.Text = "" Then
            IlośćDniPrzepracowanych = 0
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc11.Text, IlośćDniPrzepracowanych)

        End If

        Integer.TryParse(txtMiałPrzepracowaćMiesiąc11.Text, IlośćDniMiałWMiesiącu)

        If txtNieusprawiedliwiona11.Text = "" Then
            LiczbaDniNieusprawiedliwiona = 0
        Else
            Integer.TryParse(txtNieusprawiedliwiona11.Text, LiczbaDniNieusprawiedliwiona)
        End If

        ' Example: due raised from 20 to 30 with 12 worked and 0 unexcused gives 12 < 15, so the
        ' month is unchecked. At 20 due days, 12 >= 10 kept it checked.
        If (IlośćDniPrzepracowanych + LiczbaDniNieusprawiedliwiona) < (IlośćDniMiałWMiesiącu / 2) Then
            chbMiesiąc11.Checked = False
        Else
            chbMiesiąc11.Checked = True
            chbMiesiąc11.Enabled = True

        End If

        ' Illness is read after the reset above, so the sum uses the zeroed illness count whenever
        ' the worked box was filled.
        Integer.TryParse(txtPrzepracowałMiesiąc11.Text, IlośćDniPrzepracowanych)
        Integer.TryParse(txtChoroba11.Text, LiczbaDniChorobowych)
        Integer.TryParse(txtMacierzyński11.Text, LiczbaDniMacierzyński)
        Integer.TryParse(txtOpieka11.Text, LiczbaDniOpieka)
        Integer.TryParse(txtBezpłatny11.Text, LiczbaDniBezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona11.Text, LiczbaDniNieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc11.Text, IlośćDniMiałWMiesiącu)

        ' Example: worked 18 and illness 2 before the change, due raised to 20. Illness is now 0,
        ' so 18 does not equal 20, and since 18 >= 10 keeps the month checked, the fields turn
        ' red.
        If (IlośćDniPrzepracowanych + LiczbaDniChorobowych + LiczbaDniMacierzyński + LiczbaDniOpieka + LiczbaDniBezpłatny + LiczbaDniNieusprawiedliwiona) = IlośćDniMiałWMiesiącu Then
            txtPrzepracowałMiesiąc11.ForeColor = Color.Black
            txtMacierzyński11.ForeColor = Color.Black
            txtChoroba11.ForeColor = Color.Black
            txtOpieka11.ForeColor = Color.Black
            txtBezpłatny11.ForeColor = Color.Black
            txtNieusprawiedliwiona11.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc11.Checked Then
            txtPrzepracowałMiesiąc11.ForeColor = Color.Red
            txtMacierzyński11.ForeColor = Color.Red
            txtChoroba11.ForeColor = Color.Red
            txtOpieka11.ForeColor = Color.Red
            txtBezpłatny11.ForeColor = Color.Red
            txtNieusprawiedliwiona11.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = ("Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!")
        End If
    End Sub

    ''' <summary>
    ''' Worked days for month 12. An entry that is not a whole number of 0 or more is cleared after
    ''' the message. An accepted entry resets every absence field before the half-month and sum
    ''' checks run.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc12_TextChanged(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc12.TextChanged
        ' Worked and due days are parsed only in the accepted branch below. After a blank or
        ' rejected entry the worked count stays 0 until it is set again further down.
        Dim IlośćDniPrzepracowanych, IlośćDniMiałWMiesiącu, LiczbaDniChorobowych, LiczbaDniMacierzyński, LiczbaDniOpieka, LiczbaDniBezpłatny, LiczbaDniNieusprawiedliwiona As Integer
        Dim Czerwony As Color

        If txtPrzepracowałMiesiąc12.Text = "" Then
        ElseIf Not JestLiczbąDni(txtPrzepracowałMiesiąc12.Text) Then
            ' Clearing the rejected text re-enters this handler with an empty box. That run skips
            ' the resets and runs both checks with 0 worked days, and then this outer run repeats
            ' them.
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtPrzepracowałMiesiąc12.Text = ""
        Else

            Integer.TryParse(txtPrzepracowałMiesiąc12.Text, IlośćDniPrzepracowanych)
            Integer.TryParse(txtMiałPrzepracowaćMiesiąc12.Text, IlośćDniMiałWMiesiącu)

            ' Whichever way the comparison goes, all five absence boxes are set to "0". Each
            ' assignment that changes a box's text raises its TextChanged event. The illness,
            ' maternity, care and unexcused handlers in this file therefore run nested here in the
            ' order of the assignments, each seeing only the resets made before it.
            If IlośćDniPrzepracowanych < IlośćDniMiałWMiesiącu Then
                txtChoroba12.Text = 0
                txtMacierzyński12.Text = "0"
                txtBezpłatny12.Text = "0"
                txtOpieka12.Text = "0"
                ' Unexcused is reset last, so its nested handler recomputes the month 12 checkbox
                ' from the new worked count with the other absences already zero.
                txtNieusprawiedliwiona12.Text = "0"
            Else
                txtChoroba12.Text = "0"
                txtMacierzyński12.Text = "0"
                txtBezpłatny12.Text = "0"
                txtOpieka12.Text = "0"
                txtNieusprawiedliwiona12.Text = "0"
            End If

        End If

        ' A blank worked box counts as 0 for the half-month check.
        If txtPrzepracowałMiesiąc12.Text = "" Then
            IlośćDniPrzepracowanych = 0
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc12.Text, IlośćDniPrzepracowanych)

        End If

        Integer.TryParse(txtMiałPrzepracowaćMiesiąc12.Text, IlośćDniMiałWMiesiącu)

        If txtNieusprawiedliwiona12.Text = "" Then
            LiczbaDniNieusprawiedliwiona = 0
        Else
            Integer.TryParse(txtNieusprawiedliwiona12.Text, LiczbaDniNieusprawiedliwiona)
        End If

        ' Example: 12 due days, 5 worked, 0 unexcused: 5 < 6 unchecks month 12. With 6 worked the
        ' threshold is reached, and the box is checked and enabled.
        If (IlośćDniPrzepracowanych + LiczbaDniNieusprawiedliwiona) < (IlośćDniMiałWMiesiącu / 2) Then
            chbMiesiąc12.Checked = False
        Else
            chbMiesiąc12.Checked = True
            chbMiesiąc12.Enabled = True

        End If

        ' The absences are read after the resets, so for an accepted entry they are all 0 and the
        ' sum equals the worked count alone.
        Integer.TryParse(txtPrzepracowałMiesiąc12.Text, IlośćDniPrzepracowanych)
        Integer.TryParse(txtChoroba12.Text, LiczbaDniChorobowych)
        Integer.TryParse(txtMacierzyński12.Text, LiczbaDniMacierzyński)
        Integer.TryParse(txtOpieka12.Text, LiczbaDniOpieka)
        Integer.TryParse(txtBezpłatny12.Text, LiczbaDniBezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona12.Text, LiczbaDniNieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc12.Text, IlośćDniMiałWMiesiącu)

        ' The sum must equal the days due exactly; with every field empty or zero and no days due,
        ' 0 = 0 passes. On a mismatch the fields turn red only while the month is checked. An
        ' unchecked month is shown in black.
        If (IlośćDniPrzepracowanych + LiczbaDniChorobowych + LiczbaDniMacierzyński + LiczbaDniOpieka + LiczbaDniBezpłatny + LiczbaDniNieusprawiedliwiona) = IlośćDniMiałWMiesiącu OrElse chbMiesiąc12.Checked = False Then
            txtPrzepracowałMiesiąc12.ForeColor = Color.Black
            txtMacierzyński12.ForeColor = Color.Black
            txtChoroba12.ForeColor = Color.Black
            txtOpieka12.ForeColor = Color.Black
            txtBezpłatny12.ForeColor = Color.Black
            txtNieusprawiedliwiona12.ForeColor = Color.Black
            ' The message label is shared by all months. Its TextChanged handler puts the message
            ' back while another month is still red.
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc12.Checked Then
            txtPrzepracowałMiesiąc12.ForeColor = Color.Red
            txtMacierzyński12.ForeColor = Color.Red
            txtChoroba12.ForeColor = Color.Red
            txtOpieka12.ForeColor = Color.Red
            txtBezpłatny12.ForeColor = Color.Red
            txtNieusprawiedliwiona12.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = ("Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!")
        End If
    End Sub

    ''' <summary>
    ''' An emptied worked box becomes "0" on exit, which reruns the TextChanged handler above with
    ''' the text "0".
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc12_Leave(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc12.Leave
        If txtPrzepracowałMiesiąc12.Text = "" Then
            txtPrzepracowałMiesiąc12.Text = "0"
            Return
        End If
    End Sub

    ''' <summary>
    ''' Illness days for month 12. After validation only the sum and colour step runs, and the month
    ''' checkbox is left alone.
    ''' </summary>
    Private Sub txtChoroba12_TextChanged(sender As Object, e As EventArgs) Handles txtChoroba12.TextChanged
        If txtChoroba12.Text = "" Then
        ElseIf Not JestLiczbąDni(txtChoroba12.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtChoroba12.Text = ""

        Else

        End If
        Dim IlośćDniPrzepracowanych, IlośćDniMiałWMiesiącu, LiczbaDniChorobowych, LiczbaDniMacierzyński, LiczbaDniOpieka, LiczbaDniBezpłatny, LiczbaDniNieusprawiedliwiona As Integer
        Dim Czerwony As Color

        Integer.TryParse(txtPrzepracowałMiesiąc12.Text, IlośćDniPrzepracowanych)
        ' This handler also runs nested inside txtPrzepracowałMiesiąc12_TextChanged when that
        ' handler resets illness. At that point the other absence boxes still hold their old
        ' values. Whatever colour is set here is replaced when the outer handler reaches its own
        ' colour step, which always takes one of its two branches.
        Integer.TryParse(txtChoroba12.Text, LiczbaDniChorobowych)
        Integer.TryParse(txtMacierzyński12.Text, LiczbaDniMacierzyński)
        Integer.TryParse(txtOpieka12.Text, LiczbaDniOpieka)
        Integer.TryParse(txtBezpłatny12.Text, LiczbaDniBezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona12.Text, LiczbaDniNieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc12.Text, IlośćDniMiałWMiesiącu)

        If (IlośćDniPrzepracowanych + LiczbaDniChorobowych + LiczbaDniMacierzyński + LiczbaDniOpieka + LiczbaDniBezpłatny + LiczbaDniNieusprawiedliwiona) = IlośćDniMiałWMiesiącu Then
            txtPrzepracowałMiesiąc12.ForeColor = Color.Black
            txtMacierzyński12.ForeColor = Color.Black
            txtChoroba12.ForeColor = Color.Black
            txtOpieka12.ForeColor = Color.Black
            txtBezpłatny12.ForeColor = Color.Black
            txtNieusprawiedliwiona12.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc12.Checked Then
            txtPrzepracowałMiesiąc12.ForeColor = Color.Red
            txtMacierzyński12.ForeColor = Color.Red
            txtChoroba12.ForeColor = Color.Red
            txtOpieka12.ForeColor = Color.Red
            txtBezpłatny12.ForeColor = Color.Red
            txtNieusprawiedliwiona12.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = ("Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!")
        End If
    End Sub

    ''' <summary>
    ''' An emptied illness box becomes "0" on exit, which reruns the sum check with zero illness
    ''' days.
    ''' </summary>
    Private Sub txtChoroba12_Leave(sender As Object, e As EventArgs) Handles txtChoroba12.Leave
        If txtChoroba12.Text = "" Then
            txtChoroba12.Text = "0"
            Return
        End If
    End Sub

    ''' <summary>
    ''' Unexcused days for month 12. Among the month 12 absence handlers in this file, this is the
    ''' only one that also recomputes the month 12 checkbox.
    ''' </summary>
    Private Sub txtNieusprawiedliwiona12_TextChanged(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona12.TextChanged
        If txtNieusprawiedliwiona12.Text = "" Then

        ElseIf Not JestLiczbąDni(txtNieusprawiedliwiona12.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtNieusprawiedliwiona12.Text = ""
        End If

        Dim IlośćDniPrzepracowanych, IlośćDniMiałWMiesiącu, LiczbaDniChorobowych, LiczbaDniMacierzyński, LiczbaDniOpieka, LiczbaDniBezpłatny, LiczbaDniNieusprawiedliwiona As Integer
        Dim Czerwony As Color

        If txtPrzepracowałMiesiąc12.Text = "" Then
            IlośćDniPrzepracowanych = 0
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc12.Text, IlośćDniPrzepracowanych)

        End If

        Integer.TryParse(txtMiałPrzepracowaćMiesiąc12.Text, IlośćDniMiałWMiesiącu)

        If txtNieusprawiedliwiona12.Text = "" Then
            LiczbaDniNieusprawiedliwiona = 0
        Else
            Integer.TryParse(txtNieusprawiedliwiona12.Text, LiczbaDniNieusprawiedliwiona)
        End If

        ' Example: 20 due days, 8 worked, 2 unexcused: 10 is not below 10, so month 12 stays
        ' checked. With 1 unexcused, 9 < 10 unchecks it.
        If (IlośćDniPrzepracowanych + LiczbaDniNieusprawiedliwiona) < (IlośćDniMiałWMiesiącu / 2) Then
            chbMiesiąc12.Checked = False
        Else
            chbMiesiąc12.Checked = True
            chbMiesiąc12.Enabled = True

        End If

        Integer.TryParse(txtPrzepracowałMiesiąc12.Text, IlośćDniPrzepracowanych)
        Integer.TryParse(txtChoroba12.Text, LiczbaDniChorobowych)
        Integer.TryParse(txtMacierzyński12.Text, LiczbaDniMacierzyński)
        Integer.TryParse(txtOpieka12.Text, LiczbaDniOpieka)
        Integer.TryParse(txtBezpłatny12.Text, LiczbaDniBezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona12.Text, LiczbaDniNieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc12.Text, IlośćDniMiałWMiesiącu)

        ' The checkbox state set just above decides the red branch. When this edit unchecked the
        ' month, a mismatch leaves the existing colours and message untouched.
        If (IlośćDniPrzepracowanych + LiczbaDniChorobowych + LiczbaDniMacierzyński + LiczbaDniOpieka + LiczbaDniBezpłatny + LiczbaDniNieusprawiedliwiona) = IlośćDniMiałWMiesiącu Then
            txtPrzepracowałMiesiąc12.ForeColor = Color.Black
            txtMacierzyński12.ForeColor = Color.Black
            txtChoroba12.ForeColor = Color.Black
            txtOpieka12.ForeColor = Color.Black
            txtBezpłatny12.ForeColor = Color.Black
            txtNieusprawiedliwiona12.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc12.Checked Then
            txtPrzepracowałMiesiąc12.ForeColor = Color.Red
            txtMacierzyński12.ForeColor = Color.Red
            txtChoroba12.ForeColor = Color.Red
            txtOpieka12.ForeColor = Color.Red
            txtBezpłatny12.ForeColor = Color.Red
            txtNieusprawiedliwiona12.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = ("Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!")
        End If
    End Sub

    ''' <summary>
    ''' Leaving the box empty writes "0", which runs the handler above again and may check or
    ''' uncheck month 12 accordingly.
    ''' </summary>
    Private Sub txtNieusprawiedliwiona12_Leave(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona12.Leave
        If txtNieusprawiedliwiona12.Text = "" Then
            txtNieusprawiedliwiona12.Text = "0"
            Return
        End If
    End Sub

    ''' <summary>
    ''' Maternity days for month 12, validated and then summed. It also runs nested during the
    ''' worked-day reset, before unpaid, care and unexcused are zeroed.
    ''' </summary>
    Private Sub txtMacierzyński12_TextChanged(sender As Object, e As EventArgs) Handles txtMacierzyński12.TextChanged
        If txtMacierzyński12.Text = "" Then
        ElseIf Not JestLiczbąDni(txtMacierzyński12.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtMacierzyński12.Text = ""

        End If
        Dim IlośćDniPrzepracowanych, IlośćDniMiałWMiesiącu, LiczbaDniChorobowych, LiczbaDniMacierzyński, LiczbaDniOpieka, LiczbaDniBezpłatny, LiczbaDniNieusprawiedliwiona As Integer
        Dim Czerwony As Color


        Integer.TryParse(txtPrzepracowałMiesiąc12.Text, IlośćDniPrzepracowanych)
        Integer.TryParse(txtChoroba12.Text, LiczbaDniChorobowych)
        Integer.TryParse(txtMacierzyński12.Text, LiczbaDniMacierzyński)
        Integer.TryParse(txtOpieka12.Text, LiczbaDniOpieka)
        Integer.TryParse(txtBezpłatny12.Text, LiczbaDniBezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona12.Text, LiczbaDniNieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc12.Text, IlośćDniMiałWMiesiącu)

        ' Example: 10 due, 6 worked, 4 maternity, others 0: 6 + 0 + 4 + 0 + 0 + 0 = 10, so month
        ' 12 goes black and the message label is emptied.
        If (IlośćDniPrzepracowanych + LiczbaDniChorobowych + LiczbaDniMacierzyński + LiczbaDniOpieka + LiczbaDniBezpłatny + LiczbaDniNieusprawiedliwiona) = IlośćDniMiałWMiesiącu Then
            txtPrzepracowałMiesiąc12.ForeColor = Color.Black
            txtMacierzyński12.ForeColor = Color.Black
            txtChoroba12.ForeColor = Color.Black
            txtOpieka12.ForeColor = Color.Black
            txtBezpłatny12.ForeColor = Color.Black
            txtNieusprawiedliwiona12.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc12.Checked Then
            txtPrzepracowałMiesiąc12.ForeColor = Color.Red
            txtMacierzyński12.ForeColor = Color.Red
            txtChoroba12.ForeColor = Color.Red
            txtOpieka12.ForeColor = Color.Red
            txtBezpłatny12.ForeColor = Color.Red
            txtNieusprawiedliwiona12.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = ("Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!")
        End If
    End Sub

    ''' <summary>
    ''' An emptied maternity box becomes "0" on exit, which reruns the handler above with zero
    ''' maternity days.
    ''' </summary>
    Private Sub txtMacierzyński12_Leave(sender As Object, e As EventArgs) Handles txtMacierzyński12.Leave
        If txtMacierzyński12.Text = "" Then
            txtMacierzyński12.Text = "0"
            Return
        End If
    End Sub

    ''' <summary>
    ''' Care days for month 12. Validation comes first, then the six-count comparison against the
    ''' due days, with the checkbox unchanged.
    ''' </summary>
    Private Sub txtOpieka12_TextChanged(sender As Object, e As EventArgs) Handles txtOpieka12.TextChanged
        If txtOpieka12.Text = "" Then
        ElseIf Not JestLiczbąDni(txtOpieka12.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtOpieka12.Text = ""

        End If
        Dim IlośćDniPrzepracowanych, IlośćDniMiałWMiesiącu, LiczbaDniChorobowych, LiczbaDniMacierzyński, LiczbaDniOpieka, LiczbaDniBezpłatny, LiczbaDniNieusprawiedliwiona As Integer
        Dim Czerwony As Color


        Integer.TryParse(txtPrzepracowałMiesiąc12.Text, IlośćDniPrzepracowanych)
        Integer.TryParse(txtChoroba12.Text, LiczbaDniChorobowych)
        Integer.TryParse(txtMacierzyński12.Text, LiczbaDniMacierzyński)
        Integer.TryParse(txtOpieka12.Text, LiczbaDniOpieka)
        Integer.TryParse(txtBezpłatny12.Text, LiczbaDniBezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona12.Text, LiczbaDniNieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc12.Text, IlośćDniMiałWMiesiącu)

        ' Example: 10 due, 6 worked, 3 care: 9 does not equal 10. If month 12 is checked, every
        ' field turns red and the shared label shows the mismatch message. If it is unchecked,
        ' nothing changes.
        If (IlośćDniPrzepracowanych + LiczbaDniChorobowych + LiczbaDniMacierzyński + LiczbaDniOpieka + LiczbaDniBezpłatny + LiczbaDniNieusprawiedliwiona) = IlośćDniMiałWMiesiącu Then
            txtPrzepracowałMiesiąc12.ForeColor = Color.Black
            txtMacierzyński12.ForeColor = Color.Black
            txtChoroba12.ForeColor = Color.Black
            txtOpieka12.ForeColor = Color.Black
            txtBezpłatny12.ForeColor = Color.Black
            txtNieusprawiedliwiona12.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc12.Checked Then
            txtPrzepracowałMiesiąc12.ForeColor = Color.Red
            txtMacierzyński12.ForeColor = Color.Red
            txtChoroba12.ForeColor = Color.Red
            txtOpieka12.ForeColor = Color.Red
            txtBezpłatny12.ForeColor = Color.Red
            txtNieusprawiedliwiona12.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = ("Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!")
        End If
    End Sub

End Class
