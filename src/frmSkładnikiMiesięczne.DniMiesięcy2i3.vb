' Tracks the day counts for months 2 and 3 of the form: days worked, five absence categories
' (sickness, maternity, care, unpaid, unexcused) and the days the employee was required to work.
' Each TextChanged handler checks the box it belongs to with JestLiczbąDni and blanks the box if
' the check fails. It then adds the worked and absence days and compares the sum with the required
' days. A mismatch turns that month's six boxes red and puts a message in lblKomunikatIlośćDni,
' which both months share. Some handlers also reset the absence boxes to "0" and tick or untick
' the month's checkbox. Leave handlers replace a blank with "0" and warn when sickness days are
' present.
Partial Public Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every keystroke in the month 2 sickness box. It checks the entry, then reruns the
    ''' month 2 balance check. It never changes chbMiesiąc2, so whether a mismatch is flagged
    ''' depends on the checkbox state that other handlers set.
    ''' </summary>
    Private Sub txtChoroba2_TextChanged(sender As Object, e As EventArgs) Handles txtChoroba2.TextChanged
        Dim iTempChoroba2 As Integer
        Dim iTempPrzepracowałMiesiąc2 As Integer
        Dim iTempNieusprawiedliwiona2 As Integer
        Dim iTempMacierzyński2 As Integer
        Dim iTempOpieka2 As Integer
        Dim iTempBezpłatny2 As Integer
        Dim iTempMiałPrzepracowaćMiesiąc2 As Integer
        Dim colorTemp As System.Drawing.Color

        ' An empty box skips the check, so a box the user cleared, or one blanked below, is not
        ' rejected; the sum treats it as 0.
        If txtChoroba2.Text = "" Then
        Else
            If Not JestLiczbąDni(txtChoroba2.Text) Then
                MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
                ' Setting Text raises TextChanged again. The nested call sees "" and skips the
                ' check, and runs the balance check with 0 sickness days. When the outer call
                ' resumes, it repeats the same balance check on the same values.
                txtChoroba2.Text = ""
            Else
            End If
        End If

        ' TryParse leaves 0 when it fails, so empty fields count as 0.
        Integer.TryParse(txtPrzepracowałMiesiąc2.Text, iTempPrzepracowałMiesiąc2)
        Integer.TryParse(txtChoroba2.Text, iTempChoroba2)
        Integer.TryParse(txtMacierzyński2.Text, iTempMacierzyński2)
        Integer.TryParse(txtOpieka2.Text, iTempOpieka2)
        Integer.TryParse(txtBezpłatny2.Text, iTempBezpłatny2)
        Integer.TryParse(txtNieusprawiedliwiona2.Text, iTempNieusprawiedliwiona2)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc2.Text, iTempMiałPrzepracowaćMiesiąc2)

        ' The balance rule: worked days plus the five absence categories must equal the required
        ' days exactly. Example: required 21, worked 15, sickness 4, care 2, others 0 gives 21 =
        ' 21, so the boxes turn black; with sickness 3 the sum is 20, so the mismatch branch runs.
        If iTempPrzepracowałMiesiąc2 + iTempChoroba2 + iTempMacierzyński2 + iTempOpieka2 + iTempBezpłatny2 + iTempNieusprawiedliwiona2 = iTempMiałPrzepracowaćMiesiąc2 Then
            txtPrzepracowałMiesiąc2.ForeColor = System.Drawing.Color.Black
            txtMacierzyński2.ForeColor = System.Drawing.Color.Black
            txtChoroba2.ForeColor = System.Drawing.Color.Black
            txtOpieka2.ForeColor = System.Drawing.Color.Black
            txtBezpłatny2.ForeColor = System.Drawing.Color.Black
            txtNieusprawiedliwiona2.ForeColor = System.Drawing.Color.Black
            ' This method clears the shared message whenever month 2 balances, whatever state
            ' month 3 is in.
            lblKomunikatIlośćDni.Text = ""
        Else
            ' When chbMiesiąc2 is unticked, a mismatch changes nothing here: the colours and the
            ' label keep whatever an earlier call left.
            If chbMiesiąc2.Checked = True Then
                txtPrzepracowałMiesiąc2.ForeColor = System.Drawing.Color.Red
                txtMacierzyński2.ForeColor = System.Drawing.Color.Red
                txtChoroba2.ForeColor = System.Drawing.Color.Red
                txtOpieka2.ForeColor = System.Drawing.Color.Red
                txtBezpłatny2.ForeColor = System.Drawing.Color.Red
                txtNieusprawiedliwiona2.ForeColor = System.Drawing.Color.Red
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If
    End Sub
    ''' <summary>
    ''' When focus leaves the month 2 sickness box, a blank becomes 0 and any nonzero sickness count
    ''' triggers a warning about the sickness pay base.
    ''' </summary>
    Private Sub txtChoroba2_Leave(sender As Object, e As EventArgs) Handles txtChoroba2.Leave
        ' Writing "0" raises TextChanged, so the balance check runs again with the box now
        ' explicitly zero.
        If txtChoroba2.Text = "" Then txtChoroba2.Text = "0"

        ' The string is compared with the number 0 through Visual Basic's implicit conversion. "0"
        ' shows no message; "3" shows the warning.
        If txtChoroba2.Text > 0 Then
            ' The month name in the message comes from lblMiesiąc2, so the warning names whichever
            ' month that label currently shows.
            MsgBox("Uwaga! Jeżeli przerwa między nieobecnościami spowodowanymi chorobą w różnych miesiącach jest mniejsza niż trzy miesiące kalendarzowe to podstawa wynagrodzenia chorobowego ostatniej choroby będzie taka sama jak wyliczona dla poprzedniej choroby (od tej reguły istnieją jednak wyjątki!)." & vbNewLine & "W tym wypadku za miesiąc " & lblMiesiąc2.Text & " zostały wykazane dni nieobecności spowodowane chorobą. Zastanów się, czy na pewno chcesz kontynuować dalsze wyliczenia - czy przyjąć za podstawę wynagrodzenia chorobowego w tym miesiącu taką samą podstawę jak przy poprzedniej chorobie!")
        Else
        End If
    End Sub
    ''' <summary>
    ''' Handles edits to the month 2 unexcused-absence box. Besides the entry check and the balance
    ''' check, it recomputes whether month 2 is ticked, because unexcused days count toward the
    ''' half-month threshold below.
    ''' </summary>
    Private Sub txtNieusprawiedliwiona2_TextChanged(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona2.TextChanged
        Dim iTempChoroba2 As Integer
        Dim iTempPrzepracowałMiesiąc2 As Integer
        Dim iTempNieusprawiedliwiona2 As Integer
        Dim iTempMacierzyński2 As Integer
        Dim iTempOpieka2 As Integer
        Dim iTempBezpłatny2 As Integer
        Dim iTempMiałPrzepracowaćMiesiąc2 As Integer
        Dim colorTemp As System.Drawing.Color

        If txtNieusprawiedliwiona2.Text = "" Then
        Else
            If Not JestLiczbąDni(txtNieusprawiedliwiona2.Text) Then
                MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
                ' Clearing the box raises this handler again with empty text, which reruns the
                ' threshold and balance logic with 0 unexcused days.
                txtNieusprawiedliwiona2.Text = ""
            End If
        End If

        ' A blank worked-days box is taken as 0 before the threshold test.
        If txtPrzepracowałMiesiąc2.Text = "" Then
            iTempPrzepracowałMiesiąc2 = 0
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc2.Text, iTempPrzepracowałMiesiąc2)
        End If
        ' A blank or non-numeric required-days box yields 0, which makes the threshold 0, so the
        ' month is always ticked.
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc2.Text, iTempMiałPrzepracowaćMiesiąc2)
        If txtNieusprawiedliwiona2.Text = "" Then
            iTempNieusprawiedliwiona2 = 0
        Else
            Integer.TryParse(txtNieusprawiedliwiona2.Text, iTempNieusprawiedliwiona2)
        End If

        ' The "/" operator does floating-point division, so an odd required count gives a half
        ' day. Example: required 21 gives a threshold of 10.5. Worked 10 plus unexcused 0 = 10 <
        ' 10.5, so the month is unticked. Worked 11 reaches the threshold, so it is ticked.
        If iTempPrzepracowałMiesiąc2 + iTempNieusprawiedliwiona2 < iTempMiałPrzepracowaćMiesiąc2 / 2 Then
            ' Only Checked is cleared here; the Enabled state is left as it was.
            chbMiesiąc2.Checked = False
        Else
            chbMiesiąc2.Checked = True
            ' Ticking the month also enables the checkbox, so a month ticked here can be changed
            ' by the user.
            chbMiesiąc2.Enabled = True
        End If

        ' All seven boxes are read again after the checkbox update, so the balance check uses the
        ' current text of every field, including the one just blanked by a failed check.
        Integer.TryParse(txtPrzepracowałMiesiąc2.Text, iTempPrzepracowałMiesiąc2)
        Integer.TryParse(txtChoroba2.Text, iTempChoroba2)
        Integer.TryParse(txtMacierzyński2.Text, iTempMacierzyński2)
        Integer.TryParse(txtOpieka2.Text, iTempOpieka2)
        Integer.TryParse(txtBezpłatny2.Text, iTempBezpłatny2)
        Integer.TryParse(txtNieusprawiedliwiona2.Text, iTempNieusprawiedliwiona2)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc2.Text, iTempMiałPrzepracowaćMiesiąc2)

        If iTempPrzepracowałMiesiąc2 + iTempChoroba2 + iTempMacierzyński2 + iTempOpieka2 + iTempBezpłatny2 + iTempNieusprawiedliwiona2 = iTempMiałPrzepracowaćMiesiąc2 Then
            txtPrzepracowałMiesiąc2.ForeColor = System.Drawing.Color.Black
            txtMacierzyński2.ForeColor = System.Drawing.Color.Black
            txtChoroba2.ForeColor = System.Drawing.Color.Black
            txtOpieka2.ForeColor = System.Drawing.Color.Black
            txtBezpłatny2.ForeColor = System.Drawing.Color.Black
            txtNieusprawiedliwiona2.ForeColor = System.Drawing.Color.Black
            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc2.Checked = True Then
                txtPrzepracowałMiesiąc2.ForeColor = System.Drawing.Color.Red
                txtMacierzyński2.ForeColor = System.Drawing.Color.Red
                txtChoroba2.ForeColor = System.Drawing.Color.Red
                txtOpieka2.ForeColor = System.Drawing.Color.Red
                txtBezpłatny2.ForeColor = System.Drawing.Color.Red
                txtNieusprawiedliwiona2.ForeColor = System.Drawing.Color.Red
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Normalises an abandoned blank unexcused box to "0". That raises TextChanged, which reruns
    ''' the threshold and balance logic.
    ''' </summary>
    Private Sub txtNieusprawiedliwiona2_Leave(sender As Object, e As EventArgs) Handles txtNieusprawiedliwiona2.Leave
        If txtNieusprawiedliwiona2.Text = "" Then txtNieusprawiedliwiona2.Text = "0"
    End Sub
    ''' <summary>
    ''' Handles edits to the month 2 maternity box: the entry check, then the month 2 balance check.
    ''' It does not touch the checkbox.
    ''' </summary>
    Private Sub txtMacierzyński2_TextChanged(sender As Object, e As EventArgs) Handles txtMacierzyński2.TextChanged
        Dim iTempChoroba2 As Integer
        Dim iTempPrzepracowałMiesiąc2 As Integer
        Dim iTempNieusprawiedliwiona2 As Integer
        Dim iTempMacierzyński2 As Integer
        Dim iTempOpieka2 As Integer
        Dim iTempBezpłatny2 As Integer
        Dim iTempMiałPrzepracowaćMiesiąc2 As Integer
        Dim colorTemp As System.Drawing.Color

        If txtMacierzyński2.Text = "" Then
        Else
            If Not JestLiczbąDni(txtMacierzyński2.Text) Then
                MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
                ' Blanking the box re-enters this handler with empty text; that pass and the
                ' resumed outer pass both run the balance check with 0 maternity days.
                txtMacierzyński2.Text = ""
            End If
        End If

        Integer.TryParse(txtPrzepracowałMiesiąc2.Text, iTempPrzepracowałMiesiąc2)
        Integer.TryParse(txtChoroba2.Text, iTempChoroba2)
        Integer.TryParse(txtMacierzyński2.Text, iTempMacierzyński2)
        Integer.TryParse(txtOpieka2.Text, iTempOpieka2)
        Integer.TryParse(txtBezpłatny2.Text, iTempBezpłatny2)
        Integer.TryParse(txtNieusprawiedliwiona2.Text, iTempNieusprawiedliwiona2)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc2.Text, iTempMiałPrzepracowaćMiesiąc2)

        ' Maternity days count toward the exact sum but not toward the half-month threshold used
        ' for the checkbox.
        If iTempPrzepracowałMiesiąc2 + iTempChoroba2 + iTempMacierzyński2 + iTempOpieka2 + iTempBezpłatny2 + iTempNieusprawiedliwiona2 = iTempMiałPrzepracowaćMiesiąc2 Then
            txtPrzepracowałMiesiąc2.ForeColor = System.Drawing.Color.Black
            txtMacierzyński2.ForeColor = System.Drawing.Color.Black
            txtChoroba2.ForeColor = System.Drawing.Color.Black
            txtOpieka2.ForeColor = System.Drawing.Color.Black
            txtBezpłatny2.ForeColor = System.Drawing.Color.Black
            txtNieusprawiedliwiona2.ForeColor = System.Drawing.Color.Black
            lblKomunikatIlośćDni.Text = ""
        Else
            ' When chbMiesiąc2 is unticked, a mismatch leaves the colours and the shared label as
            ' they were.
            If chbMiesiąc2.Checked = True Then
                txtPrzepracowałMiesiąc2.ForeColor = System.Drawing.Color.Red
                txtMacierzyński2.ForeColor = System.Drawing.Color.Red
                txtChoroba2.ForeColor = System.Drawing.Color.Red
                txtOpieka2.ForeColor = System.Drawing.Color.Red
                txtBezpłatny2.ForeColor = System.Drawing.Color.Red
                txtNieusprawiedliwiona2.ForeColor = System.Drawing.Color.Red
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Replaces a blank maternity box with "0" on leaving. The resulting TextChanged reruns the
    ''' balance check.
    ''' </summary>
    Private Sub txtMacierzyński2_Leave(sender As Object, e As EventArgs) Handles txtMacierzyński2.Leave
        If txtMacierzyński2.Text = "" Then txtMacierzyński2.Text = "0"
    End Sub
    ''' <summary>
    ''' Handles edits to the month 2 care box: the entry check, then the month 2 balance check. It
    ''' does not touch the checkbox.
    ''' </summary>
    Private Sub txtOpieka2_TextChanged(sender As Object, e As EventArgs) Handles txtOpieka2.TextChanged
        Dim iTempChoroba2 As Integer
        Dim iTempPrzepracowałMiesiąc2 As Integer
        Dim iTempNieusprawiedliwiona2 As Integer
        Dim iTempMacierzyński2 As Integer
        Dim iTempOpieka2 As Integer
        Dim iTempBezpłatny2 As Integer
        Dim iTempMiałPrzepracowaćMiesiąc2 As Integer
        Dim colorTemp As System.Drawing.Color

        If txtOpieka2.Text = "" Then
        Else
            If Not JestLiczbąDni(txtOpieka2.Text) Then
                MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
                ' Blanking the box re-raises this handler, so the balance check runs once with the
                ' empty value and again when the outer call resumes.
                txtOpieka2.Text = ""
            End If
        End If

        Integer.TryParse(txtPrzepracowałMiesiąc2.Text, iTempPrzepracowałMiesiąc2)
        Integer.TryParse(txtChoroba2.Text, iTempChoroba2)
        Integer.TryParse(txtMacierzyński2.Text, iTempMacierzyński2)
        Integer.TryParse(txtOpieka2.Text, iTempOpieka2)
        Integer.TryParse(txtBezpłatny2.Text, iTempBezpłatny2)
        Integer.TryParse(txtNieusprawiedliwiona2.Text, iTempNieusprawiedliwiona2)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc2.Text, iTempMiałPrzepracowaćMiesiąc2)

        ' Care days count only toward the exact sum. The half-month threshold for the checkbox
        ' ignores them.
        If iTempPrzepracowałMiesiąc2 + iTempChoroba2 + iTempMacierzyński2 + iTempOpieka2 + iTempBezpłatny2 + iTempNieusprawiedliwiona2 = iTempMiałPrzepracowaćMiesiąc2 Then
            txtPrzepracowałMiesiąc2.ForeColor = System.Drawing.Color.Black
            txtMacierzyński2.ForeColor = System.Drawing.Color.Black
            txtChoroba2.ForeColor = System.Drawing.Color.Black
            txtOpieka2.ForeColor = System.Drawing.Color.Black
            txtBezpłatny2.ForeColor = System.Drawing.Color.Black
            txtNieusprawiedliwiona2.ForeColor = System.Drawing.Color.Black
            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc2.Checked = True Then
                txtPrzepracowałMiesiąc2.ForeColor = System.Drawing.Color.Red
                txtMacierzyński2.ForeColor = System.Drawing.Color.Red
                txtChoroba2.ForeColor = System.Drawing.Color.Red
                txtOpieka2.ForeColor = System.Drawing.Color.Red
                txtBezpłatny2.ForeColor = System.Drawing.Color.Red
                txtNieusprawiedliwiona2.ForeColor = System.Drawing.Color.Red
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If
    End Sub
    ''' <summary>
    ''' On leaving, a blank care box becomes "0", which reruns the balance check through
    ''' TextChanged.
    ''' </summary>
    Private Sub txtOpieka2_Leave(sender As Object, e As EventArgs) Handles txtOpieka2.Leave
        If txtOpieka2.Text = "" Then txtOpieka2.Text = "0"
    End Sub
    ''' <summary>
    ''' Handles edits to the month 2 unpaid-leave box: the entry check, then the month 2 balance
    ''' check. It does not touch the checkbox.
    ''' </summary>
    Private Sub txtBezpłatny2_TextChanged(sender As Object, e As EventArgs) Handles txtBezpłatny2.TextChanged
        Dim iTempChoroba2 As Integer
        Dim iTempPrzepracowałMiesiąc2 As Integer
        Dim iTempNieusprawiedliwiona2 As Integer
        Dim iTempMacierzyński2 As Integer
        Dim iTempOpieka2 As Integer
        Dim iTempBezpłatny2 As Integer
        Dim iTempMiałPrzepracowaćMiesiąc2 As Integer
        Dim colorTemp As System.Drawing.Color

        If txtBezpłatny2.Text = "" Then
        Else
            If Not JestLiczbąDni(txtBezpłatny2.Text) Then
                MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
                ' Blanking the box re-raises this handler; empty text counts as 0 unpaid days in
                ' both passes.
                txtBezpłatny2.Text = ""
            End If
        End If

        Integer.TryParse(txtPrzepracowałMiesiąc2.Text, iTempPrzepracowałMiesiąc2)
        Integer.TryParse(txtChoroba2.Text, iTempChoroba2)
        Integer.TryParse(txtMacierzyński2.Text, iTempMacierzyński2)
        Integer.TryParse(txtOpieka2.Text, iTempOpieka2)
        Integer.TryParse(txtBezpłatny2.Text, iTempBezpłatny2)
        Integer.TryParse(txtNieusprawiedliwiona2.Text, iTempNieusprawiedliwiona2)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc2.Text, iTempMiałPrzepracowaćMiesiąc2)

        ' Unpaid days enter the exact sum but not the half-month threshold.
        If iTempPrzepracowałMiesiąc2 + iTempChoroba2 + iTempMacierzyński2 + iTempOpieka2 + iTempBezpłatny2 + iTempNieusprawiedliwiona2 = iTempMiałPrzepracowaćMiesiąc2 Then
            txtPrzepracowałMiesiąc2.ForeColor = System.Drawing.Color.Black
            txtMacierzyński2.ForeColor = System.Drawing.Color.Black
            txtChoroba2.ForeColor = System.Drawing.Color.Black
            txtOpieka2.ForeColor = System.Drawing.Color.Black
            txtBezpłatny2.ForeColor = System.Drawing.Color.Black
            txtNieusprawiedliwiona2.ForeColor = System.Drawing.Color.Black
            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc2.Checked = True Then
                txtPrzepracowałMiesiąc2.ForeColor = System.Drawing.Color.Red
                txtMacierzyński2.ForeColor = System.Drawing.Color.Red
                txtChoroba2.ForeColor = System.Drawing.Color.Red
                txtOpieka2.ForeColor = System.Drawing.Color.Red
                txtBezpłatny2.ForeColor = System.Drawing.Color.Red
                txtNieusprawiedliwiona2.ForeColor = System.Drawing.Color.Red
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If
    End Sub
    ''' <summary>
    ''' On leaving, a blank unpaid box becomes "0", which reruns the balance check through
    ''' TextChanged.
    ''' </summary>
    Private Sub txtBezpłatny2_Leave(sender As Object, e As EventArgs) Handles txtBezpłatny2.Leave
        If txtBezpłatny2.Text = "" Then txtBezpłatny2.Text = "0"
    End Sub
    ''' <summary>
    ''' Runs when the month 2 required-days count changes. It resets sickness days, recomputes the
    ''' half-month tick and reruns the balance check. It does not call JestLiczbąDni on this box, so
    ''' non-numeric text is simply treated as 0 by TryParse.
    ''' </summary>
    Private Sub txtMiałPrzepracowaćMiesiąc2_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćMiesiąc2.TextChanged
        Dim iTempChoroba2 As Integer
        Dim iTempPrzepracowałMiesiąc2 As Integer
        Dim iTempNieusprawiedliwiona2 As Integer
        Dim iTempMacierzyński2 As Integer
        Dim iTempOpieka2 As Integer
        Dim iTempBezpłatny2 As Integer
        Dim iTempMiałPrzepracowaćMiesiąc2 As Integer
        Dim colorTemp As System.Drawing.Color

        ' Sickness days are reset only when the worked-days box has text. With worked days blank,
        ' the sickness box is left as it is.
        If txtPrzepracowałMiesiąc2.Text = "" Then
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc2.Text, iTempPrzepracowałMiesiąc2)
            Integer.TryParse(txtMiałPrzepracowaćMiesiąc2.Text, iTempMiałPrzepracowaćMiesiąc2)

            If iTempPrzepracowałMiesiąc2 <= iTempMiałPrzepracowaćMiesiąc2 Then
                ' Setting the sickness text can run txtChoroba2_TextChanged in the middle of this
                ' handler, so a balance check runs before the threshold below is recomputed.
                txtChoroba2.Text = 0
            Else
                txtChoroba2.Text = "0"
            End If
        End If

        If txtPrzepracowałMiesiąc2.Text = "" Then
            iTempPrzepracowałMiesiąc2 = 0
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc2.Text, iTempPrzepracowałMiesiąc2)
        End If
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc2.Text, iTempMiałPrzepracowaćMiesiąc2)
        If txtNieusprawiedliwiona2.Text = "" Then
            iTempNieusprawiedliwiona2 = 0
        Else
            Integer.TryParse(txtNieusprawiedliwiona2.Text, iTempNieusprawiedliwiona2)
        End If

        ' The same half-month threshold as the unexcused handler, now driven by the new required
        ' count. Example: required 20 gives 10. Worked 9 plus unexcused 1 = 10, which is not below
        ' 10, so the month is ticked.
        If iTempPrzepracowałMiesiąc2 + iTempNieusprawiedliwiona2 < iTempMiałPrzepracowaćMiesiąc2 / 2 Then
            chbMiesiąc2.Checked = False
        Else
            chbMiesiąc2.Checked = True
            chbMiesiąc2.Enabled = True
        End If

        Integer.TryParse(txtPrzepracowałMiesiąc2.Text, iTempPrzepracowałMiesiąc2)
        Integer.TryParse(txtChoroba2.Text, iTempChoroba2)
        Integer.TryParse(txtMacierzyński2.Text, iTempMacierzyński2)
        Integer.TryParse(txtOpieka2.Text, iTempOpieka2)
        Integer.TryParse(txtBezpłatny2.Text, iTempBezpłatny2)
        Integer.TryParse(txtNieusprawiedliwiona2.Text, iTempNieusprawiedliwiona2)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc2.Text, iTempMiałPrzepracowaćMiesiąc2)

        ' An exact match clears the red state even when the month is unticked. A mismatch is
        ' flagged only for a ticked month.
        If iTempPrzepracowałMiesiąc2 + iTempChoroba2 + iTempMacierzyński2 + iTempOpieka2 + iTempBezpłatny2 + iTempNieusprawiedliwiona2 = iTempMiałPrzepracowaćMiesiąc2 Then
            txtPrzepracowałMiesiąc2.ForeColor = System.Drawing.Color.Black
            txtMacierzyński2.ForeColor = System.Drawing.Color.Black
            txtChoroba2.ForeColor = System.Drawing.Color.Black
            txtOpieka2.ForeColor = System.Drawing.Color.Black
            txtBezpłatny2.ForeColor = System.Drawing.Color.Black
            txtNieusprawiedliwiona2.ForeColor = System.Drawing.Color.Black
            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc2.Checked = True Then
                txtPrzepracowałMiesiąc2.ForeColor = System.Drawing.Color.Red
                txtMacierzyński2.ForeColor = System.Drawing.Color.Red
                txtChoroba2.ForeColor = System.Drawing.Color.Red
                txtOpieka2.ForeColor = System.Drawing.Color.Red
                txtBezpłatny2.ForeColor = System.Drawing.Color.Red
                txtNieusprawiedliwiona2.ForeColor = System.Drawing.Color.Red
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles edits to the month 3 worked-days box. When the entry passes JestLiczbąDni, all five
    ''' month 3 absence boxes are reset to "0". The half-month tick is then recomputed and the
    ''' balance check runs. Unlike the other balance checks, this one also clears the red state when
    ''' month 3 is unticked.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc3_TextChanged(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc3.TextChanged
        Dim iTempChoroba3 As Integer
        Dim iTempPrzepracowałMiesiąc3 As Integer
        Dim iTempNieusprawiedliwiona3 As Integer
        Dim iTempMacierzyński3 As Integer
        Dim iTempOpieka3 As Integer
        Dim iTempBezpłatny3 As Integer
        Dim iTempMiałPrzepracowaćMiesiąc3 As Integer
        Dim colorTemp As System.Drawing.Color

        If txtPrzepracowałMiesiąc3.Text = "" Then
        Else
            If Not JestLiczbąDni(txtPrzepracowałMiesiąc3.Text) Then
                MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
                ' Blanking the box re-enters this handler with empty text, which skips the reset
                ' block and runs the threshold and balance logic with 0 worked days.
                txtPrzepracowałMiesiąc3.Text = ""
            Else
                ' A value is parsed here only for the comparison below, and both of its branches
                ' do the same thing.
                Integer.TryParse(txtPrzepracowałMiesiąc3.Text, iTempPrzepracowałMiesiąc3)
                Integer.TryParse(txtMiałPrzepracowaćMiesiąc3.Text, iTempMiałPrzepracowaćMiesiąc3)

                ' Both branches set every absence box to "0", so any accepted worked-days entry
                ' discards the month 3 absences typed earlier.
                If iTempPrzepracowałMiesiąc3 < iTempMiałPrzepracowaćMiesiąc3 Then
                    ' Assigning the integer 0 gives the text "0". This change runs
                    ' txtChoroba3_TextChanged immediately, and that handler checks the balance
                    ' while the other four boxes may still hold their old values.
                    txtChoroba3.Text = 0
                    ' Each of the following assignments also raises that box's TextChanged event,
                    ' in the order written here.
                    txtMacierzyński3.Text = "0"
                    txtBezpłatny3.Text = "0"
                    txtOpieka3.Text = "0"
                    txtNieusprawiedliwiona3.Text = "0"
                Else
                    txtChoroba3.Text = "0"
                    txtMacierzyński3.Text = "0"
                    txtBezpłatny3.Text = "0"
                    txtOpieka3.Text = "0"
                    txtNieusprawiedliwiona3.Text = "0"
                End If
            End If
        End If

        ' The worked count is re-read after the reset, and a blank box is taken as 0.
        If txtPrzepracowałMiesiąc3.Text = "" Then
            iTempPrzepracowałMiesiąc3 = 0
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc3.Text, iTempPrzepracowałMiesiąc3)
        End If
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc3.Text, iTempMiałPrzepracowaćMiesiąc3)
        If txtNieusprawiedliwiona3.Text = "" Then
            iTempNieusprawiedliwiona3 = 0
        Else
            Integer.TryParse(txtNieusprawiedliwiona3.Text, iTempNieusprawiedliwiona3)
        End If

        ' Example: required 22 gives a threshold of 11. Worked 10 plus unexcused 0 is below 11, so
        ' month 3 is unticked; worked 11 ticks it and enables the checkbox.
        If iTempPrzepracowałMiesiąc3 + iTempNieusprawiedliwiona3 < iTempMiałPrzepracowaćMiesiąc3 / 2 Then
            chbMiesiąc3.Checked = False
        Else
            chbMiesiąc3.Checked = True
            chbMiesiąc3.Enabled = True
        End If

        ' Values are read fresh after the absence reset, so the sum normally consists of the
        ' worked days alone.
        Integer.TryParse(txtPrzepracowałMiesiąc3.Text, iTempPrzepracowałMiesiąc3)
        Integer.TryParse(txtChoroba3.Text, iTempChoroba3)
        Integer.TryParse(txtMacierzyński3.Text, iTempMacierzyński3)
        Integer.TryParse(txtOpieka3.Text, iTempOpieka3)
        Integer.TryParse(txtBezpłatny3.Text, iTempBezpłatny3)
        Integer.TryParse(txtNieusprawiedliwiona3.Text, iTempNieusprawiedliwiona3)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc3.Text, iTempMiałPrzepracowaćMiesiąc3)

        If iTempPrzepracowałMiesiąc3 + iTempChoroba3 + iTempMacierzyński3 + iTempOpieka3 + iTempBezpłatny3 + iTempNieusprawiedliwiona3 = iTempMiałPrzepracowaćMiesiąc3 OrElse chbMiesiąc3.Checked = False Then
            txtPrzepracowałMiesiąc3.ForeColor = System.Drawing.Color.Black
            txtMacierzyński3.ForeColor = System.Drawing.Color.Black
            txtChoroba3.ForeColor = System.Drawing.Color.Black
            txtOpieka3.ForeColor = System.Drawing.Color.Black
            txtBezpłatny3.ForeColor = System.Drawing.Color.Black
            txtNieusprawiedliwiona3.ForeColor = System.Drawing.Color.Black
            ' The shared label's TextChanged handler puts the message back while another month
            ' is still red.
            lblKomunikatIlośćDni.Text = ""
        Else
            ' This branch is reached only when the sum differs and month 3 is ticked, which is
            ' when the red state and the message are applied.
            If chbMiesiąc3.Checked = True Then
                txtPrzepracowałMiesiąc3.ForeColor = System.Drawing.Color.Red
                txtMacierzyński3.ForeColor = System.Drawing.Color.Red
                txtChoroba3.ForeColor = System.Drawing.Color.Red
                txtOpieka3.ForeColor = System.Drawing.Color.Red
                txtBezpłatny3.ForeColor = System.Drawing.Color.Red
                txtNieusprawiedliwiona3.ForeColor = System.Drawing.Color.Red
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If
    End Sub
    ''' <summary>
    ''' On leaving the month 3 worked-days box, a blank becomes 0. The handler then warns if the
    ''' month 3 sickness box, not this box, holds a nonzero count.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc3_Leave(sender As Object, e As EventArgs) Handles txtPrzepracowałMiesiąc3.Leave
        ' Writing "0" reruns txtPrzepracowałMiesiąc3_TextChanged. Because "0" passes the check
        ' path, that also resets all five month 3 absence boxes before the sickness test below.
        If txtPrzepracowałMiesiąc3.Text = "" Then txtPrzepracowałMiesiąc3.Text = "0"

        ' The sickness text is converted implicitly for the comparison. After an accepted
        ' worked-days entry it has just been reset to "0", so the warning shows only if sickness
        ' was changed afterwards without a new worked-days entry.
        If txtChoroba3.Text > 0 Then
            ' The message names the month from lblMiesiąc3 and offers two choices: continue the
            ' calculation, or reuse the earlier sickness pay base.
            MsgBox("Za miesiąc " & lblMiesiąc3.Text & " zostały wykazane dni nieobecności spowodowane chorobą!" & vbNewLine & vbNewLine & " Jeżeli przerwa między nieobecnościami spowodowanymi chorobą w różnych miesiącach jest mniejsza niż trzy pełne miesiące kalendarzowe to podstawa wynagrodzenia chorobowego obecnej nieobecności będzie taka sama jak wyliczona i przyjęta dla poprzedniej choroby (od tej reguły istnieją jednak wyjątki!)." & vbNewLine & vbNewLine & "Obecnie można:" & vbNewLine & "1. kontynuować dalsze wyliczenia (np. w sytuacji konieczności przeliczenia wynagrodzenia w związku ze zmianą etatu," & vbNewLine & "2. zakończyć wyliczenia i przyjąć za podstawę wynagrodzenia chorobowego taką samą podstawę jak przy poprzedniej chorobie.")
        Else
        End If
    End Sub
    ''' <summary>
    ''' Handles edits to the month 3 sickness box: the entry check, then the month 3 balance check.
    ''' This check has no OrElse on chbMiesiąc3, so a mismatch in an unticked month leaves the
    ''' colours and the label unchanged.
    ''' </summary>
    Private Sub txtChoroba3_TextChanged(sender As Object, e As EventArgs) Handles txtChoroba3.TextChanged
        Dim iTempChoroba3 As Integer
        Dim iTempPrzepracowałMiesiąc3 As Integer
        Dim iTempNieusprawiedliwiona3 As Integer
        Dim iTempMacierzyński3 As Integer
        Dim iTempOpieka3 As Integer
        Dim iTempBezpłatny3 As Integer
        Dim iTempMiałPrzepracowaćMiesiąc3 As Integer
        Dim colorTemp As System.Drawing.Color

        If txtChoroba3.Text = "" Then
        Else
            If Not JestLiczbąDni(txtChoroba3.Text) Then
                MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
                ' Blanking the box re-enters this handler with empty text, so the balance check
                ' runs with 0 sickness days in both passes.
                txtChoroba3.Text = ""
            Else
            End If
        End If

        Integer.TryParse(txtPrzepracowałMiesiąc3.Text, iTempPrzepracowałMiesiąc3)
        Integer.TryParse(txtChoroba3.Text, iTempChoroba3)
        Integer.TryParse(txtMacierzyński3.Text, iTempMacierzyński3)
        Integer.TryParse(txtOpieka3.Text, iTempOpieka3)
        Integer.TryParse(txtBezpłatny3.Text, iTempBezpłatny3)
        Integer.TryParse(txtNieusprawiedliwiona3.Text, iTempNieusprawiedliwiona3)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc3.Text, iTempMiałPrzepracowaćMiesiąc3)

        ' The exact-sum rule for month 3. The worked days plus all five absence categories must
        ' equal the required days.
        If iTempPrzepracowałMiesiąc3 + iTempChoroba3 + iTempMacierzyński3 + iTempOpieka3 + iTempBezpłatny3 + iTempNieusprawiedliwiona3 = iTempMiałPrzepracowaćMiesiąc3 Then
            txtPrzepracowałMiesiąc3.ForeColor = System.Drawing.Color.Black
            txtMacierzyński3.ForeColor = System.Drawing.Color.Black
            txtChoroba3.ForeColor = System.Drawing.Color.Black
            txtOpieka3.ForeColor = System.Drawing.Color.Black
            txtBezpłatny3.ForeColor = System.Drawing.Color.Black
            txtNieusprawiedliwiona3.ForeColor = System.Drawing.Color.Black
            ' An exact match clears the shared message even though month 2 may still be out of
            ' balance.
            lblKomunikatIlośćDni.Text = ""
        Else
            If chbMiesiąc3.Checked = True Then
                txtPrzepracowałMiesiąc3.ForeColor = System.Drawing.Color.Red
                txtMacierzyński3.ForeColor = System.Drawing.Color.Red
                txtChoroba3.ForeColor = System.Drawing.Color.Red
                txtOpieka3.ForeColor = System.Drawing.Color.Red
                txtBezpłatny3.ForeColor = System.Drawing.Color.Red
                txtNieusprawiedliwiona3.ForeColor = System.Drawing.Color.Red
                lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
            End If
        End If
    End Sub
    ''' <summary>
    ''' On leaving the month 3 sickness box, a blank becomes 0, which reruns the balance check
    ''' through TextChanged. Any positive count then shows the sickness-base warning.
    ''' </summary>
    Private Sub txtChoroba3_Leave(sender As Object, e As EventArgs) Handles txtChoroba3.Leave
        If txtChoroba3.Text = "" Then txtChoroba3.Text = "0"

        ' With "0" no message appears. A count such as "5" shows the same warning as the
        ' worked-days Leave handler.
        If txtChoroba3.Text > 0 Then
            MsgBox("Za miesiąc " & lblMiesiąc3.Text & " zostały wykazane dni nieobecności spowodowane chorobą!" & vbNewLine & vbNewLine & " Jeżeli przerwa między nieobecnościami spowodowanymi chorobą w różnych miesiącach jest mniejsza niż trzy pełne miesiące kalendarzowe to podstawa wynagrodzenia chorobowego obecnej nieobecności będzie taka sama jak wyliczona i przyjęta dla poprzedniej choroby (od tej reguły istnieją jednak wyjątki!)." & vbNewLine & vbNewLine & "Obecnie można:" & vbNewLine & "1. kontynuować dalsze wyliczenia (np. w sytuacji konieczności przeliczenia wynagrodzenia w związku ze zmianą etatu," & vbNewLine & "2. zakończyć wyliczenia i przyjąć za podstawę wynagrodzenia chorobowego taką samą podstawę jak przy poprzedniej chorobie.")
        Else
        End If
    End Sub
End Class
