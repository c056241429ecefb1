' Computes a variable-pay base for months 7, 8 and 9 and shows it in a label on this form. It
' reads the wage, actual-pay and benefit boxes here, and the percentage, fixed wage, holiday
' checkbox and day counts from frmSkładnikiMiesięczne. Months 8 and 9 recalculate on each text
' change of their wage or actual-pay box, while WynagrodzenieMiesiąc7 and WynagrodzenieMiesiąc8
' run the same steps when called. Each pass validates the wage text, calls SumaZmienne, and writes
' per-month class fields shared across the partial class. It then sets the label text, the label
' colour and the input boxes' background.
Partial Public Class frmSkładnikiZmienne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes month 7 when called, with the same steps as the month-8 TextChanged handler
    ''' further down but on the month-7 controls and fields.
    ''' </summary>
    Function WynagrodzenieMiesiąc7()
        Dim dblProcent7 As Double
        ' An empty wage box is left untouched and later parses to 0; only text that IsNumeric
        ' rejects triggers the message.
        If txtZmienneWynagrodzenieMiesiąc7.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneWynagrodzenieMiesiąc7.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' Non-numeric text is replaced with 0,00, so the parse below yields 0.
            txtZmienneWynagrodzenieMiesiąc7.Text = "0,00"
        Else
        End If
        ' A blank benefit box is filled with 0,00 so that it holds a number from here on.
        If txtZmienneZasiłekMiesiąc7.Text = "" Then
            txtZmienneZasiłekMiesiąc7.Text = "0,00"
        End If

        ' SumaZmienne runs before any of this month's wage, insurance or base fields are
        ' recomputed below.
        SumaZmienne()
        ' A failed parse stores 0 in the field, so empty or unreadable text counts as a zero wage.
        Double.TryParse(txtZmienneWynagrodzenieMiesiąc7.Text, dblZmienneWynagrodzenieMiesiąc7)

        ' The percentage is read only for a positive wage. Otherwise dblProcent7 stays 0, so the
        ' insurance here is 0; the deduction from actual pay further down reads it again.
        If dblZmienneWynagrodzenieMiesiąc7 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc7.Value, dblProcent7)
        End If
        ' Insurance is wage / 100 * percent; for example, a wage of 3000 at 10 percent gives 300.
        dblZmienneUbezpieczenieMiesiąc7 = dblZmienneWynagrodzenieMiesiąc7 / 100
        dblZmienneUbezpieczenieMiesiąc7 = dblZmienneUbezpieczenieMiesiąc7 * dblProcent7
        ' Actual pay is parsed here only to choose the branch below; it is parsed again before it
        ' is used.
        Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc7.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc7)

        ' When wage, actual pay and insurance are all zero, the Else below shows a base of 0,00.
        If dblZmienneWynagrodzenieMiesiąc7 > 0 Or dblZmienneFaktyczneWynagrodzenieMiesiąc7 > 0 Or dblZmienneUbezpieczenieMiesiąc7 > 0 Then
            ' dblUrlop7 receives the fixed wage from frmSkładnikiMiesięczne, and dblFaktyczne7 the
            ' percentage taken from actual pay.
            Dim dblUrlop7, dblFaktyczne7 As Double
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc7.Text, dblUrlop7)
            ' With the holiday box checked, a positive fixed wage is added to a positive variable
            ' wage. The other form's fixed-base label is set to 0,00, and insurance is taken from
            ' the sum: 3000 + 2000 at 10 percent gives 500.
            If frmSkładnikiMiesięczne.chbUrlop7.Checked = True And dblUrlop7 > 0 And dblZmienneWynagrodzenieMiesiąc7 > 0 Then
                dblZmienneWynagrodzenieMiesiąc7 = dblZmienneWynagrodzenieMiesiąc7 + dblUrlop7
                frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc7.Text = "0,00"

                dblZmienneUbezpieczenieMiesiąc7 = dblZmienneWynagrodzenieMiesiąc7 / 100
                dblZmienneUbezpieczenieMiesiąc7 = dblZmienneUbezpieczenieMiesiąc7 * dblProcent7
            End If
            ' An empty worked-days box counts as 0, which sends the calculation below to the
            ' unprorated branch.
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc7.Text = "" Then
                intDniPrzepracowaneMiesiąc7 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc7.Text, intDniPrzepracowaneMiesiąc7)
            End If
            ' Days due and unexcused days fall back to 0 when their text does not parse.
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc7.Text, intDniPracyMiesiąc7)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona7.Text, intNieusprawiedliwione7)

            ' For a positive wage, insurance exceeds the wage only when the percentage is above
            ' 100; the wage part of the base is then 0.
            If dblZmienneWynagrodzenieMiesiąc7 >= dblZmienneUbezpieczenieMiesiąc7 Then
                ' Prorating applies only when fewer days were worked than were due, and the worked
                ' > 0 test keeps zero out of the divisor. For example, wage 3000, insurance 300,
                ' 10 of 20 days worked and 2 unexcused gives 2700 / 10 * 18 = 4860.
                If intDniPrzepracowaneMiesiąc7 > 0 And intDniPrzepracowaneMiesiąc7 < intDniPracyMiesiąc7 Then
                    dblZmiennePodstawaWynagrodzenieMiesiąc7 = Convert.ToDouble((dblZmienneWynagrodzenieMiesiąc7 - dblZmienneUbezpieczenieMiesiąc7) / intDniPrzepracowaneMiesiąc7 * (intDniPracyMiesiąc7 - intNieusprawiedliwione7))
                Else
                    ' A full month, or day counts that are zero or unreadable, keep the whole wage
                    ' minus insurance.
                    dblZmiennePodstawaWynagrodzenieMiesiąc7 = Convert.ToDouble(dblZmienneWynagrodzenieMiesiąc7 - dblZmienneUbezpieczenieMiesiąc7)
                End If
            Else
                dblZmiennePodstawaWynagrodzenieMiesiąc7 = 0
            End If

            ' Actual pay is read again, and the percentage is read regardless of the wage.
            Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc7.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc7)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc7.Value, dblProcent7)
            ' Format returns text that is converted back to Double on assignment, so both steps
            ' are rounded to two places: actual pay of 1000 at 10 percent gives 100.00, leaving
            ' 900.00.
            dblFaktyczne7 = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc7 / 100 * dblProcent7, "0.00")
            dblZmienneFaktyczneWynagrodzenieMiesiąc7 = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc7 - dblFaktyczne7, "0.00")

            ' The net actual pay is added to the wage-derived base; with the figures above, 4860 +
            ' 900 gives 5760.
            dblZmiennePodstawaWynagrodzenieMiesiąc7 = dblZmiennePodstawaWynagrodzenieMiesiąc7 + dblZmienneFaktyczneWynagrodzenieMiesiąc7
            ' Format follows the current culture's decimal separator, while the Else branch writes
            ' the literal 0,00.
            lblZmienneWynagrodzenieMiesiąc7.Text = Format(dblZmiennePodstawaWynagrodzenieMiesiąc7, "0.00")
        Else
            lblZmienneWynagrodzenieMiesiąc7.Text = "0,00"
        End If
        ' A negative base, for instance when unexcused days outnumber the days due, is drawn in
        ' red.
        If dblZmiennePodstawaWynagrodzenieMiesiąc7 < 0 Then
            lblZmienneWynagrodzenieMiesiąc7.ForeColor = Color.Red
        Else
            lblZmienneWynagrodzenieMiesiąc7.ForeColor = Color.Black
        End If

        ' dblZmienneZasiłekMiesiąc7 is not assigned in this method, so the test uses whatever
        ' value another member last stored. When both wage and benefit are below insurance, each
        ' enabled box turns crimson.
        If dblZmienneWynagrodzenieMiesiąc7 < dblZmienneUbezpieczenieMiesiąc7 And dblZmienneZasiłekMiesiąc7 < dblZmienneUbezpieczenieMiesiąc7 Then
            If txtZmienneWynagrodzenieMiesiąc7.Enabled = True Then txtZmienneWynagrodzenieMiesiąc7.BackColor = Color.Crimson
            If txtZmienneZasiłekMiesiąc7.Enabled = True Then txtZmienneZasiłekMiesiąc7.BackColor = Color.Crimson
        Else
            ' Enabled boxes go back to white; disabled ones get Color.Empty instead.
            If txtZmienneWynagrodzenieMiesiąc7.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc7.BackColor = Color.White
            Else
                txtZmienneWynagrodzenieMiesiąc7.BackColor = Color.Empty
            End If
            If txtZmienneZasiłekMiesiąc7.Enabled = True Then
                txtZmienneZasiłekMiesiąc7.BackColor = Color.White
            Else
                txtZmienneZasiłekMiesiąc7.BackColor = Color.Empty
            End If
        End If
        ' The function has no declared return type, so it returns Object, and its result is always
        ' Nothing.
        Return Nothing
    End Function
    ''' <summary>
    ''' Handles text changes of both the month-8 wage box and the month-8 actual-pay box, so editing
    ''' either one recalculates the whole month.
    ''' </summary>
    Private Sub txtZmienneWynagrodzenieMiesiąc8_TextChanged(sender As Object, e As EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc8.TextChanged, txtZmienneWynagrodzenieMiesiąc8.TextChanged
        Dim dblProcent8 As Double
        If txtZmienneWynagrodzenieMiesiąc8.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneWynagrodzenieMiesiąc8.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' Assigning the text raises TextChanged again, so the handler runs once more with 0,00
            ' before this call continues.
            txtZmienneWynagrodzenieMiesiąc8.Text = "0,00"
        Else
        End If
        If txtZmienneZasiłekMiesiąc8.Text = "" Then
            txtZmienneZasiłekMiesiąc8.Text = "0,00"
        End If

        ' SumaZmienne runs on every keystroke in either box, before the month-8 fields are
        ' refreshed.
        SumaZmienne()
        Double.TryParse(txtZmienneWynagrodzenieMiesiąc8.Text, dblZmienneWynagrodzenieMiesiąc8)

        ' Without a positive wage, dblProcent8 stays 0 and insurance is 0 whatever the percentage
        ' control holds.
        If dblZmienneWynagrodzenieMiesiąc8 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc8.Value, dblProcent8)
        End If
        dblZmienneUbezpieczenieMiesiąc8 = dblZmienneWynagrodzenieMiesiąc8 / 100
        dblZmienneUbezpieczenieMiesiąc8 = dblZmienneUbezpieczenieMiesiąc8 * dblProcent8
        Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc8.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc8)

        ' If wage, actual pay and insurance are all at most 0, the label shows 0,00 and
        ' dblZmiennePodstawaWynagrodzenieMiesiąc8 keeps the value it already had.
        If dblZmienneWynagrodzenieMiesiąc8 > 0 Or dblZmienneFaktyczneWynagrodzenieMiesiąc8 > 0 Or dblZmienneUbezpieczenieMiesiąc8 > 0 Then
            Dim dblUrlop8, dblFaktyczne8 As Double
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc8.Text, dblUrlop8)
            ' The fixed wage is folded in only when the holiday box is checked and both amounts
            ' are positive; otherwise the variable wage and insurance stay as computed above.
            If frmSkładnikiMiesięczne.chbUrlop8.Checked = True And dblUrlop8 > 0 And dblZmienneWynagrodzenieMiesiąc8 > 0 Then
                dblZmienneWynagrodzenieMiesiąc8 = dblZmienneWynagrodzenieMiesiąc8 + dblUrlop8
                frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc8.Text = "0,00"

                dblZmienneUbezpieczenieMiesiąc8 = dblZmienneWynagrodzenieMiesiąc8 / 100
                dblZmienneUbezpieczenieMiesiąc8 = dblZmienneUbezpieczenieMiesiąc8 * dblProcent8
            End If
            ' An empty box is set to 0 explicitly; unreadable text also ends as 0 through
            ' TryParse.
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc8.Text = "" Then
                intDniPrzepracowaneMiesiąc8 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc8.Text, intDniPrzepracowaneMiesiąc8)
            End If
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc8.Text, intDniPracyMiesiąc8)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona8.Text, intNieusprawiedliwione8)
            If dblZmienneWynagrodzenieMiesiąc8 >= dblZmienneUbezpieczenieMiesiąc8 Then
                ' Example: wage 4000 at 10 percent gives insurance 400, and 15 of 21 days worked
                ' with 1 unexcused gives 3600 / 15 * 20 = 4800.
                If intDniPrzepracowaneMiesiąc8 > 0 And intDniPrzepracowaneMiesiąc8 < intDniPracyMiesiąc8 Then
                    dblZmiennePodstawaWynagrodzenieMiesiąc8 = Convert.ToDouble((dblZmienneWynagrodzenieMiesiąc8 - dblZmienneUbezpieczenieMiesiąc8) / intDniPrzepracowaneMiesiąc8 * (intDniPracyMiesiąc8 - intNieusprawiedliwione8))
                Else
                    dblZmiennePodstawaWynagrodzenieMiesiąc8 = Convert.ToDouble(dblZmienneWynagrodzenieMiesiąc8 - dblZmienneUbezpieczenieMiesiąc8)
                End If
            Else
                ' Insurance above the wage gives a wage part of 0, not a negative amount.
                dblZmiennePodstawaWynagrodzenieMiesiąc8 = 0
            End If

            Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc8.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc8)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc8.Value, dblProcent8)
            ' Actual pay loses the month's percentage, rounded to two places.
            dblFaktyczne8 = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc8 / 100 * dblProcent8, "0.00")
            dblZmienneFaktyczneWynagrodzenieMiesiąc8 = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc8 - dblFaktyczne8, "0.00")

            ' With actual pay of 500 at 10 percent, 50.00 is removed and 4800 + 450 gives a base
            ' of 5250.
            dblZmiennePodstawaWynagrodzenieMiesiąc8 = dblZmiennePodstawaWynagrodzenieMiesiąc8 + dblZmienneFaktyczneWynagrodzenieMiesiąc8

            lblZmienneWynagrodzenieMiesiąc8.Text = Format(dblZmiennePodstawaWynagrodzenieMiesiąc8, "0.00")

        Else
            lblZmienneWynagrodzenieMiesiąc8.Text = "0,00"
        End If
        ' The colour follows the stored field, which the Else branch above does not change.
        If dblZmiennePodstawaWynagrodzenieMiesiąc8 < 0 Then
            lblZmienneWynagrodzenieMiesiąc8.ForeColor = Color.Red
        Else
            lblZmienneWynagrodzenieMiesiąc8.ForeColor = Color.Black
        End If

        ' The boxes turn crimson only when both the wage and the benefit field are below
        ' insurance; if either one reaches it, both boxes are reset.
        If dblZmienneWynagrodzenieMiesiąc8 < dblZmienneUbezpieczenieMiesiąc8 And dblZmienneZasiłekMiesiąc8 < dblZmienneUbezpieczenieMiesiąc8 Then
            If txtZmienneWynagrodzenieMiesiąc8.Enabled = True Then txtZmienneWynagrodzenieMiesiąc8.BackColor = Color.Crimson
            If txtZmienneZasiłekMiesiąc8.Enabled = True Then txtZmienneZasiłekMiesiąc8.BackColor = Color.Crimson
        Else
            If txtZmienneWynagrodzenieMiesiąc8.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc8.BackColor = Color.White
            Else
                txtZmienneWynagrodzenieMiesiąc8.BackColor = Color.Empty
            End If
            If txtZmienneZasiłekMiesiąc8.Enabled = True Then
                txtZmienneZasiłekMiesiąc8.BackColor = Color.White
            Else
                txtZmienneZasiłekMiesiąc8.BackColor = Color.Empty
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs the same month-8 steps as the TextChanged handler above when called directly, and
    ''' returns Nothing.
    ''' </summary>
    Function WynagrodzenieMiesiąc8()
        Dim dblProcent8 As Double
        If txtZmienneWynagrodzenieMiesiąc8.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneWynagrodzenieMiesiąc8.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneWynagrodzenieMiesiąc8.Text = "0,00"
        Else
        End If
        If txtZmienneZasiłekMiesiąc8.Text = "" Then
            txtZmienneZasiłekMiesiąc8.Text = "0,00"
        End If

        ' As in the handler, SumaZmienne is called before any month-8 field is parsed.
        SumaZmienne()
        Double.TryParse(txtZmienneWynagrodzenieMiesiąc8.Text, dblZmienneWynagrodzenieMiesiąc8)

        If dblZmienneWynagrodzenieMiesiąc8 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc8.Value, dblProcent8)
        End If
        dblZmienneUbezpieczenieMiesiąc8 = dblZmienneWynagrodzenieMiesiąc8 / 100
        dblZmienneUbezpieczenieMiesiąc8 = dblZmienneUbezpieczenieMiesiąc8 * dblProcent8
        Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc8.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc8)

        ' The branch is entered if any one of the three amounts is positive, so actual pay alone
        ' is enough to produce a base.
        If dblZmienneWynagrodzenieMiesiąc8 > 0 Or dblZmienneFaktyczneWynagrodzenieMiesiąc8 > 0 Or dblZmienneUbezpieczenieMiesiąc8 > 0 Then
            Dim dblUrlop8, dblFaktyczne8 As Double
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc8.Text, dblUrlop8)
            ' Each call with the box checked zeroes the other form's fixed-base label again and
            ' adds the fixed wage to the freshly parsed variable wage.
            If frmSkładnikiMiesięczne.chbUrlop8.Checked = True And dblUrlop8 > 0 And dblZmienneWynagrodzenieMiesiąc8 > 0 Then
                dblZmienneWynagrodzenieMiesiąc8 = dblZmienneWynagrodzenieMiesiąc8 + dblUrlop8
                frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc8.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc8 = dblZmienneWynagrodzenieMiesiąc8 / 100
                dblZmienneUbezpieczenieMiesiąc8 = dblZmienneUbezpieczenieMiesiąc8 * dblProcent8
            End If
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc8.Text = "" Then
                intDniPrzepracowaneMiesiąc8 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc8.Text, intDniPrzepracowaneMiesiąc8)
            End If
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc8.Text, intDniPracyMiesiąc8)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona8.Text, intNieusprawiedliwione8)
            If dblZmienneWynagrodzenieMiesiąc8 >= dblZmienneUbezpieczenieMiesiąc8 Then
                ' Worked days equal to or above the days due skip prorating; for example, 21 of 21
                ' keeps the full wage minus insurance.
                If intDniPrzepracowaneMiesiąc8 > 0 And intDniPrzepracowaneMiesiąc8 < intDniPracyMiesiąc8 Then
                    dblZmiennePodstawaWynagrodzenieMiesiąc8 = Convert.ToDouble((dblZmienneWynagrodzenieMiesiąc8 - dblZmienneUbezpieczenieMiesiąc8) / intDniPrzepracowaneMiesiąc8 * (intDniPracyMiesiąc8 - intNieusprawiedliwione8))
                Else
                    dblZmiennePodstawaWynagrodzenieMiesiąc8 = Convert.ToDouble(dblZmienneWynagrodzenieMiesiąc8 - dblZmienneUbezpieczenieMiesiąc8)
                End If
            Else
                dblZmiennePodstawaWynagrodzenieMiesiąc8 = 0
            End If

            Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc8.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc8)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc8.Value, dblProcent8)
            ' Actual pay of 1234.56 at 10 percent gives 123.46 after rounding, leaving 1111.10.
            dblFaktyczne8 = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc8 / 100 * dblProcent8, "0.00")
            dblZmienneFaktyczneWynagrodzenieMiesiąc8 = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc8 - dblFaktyczne8, "0.00")

            dblZmiennePodstawaWynagrodzenieMiesiąc8 = dblZmiennePodstawaWynagrodzenieMiesiąc8 + dblZmienneFaktyczneWynagrodzenieMiesiąc8
            lblZmienneWynagrodzenieMiesiąc8.Text = Format(dblZmiennePodstawaWynagrodzenieMiesiąc8, "0.00")
        Else
            lblZmienneWynagrodzenieMiesiąc8.Text = "0,00"
        End If
        If dblZmiennePodstawaWynagrodzenieMiesiąc8 < 0 Then
            lblZmienneWynagrodzenieMiesiąc8.ForeColor = Color.Red
        Else
            lblZmienneWynagrodzenieMiesiąc8.ForeColor = Color.Black
        End If

        ' Disabled boxes are never painted crimson; in the other branch they get Color.Empty.
        If dblZmienneWynagrodzenieMiesiąc8 < dblZmienneUbezpieczenieMiesiąc8 And dblZmienneZasiłekMiesiąc8 < dblZmienneUbezpieczenieMiesiąc8 Then
            If txtZmienneWynagrodzenieMiesiąc8.Enabled = True Then txtZmienneWynagrodzenieMiesiąc8.BackColor = Color.Crimson
            If txtZmienneZasiłekMiesiąc8.Enabled = True Then txtZmienneZasiłekMiesiąc8.BackColor = Color.Crimson
        Else
            If txtZmienneWynagrodzenieMiesiąc8.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc8.BackColor = Color.White
            Else
                txtZmienneWynagrodzenieMiesiąc8.BackColor = Color.Empty
            End If
            If txtZmienneZasiłekMiesiąc8.Enabled = True Then
                txtZmienneZasiłekMiesiąc8.BackColor = Color.White
            Else
                txtZmienneZasiłekMiesiąc8.BackColor = Color.Empty
            End If
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Recalculates month 9 whenever its wage or actual-pay box changes, with the same order of
    ''' steps as months 7 and 8.
    ''' </summary>
    Private Sub txtZmienneWynagrodzenieMiesiąc9_TextChanged(sender As Object, e As EventArgs) Handles txtZmienneFaktyczneWynagrodzenieMiesiąc9.TextChanged, txtZmienneWynagrodzenieMiesiąc9.TextChanged
        Dim dblProcent9 As Double
        If txtZmienneWynagrodzenieMiesiąc9.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneWynagrodzenieMiesiąc9.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' Setting the text re-enters this handler through TextChanged before the rest of this
            ' call runs.
            txtZmienneWynagrodzenieMiesiąc9.Text = "0,00"
        Else
        End If
        If txtZmienneZasiłekMiesiąc9.Text = "" Then
            txtZmienneZasiłekMiesiąc9.Text = "0,00"
        End If

        SumaZmienne()
        ' The month-9 wage field is overwritten on each pass, so a fixed wage added on a previous
        ' pass is not carried over.
        Double.TryParse(txtZmienneWynagrodzenieMiesiąc9.Text, dblZmienneWynagrodzenieMiesiąc9)

        If dblZmienneWynagrodzenieMiesiąc9 > 0 Then
            ' The percentage is fetched for insurance only when the parsed wage is positive.
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc9.Value, dblProcent9)
        End If
        dblZmienneUbezpieczenieMiesiąc9 = dblZmienneWynagrodzenieMiesiąc9 / 100
        dblZmienneUbezpieczenieMiesiąc9 = dblZmienneUbezpieczenieMiesiąc9 * dblProcent9
        Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc9.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc9)

        If dblZmienneWynagrodzenieMiesiąc9 > 0 Or dblZmienneFaktyczneWynagrodzenieMiesiąc9 > 0 Or dblZmienneUbezpieczenieMiesiąc9 > 0 Then
            Dim dblUrlop9, dblFaktyczne9 As Double
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc9.Text, dblUrlop9)
            ' Example: a variable wage of 1500 plus a fixed wage of 2500 gives 4000, and at 10
            ' percent insurance becomes 400.
            If frmSkładnikiMiesięczne.chbUrlop9.Checked = True And dblUrlop9 > 0 And dblZmienneWynagrodzenieMiesiąc9 > 0 Then
                dblZmienneWynagrodzenieMiesiąc9 = dblZmienneWynagrodzenieMiesiąc9 + dblUrlop9
                frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc9.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc9 = dblZmienneWynagrodzenieMiesiąc9 / 100
                dblZmienneUbezpieczenieMiesiąc9 = dblZmienneUbezpieczenieMiesiąc9 * dblProcent9
            End If
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc9.Text = "" Then
                intDniPrzepracowaneMiesiąc9 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc9.Text, intDniPrzepracowaneMiesiąc9)
            End If
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc9.Text, intDniPracyMiesiąc9)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona9.Text, intNieusprawiedliwione9)
            If dblZmienneWynagrodzenieMiesiąc9 >= dblZmienneUbezpieczenieMiesiąc9 Then
                ' With 20 days due, 5 worked and 0 unexcused, a net wage of 1000 is scaled to 1000
                ' / 5 * 20 = 4000.
                If intDniPrzepracowaneMiesiąc9 > 0 And intDniPrzepracowaneMiesiąc9 < intDniPracyMiesiąc9 Then
                    dblZmiennePodstawaWynagrodzenieMiesiąc9 = Convert.ToDouble((dblZmienneWynagrodzenieMiesiąc9 - dblZmienneUbezpieczenieMiesiąc9) / intDniPrzepracowaneMiesiąc9 * (intDniPracyMiesiąc9 - intNieusprawiedliwione9))
                Else
                    dblZmiennePodstawaWynagrodzenieMiesiąc9 = Convert.ToDouble(dblZmienneWynagrodzenieMiesiąc9 - dblZmienneUbezpieczenieMiesiąc9)
                End If
            Else
                ' A wage below insurance contributes 0, while net actual pay is still added below.
                dblZmiennePodstawaWynagrodzenieMiesiąc9 = 0
            End If

            Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc9.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc9)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc9.Value, dblProcent9)
            dblFaktyczne9 = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc9 / 100 * dblProcent9, "0.00")
            ' The rounded percentage share is subtracted and the result is rounded again to two
            ' places.
            dblZmienneFaktyczneWynagrodzenieMiesiąc9 = Format(dblZmienneFaktyczneWynagrodzenieMiesiąc9 - dblFaktyczne9, "0.00")

            dblZmiennePodstawaWynagrodzenieMiesiąc9 = dblZmiennePodstawaWynagrodzenieMiesiąc9 + dblZmienneFaktyczneWynagrodzenieMiesiąc9

            lblZmienneWynagrodzenieMiesiąc9.Text = Format(dblZmiennePodstawaWynagrodzenieMiesiąc9, "0.00")

        Else
            lblZmienneWynagrodzenieMiesiąc9.Text = "0,00"
        End If
        ' Red marks a negative stored base; zero or positive values are drawn in black.
        If dblZmiennePodstawaWynagrodzenieMiesiąc9 < 0 Then
            lblZmienneWynagrodzenieMiesiąc9.ForeColor = Color.Red
        Else
            lblZmienneWynagrodzenieMiesiąc9.ForeColor = Color.Black
        End If

        ' dblZmienneZasiłekMiesiąc9 is read but not set here, so it holds the value last stored by
        ' another member.
        If dblZmienneWynagrodzenieMiesiąc9 < dblZmienneUbezpieczenieMiesiąc9 And dblZmienneZasiłekMiesiąc9 < dblZmienneUbezpieczenieMiesiąc9 Then
            If txtZmienneWynagrodzenieMiesiąc9.Enabled = True Then txtZmienneWynagrodzenieMiesiąc9.BackColor = Color.Crimson
            If txtZmienneZasiłekMiesiąc9.Enabled = True Then txtZmienneZasiłekMiesiąc9.BackColor = Color.Crimson
        Else
            If txtZmienneWynagrodzenieMiesiąc9.Enabled = True Then
                txtZmienneWynagrodzenieMiesiąc9.BackColor = Color.White
            Else
                txtZmienneWynagrodzenieMiesiąc9.BackColor = Color.Empty
            End If
            If txtZmienneZasiłekMiesiąc9.Enabled = True Then
                txtZmienneZasiłekMiesiąc9.BackColor = Color.White
            Else
                txtZmienneZasiłekMiesiąc9.BackColor = Color.Empty
            End If
        End If
    End Sub

End Class
