' Computes, for each of three months, a base from variable pay and shows it in that month's label,
' reading the percentage, fixed pay, leave flag and day counts from frmSkładnikiMiesięczne. Each
' month runs the same steps in order: check the pay text, default the benefit box, call
' SumaZmienne, take the deduction as a percentage of pay, merge fixed pay when the leave box is
' ticked, scale by days worked, add actual pay net of the same percentage, then colour the label
' and the input boxes. Month 1 runs as a function, month 3 as a TextChanged handler, and month 2
' both ways, with identical steps. Results live in month-numbered variables declared outside these
' methods, so each run overwrites them, and other code that reads them sees the latest run.
Partial Public Class frmSkładnikiZmienne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An empty pay box is left alone and later parses to 0; non-numeric text is reported and
    ''' replaced with "0,00", so the parse below never works on text IsNumeric rejected.
    ''' </summary>
    Function WynagrodzenieMiesiąc1()
        If txtZmienneWynagrodzenieMiesiąc1.Text = "" Then
            'nic se nie rób
        Else
            If IsNumeric(txtZmienneWynagrodzenieMiesiąc1.Text) = False Then
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
                txtZmienneWynagrodzenieMiesiąc1.Text = "0,00"
            Else
            End If
        End If

        ' An empty benefit box is filled with "0,00" so it always holds a number.
        If txtZmienneZasiłekMiesiąc1.Text = "" Then
            txtZmienneZasiłekMiesiąc1.Text = "0,00"
        End If

        ' SumaZmienne runs before this month's variables are recomputed, so it sees their values
        ' from the previous run.
        SumaZmienne()

        Dim dblProcent1 As Double
        Dim dblStałe1 As Double

        ' A failed parse leaves the pay at 0, which skips the percentage read on the next line.
        Double.TryParse(txtZmienneWynagrodzenieMiesiąc1.Text, dblZmienneWynagrodzenieMiesiąc1)
        ' The percentage is read only for positive pay, so zero or negative pay gives a deduction
        ' of 0 here.
        If dblZmienneWynagrodzenieMiesiąc1 > 0 Then Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc1.Value, dblProcent1)
        ' Deduction = pay / 100 * percent; for example, 3000 at 10 gives 300.
        dblZmienneUbezpieczenieMiesiąc1 = dblZmienneWynagrodzenieMiesiąc1 / 100
        dblZmienneUbezpieczenieMiesiąc1 *= dblProcent1
        ' Actual pay is parsed now only so the condition below can test it; it is parsed again
        ' before use.
        Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc1)

        ' When variable pay, actual pay and the deduction are all zero, the Else below shows a
        ' base of 0,00.
        If dblZmienneWynagrodzenieMiesiąc1 > 0 Or _
            dblZmienneFaktyczneWynagrodzenieMiesiąc1 > 0 Or _
            dblZmienneUbezpieczenieMiesiąc1 > 0 _
            Then
            ' The fixed pay from the other form is needed only for the leave case just below.
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc1.Text, dblStałe1)

            ' With leave ticked and both fixed and variable pay positive, fixed pay joins the
            ' variable pay, and the deduction is recomputed on the sum; for example, 3000 + 2000
            ' at 10 gives a deduction of 500.
            If frmSkładnikiMiesięczne.chbUrlop1.Checked = True And dblStałe1 > 0 And dblZmienneWynagrodzenieMiesiąc1 > 0 Then
                dblZmienneWynagrodzenieMiesiąc1 = dblZmienneWynagrodzenieMiesiąc1 + dblStałe1
                ' The fixed base on the other form is set to 0,00, so the merged fixed amount
                ' appears only in this month's variable base.
                frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc1.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc1 = dblZmienneWynagrodzenieMiesiąc1 / 100
                dblZmienneUbezpieczenieMiesiąc1 *= dblProcent1
            End If

            ' An empty days-worked box counts as 0 days, which selects the unscaled formula below.
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc1.Text = "" Then
                intDniPrzepracowaneMiesiąc1 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc1.Text, intDniPrzepracowaneMiesiąc1)
            End If

            ' A failed parse of required days or unexcused days leaves that count at 0.
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc1.Text, intDniPracyMiesiąc1)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona1.Text, intNieusprawiedliwione1)

            ' Pay falls below its deduction only for negative pay or a percentage above 100; the
            ' base is then 0 before actual pay is added.
            If dblZmienneWynagrodzenieMiesiąc1 >= dblZmienneUbezpieczenieMiesiąc1 Then
                ' Scaling needs a positive days-worked count (this also avoids dividing by zero)
                ' that is below the required days; otherwise the full net pay is used.
                If intDniPrzepracowaneMiesiąc1 > 0 And intDniPrzepracowaneMiesiąc1 < intDniPracyMiesiąc1 Then
                    ' Net pay per day worked times required days less unexcused days: 2700 net, 15
                    ' of 20 days worked and 2 unexcused gives 2700 / 15 * 18 = 3240.
                    dblZmiennePodstawaWynagrodzenieMiesiąc1 = Convert.ToDouble(dblZmienneWynagrodzenieMiesiąc1 - dblZmienneUbezpieczenieMiesiąc1) / intDniPrzepracowaneMiesiąc1 * (intDniPracyMiesiąc1 - intNieusprawiedliwione1)
                Else
                    dblZmiennePodstawaWynagrodzenieMiesiąc1 = Convert.ToDouble(dblZmienneWynagrodzenieMiesiąc1 - dblZmienneUbezpieczenieMiesiąc1)
                End If
            Else
                ' A result of 0 here can still grow when actual pay is added below.
                dblZmiennePodstawaWynagrodzenieMiesiąc1 = 0
            End If

            Dim dblFWynagrodzenie As Double
            ' Actual pay and the percentage are read again here without the positive-pay test, so
            ' actual pay is reduced by the percentage even when variable pay is 0.
            Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc1)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc1.Value, dblProcent1)
            ' Each Format result is turned back into a Double, so the deduction and net actual pay
            ' are rounded to two places: 1000 at 10 gives 100.00 and then 900.00.
            dblFWynagrodzenie = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc1 / 100 * dblProcent1, "0.00")
            dblZmienneFaktyczneWynagrodzenieMiesiąc1 = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc1 - dblFWynagrodzenie, "0.00")
            ' Net actual pay is added to the variable base after any day scaling, so it is never
            ' scaled.
            dblZmiennePodstawaWynagrodzenieMiesiąc1 = dblZmiennePodstawaWynagrodzenieMiesiąc1 + dblZmienneFaktyczneWynagrodzenieMiesiąc1

            lblZmienneWynagrodzenieMiesiąc1.Text = Format(dblZmiennePodstawaWynagrodzenieMiesiąc1, "0.00")
        Else
            ' The base variable is not reset in this branch, so the colour test below reads the
            ' value left from an earlier run.
            lblZmienneWynagrodzenieMiesiąc1.Text = "0,00"
        End If

        ' A negative base, such as one where unexcused days exceed required days, is shown in red.
        If dblZmiennePodstawaWynagrodzenieMiesiąc1 < 0 Then
            lblZmienneWynagrodzenieMiesiąc1.ForeColor = Color.Red
        Else
            lblZmienneWynagrodzenieMiesiąc1.ForeColor = Color.Black
        End If

        ' Both boxes turn crimson only when pay and the benefit value are both below the
        ' deduction; for example, 100 of pay at 120 percent gives a deduction of 120, so a benefit
        ' under 120 also triggers it. Zero pay gives a deduction of 0 and so never triggers it.
        If dblZmienneWynagrodzenieMiesiąc1 < dblZmienneUbezpieczenieMiesiąc1 And _
            dblZmienneZasiłekMiesiąc1 < dblZmienneUbezpieczenieMiesiąc1 Then
            ' Disabled boxes keep their colour in the crimson case.
            If txtZmienneWynagrodzenieMiesiąc1.Enabled = True Then txtZmienneWynagrodzenieMiesiąc1.BackColor = Color.Crimson
            If txtZmienneZasiłekMiesiąc1.Enabled = True Then txtZmienneZasiłekMiesiąc1.BackColor = Color.Crimson
        Else
            ' Enabled boxes are reset to white; disabled ones get Color.Empty, which makes them
            ' use the default background instead of a fixed colour.
            If txtZmienneWynagrodzenieMiesiąc1.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc1.BackColor = Color.White
            Else
                txtZmienneWynagrodzenieMiesiąc1.BackColor = Color.Empty
            End If
            If txtZmienneZasiłekMiesiąc1.Enabled = True Then
                txtZmienneZasiłekMiesiąc1.BackColor = Color.White
            Else
                txtZmienneZasiłekMiesiąc1.BackColor = Color.Empty
            End If
        End If

    End Function

    ''' <summary>
    ''' Runs when either the month 2 pay box or the month 2 actual pay box changes, so editing
    ''' actual pay alone also recomputes the base.
    ''' </summary>
    Private Sub txtZmienneWynagrodzenieMiesiąc2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc2.TextChanged, txtZmienneWynagrodzenieMiesiąc2.TextChanged
        If txtZmienneWynagrodzenieMiesiąc2.Text = "" Then
            'nic se nie rób
        Else
            ' Replacing bad text with "0,00" changes the box text, so this handler runs again on
            ' the new value before the current run goes on.
            If IsNumeric(txtZmienneWynagrodzenieMiesiąc2.Text) = False Then
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
                txtZmienneWynagrodzenieMiesiąc2.Text = "0,00"
            Else
            End If
        End If

        ' Filling the benefit box does not re-enter this handler, which handles only the two pay
        ' boxes.
        If txtZmienneZasiłekMiesiąc2.Text = "" Then
            txtZmienneZasiłekMiesiąc2.Text = "0,00"
        End If

        ' Shared figures are refreshed first, as in the other months.
        SumaZmienne()

        Dim dblProcent2 As Double
        Dim dblStałe2 As Double

        Double.TryParse(txtZmienneWynagrodzenieMiesiąc2.Text, dblZmienneWynagrodzenieMiesiąc2)
        ' As in month 1, the percentage stays 0 unless pay is positive, so the deduction is 0 for
        ' zero pay.
        If dblZmienneWynagrodzenieMiesiąc2 > 0 Then Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc2.Value, dblProcent2)
        dblZmienneUbezpieczenieMiesiąc2 = dblZmienneWynagrodzenieMiesiąc2 / 100
        dblZmienneUbezpieczenieMiesiąc2 *= dblProcent2
        Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc2.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc2)

        If dblZmienneWynagrodzenieMiesiąc2 > 0 Or _
            dblZmienneFaktyczneWynagrodzenieMiesiąc2 > 0 Or _
            dblZmienneUbezpieczenieMiesiąc2 > 0 _
            Then
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc2.Text, dblStałe2)

            ' Leave merges month 2 fixed pay into variable pay and clears the fixed base label on
            ' the other form.
            If frmSkładnikiMiesięczne.chbUrlop2.Checked = True And dblStałe2 > 0 And dblZmienneWynagrodzenieMiesiąc2 > 0 Then
                dblZmienneWynagrodzenieMiesiąc2 = dblZmienneWynagrodzenieMiesiąc2 + dblStałe2
                frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc2.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc2 = dblZmienneWynagrodzenieMiesiąc2 / 100
                dblZmienneUbezpieczenieMiesiąc2 *= dblProcent2
            End If

            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc2.Text = "" Then
                intDniPrzepracowaneMiesiąc2 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc2.Text, intDniPrzepracowaneMiesiąc2)
            End If

            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc2.Text, intDniPracyMiesiąc2)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona2.Text, intNieusprawiedliwione2)

            If dblZmienneWynagrodzenieMiesiąc2 >= dblZmienneUbezpieczenieMiesiąc2 Then
                ' Unexcused days reduce the required days, not the days worked, in the scaling
                ' below.
                If intDniPrzepracowaneMiesiąc2 > 0 And intDniPrzepracowaneMiesiąc2 < intDniPracyMiesiąc2 Then
                    dblZmiennePodstawaWynagrodzenieMiesiąc2 = Convert.ToDouble(dblZmienneWynagrodzenieMiesiąc2 - dblZmienneUbezpieczenieMiesiąc2) / intDniPrzepracowaneMiesiąc2 * (intDniPracyMiesiąc2 - intNieusprawiedliwione2)
                Else
                    dblZmiennePodstawaWynagrodzenieMiesiąc2 = Convert.ToDouble(dblZmienneWynagrodzenieMiesiąc2 - dblZmienneUbezpieczenieMiesiąc2)
                End If
            Else
                dblZmiennePodstawaWynagrodzenieMiesiąc2 = 0
            End If

            Dim dblFWynagrodzenie As Double
            Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc2.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc2)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc2.Value, dblProcent2)
            ' Rounding through two-decimal text matches month 1, so the same inputs give the same
            ' result in every month.
            dblFWynagrodzenie = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc2 / 100 * dblProcent2, "0.00")
            dblZmienneFaktyczneWynagrodzenieMiesiąc2 = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc2 - dblFWynagrodzenie, "0.00")
            dblZmiennePodstawaWynagrodzenieMiesiąc2 = dblZmiennePodstawaWynagrodzenieMiesiąc2 + dblZmienneFaktyczneWynagrodzenieMiesiąc2

            lblZmienneWynagrodzenieMiesiąc2.Text = Format(dblZmiennePodstawaWynagrodzenieMiesiąc2, "0.00")
        Else
            lblZmienneWynagrodzenieMiesiąc2.Text = "0,00"
        End If

        ' Red marks a negative month 2 base; the value may come from an earlier run when the zero
        ' branch above was taken.
        If dblZmiennePodstawaWynagrodzenieMiesiąc2 < 0 Then
            lblZmienneWynagrodzenieMiesiąc2.ForeColor = Color.Red
        Else
            lblZmienneWynagrodzenieMiesiąc2.ForeColor = Color.Black
        End If

        ' The benefit value used here is the variable as it stands, not text read in this method.
        If dblZmienneWynagrodzenieMiesiąc2 < dblZmienneUbezpieczenieMiesiąc2 And _
            dblZmienneZasiłekMiesiąc2 < dblZmienneUbezpieczenieMiesiąc2 Then
            If txtZmienneWynagrodzenieMiesiąc2.Enabled = True Then txtZmienneWynagrodzenieMiesiąc2.BackColor = Color.Crimson
            If txtZmienneZasiłekMiesiąc2.Enabled = True Then txtZmienneZasiłekMiesiąc2.BackColor = Color.Crimson
        Else
            If txtZmienneWynagrodzenieMiesiąc2.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc2.BackColor = Color.White
            Else
                txtZmienneWynagrodzenieMiesiąc2.BackColor = Color.Empty
            End If
            If txtZmienneZasiłekMiesiąc2.Enabled = True Then
                txtZmienneZasiłekMiesiąc2.BackColor = Color.White
            Else
                txtZmienneZasiłekMiesiąc2.BackColor = Color.Empty
            End If
        End If

    End Sub

    ''' <summary>
    ''' Can be called without a change event and repeats the handler's month 2 steps, so both write
    ''' the same month 2 variables and label.
    ''' </summary>
    Function WynagrodzenieMiesiąc2()
        If txtZmienneWynagrodzenieMiesiąc2.Text = "" Then
            'nic se nie rób
        Else
            If IsNumeric(txtZmienneWynagrodzenieMiesiąc2.Text) = False Then
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
                txtZmienneWynagrodzenieMiesiąc2.Text = "0,00"
            Else
            End If
        End If

        If txtZmienneZasiłekMiesiąc2.Text = "" Then
            txtZmienneZasiłekMiesiąc2.Text = "0,00"
        End If

        SumaZmienne()

        Dim dblProcent2 As Double
        Dim dblStałe2 As Double

        Double.TryParse(txtZmienneWynagrodzenieMiesiąc2.Text, dblZmienneWynagrodzenieMiesiąc2)
        ' The percentage comes from nmrProcentMiesiąc2; its value is converted to text and parsed
        ' as a Double.
        If dblZmienneWynagrodzenieMiesiąc2 > 0 Then Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc2.Value, dblProcent2)
        dblZmienneUbezpieczenieMiesiąc2 = dblZmienneWynagrodzenieMiesiąc2 / 100
        dblZmienneUbezpieczenieMiesiąc2 *= dblProcent2
        Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc2.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc2)

        If dblZmienneWynagrodzenieMiesiąc2 > 0 Or _
            dblZmienneFaktyczneWynagrodzenieMiesiąc2 > 0 Or _
            dblZmienneUbezpieczenieMiesiąc2 > 0 _
            Then
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc2.Text, dblStałe2)

            ' The same leave rule as the handler: fixed pay is merged only when both amounts are
            ' positive.
            If frmSkładnikiMiesięczne.chbUrlop2.Checked = True And dblStałe2 > 0 And dblZmienneWynagrodzenieMiesiąc2 > 0 Then
                dblZmienneWynagrodzenieMiesiąc2 = dblZmienneWynagrodzenieMiesiąc2 + dblStałe2
                frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc2.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc2 = dblZmienneWynagrodzenieMiesiąc2 / 100
                dblZmienneUbezpieczenieMiesiąc2 *= dblProcent2
            End If

            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc2.Text = "" Then
                intDniPrzepracowaneMiesiąc2 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc2.Text, intDniPrzepracowaneMiesiąc2)
            End If

            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc2.Text, intDniPracyMiesiąc2)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona2.Text, intNieusprawiedliwione2)

            ' The base is 0 when pay is under its deduction, which the 0-or-more percent from the
            ' control keeps to the cases above 100 percent or negative pay.
            If dblZmienneWynagrodzenieMiesiąc2 >= dblZmienneUbezpieczenieMiesiąc2 Then
                If intDniPrzepracowaneMiesiąc2 > 0 And intDniPrzepracowaneMiesiąc2 < intDniPracyMiesiąc2 Then
                    dblZmiennePodstawaWynagrodzenieMiesiąc2 = Convert.ToDouble(dblZmienneWynagrodzenieMiesiąc2 - dblZmienneUbezpieczenieMiesiąc2) / intDniPrzepracowaneMiesiąc2 * (intDniPracyMiesiąc2 - intNieusprawiedliwione2)
                Else
                    dblZmiennePodstawaWynagrodzenieMiesiąc2 = Convert.ToDouble(dblZmienneWynagrodzenieMiesiąc2 - dblZmienneUbezpieczenieMiesiąc2)
                End If
            Else
                dblZmiennePodstawaWynagrodzenieMiesiąc2 = 0
            End If

            Dim dblFWynagrodzenie As Double
            Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc2.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc2)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc2.Value, dblProcent2)
            ' Actual pay is reduced by the percentage even when variable pay was 0, since the
            ' percentage is re-read unconditionally here.
            dblFWynagrodzenie = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc2 / 100 * dblProcent2, "0.00")
            dblZmienneFaktyczneWynagrodzenieMiesiąc2 = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc2 - dblFWynagrodzenie, "0.00")
            dblZmiennePodstawaWynagrodzenieMiesiąc2 = dblZmiennePodstawaWynagrodzenieMiesiąc2 + dblZmienneFaktyczneWynagrodzenieMiesiąc2
            lblZmienneWynagrodzenieMiesiąc2.Text = Format(dblZmiennePodstawaWynagrodzenieMiesiąc2, "0.00")
        Else
            lblZmienneWynagrodzenieMiesiąc2.Text = "0,00"
        End If

        If dblZmiennePodstawaWynagrodzenieMiesiąc2 < 0 Then
            lblZmienneWynagrodzenieMiesiąc2.ForeColor = Color.Red
        Else
            lblZmienneWynagrodzenieMiesiąc2.ForeColor = Color.Black
        End If

        ' Box colouring uses the deduction from the last computation, including the leave merge if
        ' it ran.
        If dblZmienneWynagrodzenieMiesiąc2 < dblZmienneUbezpieczenieMiesiąc2 And _
            dblZmienneZasiłekMiesiąc2 < dblZmienneUbezpieczenieMiesiąc2 Then
            If txtZmienneWynagrodzenieMiesiąc2.Enabled = True Then txtZmienneWynagrodzenieMiesiąc2.BackColor = Color.Crimson
            If txtZmienneZasiłekMiesiąc2.Enabled = True Then txtZmienneZasiłekMiesiąc2.BackColor = Color.Crimson
        Else
            If txtZmienneWynagrodzenieMiesiąc2.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc2.BackColor = Color.White
            Else
                txtZmienneWynagrodzenieMiesiąc2.BackColor = Color.Empty
            End If
            If txtZmienneZasiłekMiesiąc2.Enabled = True Then
                txtZmienneZasiłekMiesiąc2.BackColor = Color.White
            Else
                txtZmienneZasiłekMiesiąc2.BackColor = Color.Empty
            End If
        End If

    End Function

    ''' <summary>
    ''' Runs when either the month 3 pay box or the month 3 actual pay box changes, so both inputs
    ''' trigger a full recomputation.
    ''' </summary>
    Private Sub txtZmienneWynagrodzenieMiesiąc3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc3.TextChanged, txtZmienneWynagrodzenieMiesiąc3.TextChanged
        If txtZmienneWynagrodzenieMiesiąc3.Text = "" Then
            'nic se nie rób
        Else
            ' Resetting the text to "0,00" raises TextChanged again, so this handler runs on the
            ' corrected value before the current run finishes.
            If IsNumeric(txtZmienneWynagrodzenieMiesiąc3.Text) = False Then
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
                txtZmienneWynagrodzenieMiesiąc3.Text = "0,00"
            Else
            End If
        End If

        If txtZmienneZasiłekMiesiąc3.Text = "" Then
            txtZmienneZasiłekMiesiąc3.Text = "0,00"
        End If

        SumaZmienne()

        Dim dblProcent3 As Double
        Dim dblStałe3 As Double

        Double.TryParse(txtZmienneWynagrodzenieMiesiąc3.Text, dblZmienneWynagrodzenieMiesiąc3)
        ' With pay of 0 the percentage stays 0, so the deduction and the crimson test both use 0.
        If dblZmienneWynagrodzenieMiesiąc3 > 0 Then Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc3.Value, dblProcent3)
        dblZmienneUbezpieczenieMiesiąc3 = dblZmienneWynagrodzenieMiesiąc3 / 100
        dblZmienneUbezpieczenieMiesiąc3 *= dblProcent3
        Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc3.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc3)

        If dblZmienneWynagrodzenieMiesiąc3 > 0 Or _
            dblZmienneFaktyczneWynagrodzenieMiesiąc3 > 0 Or _
            dblZmienneUbezpieczenieMiesiąc3 > 0 _
            Then
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc3.Text, dblStałe3)

            ' A ticked leave box with zero variable pay leaves the fixed base on the other form
            ' unchanged.
            If frmSkładnikiMiesięczne.chbUrlop3.Checked = True And dblStałe3 > 0 And dblZmienneWynagrodzenieMiesiąc3 > 0 Then
                dblZmienneWynagrodzenieMiesiąc3 = dblZmienneWynagrodzenieMiesiąc3 + dblStałe3
                frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc3.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc3 = dblZmienneWynagrodzenieMiesiąc3 / 100
                dblZmienneUbezpieczenieMiesiąc3 *= dblProcent3
            End If

            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc3.Text = "" Then
                intDniPrzepracowaneMiesiąc3 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc3.Text, intDniPrzepracowaneMiesiąc3)
            End If

            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc3.Text, intDniPracyMiesiąc3)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona3.Text, intNieusprawiedliwione3)

            If dblZmienneWynagrodzenieMiesiąc3 >= dblZmienneUbezpieczenieMiesiąc3 Then
                ' Days worked equal to or above required days give the full net pay; for example,
                ' 20 of 20 days keeps 2700 unscaled.
                If intDniPrzepracowaneMiesiąc3 > 0 And intDniPrzepracowaneMiesiąc3 < intDniPracyMiesiąc3 Then
                    dblZmiennePodstawaWynagrodzenieMiesiąc3 = Convert.ToDouble(dblZmienneWynagrodzenieMiesiąc3 - dblZmienneUbezpieczenieMiesiąc3) / intDniPrzepracowaneMiesiąc3 * (intDniPracyMiesiąc3 - intNieusprawiedliwione3)
                Else
                    dblZmiennePodstawaWynagrodzenieMiesiąc3 = Convert.ToDouble(dblZmienneWynagrodzenieMiesiąc3 - dblZmienneUbezpieczenieMiesiąc3)
                End If
            Else
                dblZmiennePodstawaWynagrodzenieMiesiąc3 = 0
            End If

            Dim dblFWynagrodzenie As Double
            Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc3.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc3)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc3.Value, dblProcent3)
            ' The percentage taken from actual pay is rounded to two places before the
            ' subtraction.
            dblFWynagrodzenie = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc3 / 100 * dblProcent3, "0.00")
            dblZmienneFaktyczneWynagrodzenieMiesiąc3 = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc3 - dblFWynagrodzenie, "0.00")
            dblZmiennePodstawaWynagrodzenieMiesiąc3 = dblZmiennePodstawaWynagrodzenieMiesiąc3 + dblZmienneFaktyczneWynagrodzenieMiesiąc3

            lblZmienneWynagrodzenieMiesiąc3.Text = Format(dblZmiennePodstawaWynagrodzenieMiesiąc3, "0.00")
        Else
            lblZmienneWynagrodzenieMiesiąc3.Text = "0,00"
        End If

        If dblZmiennePodstawaWynagrodzenieMiesiąc3 < 0 Then
            lblZmienneWynagrodzenieMiesiąc3.ForeColor = Color.Red
        Else
            lblZmienneWynagrodzenieMiesiąc3.ForeColor = Color.Black
        End If

        ' The crimson check runs even when the label was set to 0,00 in the zero branch.
        If dblZmienneWynagrodzenieMiesiąc3 < dblZmienneUbezpieczenieMiesiąc3 And _
            dblZmienneZasiłekMiesiąc3 < dblZmienneUbezpieczenieMiesiąc3 Then
            If txtZmienneWynagrodzenieMiesiąc3.Enabled = True Then txtZmienneWynagrodzenieMiesiąc3.BackColor = Color.Crimson
            If txtZmienneZasiłekMiesiąc3.Enabled = True Then txtZmienneZasiłekMiesiąc3.BackColor = Color.Crimson
        Else
            If txtZmienneWynagrodzenieMiesiąc3.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc3.BackColor = Color.White
            Else
                txtZmienneWynagrodzenieMiesiąc3.BackColor = Color.Empty
            End If
            If txtZmienneZasiłekMiesiąc3.Enabled = True Then
                txtZmienneZasiłekMiesiąc3.BackColor = Color.White
            Else
                txtZmienneZasiłekMiesiąc3.BackColor = Color.Empty
            End If
        End If

    End Sub
End Class
