' Computes, for months 10 to 12, a base from the variable amount and the actual benefit typed on
' this form, using the percent, constant amount, leave checkbox and day counts read from
' frmSkładnikiMiesięczne. Month 10 has ZasiłekMiesiąc10, month 11 has both a TextChanged handler
' and ZasiłekMiesiąc11 with identical steps, and month 12 has a handler. Each one validates the
' amount box and calls SumaZmienneZasiłek. It then takes the share as amount / 100 * percent,
' scales the net amount for partly worked months, adds the actual benefit net of its own share,
' writes the label and colours the label and input boxes. The per-month dbl and int variables it
' fills stay shared after the call.
Partial Public Class frmSkładnikiZmienne
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs only when some caller invokes it, so changes to the month 10 inputs on
    ''' frmSkładnikiMiesięczne refresh this label and the shared month 10 variables only through
    ''' such a call.
    ''' </summary>
    Public Function ZasiłekMiesiąc10() ' zmienny dla ubezpieczenia

        ' An empty amount box is left as it is and later parses to 0; only non-empty text that
        ' IsNumeric rejects is reported and replaced with 0,00.
        If txtZmienneZasiłekMiesiąc10.Text = "" Then
        Else
            If Not IsNumeric(txtZmienneZasiłekMiesiąc10.Text) Then
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
                txtZmienneZasiłekMiesiąc10.Text = "0,00"

            End If
        End If
        ' Only the text is defaulted here; dblZmienneWynagrodzenieMiesiąc10 is not parsed in this
        ' routine, so the colour check at the end compares whatever value it already holds.
        If txtZmienneWynagrodzenieMiesiąc10.Text = "" Then
            txtZmienneWynagrodzenieMiesiąc10.Text = "0,00"
        End If

        ' Runs before this month's variables are reparsed and recomputed below, so anything it
        ' reads from them still holds the previous run's values.
        SumaZmienneZasiłek()

        ' TryParse leaves 0 in the shared variable when the text is empty or unparsable, so every
        ' later test treats such input as no amount.
        Double.TryParse(txtZmienneZasiłekMiesiąc10.Text, dblZmienneZasiłekMiesiąc10)

        Dim dblProcent As Double
        ' The percent is read only for a positive amount; otherwise dblProcent stays 0 and the
        ' share below is 0.
        If dblZmienneZasiłekMiesiąc10 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc10.Value, dblProcent)
        End If

        ' Share is amount / 100 * percent, e.g. 1000 at 13.71 gives 137.10; a percent above 100
        ' makes the share exceed the amount.
        dblZmienneUbezpieczenieMiesiąc10 = dblZmienneZasiłekMiesiąc10 / 100
        dblZmienneUbezpieczenieMiesiąc10 *= dblProcent

        ' Read before the guard so that an actual benefit alone, with an empty amount, still opens
        ' the calculation.
        Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc10.Text, dblZmienneFaktycznyZasiłekMiesiąc10)

        ' Nothing is recomputed when the amount, the actual benefit and the share are all zero;
        ' the Else below then shows a base of 0,00.
        If dblZmienneZasiłekMiesiąc10 > 0 Or dblZmienneFaktycznyZasiłekMiesiąc10 > 0 Or dblZmienneUbezpieczenieMiesiąc10 > 0 Then
            Dim dblZasiłekStały As Double
            ' Gives 0 when the other form's constant amount text is empty or unparsable, which
            ' keeps the leave branch closed.
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc10.Text, dblZasiłekStały)

            ' With the leave box ticked and both amounts positive, the constant amount is added to
            ' the variable one, the other form's base label for it is set to 0,00, and the share
            ' is recomputed on the sum, e.g. 1000 + 500 at 13.71 gives 205.65.
            If frmSkładnikiMiesięczne.chbUrlop10.Checked = True And dblZasiłekStały > 0 And dblZmienneZasiłekMiesiąc10 > 0 Then
                dblZmienneZasiłekMiesiąc10 += dblZasiłekStały
                frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc10.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc10 = dblZmienneZasiłekMiesiąc10 / 100
                dblZmienneUbezpieczenieMiesiąc10 *= dblProcent
            End If

            ' An empty worked-days box means 0, which below selects the unscaled formula.
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc10.Text = "" Then
                intDniPrzepracowaneMiesiąc10 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc10.Text, intDniPrzepracowaneMiesiąc10)
            End If
            ' Empty or invalid planned or unexcused days parse to 0; with 0 planned days the
            ' partial-month test can never pass.
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc10.Text, intDniPracyMiesiąc10)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona10.Text, intNieusprawiedliwione10)

            If dblZmienneZasiłekMiesiąc10 >= dblZmienneUbezpieczenieMiesiąc10 Then 'Brak chorobowego
                ' Requiring 0 < worked < planned also keeps the division by worked days away from
                ' zero.
                If intDniPrzepracowaneMiesiąc10 > 0 And intDniPrzepracowaneMiesiąc10 < intDniPracyMiesiąc10 Then 'Chorobowe fakultatywne
                    ' Scales the net amount from worked days to planned days minus unexcused ones:
                    ' (1000 - 137.10) / 10 * (20 - 2) = 1553.22.
                    dblZmiennePodstawaZasiłekMiesiąc10 = Convert.ToDouble(((dblZmienneZasiłekMiesiąc10 - dblZmienneUbezpieczenieMiesiąc10) / (intDniPrzepracowaneMiesiąc10) * (intDniPracyMiesiąc10 - intNieusprawiedliwione10)))
                Else 'Chorobowe obowiązkowe
                    ' Worked days of 0, or at least the planned days, take the net amount
                    ' unscaled, e.g. 1000 - 137.10 = 862.90.
                    dblZmiennePodstawaZasiłekMiesiąc10 = Convert.ToDouble((dblZmienneZasiłekMiesiąc10 - dblZmienneUbezpieczenieMiesiąc10))
                End If
            Else
                ' A share above the amount zeroes this part, so only the actual benefit added
                ' below remains.
                dblZmiennePodstawaZasiłekMiesiąc10 = 0
            End If

            ' The percent is now read whatever the amount, so an actual benefit with no amount
            ' still has its share deducted.
            Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc10.Text, dblZmienneFaktycznyZasiłekMiesiąc10)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc10.Value, dblProcent)

            ' Format rounds the share to two decimals as text, which converts back to Double here;
            ' 500 at 13.71 gives 68.55, a net of 431.45, and with the example above a base of
            ' 1984.67.
            Dim dblUbezpieczenieZFkatu As Double = Format((dblZmienneFaktycznyZasiłekMiesiąc10 / 100 * dblProcent), "0.00")
            dblZmienneFaktycznyZasiłekMiesiąc10 = Format((dblZmienneFaktycznyZasiłekMiesiąc10 - dblUbezpieczenieZFkatu), "0.00")
            dblZmiennePodstawaZasiłekMiesiąc10 += dblZmienneFaktycznyZasiłekMiesiąc10

            ' Only the display is rounded to two decimals; the shared base variable keeps the
            ' unrounded sum.
            lblZmienneZasiłekMiesiąc10.Text = Format(dblZmiennePodstawaZasiłekMiesiąc10, "0.00")
        Else
            lblZmienneZasiłekMiesiąc10.Text = "0,00"
        End If
        ' In the zero case the base variable is not reset, so this colour follows the value it
        ' kept from an earlier run while the label reads 0,00.
        If dblZmiennePodstawaZasiłekMiesiąc10 < 0 Then
            lblZmienneZasiłekMiesiąc10.ForeColor = Color.Red
        Else
            lblZmienneZasiłekMiesiąc10.ForeColor = Color.Black
        End If
        ' Marks the month when both wage and amount are below the share, e.g. an amount of 1000 at
        ' 120 gives a share of 1200, so any wage under 1200 turns the enabled boxes crimson.
        If dblZmienneWynagrodzenieMiesiąc10 < dblZmienneUbezpieczenieMiesiąc10 And dblZmienneZasiłekMiesiąc10 < dblZmienneUbezpieczenieMiesiąc10 Then
            ' Disabled boxes are not recoloured in this branch and keep their current colour.
            If Me.txtZmienneWynagrodzenieMiesiąc10.Enabled Then
                Me.txtZmienneWynagrodzenieMiesiąc10.BackColor = System.Drawing.Color.Crimson
            End If
            If Me.txtZmienneZasiłekMiesiąc10.Enabled Then
                Me.txtZmienneZasiłekMiesiąc10.BackColor = System.Drawing.Color.Crimson
            End If
        Else
            ' Enabled boxes go white and disabled ones get Color.Empty, which hands them back the
            ' control's default back colour.
            If Me.txtZmienneWynagrodzenieMiesiąc10.Enabled Then
                Me.txtZmienneWynagrodzenieMiesiąc10.BackColor = System.Drawing.Color.White
            Else
                Me.txtZmienneWynagrodzenieMiesiąc10.BackColor = System.Drawing.Color.Empty
            End If
            If Me.txtZmienneZasiłekMiesiąc10.Enabled Then
                Me.txtZmienneZasiłekMiesiąc10.BackColor = System.Drawing.Color.White
            Else
                Me.txtZmienneZasiłekMiesiąc10.BackColor = System.Drawing.Color.Empty
            End If
        End If
    End Function

    ''' <summary>
    ''' Bound to both the amount and the actual-benefit boxes for month 11, so editing either one
    ''' recomputes the month.
    ''' </summary>
    Private Sub txtZmienneZasiłekMiesiąc11_TextChanged(sender As System.Object, e As System.EventArgs) _
        Handles txtZmienneZasiłekMiesiąc11.TextChanged, txtZmienneFaktycznyZasiłekMiesiąc11.TextChanged

        If txtZmienneZasiłekMiesiąc11.Text = "" Then
        Else
            If Not IsNumeric(txtZmienneZasiłekMiesiąc11.Text) Then
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
                ' Setting the text raises TextChanged again, so a nested run completes with 0,00
                ' before this run carries on with the same text.
                txtZmienneZasiłekMiesiąc11.Text = "0,00"

            End If
        End If
        If txtZmienneWynagrodzenieMiesiąc11.Text = "" Then
            txtZmienneWynagrodzenieMiesiąc11.Text = "0,00"
        End If


        ' Called on every keystroke in either bound box, before the month 11 variables are
        ' refreshed.
        SumaZmienneZasiłek()


        Double.TryParse(txtZmienneZasiłekMiesiąc11.Text, dblZmienneZasiłekMiesiąc11)
        Dim dblProcent As Double

        If dblZmienneZasiłekMiesiąc11 > 0 Then
            ' As for month 10, the percent is taken only for a positive amount.
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc11.Value, dblProcent)

        End If

        dblZmienneUbezpieczenieMiesiąc11 = dblZmienneZasiłekMiesiąc11 / 100
        dblZmienneUbezpieczenieMiesiąc11 *= dblProcent

        Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc11.Text, dblZmienneFaktycznyZasiłekMiesiąc11)
        ' Any positive amount, actual benefit or share enters the calculation; otherwise the label
        ' is set to 0,00 below.
        If dblZmienneZasiłekMiesiąc11 > 0 Or dblZmienneFaktycznyZasiłekMiesiąc11 > 0 Or dblZmienneUbezpieczenieMiesiąc11 > 0 Then
            Dim dblZasiłekStały As Double

            Double.TryParse(frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc11.Text, dblZasiłekStały)
            ' Adding the constant amount changes the shared amount variable itself, so the later
            ' comparisons and the highlighting use amount plus constant.
            If frmSkładnikiMiesięczne.chbUrlop11.Checked = True And dblZasiłekStały > 0 And dblZmienneZasiłekMiesiąc11 > 0 Then
                dblZmienneZasiłekMiesiąc11 += dblZasiłekStały
                frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc11.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc11 = dblZmienneZasiłekMiesiąc11 / 100
                dblZmienneUbezpieczenieMiesiąc11 *= dblProcent
            End If

            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc11.Text = "" Then
                intDniPrzepracowaneMiesiąc11 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc11.Text, intDniPrzepracowaneMiesiąc11)
            End If
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc11.Text, intDniPracyMiesiąc11)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona11.Text, intNieusprawiedliwione11)

            If dblZmienneZasiłekMiesiąc11 >= dblZmienneUbezpieczenieMiesiąc11 Then 'Brak chorobowego
                ' Same day scaling as month 10; e.g. 2000 at 10 with 15 of 21 days and 1 unexcused
                ' gives (2000 - 200) / 15 * 20 = 2400.
                If intDniPrzepracowaneMiesiąc11 > 0 And intDniPrzepracowaneMiesiąc11 < intDniPracyMiesiąc11 Then 'Chorobowe fakultatywne
                    dblZmiennePodstawaZasiłekMiesiąc11 = Convert.ToDouble(((dblZmienneZasiłekMiesiąc11 - dblZmienneUbezpieczenieMiesiąc11) / (intDniPrzepracowaneMiesiąc11) * (intDniPracyMiesiąc11 - intNieusprawiedliwione11)))
                Else 'Chorobowe obowiązkowe
                    dblZmiennePodstawaZasiłekMiesiąc11 = Convert.ToDouble((dblZmienneZasiłekMiesiąc11 - dblZmienneUbezpieczenieMiesiąc11))
                End If
            Else
                dblZmiennePodstawaZasiłekMiesiąc11 = 0
            End If

            Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc11.Text, dblZmienneFaktycznyZasiłekMiesiąc11)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc11.Value, dblProcent)

            ' The deducted share and the net actual benefit are rounded to two decimals, while the
            ' scaled part stays unrounded until display.
            Dim dblUbezpieczenieZFkatu As Double = Format((dblZmienneFaktycznyZasiłekMiesiąc11 / 100 * dblProcent), "0.00")
            dblZmienneFaktycznyZasiłekMiesiąc11 = Format((dblZmienneFaktycznyZasiłekMiesiąc11 - dblUbezpieczenieZFkatu), "0.00")
            dblZmiennePodstawaZasiłekMiesiąc11 += dblZmienneFaktycznyZasiłekMiesiąc11
            lblZmienneZasiłekMiesiąc11.Text = Format(dblZmiennePodstawaZasiłekMiesiąc11, "0.00")

        Else
            lblZmienneZasiłekMiesiąc11.Text = "0,00"
        End If
        ' A negative base can come only from negative amounts or benefits that IsNumeric accepted.
        If dblZmiennePodstawaZasiłekMiesiąc11 < 0 Then
            lblZmienneZasiłekMiesiąc11.ForeColor = Color.Red
        Else
            lblZmienneZasiłekMiesiąc11.ForeColor = Color.Black
        End If
        ' Compares against the share recomputed above, which includes the constant amount when the
        ' leave branch ran.
        If dblZmienneWynagrodzenieMiesiąc11 < dblZmienneUbezpieczenieMiesiąc11 And dblZmienneZasiłekMiesiąc11 < dblZmienneUbezpieczenieMiesiąc11 Then
            If Me.txtZmienneWynagrodzenieMiesiąc11.Enabled Then
                Me.txtZmienneWynagrodzenieMiesiąc11.BackColor = System.Drawing.Color.Crimson
            End If
            If Me.txtZmienneZasiłekMiesiąc11.Enabled Then
                Me.txtZmienneZasiłekMiesiąc11.BackColor = System.Drawing.Color.Crimson
            End If
        Else
            If Me.txtZmienneWynagrodzenieMiesiąc11.Enabled Then
                Me.txtZmienneWynagrodzenieMiesiąc11.BackColor = System.Drawing.Color.White
            Else
                Me.txtZmienneWynagrodzenieMiesiąc11.BackColor = System.Drawing.Color.Empty
            End If
            If Me.txtZmienneZasiłekMiesiąc11.Enabled Then
                Me.txtZmienneZasiłekMiesiąc11.BackColor = System.Drawing.Color.White
            Else
                Me.txtZmienneZasiłekMiesiąc11.BackColor = System.Drawing.Color.Empty
            End If
        End If

    End Sub
    ''' <summary>
    ''' Same steps as the month 11 handler; when it resets a non-numeric amount to 0,00, the
    ''' TextChanged it raises runs that handler as well, so the month is computed twice.
    ''' </summary>
    Public Function ZasiłekMiesiąc11() ' zmienny dla ubezpieczenia

        If txtZmienneZasiłekMiesiąc11.Text = "" Then
        Else
            If Not IsNumeric(txtZmienneZasiłekMiesiąc11.Text) Then
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
                txtZmienneZasiłekMiesiąc11.Text = "0,00"

            End If
        End If
        ' As in the handler, the wage text is defaulted but its variable is not parsed.
        If txtZmienneWynagrodzenieMiesiąc11.Text = "" Then
            txtZmienneWynagrodzenieMiesiąc11.Text = "0,00"
        End If

        SumaZmienneZasiłek()

        Double.TryParse(txtZmienneZasiłekMiesiąc11.Text, dblZmienneZasiłekMiesiąc11)

        Dim dblProcent As Double
        ' A zero or negative amount leaves dblProcent at 0, so the share and the leave
        ' recomputation both give 0.
        If dblZmienneZasiłekMiesiąc11 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc11.Value, dblProcent)
        End If

        dblZmienneUbezpieczenieMiesiąc11 = dblZmienneZasiłekMiesiąc11 / 100
        dblZmienneUbezpieczenieMiesiąc11 *= dblProcent

        Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc11.Text, dblZmienneFaktycznyZasiłekMiesiąc11)

        ' With amount, actual benefit and share all zero, the label shows 0,00 and the base
        ' variable is left untouched.
        If dblZmienneZasiłekMiesiąc11 > 0 Or dblZmienneFaktycznyZasiłekMiesiąc11 > 0 Or dblZmienneUbezpieczenieMiesiąc11 > 0 Then
            Dim dblZasiłekStały As Double
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc11.Text, dblZasiłekStały)

            ' The leave branch needs the variable amount positive too, so a constant amount alone
            ' is never moved onto this form.
            If frmSkładnikiMiesięczne.chbUrlop11.Checked = True And dblZasiłekStały > 0 And dblZmienneZasiłekMiesiąc11 > 0 Then
                dblZmienneZasiłekMiesiąc11 += dblZasiłekStały
                frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc11.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc11 = dblZmienneZasiłekMiesiąc11 / 100
                dblZmienneUbezpieczenieMiesiąc11 *= dblProcent
            End If

            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc11.Text = "" Then
                intDniPrzepracowaneMiesiąc11 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc11.Text, intDniPrzepracowaneMiesiąc11)
            End If
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc11.Text, intDniPracyMiesiąc11)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona11.Text, intNieusprawiedliwione11)

            If dblZmienneZasiłekMiesiąc11 >= dblZmienneUbezpieczenieMiesiąc11 Then 'Brak chorobowego
                ' With worked days equal to planned days the test fails and the unscaled formula
                ' applies, e.g. 21 of 21 days gives amount minus share.
                If intDniPrzepracowaneMiesiąc11 > 0 And intDniPrzepracowaneMiesiąc11 < intDniPracyMiesiąc11 Then 'Chorobowe fakultatywne
                    dblZmiennePodstawaZasiłekMiesiąc11 = Convert.ToDouble(((dblZmienneZasiłekMiesiąc11 - dblZmienneUbezpieczenieMiesiąc11) / (intDniPrzepracowaneMiesiąc11) * (intDniPracyMiesiąc11 - intNieusprawiedliwione11)))
                Else 'Chorobowe obowiązkowe
                    dblZmiennePodstawaZasiłekMiesiąc11 = Convert.ToDouble((dblZmienneZasiłekMiesiąc11 - dblZmienneUbezpieczenieMiesiąc11))
                End If
            Else
                dblZmiennePodstawaZasiłekMiesiąc11 = 0
            End If

            ' The actual benefit is parsed again; the value from before the guard is overwritten
            ' here.
            Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc11.Text, dblZmienneFaktycznyZasiłekMiesiąc11)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc11.Value, dblProcent)

            ' E.g. 300 at 10 gives a share of 30.00 and a net of 270.00 added to the base.
            Dim dblUbezpieczenieZFkatu As Double = Format((dblZmienneFaktycznyZasiłekMiesiąc11 / 100 * dblProcent), "0.00")
            dblZmienneFaktycznyZasiłekMiesiąc11 = Format((dblZmienneFaktycznyZasiłekMiesiąc11 - dblUbezpieczenieZFkatu), "0.00")
            dblZmiennePodstawaZasiłekMiesiąc11 += dblZmienneFaktycznyZasiłekMiesiąc11

            lblZmienneZasiłekMiesiąc11.Text = Format(dblZmiennePodstawaZasiłekMiesiąc11, "0.00")
        Else
            lblZmienneZasiłekMiesiąc11.Text = "0,00"
        End If
        ' Reads the shared base, which the zero case above did not reset.
        If dblZmiennePodstawaZasiłekMiesiąc11 < 0 Then
            lblZmienneZasiłekMiesiąc11.ForeColor = Color.Red
        Else
            lblZmienneZasiłekMiesiąc11.ForeColor = Color.Black
        End If
        ' The wage variable is compared as it was left by other code, since this routine only sets
        ' the wage box text.
        If dblZmienneWynagrodzenieMiesiąc11 < dblZmienneUbezpieczenieMiesiąc11 And dblZmienneZasiłekMiesiąc11 < dblZmienneUbezpieczenieMiesiąc11 Then
            If Me.txtZmienneWynagrodzenieMiesiąc11.Enabled Then
                Me.txtZmienneWynagrodzenieMiesiąc11.BackColor = System.Drawing.Color.Crimson
            End If
            If Me.txtZmienneZasiłekMiesiąc11.Enabled Then
                Me.txtZmienneZasiłekMiesiąc11.BackColor = System.Drawing.Color.Crimson
            End If
        Else
            If Me.txtZmienneWynagrodzenieMiesiąc11.Enabled Then
                Me.txtZmienneWynagrodzenieMiesiąc11.BackColor = System.Drawing.Color.White
            Else
                Me.txtZmienneWynagrodzenieMiesiąc11.BackColor = System.Drawing.Color.Empty
            End If
            If Me.txtZmienneZasiłekMiesiąc11.Enabled Then
                Me.txtZmienneZasiłekMiesiąc11.BackColor = System.Drawing.Color.White
            Else
                Me.txtZmienneZasiłekMiesiąc11.BackColor = System.Drawing.Color.Empty
            End If
        End If

    End Function

    ''' <summary>
    ''' Month 12 handler bound to the amount and actual-benefit boxes; same steps as month 11 with
    ''' the month 12 controls on both forms.
    ''' </summary>
    Private Sub txtZmienneZasiłekMiesiąc12_TextChanged(sender As System.Object, e As System.EventArgs) _
        Handles txtZmienneZasiłekMiesiąc12.TextChanged, txtZmienneFaktycznyZasiłekMiesiąc12.TextChanged

        If txtZmienneZasiłekMiesiąc12.Text = "" Then
        Else
            If Not IsNumeric(txtZmienneZasiłekMiesiąc12.Text) Then
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
                ' The reset raises TextChanged, so a nested run computes the month with 0,00
                ' before this run continues.
                txtZmienneZasiłekMiesiąc12.Text = "0,00"

            End If
        End If
        If txtZmienneWynagrodzenieMiesiąc12.Text = "" Then
            txtZmienneWynagrodzenieMiesiąc12.Text = "0,00"
        End If


        SumaZmienneZasiłek()

        Double.TryParse(txtZmienneZasiłekMiesiąc12.Text, dblZmienneZasiłekMiesiąc12)
        Dim dblProcent As Double


        ' The percent is taken only for a positive amount, leaving the share at 0 otherwise.
        If dblZmienneZasiłekMiesiąc12 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc12.Value, dblProcent)
        End If

        dblZmienneUbezpieczenieMiesiąc12 = dblZmienneZasiłekMiesiąc12 / 100
        dblZmienneUbezpieczenieMiesiąc12 *= dblProcent


        Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc12.Text, dblZmienneFaktycznyZasiłekMiesiąc12)
        ' An actual benefit alone is enough to enter the calculation.
        If dblZmienneZasiłekMiesiąc12 > 0 Or dblZmienneFaktycznyZasiłekMiesiąc12 > 0 Or dblZmienneUbezpieczenieMiesiąc12 > 0 Then
            Dim dblZasiłekStały As Double
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc12.Text, dblZasiłekStały)

            ' Ticking the leave box moves a positive constant amount into the variable amount and
            ' clears the other form's base label for month 12.
            If frmSkładnikiMiesięczne.chbUrlop12.Checked = True And dblZasiłekStały > 0 And dblZmienneZasiłekMiesiąc12 > 0 Then
                dblZmienneZasiłekMiesiąc12 += dblZasiłekStały
                frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc12.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc12 = dblZmienneZasiłekMiesiąc12 / 100
                dblZmienneUbezpieczenieMiesiąc12 *= dblProcent
            End If

            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc12.Text = "" Then
                intDniPrzepracowaneMiesiąc12 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc12.Text, intDniPrzepracowaneMiesiąc12)
            End If
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc12.Text, intDniPracyMiesiąc12)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona12.Text, intNieusprawiedliwione12)

            If dblZmienneZasiłekMiesiąc12 >= dblZmienneUbezpieczenieMiesiąc12 Then 'Brak chorobowego

                ' Worked days of 0 or at least the planned days skip the scaling and avoid a
                ' division by zero.
                If intDniPrzepracowaneMiesiąc12 > 0 And intDniPrzepracowaneMiesiąc12 < intDniPracyMiesiąc12 Then 'Chorobowe fakultatywne
                    ' E.g. (1200 - 120) / 8 * (16 - 0) = 2160 for 1200 at 10 with 8 of 16 days.
                    dblZmiennePodstawaZasiłekMiesiąc12 = Convert.ToDouble(((dblZmienneZasiłekMiesiąc12 - dblZmienneUbezpieczenieMiesiąc12) / (intDniPrzepracowaneMiesiąc12) * (intDniPracyMiesiąc12 - intNieusprawiedliwione12)))
                Else 'Chorobowe obowiązkowe
                    dblZmiennePodstawaZasiłekMiesiąc12 = Convert.ToDouble((dblZmienneZasiłekMiesiąc12 - dblZmienneUbezpieczenieMiesiąc12))
                End If
            Else
                ' When the share exceeds the amount only the net actual benefit forms the base.
                dblZmiennePodstawaZasiłekMiesiąc12 = 0
            End If

            Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc12.Text, dblZmienneFaktycznyZasiłekMiesiąc12)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc12.Value, dblProcent)

            ' The percent used here was reread unconditionally, so it applies even when the amount
            ' is 0.
            Dim dblUbezpieczenieZFkatu As Double = Format((dblZmienneFaktycznyZasiłekMiesiąc12 / 100 * dblProcent), "0.00")
            dblZmienneFaktycznyZasiłekMiesiąc12 = Format((dblZmienneFaktycznyZasiłekMiesiąc12 - dblUbezpieczenieZFkatu), "0.00")
            dblZmiennePodstawaZasiłekMiesiąc12 += dblZmienneFaktycznyZasiłekMiesiąc12
            ' The label is rounded for display only; the base variable keeps the full value.
            lblZmienneZasiłekMiesiąc12.Text = Format(dblZmiennePodstawaZasiłekMiesiąc12, "0.00")

        Else
            lblZmienneZasiłekMiesiąc12.Text = "0,00"
        End If
        ' In the zero case this colour reflects the base left by an earlier run.
        If dblZmiennePodstawaZasiłekMiesiąc12 < 0 Then
            lblZmienneZasiłekMiesiąc12.ForeColor = Color.Red
        Else
            lblZmienneZasiłekMiesiąc12.ForeColor = Color.Black
        End If
        ' Crimson needs the share above both wage and amount, which a percent up to 100 on a
        ' non-negative amount cannot give.
        If dblZmienneWynagrodzenieMiesiąc12 < dblZmienneUbezpieczenieMiesiąc12 And dblZmienneZasiłekMiesiąc12 < dblZmienneUbezpieczenieMiesiąc12 Then
            If Me.txtZmienneWynagrodzenieMiesiąc12.Enabled Then
                Me.txtZmienneWynagrodzenieMiesiąc12.BackColor = System.Drawing.Color.Crimson
            End If
            If Me.txtZmienneZasiłekMiesiąc12.Enabled Then
                Me.txtZmienneZasiłekMiesiąc12.BackColor = System.Drawing.Color.Crimson
            End If
        Else
            ' Disabled boxes are reset to Color.Empty rather than white, so they keep the default
            ' disabled look.
            If Me.txtZmienneWynagrodzenieMiesiąc12.Enabled Then
                Me.txtZmienneWynagrodzenieMiesiąc12.BackColor = System.Drawing.Color.White
            Else
                Me.txtZmienneWynagrodzenieMiesiąc12.BackColor = System.Drawing.Color.Empty
            End If
            If Me.txtZmienneZasiłekMiesiąc12.Enabled Then
                Me.txtZmienneZasiłekMiesiąc12.BackColor = System.Drawing.Color.White
            Else
                Me.txtZmienneZasiłekMiesiąc12.BackColor = System.Drawing.Color.Empty
            End If
        End If

    End Sub

End Class
