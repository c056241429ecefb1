' Validates and cross-checks the day counts for months 6 and 7 of the form: days worked, five
' kinds of absence (the Choroba, Macierzyński, Opieka, Bezpłatny and Nieusprawiedliwiona boxes)
' and the days due to be worked. Each TextChanged handler first rejects text that JestLiczbąDni
' does not accept, then runs one or two checks. The half-time rule ticks or unticks the month's
' checkbox depending on whether worked plus unjustified days reach half the due days. The sum
' check paints the month's boxes black or red and sets or clears the shared lblKomunikatIlośćDni
' warning, depending on whether all six counts add up to the due days. Leave handlers turn an
' empty box into "0", and handlers write into each other's boxes, so one edit can set off several
' handlers in a row.
Partial Public Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a change to month 6 worked days. A valid entry resets all five absence boxes to "0"
    ''' before the checks run, so absences have to be typed after the worked days. Each of those
    ''' assignments fires that box's own TextChanged handler, so the sum check also runs partway
    ''' through this handler.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc6_TextChanged(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc6.TextChanged

        ' intDniPrzepracowane and iDniPrzepracowaćFaktyczne are filled again further down, and
        ' intProcent later holds maternity days, not a percentage.
        Dim intDniPrzepracowane, iDniPrzepracowaćFaktyczne As Integer
        Dim intProcent As Integer

        ' Empty text skips both validation and the reset. The checks below then count the box as
        ' 0. The nested call raised when the box is cleared a few lines down also takes this path.
        If txtPrzepracowałMiesiąc6.Text = "" Then

        ElseIf Not JestLiczbąDni(txtPrzepracowałMiesiąc6.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            ' Clearing the box raises TextChanged again, so the whole handler runs once on empty
            ' text before this call continues with the checks below.
            txtPrzepracowałMiesiąc6.Text = ""
        Else
            ' JestLiczbąDni has already accepted the text, so this parse succeeds and gives a
            ' value of 0 or more.
            Int32.TryParse(txtPrzepracowałMiesiąc6.Text, intDniPrzepracowane)
            Int32.TryParse(txtMiałPrzepracowaćMiesiąc6.Text, iDniPrzepracowaćFaktyczne)

            ' Both branches write the same values, so any valid worked-days entry leaves the five
            ' absence boxes at 0.
            If intDniPrzepracowane < iDniPrzepracowaćFaktyczne Then
                txtChoroba6.Text = 0
                txtMacierzyński6.Text = "0"
                txtBezpłatny6.Text = "0"
                txtOpieka6.Text = "0"
                txtNieusprawiedliwiona6.Text = "0"
            Else
                txtChoroba6.Text = "0"
                txtMacierzyński6.Text = "0"
                txtBezpłatny6.Text = "0"
                txtOpieka6.Text = "0"
                txtNieusprawiedliwiona6.Text = "0"
            End If
        End If

        ' Half-time rule: the month is ticked when worked plus unjustified days reach at least
        ' half of the due days. Sick, maternity, care and unpaid days play no part here.
        Dim intDniPrzepracowane2, intDniNieusprawied, intDniMiałPrzepracowaćMiesiąc As Integer

        If txtPrzepracowałMiesiąc6.Text = "" Then
            intDniPrzepracowane2 = 0
        Else
            Int32.TryParse(txtPrzepracowałMiesiąc6.Text, intDniPrzepracowane2)
        End If

        ' If the due-days box does not parse, it counts as 0. The threshold is then 0, and the
        ' month is ticked whenever both counts are non-negative.
        Int32.TryParse(txtMiałPrzepracowaćMiesiąc6.Text, intDniMiałPrzepracowaćMiesiąc)

        If txtNieusprawiedliwiona6.Text = "" Then
            intDniNieusprawied = 0
        Else
            Int32.TryParse(txtNieusprawiedliwiona6.Text, intDniNieusprawied)
        End If

        ' VB's / operator gives a Double, so an odd due count keeps its half. With 21 due days the
        ' threshold is 10.5: 10 worked and 0 unjustified unticks the month, while 11 ticks it.
        ' With 20 due days, exactly 10 already ticks it.
        If intDniPrzepracowane2 + intDniNieusprawied < intDniMiałPrzepracowaćMiesiąc / 2 Then 'Jeżeli co najmniej 50% prac. nie

            ' Unticking leaves Enabled as it was; only the ticking branch sets Enabled.
            chbMiesiąc6.Checked = False

        Else 'Jeżeli co najmniej 50% prac.

            chbMiesiąc6.Checked = True
            chbMiesiąc6.Enabled = True 'Jest dostępna opcja odhaczenia miesiąca

        End If

        ' From here the variables no longer match their names: intDniPrzepracowane1 takes sick
        ' days, intProcent maternity, intDniPrzepracowane2 care, intDniNieusprawied unpaid and
        ' intDniMiałPrzepracowaćMiesiąc1 unjustified days.
        Dim intDniPrzepracowane1, intDniMiałPrzepracowaćMiesiąc1 As Integer

        ' Every box is parsed again because the reset above may have changed the absence values. A
        ' box that is empty or does not parse adds 0 to the sum.
        Int32.TryParse(txtPrzepracowałMiesiąc6.Text, intDniPrzepracowane)
        Int32.TryParse(txtChoroba6.Text, intDniPrzepracowane1)
        Int32.TryParse(txtMacierzyński6.Text, intProcent)
        Int32.TryParse(txtOpieka6.Text, intDniPrzepracowane2)
        Int32.TryParse(txtBezpłatny6.Text, intDniNieusprawied)
        Int32.TryParse(txtNieusprawiedliwiona6.Text, intDniMiałPrzepracowaćMiesiąc1)
        Int32.TryParse(txtMiałPrzepracowaćMiesiąc6.Text, iDniPrzepracowaćFaktyczne)

        ' Sum check: worked days plus the five absences must equal the due days. With 21 due, 18
        ' worked and 3 sick, 18+3+0+0+0+0 = 21 and the boxes turn black. With 2 sick the sum is
        ' 20, and a ticked month turns red.
        If intDniPrzepracowane + intDniPrzepracowane1 + intProcent + intDniPrzepracowane2 + intDniNieusprawied + intDniMiałPrzepracowaćMiesiąc1 = iDniPrzepracowaćFaktyczne OrElse chbMiesiąc6.Checked = False Then
            txtPrzepracowałMiesiąc6.ForeColor = Color.Black
            txtMacierzyński6.ForeColor = Color.Black
            txtChoroba6.ForeColor = Color.Black
            txtOpieka6.ForeColor = Color.Black
            txtBezpłatny6.ForeColor = Color.Black
            txtNieusprawiedliwiona6.ForeColor = Color.Black
            ' lblKomunikatIlośćDni is shared by all months. Its TextChanged handler puts the
            ' warning back while another month is still red.
            lblKomunikatIlośćDni.Text = ""
        Else
            ' A mismatch is marked only for a counted month. An unchecked month is shown in black
            ' by the branch above, even if the totals differ.
            If chbMiesiąc6.Checked = True Then
                txtPrzepracowałMiesiąc6.ForeColor = Color.Red
                txtMacierzyński6.ForeColor = Color.Red
                txtChoroba6.ForeColor = Color.Red
                txtOpieka6.ForeColor = Color.Red
                txtBezpłatny6.ForeColor = Color.Red
                txtNieusprawiedliwiona6.ForeColor = Color.Red
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Writing "0" into an empty worked-days box raises TextChanged. That reruns both checks with a
    ''' real value, and also resets the five absence boxes to "0".
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc6_Leave(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc6.Leave

        If txtPrzepracowałMiesiąc6.Text = "" Then
            txtPrzepracowałMiesiąc6.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Handles month 6 sick days. It validates the entry and runs only the sum check; the checkbox
    ''' is not touched, because sick days do not count toward the half-time rule.
    ''' </summary>
    Private Sub txtChoroba6_TextChanged(sender As Object, e As EventArgs) Handles txtChoroba6.TextChanged

        ' Empty text is allowed while the user is typing, and the parse below counts it as 0.
        If txtChoroba6.Text = "" Then

        ElseIf Not JestLiczbąDni(txtChoroba6.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            ' Clearing the box re-enters this handler with empty text. The outer call then carries
            ' on and recomputes too, so the sum check runs twice.
            txtChoroba6.Text = ""
        End If

        Dim intDniPrzepracowane, iDniPrzepracowaćFaktyczne As Integer
        Dim intProcent As Integer

        Dim intDniPrzepracowane1, intDniMiałPrzepracowaćMiesiąc As Integer
        Dim intDniPrzepracowane2, intDniNieusprawied As Integer

        ' Same variable-to-box mapping as in the worked-days handler, except that
        ' intDniMiałPrzepracowaćMiesiąc holds the unjustified days.
        Int32.TryParse(txtPrzepracowałMiesiąc6.Text, intDniPrzepracowane)
        Int32.TryParse(txtChoroba6.Text, intDniPrzepracowane1)
        Int32.TryParse(txtMacierzyński6.Text, intProcent)
        Int32.TryParse(txtOpieka6.Text, intDniPrzepracowane2)
        Int32.TryParse(txtBezpłatny6.Text, intDniNieusprawied)
        Int32.TryParse(txtNieusprawiedliwiona6.Text, intDniMiałPrzepracowaćMiesiąc)
        Int32.TryParse(txtMiałPrzepracowaćMiesiąc6.Text, iDniPrzepracowaćFaktyczne)

        ' When the sums differ and the month is unticked, neither branch runs, so the colours and
        ' the warning label keep whatever state the previous handler left.
        If intDniPrzepracowane + intDniPrzepracowane1 + intProcent + intDniPrzepracowane2 + intDniNieusprawied + intDniMiałPrzepracowaćMiesiąc = iDniPrzepracowaćFaktyczne Then
            txtPrzepracowałMiesiąc6.ForeColor = Color.Black
            txtMacierzyński6.ForeColor = Color.Black
            txtChoroba6.ForeColor = Color.Black
            txtOpieka6.ForeColor = Color.Black
            txtBezpłatny6.ForeColor = Color.Black
            txtNieusprawiedliwiona6.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc6.Checked = True Then
                txtPrzepracowałMiesiąc6.ForeColor = Color.Red
                txtMacierzyński6.ForeColor = Color.Red
                txtChoroba6.ForeColor = Color.Red
                txtOpieka6.ForeColor = Color.Red
                txtBezpłatny6.ForeColor = Color.Red
                txtNieusprawiedliwiona6.ForeColor = Color.Red
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same empty-to-"0" rule as for worked days. Here the new text only reruns the sum check and
    ''' resets nothing.
    ''' </summary>
    Private Sub txtChoroba6_Leave(sender As Object, e As EventArgs) Handles txtChoroba6.Leave

        If txtChoroba6.Text = "" Then
            txtChoroba6.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Handles month 6 unjustified days. These count toward the half-time rule as well as the sum,
    ''' so this handler runs both checks in the same order as the worked-days handler, but it does
    ''' not reset the other absence boxes.
    ''' </summary>
    Private Sub txtNieusprawiedliwiona6_TextChanged(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona6.TextChanged

        If txtNieusprawiedliwiona6.Text = "" Then

        ElseIf Not JestLiczbąDni(txtNieusprawiedliwiona6.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            ' Clearing re-enters the handler with empty text, which counts as 0 in both checks
            ' below.
            txtNieusprawiedliwiona6.Text = ""
        End If

        Dim intDniPrzepracowane2, intDniNieusprawied, intDniMiałPrzepracowaćMiesiąc As Integer

        If txtPrzepracowałMiesiąc6.Text = "" Then
            intDniPrzepracowane2 = 0
        Else
            Int32.TryParse(txtPrzepracowałMiesiąc6.Text, intDniPrzepracowane2)
        End If

        Int32.TryParse(txtMiałPrzepracowaćMiesiąc6.Text, intDniMiałPrzepracowaćMiesiąc)

        If txtNieusprawiedliwiona6.Text = "" Then
            intDniNieusprawied = 0
        Else
            Int32.TryParse(txtNieusprawiedliwiona6.Text, intDniNieusprawied)
        End If

        ' With 20 due days, 8 worked and 2 unjustified give 10, which is not below 10, so the
        ' month is ticked and enabled. With 1 unjustified the sum is 9, and the month is unticked.
        If intDniPrzepracowane2 + intDniNieusprawied < intDniMiałPrzepracowaćMiesiąc / 2 Then 'Jeżeli co najmniej 50% prac. nie

            chbMiesiąc6.Checked = False

        Else 'Jeżeli co najmniej 50% prac.

            chbMiesiąc6.Checked = True
            chbMiesiąc6.Enabled = True 'Jest dostępna opcja odhaczenia miesiąca

        End If

        ' intDniPrzepracowane2 and intDniNieusprawied, filled above for the half-time rule, are
        ' overwritten below with care and unpaid days.
        Dim intDniPrzepracowane, iDniPrzepracowaćFaktyczne As Integer
        Dim intDniPrzepracowane1, intDniMiałPrzepracowaćMiesiąc1 As Integer
        Dim intProcent As Integer

        Int32.TryParse(txtPrzepracowałMiesiąc6.Text, intDniPrzepracowane)
        Int32.TryParse(txtChoroba6.Text, intDniPrzepracowane1)
        Int32.TryParse(txtMacierzyński6.Text, intProcent)
        Int32.TryParse(txtOpieka6.Text, intDniPrzepracowane2)
        Int32.TryParse(txtBezpłatny6.Text, intDniNieusprawied)
        Int32.TryParse(txtNieusprawiedliwiona6.Text, intDniMiałPrzepracowaćMiesiąc1)
        Int32.TryParse(txtMiałPrzepracowaćMiesiąc6.Text, iDniPrzepracowaćFaktyczne)

        ' A mismatch on an unticked month changes neither the colours nor the label here.
        If intDniPrzepracowane + intDniPrzepracowane1 + intProcent + intDniPrzepracowane2 + intDniNieusprawied + intDniMiałPrzepracowaćMiesiąc1 = iDniPrzepracowaćFaktyczne Then
            txtPrzepracowałMiesiąc6.ForeColor = Color.Black
            txtMacierzyński6.ForeColor = Color.Black
            txtChoroba6.ForeColor = Color.Black
            txtOpieka6.ForeColor = Color.Black
            txtBezpłatny6.ForeColor = Color.Black
            txtNieusprawiedliwiona6.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc6.Checked = True Then
                txtPrzepracowałMiesiąc6.ForeColor = Color.Red
                txtMacierzyński6.ForeColor = Color.Red
                txtChoroba6.ForeColor = Color.Red
                txtOpieka6.ForeColor = Color.Red
                txtBezpłatny6.ForeColor = Color.Red
                txtNieusprawiedliwiona6.ForeColor = Color.Red
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If

    End Sub

    Private Sub txtNieusprawiedliwiona6_Leave(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona6.Leave

        ' Only an empty box is replaced. Any text left in it has already passed through the
        ' TextChanged validation.
        If txtNieusprawiedliwiona6.Text = "" Then
            txtNieusprawiedliwiona6.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Handles month 6 maternity days with the same validation and sum check as the sick-days
    ''' handler. Maternity days do not affect the half-time rule, so the checkbox stays as it is.
    ''' </summary>
    Private Sub txtMacierzyński6_TextChanged(sender As Object, e As EventArgs) Handles txtMacierzyński6.TextChanged

        If txtMacierzyński6.Text = "" Then

        ElseIf Not JestLiczbąDni(txtMacierzyński6.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtMacierzyński6.Text = ""
        End If

        Dim intDniPrzepracowane, iDniPrzepracowaćFaktyczne As Integer
        Dim intProcent As Integer

        Dim intDniPrzepracowane1, intDniMiałPrzepracowaćMiesiąc As Integer
        Dim intDniPrzepracowane2, intDniNieusprawied As Integer

        Int32.TryParse(txtPrzepracowałMiesiąc6.Text, intDniPrzepracowane)
        Int32.TryParse(txtChoroba6.Text, intDniPrzepracowane1)
        Int32.TryParse(txtMacierzyński6.Text, intProcent)
        Int32.TryParse(txtOpieka6.Text, intDniPrzepracowane2)
        Int32.TryParse(txtBezpłatny6.Text, intDniNieusprawied)
        Int32.TryParse(txtNieusprawiedliwiona6.Text, intDniMiałPrzepracowaćMiesiąc)
        Int32.TryParse(txtMiałPrzepracowaćMiesiąc6.Text, iDniPrzepracowaćFaktyczne)

        ' With 21 due and 10 worked, 11 maternity days balance the month and turn its boxes black.
        If intDniPrzepracowane + intDniPrzepracowane1 + intProcent + intDniPrzepracowane2 + intDniNieusprawied + intDniMiałPrzepracowaćMiesiąc = iDniPrzepracowaćFaktyczne Then
            txtPrzepracowałMiesiąc6.ForeColor = Color.Black
            txtMacierzyński6.ForeColor = Color.Black
            txtChoroba6.ForeColor = Color.Black
            txtOpieka6.ForeColor = Color.Black
            txtBezpłatny6.ForeColor = Color.Black
            txtNieusprawiedliwiona6.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc6.Checked = True Then
                txtPrzepracowałMiesiąc6.ForeColor = Color.Red
                txtMacierzyński6.ForeColor = Color.Red
                txtChoroba6.ForeColor = Color.Red
                txtOpieka6.ForeColor = Color.Red
                txtBezpłatny6.ForeColor = Color.Red
                txtNieusprawiedliwiona6.ForeColor = Color.Red
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Turning empty text into "0" reruns the sum check with maternity counted as zero.
    ''' </summary>
    Private Sub txtMacierzyński6_Leave(sender As Object, e As EventArgs) Handles txtMacierzyński6.Leave

        If txtMacierzyński6.Text = "" Then
            txtMacierzyński6.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Handles month 6 care days in the same way as the maternity handler: validation, then the sum
    ''' check, with the checkbox left alone.
    ''' </summary>
    Private Sub txtOpieka6_TextChanged(sender As Object, e As EventArgs) Handles txtOpieka6.TextChanged

        If txtOpieka6.Text = "" Then

        ElseIf Not JestLiczbąDni(txtOpieka6.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtOpieka6.Text = ""
        End If

        Dim intDniPrzepracowane, iDniPrzepracowaćFaktyczne As Integer
        Dim intProcent As Integer

        Dim intDniPrzepracowane1, intDniMiałPrzepracowaćMiesiąc As Integer
        Dim intDniPrzepracowane2, intDniNieusprawied As Integer

        Int32.TryParse(txtPrzepracowałMiesiąc6.Text, intDniPrzepracowane)
        Int32.TryParse(txtChoroba6.Text, intDniPrzepracowane1)
        Int32.TryParse(txtMacierzyński6.Text, intProcent)
        Int32.TryParse(txtOpieka6.Text, intDniPrzepracowane2)
        Int32.TryParse(txtBezpłatny6.Text, intDniNieusprawied)
        Int32.TryParse(txtNieusprawiedliwiona6.Text, intDniMiałPrzepracowaćMiesiąc)
        Int32.TryParse(txtMiałPrzepracowaćMiesiąc6.Text, iDniPrzepracowaćFaktyczne)

        ' The care days arrive in intDniPrzepracowane2 and go into the same six-term sum as in the
        ' other handlers.
        If intDniPrzepracowane + intDniPrzepracowane1 + intProcent + intDniPrzepracowane2 + intDniNieusprawied + intDniMiałPrzepracowaćMiesiąc = iDniPrzepracowaćFaktyczne Then
            txtPrzepracowałMiesiąc6.ForeColor = Color.Black
            txtMacierzyński6.ForeColor = Color.Black
            txtChoroba6.ForeColor = Color.Black
            txtOpieka6.ForeColor = Color.Black
            txtBezpłatny6.ForeColor = Color.Black
            txtNieusprawiedliwiona6.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc6.Checked = True Then
                txtPrzepracowałMiesiąc6.ForeColor = Color.Red
                txtMacierzyński6.ForeColor = Color.Red
                txtChoroba6.ForeColor = Color.Red
                txtOpieka6.ForeColor = Color.Red
                txtBezpłatny6.ForeColor = Color.Red
                txtNieusprawiedliwiona6.ForeColor = Color.Red
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If

    End Sub

    Private Sub txtOpieka6_Leave(sender As Object, e As EventArgs) Handles txtOpieka6.Leave

        ' After focus leaves, an empty care box shows "0" and the sum check has run again.
        If txtOpieka6.Text = "" Then
            txtOpieka6.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Handles month 6 unpaid days in the same way as the care and maternity handlers. Unpaid days
    ''' count only in the sum, not in the half-time rule.
    ''' </summary>
    Private Sub txtBezpłatny6_TextChanged(sender As Object, e As EventArgs) Handles txtBezpłatny6.TextChanged

        If txtBezpłatny6.Text = "" Then

        ElseIf Not JestLiczbąDni(txtBezpłatny6.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtBezpłatny6.Text = ""
        End If

        Dim intDniPrzepracowane, iDniPrzepracowaćFaktyczne As Integer
        Dim intProcent As Integer

        Dim intDniPrzepracowane1, intDniMiałPrzepracowaćMiesiąc As Integer
        Dim intDniPrzepracowane2, intDniNieusprawied As Integer

        Int32.TryParse(txtPrzepracowałMiesiąc6.Text, intDniPrzepracowane)
        Int32.TryParse(txtChoroba6.Text, intDniPrzepracowane1)
        Int32.TryParse(txtMacierzyński6.Text, intProcent)
        Int32.TryParse(txtOpieka6.Text, intDniPrzepracowane2)
        Int32.TryParse(txtBezpłatny6.Text, intDniNieusprawied)
        Int32.TryParse(txtNieusprawiedliwiona6.Text, intDniMiałPrzepracowaćMiesiąc)
        Int32.TryParse(txtMiałPrzepracowaćMiesiąc6.Text, iDniPrzepracowaćFaktyczne)

        ' With 20 due, 15 worked and 5 unpaid, the sum is 20 and the month turns black.
        If intDniPrzepracowane + intDniPrzepracowane1 + intProcent + intDniPrzepracowane2 + intDniNieusprawied + intDniMiałPrzepracowaćMiesiąc = iDniPrzepracowaćFaktyczne Then
            txtPrzepracowałMiesiąc6.ForeColor = Color.Black
            txtMacierzyński6.ForeColor = Color.Black
            txtChoroba6.ForeColor = Color.Black
            txtOpieka6.ForeColor = Color.Black
            txtBezpłatny6.ForeColor = Color.Black
            txtNieusprawiedliwiona6.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc6.Checked = True Then
                txtPrzepracowałMiesiąc6.ForeColor = Color.Red
                txtMacierzyński6.ForeColor = Color.Red
                txtChoroba6.ForeColor = Color.Red
                txtOpieka6.ForeColor = Color.Red
                txtBezpłatny6.ForeColor = Color.Red
                txtNieusprawiedliwiona6.ForeColor = Color.Red
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If

    End Sub

    Private Sub txtBezpłatny6_Leave(sender As Object, e As EventArgs) Handles txtBezpłatny6.Leave

        ' Same empty-to-"0" rule, rerunning the sum check through TextChanged.
        If txtBezpłatny6.Text = "" Then
            txtBezpłatny6.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Handles a change to month 6 due days. It does not validate its own text, so a value that
    ''' does not parse counts as 0 in both checks. When worked days are filled in, it writes "0"
    ''' into the sick box only, which fires txtChoroba6_TextChanged before the checks here run. The
    ''' other absence boxes keep their values.
    ''' </summary>
    Private Sub txtMiałPrzepracowaćMiesiąc6_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc6.TextChanged

        Dim intDniPrzepracowane, iDniPrzepracowaćFaktyczne As Integer
        Dim intProcent As Integer

        ' With worked days empty, the sick box is left as it is.
        If txtPrzepracowałMiesiąc6.Text = "" Then

        Else
            Int32.TryParse(txtPrzepracowałMiesiąc6.Text, intDniPrzepracowane)
            Int32.TryParse(txtMiałPrzepracowaćMiesiąc6.Text, iDniPrzepracowaćFaktyczne)

            ' Both branches write the same value, so a change in due days resets the sick days
            ' whenever worked days are present.
            If intDniPrzepracowane <= iDniPrzepracowaćFaktyczne Then
                txtChoroba6.Text = 0
            Else
                txtChoroba6.Text = "0"
            End If
        End If

        Dim intDniPrzepracowane2, intDniNieusprawied, intDniMiałPrzepracowaćMiesiąc As Integer

        If txtPrzepracowałMiesiąc6.Text = "" Then
            intDniPrzepracowane2 = 0
        Else
            Int32.TryParse(txtPrzepracowałMiesiąc6.Text, intDniPrzepracowane2)
        End If

        Int32.TryParse(txtMiałPrzepracowaćMiesiąc6.Text, intDniMiałPrzepracowaćMiesiąc)

        If txtNieusprawiedliwiona6.Text = "" Then
            intDniNieusprawied = 0
        Else
            Int32.TryParse(txtNieusprawiedliwiona6.Text, intDniNieusprawied)
        End If

        ' The threshold moves with the due count. Raising due days from 20 to 24 with 10 worked
        ' and 0 unjustified moves the threshold from 10 to 12 and unticks the month.
        If intDniPrzepracowane2 + intDniNieusprawied < intDniMiałPrzepracowaćMiesiąc / 2 Then 'Jeżeli co najmniej 50% prac. nie

            chbMiesiąc6.Checked = False

        Else 'Jeżeli co najmniej 50% prac.

            chbMiesiąc6.Checked = True
            chbMiesiąc6.Enabled = True 'Jest dostępna opcja odhaczenia miesiąca

        End If

        Dim intDniPrzepracowane1, intDniMiałPrzepracowaćMiesiąc1 As Integer

        Int32.TryParse(txtPrzepracowałMiesiąc6.Text, intDniPrzepracowane)
        Int32.TryParse(txtChoroba6.Text, intDniPrzepracowane1)
        Int32.TryParse(txtMacierzyński6.Text, intProcent)
        Int32.TryParse(txtOpieka6.Text, intDniPrzepracowane2)
        Int32.TryParse(txtBezpłatny6.Text, intDniNieusprawied)
        Int32.TryParse(txtNieusprawiedliwiona6.Text, intDniMiałPrzepracowaćMiesiąc1)
        Int32.TryParse(txtMiałPrzepracowaćMiesiąc6.Text, iDniPrzepracowaćFaktyczne)

        ' Because the sick box was reset above, a month that balanced only thanks to sick days
        ' will usually turn red here if it is ticked. A mismatch on an unticked month leaves the
        ' colours unchanged.
        If intDniPrzepracowane + intDniPrzepracowane1 + intProcent + intDniPrzepracowane2 + intDniNieusprawied + intDniMiałPrzepracowaćMiesiąc1 = iDniPrzepracowaćFaktyczne Then
            txtPrzepracowałMiesiąc6.ForeColor = Color.Black
            txtMacierzyński6.ForeColor = Color.Black
            txtChoroba6.ForeColor = Color.Black
            txtOpieka6.ForeColor = Color.Black
            txtBezpłatny6.ForeColor = Color.Black
            txtNieusprawiedliwiona6.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc6.Checked = True Then
                txtPrzepracowałMiesiąc6.ForeColor = Color.Red
                txtMacierzyński6.ForeColor = Color.Red
                txtChoroba6.ForeColor = Color.Red
                txtOpieka6.ForeColor = Color.Red
                txtBezpłatny6.ForeColor = Color.Red
                txtNieusprawiedliwiona6.ForeColor = Color.Red
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Month 7 counterpart of the month 6 worked-days handler. A valid entry resets the five month
    ''' 7 absence boxes, then the half-time rule sets chbMiesiąc7 and the sum check colours the
    ''' month 7 boxes.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc7_TextChanged(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc7.TextChanged

        Dim intDniPrzepracowane, iDniPrzepracowaćFaktyczne As Integer
        Dim intProcent As Integer

        ' Empty text skips validation and the reset, and counts as 0 below.
        If txtPrzepracowałMiesiąc7.Text = "" Then

        ElseIf Not JestLiczbąDni(txtPrzepracowałMiesiąc7.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtPrzepracowałMiesiąc7.Text = ""
        Else
            Int32.TryParse(txtPrzepracowałMiesiąc7.Text, intDniPrzepracowane)
            Int32.TryParse(txtMiałPrzepracowaćMiesiąc7.Text, iDniPrzepracowaćFaktyczne)

            ' The reset happens whichever way this comparison goes.
            If intDniPrzepracowane < iDniPrzepracowaćFaktyczne Then
                txtChoroba7.Text = 0
                txtMacierzyński7.Text = "0"
                txtBezpłatny7.Text = "0"
                txtOpieka7.Text = "0"
                txtNieusprawiedliwiona7.Text = "0"
            Else
                txtChoroba7.Text = "0"
                txtMacierzyński7.Text = "0"
                txtBezpłatny7.Text = "0"
                txtOpieka7.Text = "0"
                txtNieusprawiedliwiona7.Text = "0"
            End If
        End If

        Dim intDniPrzepracowane2, intDniNieusprawied, intDniMiałPrzepracowaćMiesiąc As Integer

        If txtPrzepracowałMiesiąc7.Text = "" Then
            intDniPrzepracowane2 = 0
        Else
            Int32.TryParse(txtPrzepracowałMiesiąc7.Text, intDniPrzepracowane2)
        End If

        Int32.TryParse(txtMiałPrzepracowaćMiesiąc7.Text, intDniMiałPrzepracowaćMiesiąc)

        If txtNieusprawiedliwiona7.Text = "" Then
            intDniNieusprawied = 0
        Else
            Int32.TryParse(txtNieusprawiedliwiona7.Text, intDniNieusprawied)
        End If

        ' The threshold is half of the month 7 due days, kept as a Double as for month 6. For
        ' example, 19 due days give 9.5.
        If intDniPrzepracowane2 + intDniNieusprawied < intDniMiałPrzepracowaćMiesiąc / 2 Then 'Jeżeli co najmniej 50% prac. nie

            chbMiesiąc7.Checked = False

        Else 'Jeżeli co najmniej 50% prac.

            chbMiesiąc7.Checked = True
            chbMiesiąc7.Enabled = True 'Jest dostępna opcja odhaczenia miesiąca

        End If

        ' The same reuse of variables for the five absence kinds as in the month 6 worked-days
        ' handler.
        Dim intDniPrzepracowane1, intDniMiałPrzepracowaćMiesiąc1 As Integer

        Int32.TryParse(txtPrzepracowałMiesiąc7.Text, intDniPrzepracowane)
        Int32.TryParse(txtChoroba7.Text, intDniPrzepracowane1)
        Int32.TryParse(txtMacierzyński7.Text, intProcent)
        Int32.TryParse(txtOpieka7.Text, intDniPrzepracowane2)
        Int32.TryParse(txtBezpłatny7.Text, intDniNieusprawied)
        Int32.TryParse(txtNieusprawiedliwiona7.Text, intDniMiałPrzepracowaćMiesiąc1)
        Int32.TryParse(txtMiałPrzepracowaćMiesiąc7.Text, iDniPrzepracowaćFaktyczne)

        ' An unticked month 7 is shown in black even when its sum differs, and the shared label is
        ' cleared.
        If intDniPrzepracowane + intDniPrzepracowane1 + intProcent + intDniPrzepracowane2 + intDniNieusprawied + intDniMiałPrzepracowaćMiesiąc1 = iDniPrzepracowaćFaktyczne OrElse chbMiesiąc7.Checked = False Then
            txtPrzepracowałMiesiąc7.ForeColor = Color.Black
            txtMacierzyński7.ForeColor = Color.Black
            txtChoroba7.ForeColor = Color.Black
            txtOpieka7.ForeColor = Color.Black
            txtBezpłatny7.ForeColor = Color.Black
            txtNieusprawiedliwiona7.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc7.Checked = True Then
                txtPrzepracowałMiesiąc7.ForeColor = Color.Red
                txtMacierzyński7.ForeColor = Color.Red
                txtChoroba7.ForeColor = Color.Red
                txtOpieka7.ForeColor = Color.Red
                txtBezpłatny7.ForeColor = Color.Red
                txtNieusprawiedliwiona7.ForeColor = Color.Red
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If

    End Sub

    Private Sub txtPrzepracowałMiesiąc7_Leave(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc7.Leave

        ' Writing "0" fires TextChanged, which resets the month 7 absence boxes and reruns both
        ' checks.
        If txtPrzepracowałMiesiąc7.Text = "" Then
            txtPrzepracowałMiesiąc7.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Month 7 sick-days handler. It mirrors txtChoroba6_TextChanged but reads and colours the
    ''' month 7 boxes and chbMiesiąc7.
    ''' </summary>
    Private Sub txtChoroba7_TextChanged(sender As Object, e As EventArgs) Handles txtChoroba7.TextChanged

        If txtChoroba7.Text = "" Then

        ElseIf Not JestLiczbąDni(txtChoroba7.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtChoroba7.Text = ""
        End If

        Dim intDniPrzepracowane, iDniPrzepracowaćFaktyczne As Integer
        Dim intProcent As Integer

        Dim intDniPrzepracowane1, intDniMiałPrzepracowaćMiesiąc As Integer
        Dim intDniPrzepracowane2, intDniNieusprawied As Integer

        Int32.TryParse(txtPrzepracowałMiesiąc7.Text, intDniPrzepracowane)
        Int32.TryParse(txtChoroba7.Text, intDniPrzepracowane1)
        Int32.TryParse(txtMacierzyński7.Text, intProcent)
        Int32.TryParse(txtOpieka7.Text, intDniPrzepracowane2)
        Int32.TryParse(txtBezpłatny7.Text, intDniNieusprawied)
        Int32.TryParse(txtNieusprawiedliwiona7.Text, intDniMiałPrzepracowaćMiesiąc)
        Int32.TryParse(txtMiałPrzepracowaćMiesiąc7.Text, iDniPrzepracowaćFaktyczne)

        ' When the sums differ and month 7 is unticked, neither branch runs and the colours stay
        ' as they were.
        If intDniPrzepracowane + intDniPrzepracowane1 + intProcent + intDniPrzepracowane2 + intDniNieusprawied + intDniMiałPrzepracowaćMiesiąc = iDniPrzepracowaćFaktyczne Then
            txtPrzepracowałMiesiąc7.ForeColor = Color.Black
            txtMacierzyński7.ForeColor = Color.Black
            txtChoroba7.ForeColor = Color.Black
            txtOpieka7.ForeColor = Color.Black
            txtBezpłatny7.ForeColor = Color.Black
            txtNieusprawiedliwiona7.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc7.Checked = True Then
                txtPrzepracowałMiesiąc7.ForeColor = Color.Red
                txtMacierzyński7.ForeColor = Color.Red
                txtChoroba7.ForeColor = Color.Red
                txtOpieka7.ForeColor = Color.Red
                txtBezpłatny7.ForeColor = Color.Red
                txtNieusprawiedliwiona7.ForeColor = Color.Red
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If

    End Sub

    Private Sub txtChoroba7_Leave(sender As Object, e As EventArgs) Handles txtChoroba7.Leave

        ' An empty sick box becomes "0" when focus leaves, which reruns the month 7 sum check.
        If txtChoroba7.Text = "" Then
            txtChoroba7.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Accepts text that parses as a 32-bit integer of zero or more. Int32.TryParse with its
    ''' default integer style allows surrounding whitespace and a leading sign, so " 5 " and "+5"
    ''' pass, while "-3", "2.5" and numbers above Int32.MaxValue fail. The callers deal with empty
    ''' text before calling it.
    ''' </summary>
    Private Function JestLiczbąDni(tekst As String) As Boolean
        Dim intDni As Integer
        Return Int32.TryParse(tekst, intDni) AndAlso intDni >= 0
    End Function
End Class
