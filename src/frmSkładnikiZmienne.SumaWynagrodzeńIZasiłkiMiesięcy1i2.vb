' Handles the variable pay components screen. It reformats the month-11 and month-12 wage boxes
' when they lose focus, totals twelve monthly wages, and for months 1 and 2 turns sick pay, actual
' benefit, a percentage and day counts into a sick-leave basis. The monthly values live in
' form-level fields that these methods write and read. The percentage, fixed amount, leave tick
' and day counts come from controls on frmSkładnikiMiesięczne, whose basis label may be set to
' 0,00 here. In this file only SumaZmienne writes the wage fields that the sick-pay code checks,
' so the highlighting reflects the wages as of its last call. Month-1 logic exists twice, as a
' TextChanged handler and as ZasiłekMiesiąc1, and month 2 repeats it with its own controls, so a
' change to the formula has to be carried to each copy.
Partial Public Class frmSkładnikiZmienne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Normalises the month-11 wage box when focus leaves it: an empty box becomes 0,00, and any
    ''' other text is converted and rewritten with two decimals in the current culture's format,
    ''' e.g. 1234,5 becomes 1234,50 where the decimal separator is a comma. CDbl raises an exception
    ''' on text it cannot convert, and nothing here catches it.
    ''' </summary>
    Private Sub txtZmienneWynagrodzenieMiesiąc11_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc11.Leave
        If txtZmienneWynagrodzenieMiesiąc11.Text = "" Then
            ' The box is filled before conversion so that the CDbl below always gets text.
            txtZmienneWynagrodzenieMiesiąc11.Text = "0,00"
        End If

        Dim dblWynagrodzenie As Double = CDbl(txtZmienneWynagrodzenieMiesiąc11.Text)
        txtZmienneWynagrodzenieMiesiąc11.Text = Format(dblWynagrodzenie, "0.00")
    End Sub

    ''' <summary>
    ''' Same steps as the month-11 handler, applied to the month-12 wage box.
    ''' </summary>
    Private Sub txtZmienneWynagrodzenieMiesiąc12_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc12.Leave
        If txtZmienneWynagrodzenieMiesiąc12.Text = "" Then
            txtZmienneWynagrodzenieMiesiąc12.Text = "0,00"
        End If

        Dim dblWynagrodzenie As Double = CDbl(txtZmienneWynagrodzenieMiesiąc12.Text)
        txtZmienneWynagrodzenieMiesiąc12.Text = Format(dblWynagrodzenie, "0.00")
    End Sub

    'Suma wynagrodzeń za pracę składników zmiennych
    Public Function SumaZmienne()

        If txtZmienneWynagrodzenieMiesiąc1.Text = "" Then
            dblZmienneWynagrodzenieMiesiąc1 = 0.0
        Else
            dblZmienneWynagrodzenieMiesiąc1 = Convert.ToDouble(txtZmienneWynagrodzenieMiesiąc1.Text)
        End If

        If txtZmienneWynagrodzenieMiesiąc2.Text = "" Then
            dblZmienneWynagrodzenieMiesiąc2 = 0.0
        Else
            dblZmienneWynagrodzenieMiesiąc2 = Convert.ToDouble(txtZmienneWynagrodzenieMiesiąc2.Text)
        End If

        If txtZmienneWynagrodzenieMiesiąc3.Text = "" Then
            dblZmienneWynagrodzenieMiesiąc3 = 0.0
        Else
            dblZmienneWynagrodzenieMiesiąc3 = Convert.ToDouble(txtZmienneWynagrodzenieMiesiąc3.Text)
        End If

        If txtZmienneWynagrodzenieMiesiąc4.Text = "" Then
            dblZmienneWynagrodzenieMiesiąc4 = 0.0
        Else
            dblZmienneWynagrodzenieMiesiąc4 = Convert.ToDouble(txtZmienneWynagrodzenieMiesiąc4.Text)
        End If

        If txtZmienneWynagrodzenieMiesiąc5.Text = "" Then
            dblZmienneWynagrodzenieMiesiąc5 = 0.0
        Else
            dblZmienneWynagrodzenieMiesiąc5 = Convert.ToDouble(txtZmienneWynagrodzenieMiesiąc5.Text)
        End If

        If txtZmienneWynagrodzenieMiesiąc6.Text = "" Then
            dblZmienneWynagrodzenieMiesiąc6 = 0.0
        Else
            dblZmienneWynagrodzenieMiesiąc6 = Convert.ToDouble(txtZmienneWynagrodzenieMiesiąc6.Text)
        End If

        If txtZmienneWynagrodzenieMiesiąc7.Text = "" Then
            dblZmienneWynagrodzenieMiesiąc7 = 0.0
        Else
            dblZmienneWynagrodzenieMiesiąc7 = Convert.ToDouble(txtZmienneWynagrodzenieMiesiąc7.Text)
        End If

        If txtZmienneWynagrodzenieMiesiąc8.Text = "" Then
            dblZmienneWynagrodzenieMiesiąc8 = 0.0
        Else
            dblZmienneWynagrodzenieMiesiąc8 = Convert.ToDouble(txtZmienneWynagrodzenieMiesiąc8.Text)
        End If

        If txtZmienneWynagrodzenieMiesiąc9.Text = "" Then
            dblZmienneWynagrodzenieMiesiąc9 = 0.0
        Else
            dblZmienneWynagrodzenieMiesiąc9 = Convert.ToDouble(txtZmienneWynagrodzenieMiesiąc9.Text)
        End If

        If txtZmienneWynagrodzenieMiesiąc10.Text = "" Then
            dblZmienneWynagrodzenieMiesiąc10 = 0.0
        Else
            dblZmienneWynagrodzenieMiesiąc10 = Convert.ToDouble(txtZmienneWynagrodzenieMiesiąc10.Text)
        End If

        If txtZmienneWynagrodzenieMiesiąc11.Text = "" Then
            dblZmienneWynagrodzenieMiesiąc11 = 0.0
        Else
            dblZmienneWynagrodzenieMiesiąc11 = Convert.ToDouble(txtZmienneWynagrodzenieMiesiąc11.Text)
        End If

        If txtZmienneWynagrodzenieMiesiąc12.Text = "" Then
            dblZmienneWynagrodzenieMiesiąc12 = 0.0
        Else
            dblZmienneWynagrodzenieMiesiąc12 = Convert.ToDouble(txtZmienneWynagrodzenieMiesiąc12.Text)
        End If

        ' The total is formatted once after all twelve fields are set, e.g. 3000 and 2500.5 with
        ' every other box empty shows 5500 with two decimals.
        lblSumaZmienneWynagrodzenia.Text = Format(dblZmienneWynagrodzenieMiesiąc1 + dblZmienneWynagrodzenieMiesiąc2 + dblZmienneWynagrodzenieMiesiąc3 + dblZmienneWynagrodzenieMiesiąc4 + dblZmienneWynagrodzenieMiesiąc5 + dblZmienneWynagrodzenieMiesiąc6 + dblZmienneWynagrodzenieMiesiąc7 + dblZmienneWynagrodzenieMiesiąc8 + dblZmienneWynagrodzenieMiesiąc9 + dblZmienneWynagrodzenieMiesiąc10 + dblZmienneWynagrodzenieMiesiąc11 + dblZmienneWynagrodzenieMiesiąc12, "0.00")
    End Function

    ''' <summary>
    ''' Recomputes month 1's sick-leave basis whenever the sick-pay box or the actual-benefit box
    ''' changes, so it runs on every keystroke in either box. It derives the insurance share from
    ''' the month-1 percentage, scales the net sick pay by working days, adds the actual benefit
    ''' less its own share, shows the result and colours the label and input boxes.
    ''' </summary>
    Private Sub txtZmienneZasiłekMiesiąc1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZmienneZasiłekMiesiąc1.TextChanged, txtZmienneFaktycznyZasiłekMiesiąc1.TextChanged

        Dim dblProcent As Double
        Dim dblZaokrąglony As Double
        Dim dblUrlop As Double
        Dim HTMLKolor As System.Drawing.Color

        'Sprawdzenie, czy w polu Zasiłek wartość jest liczbą
        If txtZmienneZasiłekMiesiąc1.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneZasiłekMiesiąc1.Text) Then
            ' Non-numeric text triggers the message and a reset to 0,00. Assigning Text raises
            ' TextChanged again, so this handler first runs in full on 0,00, and then the outer
            ' call carries on with that same value.
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneZasiłekMiesiąc1.Text = "0,00"
        End If

        'Kontrola pustego pola Wynagrodzenie
        If txtZmienneWynagrodzenieMiesiąc1.Text = "" Then
            ' An empty wage box is filled so that it shows 0,00; the wage field compared at the
            ' end is not read from this box here.
            txtZmienneWynagrodzenieMiesiąc1.Text = "0,00"
        End If

        ' Runs before the month-1 fields below are reparsed, so any month-1 values it reads are
        ' those left by the previous run.
        SumaZmienneZasiłek()

        ' TryParse writes the form-level field directly; empty or unparsable text leaves it at 0,
        ' which the checks below treat as no sick pay.
        double.TryParse(txtZmienneZasiłekMiesiąc1.Text, dblZmienneZasiłekMiesiąc1)

        If dblZmienneZasiłekMiesiąc1 > 0.0 Then
            ' The percentage stays zero unless sick pay is positive. That also makes the insurance
            ' share zero; the benefit paid reads it again at the rounding step below.
            double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc1.Value, dblProcent)
        End If

        ' The share is sick pay over 100 times the percentage, e.g. 1000 at 13.71 gives 137.10.
        dblZmienneUbezpieczenieMiesiąc1 = (dblZmienneZasiłekMiesiąc1) / 100.0
        dblZmienneUbezpieczenieMiesiąc1 = (dblZmienneUbezpieczenieMiesiąc1) * dblProcent

        ' Read here only to decide whether any of the three amounts is positive.
        double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc1.Text, dblZmienneFaktycznyZasiłekMiesiąc1)

        ' When all three are zero, the Else below shows a basis of 0,00.
        If dblZmienneZasiłekMiesiąc1 > 0.0 Or dblZmienneFaktycznyZasiłekMiesiąc1 > 0.0 Or dblZmienneUbezpieczenieMiesiąc1 > 0 Then
            ' The fixed amount for month 1 comes from frmSkładnikiMiesięczne; unparsable text
            ' leaves it at 0, which blocks the merge below.
            double.TryParse(frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc1.Text, dblUrlop)
            ' With the leave box ticked and both amounts positive, the fixed amount is folded into
            ' this month's sick pay, the other form's basis label is zeroed, and the share is
            ' recomputed on the sum, e.g. 1000 plus 500 at 13.71 gives 205.65.
            If frmSkładnikiMiesięczne.chbUrlop1.Checked And dblUrlop > 0.0 And dblZmienneZasiłekMiesiąc1 > 0.0 Then
                ' The addition does not pile up over runs, because the field is reparsed from the
                ' box at the start of each run.
                dblZmienneZasiłekMiesiąc1 += dblUrlop
                frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc1.Text = "0,00"

                dblZmienneUbezpieczenieMiesiąc1 = (dblZmienneZasiłekMiesiąc1) / 100.0
                dblZmienneUbezpieczenieMiesiąc1 = (dblZmienneUbezpieczenieMiesiąc1) * dblProcent
            End If
            'Kontrola pustego pola Przepracował w miesiącu
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc1.Text = "" Then
                ' An empty worked-days box means 0, which selects the unscaled formula below;
                ' TryParse also yields 0 on bad text.
                intDniPrzepracowaneMiesiąc1 = 0
            Else
                int32.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc1.Text, intDniPrzepracowaneMiesiąc1)
            End If

            'Ilość dni w miesiacu za jaki obliczane jest wynagrodzenie za pracę
            int32.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc1.Text, intDniPracyMiesiąc1)

            'Ilość absencji nieusprawiedliwionych w miesiącu za jaki obliczane jest wynagrodzenie za pracę
            int32.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona1.Text, intNieusprawiedliwione1)

            'Obliczenie sumy podstawy i zasiłku. Oraz odliczenie faktycznego zasiłku. Końcowy rezultat to podstawa za czas zwolnienia lekarskiego
            If dblZmienneZasiłekMiesiąc1 >= dblZmienneUbezpieczenieMiesiąc1 Then
                ' Scaling applies only when some but not all scheduled days were worked; the zero
                ' test also keeps the division off zero.
                If intDniPrzepracowaneMiesiąc1 > 0 And intDniPrzepracowaneMiesiąc1 < intDniPracyMiesiąc1 Then
                    ' Net sick pay per worked day times scheduled days minus unexcused absences,
                    ' e.g. net 862.90 with 10 of 20 days worked and 2 absences gives 86.29 × 18 =
                    ' 1553.22. More absences than scheduled days make the factor negative.
                    dblZmiennePodstawaZasiłekMiesiąc1 = Convert.ToDouble((((dblZmienneZasiłekMiesiąc1 - dblZmienneUbezpieczenieMiesiąc1) / intDniPrzepracowaneMiesiąc1) * (intDniPracyMiesiąc1 - intNieusprawiedliwione1)))
                Else
                    ' No days worked, or the full schedule worked, gives the plain net amount,
                    ' e.g. 862.90.
                    dblZmiennePodstawaZasiłekMiesiąc1 = Convert.ToDouble(dblZmienneZasiłekMiesiąc1 - dblZmienneUbezpieczenieMiesiąc1)
                End If
            Else
                ' A share above the sick pay, which for positive pay needs a percentage over 100,
                ' gives a zero base before the actual benefit is added.
                dblZmiennePodstawaZasiłekMiesiąc1 = 0.0
            End If

            double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc1.Text, dblZmienneFaktycznyZasiłekMiesiąc1)
            double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc1.Value, dblProcent)
            ' Format returns text that is converted back to Double, so the share is rounded to two
            ' decimals, e.g. 500 at 13.71 gives 68.55.
            dblZaokrąglony = Format((((dblZmienneFaktycznyZasiłekMiesiąc1) / 100.0) * dblProcent), "0.00")
            ' The field is overwritten with the net actual benefit, e.g. 500 − 68.55 = 431.45, so
            ' later readers of this field see the net amount, not the box value.
            dblZmienneFaktycznyZasiłekMiesiąc1 = Format(dblZmienneFaktycznyZasiłekMiesiąc1 - dblZaokrąglony, "0.00")
            ' The basis is the net sick-pay part plus the net actual benefit, e.g. 1553.22 +
            ' 431.45 = 1984.67.
            dblZmiennePodstawaZasiłekMiesiąc1 = dblZmiennePodstawaZasiłekMiesiąc1 + dblZmienneFaktycznyZasiłekMiesiąc1

            lblZmienneZasiłekMiesiąc1.Text = Format(dblZmiennePodstawaZasiłekMiesiąc1, "0.00")
        Else
            ' In this branch the basis field keeps its earlier value, so the colour test below
            ' follows the last computed basis while the label shows 0,00.
            lblZmienneZasiłekMiesiąc1.Text = "0,00"
        End If

        ' A negative basis, e.g. from absences that exceed the scheduled days, is shown in red.
        If dblZmiennePodstawaZasiłekMiesiąc1 < 0.0 Then
            lblZmienneZasiłekMiesiąc1.ForeColor = Color.Red
        Else
            lblZmienneZasiłekMiesiąc1.ForeColor = Color.Black
        End If

        ' The wage field is not set in this handler; it holds what SumaZmienne or other code last
        ' stored. For non-negative sick pay the second test holds only when the percentage exceeds
        ' 100, and the sick-pay field may already include the merged fixed amount.
        If dblZmienneWynagrodzenieMiesiąc1 < dblZmienneUbezpieczenieMiesiąc1 And dblZmienneZasiłekMiesiąc1 < dblZmienneUbezpieczenieMiesiąc1 Then
            ' Only enabled boxes turn crimson; a disabled box keeps its current colour.
            If txtZmienneWynagrodzenieMiesiąc1.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc1.BackColor = System.Drawing.Color.Crimson
            End If
            If txtZmienneZasiłekMiesiąc1.Enabled = True Then
                txtZmienneZasiłekMiesiąc1.BackColor = Color.Crimson
            End If
        Else
            ' Enabled boxes get white, and disabled ones get Color.Empty, which lets the control
            ' fall back to its default background.
            If txtZmienneWynagrodzenieMiesiąc1.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc1.BackColor = System.Drawing.Color.White
            Else
                txtZmienneWynagrodzenieMiesiąc1.BackColor = Color.Empty
            End If
            If txtZmienneZasiłekMiesiąc1.Enabled = True Then
                txtZmienneZasiłekMiesiąc1.BackColor = System.Drawing.Color.White
            Else
                txtZmienneZasiłekMiesiąc1.BackColor = Color.Empty
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs the same month-1 recalculation as the TextChanged handler above, step for step, so
    ''' other code can refresh month 1 without editing a box; a change to one copy needs the same
    ''' change in the other.
    ''' </summary>
    Public Function ZasiłekMiesiąc1()

        Dim dblProcent As Double
        Dim dblZaokrąglony As Double
        Dim dblUrlop As Double
        Dim HTMLKolor As System.Drawing.Color

        'Sprawdzenie, czy w polu Zasiłek wartość jest liczbą
        If txtZmienneZasiłekMiesiąc1.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneZasiłekMiesiąc1.Text) Then
            ' As in the handler, resetting the text raises the month-1 TextChanged handler, which
            ' does a full recalculation before this call continues.
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneZasiłekMiesiąc1.Text = "0,00"
        End If

        'Kontrola pustego pola Wynagrodzenie
        If txtZmienneWynagrodzenieMiesiąc1.Text = "" Then
            txtZmienneWynagrodzenieMiesiąc1.Text = "0,00"
        End If

        SumaZmienneZasiłek()

        double.TryParse(txtZmienneZasiłekMiesiąc1.Text, dblZmienneZasiłekMiesiąc1)

        If dblZmienneZasiłekMiesiąc1 > 0.0 Then
            double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc1.Value, dblProcent)
        End If

        dblZmienneUbezpieczenieMiesiąc1 = (dblZmienneZasiłekMiesiąc1) / 100.0
        dblZmienneUbezpieczenieMiesiąc1 = (dblZmienneUbezpieczenieMiesiąc1) * dblProcent

        double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc1.Text, dblZmienneFaktycznyZasiłekMiesiąc1)

        If dblZmienneZasiłekMiesiąc1 > 0.0 Or dblZmienneFaktycznyZasiłekMiesiąc1 > 0.0 Or dblZmienneUbezpieczenieMiesiąc1 > 0 Then
            double.TryParse(frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc1.Text, dblUrlop)
            If frmSkładnikiMiesięczne.chbUrlop1.Checked And dblUrlop > 0.0 And dblZmienneZasiłekMiesiąc1 > 0.0 Then
                ' The sum is rebuilt on each call because the sick-pay field is reparsed from its
                ' box first.
                dblZmienneZasiłekMiesiąc1 += dblUrlop
                frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc1.Text = "0,00"

                dblZmienneUbezpieczenieMiesiąc1 = (dblZmienneZasiłekMiesiąc1) / 100.0
                dblZmienneUbezpieczenieMiesiąc1 = (dblZmienneUbezpieczenieMiesiąc1) * dblProcent
            End If
            'Kontrola pustego pola Przepracował w miesiącu
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc1.Text = "" Then
                intDniPrzepracowaneMiesiąc1 = 0
            Else
                int32.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc1.Text, intDniPrzepracowaneMiesiąc1)
            End If

            'Ilość dni w miesiacu za jaki obliczane jest wynagrodzenie za pracę
            int32.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc1.Text, intDniPracyMiesiąc1)

            'Ilość absencji nieusprawiedliwionych w miesiącu za jaki obliczane jest wynagrodzenie za pracę
            int32.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona1.Text, intNieusprawiedliwione1)

            If dblZmienneZasiłekMiesiąc1 >= dblZmienneUbezpieczenieMiesiąc1 Then
                If intDniPrzepracowaneMiesiąc1 > 0 And intDniPrzepracowaneMiesiąc1 < intDniPracyMiesiąc1 Then
                    dblZmiennePodstawaZasiłekMiesiąc1 = Convert.ToDouble((((dblZmienneZasiłekMiesiąc1 - dblZmienneUbezpieczenieMiesiąc1) / intDniPrzepracowaneMiesiąc1) * (intDniPracyMiesiąc1 - intNieusprawiedliwione1)))
                Else
                    dblZmiennePodstawaZasiłekMiesiąc1 = Convert.ToDouble(dblZmienneZasiłekMiesiąc1 - dblZmienneUbezpieczenieMiesiąc1)
                End If
            Else
                dblZmiennePodstawaZasiłekMiesiąc1 = 0.0
            End If

            double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc1.Text, dblZmienneFaktycznyZasiłekMiesiąc1)
            double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc1.Value, dblProcent)
            ' Rounded to cents through the text that Format returns, as in the handler.
            dblZaokrąglony = Format((((dblZmienneFaktycznyZasiłekMiesiąc1) / 100.0) * dblProcent), "0.00")
            dblZmienneFaktycznyZasiłekMiesiąc1 = Format(dblZmienneFaktycznyZasiłekMiesiąc1 - dblZaokrąglony, "0.00")
            dblZmiennePodstawaZasiłekMiesiąc1 = dblZmiennePodstawaZasiłekMiesiąc1 + dblZmienneFaktycznyZasiłekMiesiąc1

            lblZmienneZasiłekMiesiąc1.Text = Format(dblZmiennePodstawaZasiłekMiesiąc1, "0.00")
        Else
            lblZmienneZasiłekMiesiąc1.Text = "0,00"
        End If

        If dblZmiennePodstawaZasiłekMiesiąc1 < 0.0 Then
            lblZmienneZasiłekMiesiąc1.ForeColor = Color.Red
        Else
            lblZmienneZasiłekMiesiąc1.ForeColor = Color.Black
        End If

        ' Same highlighting rule as the handler; the function returns no value of its own, and its
        ' results are the fields, the label and the colours.
        If dblZmienneWynagrodzenieMiesiąc1 < dblZmienneUbezpieczenieMiesiąc1 And dblZmienneZasiłekMiesiąc1 < dblZmienneUbezpieczenieMiesiąc1 Then
            If txtZmienneWynagrodzenieMiesiąc1.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc1.BackColor = Color.Crimson
            End If
            If txtZmienneZasiłekMiesiąc1.Enabled = True Then
                txtZmienneZasiłekMiesiąc1.BackColor = Color.Crimson
            End If
        Else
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
    ''' Month-2 copy of the month-1 handler, wired to both month-2 boxes. It reads
    ''' nmrProcentMiesiąc2, chbUrlop2 and the other month-2 controls on frmSkładnikiMiesięczne and
    ''' writes the month-2 fields and lblZmienneZasiłekMiesiąc2.
    ''' </summary>
    Private Sub txtZmienneZasiłekMiesiąc2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZmienneFaktycznyZasiłekMiesiąc2.TextChanged, txtZmienneZasiłekMiesiąc2.TextChanged

        Dim dblProcent As Double
        Dim dblZaokrąglony As Double
        Dim dblUrlop As Double
        Dim HTMLKolor As System.Drawing.Color

        'Sprawdzenie, czy w polu Zasiłek wartość jest liczbą
        If txtZmienneZasiłekMiesiąc2.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneZasiłekMiesiąc2.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneZasiłekMiesiąc2.Text = "0,00"
        End If

        'Kontrola pustego pola Wynagrodzenie
        If txtZmienneWynagrodzenieMiesiąc2.Text = "" Then
            txtZmienneWynagrodzenieMiesiąc2.Text = "0,00"
        End If

        SumaZmienneZasiłek()

        double.TryParse(txtZmienneZasiłekMiesiąc2.Text, dblZmienneZasiłekMiesiąc2)

        If dblZmienneZasiłekMiesiąc2 > 0.0 Then
            ' The percentage stays zero unless month-2 sick pay is positive, so the share is then
            ' zero too.
            double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc2.Value, dblProcent)
        End If

        dblZmienneUbezpieczenieMiesiąc2 = (dblZmienneZasiłekMiesiąc2) / 100.0
        dblZmienneUbezpieczenieMiesiąc2 = (dblZmienneUbezpieczenieMiesiąc2) * dblProcent

        double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc2.Text, dblZmienneFaktycznyZasiłekMiesiąc2)

        If dblZmienneZasiłekMiesiąc2 > 0.0 Or dblZmienneFaktycznyZasiłekMiesiąc2 > 0.0 Or dblZmienneUbezpieczenieMiesiąc2 > 0 Then
            double.TryParse(frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc2.Text, dblUrlop)
            If frmSkładnikiMiesięczne.chbUrlop2.Checked And dblUrlop > 0.0 And dblZmienneZasiłekMiesiąc2 > 0.0 Then
                dblZmienneZasiłekMiesiąc2 += dblUrlop
                ' Merging zeroes the other form's month-2 basis label; nothing in this file writes
                ' that label back when the tick is cleared.
                frmSkładnikiMiesięczne.lblPodstawaStałeZasiłekMiesiąc2.Text = "0,00"

                dblZmienneUbezpieczenieMiesiąc2 = (dblZmienneZasiłekMiesiąc2) / 100.0
                dblZmienneUbezpieczenieMiesiąc2 = (dblZmienneUbezpieczenieMiesiąc2) * dblProcent
            End If
            'Kontrola pustego pola Przepracował w miesiącu
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc2.Text = "" Then
                intDniPrzepracowaneMiesiąc2 = 0
            Else
                int32.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc2.Text, intDniPrzepracowaneMiesiąc2)
            End If

            'Ilość dni w miesiacu za jaki obliczane jest wynagrodzenie za pracę
            int32.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc2.Text, intDniPracyMiesiąc2)

            'Ilość absencji nieusprawiedliwionych w miesiącu za jaki obliczane jest wynagrodzenie za pracę
            int32.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona2.Text, intNieusprawiedliwione2)

            'Obliczenie sumy podstawy i zasiłku. Oraz odliczenie faktycznego zasiłku. Końcowy rezultat to podstawa za czas zwolnienia lekarskiego
            If dblZmienneZasiłekMiesiąc2 >= dblZmienneUbezpieczenieMiesiąc2 Then
                If intDniPrzepracowaneMiesiąc2 > 0 And intDniPrzepracowaneMiesiąc2 < intDniPracyMiesiąc2 Then
                    ' Same scaling as month 1, e.g. net 500 with 5 of 21 days worked and no
                    ' absences gives 100 × 21 = 2100.
                    dblZmiennePodstawaZasiłekMiesiąc2 = Convert.ToDouble((((dblZmienneZasiłekMiesiąc2 - dblZmienneUbezpieczenieMiesiąc2) / intDniPrzepracowaneMiesiąc2) * (intDniPracyMiesiąc2 - intNieusprawiedliwione2)))
                Else
                    dblZmiennePodstawaZasiłekMiesiąc2 = Convert.ToDouble(dblZmienneZasiłekMiesiąc2 - dblZmienneUbezpieczenieMiesiąc2)
                End If
            Else
                dblZmiennePodstawaZasiłekMiesiąc2 = 0.0
            End If

            double.TryParse(txtZmienneFaktycznyZasiłekMiesiąc2.Text, dblZmienneFaktycznyZasiłekMiesiąc2)
            double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc2.Value, dblProcent)
            ' The share of the actual benefit is rounded to cents through the Format text, e.g.
            ' 333.33 at 10 gives 33.33.
            dblZaokrąglony = Format((((dblZmienneFaktycznyZasiłekMiesiąc2) / 100.0) * dblProcent), "0.00")
            dblZmienneFaktycznyZasiłekMiesiąc2 = Format(dblZmienneFaktycznyZasiłekMiesiąc2 - dblZaokrąglony, "0.00")
            dblZmiennePodstawaZasiłekMiesiąc2 = dblZmiennePodstawaZasiłekMiesiąc2 + dblZmienneFaktycznyZasiłekMiesiąc2

            lblZmienneZasiłekMiesiąc2.Text = Format(dblZmiennePodstawaZasiłekMiesiąc2, "0.00")
        Else
            lblZmienneZasiłekMiesiąc2.Text = "0,00"
        End If

        ' As for month 1, the colour uses the stored month-2 basis, which the 0,00 branch leaves
        ' unchanged.
        If dblZmiennePodstawaZasiłekMiesiąc2 < 0.0 Then
            lblZmienneZasiłekMiesiąc2.ForeColor = Color.Red
        Else
            lblZmienneZasiłekMiesiąc2.ForeColor = Color.Black
        End If

        ' Crimson marks the case where both the month-2 wage field from SumaZmienne and the
        ' month-2 sick pay fall below the share.
        If dblZmienneWynagrodzenieMiesiąc2 < dblZmienneUbezpieczenieMiesiąc2 And dblZmienneZasiłekMiesiąc2 < dblZmienneUbezpieczenieMiesiąc2 Then
            If txtZmienneWynagrodzenieMiesiąc2.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc2.BackColor = System.Drawing.Color.Crimson
            End If
            If txtZmienneZasiłekMiesiąc2.Enabled = True Then
                txtZmienneZasiłekMiesiąc2.BackColor = Color.Crimson
            End If
        Else
            If txtZmienneWynagrodzenieMiesiąc2.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc2.BackColor = System.Drawing.Color.White
            Else
                txtZmienneWynagrodzenieMiesiąc2.BackColor = Color.Empty
            End If
            If txtZmienneZasiłekMiesiąc2.Enabled = True Then
                txtZmienneZasiłekMiesiąc2.BackColor = System.Drawing.Color.White
            Else
                txtZmienneZasiłekMiesiąc2.BackColor = Color.Empty
            End If
        End If

    End Sub
End Class
