' Recomputes, for months 9 to 11, a base from the variable pay, the actual pay and the day counts
' entered here and on frmSkładnikiMiesięczne, and shows it in that month's lblZmienneWynagrodzenie
' label. Each routine first checks the pay box, fills an empty benefit box and calls SumaZmienne.
' It then takes a percentage off the pay, prorates the result by days, and adds the actual pay net
' of the same percentage. Results land in per-month class fields, and the routine may also clear
' the fixed-base label on frmSkładnikiMiesięczne. Month 10 and 11 routines run on TextChanged of
' the pay or actual-pay box, while months 9 and 10 can also be called directly.
Partial Public Class frmSkładnikiZmienne
    Inherits Form

    ''' <summary>
    ''' Declared as a Function but never sets a return value, so callers get Nothing. Its work lies
    ''' in the month 9 fields and controls it updates.
    ''' </summary>
    Function WynagrodzenieMiesiąc9()
        ' An empty pay box passes with no message, and the TryParse below then leaves the pay at
        ' 0.
        If txtZmienneWynagrodzenieMiesiąc9.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneWynagrodzenieMiesiąc9.Text) Then
            ' Non-numeric text is reported and replaced with 0,00 so the later parse sees a
            ' number. IsNumeric accepts negative numbers, so they are not caught here.
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneWynagrodzenieMiesiąc9.Text = "0,00"
        End If
        ' The empty benefit box is filled before SumaZmienne runs, so that call sees normalised
        ' text in both boxes.
        If txtZmienneZasiłekMiesiąc9.Text = "" Then txtZmienneZasiłekMiesiąc9.Text = "0,00"
        SumaZmienne()
        ' A failed parse sets the shared pay field to 0.
        Double.TryParse(txtZmienneWynagrodzenieMiesiąc9.Text, dblZmienneWynagrodzenieMiesiąc9)
        Dim dblProcentMiesiąc9 As Double
        ' The percent is read only for positive pay. Otherwise it stays 0, so the deduction
        ' computed next is 0 too.
        If dblZmienneWynagrodzenieMiesiąc9 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc9.Value, dblProcentMiesiąc9)
        End If
        ' Deduction = pay / 100 * percent. For example, 3000 at 13.71 gives 411.30.
        dblZmienneUbezpieczenieMiesiąc9 = dblZmienneWynagrodzenieMiesiąc9 / 100
        dblZmienneUbezpieczenieMiesiąc9 = dblZmienneUbezpieczenieMiesiąc9 * dblProcentMiesiąc9
        Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc9.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc9)
        ' When pay, actual pay and deduction are all zero, the Else below shows a base of 0,00.
        If dblZmienneWynagrodzenieMiesiąc9 > 0 Or dblZmienneFaktyczneWynagrodzenieMiesiąc9 > 0 Or dblZmienneUbezpieczenieMiesiąc9 > 0 Then
            Dim dblStałeWynagrodzenieMiesiąc9 As Double
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc9.Text, dblStałeWynagrodzenieMiesiąc9)
            ' When chbUrlop9 is ticked and both fixed and variable pay are positive, the fixed pay
            ' is added into the variable pay and the fixed base label on the other form is set to
            ' 0,00. The deduction is then recomputed on the sum, so 1000 + 4000 = 5000 at 13.71
            ' gives 685.50.
            If frmSkładnikiMiesięczne.chbUrlop9.Checked = True And dblStałeWynagrodzenieMiesiąc9 > 0 And dblZmienneWynagrodzenieMiesiąc9 > 0 Then
                dblZmienneWynagrodzenieMiesiąc9 = dblZmienneWynagrodzenieMiesiąc9 + dblStałeWynagrodzenieMiesiąc9
                frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc9.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc9 = dblZmienneWynagrodzenieMiesiąc9 / 100
                dblZmienneUbezpieczenieMiesiąc9 = dblZmienneUbezpieczenieMiesiąc9 * dblProcentMiesiąc9
            End If
            ' An empty days-worked box counts as 0, which later selects the unprorated formula.
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc9.Text = "" Then
                intDniPrzepracowaneMiesiąc9 = 0
            Else : Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc9.Text, intDniPrzepracowaneMiesiąc9)
            End If
            ' A failed parse sets these counts to 0.
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc9.Text, intDniPracyMiesiąc9)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona9.Text, intNieusprawiedliwione9)
            ' Negative pay leaves the percent, and so the deduction, at 0, fails this test and
            ' gives a base of 0.
            If dblZmienneWynagrodzenieMiesiąc9 >= dblZmienneUbezpieczenieMiesiąc9 Then
                ' Proration applies only when some days, but fewer than scheduled, were worked, so
                ' the division never uses zero. For example, a net of 2588.70 with 15 of 20 days
                ' worked and 2 unjustified gives 2588.70 / 15 * 18 = 3106.44. If the unjustified
                ' days exceed the scheduled days, the base turns negative.
                If intDniPrzepracowaneMiesiąc9 > 0 And intDniPrzepracowaneMiesiąc9 < intDniPracyMiesiąc9 Then
                    dblZmiennePodstawaWynagrodzenieMiesiąc9 = ((dblZmienneWynagrodzenieMiesiąc9 - dblZmienneUbezpieczenieMiesiąc9) / intDniPrzepracowaneMiesiąc9) * (intDniPracyMiesiąc9 - intNieusprawiedliwione9)
                Else
                    ' With 0 days worked, or at least the scheduled days, the net pay is used
                    ' without proration.
                    dblZmiennePodstawaWynagrodzenieMiesiąc9 = dblZmienneWynagrodzenieMiesiąc9 - dblZmienneUbezpieczenieMiesiąc9
                End If
            Else
                dblZmiennePodstawaWynagrodzenieMiesiąc9 = 0
            End If
            Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc9.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc9)
            ' The percent is read again with no pay check, so the actual pay is reduced by it even
            ' when the variable pay was 0 and the earlier read was skipped.
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc9.Value, dblProcentMiesiąc9)
            Dim dblUbezpieczenieFaktyczneMiesiąc9 As Double
            ' Format rounds to two decimals before the value is converted back to Double. For
            ' example, 1000 at 13.71 gives 137.10, and the net 862.90 is added to the base.
            dblUbezpieczenieFaktyczneMiesiąc9 = Format((dblZmienneFaktyczneWynagrodzenieMiesiąc9 / 100 * dblProcentMiesiąc9), "0.00")
            dblZmienneFaktyczneWynagrodzenieMiesiąc9 = Format((dblZmienneFaktyczneWynagrodzenieMiesiąc9 - dblUbezpieczenieFaktyczneMiesiąc9), "0.00")
            dblZmiennePodstawaWynagrodzenieMiesiąc9 = dblZmiennePodstawaWynagrodzenieMiesiąc9 + dblZmienneFaktyczneWynagrodzenieMiesiąc9
            ' The shown base is the prorated net variable pay plus the net actual pay.
            lblZmienneWynagrodzenieMiesiąc9.Text = Format(dblZmiennePodstawaWynagrodzenieMiesiąc9, "0.00")
        Else : lblZmienneWynagrodzenieMiesiąc9.Text = "0,00"
        End If
        ' The colour follows the shared base field, so a negative base, such as one from too many
        ' unjustified days, shows in red.
        If dblZmiennePodstawaWynagrodzenieMiesiąc9 < 0 Then
            lblZmienneWynagrodzenieMiesiąc9.ForeColor = Color.Red
        Else : lblZmienneWynagrodzenieMiesiąc9.ForeColor = Color.Black
        End If
        ' Both boxes turn crimson only when the pay and the benefit field are both below the
        ' deduction. The benefit field is compared as held, since this routine does not parse it.
        ' Disabled boxes keep their colour when flagged and get Color.Empty otherwise.
        If dblZmienneWynagrodzenieMiesiąc9 < dblZmienneUbezpieczenieMiesiąc9 And dblZmienneZasiłekMiesiąc9 < dblZmienneUbezpieczenieMiesiąc9 Then
            If txtZmienneWynagrodzenieMiesiąc9.Enabled = True Then txtZmienneWynagrodzenieMiesiąc9.BackColor = Color.Crimson
            If txtZmienneZasiłekMiesiąc9.Enabled = True Then txtZmienneZasiłekMiesiąc9.BackColor = Color.Crimson
        Else
            If txtZmienneWynagrodzenieMiesiąc9.Enabled = True Then txtZmienneWynagrodzenieMiesiąc9.BackColor = Color.White Else txtZmienneWynagrodzenieMiesiąc9.BackColor = Color.Empty
            If txtZmienneZasiłekMiesiąc9.Enabled = True Then txtZmienneZasiłekMiesiąc9.BackColor = Color.White Else txtZmienneZasiłekMiesiąc9.BackColor = Color.Empty
        End If
    End Function
    ''' <summary>
    ''' Runs when either month 10 box, pay or actual pay, changes. It performs the same steps as the
    ''' month 9 routine on month 10 controls and fields.
    ''' </summary>
    Private Sub txtZmienneWynagrodzenieMiesiąc10_TextChanged(sender As Object, e As EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc10.TextChanged, txtZmienneWynagrodzenieMiesiąc10.TextChanged
        If txtZmienneWynagrodzenieMiesiąc10.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneWynagrodzenieMiesiąc10.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' Setting Text here raises TextChanged again, so the handler runs once more with 0,00
            ' before this call goes on.
            txtZmienneWynagrodzenieMiesiąc10.Text = "0,00"
        End If
        If txtZmienneZasiłekMiesiąc10.Text = "" Then txtZmienneZasiłekMiesiąc10.Text = "0,00"
        SumaZmienne()
        Double.TryParse(txtZmienneWynagrodzenieMiesiąc10.Text, dblZmienneWynagrodzenieMiesiąc10)
        Dim dblProcentMiesiąc10 As Double
        ' As in month 9, zero or negative pay leaves the percent and the deduction at 0.
        If dblZmienneWynagrodzenieMiesiąc10 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc10.Value, dblProcentMiesiąc10)
        End If
        dblZmienneUbezpieczenieMiesiąc10 = dblZmienneWynagrodzenieMiesiąc10 / 100
        dblZmienneUbezpieczenieMiesiąc10 = dblZmienneUbezpieczenieMiesiąc10 * dblProcentMiesiąc10
        Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc10.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc10)
        If dblZmienneWynagrodzenieMiesiąc10 > 0 Or dblZmienneFaktyczneWynagrodzenieMiesiąc10 > 0 Or dblZmienneUbezpieczenieMiesiąc10 > 0 Then
            Dim dblStałeWynagrodzenieMiesiąc10 As Double
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc10.Text, dblStałeWynagrodzenieMiesiąc10)
            ' Folds the fixed pay into the variable pay when chbUrlop10 is ticked, clears the
            ' month 10 fixed base label and recomputes the deduction on the sum.
            If frmSkładnikiMiesięczne.chbUrlop10.Checked = True And dblStałeWynagrodzenieMiesiąc10 > 0 And dblZmienneWynagrodzenieMiesiąc10 > 0 Then
                dblZmienneWynagrodzenieMiesiąc10 = dblZmienneWynagrodzenieMiesiąc10 + dblStałeWynagrodzenieMiesiąc10
                frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc10.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc10 = dblZmienneWynagrodzenieMiesiąc10 / 100
                dblZmienneUbezpieczenieMiesiąc10 = dblZmienneUbezpieczenieMiesiąc10 * dblProcentMiesiąc10
            End If
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc10.Text = "" Then
                intDniPrzepracowaneMiesiąc10 = 0
            Else : Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc10.Text, intDniPrzepracowaneMiesiąc10)
            End If
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc10.Text, intDniPracyMiesiąc10)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona10.Text, intNieusprawiedliwione10)
            If dblZmienneWynagrodzenieMiesiąc10 >= dblZmienneUbezpieczenieMiesiąc10 Then
                ' The same proration as month 9: worked days must be above 0 and below the
                ' scheduled days, and unjustified days shrink the multiplier.
                If intDniPrzepracowaneMiesiąc10 > 0 And intDniPrzepracowaneMiesiąc10 < intDniPracyMiesiąc10 Then
                    dblZmiennePodstawaWynagrodzenieMiesiąc10 = ((dblZmienneWynagrodzenieMiesiąc10 - dblZmienneUbezpieczenieMiesiąc10) / intDniPrzepracowaneMiesiąc10) * (intDniPracyMiesiąc10 - intNieusprawiedliwione10)
                Else
                    dblZmiennePodstawaWynagrodzenieMiesiąc10 = dblZmienneWynagrodzenieMiesiąc10 - dblZmienneUbezpieczenieMiesiąc10
                End If
            Else
                dblZmiennePodstawaWynagrodzenieMiesiąc10 = 0
            End If
            Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc10.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc10)
            ' The percent is reread with no pay check, so the actual pay is always reduced by it.
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc10.Value, dblProcentMiesiąc10)
            Dim dblUbezpieczenieFaktyczneMiesiąc10 As Double
            ' Rounded to two decimals through Format, then converted back to Double before being
            ' subtracted and added to the base.
            dblUbezpieczenieFaktyczneMiesiąc10 = Format((dblZmienneFaktyczneWynagrodzenieMiesiąc10 / 100 * dblProcentMiesiąc10), "0.00")
            dblZmienneFaktyczneWynagrodzenieMiesiąc10 = Format((dblZmienneFaktyczneWynagrodzenieMiesiąc10 - dblUbezpieczenieFaktyczneMiesiąc10), "0.00")
            dblZmiennePodstawaWynagrodzenieMiesiąc10 = dblZmiennePodstawaWynagrodzenieMiesiąc10 + dblZmienneFaktyczneWynagrodzenieMiesiąc10
            lblZmienneWynagrodzenieMiesiąc10.Text = Format(dblZmiennePodstawaWynagrodzenieMiesiąc10, "0.00")
        Else : lblZmienneWynagrodzenieMiesiąc10.Text = "0,00"
        End If
        ' A negative base shows in red, a zero or positive one in black.
        If dblZmiennePodstawaWynagrodzenieMiesiąc10 < 0 Then
            lblZmienneWynagrodzenieMiesiąc10.ForeColor = Color.Red
        Else : lblZmienneWynagrodzenieMiesiąc10.ForeColor = Color.Black
        End If
        ' Flags both month 10 boxes only when the pay and the stored benefit are both below the
        ' deduction.
        If dblZmienneWynagrodzenieMiesiąc10 < dblZmienneUbezpieczenieMiesiąc10 And dblZmienneZasiłekMiesiąc10 < dblZmienneUbezpieczenieMiesiąc10 Then
            If txtZmienneWynagrodzenieMiesiąc10.Enabled = True Then txtZmienneWynagrodzenieMiesiąc10.BackColor = Color.Crimson
            If txtZmienneZasiłekMiesiąc10.Enabled = True Then txtZmienneZasiłekMiesiąc10.BackColor = Color.Crimson
        Else
            If txtZmienneWynagrodzenieMiesiąc10.Enabled = True Then txtZmienneWynagrodzenieMiesiąc10.BackColor = Color.White Else txtZmienneWynagrodzenieMiesiąc10.BackColor = Color.Empty
            If txtZmienneZasiłekMiesiąc10.Enabled = True Then txtZmienneZasiłekMiesiąc10.BackColor = Color.White Else txtZmienneZasiłekMiesiąc10.BackColor = Color.Empty
        End If
    End Sub
    ''' <summary>
    ''' Repeats the month 10 handler's steps line for line, so calling it sets the same fields,
    ''' label and colours without a text change. Like the month 9 routine, it returns Nothing.
    ''' </summary>
    Function WynagrodzenieMiesiąc10()
        If txtZmienneWynagrodzenieMiesiąc10.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneWynagrodzenieMiesiąc10.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' The reset raises TextChanged on this box, which also runs the month 10 handler
            ' before this routine goes on.
            txtZmienneWynagrodzenieMiesiąc10.Text = "0,00"
        End If
        If txtZmienneZasiłekMiesiąc10.Text = "" Then txtZmienneZasiłekMiesiąc10.Text = "0,00"
        ' SumaZmienne is called here before this month's pay is parsed, as in the handler.
        SumaZmienne()
        Double.TryParse(txtZmienneWynagrodzenieMiesiąc10.Text, dblZmienneWynagrodzenieMiesiąc10)
        Dim dblProcentMiesiąc10 As Double
        If dblZmienneWynagrodzenieMiesiąc10 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc10.Value, dblProcentMiesiąc10)
        End If
        dblZmienneUbezpieczenieMiesiąc10 = dblZmienneWynagrodzenieMiesiąc10 / 100
        dblZmienneUbezpieczenieMiesiąc10 = dblZmienneUbezpieczenieMiesiąc10 * dblProcentMiesiąc10
        Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc10.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc10)
        If dblZmienneWynagrodzenieMiesiąc10 > 0 Or dblZmienneFaktyczneWynagrodzenieMiesiąc10 > 0 Or dblZmienneUbezpieczenieMiesiąc10 > 0 Then
            Dim dblStałeWynagrodzenieMiesiąc10 As Double
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc10.Text, dblStałeWynagrodzenieMiesiąc10)
            ' Adding the fixed pay changes the shared pay field, so the colour check at the end
            ' compares the sum, not the typed value.
            If frmSkładnikiMiesięczne.chbUrlop10.Checked = True And dblStałeWynagrodzenieMiesiąc10 > 0 And dblZmienneWynagrodzenieMiesiąc10 > 0 Then
                dblZmienneWynagrodzenieMiesiąc10 = dblZmienneWynagrodzenieMiesiąc10 + dblStałeWynagrodzenieMiesiąc10
                frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc10.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc10 = dblZmienneWynagrodzenieMiesiąc10 / 100
                dblZmienneUbezpieczenieMiesiąc10 = dblZmienneUbezpieczenieMiesiąc10 * dblProcentMiesiąc10
            End If
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc10.Text = "" Then
                intDniPrzepracowaneMiesiąc10 = 0
            Else : Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc10.Text, intDniPrzepracowaneMiesiąc10)
            End If
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc10.Text, intDniPracyMiesiąc10)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona10.Text, intNieusprawiedliwione10)
            If dblZmienneWynagrodzenieMiesiąc10 >= dblZmienneUbezpieczenieMiesiąc10 Then
                If intDniPrzepracowaneMiesiąc10 > 0 And intDniPrzepracowaneMiesiąc10 < intDniPracyMiesiąc10 Then
                    ' Example: a net of 2588.70 with 15 of 20 days worked and no unjustified days
                    ' gives 2588.70 / 15 * 20 = 3451.60.
                    dblZmiennePodstawaWynagrodzenieMiesiąc10 = ((dblZmienneWynagrodzenieMiesiąc10 - dblZmienneUbezpieczenieMiesiąc10) / intDniPrzepracowaneMiesiąc10) * (intDniPracyMiesiąc10 - intNieusprawiedliwione10)
                Else
                    dblZmiennePodstawaWynagrodzenieMiesiąc10 = dblZmienneWynagrodzenieMiesiąc10 - dblZmienneUbezpieczenieMiesiąc10
                End If
            Else
                dblZmiennePodstawaWynagrodzenieMiesiąc10 = 0
            End If
            Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc10.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc10)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc10.Value, dblProcentMiesiąc10)
            Dim dblUbezpieczenieFaktyczneMiesiąc10 As Double
            ' Example: 2000 actual pay at 10 gives 200.00 and a net of 1800.00 added to the base.
            dblUbezpieczenieFaktyczneMiesiąc10 = Format((dblZmienneFaktyczneWynagrodzenieMiesiąc10 / 100 * dblProcentMiesiąc10), "0.00")
            dblZmienneFaktyczneWynagrodzenieMiesiąc10 = Format((dblZmienneFaktyczneWynagrodzenieMiesiąc10 - dblUbezpieczenieFaktyczneMiesiąc10), "0.00")
            dblZmiennePodstawaWynagrodzenieMiesiąc10 = dblZmiennePodstawaWynagrodzenieMiesiąc10 + dblZmienneFaktyczneWynagrodzenieMiesiąc10
            lblZmienneWynagrodzenieMiesiąc10.Text = Format(dblZmiennePodstawaWynagrodzenieMiesiąc10, "0.00")
        Else : lblZmienneWynagrodzenieMiesiąc10.Text = "0,00"
        End If
        If dblZmiennePodstawaWynagrodzenieMiesiąc10 < 0 Then
            lblZmienneWynagrodzenieMiesiąc10.ForeColor = Color.Red
        Else : lblZmienneWynagrodzenieMiesiąc10.ForeColor = Color.Black
        End If
        ' The same rule as the handler: crimson only when both values are below the deduction.
        If dblZmienneWynagrodzenieMiesiąc10 < dblZmienneUbezpieczenieMiesiąc10 And dblZmienneZasiłekMiesiąc10 < dblZmienneUbezpieczenieMiesiąc10 Then
            If txtZmienneWynagrodzenieMiesiąc10.Enabled = True Then txtZmienneWynagrodzenieMiesiąc10.BackColor = Color.Crimson
            If txtZmienneZasiłekMiesiąc10.Enabled = True Then txtZmienneZasiłekMiesiąc10.BackColor = Color.Crimson
        Else
            If txtZmienneWynagrodzenieMiesiąc10.Enabled = True Then txtZmienneWynagrodzenieMiesiąc10.BackColor = Color.White Else txtZmienneWynagrodzenieMiesiąc10.BackColor = Color.Empty
            If txtZmienneZasiłekMiesiąc10.Enabled = True Then txtZmienneZasiłekMiesiąc10.BackColor = Color.White Else txtZmienneZasiłekMiesiąc10.BackColor = Color.Empty
        End If
    End Function
    ''' <summary>
    ''' Runs when either month 11 box, pay or actual pay, changes. It performs the month 9 steps on
    ''' month 11 controls and fields, with the same formulas and colours.
    ''' </summary>
    Private Sub txtZmienneWynagrodzenieMiesiąc11_TextChanged(sender As Object, e As EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc11.TextChanged, txtZmienneWynagrodzenieMiesiąc11.TextChanged
        If txtZmienneWynagrodzenieMiesiąc11.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneWynagrodzenieMiesiąc11.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' Replacing the text raises TextChanged again, so the handler reruns with 0,00 before
            ' continuing.
            txtZmienneWynagrodzenieMiesiąc11.Text = "0,00"
        End If
        If txtZmienneZasiłekMiesiąc11.Text = "" Then txtZmienneZasiłekMiesiąc11.Text = "0,00"
        SumaZmienne()
        Double.TryParse(txtZmienneWynagrodzenieMiesiąc11.Text, dblZmienneWynagrodzenieMiesiąc11)
        Dim dblProcentMiesiąc11 As Double
        ' Zero or negative pay keeps the percent at 0, so the deduction stays 0 until the
        ' actual-pay step rereads it.
        If dblZmienneWynagrodzenieMiesiąc11 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc11.Value, dblProcentMiesiąc11)
        End If
        dblZmienneUbezpieczenieMiesiąc11 = dblZmienneWynagrodzenieMiesiąc11 / 100
        dblZmienneUbezpieczenieMiesiąc11 = dblZmienneUbezpieczenieMiesiąc11 * dblProcentMiesiąc11
        Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc11.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc11)
        If dblZmienneWynagrodzenieMiesiąc11 > 0 Or dblZmienneFaktyczneWynagrodzenieMiesiąc11 > 0 Or dblZmienneUbezpieczenieMiesiąc11 > 0 Then
            Dim dblStałeWynagrodzenieMiesiąc11 As Double
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc11.Text, dblStałeWynagrodzenieMiesiąc11)
            ' Folds the fixed pay into the variable pay when chbUrlop11 is ticked and both are
            ' positive. It then clears the month 11 fixed base label and recomputes the deduction.
            If frmSkładnikiMiesięczne.chbUrlop11.Checked = True And dblStałeWynagrodzenieMiesiąc11 > 0 And dblZmienneWynagrodzenieMiesiąc11 > 0 Then
                dblZmienneWynagrodzenieMiesiąc11 = dblZmienneWynagrodzenieMiesiąc11 + dblStałeWynagrodzenieMiesiąc11
                frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc11.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc11 = dblZmienneWynagrodzenieMiesiąc11 / 100
                dblZmienneUbezpieczenieMiesiąc11 = dblZmienneUbezpieczenieMiesiąc11 * dblProcentMiesiąc11
            End If
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc11.Text = "" Then
                intDniPrzepracowaneMiesiąc11 = 0
            Else : Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc11.Text, intDniPrzepracowaneMiesiąc11)
            End If
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc11.Text, intDniPracyMiesiąc11)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona11.Text, intNieusprawiedliwione11)
            If dblZmienneWynagrodzenieMiesiąc11 >= dblZmienneUbezpieczenieMiesiąc11 Then
                ' Proration uses days worked as the divisor and scheduled minus unjustified days
                ' as the multiplier, so 10 of 20 days with 0 unjustified doubles the net.
                If intDniPrzepracowaneMiesiąc11 > 0 And intDniPrzepracowaneMiesiąc11 < intDniPracyMiesiąc11 Then
                    dblZmiennePodstawaWynagrodzenieMiesiąc11 = ((dblZmienneWynagrodzenieMiesiąc11 - dblZmienneUbezpieczenieMiesiąc11) / intDniPrzepracowaneMiesiąc11) * (intDniPracyMiesiąc11 - intNieusprawiedliwione11)
                Else
                    dblZmiennePodstawaWynagrodzenieMiesiąc11 = dblZmienneWynagrodzenieMiesiąc11 - dblZmienneUbezpieczenieMiesiąc11
                End If
            Else
                dblZmiennePodstawaWynagrodzenieMiesiąc11 = 0
            End If
            Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc11.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc11)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc11.Value, dblProcentMiesiąc11)
            Dim dblUbezpieczenieFaktyczneMiesiąc11 As Double
            ' Rounds the actual-pay deduction to two decimals before it is subtracted from the
            ' actual pay.
            dblUbezpieczenieFaktyczneMiesiąc11 = Format((dblZmienneFaktyczneWynagrodzenieMiesiąc11 / 100 * dblProcentMiesiąc11), "0.00")
            dblZmienneFaktyczneWynagrodzenieMiesiąc11 = Format((dblZmienneFaktyczneWynagrodzenieMiesiąc11 - dblUbezpieczenieFaktyczneMiesiąc11), "0.00")
            dblZmiennePodstawaWynagrodzenieMiesiąc11 = dblZmiennePodstawaWynagrodzenieMiesiąc11 + dblZmienneFaktyczneWynagrodzenieMiesiąc11
            lblZmienneWynagrodzenieMiesiąc11.Text = Format(dblZmiennePodstawaWynagrodzenieMiesiąc11, "0.00")
        Else : lblZmienneWynagrodzenieMiesiąc11.Text = "0,00"
        End If
        ' A negative base shows in red, a zero or positive one in black.
        If dblZmiennePodstawaWynagrodzenieMiesiąc11 < 0 Then
            lblZmienneWynagrodzenieMiesiąc11.ForeColor = Color.Red
        Else : lblZmienneWynagrodzenieMiesiąc11.ForeColor = Color.Black
        End If
        ' Crimson marks both month 11 boxes only when neither the pay nor the stored benefit
        ' reaches the deduction. Disabled boxes otherwise get Color.Empty.
        If dblZmienneWynagrodzenieMiesiąc11 < dblZmienneUbezpieczenieMiesiąc11 And dblZmienneZasiłekMiesiąc11 < dblZmienneUbezpieczenieMiesiąc11 Then
            If txtZmienneWynagrodzenieMiesiąc11.Enabled = True Then txtZmienneWynagrodzenieMiesiąc11.BackColor = Color.Crimson
            If txtZmienneZasiłekMiesiąc11.Enabled = True Then txtZmienneZasiłekMiesiąc11.BackColor = Color.Crimson
        Else
            If txtZmienneWynagrodzenieMiesiąc11.Enabled = True Then txtZmienneWynagrodzenieMiesiąc11.BackColor = Color.White Else txtZmienneWynagrodzenieMiesiąc11.BackColor = Color.Empty
            If txtZmienneZasiłekMiesiąc11.Enabled = True Then txtZmienneZasiłekMiesiąc11.BackColor = Color.White Else txtZmienneZasiłekMiesiąc11.BackColor = Color.Empty
        End If
    End Sub
End Class
