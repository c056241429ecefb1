' Computes a variable-pay base for months 11 and 12 and manages the wage entry boxes. For each
' month the wage box is checked and the allowance box is defaulted. SumaZmienne is then called.
' After that the wage, a percentage and day counts read from frmSkładnikiMiesięczne are combined
' into a base, which is stored in class-level fields and shown in a label. Colours flag a negative
' base or a wage below its deducted share. Month 12 runs these steps from a TextChanged handler
' and from a public function; Click handlers clear a wage box and Leave handlers reformat it to
' two decimals.
Imports System.Math
Partial Public Class frmSkładnikiZmienne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes the month 11 base. It has no return type and sets no return value, so callers
    ''' rely only on the fields, labels and colours it updates. Those results stay in class-level
    ''' fields, so the colour checks at the end read them even when the main branch is skipped.
    ''' </summary>
    Public Function WynagrodzenieMiesiąc11()
        ' Holds the percentage as a Double despite its prefix. Until it is read it is 0.
        Dim intProcent As Double
        Dim dblUrlop11 As Double
        ' An empty wage is left as it is. The later TryParse fails on it and yields 0, so a blank
        ' box counts as no wage.
        If txtZmienneWynagrodzenieMiesiąc11.Text = "" Then
        Else
            ' Non-numeric text is reported and replaced with zero; numeric text passes whatever
            ' its size.
            If Not (IsNumeric(txtZmienneWynagrodzenieMiesiąc11.Text)) Then
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
                txtZmienneWynagrodzenieMiesiąc11.Text = "0,00"
            Else
            End If
        End If
        ' A blank allowance box is filled with zero so it always holds a number.
        If txtZmienneZasiłekMiesiąc11.Text = "" Then
            txtZmienneZasiłekMiesiąc11.Text = "0,00"
        End If
        ' Runs after the texts above have been corrected and before this month's values are
        ' parsed.
        Call SumaZmienne()
        ' TryParse uses the current culture and writes 0 on failure, so "0,00" reads as zero where
        ' the comma is the decimal separator.
        Double.TryParse(txtZmienneWynagrodzenieMiesiąc11.Text, dblZmienneWynagrodzenieMiesiąc11)
        ' The percentage is read only for a positive wage. Otherwise it stays 0, so no share is
        ' deducted from the wage; the actual pay below reads it again.
        If dblZmienneWynagrodzenieMiesiąc11 > 0 Then Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc11.Value, intProcent)
        ' The share is the wage times the percentage over 100. For example, 3000 at 10 gives 300.
        dblZmienneUbezpieczenieMiesiąc11 = dblZmienneWynagrodzenieMiesiąc11 / 100
        dblZmienneUbezpieczenieMiesiąc11 = dblZmienneUbezpieczenieMiesiąc11 * intProcent
        ' The actual pay is parsed here only so the test below can see it; it is parsed again
        ' before use.
        Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc11.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc11)
        ' When wage and actual pay are both zero the Else below shows a base of 0,00.
        If dblZmienneWynagrodzenieMiesiąc11 > 0 Or dblZmienneFaktyczneWynagrodzenieMiesiąc11 > 0 Or dblZmienneUbezpieczenieMiesiąc11 > 0 Then
            ' The fixed wage from the other form is added to the wage when the month's checkbox is
            ' ticked.
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc11.Text, dblUrlop11)
            ' All three conditions must hold. The fixed wage is then folded into this base, the
            ' other form's base label is set to 0,00, and the share is recomputed on the sum, e.g.
            ' 3000 + 2000 = 5000 at 10 gives 500.
            If frmSkładnikiMiesięczne.chbUrlop11.Checked = True And dblUrlop11 > 0 And dblZmienneWynagrodzenieMiesiąc11 > 0 Then
                dblZmienneWynagrodzenieMiesiąc11 = dblZmienneWynagrodzenieMiesiąc11 + dblUrlop11
                frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc11.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc11 = dblZmienneWynagrodzenieMiesiąc11 / 100
                dblZmienneUbezpieczenieMiesiąc11 = dblZmienneUbezpieczenieMiesiąc11 * intProcent
            End If
            ' A blank worked-days box counts as 0 days; text that fails to parse also gives 0.
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc11.Text = "" Then
                intDniPrzepracowaneMiesiąc11 = 0
            Else : Int32.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc11.Text, intDniPrzepracowaneMiesiąc11)
            End If
            ' The required days and the unjustified absences come from the other form and fall
            ' back to 0 if they fail to parse.
            Int32.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc11.Text, intDniPracyMiesiąc11)
            Int32.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona11.Text, intNieusprawiedliwione11)
            ' With a positive wage the share exceeds the wage only when the percentage is above
            ' 100; the base is then set to 0.
            If dblZmienneWynagrodzenieMiesiąc11 >= dblZmienneUbezpieczenieMiesiąc11 Then
                ' The net wage is prorated only when some days were worked but fewer than
                ' required. Because worked days must be above 0, the division never divides by
                ' zero.
                If intDniPrzepracowaneMiesiąc11 > 0 And intDniPrzepracowaneMiesiąc11 < intDniPracyMiesiąc11 Then
                    ' Example: net 2700 with 15 of 20 days worked and 2 unjustified absences gives
                    ' 2700 / 15 * 18 = 3240.
                    dblZmiennePodstawaWynagrodzenieMiesiąc11 = Convert.ToDouble(((dblZmienneWynagrodzenieMiesiąc11 - dblZmienneUbezpieczenieMiesiąc11) / intDniPrzepracowaneMiesiąc11) * (intDniPracyMiesiąc11 - intNieusprawiedliwione11))
                Else
                    ' With 0 worked days, or at least the required days, the net wage is used
                    ' without scaling.
                    dblZmiennePodstawaWynagrodzenieMiesiąc11 = Convert.ToDouble(dblZmienneWynagrodzenieMiesiąc11 - dblZmienneUbezpieczenieMiesiąc11)
                End If
            Else
                dblZmiennePodstawaWynagrodzenieMiesiąc11 = 0
            End If
            Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc11.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc11)
            ' The percentage is read here without the positive-wage test. So with wage 0, actual
            ' pay 1000 and 10 percent, the base is 0 + 900.
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc11.Value, intProcent)
            ' Format rounds the share to two decimals as text, and the assignment turns it back
            ' into a Double using the current culture. For example, 1234,56 at 9,76 gives 120,49.
            Dim dblZmienneFaktyczneWynagrodzenieMiesiąc11Ubezpieczenie As Double = Format(((dblZmienneFaktyczneWynagrodzenieMiesiąc11 / 100)) * intProcent, "0.00")
            ' Continuing that example, the net actual pay is 1234,56 - 120,49 = 1114,07, again
            ' rounded through Format.
            dblZmienneFaktyczneWynagrodzenieMiesiąc11 = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc11 - dblZmienneFaktyczneWynagrodzenieMiesiąc11Ubezpieczenie, "0.00")
            ' The net actual pay is added to the wage base after the proration, so it is never
            ' scaled by days.
            dblZmiennePodstawaWynagrodzenieMiesiąc11 = dblZmiennePodstawaWynagrodzenieMiesiąc11 + dblZmienneFaktyczneWynagrodzenieMiesiąc11
            ' Format with "0.00" uses the culture's decimal separator, which keeps the label in
            ' step with the literal "0,00" used elsewhere.
            lblZmienneWynagrodzenieMiesiąc11.Text = Format(dblZmiennePodstawaWynagrodzenieMiesiąc11, "0.00")
        Else : lblZmienneWynagrodzenieMiesiąc11.Text = "0,00"
        End If
        ' The base goes negative when, for example, the unjustified absences exceed the required
        ' days: 3000 over 10 worked days with 20 required and 25 unjustified gives 300 * -5 =
        ' -1500.
        If dblZmiennePodstawaWynagrodzenieMiesiąc11 < 0 Then
            lblZmienneWynagrodzenieMiesiąc11.ForeColor = System.Drawing.Color.Red
        Else
            lblZmienneWynagrodzenieMiesiąc11.ForeColor = System.Drawing.Color.Black
        End If
        ' The allowance field is not assigned in this method. With a non-negative wage and a
        ' percentage of at most 100 this test is false, so crimson needs a percentage above 100 or
        ' negative entries.
        If dblZmienneWynagrodzenieMiesiąc11 < dblZmienneUbezpieczenieMiesiąc11 And dblZmienneZasiłekMiesiąc11 < dblZmienneUbezpieczenieMiesiąc11 Then
            ' Only enabled boxes are tinted crimson, so a disabled box keeps its current colour in
            ' this case.
            If txtZmienneWynagrodzenieMiesiąc11.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc11.BackColor = System.Drawing.Color.Crimson
            End If
            If txtZmienneZasiłekMiesiąc11.Enabled = True Then
                txtZmienneZasiłekMiesiąc11.BackColor = System.Drawing.Color.Crimson
            End If
        Else
            ' Setting BackColor to Color.Empty makes a disabled box fall back to its default
            ' colour instead of white.
            If txtZmienneWynagrodzenieMiesiąc11.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc11.BackColor = System.Drawing.Color.White
            Else
                txtZmienneWynagrodzenieMiesiąc11.BackColor = System.Drawing.Color.Empty
            End If
            If txtZmienneZasiłekMiesiąc11.Enabled = True Then
                txtZmienneZasiłekMiesiąc11.BackColor = System.Drawing.Color.White
            Else
                txtZmienneZasiłekMiesiąc11.BackColor = System.Drawing.Color.Empty
            End If
        End If
    End Function

    ''' <summary>
    ''' Recomputes the month 12 base on each text change of the wage box or the actual-pay box,
    ''' using the same steps as WynagrodzenieMiesiąc11 with the month 12 controls and fields.
    ''' </summary>
    Private Sub txtZmienneWynagrodzenieMiesiąc12_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc12.TextChanged, txtZmienneFaktyczneWynagrodzenieMiesiąc12.TextChanged
        Dim intProcent As Double
        Dim dblUrlop12 As Double
        If txtZmienneWynagrodzenieMiesiąc12.Text = "" Then
        Else
            ' Replacing non-numeric text with "0,00" raises TextChanged again, so this handler
            ' runs once more inside itself. The numeric text stops the nesting, and the outer call
            ' then finishes the computation.
            If Not (IsNumeric(txtZmienneWynagrodzenieMiesiąc12.Text)) Then
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
                txtZmienneWynagrodzenieMiesiąc12.Text = "0,00"
            Else
            End If
        End If
        ' Setting the allowance text does not re-enter this handler, because only the wage and
        ' actual-pay boxes are wired to it.
        If txtZmienneZasiłekMiesiąc12.Text = "" Then
            txtZmienneZasiłekMiesiąc12.Text = "0,00"
        End If
        Call SumaZmienne()
        Double.TryParse(txtZmienneWynagrodzenieMiesiąc12.Text, dblZmienneWynagrodzenieMiesiąc12)
        ' As in month 11, a zero or negative wage leaves the percentage at 0, so no share comes
        ' off the wage.
        If dblZmienneWynagrodzenieMiesiąc12 > 0 Then Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc12.Value, intProcent)
        dblZmienneUbezpieczenieMiesiąc12 = dblZmienneWynagrodzenieMiesiąc12 / 100
        dblZmienneUbezpieczenieMiesiąc12 = dblZmienneUbezpieczenieMiesiąc12 * intProcent
        Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc12.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc12)
        If dblZmienneWynagrodzenieMiesiąc12 > 0 Or dblZmienneFaktyczneWynagrodzenieMiesiąc12 > 0 Or dblZmienneUbezpieczenieMiesiąc12 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc12.Text, dblUrlop12)
            ' When the checkbox is ticked, the fixed wage of month 12 is moved into this base and
            ' the other form's base label is set to 0,00.
            If frmSkładnikiMiesięczne.chbUrlop12.Checked = True And dblUrlop12 > 0 And dblZmienneWynagrodzenieMiesiąc12 > 0 Then
                dblZmienneWynagrodzenieMiesiąc12 = dblZmienneWynagrodzenieMiesiąc12 + dblUrlop12
                frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc12.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc12 = dblZmienneWynagrodzenieMiesiąc12 / 100
                dblZmienneUbezpieczenieMiesiąc12 = dblZmienneUbezpieczenieMiesiąc12 * intProcent
            End If
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc12.Text = "" Then
                intDniPrzepracowaneMiesiąc12 = 0
            Else : Int32.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc12.Text, intDniPrzepracowaneMiesiąc12)
            End If
            Int32.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc12.Text, intDniPracyMiesiąc12)
            Int32.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona12.Text, intNieusprawiedliwione12)
            If dblZmienneWynagrodzenieMiesiąc12 >= dblZmienneUbezpieczenieMiesiąc12 Then
                ' Proration applies only for 1 up to one less than the required days, for example
                ' 10 of 21 worked days.
                If intDniPrzepracowaneMiesiąc12 > 0 And intDniPrzepracowaneMiesiąc12 < intDniPracyMiesiąc12 Then
                    dblZmiennePodstawaWynagrodzenieMiesiąc12 = Convert.ToDouble(((dblZmienneWynagrodzenieMiesiąc12 - dblZmienneUbezpieczenieMiesiąc12) / intDniPrzepracowaneMiesiąc12) * (intDniPracyMiesiąc12 - intNieusprawiedliwione12))
                Else
                    dblZmiennePodstawaWynagrodzenieMiesiąc12 = Convert.ToDouble(dblZmienneWynagrodzenieMiesiąc12 - dblZmienneUbezpieczenieMiesiąc12)
                End If
            Else
                dblZmiennePodstawaWynagrodzenieMiesiąc12 = 0
            End If
            Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc12.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc12)
            ' The percentage is read again for the actual pay, so that share is deducted even when
            ' the wage is zero.
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc12.Value, intProcent)
            Dim dblZmienneFaktyczneWynagrodzenieMiesiąc12Ubezpieczenie As Double = Format(((dblZmienneFaktyczneWynagrodzenieMiesiąc12 / 100)) * intProcent, "0.00")
            dblZmienneFaktyczneWynagrodzenieMiesiąc12 = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc12 - dblZmienneFaktyczneWynagrodzenieMiesiąc12Ubezpieczenie, "0.00")
            dblZmiennePodstawaWynagrodzenieMiesiąc12 = dblZmiennePodstawaWynagrodzenieMiesiąc12 + dblZmienneFaktyczneWynagrodzenieMiesiąc12
            lblZmienneWynagrodzenieMiesiąc12.Text = Format(dblZmiennePodstawaWynagrodzenieMiesiąc12, "0.00")
        Else : lblZmienneWynagrodzenieMiesiąc12.Text = "0,00"
        End If
        ' A base left over from an earlier run is still tested here when the main branch took its
        ' Else.
        If dblZmiennePodstawaWynagrodzenieMiesiąc12 < 0 Then
            lblZmienneWynagrodzenieMiesiąc12.ForeColor = System.Drawing.Color.Red
        Else
            lblZmienneWynagrodzenieMiesiąc12.ForeColor = System.Drawing.Color.Black
        End If
        ' Both boxes turn crimson only when the wage and the allowance are each below the share.
        If dblZmienneWynagrodzenieMiesiąc12 < dblZmienneUbezpieczenieMiesiąc12 And dblZmienneZasiłekMiesiąc12 < dblZmienneUbezpieczenieMiesiąc12 Then
            If txtZmienneWynagrodzenieMiesiąc12.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc12.BackColor = System.Drawing.Color.Crimson
            End If
            If txtZmienneZasiłekMiesiąc12.Enabled = True Then
                txtZmienneZasiłekMiesiąc12.BackColor = System.Drawing.Color.Crimson
            End If
        Else
            If txtZmienneWynagrodzenieMiesiąc12.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc12.BackColor = System.Drawing.Color.White
            Else
                txtZmienneWynagrodzenieMiesiąc12.BackColor = System.Drawing.Color.Empty
            End If
            If txtZmienneZasiłekMiesiąc12.Enabled = True Then
                txtZmienneZasiłekMiesiąc12.BackColor = System.Drawing.Color.White
            Else
                txtZmienneZasiłekMiesiąc12.BackColor = System.Drawing.Color.Empty
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs the same month 12 computation as the TextChanged handler, for callers that need it
    ''' without a text change. It returns no value.
    ''' </summary>
    Public Function WynagrodzenieMiesiąc12()
        Dim intProcent As Double
        Dim dblUrlop12 As Double
        If txtZmienneWynagrodzenieMiesiąc12.Text = "" Then
        Else
            If Not (IsNumeric(txtZmienneWynagrodzenieMiesiąc12.Text)) Then
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
                ' This assignment raises TextChanged on the wage box, so the handler above also
                ' recomputes month 12 before this function continues.
                txtZmienneWynagrodzenieMiesiąc12.Text = "0,00"
            Else
            End If
        End If
        If txtZmienneZasiłekMiesiąc12.Text = "" Then
            txtZmienneZasiłekMiesiąc12.Text = "0,00"
        End If
        ' As in the other routines, the total is refreshed before this month's values are parsed.
        Call SumaZmienne()
        Double.TryParse(txtZmienneWynagrodzenieMiesiąc12.Text, dblZmienneWynagrodzenieMiesiąc12)
        If dblZmienneWynagrodzenieMiesiąc12 > 0 Then Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc12.Value, intProcent)
        dblZmienneUbezpieczenieMiesiąc12 = dblZmienneWynagrodzenieMiesiąc12 / 100
        dblZmienneUbezpieczenieMiesiąc12 = dblZmienneUbezpieczenieMiesiąc12 * intProcent

        Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc12.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc12)
        ' When nothing is positive, the label shows 0,00 but the base field keeps its last value.
        If dblZmienneWynagrodzenieMiesiąc12 > 0 Or dblZmienneFaktyczneWynagrodzenieMiesiąc12 > 0 Or dblZmienneUbezpieczenieMiesiąc12 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc12.Text, dblUrlop12)
            If frmSkładnikiMiesięczne.chbUrlop12.Checked = True And dblUrlop12 > 0 And dblZmienneWynagrodzenieMiesiąc12 > 0 Then
                dblZmienneWynagrodzenieMiesiąc12 = dblZmienneWynagrodzenieMiesiąc12 + dblUrlop12
                frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc12.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc12 = dblZmienneWynagrodzenieMiesiąc12 / 100
                dblZmienneUbezpieczenieMiesiąc12 = dblZmienneUbezpieczenieMiesiąc12 * intProcent
            End If
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc12.Text = "" Then
                intDniPrzepracowaneMiesiąc12 = 0
            Else : Int32.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc12.Text, intDniPrzepracowaneMiesiąc12)
            End If
            Int32.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc12.Text, intDniPracyMiesiąc12)
            Int32.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona12.Text, intNieusprawiedliwione12)
            ' A base of 0 is stored when the share exceeds the wage.
            If dblZmienneWynagrodzenieMiesiąc12 >= dblZmienneUbezpieczenieMiesiąc12 Then
                If intDniPrzepracowaneMiesiąc12 > 0 And intDniPrzepracowaneMiesiąc12 < intDniPracyMiesiąc12 Then
                    dblZmiennePodstawaWynagrodzenieMiesiąc12 = Convert.ToDouble(((dblZmienneWynagrodzenieMiesiąc12 - dblZmienneUbezpieczenieMiesiąc12) / intDniPrzepracowaneMiesiąc12) * (intDniPracyMiesiąc12 - intNieusprawiedliwione12))
                Else
                    dblZmiennePodstawaWynagrodzenieMiesiąc12 = Convert.ToDouble(dblZmienneWynagrodzenieMiesiąc12 - dblZmienneUbezpieczenieMiesiąc12)
                End If
            Else
                dblZmiennePodstawaWynagrodzenieMiesiąc12 = 0
            End If
            ' The actual pay is parsed again. Its text has not changed since the earlier parse, so
            ' the value is the same.
            Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc12.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc12)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc12.Value, intProcent)
            Dim dblZmienneFaktyczneWynagrodzenieMiesiąc12Ubezpieczenie As Double = Format(((dblZmienneFaktyczneWynagrodzenieMiesiąc12 / 100)) * intProcent, "0.00")
            dblZmienneFaktyczneWynagrodzenieMiesiąc12 = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc12 - dblZmienneFaktyczneWynagrodzenieMiesiąc12Ubezpieczenie, "0.00")
            dblZmiennePodstawaWynagrodzenieMiesiąc12 = dblZmiennePodstawaWynagrodzenieMiesiąc12 + dblZmienneFaktyczneWynagrodzenieMiesiąc12
            lblZmienneWynagrodzenieMiesiąc12.Text = Format(dblZmiennePodstawaWynagrodzenieMiesiąc12, "0.00")
        Else : lblZmienneWynagrodzenieMiesiąc12.Text = "0,00"
        End If
        ' Red marks a negative base; any other value, including zero, is shown in black.
        If dblZmiennePodstawaWynagrodzenieMiesiąc12 < 0 Then
            lblZmienneWynagrodzenieMiesiąc12.ForeColor = System.Drawing.Color.Red
        Else
            lblZmienneWynagrodzenieMiesiąc12.ForeColor = System.Drawing.Color.Black
        End If
        ' The crimson test compares against the share computed at the top, or the recomputed share
        ' when the fixed wage was added.
        If dblZmienneWynagrodzenieMiesiąc12 < dblZmienneUbezpieczenieMiesiąc12 And dblZmienneZasiłekMiesiąc12 < dblZmienneUbezpieczenieMiesiąc12 Then
            If txtZmienneWynagrodzenieMiesiąc12.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc12.BackColor = System.Drawing.Color.Crimson
            End If
            If txtZmienneZasiłekMiesiąc12.Enabled = True Then
                txtZmienneZasiłekMiesiąc12.BackColor = System.Drawing.Color.Crimson
            End If
        Else
            If txtZmienneWynagrodzenieMiesiąc12.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc12.BackColor = System.Drawing.Color.White
            Else
                txtZmienneWynagrodzenieMiesiąc12.BackColor = System.Drawing.Color.Empty
            End If
            If txtZmienneZasiłekMiesiąc12.Enabled = True Then
                txtZmienneZasiłekMiesiąc12.BackColor = System.Drawing.Color.White
            Else
                txtZmienneZasiłekMiesiąc12.BackColor = System.Drawing.Color.Empty
            End If
        End If
    End Function
    ''' <summary>
    ''' Clearing the box on click lets the user type a new amount without deleting the old one; the
    ''' Leave handler restores 0,00 if nothing is typed.
    ''' </summary>
    Private Sub txtZmienneWynagrodzenieMiesiąc1_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc1.Click
        txtZmienneWynagrodzenieMiesiąc1.Text = ""
    End Sub
    ''' <summary>
    ''' A click on TextBox1 clears the month 2 wage box, not TextBox1.
    ''' </summary>
    Private Sub txtZmienneWynagrodzenieMiesiąc2_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc2.Click, TextBox1.Click
        txtZmienneWynagrodzenieMiesiąc2.Text = ""
    End Sub
    Private Sub txtZmienneWynagrodzenieMiesiąc3_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc3.Click
        txtZmienneWynagrodzenieMiesiąc3.Text = ""
    End Sub
    Private Sub txtZmienneWynagrodzenieMiesiąc4_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc4.Click
        txtZmienneWynagrodzenieMiesiąc4.Text = ""
    End Sub
    Private Sub txtZmienneWynagrodzenieMiesiąc5_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc5.Click
        txtZmienneWynagrodzenieMiesiąc5.Text = ""
    End Sub
    Private Sub txtZmienneWynagrodzenieMiesiąc6_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc6.Click
        txtZmienneWynagrodzenieMiesiąc6.Text = ""
    End Sub
    Private Sub txtZmienneWynagrodzenieMiesiąc7_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc7.Click
        txtZmienneWynagrodzenieMiesiąc7.Text = ""
    End Sub
    Private Sub txtZmienneWynagrodzenieMiesiąc8_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc8.Click
        txtZmienneWynagrodzenieMiesiąc8.Text = ""
    End Sub
    Private Sub txtZmienneWynagrodzenieMiesiąc9_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc9.Click
        txtZmienneWynagrodzenieMiesiąc9.Text = ""
    End Sub
    Private Sub txtZmienneWynagrodzenieMiesiąc10_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc10.Click
        txtZmienneWynagrodzenieMiesiąc10.Text = ""
    End Sub
    Private Sub txtZmienneWynagrodzenieMiesiąc11_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc11.Click
        txtZmienneWynagrodzenieMiesiąc11.Text = ""
    End Sub
    ''' <summary>
    ''' Clearing the month 12 box raises TextChanged, so its base is recomputed with an empty wage,
    ''' which counts as 0.
    ''' </summary>
    Private Sub txtZmienneWynagrodzenieMiesiąc12_Click(sender As System.Object, e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc12.Click
        txtZmienneWynagrodzenieMiesiąc12.Text = ""
    End Sub
    ''' <summary>
    ''' A blank box becomes "0,00", and the text is then reparsed and rewritten with two decimals,
    ''' e.g. 1234,5 becomes 1234,50. TryParse turns unparsable text into 0,00 instead of failing.
    ''' </summary>
    Private Sub txtZmienneWynagrodzenieMiesiąc1_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc1.Leave
        Dim dblTemp As Double
        If txtZmienneWynagrodzenieMiesiąc1.Text = "" Then txtZmienneWynagrodzenieMiesiąc1.Text = "0,00"
        Double.TryParse(txtZmienneWynagrodzenieMiesiąc1.Text, dblTemp)
        txtZmienneWynagrodzenieMiesiąc1.Text = Format(dblTemp, "0.00")
    End Sub
    ''' <summary>
    ''' Leaving TextBox1 also reformats the month 2 box. Here the text is converted to Double by
    ''' assignment, which throws InvalidCastException on non-numeric text instead of falling back to
    ''' zero.
    ''' </summary>
    Private Sub txtZmienneWynagrodzenieMiesiąc2_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc2.Leave, TextBox1.Leave
        Dim dblTemp As Double
        If txtZmienneWynagrodzenieMiesiąc2.Text = "" Then txtZmienneWynagrodzenieMiesiąc2.Text = "0,00"
        dblTemp = txtZmienneWynagrodzenieMiesiąc2.Text
        txtZmienneWynagrodzenieMiesiąc2.Text = Format(dblTemp, "0.00")
    End Sub
    ''' <summary>
    ''' Months 3 to 10 repeat the month 2 steps for their own boxes, with the same conversion by
    ''' assignment.
    ''' </summary>
    Private Sub txtZmienneWynagrodzenieMiesiąc3_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc3.Leave
        Dim dblTemp As Double
        If txtZmienneWynagrodzenieMiesiąc3.Text = "" Then txtZmienneWynagrodzenieMiesiąc3.Text = "0,00"
        dblTemp = txtZmienneWynagrodzenieMiesiąc3.Text
        txtZmienneWynagrodzenieMiesiąc3.Text = Format(dblTemp, "0.00")
    End Sub
    Private Sub txtZmienneWynagrodzenieMiesiąc4_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc4.Leave
        Dim dblTemp As Double
        If txtZmienneWynagrodzenieMiesiąc4.Text = "" Then txtZmienneWynagrodzenieMiesiąc4.Text = "0,00"
        dblTemp = txtZmienneWynagrodzenieMiesiąc4.Text
        txtZmienneWynagrodzenieMiesiąc4.Text = Format(dblTemp, "0.00")
    End Sub
    Private Sub txtZmienneWynagrodzenieMiesiąc5_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc5.Leave
        Dim dblTemp As Double
        If txtZmienneWynagrodzenieMiesiąc5.Text = "" Then txtZmienneWynagrodzenieMiesiąc5.Text = "0,00"
        dblTemp = txtZmienneWynagrodzenieMiesiąc5.Text
        txtZmienneWynagrodzenieMiesiąc5.Text = Format(dblTemp, "0.00")
    End Sub
    Private Sub txtZmienneWynagrodzenieMiesiąc6_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc6.Leave
        Dim dblTemp As Double
        If txtZmienneWynagrodzenieMiesiąc6.Text = "" Then txtZmienneWynagrodzenieMiesiąc6.Text = "0,00"
        dblTemp = txtZmienneWynagrodzenieMiesiąc6.Text
        txtZmienneWynagrodzenieMiesiąc6.Text = Format(dblTemp, "0.00")
    End Sub
    Private Sub txtZmienneWynagrodzenieMiesiąc7_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc7.Leave
        Dim dblTemp As Double
        If txtZmienneWynagrodzenieMiesiąc7.Text = "" Then txtZmienneWynagrodzenieMiesiąc7.Text = "0,00"
        dblTemp = txtZmienneWynagrodzenieMiesiąc7.Text
        txtZmienneWynagrodzenieMiesiąc7.Text = Format(dblTemp, "0.00")
    End Sub
    Private Sub txtZmienneWynagrodzenieMiesiąc8_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc8.Leave
        Dim dblTemp As Double
        If txtZmienneWynagrodzenieMiesiąc8.Text = "" Then txtZmienneWynagrodzenieMiesiąc8.Text = "0,00"
        dblTemp = txtZmienneWynagrodzenieMiesiąc8.Text
        txtZmienneWynagrodzenieMiesiąc8.Text = Format(dblTemp, "0.00")
    End Sub
    Private Sub txtZmienneWynagrodzenieMiesiąc9_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc9.Leave
        Dim dblTemp As Double
        If txtZmienneWynagrodzenieMiesiąc9.Text = "" Then txtZmienneWynagrodzenieMiesiąc9.Text = "0,00"
        dblTemp = txtZmienneWynagrodzenieMiesiąc9.Text
        txtZmienneWynagrodzenieMiesiąc9.Text = Format(dblTemp, "0.00")
    End Sub
    ''' <summary>
    ''' After this handler the month 10 box always holds a number with two decimals, unless the
    ''' conversion throws first.
    ''' </summary>
    Private Sub txtZmienneWynagrodzenieMiesiąc10_Leave(sender As System.Object, e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc10.Leave
        Dim dblTemp As Double
        If txtZmienneWynagrodzenieMiesiąc10.Text = "" Then txtZmienneWynagrodzenieMiesiąc10.Text = "0,00"
        dblTemp = txtZmienneWynagrodzenieMiesiąc10.Text
        txtZmienneWynagrodzenieMiesiąc10.Text = Format(dblTemp, "0.00")
    End Sub
End Class
