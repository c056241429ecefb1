' Recalculates a net pay base for months 3, 4 and 5 of a variable-pay form, shows it in a label
' and colours that label and the input boxes. Each month runs the same steps: validate the pay
' text, call SumaZmienne, subtract an insurance percentage read from frmSkładnikiMiesięczne,
' possibly fold in fixed pay when the leave box there is ticked, scale by days worked, then add
' actual pay less its own deduction. Results land in class-level fields shared with the rest of
' the partial class and in labels on both forms. Month 4 exists both as a TextChanged handler and
' as a public function with the same body, month 3 only as a function and month 5 only as a
' handler, so a change to one copy has to be made in each.
Option Strict Off
Option Explicit On
Partial Public Class frmSkładnikiZmienne
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Nothing is assigned to the function name, so a caller gets Nothing back; the results are
    ''' left in class-level fields, in lblZmienneWynagrodzenieMiesiąc3 and in the colours of the two
    ''' input boxes.
    ''' </summary>
    Public Function WynagrodzenieMiesiąc3() As Object
        ' Starts at 0 on every call, so the first deduction stays 0 unless the variable pay parses
        ' as positive.
        Dim dblUbezpieczenieMiesiąc3 As Double
        ' An empty box is accepted as is and later parses as 0; only text that IsNumeric rejects
        ' brings up the message and is replaced with "0,00", which also parses as 0.
        If txtZmienneWynagrodzenieMiesiąc3.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneWynagrodzenieMiesiąc3.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtZmienneWynagrodzenieMiesiąc3.Text = "0,00"
        Else
        End If
        ' The benefit box is filled before SumaZmienne runs, so that call never finds it empty.
        If txtZmienneZasiłekMiesiąc3.Text = "" Then txtZmienneZasiłekMiesiąc3.Text = "0,00"
        Call SumaZmienne()
        ' Double.TryParse writes straight into the class-level field, using the current culture's
        ' separators, and leaves 0 there when parsing fails.
        Double.TryParse(txtZmienneWynagrodzenieMiesiąc3.Text, dblZmienneWynagrodzenieMiesiąc3)
        If dblZmienneWynagrodzenieMiesiąc3 > 0 Then
            ' The rate is read only for positive variable pay. Otherwise it stays 0, so this
            ' deduction comes out 0; the one on actual pay further down reads it again. The
            ' Decimal Value is turned into text and parsed back.
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc3.Value, dblUbezpieczenieMiesiąc3)
        End If
        ' Deduction is pay / 100 × rate: pay 3000 at 13.71 gives 30 × 13.71 = 411.30. It is not
        ' rounded here, unlike the deduction on actual pay further down.
        dblZmienneUbezpieczenieMiesiąc3 = dblZmienneWynagrodzenieMiesiąc3 / 100
        dblZmienneUbezpieczenieMiesiąc3 = dblZmienneUbezpieczenieMiesiąc3 * dblUbezpieczenieMiesiąc3
        Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc3.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc3)
        ' When nothing here is positive, the Else below shows a base of 0,00.
        If dblZmienneWynagrodzenieMiesiąc3 > 0 Or dblZmienneFaktyczneWynagrodzenieMiesiąc3 > 0 Or dblZmienneUbezpieczenieMiesiąc3 > 0 Then
            Dim dblStałeWynagrodzenieMiesiąc3 As Double
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc3.Text, dblStałeWynagrodzenieMiesiąc3)
            ' With the leave box ticked and both fixed and variable pay positive, fixed pay is
            ' added to variable pay and the deduction is recomputed on the total: fixed 1000 plus
            ' variable 3000 at 13.71 gives 4000 and 548.40. The fixed base label on
            ' frmSkładnikiMiesięczne is then set to "0,00" on every run that meets this condition.
            If frmSkładnikiMiesięczne.chbUrlop3.Checked = True And dblStałeWynagrodzenieMiesiąc3 > 0 And dblZmienneWynagrodzenieMiesiąc3 > 0 Then
                dblZmienneWynagrodzenieMiesiąc3 += dblStałeWynagrodzenieMiesiąc3
                frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc3.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc3 = dblZmienneWynagrodzenieMiesiąc3 / 100

                dblZmienneUbezpieczenieMiesiąc3 = dblZmienneUbezpieczenieMiesiąc3 * dblUbezpieczenieMiesiąc3
            End If
            ' An empty worked-days box means 0 days, which later skips the scaling by days.
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc3.Text = "" Then
                intDniPrzepracowaneMiesiąc3 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc3.Text, intDniPrzepracowaneMiesiąc3)
            End If
            ' Planned and unexcused days that fail to parse become 0; planned days of 0 then rule
            ' out scaling, and unexcused days of 0 leave the day count unreduced.
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc3.Text, intDniPracyMiesiąc3)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona3.Text, intNieusprawiedliwione3)

            ' With non-negative pay and a rate of at most 100 the deduction never exceeds the pay;
            ' only otherwise does the base fall to 0 here.
            If dblZmienneWynagrodzenieMiesiąc3 >= dblZmienneUbezpieczenieMiesiąc3 Then
                ' Scaling applies only to a partial month, with some days worked but fewer than
                ' planned. Net pay per worked day is multiplied by planned minus unexcused days:
                ' 2000 at 10 leaves 1800; 1800 / 15 worked × (20 − 2) = 2160. VB's / divides in
                ' floating point even for Integer operands, and the > 0 test keeps the divisor
                ' from being zero.
                If intDniPrzepracowaneMiesiąc3 > 0 And intDniPrzepracowaneMiesiąc3 < intDniPracyMiesiąc3 Then
                    dblZmiennePodstawaWynagrodzenieMiesiąc3 = (dblZmienneWynagrodzenieMiesiąc3 - dblZmienneUbezpieczenieMiesiąc3) / intDniPrzepracowaneMiesiąc3 * (intDniPracyMiesiąc3 - intNieusprawiedliwione3)
                Else
                    dblZmiennePodstawaWynagrodzenieMiesiąc3 = (dblZmienneWynagrodzenieMiesiąc3 - dblZmienneUbezpieczenieMiesiąc3)
                End If
            Else : dblZmiennePodstawaWynagrodzenieMiesiąc3 = 0
            End If
            Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc3.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc3)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc3.Value, dblUbezpieczenieMiesiąc3)
            ' The deduction on actual pay is rounded by formatting to two decimals and converting
            ' that string back to Double under the current culture: actual 1500 at 13.71 gives
            ' 205.65, leaving 1294.35, which is then added to the base.
            Dim dblFaktycznyZakład As Double = Format((dblZmienneFaktyczneWynagrodzenieMiesiąc3 / 100 * dblUbezpieczenieMiesiąc3), "0.00")
            dblZmienneFaktyczneWynagrodzenieMiesiąc3 = Format((dblZmienneFaktyczneWynagrodzenieMiesiąc3 - dblFaktycznyZakład), "0.00")
            dblZmiennePodstawaWynagrodzenieMiesiąc3 = dblZmiennePodstawaWynagrodzenieMiesiąc3 + dblZmienneFaktyczneWynagrodzenieMiesiąc3
            ' Format with "0.00" uses the culture's decimal separator, so it matches the literal
            ' "0,00" used in the other branch only where that separator is a comma.
            lblZmienneWynagrodzenieMiesiąc3.Text = Format(dblZmiennePodstawaWynagrodzenieMiesiąc3, "0.00")
        Else : lblZmienneWynagrodzenieMiesiąc3.Text = "0,00"
        End If
        ' The base can go negative, for example with actual pay of -200 at 10, which nets -180, or
        ' when unexcused days exceed planned days.
        If dblZmiennePodstawaWynagrodzenieMiesiąc3 < 0 Then
            lblZmienneWynagrodzenieMiesiąc3.ForeColor = System.Drawing.Color.Red
        Else : lblZmienneWynagrodzenieMiesiąc3.ForeColor = System.Drawing.Color.Black
        End If
        ' dblZmienneZasiłekMiesiąc3 is read as the field stands; nothing in this method sets it.
        ' Both boxes turn crimson only when pay and that benefit are each below the deduction,
        ' e.g. pay -50, for which the rate is not read and the deduction is 0, together with a
        ' negative benefit field.
        If dblZmienneWynagrodzenieMiesiąc3 < dblZmienneUbezpieczenieMiesiąc3 And dblZmienneZasiłekMiesiąc3 < dblZmienneUbezpieczenieMiesiąc3 Then
            If txtZmienneWynagrodzenieMiesiąc3.Enabled Then txtZmienneWynagrodzenieMiesiąc3.BackColor = System.Drawing.Color.Crimson
            If txtZmienneZasiłekMiesiąc3.Enabled Then txtZmienneZasiłekMiesiąc3.BackColor = System.Drawing.Color.Crimson
        Else
            ' Disabled boxes are never made crimson; outside that case they get Color.Empty, which
            ' hands BackColor back to the control's default instead of a fixed white.
            If txtZmienneWynagrodzenieMiesiąc3.Enabled Then
                txtZmienneWynagrodzenieMiesiąc3.BackColor = System.Drawing.Color.White
            Else : txtZmienneWynagrodzenieMiesiąc3.BackColor = System.Drawing.Color.Empty
            End If
            If txtZmienneZasiłekMiesiąc3.Enabled Then
                txtZmienneZasiłekMiesiąc3.BackColor = System.Drawing.Color.White
            Else : txtZmienneZasiłekMiesiąc3.BackColor = System.Drawing.Color.Empty
            End If
        End If
    End Function

    ''' <summary>
    ''' Bound to both the pay and the actual-pay boxes of month 4, so editing either one reruns the
    ''' whole calculation; sender and e are not used.
    ''' </summary>
    Private Sub txtZmienneWynagrodzenieMiesiąc4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc4.TextChanged, txtZmienneFaktyczneWynagrodzenieMiesiąc4.TextChanged
        Dim dblUbezpieczenieMiesiąc4 As Double
        If txtZmienneWynagrodzenieMiesiąc4.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneWynagrodzenieMiesiąc4.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' Setting Text to a different value raises TextChanged on this same box, so the
            ' handler runs again, nested, with "0,00" before this outer run carries on.
            txtZmienneWynagrodzenieMiesiąc4.Text = "0,00"
        Else
        End If
        If txtZmienneZasiłekMiesiąc4.Text = "" Then txtZmienneZasiłekMiesiąc4.Text = "0,00"
        Call SumaZmienne()
        Double.TryParse(txtZmienneWynagrodzenieMiesiąc4.Text, dblZmienneWynagrodzenieMiesiąc4)
        ' Zero or negative pay leaves the rate at 0 for this first deduction.
        If dblZmienneWynagrodzenieMiesiąc4 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc4.Value, dblUbezpieczenieMiesiąc4)
        End If
        dblZmienneUbezpieczenieMiesiąc4 = dblZmienneWynagrodzenieMiesiąc4 / 100
        dblZmienneUbezpieczenieMiesiąc4 = dblZmienneUbezpieczenieMiesiąc4 * dblUbezpieczenieMiesiąc4
        Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc4.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc4)
        If dblZmienneWynagrodzenieMiesiąc4 > 0 Or dblZmienneFaktyczneWynagrodzenieMiesiąc4 > 0 Or dblZmienneUbezpieczenieMiesiąc4 > 0 Then
            Dim dblStałeWynagrodzenieMiesiąc4 As Double
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc4.Text, dblStałeWynagrodzenieMiesiąc4)
            ' Pay is parsed afresh from the box on each run, so fixed pay is added to the entered
            ' amount, never onto a sum from an earlier keystroke.
            If frmSkładnikiMiesięczne.chbUrlop4.Checked = True And dblStałeWynagrodzenieMiesiąc4 > 0 And dblZmienneWynagrodzenieMiesiąc4 > 0 Then
                dblZmienneWynagrodzenieMiesiąc4 += dblStałeWynagrodzenieMiesiąc4
                frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc4.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc4 = dblZmienneWynagrodzenieMiesiąc4 / 100
                dblZmienneUbezpieczenieMiesiąc4 = dblZmienneUbezpieczenieMiesiąc4 * dblUbezpieczenieMiesiąc4
            End If
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc4.Text = "" Then
                intDniPrzepracowaneMiesiąc4 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc4.Text, intDniPrzepracowaneMiesiąc4)
            End If
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc4.Text, intDniPracyMiesiąc4)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona4.Text, intNieusprawiedliwione4)

            If dblZmienneWynagrodzenieMiesiąc4 >= dblZmienneUbezpieczenieMiesiąc4 Then
                ' When worked days are 0 or reach planned days, e.g. 20 of 20, net pay is used
                ' unscaled.
                If intDniPrzepracowaneMiesiąc4 > 0 And intDniPrzepracowaneMiesiąc4 < intDniPracyMiesiąc4 Then
                    dblZmiennePodstawaWynagrodzenieMiesiąc4 = (dblZmienneWynagrodzenieMiesiąc4 - dblZmienneUbezpieczenieMiesiąc4) / intDniPrzepracowaneMiesiąc4 * (intDniPracyMiesiąc4 - intNieusprawiedliwione4)
                Else
                    dblZmiennePodstawaWynagrodzenieMiesiąc4 = (dblZmienneWynagrodzenieMiesiąc4 - dblZmienneUbezpieczenieMiesiąc4)
                End If
            Else : dblZmiennePodstawaWynagrodzenieMiesiąc4 = 0
            End If
            Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc4.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc4)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc4.Value, dblUbezpieczenieMiesiąc4)
            ' Both the deduction and the net actual pay pass through a two-decimal string, so the
            ' amount added to the base carries at most two decimals.
            Dim dblFaktycznyZakład As Double = Format((dblZmienneFaktyczneWynagrodzenieMiesiąc4 / 100 * dblUbezpieczenieMiesiąc4), "0.00")
            dblZmienneFaktyczneWynagrodzenieMiesiąc4 = Format((dblZmienneFaktyczneWynagrodzenieMiesiąc4 - dblFaktycznyZakład), "0.00")
            dblZmiennePodstawaWynagrodzenieMiesiąc4 = dblZmiennePodstawaWynagrodzenieMiesiąc4 + dblZmienneFaktyczneWynagrodzenieMiesiąc4
            lblZmienneWynagrodzenieMiesiąc4.Text = Format(dblZmiennePodstawaWynagrodzenieMiesiąc4, "0.00")
        Else : lblZmienneWynagrodzenieMiesiąc4.Text = "0,00"
        End If
        If dblZmiennePodstawaWynagrodzenieMiesiąc4 < 0 Then
            lblZmienneWynagrodzenieMiesiąc4.ForeColor = System.Drawing.Color.Red
        Else : lblZmienneWynagrodzenieMiesiąc4.ForeColor = System.Drawing.Color.Black
        End If
        If dblZmienneWynagrodzenieMiesiąc4 < dblZmienneUbezpieczenieMiesiąc4 And dblZmienneZasiłekMiesiąc4 < dblZmienneUbezpieczenieMiesiąc4 Then
            If txtZmienneWynagrodzenieMiesiąc4.Enabled Then txtZmienneWynagrodzenieMiesiąc4.BackColor = System.Drawing.Color.Crimson
            If txtZmienneZasiłekMiesiąc4.Enabled Then txtZmienneZasiłekMiesiąc4.BackColor = System.Drawing.Color.Crimson
        Else
            If txtZmienneWynagrodzenieMiesiąc4.Enabled Then
                txtZmienneWynagrodzenieMiesiąc4.BackColor = System.Drawing.Color.White
            Else : txtZmienneWynagrodzenieMiesiąc4.BackColor = System.Drawing.Color.Empty
            End If
            If txtZmienneZasiłekMiesiąc4.Enabled Then
                txtZmienneZasiłekMiesiąc4.BackColor = System.Drawing.Color.White
            Else : txtZmienneZasiłekMiesiąc4.BackColor = System.Drawing.Color.Empty
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same calculation as the month 4 handler above, but called directly from code instead of by
    ''' an event.
    ''' </summary>
    Public Function WynagrodzenieMiesiąc4() As Object
        Dim dblUbezpieczenieMiesiąc4 As Double
        If txtZmienneWynagrodzenieMiesiąc4.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneWynagrodzenieMiesiąc4.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' Changing this box's text fires txtZmienneWynagrodzenieMiesiąc4_TextChanged, which
            ' runs the whole calculation once before this function goes on and runs it again.
            txtZmienneWynagrodzenieMiesiąc4.Text = "0,00"
        Else
        End If
        If txtZmienneZasiłekMiesiąc4.Text = "" Then txtZmienneZasiłekMiesiąc4.Text = "0,00"
        Call SumaZmienne()
        Double.TryParse(txtZmienneWynagrodzenieMiesiąc4.Text, dblZmienneWynagrodzenieMiesiąc4)
        If dblZmienneWynagrodzenieMiesiąc4 > 0 Then
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc4.Value, dblUbezpieczenieMiesiąc4)
        End If
        dblZmienneUbezpieczenieMiesiąc4 = dblZmienneWynagrodzenieMiesiąc4 / 100
        dblZmienneUbezpieczenieMiesiąc4 = dblZmienneUbezpieczenieMiesiąc4 * dblUbezpieczenieMiesiąc4
        Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc4.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc4)
        If dblZmienneWynagrodzenieMiesiąc4 > 0 Or dblZmienneFaktyczneWynagrodzenieMiesiąc4 > 0 Or dblZmienneUbezpieczenieMiesiąc4 > 0 Then
            Dim dblStałeWynagrodzenieMiesiąc4 As Double
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc4.Text, dblStałeWynagrodzenieMiesiąc4)
            ' chbUrlop4 and the fixed pay box are read at the moment of the call; ticking the box
            ' on the other form does not by itself rerun this code.
            If frmSkładnikiMiesięczne.chbUrlop4.Checked = True And dblStałeWynagrodzenieMiesiąc4 > 0 And dblZmienneWynagrodzenieMiesiąc4 > 0 Then
                dblZmienneWynagrodzenieMiesiąc4 += dblStałeWynagrodzenieMiesiąc4
                frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc4.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc4 = dblZmienneWynagrodzenieMiesiąc4 / 100

                dblZmienneUbezpieczenieMiesiąc4 = dblZmienneUbezpieczenieMiesiąc4 * dblUbezpieczenieMiesiąc4
            End If
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc4.Text = "" Then
                intDniPrzepracowaneMiesiąc4 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc4.Text, intDniPrzepracowaneMiesiąc4)
            End If
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc4.Text, intDniPracyMiesiąc4)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona4.Text, intNieusprawiedliwione4)

            If dblZmienneWynagrodzenieMiesiąc4 >= dblZmienneUbezpieczenieMiesiąc4 Then
                If intDniPrzepracowaneMiesiąc4 > 0 And intDniPrzepracowaneMiesiąc4 < intDniPracyMiesiąc4 Then
                    dblZmiennePodstawaWynagrodzenieMiesiąc4 = (dblZmienneWynagrodzenieMiesiąc4 - dblZmienneUbezpieczenieMiesiąc4) / intDniPrzepracowaneMiesiąc4 * (intDniPracyMiesiąc4 - intNieusprawiedliwione4)
                Else
                    dblZmiennePodstawaWynagrodzenieMiesiąc4 = (dblZmienneWynagrodzenieMiesiąc4 - dblZmienneUbezpieczenieMiesiąc4)
                End If
            Else : dblZmiennePodstawaWynagrodzenieMiesiąc4 = 0
            End If
            Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc4.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc4)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc4.Value, dblUbezpieczenieMiesiąc4)
            Dim dblFaktycznyZakład As Double = Format((dblZmienneFaktyczneWynagrodzenieMiesiąc4 / 100 * dblUbezpieczenieMiesiąc4), "0.00")
            dblZmienneFaktyczneWynagrodzenieMiesiąc4 = Format((dblZmienneFaktyczneWynagrodzenieMiesiąc4 - dblFaktycznyZakład), "0.00")
            dblZmiennePodstawaWynagrodzenieMiesiąc4 = dblZmiennePodstawaWynagrodzenieMiesiąc4 + dblZmienneFaktyczneWynagrodzenieMiesiąc4
            lblZmienneWynagrodzenieMiesiąc4.Text = Format(dblZmiennePodstawaWynagrodzenieMiesiąc4, "0.00")
        Else : lblZmienneWynagrodzenieMiesiąc4.Text = "0,00"
        End If
        If dblZmiennePodstawaWynagrodzenieMiesiąc4 < 0 Then
            lblZmienneWynagrodzenieMiesiąc4.ForeColor = System.Drawing.Color.Red
        Else : lblZmienneWynagrodzenieMiesiąc4.ForeColor = System.Drawing.Color.Black
        End If
        If dblZmienneWynagrodzenieMiesiąc4 < dblZmienneUbezpieczenieMiesiąc4 And dblZmienneZasiłekMiesiąc4 < dblZmienneUbezpieczenieMiesiąc4 Then
            If txtZmienneWynagrodzenieMiesiąc4.Enabled Then txtZmienneWynagrodzenieMiesiąc4.BackColor = System.Drawing.Color.Crimson
            If txtZmienneZasiłekMiesiąc4.Enabled Then txtZmienneZasiłekMiesiąc4.BackColor = System.Drawing.Color.Crimson
        Else
            If txtZmienneWynagrodzenieMiesiąc4.Enabled Then
                txtZmienneWynagrodzenieMiesiąc4.BackColor = System.Drawing.Color.White
            Else : txtZmienneWynagrodzenieMiesiąc4.BackColor = System.Drawing.Color.Empty
            End If
            If txtZmienneZasiłekMiesiąc4.Enabled Then
                txtZmienneZasiłekMiesiąc4.BackColor = System.Drawing.Color.White
            Else : txtZmienneZasiłekMiesiąc4.BackColor = System.Drawing.Color.Empty
            End If
        End If
    End Function
    ''' <summary>
    ''' Month 5 handler, bound to the pay and actual-pay boxes like the month 4 one, with the same
    ''' steps and the same reads from frmSkładnikiMiesięczne.
    ''' </summary>
    Private Sub txtZmienneWynagrodzenieMiesiąc5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZmienneWynagrodzenieMiesiąc5.TextChanged, txtZmienneFaktyczneWynagrodzenieMiesiąc5.TextChanged
        Dim dblUbezpieczenieMiesiąc5 As Double
        If txtZmienneWynagrodzenieMiesiąc5.Text = "" Then
        ElseIf Not IsNumeric(txtZmienneWynagrodzenieMiesiąc5.Text) Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' As for month 4, replacing the text re-raises this handler before the outer run
            ' continues.
            txtZmienneWynagrodzenieMiesiąc5.Text = "0,00"
        Else
        End If
        If txtZmienneZasiłekMiesiąc5.Text = "" Then txtZmienneZasiłekMiesiąc5.Text = "0,00"
        Call SumaZmienne()
        Double.TryParse(txtZmienneWynagrodzenieMiesiąc5.Text, dblZmienneWynagrodzenieMiesiąc5)
        If dblZmienneWynagrodzenieMiesiąc5 > 0 Then
            ' The rate is read only for positive pay; the actual-pay deduction below reads it
            ' again.
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc5.Value, dblUbezpieczenieMiesiąc5)
        End If
        dblZmienneUbezpieczenieMiesiąc5 = dblZmienneWynagrodzenieMiesiąc5 / 100
        dblZmienneUbezpieczenieMiesiąc5 = dblZmienneUbezpieczenieMiesiąc5 * dblUbezpieczenieMiesiąc5
        Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc5.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc5)
        ' A month with only actual pay passes this test through its second operand; pay 0 gives a
        ' deduction of 0 and a variable base of 0, so the label shows the actual net alone.
        If dblZmienneWynagrodzenieMiesiąc5 > 0 Or dblZmienneFaktyczneWynagrodzenieMiesiąc5 > 0 Or dblZmienneUbezpieczenieMiesiąc5 > 0 Then
            Dim dblStałeWynagrodzenieMiesiąc5 As Double
            Double.TryParse(frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc5.Text, dblStałeWynagrodzenieMiesiąc5)
            If frmSkładnikiMiesięczne.chbUrlop5.Checked = True And dblStałeWynagrodzenieMiesiąc5 > 0 And dblZmienneWynagrodzenieMiesiąc5 > 0 Then
                dblZmienneWynagrodzenieMiesiąc5 += dblStałeWynagrodzenieMiesiąc5
                frmSkładnikiMiesięczne.lblPodstawaStałeWynagrodzenieMiesiąc5.Text = "0,00"
                dblZmienneUbezpieczenieMiesiąc5 = dblZmienneWynagrodzenieMiesiąc5 / 100

                dblZmienneUbezpieczenieMiesiąc5 = dblZmienneUbezpieczenieMiesiąc5 * dblUbezpieczenieMiesiąc5
            End If
            If frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc5.Text = "" Then
                intDniPrzepracowaneMiesiąc5 = 0
            Else
                Integer.TryParse(frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc5.Text, intDniPrzepracowaneMiesiąc5)
            End If
            Integer.TryParse(frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc5.Text, intDniPracyMiesiąc5)
            Integer.TryParse(frmSkładnikiMiesięczne.txtNieusprawiedliwiona5.Text, intNieusprawiedliwione5)

            If dblZmienneWynagrodzenieMiesiąc5 >= dblZmienneUbezpieczenieMiesiąc5 Then
                ' Unexcused days beyond planned days make the multiplier negative: 1800 / 15 × (20
                ' − 22) = −240.
                If intDniPrzepracowaneMiesiąc5 > 0 And intDniPrzepracowaneMiesiąc5 < intDniPracyMiesiąc5 Then
                    dblZmiennePodstawaWynagrodzenieMiesiąc5 = (dblZmienneWynagrodzenieMiesiąc5 - dblZmienneUbezpieczenieMiesiąc5) / intDniPrzepracowaneMiesiąc5 * (intDniPracyMiesiąc5 - intNieusprawiedliwione5)
                Else
                    dblZmiennePodstawaWynagrodzenieMiesiąc5 = (dblZmienneWynagrodzenieMiesiąc5 - dblZmienneUbezpieczenieMiesiąc5)
                End If
            Else : dblZmiennePodstawaWynagrodzenieMiesiąc5 = 0
            End If
            Double.TryParse(txtZmienneFaktyczneWynagrodzenieMiesiąc5.Text, dblZmienneFaktyczneWynagrodzenieMiesiąc5)
            Double.TryParse(frmSkładnikiMiesięczne.nmrProcentMiesiąc5.Value, dblUbezpieczenieMiesiąc5)
            Dim dblFaktycznyZakład As Double = Format((dblZmienneFaktyczneWynagrodzenieMiesiąc5 / 100 * dblUbezpieczenieMiesiąc5), "0.00")
            dblZmienneFaktyczneWynagrodzenieMiesiąc5 = Format((dblZmienneFaktyczneWynagrodzenieMiesiąc5 - dblFaktycznyZakład), "0.00")
            ' The field keeps the same sum that the label shows, and the colour test below reads
            ' it.
            dblZmiennePodstawaWynagrodzenieMiesiąc5 = dblZmiennePodstawaWynagrodzenieMiesiąc5 + dblZmienneFaktyczneWynagrodzenieMiesiąc5
            lblZmienneWynagrodzenieMiesiąc5.Text = Format(dblZmiennePodstawaWynagrodzenieMiesiąc5, "0.00")
        Else : lblZmienneWynagrodzenieMiesiąc5.Text = "0,00"
        End If
        If dblZmiennePodstawaWynagrodzenieMiesiąc5 < 0 Then
            lblZmienneWynagrodzenieMiesiąc5.ForeColor = System.Drawing.Color.Red
        Else : lblZmienneWynagrodzenieMiesiąc5.ForeColor = System.Drawing.Color.Black
        End If
        ' And requires both the pay and the benefit field to fall below the deduction; if only one
        ' does, the boxes get white or their default colour.
        If dblZmienneWynagrodzenieMiesiąc5 < dblZmienneUbezpieczenieMiesiąc5 And dblZmienneZasiłekMiesiąc5 < dblZmienneUbezpieczenieMiesiąc5 Then
            If txtZmienneWynagrodzenieMiesiąc5.Enabled Then txtZmienneWynagrodzenieMiesiąc5.BackColor = System.Drawing.Color.Crimson
            If txtZmienneZasiłekMiesiąc5.Enabled Then txtZmienneZasiłekMiesiąc5.BackColor = System.Drawing.Color.Crimson
        Else
            If txtZmienneWynagrodzenieMiesiąc5.Enabled Then
                txtZmienneWynagrodzenieMiesiąc5.BackColor = System.Drawing.Color.White
            Else : txtZmienneWynagrodzenieMiesiąc5.BackColor = System.Drawing.Color.Empty
            End If
            If txtZmienneZasiłekMiesiąc5.Enabled Then
                txtZmienneZasiłekMiesiąc5.BackColor = System.Drawing.Color.White
            Else : txtZmienneZasiłekMiesiąc5.BackColor = System.Drawing.Color.Empty
            End If
        End If
    End Sub
End Class
