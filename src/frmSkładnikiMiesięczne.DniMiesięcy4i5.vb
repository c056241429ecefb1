' Handles the month-4 and month-5 day-count boxes of frmSkładnikiMiesięczne. Each TextChanged
' handler screens its own box with JestLiczbąDni, then re-reads every day box of that month and
' tests whether Przepracował plus the five absence counts equals MiałPrzepracować. When the sum
' does not match and the month's checkbox is ticked, it paints the month's boxes red and posts a
' warning in lblKomunikatIlośćDni. Handlers whose box feeds the half-of-due rule also tick or
' untick chbMiesiąc4 or chbMiesiąc5 first, and that state decides whether a mismatch is flagged.
' Leave handlers turn an emptied box into "0", and because the label is shared by all twelve
' months, its own handler restores the warning while any month stays red.
Option Strict Off
Option Explicit On
Partial Public Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

#Region "Deklaracje Zmiennych"
#End Region

#Region "4 Miesiące Temu"
    ''' <summary>
    ''' An emptied box becomes "0" on leaving, so it never stays blank once focus moves on; the
    ''' assignment changes the text and so raises the box's TextChanged event.
    ''' </summary>
    Private Sub txtOpieka4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOpieka4.Leave
        If txtOpieka4.Text = "" Then
            txtOpieka4.Text = "0"
        End If
    End Sub
    ''' <summary>
    ''' Unpaid days count only toward the balance sum, not toward the half-of-due checkbox rule, so
    ''' this handler validates and re-checks the balance without touching chbMiesiąc4.
    ''' </summary>
    Private Sub txtBezpłatny4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBezpłatny4.TextChanged
        Dim Opieka As Integer
        Dim Macierzyński As Integer
        Dim Choroba As Integer
        Dim Bezpłatny As Integer
        Dim Nieusprawiedliwiona As Integer
        Dim MiałPrzepracować As Integer
        Dim Przepracował As Integer
        Dim ForColor As Color

        ' Empty text skips validation so the user can clear the box while typing; the balance
        ' check still runs and reads the empty box as 0.
        If txtBezpłatny4.Text = "" Then
            GoTo Koniec
        End If
        ' JestLiczbąDni decides what a valid day count is; on failure the box is cleared, which
        ' re-enters this handler through the empty-text path before this call carries on to its
        ' own check.
        If Not JestLiczbąDni(txtBezpłatny4.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtBezpłatny4.Text = ""
        End If
' Every box is re-read here rather than trusting earlier values, and Integer.TryParse leaves 0 for
' empty or non-numeric text. Example: worked 18, sick 2, the other four empty, due 20 gives 18 + 2
' = 20, so the month turns black.
Koniec:
        'Sprawdzenie Ilości Dni
        Integer.TryParse(txtPrzepracowałMiesiąc4.Text, Przepracował)
        Integer.TryParse(txtChoroba4.Text, Choroba)
        Integer.TryParse(txtMacierzyński4.Text, Macierzyński)
        Integer.TryParse(txtOpieka4.Text, Opieka)
        Integer.TryParse(txtBezpłatny4.Text, Bezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona4.Text, Nieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc4.Text, MiałPrzepracować)
        ' If the sum is off and chbMiesiąc4 is unticked, neither branch runs, so the colours and
        ' label keep whatever the last handler left.
        If Przepracował + Choroba + Macierzyński + Opieka + Bezpłatny + Nieusprawiedliwiona = MiałPrzepracować Then
            txtPrzepracowałMiesiąc4.ForeColor = Color.Black
            txtMacierzyński4.ForeColor = Color.Black
            txtChoroba4.ForeColor = Color.Black
            txtOpieka4.ForeColor = Color.Black
            txtBezpłatny4.ForeColor = Color.Black
            txtNieusprawiedliwiona4.ForeColor = Color.Black
            ' Clearing the shared label raises lblKomunikatIlośćDni_TextChanged, which puts the
            ' warning back if another month's worked box is still red.
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc4.Checked = True Then
            txtPrzepracowałMiesiąc4.ForeColor = Color.Red
            txtMacierzyński4.ForeColor = Color.Red
            txtChoroba4.ForeColor = Color.Red
            txtOpieka4.ForeColor = Color.Red
            txtBezpłatny4.ForeColor = Color.Red
            txtNieusprawiedliwiona4.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If
    End Sub
    Private Sub txtBezpłatny4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBezpłatny4.Leave
        If txtBezpłatny4.Text = "" Then
            txtBezpłatny4.Text = "0"
        End If
    End Sub
    ''' <summary>
    ''' A change to the days-due box can move both the half-of-due checkbox rule and the balance, so
    ''' this handler re-derives chbMiesiąc4 and then re-checks the sum; it does no JestLiczbąDni
    ''' screening of its own box.
    ''' </summary>
    Private Sub txtMiałPrzepracowaćMiesiąc4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMiałPrzepracowaćMiesiąc4.TextChanged
        Dim Opieka As Integer
        Dim Macierzyński As Integer
        Dim Choroba As Integer
        Dim Bezpłatny As Integer
        Dim Nieusprawiedliwiona As Integer
        Dim MiałPrzepracować As Integer
        Dim Przepracował As Integer
        Dim ForColor As Color

        ' With the worked box empty, the sick-box reset is skipped and control goes straight to
        ' the checkbox step.
        If txtPrzepracowałMiesiąc4.Text = "" Then
            GoTo ChorobaJestPusta
        End If
        Integer.TryParse(txtPrzepracowałMiesiąc4.Text, Przepracował)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc4.Text, MiałPrzepracować)
        ' Both branches leave txtChoroba4 at "0"; under Option Strict Off the integer 0 in the
        ' first branch converts to that same string.
        If Przepracował <= MiałPrzepracować Then
            txtChoroba4.Text = 0
        Else
            txtChoroba4.Text = "0"
        End If
' The checkbox is ticked once worked plus unjustified days reach half the days due; an empty
' worked or unjustified box counts as 0.
ChorobaJestPusta:
        'Ustawienie checkboxa
        If txtPrzepracowałMiesiąc4.Text = "" Then
            Przepracował = 0
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc4.Text, Przepracował)
        End If
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc4.Text, MiałPrzepracować)
        If txtNieusprawiedliwiona4.Text = "" Then
            Nieusprawiedliwiona = 0
        Else
            Integer.TryParse(txtNieusprawiedliwiona4.Text, Nieusprawiedliwiona)
        End If
        ' MiałPrzepracować / 2 is floating-point division, so an odd count keeps its half. With 21
        ' due and no unjustified days, 10 worked gives 10 < 10.5 and unticks the box, while 11
        ' ticks it. With 0 due and nothing entered, 0 < 0 is false, so the box is ticked.
        If Przepracował + Nieusprawiedliwiona < MiałPrzepracować / 2 Then
            ' Unticking leaves Enabled as it was; only the ticking branch sets Enabled.
            chbMiesiąc4.Checked = False
        Else
            chbMiesiąc4.Checked = True
            chbMiesiąc4.Enabled = True
        End If

        'Sprawdzenie Ilości Dni
        Integer.TryParse(txtPrzepracowałMiesiąc4.Text, Przepracował)
        Integer.TryParse(txtChoroba4.Text, Choroba)
        Integer.TryParse(txtMacierzyński4.Text, Macierzyński)
        Integer.TryParse(txtOpieka4.Text, Opieka)
        Integer.TryParse(txtBezpłatny4.Text, Bezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona4.Text, Nieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc4.Text, MiałPrzepracować)
        ' This check runs after the checkbox update, so the ElseIf below sees the state just set.
        ' With the box now unticked, a mismatch leaves the colours unchanged.
        If Przepracował + Choroba + Macierzyński + Opieka + Bezpłatny + Nieusprawiedliwiona = MiałPrzepracować Then
            txtPrzepracowałMiesiąc4.ForeColor = Color.Black
            txtMacierzyński4.ForeColor = Color.Black
            txtChoroba4.ForeColor = Color.Black
            txtOpieka4.ForeColor = Color.Black
            txtBezpłatny4.ForeColor = Color.Black
            txtNieusprawiedliwiona4.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc4.Checked = True Then
            txtPrzepracowałMiesiąc4.ForeColor = Color.Red
            txtMacierzyński4.ForeColor = Color.Red
            txtChoroba4.ForeColor = Color.Red
            txtOpieka4.ForeColor = Color.Red
            txtBezpłatny4.ForeColor = Color.Red
            txtNieusprawiedliwiona4.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If
    End Sub
#End Region

#Region "5 Miesięcy Temu"
    ''' <summary>
    ''' Entering worked days for month 5 resets the five absence boxes, re-derives chbMiesiąc5 and
    ''' re-checks the balance. It is the only month-5 handler that also clears the red marking when
    ''' the checkbox is unticked.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrzepracowałMiesiąc5.TextChanged
        Dim Opieka As Integer
        Dim Macierzyński As Integer
        Dim Choroba As Integer
        Dim Bezpłatny As Integer
        Dim Nieusprawiedliwiona As Integer
        Dim MiałPrzepracować As Integer
        Dim Przepracował As Integer
        Dim ForColor As Color

        ' Empty text skips validation and the absence reset, leaving only the checkbox and balance
        ' steps, where the box counts as 0.
        If txtPrzepracowałMiesiąc5.Text = "" Then
            GoTo Koniec
        End If
        ' A value rejected by JestLiczbąDni is cleared. That assignment re-enters this handler
        ' through the empty path, so the reset below is never applied to bad input.
        If Not JestLiczbąDni(txtPrzepracowałMiesiąc5.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtPrzepracowałMiesiąc5.Text = ""
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc5.Text, Przepracował)
            Integer.TryParse(txtMiałPrzepracowaćMiesiąc5.Text, MiałPrzepracować)
            ' Either branch sets all five absence boxes to "0". Each assignment that changes a
            ' box's text fires that box's TextChanged handler further down, which re-runs its own
            ' balance check before this method continues.
            If Przepracował < MiałPrzepracować Then
                txtChoroba5.Text = 0
                txtMacierzyński5.Text = "0"
                txtBezpłatny5.Text = "0"
                txtOpieka5.Text = "0"
                txtNieusprawiedliwiona5.Text = "0"
            Else
                txtChoroba5.Text = "0"
                txtMacierzyński5.Text = "0"
                txtBezpłatny5.Text = "0"
                txtOpieka5.Text = "0"
                txtNieusprawiedliwiona5.Text = "0"
            End If
        End If
' Worked and unjustified days, blanks read as 0, decide whether month 5 reaches half of the days
' due.
Koniec:
        'Ustawienie checkboxa
        If txtPrzepracowałMiesiąc5.Text = "" Then
            Przepracował = 0
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc5.Text, Przepracował)
        End If
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc5.Text, MiałPrzepracować)
        If txtNieusprawiedliwiona5.Text = "" Then
            Nieusprawiedliwiona = 0
        Else
            Integer.TryParse(txtNieusprawiedliwiona5.Text, Nieusprawiedliwiona)
        End If
        ' The same half rule as month 4, in floating point. With 20 due, 9 worked and 0
        ' unjustified give 9 < 10 and untick the box; 10 worked ticks it.
        If Przepracował + Nieusprawiedliwiona < MiałPrzepracować / 2 Then
            chbMiesiąc5.Checked = False
        Else
            chbMiesiąc5.Checked = True
            chbMiesiąc5.Enabled = True
        End If

        'Sprawdzenie Ilości Dni
        Integer.TryParse(txtPrzepracowałMiesiąc5.Text, Przepracował)
        Integer.TryParse(txtChoroba5.Text, Choroba)
        Integer.TryParse(txtMacierzyński5.Text, Macierzyński)
        Integer.TryParse(txtOpieka5.Text, Opieka)
        Integer.TryParse(txtBezpłatny5.Text, Bezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona5.Text, Nieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc5.Text, MiałPrzepracować)
        ' The extra OrElse makes an unticked month go black and clears the label even when the sum
        ' is off. As a result, the ElseIf after it only runs for a ticked month with a mismatched
        ' sum.
        If Przepracował + Choroba + Macierzyński + Opieka + Bezpłatny + Nieusprawiedliwiona = MiałPrzepracować OrElse chbMiesiąc5.Checked = False Then
            txtPrzepracowałMiesiąc5.ForeColor = Color.Black
            txtMacierzyński5.ForeColor = Color.Black
            txtChoroba5.ForeColor = Color.Black
            txtOpieka5.ForeColor = Color.Black
            txtBezpłatny5.ForeColor = Color.Black
            txtNieusprawiedliwiona5.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc5.Checked = True Then
            txtPrzepracowałMiesiąc5.ForeColor = Color.Red
            txtMacierzyński5.ForeColor = Color.Red
            txtChoroba5.ForeColor = Color.Red
            txtOpieka5.ForeColor = Color.Red
            txtBezpłatny5.ForeColor = Color.Red
            txtNieusprawiedliwiona5.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If
    End Sub
    ''' <summary>
    ''' Restores "0" to an emptied worked box on leaving; the new text raises TextChanged, so the
    ''' reset, checkbox and balance steps above run again.
    ''' </summary>
    Private Sub txtPrzepracowałMiesiąc5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrzepracowałMiesiąc5.Leave
        If txtPrzepracowałMiesiąc5.Text = "" Then
            txtPrzepracowałMiesiąc5.Text = "0"
        End If
    End Sub
    ''' <summary>
    ''' Sick days enter only the balance sum, so this handler validates and re-checks the balance
    ''' but leaves chbMiesiąc5 alone.
    ''' </summary>
    Private Sub txtChoroba5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChoroba5.TextChanged
        Dim Opieka As Integer
        Dim Macierzyński As Integer
        Dim Choroba As Integer
        Dim Bezpłatny As Integer
        Dim Nieusprawiedliwiona As Integer
        Dim MiałPrzepracować As Integer
        Dim Przepracował As Integer
        Dim ForColor As Color

        ' Empty text skips JestLiczbąDni; the balance check below treats the empty box as 0.
        If txtChoroba5.Text = "" Then
            GoTo Koniec
        End If
        ' Clearing invalid text re-enters this handler through the empty path, so the check below
        ' runs twice for one bad entry, both times with the box at 0.
        If Not JestLiczbąDni(txtChoroba5.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtChoroba5.Text = ""
        Else
        End If
Koniec:
        'Sprawdzenie Ilości Dni
        Integer.TryParse(txtPrzepracowałMiesiąc5.Text, Przepracował)
        Integer.TryParse(txtChoroba5.Text, Choroba)
        Integer.TryParse(txtMacierzyński5.Text, Macierzyński)
        Integer.TryParse(txtOpieka5.Text, Opieka)
        Integer.TryParse(txtBezpłatny5.Text, Bezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona5.Text, Nieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc5.Text, MiałPrzepracować)
        ' Example: worked 15, sick 5, due 20 balances at 20 and turns the month black. Worked 15
        ' and sick 4 gives 19, which turns it red only if chbMiesiąc5 is ticked.
        If Przepracował + Choroba + Macierzyński + Opieka + Bezpłatny + Nieusprawiedliwiona = MiałPrzepracować Then
            txtPrzepracowałMiesiąc5.ForeColor = Color.Black
            txtMacierzyński5.ForeColor = Color.Black
            txtChoroba5.ForeColor = Color.Black
            txtOpieka5.ForeColor = Color.Black
            txtBezpłatny5.ForeColor = Color.Black
            txtNieusprawiedliwiona5.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc5.Checked = True Then
            txtPrzepracowałMiesiąc5.ForeColor = Color.Red
            txtMacierzyński5.ForeColor = Color.Red
            txtChoroba5.ForeColor = Color.Red
            txtOpieka5.ForeColor = Color.Red
            txtBezpłatny5.ForeColor = Color.Red
            txtNieusprawiedliwiona5.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If

    End Sub
    ''' <summary>
    ''' An emptied sick box becomes "0" on leaving, which raises TextChanged and re-runs the balance
    ''' check.
    ''' </summary>
    Private Sub txtChoroba5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChoroba5.Leave
        If txtChoroba5.Text = "" Then
            txtChoroba5.Text = "0"
        End If
    End Sub
    ''' <summary>
    ''' Unjustified days count in both the half-of-due rule and the balance sum, so this handler
    ''' re-derives chbMiesiąc5 before checking the sum.
    ''' </summary>
    Private Sub txtNieusprawiedliwiona5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNieusprawiedliwiona5.TextChanged
        Dim Opieka As Integer
        Dim Macierzyński As Integer
        Dim Choroba As Integer
        Dim Bezpłatny As Integer
        Dim Nieusprawiedliwiona As Integer
        Dim MiałPrzepracować As Integer
        Dim Przepracował As Integer
        Dim ForColor As Color

        ' Empty text skips validation; the checkbox step below reads the empty box explicitly as
        ' 0.
        If txtNieusprawiedliwiona5.Text = "" Then
            GoTo Koniec
        End If
        If Not JestLiczbąDni(txtNieusprawiedliwiona5.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtNieusprawiedliwiona5.Text = ""
        End If
' The checkbox must be updated before the balance check, since that check's ElseIf reads
' chbMiesiąc5.Checked.
Koniec:
        'Ustawienie checkboxa
        If txtPrzepracowałMiesiąc5.Text = "" Then
            Przepracował = 0
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc5.Text, Przepracował)
        End If
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc5.Text, MiałPrzepracować)
        If txtNieusprawiedliwiona5.Text = "" Then
            Nieusprawiedliwiona = 0
        Else
            Integer.TryParse(txtNieusprawiedliwiona5.Text, Nieusprawiedliwiona)
        End If
        ' Example: due 20, worked 6 and unjustified 4 give 10 < 10, which is false, so the box is
        ' ticked. Unjustified 3 gives 9 and unticks it.
        If Przepracował + Nieusprawiedliwiona < MiałPrzepracować / 2 Then
            chbMiesiąc5.Checked = False
        Else
            chbMiesiąc5.Checked = True
            chbMiesiąc5.Enabled = True
        End If

        'Sprawdzenie Ilości Dni
        Integer.TryParse(txtPrzepracowałMiesiąc5.Text, Przepracował)
        Integer.TryParse(txtChoroba5.Text, Choroba)
        Integer.TryParse(txtMacierzyński5.Text, Macierzyński)
        Integer.TryParse(txtOpieka5.Text, Opieka)
        Integer.TryParse(txtBezpłatny5.Text, Bezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona5.Text, Nieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc5.Text, MiałPrzepracować)
        ' Here an unticked month with a wrong sum keeps its previous colours; only the worked-days
        ' handler for month 5 forces black in that case.
        If Przepracował + Choroba + Macierzyński + Opieka + Bezpłatny + Nieusprawiedliwiona = MiałPrzepracować Then
            txtPrzepracowałMiesiąc5.ForeColor = Color.Black
            txtMacierzyński5.ForeColor = Color.Black
            txtChoroba5.ForeColor = Color.Black
            txtOpieka5.ForeColor = Color.Black
            txtBezpłatny5.ForeColor = Color.Black
            txtNieusprawiedliwiona5.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc5.Checked = True Then
            txtPrzepracowałMiesiąc5.ForeColor = Color.Red
            txtMacierzyński5.ForeColor = Color.Red
            txtChoroba5.ForeColor = Color.Red
            txtOpieka5.ForeColor = Color.Red
            txtBezpłatny5.ForeColor = Color.Red
            txtNieusprawiedliwiona5.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If
    End Sub
    ''' <summary>
    ''' An emptied unjustified box becomes "0" on leaving, which fires TextChanged and so updates
    ''' both the checkbox and the balance.
    ''' </summary>
    Private Sub txtNieusprawiedliwiona5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNieusprawiedliwiona5.Leave
        If txtNieusprawiedliwiona5.Text = "" Then
            txtNieusprawiedliwiona5.Text = "0"
        End If
    End Sub
    ''' <summary>
    ''' Maternity days enter only the balance sum, so the checkbox is not recalculated here.
    ''' </summary>
    Private Sub txtMacierzyński5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMacierzyński5.TextChanged
        Dim Opieka As Integer
        Dim Macierzyński As Integer
        Dim Choroba As Integer
        Dim Bezpłatny As Integer
        Dim Nieusprawiedliwiona As Integer
        Dim MiałPrzepracować As Integer
        Dim Przepracował As Integer
        Dim ForColor As Color

        If txtMacierzyński5.Text = "" Then
            GoTo Koniec
        End If
        ' A rejected entry is cleared, and the nested TextChanged call re-checks the balance with
        ' the box at 0 before this call repeats the check.
        If Not JestLiczbąDni(txtMacierzyński5.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtMacierzyński5.Text = ""
        End If
Koniec:
        'Sprawdzenie Ilości Dni
        Integer.TryParse(txtPrzepracowałMiesiąc5.Text, Przepracował)
        Integer.TryParse(txtChoroba5.Text, Choroba)
        Integer.TryParse(txtMacierzyński5.Text, Macierzyński)
        Integer.TryParse(txtOpieka5.Text, Opieka)
        Integer.TryParse(txtBezpłatny5.Text, Bezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona5.Text, Nieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc5.Text, MiałPrzepracować)
        ' All seven boxes are re-parsed on every keystroke, so the result never depends on the
        ' order in which the user filled them in.
        If Przepracował + Choroba + Macierzyński + Opieka + Bezpłatny + Nieusprawiedliwiona = MiałPrzepracować Then
            txtPrzepracowałMiesiąc5.ForeColor = Color.Black
            txtMacierzyński5.ForeColor = Color.Black
            txtChoroba5.ForeColor = Color.Black
            txtOpieka5.ForeColor = Color.Black
            txtBezpłatny5.ForeColor = Color.Black
            txtNieusprawiedliwiona5.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc5.Checked = True Then
            txtPrzepracowałMiesiąc5.ForeColor = Color.Red
            txtMacierzyński5.ForeColor = Color.Red
            txtChoroba5.ForeColor = Color.Red
            txtOpieka5.ForeColor = Color.Red
            txtBezpłatny5.ForeColor = Color.Red
            txtNieusprawiedliwiona5.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If
    End Sub
    ''' <summary>
    ''' Puts "0" back into an emptied maternity box on leaving; the changed text raises TextChanged.
    ''' </summary>
    Private Sub txtMacierzyński5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMacierzyński5.Leave
        If txtMacierzyński5.Text = "" Then
            txtMacierzyński5.Text = "0"
        End If
    End Sub
    ''' <summary>
    ''' Care days enter only the balance sum, so this handler validates and re-checks the month-5
    ''' balance without touching chbMiesiąc5.
    ''' </summary>
    Private Sub txtOpieka5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOpieka5.TextChanged
        Dim Opieka As Integer
        Dim Macierzyński As Integer
        Dim Choroba As Integer
        Dim Bezpłatny As Integer
        Dim Nieusprawiedliwiona As Integer
        Dim MiałPrzepracować As Integer
        Dim Przepracował As Integer
        Dim ForColor As Color

        If txtOpieka5.Text = "" Then
            GoTo Koniec
        End If
        ' Invalid text is cleared; the re-entrant call and this one both reach the balance check
        ' below.
        If Not JestLiczbąDni(txtOpieka5.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtOpieka5.Text = ""
        End If
Koniec:
        'Sprawdzenie Ilości Dni
        Integer.TryParse(txtPrzepracowałMiesiąc5.Text, Przepracował)
        Integer.TryParse(txtChoroba5.Text, Choroba)
        Integer.TryParse(txtMacierzyński5.Text, Macierzyński)
        Integer.TryParse(txtOpieka5.Text, Opieka)
        Integer.TryParse(txtBezpłatny5.Text, Bezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona5.Text, Nieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc5.Text, MiałPrzepracować)
        ' Black plus an empty label marks a balanced month. An unbalanced month changes colour
        ' only while chbMiesiąc5 is ticked.
        If Przepracował + Choroba + Macierzyński + Opieka + Bezpłatny + Nieusprawiedliwiona = MiałPrzepracować Then
            txtPrzepracowałMiesiąc5.ForeColor = Color.Black
            txtMacierzyński5.ForeColor = Color.Black
            txtChoroba5.ForeColor = Color.Black
            txtOpieka5.ForeColor = Color.Black
            txtBezpłatny5.ForeColor = Color.Black
            txtNieusprawiedliwiona5.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc5.Checked = True Then
            txtPrzepracowałMiesiąc5.ForeColor = Color.Red
            txtMacierzyński5.ForeColor = Color.Red
            txtChoroba5.ForeColor = Color.Red
            txtOpieka5.ForeColor = Color.Red
            txtBezpłatny5.ForeColor = Color.Red
            txtNieusprawiedliwiona5.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If
    End Sub
    ''' <summary>
    ''' An emptied care box becomes "0" on leaving, so the balance sum sees an explicit zero.
    ''' </summary>
    Private Sub txtOpieka5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOpieka5.Leave
        If txtOpieka5.Text = "" Then
            txtOpieka5.Text = "0"
        End If
    End Sub
    ''' <summary>
    ''' Unpaid days count only toward the balance, not the half rule, so chbMiesiąc5 is left
    ''' unchanged here.
    ''' </summary>
    Private Sub txtBezpłatny5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBezpłatny5.TextChanged
        Dim Opieka As Integer
        Dim Macierzyński As Integer
        Dim Choroba As Integer
        Dim Bezpłatny As Integer
        Dim Nieusprawiedliwiona As Integer
        Dim MiałPrzepracować As Integer
        Dim Przepracował As Integer
        Dim ForColor As Color

        If txtBezpłatny5.Text = "" Then
            GoTo Koniec
        End If
        ' JestLiczbąDni screens the entry; clearing it re-raises TextChanged, and that nested call
        ' takes the empty path.
        If Not JestLiczbąDni(txtBezpłatny5.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Ilość dni musi być liczbą większą lub równą 0!")
            txtBezpłatny5.Text = ""
        End If
Koniec:
        'Sprawdzenie Ilości Dni
        Integer.TryParse(txtPrzepracowałMiesiąc5.Text, Przepracował)
        Integer.TryParse(txtChoroba5.Text, Choroba)
        Integer.TryParse(txtMacierzyński5.Text, Macierzyński)
        Integer.TryParse(txtOpieka5.Text, Opieka)
        Integer.TryParse(txtBezpłatny5.Text, Bezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona5.Text, Nieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc5.Text, MiałPrzepracować)
        ' Example: worked 12, unpaid 3, sick 5, due 20 sums to 20 and balances; raising unpaid to
        ' 4 gives 21 and a red month while ticked.
        If Przepracował + Choroba + Macierzyński + Opieka + Bezpłatny + Nieusprawiedliwiona = MiałPrzepracować Then
            txtPrzepracowałMiesiąc5.ForeColor = Color.Black
            txtMacierzyński5.ForeColor = Color.Black
            txtChoroba5.ForeColor = Color.Black
            txtOpieka5.ForeColor = Color.Black
            txtBezpłatny5.ForeColor = Color.Black
            txtNieusprawiedliwiona5.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc5.Checked = True Then
            txtPrzepracowałMiesiąc5.ForeColor = Color.Red
            txtMacierzyński5.ForeColor = Color.Red
            txtChoroba5.ForeColor = Color.Red
            txtOpieka5.ForeColor = Color.Red
            txtBezpłatny5.ForeColor = Color.Red
            txtNieusprawiedliwiona5.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If

    End Sub
    ''' <summary>
    ''' Turns an emptied unpaid box into "0" on leaving, which raises TextChanged and re-runs the
    ''' balance check.
    ''' </summary>
    Private Sub txtBezpłatny5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBezpłatny5.Leave
        If txtBezpłatny5.Text = "" Then
            txtBezpłatny5.Text = "0"
        End If
    End Sub
    ''' <summary>
    ''' A new days-due value can change both the half-of-due threshold and the balance target, so
    ''' month 5 is re-derived in full; the due box itself gets no JestLiczbąDni screening here.
    ''' </summary>
    Private Sub txtMiałPrzepracowaćMiesiąc5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMiałPrzepracowaćMiesiąc5.TextChanged
        Dim Opieka As Integer
        Dim Macierzyński As Integer
        Dim Choroba As Integer
        Dim Bezpłatny As Integer
        Dim Nieusprawiedliwiona As Integer
        Dim MiałPrzepracować As Integer
        Dim Przepracował As Integer
        Dim ForColor As Color

        ' With no worked days entered, the sick-box reset is skipped.
        If txtPrzepracowałMiesiąc5.Text = "" Then
            GoTo ChorobaJestPusta
        End If
        Integer.TryParse(txtPrzepracowałMiesiąc5.Text, Przepracował)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc5.Text, MiałPrzepracować)
        ' Both branches set txtChoroba5 to "0"; with Option Strict Off the integer 0 converts to
        ' "0". When that changes the text, txtChoroba5_TextChanged runs its balance check before
        ' this method continues.
        If Przepracował <= MiałPrzepracować Then
            txtChoroba5.Text = 0
        Else
            txtChoroba5.Text = "0"
        End If
ChorobaJestPusta:
        'Ustawienie checkboxa
        If txtPrzepracowałMiesiąc5.Text = "" Then
            Przepracował = 0
        Else
            Integer.TryParse(txtPrzepracowałMiesiąc5.Text, Przepracował)
        End If
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc5.Text, MiałPrzepracować)
        If txtNieusprawiedliwiona5.Text = "" Then
            Nieusprawiedliwiona = 0
        Else
            Integer.TryParse(txtNieusprawiedliwiona5.Text, Nieusprawiedliwiona)
        End If
        ' The threshold moves with the new due value. For example, changing due from 20 to 24 with
        ' 11 worked and 0 unjustified moves the half from 10 to 12, so 11 < 12 unticks the box.
        If Przepracował + Nieusprawiedliwiona < MiałPrzepracować / 2 Then
            chbMiesiąc5.Checked = False
        Else
            chbMiesiąc5.Checked = True
            chbMiesiąc5.Enabled = True
        End If

        'Sprawdzenie Ilości Dni
        Integer.TryParse(txtPrzepracowałMiesiąc5.Text, Przepracował)
        Integer.TryParse(txtChoroba5.Text, Choroba)
        Integer.TryParse(txtMacierzyński5.Text, Macierzyński)
        Integer.TryParse(txtOpieka5.Text, Opieka)
        Integer.TryParse(txtBezpłatny5.Text, Bezpłatny)
        Integer.TryParse(txtNieusprawiedliwiona5.Text, Nieusprawiedliwiona)
        Integer.TryParse(txtMiałPrzepracowaćMiesiąc5.Text, MiałPrzepracować)
        ' This check runs last, so it reflects both the reset sick box and the checkbox state just
        ' set.
        If Przepracował + Choroba + Macierzyński + Opieka + Bezpłatny + Nieusprawiedliwiona = MiałPrzepracować Then
            txtPrzepracowałMiesiąc5.ForeColor = Color.Black
            txtMacierzyński5.ForeColor = Color.Black
            txtChoroba5.ForeColor = Color.Black
            txtOpieka5.ForeColor = Color.Black
            txtBezpłatny5.ForeColor = Color.Black
            txtNieusprawiedliwiona5.ForeColor = Color.Black
            lblKomunikatIlośćDni.Text = ""
        ElseIf chbMiesiąc5.Checked = True Then
            txtPrzepracowałMiesiąc5.ForeColor = Color.Red
            txtMacierzyński5.ForeColor = Color.Red
            txtChoroba5.ForeColor = Color.Red
            txtOpieka5.ForeColor = Color.Red
            txtBezpłatny5.ForeColor = Color.Red
            txtNieusprawiedliwiona5.ForeColor = Color.Red
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If

    End Sub
#End Region

    ''' <summary>
    ''' The label is shared by all twelve months: a month that balances clears it, so the warning
    ''' is put back while another month is still marked red.
    ''' </summary>
    Private Sub lblKomunikatIlośćDni_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblKomunikatIlośćDni.TextChanged
        ' Only the twelve worked-day boxes are inspected, since the handlers here always colour
        ' that box together with the rest of its month. Setting the warning raises this event
        ' again with non-empty text, so the condition fails and the handler does not loop.
        If lblKomunikatIlośćDni.Text = "" AndAlso {txtPrzepracowałMiesiąc1, txtPrzepracowałMiesiąc2, txtPrzepracowałMiesiąc3, txtPrzepracowałMiesiąc4, txtPrzepracowałMiesiąc5, txtPrzepracowałMiesiąc6, txtPrzepracowałMiesiąc7, txtPrzepracowałMiesiąc8, txtPrzepracowałMiesiąc9, txtPrzepracowałMiesiąc10, txtPrzepracowałMiesiąc11, txtPrzepracowałMiesiąc12}.Any(Function(t) t.ForeColor = Color.Red) Then
            lblKomunikatIlośćDni.Text = "Suma ilości dni przepracowanych i nieobecności nie równa się ilości dni zobowiązanych do przepracowania!"
        End If
    End Sub
End Class
