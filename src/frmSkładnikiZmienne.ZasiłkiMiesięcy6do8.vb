' Computes a per-month base for months 6, 7 and 8 from an allowance amount and an invoice amount
' entered on this form, and writes the result to that month's label. Each month reads its
' percentage, fixed allowance, leave checkbox and day counts from frmSkładnikiMiesięczne. Every
' routine runs the same steps in order: it validates the text, calls SumaZmienneZasiłek, parses
' into class-level fields, and derives insurance as amount/100×percent. It then optionally merges
' the fixed amount, scales by days, adds the invoice net of the same percentage, and colours the
' controls. Month 7 has both an event handler and a public function with identical bodies, so an
' edit to one has to be copied into the other.
Partial Public Class frmSkładnikiZmienne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes month 6 from the current text boxes and frmSkładnikiMiesięczne values. It has no
    ''' Handles clause, so it runs only when called, and callers must invoke it after month-6 inputs
    ''' change.
    ''' </summary>
    Public Function ZasiłekMiesiąc6()
        Dim dblProcent, dblWypłata, dblFaktura As Double
        ' Empty text passes without a message; the TryParse below turns it into 0.
        If txtZmienneZasiłekMiesiąc6.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneZasiłekMiesiąc6.Text) Then                                                                                     'walidacja wprowadzanych danych
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' Non-numeric input is replaced rather than rejected, so the calculation continues on
            ' zero instead of stopping.
            Me.txtZmienneZasiłekMiesiąc6.Text = "0,00"
        End If
        ' Only the text box is filled here; dblZmienneWynagrodzenieMiesiąc6 is not parsed from it
        ' in this method, and the highlight test at the end reads whatever that field already
        ' holds.
        If txtZmienneWynagrodzenieMiesiąc6.Text = "" Then Me.txtZmienneWynagrodzenieMiesiąc6.Text = "0,00"
        ' SumaZmienneZasiłek runs before this month's fields are re-parsed and adjusted below, so
        ' it sees the field values from the previous run.
        SumaZmienneZasiłek()
        ' TryParse uses the current culture, which is why the comma form "0,00" written above
        ' reads back as zero; when parsing fails the field is set to 0.
        Double.TryParse(txtZmienneZasiłekMiesiąc6.Text, dblZmienneZasiłekMiesiąc6)
        ' The percentage is read only for a positive allowance. Otherwise dblProcent stays 0, so
        ' the insurance comes out as 0; the invoice deduction below reads it again.
        If dblZmienneZasiłekMiesiąc6 > 0 Then Double.TryParse(CStr(frmSkładnikiMiesięczne.nmrProcentMiesiąc6.Value), dblProcent)                    'Ubezpieczenie
        ' Insurance is the allowance percentage, for example 3000 at 13.71 gives 30 × 13.71 =
        ' 411.30.
        dblZmienneUbezpieczenieMiesiąc6 = dblZmienneZasiłekMiesiąc6 / 100 : dblZmienneUbezpieczenieMiesiąc6 = dblZmienneUbezpieczenieMiesiąc6 * dblProcent
        Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc6.Text, dblZmienneFaktycznyZasiłekMiesiąc6)                                                  'Faktury
        ' When allowance, invoice and insurance are all zero, the Else below shows a base of 0,00.
        If dblZmienneZasiłekMiesiąc6 > 0 Or dblZmienneFaktycznyZasiłekMiesiąc6 > 0 Or dblZmienneUbezpieczenieMiesiąc6 > 0 Then
            ' The fixed amount from the other form is folded in only under the checkbox condition
            ' that follows.
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc6.Text, dblWypłata)                                      'wyjątek wypłata za urlop za niewykorzystywany
            ' The fixed amount is added to the field, so the field no longer matches the text box.
            ' The other form's base label is set to 0,00, so the amount is counted here instead,
            ' and insurance is recomputed on the sum: 3000 + 500 = 3500 at 13.71 gives 479.85.
            ' dblProcent is already loaded because the allowance is positive.
            If frmSkładnikiMiesięczne.chbUrlop6.Checked And dblWypłata > 0 And dblZmienneZasiłekMiesiąc6 > 0 Then
                dblZmienneZasiłekMiesiąc6 = dblZmienneZasiłekMiesiąc6 + dblWypłata
                frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc6.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc6 = dblZmienneZasiłekMiesiąc6 / 100 : dblZmienneUbezpieczenieMiesiąc6 = dblZmienneUbezpieczenieMiesiąc6 * dblProcent
            End If
            ' An empty worked count becomes 0, which selects the unscaled branch below.
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc6.Text = "" Then
                intDniPrzepracowaneMiesiąc6 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc6.Text, intDniPrzepracowaneMiesiąc6)                   ' przepracowane godziny miesiąc przed chorobą
            End If
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc6.Text, intDniPracyMiesiąc6)                       ' Miedzy datami powinien był przepracować godziny przed chorobą
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona6.Text, intNieusprawiedliwione6)
            ' A positive allowance fails this test only when the percentage is above 100. The base
            ' is then 0 and the invoice still adds to it.
            If dblZmienneZasiłekMiesiąc6 >= dblZmienneUbezpieczenieMiesiąc6 Then
                ' Scaling applies only when the worked count is between 1 and one less than the
                ' expected count. For example, (3000 − 411.30) / 10 × (20 − 2) = 258.87 × 18 =
                ' 4659.66. A worked count of 0 never reaches the division.
                If intDniPrzepracowaneMiesiąc6 > 0 And intDniPrzepracowaneMiesiąc6 < intDniPracyMiesiąc6 Then                                               ' Podstawa wypłata przed chorobą
                    dblZmiennePodstawaZasiłekMiesiąc6 = Convert.ToDouble(((dblZmienneZasiłekMiesiąc6 - dblZmienneUbezpieczenieMiesiąc6) / intDniPrzepracowaneMiesiąc6 * (intDniPracyMiesiąc6 - intNieusprawiedliwione6)))
                Else
                    ' A worked count of 0, or one at or above the expected count, keeps the net
                    ' amount as it is.
                    dblZmiennePodstawaZasiłekMiesiąc6 = Convert.ToDouble(dblZmienneZasiłekMiesiąc6 - dblZmienneUbezpieczenieMiesiąc6)
                End If
            Else
                dblZmiennePodstawaZasiłekMiesiąc6 = 0
            End If

            Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc6.Text, dblZmienneFaktycznyZasiłekMiesiąc6)
            Double.TryParse(CStr(frmSkładnikiMiesięczne.nmrProcentMiesiąc6.Value), dblProcent)
            ' Format to "0.00" followed by CDbl rounds the deduction to two decimals in the
            ' current culture; an invoice of 1000 at 13.71 gives 137.10.
            dblFaktura = CDbl(Format((dblZmienneFaktycznyZasiłekMiesiąc6 / 100 * dblProcent), "0.00"))
            ' The net invoice is rounded the same way: 1000 − 137.10 = 862.90.
            dblZmienneFaktycznyZasiłekMiesiąc6 = CDbl(Format((dblZmienneFaktycznyZasiłekMiesiąc6 - dblFaktura), "0.00"))
            ' Continuing the example, 4659.66 + 862.90 gives a base of 5522.56.
            dblZmiennePodstawaZasiłekMiesiąc6 = dblZmiennePodstawaZasiłekMiesiąc6 + dblZmienneFaktycznyZasiłekMiesiąc6                            'Suma podstawy
            lblZmienneZasiłekMiesiąc6.Text = Format(dblZmiennePodstawaZasiłekMiesiąc6, "0.00")
        Else
            ' The base field is not assigned on this path, so the colour test below reads the
            ' value left from the previous run.
            lblZmienneZasiłekMiesiąc6.Text = "0,00"
        End If
        ' A negative base can arise from a negative invoice or allowance, or from an unexcused
        ' count larger than the expected count in the scaled branch.
        If dblZmiennePodstawaZasiłekMiesiąc6 < 0 Then                                  'Kolor wypłaty ubezpieczenie
            lblZmienneZasiłekMiesiąc6.ForeColor = Color.Red
        Else
            lblZmienneZasiłekMiesiąc6.ForeColor = Color.Black
        End If
        ' For a positive allowance this needs a percentage above 100. A negative allowance leaves
        ' dblProcent at 0 and insurance at 0, so it also qualifies when the salary field is below
        ' zero.
        If dblZmienneWynagrodzenieMiesiąc6 < dblZmienneUbezpieczenieMiesiąc6 And dblZmienneZasiłekMiesiąc6 < dblZmienneUbezpieczenieMiesiąc6 Then
            ' Only enabled boxes are highlighted, so a disabled box keeps its look.
            If txtZmienneWynagrodzenieMiesiąc6.Enabled = True Then txtZmienneWynagrodzenieMiesiąc6.BackColor = Color.Crimson
            If txtZmienneZasiłekMiesiąc6.Enabled = True Then txtZmienneZasiłekMiesiąc6.BackColor = Color.Crimson
        Else
            ' Color.Empty returns a disabled box to its default background instead of forcing
            ' white.
            If txtZmienneWynagrodzenieMiesiąc6.Enabled = True Then txtZmienneWynagrodzenieMiesiąc6.BackColor = Color.White Else txtZmienneWynagrodzenieMiesiąc6.BackColor = Color.Empty
            If txtZmienneZasiłekMiesiąc6.Enabled = True Then txtZmienneZasiłekMiesiąc6.BackColor = Color.White Else txtZmienneZasiłekMiesiąc6.BackColor = Color.Empty
        End If
    End Function
    ''' <summary>
    ''' Fires on edits to either the allowance box or the invoice box, so changing the invoice alone
    ''' also recalculates the month-7 base.
    ''' </summary>
    Private Sub txtZmienneZasiłekMiesiąc7_TextChanged(sender As Object, e As EventArgs) Handles txtZmienneZasiłekMiesiąc7.TextChanged, txtZmienneFaktycznyZasiłekMiesiąc7.TextChanged
        Dim dblProcent, dblWypłata, dblFaktura As Double
        ' A blank box passes through and parses as 0 below.
        If txtZmienneZasiłekMiesiąc7.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneZasiłekMiesiąc7.Text) Then                                                                                     'walidacja wprowadzanych danych
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' Setting Text raises TextChanged again, so this handler re-enters with "0,00" and
            ' finishes a full run before this outer run continues and repeats the computation.
            Me.txtZmienneZasiłekMiesiąc7.Text = "0,00"
        End If
        If txtZmienneWynagrodzenieMiesiąc7.Text = "" Then Me.txtZmienneWynagrodzenieMiesiąc7.Text = "0,00"
        SumaZmienneZasiłek()
        Double.TryParse(txtZmienneZasiłekMiesiąc7.Text, dblZmienneZasiłekMiesiąc7)                                                                    'Zasiłki
        ' dblProcent stays 0 unless the allowance is positive, which keeps the insurance at 0 for
        ' a zero or negative allowance.
        If dblZmienneZasiłekMiesiąc7 > 0 Then Double.TryParse(CStr(frmSkładnikiMiesięczne.nmrProcentMiesiąc7.Value), dblProcent)            'Ubezpieczenie
        dblZmienneUbezpieczenieMiesiąc7 = (dblZmienneZasiłekMiesiąc7 / 100) : dblZmienneUbezpieczenieMiesiąc7 = dblZmienneUbezpieczenieMiesiąc7 * dblProcent
        Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc7.Text, dblZmienneFaktycznyZasiłekMiesiąc7)                                   'Faktury
        If dblZmienneZasiłekMiesiąc7 > 0 Or dblZmienneFaktycznyZasiłekMiesiąc7 > 0 Or dblZmienneUbezpieczenieMiesiąc7 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc7.Text, dblWypłata)
            ' All three conditions are evaluated even when the checkbox is clear, since And does
            ' not short-circuit. Each operand is a plain read, so this has no side effect.
            If frmSkładnikiMiesięczne.chbUrlop7.Checked And dblWypłata > 0 And dblZmienneZasiłekMiesiąc7 > 0 Then
                dblZmienneZasiłekMiesiąc7 = dblZmienneZasiłekMiesiąc7 + dblWypłata
                ' Zeroing the other form's month-7 base label keeps the merged fixed amount from
                ' being shown in two places.
                frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc7.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc7 = dblZmienneZasiłekMiesiąc7 / 100 : dblZmienneUbezpieczenieMiesiąc7 = dblZmienneUbezpieczenieMiesiąc7 * dblProcent
            End If
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc7.Text = "" Then
                intDniPrzepracowaneMiesiąc7 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc7.Text, intDniPrzepracowaneMiesiąc7)               ' przepracowane dni 7 miesiąc przed chorobą
            End If
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc7.Text, intDniPracyMiesiąc7)                   ' Miedzy datami powinien był przepracować godziny 7 miesiąc przed chorobą
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona7.Text, intNieusprawiedliwione7)
            ' With a zero allowance both sides are 0, so the test passes and the base starts at 0.
            If dblZmienneZasiłekMiesiąc7 >= dblZmienneUbezpieczenieMiesiąc7 Then
                ' Example: with 5 worked of 21 expected and 1 unexcused, the net amount is divided
                ' by 5 and multiplied by 20.
                If intDniPrzepracowaneMiesiąc7 > 0 And intDniPrzepracowaneMiesiąc7 < intDniPracyMiesiąc7 Then                                'Podstawa 7 miesiąc przed chorobą
                    dblZmiennePodstawaZasiłekMiesiąc7 = Convert.ToDouble(((dblZmienneZasiłekMiesiąc7 - dblZmienneUbezpieczenieMiesiąc7) / intDniPrzepracowaneMiesiąc7 * (intDniPracyMiesiąc7 - intNieusprawiedliwione7)))
                Else
                    dblZmiennePodstawaZasiłekMiesiąc7 = Convert.ToDouble(dblZmienneZasiłekMiesiąc7 - dblZmienneUbezpieczenieMiesiąc7)
                End If
            Else
                dblZmiennePodstawaZasiłekMiesiąc7 = 0
            End If

            ' The text has not changed since the earlier parse, so this reads back the same
            ' invoice value.
            Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc7.Text, dblZmienneFaktycznyZasiłekMiesiąc7)
            ' Reading the percentage again here lets a zero allowance still have its invoice
            ' reduced by the percentage.
            Double.TryParse(CStr(frmSkładnikiMiesięczne.nmrProcentMiesiąc7.Value), dblProcent)
            ' An invoice of 250 at 10 gives a deduction of 25.00 and a net of 225.00.
            dblFaktura = CDbl(Format((dblZmienneFaktycznyZasiłekMiesiąc7 / 100 * dblProcent), "0.00"))
            dblZmienneFaktycznyZasiłekMiesiąc7 = CDbl(Format((dblZmienneFaktycznyZasiłekMiesiąc7 - dblFaktura), "0.00"))
            dblZmiennePodstawaZasiłekMiesiąc7 = dblZmiennePodstawaZasiłekMiesiąc7 + dblZmienneFaktycznyZasiłekMiesiąc7
            lblZmienneZasiłekMiesiąc7.Text = Format(dblZmiennePodstawaZasiłekMiesiąc7, "0.00")
        Else
            ' The invoice was not added and the base field keeps its earlier value on this path.
            lblZmienneZasiłekMiesiąc7.Text = "0,00"
        End If
        ' Red marks a negative base, which a negative invoice amount can produce.
        If dblZmiennePodstawaZasiłekMiesiąc7 < 0 Then                                                                                       'Kolor wypłaty ubezpieczenie
            lblZmienneZasiłekMiesiąc7.ForeColor = Color.Red
        Else
            lblZmienneZasiłekMiesiąc7.ForeColor = Color.Black
        End If
        ' With the leave merge applied, insurance keeps the same ratio to the enlarged allowance,
        ' so the outcome of this test does not change.
        If dblZmienneWynagrodzenieMiesiąc7 < dblZmienneUbezpieczenieMiesiąc7 And dblZmienneZasiłekMiesiąc7 < dblZmienneUbezpieczenieMiesiąc7 Then
            If txtZmienneWynagrodzenieMiesiąc7.Enabled = True Then txtZmienneWynagrodzenieMiesiąc7.BackColor = Color.Crimson
            If txtZmienneZasiłekMiesiąc7.Enabled = True Then txtZmienneZasiłekMiesiąc7.BackColor = Color.Crimson
        Else
            If txtZmienneWynagrodzenieMiesiąc7.Enabled = True Then txtZmienneWynagrodzenieMiesiąc7.BackColor = Color.White Else txtZmienneWynagrodzenieMiesiąc7.BackColor = Color.Empty
            If txtZmienneZasiłekMiesiąc7.Enabled = True Then txtZmienneZasiłekMiesiąc7.BackColor = Color.White Else txtZmienneZasiłekMiesiąc7.BackColor = Color.Empty
        End If
    End Sub
    ''' <summary>
    ''' Same steps as the month-7 handler, for callers that need a month-7 recompute without a text
    ''' change. Keep the two bodies identical so both paths give the same label.
    ''' </summary>
    Public Function ZasiłekMiesiąc7()
        Dim dblProcent, dblWypłata, dblFaktura As Double
        If txtZmienneZasiłekMiesiąc7.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneZasiłekMiesiąc7.Text) Then                                                                                     'walidacja wprowadzanych danych
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' This assignment raises the month-7 TextChanged handler, which computes everything
            ' once before this function goes on to compute it again.
            Me.txtZmienneZasiłekMiesiąc7.Text = "0,00"
        End If
        If txtZmienneWynagrodzenieMiesiąc7.Text = "" Then Me.txtZmienneWynagrodzenieMiesiąc7.Text = "0,00"
        SumaZmienneZasiłek()
        Double.TryParse(txtZmienneZasiłekMiesiąc7.Text, dblZmienneZasiłekMiesiąc7)
        ' As in the handler, the percentage is loaded here only for a positive allowance.
        If dblZmienneZasiłekMiesiąc7 > 0 Then Double.TryParse(CStr(frmSkładnikiMiesięczne.nmrProcentMiesiąc7.Value), dblProcent)
        dblZmienneUbezpieczenieMiesiąc7 = (dblZmienneZasiłekMiesiąc7 / 100) : dblZmienneUbezpieczenieMiesiąc7 = dblZmienneUbezpieczenieMiesiąc7 * dblProcent
        Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc7.Text, dblZmienneFaktycznyZasiłekMiesiąc7)
        If dblZmienneZasiłekMiesiąc7 > 0 Or dblZmienneFaktycznyZasiłekMiesiąc7 > 0 Or dblZmienneUbezpieczenieMiesiąc7 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc7.Text, dblWypłata)
            ' A repeated call adds the fixed amount afresh each time, because the allowance field
            ' is re-parsed from the text box first.
            If frmSkładnikiMiesięczne.chbUrlop7.Checked And dblWypłata > 0 And dblZmienneZasiłekMiesiąc7 > 0 Then
                dblZmienneZasiłekMiesiąc7 = dblZmienneZasiłekMiesiąc7 + dblWypłata
                frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc7.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc7 = dblZmienneZasiłekMiesiąc7 / 100 : dblZmienneUbezpieczenieMiesiąc7 = dblZmienneUbezpieczenieMiesiąc7 * dblProcent
            End If
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc7.Text = "" Then
                intDniPrzepracowaneMiesiąc7 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc7.Text, intDniPrzepracowaneMiesiąc7)
            End If
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc7.Text, intDniPracyMiesiąc7)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona7.Text, intNieusprawiedliwione7)
            If dblZmienneZasiłekMiesiąc7 >= dblZmienneUbezpieczenieMiesiąc7 Then
                ' A worked count equal to the expected count takes the unscaled branch, since the
                ' test uses a strict less-than.
                If intDniPrzepracowaneMiesiąc7 > 0 And intDniPrzepracowaneMiesiąc7 < intDniPracyMiesiąc7 Then
                    dblZmiennePodstawaZasiłekMiesiąc7 = Convert.ToDouble(((dblZmienneZasiłekMiesiąc7 - dblZmienneUbezpieczenieMiesiąc7) / intDniPrzepracowaneMiesiąc7 * (intDniPracyMiesiąc7 - intNieusprawiedliwione7)))
                Else
                    dblZmiennePodstawaZasiłekMiesiąc7 = Convert.ToDouble(dblZmienneZasiłekMiesiąc7 - dblZmienneUbezpieczenieMiesiąc7)
                End If
            Else
                dblZmiennePodstawaZasiłekMiesiąc7 = 0
            End If

            Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc7.Text, dblZmienneFaktycznyZasiłekMiesiąc7)
            Double.TryParse(CStr(frmSkładnikiMiesięczne.nmrProcentMiesiąc7.Value), dblProcent)
            ' The deduction is rounded to two decimals before the subtraction, so the net invoice
            ' is exact to the cent.
            dblFaktura = CDbl(Format((dblZmienneFaktycznyZasiłekMiesiąc7 / 100 * dblProcent), "0.00"))
            dblZmienneFaktycznyZasiłekMiesiąc7 = CDbl(Format((dblZmienneFaktycznyZasiłekMiesiąc7 - dblFaktura), "0.00"))
            dblZmiennePodstawaZasiłekMiesiąc7 = dblZmiennePodstawaZasiłekMiesiąc7 + dblZmienneFaktycznyZasiłekMiesiąc7
            lblZmienneZasiłekMiesiąc7.Text = Format(dblZmiennePodstawaZasiłekMiesiąc7, "0.00")
        Else
            ' Only the label is reset here; the month-7 fields keep the values parsed above.
            lblZmienneZasiłekMiesiąc7.Text = "0,00"
        End If
        If dblZmiennePodstawaZasiłekMiesiąc7 < 0 Then
            lblZmienneZasiłekMiesiąc7.ForeColor = Color.Red
        Else
            lblZmienneZasiłekMiesiąc7.ForeColor = Color.Black
        End If
        ' The result is a visual warning only; nothing is blocked or changed besides the colours.
        If dblZmienneWynagrodzenieMiesiąc7 < dblZmienneUbezpieczenieMiesiąc7 And dblZmienneZasiłekMiesiąc7 < dblZmienneUbezpieczenieMiesiąc7 Then
            If txtZmienneWynagrodzenieMiesiąc7.Enabled = True Then txtZmienneWynagrodzenieMiesiąc7.BackColor = Color.Crimson
            If txtZmienneZasiłekMiesiąc7.Enabled = True Then txtZmienneZasiłekMiesiąc7.BackColor = Color.Crimson
        Else
            If txtZmienneWynagrodzenieMiesiąc7.Enabled = True Then txtZmienneWynagrodzenieMiesiąc7.BackColor = Color.White Else txtZmienneWynagrodzenieMiesiąc7.BackColor = Color.Empty
            If txtZmienneZasiłekMiesiąc7.Enabled = True Then txtZmienneZasiłekMiesiąc7.BackColor = Color.White Else txtZmienneZasiłekMiesiąc7.BackColor = Color.Empty
        End If
    End Function
    ''' <summary>
    ''' Month-8 counterpart of the month-7 handler, reacting to edits in both the allowance box and
    ''' the invoice box.
    ''' </summary>
    Private Sub txtZmienneZasiłekMiesiąc8_TextChanged(sender As Object, e As EventArgs) Handles txtZmienneZasiłekMiesiąc8.TextChanged, txtZmienneFaktycznyZasiłekMiesiąc8.TextChanged
        Dim dblProcent, dblWypłata, dblFaktura As Double
        If txtZmienneZasiłekMiesiąc8.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneZasiłekMiesiąc8.Text) Then                                                                               'walidacja wprowadzanych danych zasiłek
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' This assignment re-raises this handler, so the month-8 calculation runs in the
            ' nested call as well.
            Me.txtZmienneZasiłekMiesiąc8.Text = "0,00"
        End If
        If txtZmienneWynagrodzenieMiesiąc8.Text = "" Then Me.txtZmienneWynagrodzenieMiesiąc8.Text = "0,00"
        SumaZmienneZasiłek()
        Double.TryParse(txtZmienneZasiłekMiesiąc8.Text, dblZmienneZasiłekMiesiąc8)
        ' For a zero or negative allowance dblProcent remains 0, and the insurance computed next
        ' is 0.
        If dblZmienneZasiłekMiesiąc8 > 0 Then Double.TryParse(CStr(frmSkładnikiMiesięczne.nmrProcentMiesiąc8.Value), dblProcent)                  'Ubezpieczenie
        dblZmienneUbezpieczenieMiesiąc8 = dblZmienneZasiłekMiesiąc8 / 100 : dblZmienneUbezpieczenieMiesiąc8 = dblZmienneUbezpieczenieMiesiąc8 * dblProcent
        Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc8.Text, dblZmienneFaktycznyZasiłekMiesiąc8)
        If dblZmienneZasiłekMiesiąc8 > 0 Or dblZmienneFaktycznyZasiłekMiesiąc8 > 0 Or dblZmienneUbezpieczenieMiesiąc8 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc8.Text, dblWypłata)
            ' The checkbox alone is not enough; both the fixed amount and the allowance must be
            ' above zero.
            If frmSkładnikiMiesięczne.chbUrlop8.Checked And dblWypłata > 0 And dblZmienneZasiłekMiesiąc8 > 0 Then
                dblZmienneZasiłekMiesiąc8 = dblZmienneZasiłekMiesiąc8 + dblWypłata
                ' The other form's month-8 base label is cleared because the fixed amount now sits
                ' inside this month's allowance.
                frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc8.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc8 = dblZmienneZasiłekMiesiąc8 / 100 : dblZmienneUbezpieczenieMiesiąc8 = dblZmienneUbezpieczenieMiesiąc8 * dblProcent
            End If
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc8.Text = "" Then
                intDniPrzepracowaneMiesiąc8 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc8.Text, intDniPrzepracowaneMiesiąc8)               ' przepracowane dni 8 miesiąc przed chorobą
            End If
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc8.Text, intDniPracyMiesiąc8)                   ' Miedzy datami powinien był przepracować godziny 8 miesiąc przed chorobą
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona8.Text, intNieusprawiedliwione8)
            ' This is false only when insurance exceeds the allowance, which for a positive
            ' allowance means a percentage over 100.
            If dblZmienneZasiłekMiesiąc8 >= dblZmienneUbezpieczenieMiesiąc8 Then
                ' Example: 8 worked of 20 expected with no unexcused count multiplies the net
                ' amount by 20/8 = 2.5.
                If intDniPrzepracowaneMiesiąc8 > 0 And intDniPrzepracowaneMiesiąc8 < intDniPracyMiesiąc8 Then                                'Podstawa 8 miesiąc przed chorobą
                    dblZmiennePodstawaZasiłekMiesiąc8 = Convert.ToDouble(((dblZmienneZasiłekMiesiąc8 - dblZmienneUbezpieczenieMiesiąc8) / intDniPrzepracowaneMiesiąc8 * (intDniPracyMiesiąc8 - intNieusprawiedliwione8)))
                Else
                    dblZmiennePodstawaZasiłekMiesiąc8 = Convert.ToDouble(dblZmienneZasiłekMiesiąc8 - dblZmienneUbezpieczenieMiesiąc8)
                End If
            Else
                dblZmiennePodstawaZasiłekMiesiąc8 = 0
            End If

            Double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc8.Text, dblZmienneFaktycznyZasiłekMiesiąc8)
            Double.TryParse(CStr(frmSkładnikiMiesięczne.nmrProcentMiesiąc8.Value), dblProcent)
            ' The invoice deduction uses the freshly read percentage even when the allowance is
            ' zero, so 400 at 9.76 gives 39.04.
            dblFaktura = CDbl(Format((dblZmienneFaktycznyZasiłekMiesiąc8 / 100 * dblProcent), "0.00"))
            dblZmienneFaktycznyZasiłekMiesiąc8 = CDbl(Format((dblZmienneFaktycznyZasiłekMiesiąc8 - dblFaktura), "0.00"))
            dblZmiennePodstawaZasiłekMiesiąc8 = dblZmiennePodstawaZasiłekMiesiąc8 + dblZmienneFaktycznyZasiłekMiesiąc8
            lblZmienneZasiłekMiesiąc8.Text = Format(dblZmiennePodstawaZasiłekMiesiąc8, "0.00")
        Else
            ' This branch is reached only when allowance, invoice and insurance are all zero or
            ' below.
            lblZmienneZasiłekMiesiąc8.Text = "0,00"
        End If
        If dblZmiennePodstawaZasiłekMiesiąc8 < 0 Then
            lblZmienneZasiłekMiesiąc8.ForeColor = Color.Red
        Else
            lblZmienneZasiłekMiesiąc8.ForeColor = Color.Black
        End If
        ' The salary field is compared as currently held, because it is not parsed from its box in
        ' this handler.
        If dblZmienneWynagrodzenieMiesiąc8 < dblZmienneUbezpieczenieMiesiąc8 And dblZmienneZasiłekMiesiąc8 < dblZmienneUbezpieczenieMiesiąc8 Then
            If txtZmienneWynagrodzenieMiesiąc8.Enabled = True Then txtZmienneWynagrodzenieMiesiąc8.BackColor = Color.Crimson
            If txtZmienneZasiłekMiesiąc8.Enabled = True Then txtZmienneZasiłekMiesiąc8.BackColor = Color.Crimson
        Else
            If txtZmienneWynagrodzenieMiesiąc8.Enabled = True Then txtZmienneWynagrodzenieMiesiąc8.BackColor = Color.White Else txtZmienneWynagrodzenieMiesiąc8.BackColor = Color.Empty
            If txtZmienneZasiłekMiesiąc8.Enabled = True Then txtZmienneZasiłekMiesiąc8.BackColor = Color.White Else txtZmienneZasiłekMiesiąc8.BackColor = Color.Empty
        End If
    End Sub
End Class
