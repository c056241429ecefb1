' Recalculates, for months 4 to 6, a base amount from each month's txtZmienneZasiłekMiesiąc box,
' its txtZmienneFaktycznyZasiłekMiesiąc box and figures read from frmSkładnikiMiesięczne, and
' shows it in that month's label. Each routine validates the typed amount, calls
' SumaZmienneZasiłek, takes a percentage share of the amount from nmrProcentMiesiąc, may fold in
' the fixed amount when chbUrlop is ticked, and prorates by worked days. It then adds the
' faktyczny amount net of its own share and colours the label and text boxes. Results stay in
' form-level fields (dblZmienne…Miesiąc, intDni…Miesiąc) that other code reads after a call. The
' month 5 handler and ZasiłekMiesiąc5 share one body, so the same recalculation runs whether the
' user edits a box or code calls the function.
Partial Public Class frmSkładnikiZmienne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recalculates month 4 from the current control values and leaves the results in
    ''' dblZmienneZasiłekMiesiąc4, dblZmienneUbezpieczenieMiesiąc4,
    ''' dblZmienneFaktycznyZasiłekMiesiąc4 and dblZmiennePodstawaZasiłekMiesiąc4; it has no Return,
    ''' so callers get Nothing and must read those fields or lblZmienneZasiłekMiesiąc4.
    ''' </summary>
    Public Function ZasiłekMiesiąc4()
        ' Local, so it restarts at 0 on every call instead of carrying a percentage over from an
        ' earlier call.
        Dim dblUbezpieczeniePodstawaMiesiąc As Double

        'Sprawdzam czy wpisane wynagrodzenia to liczba lub sam przecinek
        If txtZmienneZasiłekMiesiąc4.Text = "" Then
            'Sprawdzam czy wpisane wynagrodzenia to liczba lub sam przecinek
        ElseIf Not IsNumeric(txtZmienneZasiłekMiesiąc4.Text) Then
            ' An empty box passes through the empty branch above untouched and later parses to 0;
            ' only non-empty, non-numeric text reaches this message and the reset.
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' Writing a zero amount back keeps the box in line with the 0 that the parse below
            ' produces for the rejected text.
            txtZmienneZasiłekMiesiąc4.Text = "0,00"
        End If

        ' Only the box text is filled in here; dblZmienneWynagrodzenieMiesiąc4, which the colour
        ' check at the end compares, is not read from this box in this routine.
        If txtZmienneWynagrodzenieMiesiąc4.Text = "" Then txtZmienneWynagrodzenieMiesiąc4.Text = "0,00"

        ' Runs after the input box has been validated but before this month's fields are reparsed
        ' below.
        SumaZmienneZasiłek()

        ' TryParse writes straight into the form field; text it cannot parse, including an empty
        ' box, leaves the field at 0.
        Double.TryParse(txtZmienneZasiłekMiesiąc4.Text, dblZmienneZasiłekMiesiąc4)
        If dblZmienneZasiłekMiesiąc4 > 0 Then
            ' The percentage is read only when the amount is above 0. Otherwise it stays 0 for
            ' the share; the actual-benefit amount further down reads it again.
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc4.Value, dblUbezpieczeniePodstawaMiesiąc)
        End If
        ' Share = amount / 100 × percentage; for example an amount of 1000 at 10 gives 100.
        dblZmienneUbezpieczenieMiesiąc4 = dblZmienneZasiłekMiesiąc4 / 100
        dblZmienneUbezpieczenieMiesiąc4 = dblZmienneUbezpieczenieMiesiąc4 * dblUbezpieczeniePodstawaMiesiąc
        ' Parsed here only so the three-way test below can see it; it is parsed again before it is
        ' used in the sum.
        Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc4.Text, dblZmienneFaktycznyZasiłekMiesiąc4)

        ' When all three values are 0, the Else below shows a base of 0,00.
        If dblZmienneZasiłekMiesiąc4 > 0 Or dblZmienneFaktycznyZasiłekMiesiąc4 > 0 Or dblZmienneUbezpieczenieMiesiąc4 > 0 Then

            Dim dblStałeZasiłekMiesiąc4 As Double
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc4.Text, dblStałeZasiłekMiesiąc4)
            ' With chbUrlop4 ticked and both amounts positive, the fixed amount is added to this
            ' month's amount, its label on the other form is zeroed, and the share is taken again
            ' from the sum: 1000 + 200 = 1200 at 10 gives a share of 120.
            If frmSkładnikiMiesięczne.chbUrlop4.Checked = True And dblStałeZasiłekMiesiąc4 > 0 And dblZmienneZasiłekMiesiąc4 > 0 Then
                dblZmienneZasiłekMiesiąc4 = dblZmienneZasiłekMiesiąc4 + dblStałeZasiłekMiesiąc4
                frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc4.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc4 = dblZmienneZasiłekMiesiąc4 / 100
                dblZmienneUbezpieczenieMiesiąc4 = dblZmienneUbezpieczenieMiesiąc4 * dblUbezpieczeniePodstawaMiesiąc
            End If

            ' An empty box counts as zero worked days, which later selects the unprorated formula.
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc4.Text = "" Then
                intDniPrzepracowaneMiesiąc4 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc4.Text, intDniPrzepracowaneMiesiąc4)
            End If
            ' These two are parsed without an empty-text check; TryParse sets them to 0 when the
            ' text is empty or not a whole number.
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc4.Text, intDniPracyMiesiąc4)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona4.Text, intNieusprawiedliwione4)

            If dblZmienneZasiłekMiesiąc4 >= dblZmienneUbezpieczenieMiesiąc4 Then
                ' Prorating applies only when some but not all planned days were worked; the > 0
                ' test also keeps the division below from dividing by zero.
                If intDniPrzepracowaneMiesiąc4 > 0 And intDniPrzepracowaneMiesiąc4 < intDniPracyMiesiąc4 Then
                    ' Net amount per worked day times planned days less unexcused days: amount
                    ' 1000, percentage 10, 15 worked of 20 planned and 2 unexcused give (900 / 15)
                    ' × 18 = 1080.
                    dblZmiennePodstawaZasiłekMiesiąc4 = ((dblZmienneZasiłekMiesiąc4 - dblZmienneUbezpieczenieMiesiąc4) / intDniPrzepracowaneMiesiąc4) * (intDniPracyMiesiąc4 - intNieusprawiedliwione4)
                Else
                    ' Zero worked days, or a worked count at or above the planned count, uses the
                    ' net amount unchanged: 1000 − 100 = 900.
                    dblZmiennePodstawaZasiłekMiesiąc4 = dblZmienneZasiłekMiesiąc4 - dblZmienneUbezpieczenieMiesiąc4
                End If
            Else
                ' Reached when the share exceeds the amount, as with a percentage above 100 or a
                ' negative amount; the base then starts at 0 and only the faktyczny part below is
                ' added.
                dblZmiennePodstawaZasiłekMiesiąc4 = 0
            End If

            Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc4.Text, dblZmienneFaktycznyZasiłekMiesiąc4)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc4.Value, dblUbezpieczeniePodstawaMiesiąc)
            Dim dblUbezpieczenieFaktycznyZasiłekMiesiąc As Double
            ' Format rounds the share to two decimals and the resulting string is converted back
            ' to Double on assignment, so this share and the net below are rounded before they are
            ' added, unlike the main-amount share above.
            dblUbezpieczenieFaktycznyZasiłekMiesiąc = Format(dblZmienneFaktycznyZasiłekMiesiąc4 / 100 * dblUbezpieczeniePodstawaMiesiąc, "0.00")
            ' For a faktyczny amount of 300 at 10 the share is 30,00 and the net 270,00; the field
            ' holds this net figure after the call, not the typed amount.
            dblZmienneFaktycznyZasiłekMiesiąc4 = Format(dblZmienneFaktycznyZasiłekMiesiąc4 - dblUbezpieczenieFaktycznyZasiłekMiesiąc, "0.00")

            ' Adds the net faktyczny amount to the prorated part: 1080 + 270 = 1350 in the running
            ' example.
            dblZmiennePodstawaZasiłekMiesiąc4 = dblZmiennePodstawaZasiłekMiesiąc4 + dblZmienneFaktycznyZasiłekMiesiąc4
            ' Only the label text is rounded; the field keeps the full-precision sum.
            lblZmienneZasiłekMiesiąc4.Text = Format(dblZmiennePodstawaZasiłekMiesiąc4, "0.00")
        Else
            lblZmienneZasiłekMiesiąc4.Text = "0,00"
        End If

        ' Tests the field rather than the label text, so a negative sum turns the label red.
        If dblZmiennePodstawaZasiłekMiesiąc4 < 0 Then
            lblZmienneZasiłekMiesiąc4.ForeColor = Color.Red
        Else
            lblZmienneZasiłekMiesiąc4.ForeColor = Color.Black
        End If

        ' Both dblZmienneWynagrodzenieMiesiąc4 and the amount must be below the share to flag the
        ' boxes; either one reaching the share clears the warning.
        If dblZmienneWynagrodzenieMiesiąc4 < dblZmienneUbezpieczenieMiesiąc4 And dblZmienneZasiłekMiesiąc4 < dblZmienneUbezpieczenieMiesiąc4 Then
            If txtZmienneWynagrodzenieMiesiąc4.Enabled Then txtZmienneWynagrodzenieMiesiąc4.BackColor = Color.Crimson
            If txtZmienneZasiłekMiesiąc4.Enabled Then txtZmienneZasiłekMiesiąc4.BackColor = Color.Crimson
        Else
            ' Disabled boxes get Color.Empty, which returns their background to the control's
            ' default instead of painting it white.
            If txtZmienneWynagrodzenieMiesiąc4.Enabled Then txtZmienneWynagrodzenieMiesiąc4.BackColor = Color.White Else txtZmienneWynagrodzenieMiesiąc4.BackColor = Color.Empty
            If txtZmienneZasiłekMiesiąc4.Enabled Then txtZmienneZasiłekMiesiąc4.BackColor = Color.White Else txtZmienneZasiłekMiesiąc4.BackColor = Color.Empty
        End If
    End Function

    ''' <summary>
    ''' Handles text changes in both the amount box and the faktyczny box for month 5, so editing
    ''' either one recalculates the whole month.
    ''' </summary>
    Private Sub txtZmienneZasiłekMiesiąc5_TextChanged(sender As Object, e As EventArgs) Handles txtZmienneZasiłekMiesiąc5.TextChanged, txtZmienneFaktycznyZasiłekMiesiąc5.TextChanged
        Dim dblUbezpieczeniePodstawaMiesiąc As Double

        'Sprawdzam czy wpisane wynagrodzenia to liczba lub sam przecinek
        If txtZmienneZasiłekMiesiąc5.Text = "" Then
            'Sprawdzam czy wpisane wynagrodzenia to liczba lub sam przecinek
        ElseIf Not IsNumeric(txtZmienneZasiłekMiesiąc5.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' Setting Text raises TextChanged again, so this handler runs once more on the zero
            ' value before the outer call continues.
            txtZmienneZasiłekMiesiąc5.Text = "0,00"
        End If

        If txtZmienneWynagrodzenieMiesiąc5.Text = "" Then txtZmienneWynagrodzenieMiesiąc5.Text = "0,00"

        SumaZmienneZasiłek()

        Double.TryParse(txtZmienneZasiłekMiesiąc5.Text, dblZmienneZasiłekMiesiąc5)
        If dblZmienneZasiłekMiesiąc5 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc5.Value, dblUbezpieczeniePodstawaMiesiąc)
        End If
        dblZmienneUbezpieczenieMiesiąc5 = dblZmienneZasiłekMiesiąc5 / 100
        dblZmienneUbezpieczenieMiesiąc5 = dblZmienneUbezpieczenieMiesiąc5 * dblUbezpieczeniePodstawaMiesiąc
        Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc5.Text, dblZmienneFaktycznyZasiłekMiesiąc5)

        ' Any one of the amount, the faktyczny amount or the share being positive is enough to
        ' calculate; input that is only negative or zero falls to the Else and shows 0,00.
        If dblZmienneZasiłekMiesiąc5 > 0 Or dblZmienneFaktycznyZasiłekMiesiąc5 > 0 Or dblZmienneUbezpieczenieMiesiąc5 > 0 Then

            Dim dblStałeZasiłekMiesiąc5 As Double
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc5.Text, dblStałeZasiłekMiesiąc5)
            ' A ticked chbUrlop5 with a zero or unparsable fixed amount leaves both the amount and
            ' the share unchanged.
            If frmSkładnikiMiesięczne.chbUrlop5.Checked = True And dblStałeZasiłekMiesiąc5 > 0 And dblZmienneZasiłekMiesiąc5 > 0 Then
                dblZmienneZasiłekMiesiąc5 = dblZmienneZasiłekMiesiąc5 + dblStałeZasiłekMiesiąc5
                frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc5.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc5 = dblZmienneZasiłekMiesiąc5 / 100
                dblZmienneUbezpieczenieMiesiąc5 = dblZmienneUbezpieczenieMiesiąc5 * dblUbezpieczeniePodstawaMiesiąc
            End If

            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc5.Text = "" Then
                intDniPrzepracowaneMiesiąc5 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc5.Text, intDniPrzepracowaneMiesiąc5)
            End If
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc5.Text, intDniPracyMiesiąc5)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona5.Text, intNieusprawiedliwione5)

            If dblZmienneZasiłekMiesiąc5 >= dblZmienneUbezpieczenieMiesiąc5 Then
                ' If the planned-day box is empty, intDniPracyMiesiąc5 is 0 and no positive worked
                ' count can be below it, so the unprorated branch is taken.
                If intDniPrzepracowaneMiesiąc5 > 0 And intDniPrzepracowaneMiesiąc5 < intDniPracyMiesiąc5 Then
                    ' Unexcused days shrink the multiplier; when they equal the planned days the
                    ' prorated part becomes 0.
                    dblZmiennePodstawaZasiłekMiesiąc5 = ((dblZmienneZasiłekMiesiąc5 - dblZmienneUbezpieczenieMiesiąc5) / intDniPrzepracowaneMiesiąc5) * (intDniPracyMiesiąc5 - intNieusprawiedliwione5)
                Else
                    dblZmiennePodstawaZasiłekMiesiąc5 = dblZmienneZasiłekMiesiąc5 - dblZmienneUbezpieczenieMiesiąc5
                End If
            Else
                dblZmiennePodstawaZasiłekMiesiąc5 = 0
            End If

            Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc5.Text, dblZmienneFaktycznyZasiłekMiesiąc5)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc5.Value, dblUbezpieczeniePodstawaMiesiąc)
            Dim dblUbezpieczenieFaktycznyZasiłekMiesiąc As Double
            ' The faktyczny share uses the same percentage as the main amount and is computed even
            ' when the main amount is 0, because the percentage is reread just above.
            dblUbezpieczenieFaktycznyZasiłekMiesiąc = Format(dblZmienneFaktycznyZasiłekMiesiąc5 / 100 * dblUbezpieczeniePodstawaMiesiąc, "0.00")
            dblZmienneFaktycznyZasiłekMiesiąc5 = Format(dblZmienneFaktycznyZasiłekMiesiąc5 - dblUbezpieczenieFaktycznyZasiłekMiesiąc, "0.00")

            dblZmiennePodstawaZasiłekMiesiąc5 = dblZmiennePodstawaZasiłekMiesiąc5 + dblZmienneFaktycznyZasiłekMiesiąc5
            lblZmienneZasiłekMiesiąc5.Text = Format(dblZmiennePodstawaZasiłekMiesiąc5, "0.00")
        Else
            lblZmienneZasiłekMiesiąc5.Text = "0,00"
        End If

        If dblZmiennePodstawaZasiłekMiesiąc5 < 0 Then
            lblZmienneZasiłekMiesiąc5.ForeColor = Color.Red
        Else
            lblZmienneZasiłekMiesiąc5.ForeColor = Color.Black
        End If

        If dblZmienneWynagrodzenieMiesiąc5 < dblZmienneUbezpieczenieMiesiąc5 And dblZmienneZasiłekMiesiąc5 < dblZmienneUbezpieczenieMiesiąc5 Then
            If txtZmienneWynagrodzenieMiesiąc5.Enabled Then txtZmienneWynagrodzenieMiesiąc5.BackColor = Color.Crimson
            If txtZmienneZasiłekMiesiąc5.Enabled Then txtZmienneZasiłekMiesiąc5.BackColor = Color.Crimson
        Else
            If txtZmienneWynagrodzenieMiesiąc5.Enabled Then txtZmienneWynagrodzenieMiesiąc5.BackColor = Color.White Else txtZmienneWynagrodzenieMiesiąc5.BackColor = Color.Empty
            If txtZmienneZasiłekMiesiąc5.Enabled Then txtZmienneZasiłekMiesiąc5.BackColor = Color.White Else txtZmienneZasiłekMiesiąc5.BackColor = Color.Empty
        End If
    End Sub

    ''' <summary>
    ''' Lets code recalculate month 5 without a text change; like ZasiłekMiesiąc4 it returns Nothing
    ''' and leaves its results in the month 5 fields and lblZmienneZasiłekMiesiąc5.
    ''' </summary>
    Public Function ZasiłekMiesiąc5()
        Dim dblUbezpieczeniePodstawaMiesiąc As Double

        'Sprawdzam czy wpisane wynagrodzenia to liczba lub sam przecinek
        If txtZmienneZasiłekMiesiąc5.Text = "" Then
            'Sprawdzam czy wpisane wynagrodzenia to liczba lub sam przecinek
        ElseIf Not IsNumeric(txtZmienneZasiłekMiesiąc5.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' This changes txtZmienneZasiłekMiesiąc5.Text, so the month 5 TextChanged handler runs
            ' its own full recalculation before this function continues.
            txtZmienneZasiłekMiesiąc5.Text = "0,00"
        End If

        If txtZmienneWynagrodzenieMiesiąc5.Text = "" Then txtZmienneWynagrodzenieMiesiąc5.Text = "0,00"

        SumaZmienneZasiłek()

        Double.TryParse(txtZmienneZasiłekMiesiąc5.Text, dblZmienneZasiłekMiesiąc5)
        If dblZmienneZasiłekMiesiąc5 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc5.Value, dblUbezpieczeniePodstawaMiesiąc)
        End If
        dblZmienneUbezpieczenieMiesiąc5 = dblZmienneZasiłekMiesiąc5 / 100
        dblZmienneUbezpieczenieMiesiąc5 = dblZmienneUbezpieczenieMiesiąc5 * dblUbezpieczeniePodstawaMiesiąc
        Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc5.Text, dblZmienneFaktycznyZasiłekMiesiąc5)

        If dblZmienneZasiłekMiesiąc5 > 0 Or dblZmienneFaktycznyZasiłekMiesiąc5 > 0 Or dblZmienneUbezpieczenieMiesiąc5 > 0 Then

            Dim dblStałeZasiłekMiesiąc5 As Double
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc5.Text, dblStałeZasiłekMiesiąc5)
            ' The fixed amount on frmSkładnikiMiesięczne is read on every call but used only when
            ' all three conditions hold.
            If frmSkładnikiMiesięczne.chbUrlop5.Checked = True And dblStałeZasiłekMiesiąc5 > 0 And dblZmienneZasiłekMiesiąc5 > 0 Then
                dblZmienneZasiłekMiesiąc5 = dblZmienneZasiłekMiesiąc5 + dblStałeZasiłekMiesiąc5
                frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc5.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc5 = dblZmienneZasiłekMiesiąc5 / 100
                dblZmienneUbezpieczenieMiesiąc5 = dblZmienneUbezpieczenieMiesiąc5 * dblUbezpieczeniePodstawaMiesiąc
            End If

            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc5.Text = "" Then
                intDniPrzepracowaneMiesiąc5 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc5.Text, intDniPrzepracowaneMiesiąc5)
            End If
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc5.Text, intDniPracyMiesiąc5)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona5.Text, intNieusprawiedliwione5)

            If dblZmienneZasiłekMiesiąc5 >= dblZmienneUbezpieczenieMiesiąc5 Then
                If intDniPrzepracowaneMiesiąc5 > 0 And intDniPrzepracowaneMiesiąc5 < intDniPracyMiesiąc5 Then
                    ' Same proration as the handler: amount 1000 at 10 with 15 of 20 days worked
                    ' and 2 unexcused gives 1080.
                    dblZmiennePodstawaZasiłekMiesiąc5 = ((dblZmienneZasiłekMiesiąc5 - dblZmienneUbezpieczenieMiesiąc5) / intDniPrzepracowaneMiesiąc5) * (intDniPracyMiesiąc5 - intNieusprawiedliwione5)
                Else
                    dblZmiennePodstawaZasiłekMiesiąc5 = dblZmienneZasiłekMiesiąc5 - dblZmienneUbezpieczenieMiesiąc5
                End If
            Else
                dblZmiennePodstawaZasiłekMiesiąc5 = 0
            End If

            Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc5.Text, dblZmienneFaktycznyZasiłekMiesiąc5)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc5.Value, dblUbezpieczeniePodstawaMiesiąc)
            Dim dblUbezpieczenieFaktycznyZasiłekMiesiąc As Double
            dblUbezpieczenieFaktycznyZasiłekMiesiąc = Format(dblZmienneFaktycznyZasiłekMiesiąc5 / 100 * dblUbezpieczeniePodstawaMiesiąc, "0.00")
            dblZmienneFaktycznyZasiłekMiesiąc5 = Format(dblZmienneFaktycznyZasiłekMiesiąc5 - dblUbezpieczenieFaktycznyZasiłekMiesiąc, "0.00")

            dblZmiennePodstawaZasiłekMiesiąc5 = dblZmiennePodstawaZasiłekMiesiąc5 + dblZmienneFaktycznyZasiłekMiesiąc5
            lblZmienneZasiłekMiesiąc5.Text = Format(dblZmiennePodstawaZasiłekMiesiąc5, "0.00")
        Else
            lblZmienneZasiłekMiesiąc5.Text = "0,00"
        End If

        If dblZmiennePodstawaZasiłekMiesiąc5 < 0 Then
            lblZmienneZasiłekMiesiąc5.ForeColor = Color.Red
        Else
            lblZmienneZasiłekMiesiąc5.ForeColor = Color.Black
        End If

        ' With a percentage of 100 or less and non-negative amounts, the amount is never below its
        ' share, so the crimson warning needs a higher percentage or negative input.
        If dblZmienneWynagrodzenieMiesiąc5 < dblZmienneUbezpieczenieMiesiąc5 And dblZmienneZasiłekMiesiąc5 < dblZmienneUbezpieczenieMiesiąc5 Then
            If txtZmienneWynagrodzenieMiesiąc5.Enabled Then txtZmienneWynagrodzenieMiesiąc5.BackColor = Color.Crimson
            If txtZmienneZasiłekMiesiąc5.Enabled Then txtZmienneZasiłekMiesiąc5.BackColor = Color.Crimson
        Else
            If txtZmienneWynagrodzenieMiesiąc5.Enabled Then txtZmienneWynagrodzenieMiesiąc5.BackColor = Color.White Else txtZmienneWynagrodzenieMiesiąc5.BackColor = Color.Empty
            If txtZmienneZasiłekMiesiąc5.Enabled Then txtZmienneZasiłekMiesiąc5.BackColor = Color.White Else txtZmienneZasiłekMiesiąc5.BackColor = Color.Empty
        End If
    End Function

    ''' <summary>
    ''' Month 6 recalculation, run on any text change in the amount or faktyczny box; it reads
    ''' nmrProcentMiesiąc6, chbUrlop6 and the month 6 day boxes from frmSkładnikiMiesięczne.
    ''' </summary>
    Private Sub txtZmienneZasiłekMiesiąc6_TextChanged(sender As Object, e As EventArgs) Handles txtZmienneZasiłekMiesiąc6.TextChanged, txtZmienneFaktycznyZasiłekMiesiąc6.TextChanged
        Dim dblUbezpieczeniePodstawaMiesiąc As Double

        'Sprawdzam czy wpisane wynagrodzenia to liczba lub sam przecinek
        If txtZmienneZasiłekMiesiąc6.Text = "" Then
            'Sprawdzam czy wpisane wynagrodzenia to liczba lub sam przecinek
        ElseIf Not IsNumeric(txtZmienneZasiłekMiesiąc6.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneZasiłekMiesiąc6.Text = "0,00"
        End If

        If txtZmienneWynagrodzenieMiesiąc6.Text = "" Then txtZmienneWynagrodzenieMiesiąc6.Text = "0,00"

        SumaZmienneZasiłek()

        Double.TryParse(txtZmienneZasiłekMiesiąc6.Text, dblZmienneZasiłekMiesiąc6)
        If dblZmienneZasiłekMiesiąc6 > 0 Then
            ' Read only when the amount is positive, so an entry with only a faktyczny amount
            ' still has a zero share at this point.
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc6.Value, dblUbezpieczeniePodstawaMiesiąc)
        End If
        dblZmienneUbezpieczenieMiesiąc6 = dblZmienneZasiłekMiesiąc6 / 100
        dblZmienneUbezpieczenieMiesiąc6 = dblZmienneUbezpieczenieMiesiąc6 * dblUbezpieczeniePodstawaMiesiąc
        Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc6.Text, dblZmienneFaktycznyZasiłekMiesiąc6)

        If dblZmienneZasiłekMiesiąc6 > 0 Or dblZmienneFaktycznyZasiłekMiesiąc6 > 0 Or dblZmienneUbezpieczenieMiesiąc6 > 0 Then

            Dim dblStałeZasiłekMiesiąc6 As Double
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc6.Text, dblStałeZasiłekMiesiąc6)
            If frmSkładnikiMiesięczne.chbUrlop6.Checked = True And dblStałeZasiłekMiesiąc6 > 0 And dblZmienneZasiłekMiesiąc6 > 0 Then
                dblZmienneZasiłekMiesiąc6 = dblZmienneZasiłekMiesiąc6 + dblStałeZasiłekMiesiąc6
                ' The label on frmSkładnikiMiesięczne is overwritten only in this branch; every
                ' other case leaves it as it is.
                frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc6.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc6 = dblZmienneZasiłekMiesiąc6 / 100
                dblZmienneUbezpieczenieMiesiąc6 = dblZmienneUbezpieczenieMiesiąc6 * dblUbezpieczeniePodstawaMiesiąc
            End If

            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc6.Text = "" Then
                intDniPrzepracowaneMiesiąc6 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc6.Text, intDniPrzepracowaneMiesiąc6)
            End If
            ' Both values come from the other form at the moment of the call, so changing the day
            ' boxes there does not update this month until it is recalculated.
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc6.Text, intDniPracyMiesiąc6)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona6.Text, intNieusprawiedliwione6)

            If dblZmienneZasiłekMiesiąc6 >= dblZmienneUbezpieczenieMiesiąc6 Then
                If intDniPrzepracowaneMiesiąc6 > 0 And intDniPrzepracowaneMiesiąc6 < intDniPracyMiesiąc6 Then
                    ' Another example: amount 800, percentage 10, 10 worked of 20 planned, no
                    ' unexcused days give (720 / 10) × 20 = 1440.
                    dblZmiennePodstawaZasiłekMiesiąc6 = ((dblZmienneZasiłekMiesiąc6 - dblZmienneUbezpieczenieMiesiąc6) / intDniPrzepracowaneMiesiąc6) * (intDniPracyMiesiąc6 - intNieusprawiedliwione6)
                Else
                    dblZmiennePodstawaZasiłekMiesiąc6 = dblZmienneZasiłekMiesiąc6 - dblZmienneUbezpieczenieMiesiąc6
                End If
            Else
                dblZmiennePodstawaZasiłekMiesiąc6 = 0
            End If

            Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc6.Text, dblZmienneFaktycznyZasiłekMiesiąc6)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc6.Value, dblUbezpieczeniePodstawaMiesiąc)
            Dim dblUbezpieczenieFaktycznyZasiłekMiesiąc As Double
            dblUbezpieczenieFaktycznyZasiłekMiesiąc = Format(dblZmienneFaktycznyZasiłekMiesiąc6 / 100 * dblUbezpieczeniePodstawaMiesiąc, "0.00")
            ' After rounding, a faktyczny amount of 123,45 at 10 gives a share of 12,35 and a net
            ' of 111,10.
            dblZmienneFaktycznyZasiłekMiesiąc6 = Format(dblZmienneFaktycznyZasiłekMiesiąc6 - dblUbezpieczenieFaktycznyZasiłekMiesiąc, "0.00")

            dblZmiennePodstawaZasiłekMiesiąc6 = dblZmiennePodstawaZasiłekMiesiąc6 + dblZmienneFaktycznyZasiłekMiesiąc6
            lblZmienneZasiłekMiesiąc6.Text = Format(dblZmiennePodstawaZasiłekMiesiąc6, "0.00")
        Else
            lblZmienneZasiłekMiesiąc6.Text = "0,00"
        End If

        ' A negative base can come from unexcused days exceeding planned days or from a negative
        ' faktyczny amount.
        If dblZmiennePodstawaZasiłekMiesiąc6 < 0 Then
            lblZmienneZasiłekMiesiąc6.ForeColor = Color.Red
        Else
            lblZmienneZasiłekMiesiąc6.ForeColor = Color.Black
        End If

        If dblZmienneWynagrodzenieMiesiąc6 < dblZmienneUbezpieczenieMiesiąc6 And dblZmienneZasiłekMiesiąc6 < dblZmienneUbezpieczenieMiesiąc6 Then
            If txtZmienneWynagrodzenieMiesiąc6.Enabled Then txtZmienneWynagrodzenieMiesiąc6.BackColor = Color.Crimson
            If txtZmienneZasiłekMiesiąc6.Enabled Then txtZmienneZasiłekMiesiąc6.BackColor = Color.Crimson
        Else
            ' Each box is coloured on its own, so an enabled and a disabled box in the same month
            ' can end up with different backgrounds.
            If txtZmienneWynagrodzenieMiesiąc6.Enabled Then txtZmienneWynagrodzenieMiesiąc6.BackColor = Color.White Else txtZmienneWynagrodzenieMiesiąc6.BackColor = Color.Empty
            If txtZmienneZasiłekMiesiąc6.Enabled Then txtZmienneZasiłekMiesiąc6.BackColor = Color.White Else txtZmienneZasiłekMiesiąc6.BackColor = Color.Empty
        End If
    End Sub
End Class
