' Works out the variable-pay base for months five to seven and shows it in each month's label. For
' each month it reads the variable pay and subtracts a contribution at that month's rate, which it
' reads from frmSkładnikiMiesięczne. It scales the result by days worked, then adds the actual pay
' less its own contribution. The rate, fixed pay, leave flag and day counts come from
' frmSkładnikiMiesięczne, and when leave applies the code writes back to that form's fixed-pay
' base label. Results go into class-level fields per month, such as pay, contribution, base and
' day counts, which the rest of the partial class shares. Month six runs through both a
' TextChanged handler and a function with the same steps, month seven only through a handler, and
' month five only through a function; each calls SumaZmienne before it parses the amounts.
Partial Public Class frmSkładnikiZmienne
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Recomputes month five's base and stores it in the class-level fields and the label; the body
    ''' never assigns the function's result, so callers use it for these side effects.
    ''' </summary>
    Function WynagrodzenieMiesiąc5()
        Dim ProcentMiesiąc As Double
        Dim dblStałeWynagrodzenie As Double
        ' An empty pay box is left empty and later parses as 0; only text that IsNumeric rejects
        ' is replaced by "0,00", after the warning.
        If txtZmienneWynagrodzenieMiesiąc5.Text = "" Then
        Else
            If Not IsNumeric(txtZmienneWynagrodzenieMiesiąc5.Text) Then
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
                txtZmienneWynagrodzenieMiesiąc5.Text = "0,00"
            Else
            End If
        End If
        ' The benefit box is filled before SumaZmienne is called, so that call never finds it
        ' empty.
        If txtZmienneZasiłekMiesiąc5.Text = "" Then
            txtZmienneZasiłekMiesiąc5.Text = "0,00"
        End If
        SumaZmienne()
        ' When the parse fails, TryParse stores 0 in the field, so an empty box counts as zero
        ' pay.
        Double.TryParse(txtZmienneWynagrodzenieMiesiąc5.Text, dblZmienneWynagrodzenieMiesiąc5)

        If dblZmienneWynagrodzenieMiesiąc5 > 0 Then
            ' The rate is read only when the variable pay is positive. Otherwise it stays 0 for
            ' the insurance; the deduction from the actual pay below reads it again. The Decimal
            ' Value is converted to text before TryParse reads it.
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc5.Value, ProcentMiesiąc)
        End If
        ' The contribution is the pay divided by 100, times the rate; 3000 at a rate of 10 gives
        ' 30 * 10 = 300, and with the rate left at 0 it is 0.
        dblZmienneUbezpieczenieMiesiąc5 = dblZmienneWynagrodzenieMiesiąc5 / 100
        dblZmienneUbezpieczenieMiesiąc5 *= ProcentMiesiąc

        ' Actual pay is parsed here only to choose the branch below; it is parsed again before it
        ' is used.
        Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc5.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc5)
        ' When none of the three amounts is positive, the Else below shows a base of 0,00.
        If dblZmienneWynagrodzenieMiesiąc5 > 0 Or dblZmienneFaktyczneWynagrodzenieMiesiąc5 > 0 Or dblZmienneUbezpieczenieMiesiąc5 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc5.Text, dblStałeWynagrodzenie)
            ' With leave checked and both fixed and variable pay positive, the fixed pay is added
            ' to the variable pay and the other form's fixed-pay base label is set to "0,00", so
            ' the fixed amount counts in this base instead. The contribution is then recomputed on
            ' the sum with the rate already read: 3000 + 2000 = 5000 at 10 gives 500.
            If frmSkładnikiMiesięczne.chbUrlop5.Checked = True And dblStałeWynagrodzenie > 0 And dblZmienneWynagrodzenieMiesiąc5 > 0 Then
                dblZmienneWynagrodzenieMiesiąc5 = dblZmienneWynagrodzenieMiesiąc5 + dblStałeWynagrodzenie
                frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc5.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc5 = dblZmienneWynagrodzenieMiesiąc5 / 100
                dblZmienneUbezpieczenieMiesiąc5 *= ProcentMiesiąc
            End If
            ' An empty worked-days box gives 0, which skips day scaling below; unparsable text
            ' also ends as 0 through TryParse.
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc5.Text = "" Then
                intDniPrzepracowaneMiesiąc5 = 0

            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc5.Text, intDniPrzepracowaneMiesiąc5)
            End If
            ' Days due and unexcused days become 0 when their boxes do not parse.
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc5.Text, intDniPracyMiesiąc5)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona5.Text, intNieusprawiedliwione5)
            ' When pay is below its contribution, which takes a rate above 100, the variable part
            ' of the base is 0.
            If dblZmienneWynagrodzenieMiesiąc5 >= dblZmienneUbezpieczenieMiesiąc5 Then

                ' Scaling applies only to a partly worked month: net pay per worked day times days
                ' due less unexcused days. With pay 3000, contribution 300, 15 of 20 days worked
                ' and 2 unexcused, the base is 2700 / 15 * 18 = 3240. Zero worked days, or at
                ' least as many as the days due, leave net pay unscaled, and the > 0 test keeps
                ' the division away from zero.
                If intDniPrzepracowaneMiesiąc5 > 0 And intDniPrzepracowaneMiesiąc5 < intDniPracyMiesiąc5 Then
                    dblZmiennePodstawaWynagrodzenieMiesiąc5 = ((dblZmienneWynagrodzenieMiesiąc5 - dblZmienneUbezpieczenieMiesiąc5) / intDniPrzepracowaneMiesiąc5) * (intDniPracyMiesiąc5 - intNieusprawiedliwione5)
                Else
                    dblZmiennePodstawaWynagrodzenieMiesiąc5 = dblZmienneWynagrodzenieMiesiąc5 - dblZmienneUbezpieczenieMiesiąc5
                End If
            Else
                dblZmiennePodstawaWynagrodzenieMiesiąc5 = 0
            End If
            Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc5.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc5)
            ' This read does not depend on the variable pay, so actual pay entered alone still
            ' loses its contribution.
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc5.Value, ProcentMiesiąc)
            ' Format rounds to two decimals and the string converts back to Double, so both
            ' amounts are kept in whole cents. Continuing the example, actual pay 500 at 10 gives
            ' 50, net 450, and a base of 3240 + 450 = 3690. With variable pay 0 and actual pay
            ' 500, the base is just 450.
            Dim FakUbezpieczenieMiesiąc5 As Double = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc5 / 100 * ProcentMiesiąc, "0.00")
            dblZmienneFaktyczneWynagrodzenieMiesiąc5 = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc5 - FakUbezpieczenieMiesiąc5, "0.00")
            dblZmiennePodstawaWynagrodzenieMiesiąc5 = dblZmiennePodstawaWynagrodzenieMiesiąc5 + dblZmienneFaktyczneWynagrodzenieMiesiąc5
            lblZmienneWynagrodzenieMiesiąc5.Text = Format(dblZmiennePodstawaWynagrodzenieMiesiąc5, "0.00")

        Else
            ' This branch leaves dblZmiennePodstawaWynagrodzenieMiesiąc5 as it was, so the colour
            ' test below reads the value from the previous run.
            lblZmienneWynagrodzenieMiesiąc5.Text = "0,00"
        End If
        ' The base can turn negative when unexcused days exceed the days due in a partly worked
        ' month, or when actual pay is negative.
        If dblZmiennePodstawaWynagrodzenieMiesiąc5 < 0 Then
            lblZmienneWynagrodzenieMiesiąc5.ForeColor = Color.Red
        Else
            lblZmienneWynagrodzenieMiesiąc5.ForeColor = Color.Black
        End If

        ' Both input boxes turn crimson only when the pay and the benefit are each below the
        ' contribution. The benefit value comes from a class-level field that this function does
        ' not set. For pay of -100 the rate is never read, so the contribution is 0 and the
        ' benefit must also be below 0.
        If dblZmienneWynagrodzenieMiesiąc5 < dblZmienneUbezpieczenieMiesiąc5 And dblZmienneZasiłekMiesiąc5 < dblZmienneUbezpieczenieMiesiąc5 Then
            If txtZmienneWynagrodzenieMiesiąc5.Enabled = True Then txtZmienneWynagrodzenieMiesiąc5.BackColor = Color.Crimson
            If txtZmienneZasiłekMiesiąc5.Enabled = True Then txtZmienneZasiłekMiesiąc5.BackColor = Color.Crimson
        Else
            ' A disabled box gets Color.Empty, which clears its explicit colour instead of
            ' painting it white.
            If txtZmienneWynagrodzenieMiesiąc5.Enabled = True Then txtZmienneWynagrodzenieMiesiąc5.BackColor = Color.White Else txtZmienneWynagrodzenieMiesiąc5.BackColor = Color.Empty
            If txtZmienneZasiłekMiesiąc5.Enabled = True Then txtZmienneZasiłekMiesiąc5.BackColor = Color.White Else txtZmienneZasiłekMiesiąc5.BackColor = Color.Empty
        End If

    End Function

    ''' <summary>
    ''' Runs the same steps as WynagrodzenieMiesiąc6 whenever the month-six variable-pay or
    ''' actual-pay box changes text.
    ''' </summary>
    Private Sub txtZmienneWynagrodzenieMiesiąc6_TextChanged(sender As Object, e As EventArgs) Handles txtZmienneWynagrodzenieMiesiąc6.TextChanged, txtZmienneFaktyczneWynagrodzenieMiesiąc6.TextChanged
        Dim ProcentMiesiąc As Double
        Dim dblStałeWynagrodzenie As Double
        If txtZmienneWynagrodzenieMiesiąc6.Text = "" Then
        Else
            If Not IsNumeric(txtZmienneWynagrodzenieMiesiąc6.Text) Then
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
                ' Setting Text to a new value raises TextChanged, which this Sub handles, so the
                ' whole computation first runs on "0,00" and then this call carries on reading the
                ' same text.
                txtZmienneWynagrodzenieMiesiąc6.Text = "0,00"
            Else
            End If
        End If
        If txtZmienneZasiłekMiesiąc6.Text = "" Then
            txtZmienneZasiłekMiesiąc6.Text = "0,00"
        End If
        SumaZmienne()
        Double.TryParse(txtZmienneWynagrodzenieMiesiąc6.Text, dblZmienneWynagrodzenieMiesiąc6)

        If dblZmienneWynagrodzenieMiesiąc6 > 0 Then
            ' The rate is read only when pay is positive, so for zero or negative pay the
            ' contribution computed next is 0.
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc6.Value, ProcentMiesiąc)
        End If
        dblZmienneUbezpieczenieMiesiąc6 = dblZmienneWynagrodzenieMiesiąc6 / 100
        dblZmienneUbezpieczenieMiesiąc6 *= ProcentMiesiąc

        Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc6.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc6)
        ' The contribution can be positive only when the pay is, so in effect the branch depends
        ' on variable or actual pay being positive.
        If dblZmienneWynagrodzenieMiesiąc6 > 0 Or dblZmienneFaktyczneWynagrodzenieMiesiąc6 > 0 Or dblZmienneUbezpieczenieMiesiąc6 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc6.Text, dblStałeWynagrodzenie)
            ' Leave moves the fixed pay into this month's base and sets the fixed-pay base label
            ' on frmSkładnikiMiesięczne to "0,00".
            If frmSkładnikiMiesięczne.chbUrlop6.Checked = True And dblStałeWynagrodzenie > 0 And dblZmienneWynagrodzenieMiesiąc6 > 0 Then
                dblZmienneWynagrodzenieMiesiąc6 = dblZmienneWynagrodzenieMiesiąc6 + dblStałeWynagrodzenie
                frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc6.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc6 = dblZmienneWynagrodzenieMiesiąc6 / 100
                dblZmienneUbezpieczenieMiesiąc6 *= ProcentMiesiąc
            End If

            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc6.Text = "" Then
                intDniPrzepracowaneMiesiąc6 = 0

            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc6.Text, intDniPrzepracowaneMiesiąc6)
            End If
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc6.Text, intDniPracyMiesiąc6)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona6.Text, intNieusprawiedliwione6)

            If dblZmienneWynagrodzenieMiesiąc6 >= dblZmienneUbezpieczenieMiesiąc6 Then
                If intDniPrzepracowaneMiesiąc6 > 0 And intDniPrzepracowaneMiesiąc6 < intDniPracyMiesiąc6 Then

                    ' With net pay 1400, 7 of 21 days worked and no unexcused days, the base is
                    ' 1400 / 7 * 21 = 4200.
                    dblZmiennePodstawaWynagrodzenieMiesiąc6 = ((dblZmienneWynagrodzenieMiesiąc6 - dblZmienneUbezpieczenieMiesiąc6) / intDniPrzepracowaneMiesiąc6) * (intDniPracyMiesiąc6 - intNieusprawiedliwione6)

                Else
                    dblZmiennePodstawaWynagrodzenieMiesiąc6 = dblZmienneWynagrodzenieMiesiąc6 - dblZmienneUbezpieczenieMiesiąc6
                End If
            Else
                dblZmiennePodstawaWynagrodzenieMiesiąc6 = 0
            End If

            Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc6.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc6)
            ' The rate is read again here without a pay check, because the first read was skipped
            ' when the variable pay was not positive.
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc6.Value, ProcentMiesiąc)
            Dim FakUbezpieczenieMiesiąc6 As Double = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc6 / 100 * ProcentMiesiąc, "0.00")
            dblZmienneFaktyczneWynagrodzenieMiesiąc6 = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc6 - FakUbezpieczenieMiesiąc6, "0.00")
            dblZmiennePodstawaWynagrodzenieMiesiąc6 = dblZmiennePodstawaWynagrodzenieMiesiąc6 + dblZmienneFaktyczneWynagrodzenieMiesiąc6
            lblZmienneWynagrodzenieMiesiąc6.Text = Format(dblZmiennePodstawaWynagrodzenieMiesiąc6, "0.00")
        Else
            ' As for month five, the base field keeps its earlier value here and the colour test
            ' reads it.
            lblZmienneWynagrodzenieMiesiąc6.Text = "0,00"
        End If
        If dblZmiennePodstawaWynagrodzenieMiesiąc6 < 0 Then
            lblZmienneWynagrodzenieMiesiąc6.ForeColor = Color.Red
        Else
            lblZmienneWynagrodzenieMiesiąc6.ForeColor = Color.Black
        End If

        ' The benefit side of this test uses the class-level month-six benefit field, not the box
        ' text.
        If dblZmienneWynagrodzenieMiesiąc6 < dblZmienneUbezpieczenieMiesiąc6 And dblZmienneZasiłekMiesiąc6 < dblZmienneUbezpieczenieMiesiąc6 Then
            If txtZmienneWynagrodzenieMiesiąc6.Enabled = True Then txtZmienneWynagrodzenieMiesiąc6.BackColor = Color.Crimson
            If txtZmienneZasiłekMiesiąc6.Enabled = True Then txtZmienneZasiłekMiesiąc6.BackColor = Color.Crimson
        Else
            If txtZmienneWynagrodzenieMiesiąc6.Enabled = True Then txtZmienneWynagrodzenieMiesiąc6.BackColor = Color.White Else txtZmienneWynagrodzenieMiesiąc6.BackColor = Color.Empty
            If txtZmienneZasiłekMiesiąc6.Enabled = True Then txtZmienneZasiłekMiesiąc6.BackColor = Color.White Else txtZmienneZasiłekMiesiąc6.BackColor = Color.Empty
        End If
    End Sub

    ''' <summary>
    ''' Repeats the month-six handler's steps as a callable function; the body assigns no result.
    ''' </summary>
    Function WynagrodzenieMiesiąc6()
        Dim ProcentMiesiąc As Double
        Dim dblStałeWynagrodzenie As Double
        If txtZmienneWynagrodzenieMiesiąc6.Text = "" Then
        Else
            If Not IsNumeric(txtZmienneWynagrodzenieMiesiąc6.Text) Then
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
                ' This box's TextChanged is handled by the month-six handler above, so this
                ' assignment runs that full computation before the function continues.
                txtZmienneWynagrodzenieMiesiąc6.Text = "0,00"
            Else
            End If
        End If
        If txtZmienneZasiłekMiesiąc6.Text = "" Then
            txtZmienneZasiłekMiesiąc6.Text = "0,00"
        End If
        SumaZmienne()
        Double.TryParse(txtZmienneWynagrodzenieMiesiąc6.Text, dblZmienneWynagrodzenieMiesiąc6)

        If dblZmienneWynagrodzenieMiesiąc6 > 0 Then
            ' The rate is left at 0 unless pay is positive, so the contribution for zero pay is 0.
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc6.Value, ProcentMiesiąc)
        End If
        dblZmienneUbezpieczenieMiesiąc6 = dblZmienneWynagrodzenieMiesiąc6 / 100
        dblZmienneUbezpieczenieMiesiąc6 *= ProcentMiesiąc

        Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc6.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc6)
        If dblZmienneWynagrodzenieMiesiąc6 > 0 Or dblZmienneFaktyczneWynagrodzenieMiesiąc6 > 0 Or dblZmienneUbezpieczenieMiesiąc6 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc6.Text, dblStałeWynagrodzenie)
            ' The contribution is recomputed here because adding the fixed pay changed the amount
            ' it is taken from.
            If frmSkładnikiMiesięczne.chbUrlop6.Checked = True And dblStałeWynagrodzenie > 0 And dblZmienneWynagrodzenieMiesiąc6 > 0 Then
                dblZmienneWynagrodzenieMiesiąc6 = dblZmienneWynagrodzenieMiesiąc6 + dblStałeWynagrodzenie
                frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc6.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc6 = dblZmienneWynagrodzenieMiesiąc6 / 100
                dblZmienneUbezpieczenieMiesiąc6 *= ProcentMiesiąc
            End If

            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc6.Text = "" Then
                intDniPrzepracowaneMiesiąc6 = 0

            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc6.Text, intDniPrzepracowaneMiesiąc6)
            End If
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc6.Text, intDniPracyMiesiąc6)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona6.Text, intNieusprawiedliwione6)

            If dblZmienneWynagrodzenieMiesiąc6 >= dblZmienneUbezpieczenieMiesiąc6 Then
                ' If the worked days equal the days due, for example 21 of 21, the net pay passes
                ' through unscaled.
                If intDniPrzepracowaneMiesiąc6 > 0 And intDniPrzepracowaneMiesiąc6 < intDniPracyMiesiąc6 Then
                    dblZmiennePodstawaWynagrodzenieMiesiąc6 = ((dblZmienneWynagrodzenieMiesiąc6 - dblZmienneUbezpieczenieMiesiąc6) / intDniPrzepracowaneMiesiąc6) * (intDniPracyMiesiąc6 - intNieusprawiedliwione6)
                Else
                    dblZmiennePodstawaWynagrodzenieMiesiąc6 = dblZmienneWynagrodzenieMiesiąc6 - dblZmienneUbezpieczenieMiesiąc6
                End If
            Else
                dblZmiennePodstawaWynagrodzenieMiesiąc6 = 0
            End If
            Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc6.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc6)
            ' Actual pay alone still has the month's rate deducted, because this read does not
            ' depend on the variable pay.
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc6.Value, ProcentMiesiąc)
            ' Both results are rounded to cents through Format before they are added to the base.
            Dim FakUbezpieczenieMiesiąc6 As Double = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc6 / 100 * ProcentMiesiąc, "0.00")
            dblZmienneFaktyczneWynagrodzenieMiesiąc6 = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc6 - FakUbezpieczenieMiesiąc6, "0.00")
            dblZmiennePodstawaWynagrodzenieMiesiąc6 = dblZmiennePodstawaWynagrodzenieMiesiąc6 + dblZmienneFaktyczneWynagrodzenieMiesiąc6
            lblZmienneWynagrodzenieMiesiąc6.Text = Format(dblZmiennePodstawaWynagrodzenieMiesiąc6, "0.00")
        Else
            lblZmienneWynagrodzenieMiesiąc6.Text = "0,00"
        End If
        If dblZmiennePodstawaWynagrodzenieMiesiąc6 < 0 Then
            lblZmienneWynagrodzenieMiesiąc6.ForeColor = Color.Red
        Else
            lblZmienneWynagrodzenieMiesiąc6.ForeColor = Color.Black
        End If

        ' The crimson marking applies only to enabled boxes; disabled ones keep their look.
        If dblZmienneWynagrodzenieMiesiąc6 < dblZmienneUbezpieczenieMiesiąc6 And dblZmienneZasiłekMiesiąc6 < dblZmienneUbezpieczenieMiesiąc6 Then
            If txtZmienneWynagrodzenieMiesiąc6.Enabled = True Then txtZmienneWynagrodzenieMiesiąc6.BackColor = Color.Crimson
            If txtZmienneZasiłekMiesiąc6.Enabled = True Then txtZmienneZasiłekMiesiąc6.BackColor = Color.Crimson
        Else
            If txtZmienneWynagrodzenieMiesiąc6.Enabled = True Then txtZmienneWynagrodzenieMiesiąc6.BackColor = Color.White Else txtZmienneWynagrodzenieMiesiąc6.BackColor = Color.Empty
            If txtZmienneZasiłekMiesiąc6.Enabled = True Then txtZmienneZasiłekMiesiąc6.BackColor = Color.White Else txtZmienneZasiłekMiesiąc6.BackColor = Color.Empty
        End If

    End Function

    ''' <summary>
    ''' Recomputes month seven's base whenever its variable-pay or actual-pay box changes text.
    ''' </summary>
    Private Sub txtZmienneWynagrodzenieMiesiąc7_TextChanged(sender As Object, e As EventArgs) Handles txtZmienneWynagrodzenieMiesiąc7.TextChanged, txtZmienneFaktyczneWynagrodzenieMiesiąc7.TextChanged
        Dim ProcentMiesiąc As Double
        Dim dblStałeWynagrodzenie As Double
        If txtZmienneWynagrodzenieMiesiąc7.Text = "" Then
        Else
            If Not IsNumeric(txtZmienneWynagrodzenieMiesiąc7.Text) Then
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
                ' Assigning "0,00" raises TextChanged on a box this Sub handles, so the
                ' computation runs on the reset value before this call continues.
                txtZmienneWynagrodzenieMiesiąc7.Text = "0,00"
            Else
            End If
        End If
        If txtZmienneZasiłekMiesiąc7.Text = "" Then
            txtZmienneZasiłekMiesiąc7.Text = "0,00"
        End If
        SumaZmienne()
        Double.TryParse(txtZmienneWynagrodzenieMiesiąc7.Text, dblZmienneWynagrodzenieMiesiąc7)

        If dblZmienneWynagrodzenieMiesiąc7 > 0 Then
            ' The rate stays 0 unless the variable pay is positive; the actual-pay deduction reads
            ' it again.
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc7.Value, ProcentMiesiąc)
        End If
        dblZmienneUbezpieczenieMiesiąc7 = dblZmienneWynagrodzenieMiesiąc7 / 100
        dblZmienneUbezpieczenieMiesiąc7 *= ProcentMiesiąc

        Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc7.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc7)
        If dblZmienneWynagrodzenieMiesiąc7 > 0 Or dblZmienneFaktyczneWynagrodzenieMiesiąc7 > 0 Or dblZmienneUbezpieczenieMiesiąc7 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc7.Text, dblStałeWynagrodzenie)
            ' With leave checked, fixed pay of 2000 and variable pay of 1000 at a rate of 10, the
            ' sum is 3000, the contribution is 300 and the fixed-pay base label on the other form
            ' is set to "0,00".
            If frmSkładnikiMiesięczne.chbUrlop7.Checked = True And dblStałeWynagrodzenie > 0 And dblZmienneWynagrodzenieMiesiąc7 > 0 Then
                dblZmienneWynagrodzenieMiesiąc7 = dblZmienneWynagrodzenieMiesiąc7 + dblStałeWynagrodzenie
                frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc7.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc7 = dblZmienneWynagrodzenieMiesiąc7 / 100
                dblZmienneUbezpieczenieMiesiąc7 *= ProcentMiesiąc
            End If
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc7.Text = "" Then
                intDniPrzepracowaneMiesiąc7 = 0

            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc7.Text, intDniPrzepracowaneMiesiąc7)
            End If
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc7.Text, intDniPracyMiesiąc7)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona7.Text, intNieusprawiedliwione7)
            ' A rate above 100 makes the contribution exceed the pay, giving a variable base of 0.
            If dblZmienneWynagrodzenieMiesiąc7 >= dblZmienneUbezpieczenieMiesiąc7 Then

                If intDniPrzepracowaneMiesiąc7 > 0 And intDniPrzepracowaneMiesiąc7 < intDniPracyMiesiąc7 Then
                    ' Worked days above 0 but below the days due scale net pay by (days due -
                    ' unexcused) / worked days; 6 of 12 days worked with 1 unexcused multiplies it
                    ' by 11 / 6.
                    dblZmiennePodstawaWynagrodzenieMiesiąc7 = ((dblZmienneWynagrodzenieMiesiąc7 - dblZmienneUbezpieczenieMiesiąc7) / intDniPrzepracowaneMiesiąc7) * (intDniPracyMiesiąc7 - intNieusprawiedliwione7)
                Else
                    dblZmiennePodstawaWynagrodzenieMiesiąc7 = dblZmienneWynagrodzenieMiesiąc7 - dblZmienneUbezpieczenieMiesiąc7
                End If
            Else
                dblZmiennePodstawaWynagrodzenieMiesiąc7 = 0
            End If
            Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc7.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc7)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc7.Value, ProcentMiesiąc)
            ' Rounding through Format keeps the contribution and the net actual pay in whole cents
            ' before they are added.
            Dim FakUbezpieczenieMiesiąc7 As Double = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc7 / 100 * ProcentMiesiąc, "0.00")
            dblZmienneFaktyczneWynagrodzenieMiesiąc7 = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc7 - FakUbezpieczenieMiesiąc7, "0.00")
            dblZmiennePodstawaWynagrodzenieMiesiąc7 = dblZmiennePodstawaWynagrodzenieMiesiąc7 + dblZmienneFaktyczneWynagrodzenieMiesiąc7
            lblZmienneWynagrodzenieMiesiąc7.Text = Format(dblZmiennePodstawaWynagrodzenieMiesiąc7, "0.00")

        Else
            ' The label shows zero, but the base field is not reset in this branch.
            lblZmienneWynagrodzenieMiesiąc7.Text = "0,00"
        End If

        If dblZmiennePodstawaWynagrodzenieMiesiąc7 < 0 Then
            lblZmienneWynagrodzenieMiesiąc7.ForeColor = Color.Red
        Else
            lblZmienneWynagrodzenieMiesiąc7.ForeColor = Color.Black
        End If

        ' Crimson marks an enabled box only when both the pay and the benefit fall below the
        ' contribution; otherwise an enabled box is white and a disabled one is cleared.
        If dblZmienneWynagrodzenieMiesiąc7 < dblZmienneUbezpieczenieMiesiąc7 And dblZmienneZasiłekMiesiąc7 < dblZmienneUbezpieczenieMiesiąc7 Then
            If txtZmienneWynagrodzenieMiesiąc7.Enabled = True Then txtZmienneWynagrodzenieMiesiąc7.BackColor = Color.Crimson
            If txtZmienneZasiłekMiesiąc7.Enabled = True Then txtZmienneZasiłekMiesiąc7.BackColor = Color.Crimson
        Else
            If txtZmienneWynagrodzenieMiesiąc7.Enabled = True Then txtZmienneWynagrodzenieMiesiąc7.BackColor = Color.White Else txtZmienneWynagrodzenieMiesiąc7.BackColor = Color.Empty
            If txtZmienneZasiłekMiesiąc7.Enabled = True Then txtZmienneZasiłekMiesiąc7.BackColor = Color.White Else txtZmienneZasiłekMiesiąc7.BackColor = Color.Empty
        End If
    End Sub

End Class
