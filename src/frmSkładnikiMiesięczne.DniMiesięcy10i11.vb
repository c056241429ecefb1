' Validates the day counts typed for months 10 and 11 and keeps each month's checkbox and red
' mismatch highlighting in step with them. Every day box except the scheduled one first checks its
' text with JestLiczbąDni and, when it is rejected, shows a message box and clears it. Each
' handler then reparses the month's boxes, where empty or unparsable text counts as 0. The
' handlers for worked days, unjustified absence and scheduled days also recompute the month's
' checkbox from a half-schedule threshold. Worked days plus the five absence kinds are compared
' with the scheduled count to paint the month's six boxes black or red and to set or clear the
' message label the months share. Leave handlers turn an empty box into 0, so a box stays blank
' only while it has focus.
Partial Public Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every edit to month 10's worked days. Besides validating and recolouring, it resets
    ''' the month's absence boxes and recomputes the checkbox, so editing worked days throws away
    ''' any absences already entered for the month.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc10_TextChanged(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc10.TextChanged
        ' An empty box is accepted while typing; the Leave handler later turns it into 0, and the
        ' code below already treats it as 0.
        If txtPrzepracowałMiesiąc10.Text = "" Then
            'Ok
        ElseIf Not JestLiczbąDni(txtPrzepracowałMiesiąc10.Text) Then
            ' Clearing the text re-raises this handler with an empty box, so the threshold and
            ' colour steps below run once inside that nested call and again here after it returns,
            ' both times with the empty text.
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtPrzepracowałMiesiąc10.Text = ""
        Else
            Dim PrzepracowałMiesiąc, MiałPrzepracowaćMiesiąc As Integer
            ' TryParse leaves 0 in the variable when the box is empty or does not parse, so a
            ' blank scheduled box makes the comparison run against 0.
            Integer.TryParse(txtPrzepracowałMiesiąc10.Text, PrzepracowałMiesiąc)
            Integer.TryParse(txtMiałPrzepracowaćMiesiąc10.Text, MiałPrzepracowaćMiesiąc)
            ' Both branches write the same values, so whatever the comparison gives, all five
            ' absence boxes end up at 0. Each write that changes a box's text raises that box's
            ' TextChanged handler before the next line runs, so the sickness, maternity, unpaid,
            ' care and unjustified handlers each recolour the month in turn while this one is
            ' still running.
            If PrzepracowałMiesiąc < MiałPrzepracowaćMiesiąc Then
                txtChoroba10.Text = 0
                txtMacierzyński10.Text = "0"
                txtBezpłatny10.Text = "0"
                txtOpieka10.Text = "0"
                txtNieusprawiedliwiona10.Text = "0"
            Else
                txtChoroba10.Text = "0"
                txtMacierzyński10.Text = "0"
                txtBezpłatny10.Text = "0"
                txtOpieka10.Text = "0"
                txtNieusprawiedliwiona10.Text = "0"
            End If
        End If

        ' The month counts only when worked plus unjustified days reach at least half of the
        ' scheduled days; sickness, maternity, care and unpaid days play no part in this
        ' threshold.
        Dim PrzepracowałMiesiąc10, NieusprawiedliwionaMiesiąc10, MiałPrzepracowaćMiesiąc10 As Integer
        If txtPrzepracowałMiesiąc10.Text = "" Then
            PrzepracowałMiesiąc10 = 0
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc10.Text, PrzepracowałMiesiąc10)
        End If
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc10.Text, MiałPrzepracowaćMiesiąc10)
        If txtNieusprawiedliwiona10.Text = "" Then
            NieusprawiedliwionaMiesiąc10 = 0
        Else
            Integer.TryParse(txtNieusprawiedliwiona10.Text, NieusprawiedliwionaMiesiąc10)
        End If
        ' Division with / gives a Double, so an odd schedule keeps its half day: with 21
        ' scheduled, 8 worked plus 2 unjustified gives 10, below 10.5, and unchecks the month,
        ' while 9 plus 2 gives 11 and checks it.
        If PrzepracowałMiesiąc10 + NieusprawiedliwionaMiesiąc10 < (MiałPrzepracowaćMiesiąc10 / 2) Then
            ' Unchecking leaves Enabled as it was; only the checked branch touches it.
            chbMiesiąc10.Checked = False
        Else
            chbMiesiąc10.Checked = True
            ' Enabled is forced on here, so the checkbox is usable whenever the threshold is met,
            ' whatever its Enabled state was before.
            chbMiesiąc10.Enabled = True
        End If

        Dim AktualnaSuma10, Chorobowe, Macierzynskie, Opiekuncze, Nieplatne, Nieusprawiedliwione, Grafik As Integer
        ' Reparsed so the total uses the box as it stands after the reset and any nested handler
        ' calls above; an empty box again gives 0.
        Integer.TryParse(txtPrzepracowałMiesiąc10.Text, PrzepracowałMiesiąc10)
        Integer.TryParse(txtChoroba10.Text, Chorobowe)
        Integer.TryParse(txtMacierzyński10.Text, Macierzynskie)
        Integer.TryParse(txtOpieka10.Text, Opiekuncze)
        Integer.TryParse(txtBezpłatny10.Text, Nieplatne)
        Integer.TryParse(txtNieusprawiedliwiona10.Text, Nieusprawiedliwione)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc10.Text, Grafik)
        ' Example: 21 scheduled, 15 worked and 6 sick sums to 21 and clears the highlight; 15
        ' worked and 5 sick sums to 20 and marks the month red if it is checked.
        AktualnaSuma10 = PrzepracowałMiesiąc10 + Chorobowe + Macierzynskie + Opiekuncze + Nieplatne + Nieusprawiedliwione

        Dim ColorRed As System.Drawing.Color = Color.Red, ColorBlack As System.Drawing.Color = Color.Black

        ' The label is shared by every month. Its TextChanged handler puts a cleared message back
        ' while another month is still red.
        If AktualnaSuma10 = Grafik OrElse chbMiesiąc10.Checked = False Then
            txtPrzepracowałMiesiąc10.ForeColor = ColorBlack
            txtMacierzyński10.ForeColor = ColorBlack
            txtChoroba10.ForeColor = ColorBlack
            txtOpieka10.ForeColor = ColorBlack
            txtBezpłatny10.ForeColor = ColorBlack
            txtNieusprawiedliwiona10.ForeColor = ColorBlack
            lblKomunikatIlośćDni.Text = ""
        Else
            ' A mismatch is marked only for a month that counts. An unchecked month is shown in
            ' black by the branch above.
            If chbMiesiąc10.Checked = True Then
                txtPrzepracowałMiesiąc10.ForeColor = ColorRed
                txtMacierzyński10.ForeColor = ColorRed
                txtChoroba10.ForeColor = ColorRed
                txtOpieka10.ForeColor = ColorRed
                txtBezpłatny10.ForeColor = ColorRed
                txtNieusprawiedliwiona10.ForeColor = ColorRed
                ' The label holds one message for all months, so the month edited last decides
                ' what it shows.
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Turns an empty box into 0 when focus leaves; setting the text raises TextChanged once more,
    ''' which recolours with "0" and, for worked days, resets the absence boxes again.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc10_Leave(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc10.Leave
        If txtPrzepracowałMiesiąc10.Text = "" Then
            txtPrzepracowałMiesiąc10.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Sickness days only feed the sum check. Unlike the worked-days handler, this one neither
    ''' resets other boxes nor recomputes the checkbox, so the checkbox keeps whatever state the
    ''' worked, unjustified or scheduled handlers last gave it.
    ''' </summary>
    Private Sub txtChoroba10_TextChanged(sender As Object, e As EventArgs) Handles txtChoroba10.TextChanged
        If txtChoroba10.Text = "" Then
            'Ok
        ElseIf Not JestLiczbąDni(txtChoroba10.Text) Then
            ' Clearing the text re-enters this handler with an empty box, which then counts as 0
            ' in the sum.
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtChoroba10.Text = ""
        Else
            'Ok
        End If

        Dim AktualnaSuma10, Chorobowe, Macierzynskie, Opiekuncze, Nieplatne, Nieusprawiedliwione, Grafik, PrzepracowałMiesiąc As Integer
        ' Every box is parsed fresh from its text rather than from stored state, so the result
        ' depends only on what the six boxes and the scheduled box show right now.
        Integer.TryParse(txtPrzepracowałMiesiąc10.Text, PrzepracowałMiesiąc)
        Integer.TryParse(txtChoroba10.Text, Chorobowe)
        Integer.TryParse(txtMacierzyński10.Text, Macierzynskie)
        Integer.TryParse(txtOpieka10.Text, Opiekuncze)
        Integer.TryParse(txtBezpłatny10.Text, Nieplatne)
        Integer.TryParse(txtNieusprawiedliwiona10.Text, Nieusprawiedliwione)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc10.Text, Grafik)
        AktualnaSuma10 = PrzepracowałMiesiąc + Chorobowe + Macierzynskie + Opiekuncze + Nieplatne + Nieusprawiedliwione

        Dim ColorRed As System.Drawing.Color = Color.Red, ColorBlack As System.Drawing.Color = Color.Black

        ' This test has no unchecked case, so a mismatch in an unchecked month falls into the Else
        ' branch and changes nothing: the colours and the label keep whatever the last handler
        ' left.
        If AktualnaSuma10 = Grafik Then
            txtPrzepracowałMiesiąc10.ForeColor = ColorBlack
            txtMacierzyński10.ForeColor = ColorBlack
            txtChoroba10.ForeColor = ColorBlack
            txtOpieka10.ForeColor = ColorBlack
            txtBezpłatny10.ForeColor = ColorBlack
            txtNieusprawiedliwiona10.ForeColor = ColorBlack
            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc10.Checked = True Then
                txtPrzepracowałMiesiąc10.ForeColor = ColorRed
                txtMacierzyński10.ForeColor = ColorRed
                txtChoroba10.ForeColor = ColorRed
                txtOpieka10.ForeColor = ColorRed
                txtBezpłatny10.ForeColor = ColorRed
                txtNieusprawiedliwiona10.ForeColor = ColorRed
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps the sickness box from staying blank once focus leaves; the new "0" raises TextChanged
    ''' and recolours the month.
    ''' </summary>
    Private Sub txtChoroba10_Leave(sender As Object, e As EventArgs) Handles txtChoroba10.Leave
        If txtChoroba10.Text = "" Then
            txtChoroba10.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Unjustified days count toward the half-schedule threshold, so this handler recomputes the
    ''' checkbox like the worked-days handler, but it does not reset any other box.
    ''' </summary>
    Private Sub txtNieusprawiedliwiona10_TextChanged(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona10.TextChanged
        If txtNieusprawiedliwiona10.Text = "" Then
            'Ok
        ElseIf Not JestLiczbąDni(txtNieusprawiedliwiona10.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            ' The cleared box re-enters this handler and is treated as 0 unjustified days in both
            ' the threshold and the sum.
            txtNieusprawiedliwiona10.Text = ""
        Else
            'Ok
        End If

        Dim PrzepracowałMiesiąc10, NieusprawiedliwionaMiesiąc10, MiałPrzepracowaćMiesiąc10 As Integer
        If txtPrzepracowałMiesiąc10.Text = "" Then
            PrzepracowałMiesiąc10 = 0
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc10.Text, PrzepracowałMiesiąc10)
        End If
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc10.Text, MiałPrzepracowaćMiesiąc10)
        If txtNieusprawiedliwiona10.Text = "" Then
            NieusprawiedliwionaMiesiąc10 = 0
        Else
            Integer.TryParse(txtNieusprawiedliwiona10.Text, NieusprawiedliwionaMiesiąc10)
        End If
        ' Example: 20 scheduled, 7 worked and 3 unjustified gives 10, which is not below 10, so
        ' the month is checked; with 2 unjustified it gives 9 and the month is unchecked.
        If PrzepracowałMiesiąc10 + NieusprawiedliwionaMiesiąc10 < (MiałPrzepracowaćMiesiąc10 / 2) Then
            chbMiesiąc10.Checked = False
        Else
            chbMiesiąc10.Checked = True
            chbMiesiąc10.Enabled = True
        End If

        Dim AktualnaSuma10, Chorobowe, Macierzynskie, Opiekuncze, Nieplatne, Nieusprawiedliwione, Grafik, PrzepracowałMiesiąc As Integer
        Integer.TryParse(txtPrzepracowałMiesiąc10.Text, PrzepracowałMiesiąc)
        Integer.TryParse(txtChoroba10.Text, Chorobowe)
        Integer.TryParse(txtMacierzyński10.Text, Macierzynskie)
        Integer.TryParse(txtOpieka10.Text, Opiekuncze)
        Integer.TryParse(txtBezpłatny10.Text, Nieplatne)
        Integer.TryParse(txtNieusprawiedliwiona10.Text, Nieusprawiedliwione)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc10.Text, Grafik)
        AktualnaSuma10 = PrzepracowałMiesiąc + Chorobowe + Macierzynskie + Opiekuncze + Nieplatne + Nieusprawiedliwione

        Dim ColorRed As System.Drawing.Color = Color.Red, ColorBlack As System.Drawing.Color = Color.Black

        ' The checkbox was just recomputed above, so the red branch sees the state this edit
        ' produced.
        If AktualnaSuma10 = Grafik Then
            txtPrzepracowałMiesiąc10.ForeColor = ColorBlack
            txtMacierzyński10.ForeColor = ColorBlack
            txtChoroba10.ForeColor = ColorBlack
            txtOpieka10.ForeColor = ColorBlack
            txtBezpłatny10.ForeColor = ColorBlack
            txtNieusprawiedliwiona10.ForeColor = ColorBlack
            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc10.Checked = True Then
                txtPrzepracowałMiesiąc10.ForeColor = ColorRed
                txtMacierzyński10.ForeColor = ColorRed
                txtChoroba10.ForeColor = ColorRed
                txtOpieka10.ForeColor = ColorRed
                txtBezpłatny10.ForeColor = ColorRed
                txtNieusprawiedliwiona10.ForeColor = ColorRed
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same blank-to-0 step as the other Leave handlers, applied to unjustified days.
    ''' </summary>
    Private Sub txtNieusprawiedliwiona10_Leave(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona10.Leave
        If txtNieusprawiedliwiona10.Text = "" Then
            txtNieusprawiedliwiona10.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Maternity days feed only the sum check; the checkbox is left as it is, because the threshold
    ''' uses only worked and unjustified days.
    ''' </summary>
    Private Sub txtMacierzyński10_TextChanged(sender As Object, e As EventArgs) Handles txtMacierzyński10.TextChanged
        If txtMacierzyński10.Text = "" Then
            'Ok
        ElseIf Not JestLiczbąDni(txtMacierzyński10.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            ' The cleared box re-enters this handler and counts as 0 maternity days.
            txtMacierzyński10.Text = ""
        Else
            'Ok
        End If

        Dim AktualnaSuma10, Chorobowe, Macierzynskie, Opiekuncze, Nieplatne, Nieusprawiedliwione, Grafik, PrzepracowałMiesiąc As Integer
        Integer.TryParse(txtPrzepracowałMiesiąc10.Text, PrzepracowałMiesiąc)
        Integer.TryParse(txtChoroba10.Text, Chorobowe)
        Integer.TryParse(txtMacierzyński10.Text, Macierzynskie)
        Integer.TryParse(txtOpieka10.Text, Opiekuncze)
        Integer.TryParse(txtBezpłatny10.Text, Nieplatne)
        Integer.TryParse(txtNieusprawiedliwiona10.Text, Nieusprawiedliwione)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc10.Text, Grafik)
        AktualnaSuma10 = PrzepracowałMiesiąc + Chorobowe + Macierzynskie + Opiekuncze + Nieplatne + Nieusprawiedliwione

        Dim ColorRed As System.Drawing.Color = Color.Red, ColorBlack As System.Drawing.Color = Color.Black

        ' As in the sickness handler, a mismatch in an unchecked month leaves colours and the
        ' label unchanged.
        If AktualnaSuma10 = Grafik Then
            txtPrzepracowałMiesiąc10.ForeColor = ColorBlack
            txtMacierzyński10.ForeColor = ColorBlack
            txtChoroba10.ForeColor = ColorBlack
            txtOpieka10.ForeColor = ColorBlack
            txtBezpłatny10.ForeColor = ColorBlack
            txtNieusprawiedliwiona10.ForeColor = ColorBlack
            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc10.Checked = True Then
                txtPrzepracowałMiesiąc10.ForeColor = ColorRed
                txtMacierzyński10.ForeColor = ColorRed
                txtChoroba10.ForeColor = ColorRed
                txtOpieka10.ForeColor = ColorRed
                txtBezpłatny10.ForeColor = ColorRed
                txtNieusprawiedliwiona10.ForeColor = ColorRed
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps the maternity box from staying blank after focus leaves.
    ''' </summary>
    Private Sub txtMacierzyński10_Leave(sender As Object, e As EventArgs) Handles txtMacierzyński10.Leave
        If txtMacierzyński10.Text = "" Then
            txtMacierzyński10.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Care days follow the same steps as maternity: validate, reparse all boxes, recolour, with no
    ''' checkbox change.
    ''' </summary>
    Private Sub txtOpieka10_TextChanged(sender As Object, e As EventArgs) Handles txtOpieka10.TextChanged
        If txtOpieka10.Text = "" Then
            'Ok
        ElseIf Not JestLiczbąDni(txtOpieka10.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtOpieka10.Text = ""
        Else
            'Ok
        End If

        Dim AktualnaSuma10, Chorobowe, Macierzynskie, Opiekuncze, Nieplatne, Nieusprawiedliwione, Grafik, PrzepracowałMiesiąc As Integer
        Integer.TryParse(txtPrzepracowałMiesiąc10.Text, PrzepracowałMiesiąc)
        Integer.TryParse(txtChoroba10.Text, Chorobowe)
        Integer.TryParse(txtMacierzyński10.Text, Macierzynskie)
        Integer.TryParse(txtOpieka10.Text, Opiekuncze)
        Integer.TryParse(txtBezpłatny10.Text, Nieplatne)
        Integer.TryParse(txtNieusprawiedliwiona10.Text, Nieusprawiedliwione)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc10.Text, Grafik)
        AktualnaSuma10 = PrzepracowałMiesiąc + Chorobowe + Macierzynskie + Opiekuncze + Nieplatne + Nieusprawiedliwione

        Dim ColorRed As System.Drawing.Color = Color.Red, ColorBlack As System.Drawing.Color = Color.Black

        ' A matching sum paints all six boxes black and clears the shared label, even if another
        ' month still has a mismatch.
        If AktualnaSuma10 = Grafik Then
            txtPrzepracowałMiesiąc10.ForeColor = ColorBlack
            txtMacierzyński10.ForeColor = ColorBlack
            txtChoroba10.ForeColor = ColorBlack
            txtOpieka10.ForeColor = ColorBlack
            txtBezpłatny10.ForeColor = ColorBlack
            txtNieusprawiedliwiona10.ForeColor = ColorBlack
            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc10.Checked = True Then
                txtPrzepracowałMiesiąc10.ForeColor = ColorRed
                txtMacierzyński10.ForeColor = ColorRed
                txtChoroba10.ForeColor = ColorRed
                txtOpieka10.ForeColor = ColorRed
                txtBezpłatny10.ForeColor = ColorRed
                txtNieusprawiedliwiona10.ForeColor = ColorRed
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps the care box from staying blank after focus leaves.
    ''' </summary>
    Private Sub txtOpieka10_Leave(sender As Object, e As EventArgs) Handles txtOpieka10.Leave
        If txtOpieka10.Text = "" Then
            txtOpieka10.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Unpaid days follow the same steps as maternity and care: validate, reparse, recolour, with
    ''' no checkbox change.
    ''' </summary>
    Private Sub txtBezpłatny10_TextChanged(sender As Object, e As EventArgs) Handles txtBezpłatny10.TextChanged
        If txtBezpłatny10.Text = "" Then
            'Ok
        ElseIf Not JestLiczbąDni(txtBezpłatny10.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtBezpłatny10.Text = ""
        Else
            'Ok
        End If

        Dim AktualnaSuma10, Chorobowe, Macierzynskie, Opiekuncze, Nieplatne, Nieusprawiedliwione, Grafik, PrzepracowałMiesiąc As Integer
        Integer.TryParse(txtPrzepracowałMiesiąc10.Text, PrzepracowałMiesiąc)
        Integer.TryParse(txtChoroba10.Text, Chorobowe)
        Integer.TryParse(txtMacierzyński10.Text, Macierzynskie)
        Integer.TryParse(txtOpieka10.Text, Opiekuncze)
        Integer.TryParse(txtBezpłatny10.Text, Nieplatne)
        Integer.TryParse(txtNieusprawiedliwiona10.Text, Nieusprawiedliwione)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc10.Text, Grafik)
        AktualnaSuma10 = PrzepracowałMiesiąc + Chorobowe + Macierzynskie + Opiekuncze + Nieplatne + Nieusprawiedliwione

        Dim ColorRed As System.Drawing.Color = Color.Red, ColorBlack As System.Drawing.Color = Color.Black

        ' With 10 scheduled, 6 worked and 4 unpaid the sum is 10 and the month turns black; 6 and
        ' 3 leave it red when checked.
        If AktualnaSuma10 = Grafik Then
            txtPrzepracowałMiesiąc10.ForeColor = ColorBlack
            txtMacierzyński10.ForeColor = ColorBlack
            txtChoroba10.ForeColor = ColorBlack
            txtOpieka10.ForeColor = ColorBlack
            txtBezpłatny10.ForeColor = ColorBlack
            txtNieusprawiedliwiona10.ForeColor = ColorBlack
            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc10.Checked = True Then
                txtPrzepracowałMiesiąc10.ForeColor = ColorRed
                txtMacierzyński10.ForeColor = ColorRed
                txtChoroba10.ForeColor = ColorRed
                txtOpieka10.ForeColor = ColorRed
                txtBezpłatny10.ForeColor = ColorRed
                txtNieusprawiedliwiona10.ForeColor = ColorRed
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps the unpaid box from staying blank after focus leaves.
    ''' </summary>
    Private Sub txtBezpłatny10_Leave(sender As Object, e As EventArgs) Handles txtBezpłatny10.Leave
        If txtBezpłatny10.Text = "" Then
            txtBezpłatny10.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Changing the scheduled count moves both the checkbox threshold and the target for the sum,
    ''' so both are recomputed here. The box itself is not checked with JestLiczbąDni, so text that
    ''' does not parse is treated as 0 scheduled days.
    ''' </summary>
    Private Sub txtMiałPrzepracowaćMiesiąc10_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc10.TextChanged
        ' With worked days entered, either branch resets sickness to 0. If sickness held another
        ' value, that change runs the sickness handler first, which recolours with the checkbox
        ' state from before the threshold below is recomputed.
        If txtPrzepracowałMiesiąc10.Text = "" Then
            'OK
        Else
            Dim PrzepracowałDni, MiałPrzepracowaćDni As Integer
            Integer.TryParse(txtPrzepracowałMiesiąc10.Text, PrzepracowałDni)
            Integer.TryParse(txtMiałPrzepracowaćMiesiąc10.Text, MiałPrzepracowaćDni)
            If PrzepracowałDni <= MiałPrzepracowaćDni Then
                txtChoroba10.Text = 0
            Else
                txtChoroba10.Text = "0"
            End If
        End If

        Dim PrzepracowałMiesiąc10, NieusprawiedliwionaMiesiąc10, MiałPrzepracowaćMiesiąc10 As Integer
        If txtPrzepracowałMiesiąc10.Text = "" Then
            PrzepracowałMiesiąc10 = 0
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc10.Text, PrzepracowałMiesiąc10)
        End If
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc10.Text, MiałPrzepracowaćMiesiąc10)
        If txtNieusprawiedliwiona10.Text = "" Then
            NieusprawiedliwionaMiesiąc10 = 0
        Else
            Integer.TryParse(txtNieusprawiedliwiona10.Text, NieusprawiedliwionaMiesiąc10)
        End If
        ' A scheduled count of 0 makes the threshold 0, which any non-negative total meets, so the
        ' month is checked.
        If PrzepracowałMiesiąc10 + NieusprawiedliwionaMiesiąc10 < (MiałPrzepracowaćMiesiąc10 / 2) Then
            chbMiesiąc10.Checked = False
        Else
            chbMiesiąc10.Checked = True
            chbMiesiąc10.Enabled = True
        End If

        Dim AktualnaSuma10, Chorobowe, Macierzynskie, Opiekuncze, Nieplatne, Nieusprawiedliwione, Grafik, PrzepracowałMiesiąc As Integer
        Integer.TryParse(txtPrzepracowałMiesiąc10.Text, PrzepracowałMiesiąc)
        Integer.TryParse(txtChoroba10.Text, Chorobowe)
        Integer.TryParse(txtMacierzyński10.Text, Macierzynskie)
        Integer.TryParse(txtOpieka10.Text, Opiekuncze)
        Integer.TryParse(txtBezpłatny10.Text, Nieplatne)
        Integer.TryParse(txtNieusprawiedliwiona10.Text, Nieusprawiedliwione)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc10.Text, Grafik)
        AktualnaSuma10 = PrzepracowałMiesiąc + Chorobowe + Macierzynskie + Opiekuncze + Nieplatne + Nieusprawiedliwione

        Dim ColorRed As System.Drawing.Color = Color.Red, ColorBlack As System.Drawing.Color = Color.Black

        ' Recolouring runs after the checkbox update, so the red branch sees the checked state
        ' this new schedule produced.
        If AktualnaSuma10 = Grafik Then
            txtPrzepracowałMiesiąc10.ForeColor = ColorBlack
            txtMacierzyński10.ForeColor = ColorBlack
            txtChoroba10.ForeColor = ColorBlack
            txtOpieka10.ForeColor = ColorBlack
            txtBezpłatny10.ForeColor = ColorBlack
            txtNieusprawiedliwiona10.ForeColor = ColorBlack
            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc10.Checked = True Then
                txtPrzepracowałMiesiąc10.ForeColor = ColorRed
                txtMacierzyński10.ForeColor = ColorRed
                txtChoroba10.ForeColor = ColorRed
                txtOpieka10.ForeColor = ColorRed
                txtBezpłatny10.ForeColor = ColorRed
                txtNieusprawiedliwiona10.ForeColor = ColorRed
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Month 11 version of the worked-days handler: the same reset, threshold and colour steps on
    ''' the month 11 boxes and chbMiesiąc11, but with the same message label, so its result can
    ''' overwrite or clear a message left by month 10.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc11_TextChanged(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc11.TextChanged
        If txtPrzepracowałMiesiąc11.Text = "" Then
            'Ok
        ElseIf Not JestLiczbąDni(txtPrzepracowałMiesiąc11.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtPrzepracowałMiesiąc11.Text = ""
        Else
            Dim PrzepracowałMiesiąc, MiałPrzepracowaćMiesiąc As Integer
            Integer.TryParse(txtPrzepracowałMiesiąc11.Text, PrzepracowałMiesiąc)
            Integer.TryParse(txtMiałPrzepracowaćMiesiąc11.Text, MiałPrzepracowaćMiesiąc)
            ' As for month 10, both branches set all five absence boxes to 0, and each changed box
            ' raises its own handler.
            If PrzepracowałMiesiąc < MiałPrzepracowaćMiesiąc Then
                txtChoroba11.Text = 0
                txtMacierzyński11.Text = "0"
                txtBezpłatny11.Text = "0"
                txtOpieka11.Text = "0"
                txtNieusprawiedliwiona11.Text = "0"
            Else
                txtChoroba11.Text = "0"
                txtMacierzyński11.Text = "0"
                txtBezpłatny11.Text = "0"
                txtOpieka11.Text = "0"
                txtNieusprawiedliwiona11.Text = "0"
            End If
        End If

        Dim PrzepracowałMiesiąc11, NieusprawiedliwionaMiesiąc11, MiałPrzepracowaćMiesiąc11 As Integer
        If txtPrzepracowałMiesiąc11.Text = "" Then
            PrzepracowałMiesiąc11 = 0
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc11.Text, PrzepracowałMiesiąc11)
        End If
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc11.Text, MiałPrzepracowaćMiesiąc11)
        If txtNieusprawiedliwiona11.Text = "" Then
            NieusprawiedliwionaMiesiąc11 = 0
        Else
            Integer.TryParse(txtNieusprawiedliwiona11.Text, NieusprawiedliwionaMiesiąc11)
        End If
        ' Example: 22 scheduled gives a threshold of 11, so 10 worked plus 0 unjustified unchecks
        ' the month and 11 worked checks it.
        If PrzepracowałMiesiąc11 + NieusprawiedliwionaMiesiąc11 < (MiałPrzepracowaćMiesiąc11 / 2) Then
            chbMiesiąc11.Checked = False
        Else
            chbMiesiąc11.Checked = True
            chbMiesiąc11.Enabled = True
        End If

        Dim AktualnaSuma11, Chorobowe, Macierzynskie, Opiekuncze, Nieplatne, Nieusprawiedliwione, Grafik As Integer
        Integer.TryParse(txtPrzepracowałMiesiąc11.Text, PrzepracowałMiesiąc11)
        Integer.TryParse(txtChoroba11.Text, Chorobowe)
        Integer.TryParse(txtMacierzyński11.Text, Macierzynskie)
        Integer.TryParse(txtOpieka11.Text, Opiekuncze)
        Integer.TryParse(txtBezpłatny11.Text, Nieplatne)
        Integer.TryParse(txtNieusprawiedliwiona11.Text, Nieusprawiedliwione)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc11.Text, Grafik)
        AktualnaSuma11 = PrzepracowałMiesiąc11 + Chorobowe + Macierzynskie + Opiekuncze + Nieplatne + Nieusprawiedliwione

        Dim ColorRed As System.Drawing.Color = Color.Red, ColorBlack As System.Drawing.Color = Color.Black

        ' This test clears the highlight for an unchecked month even when the sum differs, which
        ' the month 11 sickness handler below does not do.
        If AktualnaSuma11 = Grafik OrElse chbMiesiąc11.Checked = False Then
            txtPrzepracowałMiesiąc11.ForeColor = ColorBlack
            txtMacierzyński11.ForeColor = ColorBlack
            txtChoroba11.ForeColor = ColorBlack
            txtOpieka11.ForeColor = ColorBlack
            txtBezpłatny11.ForeColor = ColorBlack
            txtNieusprawiedliwiona11.ForeColor = ColorBlack
            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc11.Checked = True Then
                txtPrzepracowałMiesiąc11.ForeColor = ColorRed
                txtMacierzyński11.ForeColor = ColorRed
                txtChoroba11.ForeColor = ColorRed
                txtOpieka11.ForeColor = ColorRed
                txtBezpłatny11.ForeColor = ColorRed
                txtNieusprawiedliwiona11.ForeColor = ColorRed
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Blank-to-0 on leaving month 11's worked days; the new text raises TextChanged, which resets
    ''' month 11's absences again.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc11_Leave(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc11.Leave
        If txtPrzepracowałMiesiąc11.Text = "" Then
            txtPrzepracowałMiesiąc11.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Month 11 sickness days feed only the sum check, with the same validation and recolouring as
    ''' month 10's sickness handler and no checkbox change.
    ''' </summary>
    Private Sub txtChoroba11_TextChanged(sender As Object, e As EventArgs) Handles txtChoroba11.TextChanged
        If txtChoroba11.Text = "" Then
            'Ok
        ElseIf Not JestLiczbąDni(txtChoroba11.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtChoroba11.Text = ""
        Else
            'Ok
        End If

        Dim AktualnaSuma11, Chorobowe, Macierzynskie, Opiekuncze, Nieplatne, Nieusprawiedliwione, Grafik, PrzepracowałMiesiąc As Integer
        Integer.TryParse(txtPrzepracowałMiesiąc11.Text, PrzepracowałMiesiąc)
        Integer.TryParse(txtChoroba11.Text, Chorobowe)
        Integer.TryParse(txtMacierzyński11.Text, Macierzynskie)
        Integer.TryParse(txtOpieka11.Text, Opiekuncze)
        Integer.TryParse(txtBezpłatny11.Text, Nieplatne)
        Integer.TryParse(txtNieusprawiedliwiona11.Text, Nieusprawiedliwione)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc11.Text, Grafik)
        AktualnaSuma11 = PrzepracowałMiesiąc + Chorobowe + Macierzynskie + Opiekuncze + Nieplatne + Nieusprawiedliwione

        Dim ColorRed As System.Drawing.Color = Color.Red, ColorBlack As System.Drawing.Color = Color.Black

        ' A mismatch in an unchecked month 11 reaches the Else branch and leaves colours and the
        ' label as they were.
        If AktualnaSuma11 = Grafik Then
            txtPrzepracowałMiesiąc11.ForeColor = ColorBlack
            txtMacierzyński11.ForeColor = ColorBlack
            txtChoroba11.ForeColor = ColorBlack
            txtOpieka11.ForeColor = ColorBlack
            txtBezpłatny11.ForeColor = ColorBlack
            txtNieusprawiedliwiona11.ForeColor = ColorBlack
            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc11.Checked = True Then
                txtPrzepracowałMiesiąc11.ForeColor = ColorRed
                txtMacierzyński11.ForeColor = ColorRed
                txtChoroba11.ForeColor = ColorRed
                txtOpieka11.ForeColor = ColorRed
                txtBezpłatny11.ForeColor = ColorRed
                txtNieusprawiedliwiona11.ForeColor = ColorRed
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps month 11's sickness box from staying blank once focus leaves.
    ''' </summary>
    Private Sub txtChoroba11_Leave(sender As Object, e As EventArgs) Handles txtChoroba11.Leave
        If txtChoroba11.Text = "" Then
            txtChoroba11.Text = "0"
        End If
    End Sub

End Class
