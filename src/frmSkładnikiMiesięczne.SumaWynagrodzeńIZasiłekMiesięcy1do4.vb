' Keeps totals and percentage-reduced bases for the monthly fixed pay and benefit entries on this
' form. SumaStałe reads the twelve wage boxes into form-level fields and shows their twelve-month
' sum, and a change to any of the twelve base labels makes SumowanieWynagrodzeńStałych re-total
' them. For months 1 to 4, each change to a benefit box is validated, SumaStałeZasiłek is called,
' and the month's base is computed as the gross amount minus the percentage from that month's
' numeric control. The shared fields dblWynagrodzenieBrutto and dblProcent are overwritten by
' whichever month ran last. All parsing and formatting follow the current culture, so "0,00" reads
' as zero only where the comma is the decimal separator.
Partial Public Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when focus leaves the month 12 wage box. An empty box is first set to "0,00" so the
    ''' implicit String-to-Double conversion below has text to parse, giving 0 under a comma-decimal
    ''' culture. Text that is not numeric throws InvalidCastException at that conversion, because
    ''' nothing tests it beforehand.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc12_Leave(sender As Object, e As EventArgs) Handles txtStałeWynagrodzenieMiesiąc12.Leave
        If txtStałeWynagrodzenieMiesiąc12.Text = "" Then txtStałeWynagrodzenieMiesiąc12.Text = "0,00"
        Dim dbl As Double = txtStałeWynagrodzenieMiesiąc12.Text
        ' Rewrites the box with exactly two decimals and the culture's separator, e.g. "1500"
        ' becomes "1500,00" and "1234,567" becomes "1234,57".
        txtStałeWynagrodzenieMiesiąc12.Text = Format(dbl, "0.00")
    End Sub
    ''' <summary>
    ''' Reads all twelve wage boxes into the form-level fields dblStałeWynagrodzenieMiesiąc1 to 12
    ''' and shows their total. Every call overwrites all twelve fields, so they reflect the boxes as
    ''' of the last call.
    ''' </summary>
    Function SumaStałe()
        ' An empty box counts as 0 and never reaches CDbl, which throws on an empty string. Any
        ' other text is converted by CDbl under the current culture and throws if it is not
        ' numeric.
        If txtStałeWynagrodzenieMiesiąc1.Text = "" Then
            dblStałeWynagrodzenieMiesiąc1 = 0
        Else
            dblStałeWynagrodzenieMiesiąc1 = CDbl(txtStałeWynagrodzenieMiesiąc1.Text)
        End If
        If txtStałeWynagrodzenieMiesiąc2.Text = "" Then
            dblStałeWynagrodzenieMiesiąc2 = 0
        Else
            dblStałeWynagrodzenieMiesiąc2 = CDbl(txtStałeWynagrodzenieMiesiąc2.Text)
        End If
        If txtStałeWynagrodzenieMiesiąc3.Text = "" Then
            dblStałeWynagrodzenieMiesiąc3 = 0
        Else
            dblStałeWynagrodzenieMiesiąc3 = CDbl(txtStałeWynagrodzenieMiesiąc3.Text)
        End If
        If txtStałeWynagrodzenieMiesiąc4.Text = "" Then
            dblStałeWynagrodzenieMiesiąc4 = 0
        Else
            dblStałeWynagrodzenieMiesiąc4 = CDbl(txtStałeWynagrodzenieMiesiąc4.Text)
        End If
        If txtStałeWynagrodzenieMiesiąc5.Text = "" Then
            dblStałeWynagrodzenieMiesiąc5 = 0
        Else
            dblStałeWynagrodzenieMiesiąc5 = CDbl(txtStałeWynagrodzenieMiesiąc5.Text)
        End If
        If txtStałeWynagrodzenieMiesiąc6.Text = "" Then
            dblStałeWynagrodzenieMiesiąc6 = 0
        Else
            dblStałeWynagrodzenieMiesiąc6 = CDbl(txtStałeWynagrodzenieMiesiąc6.Text)
        End If
        If txtStałeWynagrodzenieMiesiąc7.Text = "" Then
            dblStałeWynagrodzenieMiesiąc7 = 0
        Else
            dblStałeWynagrodzenieMiesiąc7 = CDbl(txtStałeWynagrodzenieMiesiąc7.Text)
        End If
        If txtStałeWynagrodzenieMiesiąc8.Text = "" Then
            dblStałeWynagrodzenieMiesiąc8 = 0
        Else
            dblStałeWynagrodzenieMiesiąc8 = CDbl(txtStałeWynagrodzenieMiesiąc8.Text)
        End If
        If txtStałeWynagrodzenieMiesiąc9.Text = "" Then
            dblStałeWynagrodzenieMiesiąc9 = 0
        Else
            dblStałeWynagrodzenieMiesiąc9 = CDbl(txtStałeWynagrodzenieMiesiąc9.Text)
        End If
        If txtStałeWynagrodzenieMiesiąc10.Text = "" Then
            dblStałeWynagrodzenieMiesiąc10 = 0
        Else
            dblStałeWynagrodzenieMiesiąc10 = CDbl(txtStałeWynagrodzenieMiesiąc10.Text)
        End If
        If txtStałeWynagrodzenieMiesiąc11.Text = "" Then
            dblStałeWynagrodzenieMiesiąc11 = 0
        Else
            dblStałeWynagrodzenieMiesiąc11 = CDbl(txtStałeWynagrodzenieMiesiąc11.Text)
        End If
        If txtStałeWynagrodzenieMiesiąc12.Text = "" Then
            dblStałeWynagrodzenieMiesiąc12 = 0
        Else
            dblStałeWynagrodzenieMiesiąc12 = CDbl(txtStałeWynagrodzenieMiesiąc12.Text)
        End If
        ' Example: month 1 "3000", month 2 "2500,5" and the rest empty give 5500.5, shown as
        ' "5500,50". The sum uses the fields just assigned, so the label and fields agree.
        lblSumaStałeWynagrodzenia.Text = Format(dblStałeWynagrodzenieMiesiąc1 + dblStałeWynagrodzenieMiesiąc2 + dblStałeWynagrodzenieMiesiąc3 + dblStałeWynagrodzenieMiesiąc4 + dblStałeWynagrodzenieMiesiąc5 + dblStałeWynagrodzenieMiesiąc6 + dblStałeWynagrodzenieMiesiąc7 + dblStałeWynagrodzenieMiesiąc8 + dblStałeWynagrodzenieMiesiąc9 + dblStałeWynagrodzenieMiesiąc10 + dblStałeWynagrodzenieMiesiąc11 + dblStałeWynagrodzenieMiesiąc12, "0.00")
    End Function
    ''' <summary>
    ''' One handler serves all twelve base labels. Whichever label changes, the whole total is
    ''' recomputed, so the order in which the labels are updated does not matter.
    ''' </summary>
    Private Sub lblPodstawaStałeWynagrodzenieMiesiącX_TextChanged(sender As Object, e As EventArgs) Handles lblPodstawaStałeWynagrodzenieMiesiąc7.TextChanged, lblPodstawaStałeWynagrodzenieMiesiąc6.TextChanged, lblPodstawaStałeWynagrodzenieMiesiąc5.TextChanged, lblPodstawaStałeWynagrodzenieMiesiąc4.TextChanged, lblPodstawaStałeWynagrodzenieMiesiąc3.TextChanged, lblPodstawaStałeWynagrodzenieMiesiąc2.TextChanged, lblPodstawaStałeWynagrodzenieMiesiąc12.TextChanged, lblPodstawaStałeWynagrodzenieMiesiąc11.TextChanged, lblPodstawaStałeWynagrodzenieMiesiąc10.TextChanged, lblPodstawaStałeWynagrodzenieMiesiąc9.TextChanged, lblPodstawaStałeWynagrodzenieMiesiąc8.TextChanged, lblPodstawaStałeWynagrodzenieMiesiąc1.TextChanged
        SumowanieWynagrodzeńStałych()
    End Sub
    ''' <summary>
    ''' Totals the twelve base labels into lblPodstawaSumaStałeWynagrodzenieMiesiąc. Unlike
    ''' SumaStałe, it keeps the parsed values in locals and leaves no form-level state behind.
    ''' </summary>
    Function SumowanieWynagrodzeńStałych()
        Dim dblPodstawaStałeWynagrodzenieMiesiąc1, dblPodstawaStałeWynagrodzenieMiesiąc2, dblPodstawaStałeWynagrodzenieMiesiąc3, dblPodstawaStałeWynagrodzenieMiesiąc4, dblPodstawaStałeWynagrodzenieMiesiąc5, dblPodstawaStałeWynagrodzenieMiesiąc6, dblPodstawaStałeWynagrodzenieMiesiąc7, dblPodstawaStałeWynagrodzenieMiesiąc8, dblPodstawaStałeWynagrodzenieMiesiąc9, dblPodstawaStałeWynagrodzenieMiesiąc10, dblPodstawaStałeWynagrodzenieMiesiąc11, dblPodstawaStałeWynagrodzenieMiesiąc12 As Double
        If lblPodstawaStałeWynagrodzenieMiesiąc1.Text = "0,00" Or lblPodstawaStałeWynagrodzenieMiesiąc1.Text = "" Then
            dblPodstawaStałeWynagrodzenieMiesiąc1 = 0
        Else
            dblPodstawaStałeWynagrodzenieMiesiąc1 = Convert.ToDouble(lblPodstawaStałeWynagrodzenieMiesiąc1.Text)
        End If
        If lblPodstawaStałeWynagrodzenieMiesiąc2.Text = "0,00" Or lblPodstawaStałeWynagrodzenieMiesiąc2.Text = "" Then
            dblPodstawaStałeWynagrodzenieMiesiąc2 = 0
        Else
            dblPodstawaStałeWynagrodzenieMiesiąc2 = Convert.ToDouble(lblPodstawaStałeWynagrodzenieMiesiąc2.Text)
        End If
        If lblPodstawaStałeWynagrodzenieMiesiąc3.Text = "0,00" Or lblPodstawaStałeWynagrodzenieMiesiąc3.Text = "" Then
            dblPodstawaStałeWynagrodzenieMiesiąc3 = 0
        Else
            dblPodstawaStałeWynagrodzenieMiesiąc3 = Convert.ToDouble(lblPodstawaStałeWynagrodzenieMiesiąc3.Text)
        End If
        If lblPodstawaStałeWynagrodzenieMiesiąc4.Text = "0,00" Or lblPodstawaStałeWynagrodzenieMiesiąc4.Text = "" Then
            dblPodstawaStałeWynagrodzenieMiesiąc4 = 0
        Else
            dblPodstawaStałeWynagrodzenieMiesiąc4 = Convert.ToDouble(lblPodstawaStałeWynagrodzenieMiesiąc4.Text)
        End If
        If lblPodstawaStałeWynagrodzenieMiesiąc5.Text = "0,00" Or lblPodstawaStałeWynagrodzenieMiesiąc5.Text = "" Then
            dblPodstawaStałeWynagrodzenieMiesiąc5 = 0
        Else
            dblPodstawaStałeWynagrodzenieMiesiąc5 = Convert.ToDouble(lblPodstawaStałeWynagrodzenieMiesiąc5.Text)
        End If
        If lblPodstawaStałeWynagrodzenieMiesiąc6.Text = "0,00" Or lblPodstawaStałeWynagrodzenieMiesiąc6.Text = "" Then
            dblPodstawaStałeWynagrodzenieMiesiąc6 = 0
        Else
            dblPodstawaStałeWynagrodzenieMiesiąc6 = Convert.ToDouble(lblPodstawaStałeWynagrodzenieMiesiąc6.Text)
        End If
        If lblPodstawaStałeWynagrodzenieMiesiąc7.Text = "0,00" Or lblPodstawaStałeWynagrodzenieMiesiąc7.Text = "" Then
            dblPodstawaStałeWynagrodzenieMiesiąc7 = 0
        Else
            dblPodstawaStałeWynagrodzenieMiesiąc7 = Convert.ToDouble(lblPodstawaStałeWynagrodzenieMiesiąc7.Text)
        End If
        If lblPodstawaStałeWynagrodzenieMiesiąc8.Text = "0,00" Or lblPodstawaStałeWynagrodzenieMiesiąc8.Text = "" Then
            dblPodstawaStałeWynagrodzenieMiesiąc8 = 0
        Else
            dblPodstawaStałeWynagrodzenieMiesiąc8 = Convert.ToDouble(lblPodstawaStałeWynagrodzenieMiesiąc8.Text)
        End If
        If lblPodstawaStałeWynagrodzenieMiesiąc9.Text = "0,00" Or lblPodstawaStałeWynagrodzenieMiesiąc9.Text = "" Then
            dblPodstawaStałeWynagrodzenieMiesiąc9 = 0
        Else
            dblPodstawaStałeWynagrodzenieMiesiąc9 = Convert.ToDouble(lblPodstawaStałeWynagrodzenieMiesiąc9.Text)
        End If
        If lblPodstawaStałeWynagrodzenieMiesiąc10.Text = "0,00" Or lblPodstawaStałeWynagrodzenieMiesiąc10.Text = "" Then
            dblPodstawaStałeWynagrodzenieMiesiąc10 = 0
        Else
            dblPodstawaStałeWynagrodzenieMiesiąc10 = Convert.ToDouble(lblPodstawaStałeWynagrodzenieMiesiąc10.Text)
        End If
        If lblPodstawaStałeWynagrodzenieMiesiąc11.Text = "0,00" Or lblPodstawaStałeWynagrodzenieMiesiąc11.Text = "" Then
            dblPodstawaStałeWynagrodzenieMiesiąc11 = 0
        Else
            dblPodstawaStałeWynagrodzenieMiesiąc11 = Convert.ToDouble(lblPodstawaStałeWynagrodzenieMiesiąc11.Text)
        End If
        If lblPodstawaStałeWynagrodzenieMiesiąc12.Text = "0,00" Or lblPodstawaStałeWynagrodzenieMiesiąc12.Text = "" Then
            dblPodstawaStałeWynagrodzenieMiesiąc12 = 0
        Else
            dblPodstawaStałeWynagrodzenieMiesiąc12 = Convert.ToDouble(lblPodstawaStałeWynagrodzenieMiesiąc12.Text)
        End If
        ' Example: base labels "3451,60" and "2588,70", with the other ten at "0,00", give 6040.3,
        ' displayed as "6040,30".
        lblPodstawaSumaStałeWynagrodzenieMiesiąc.Text = Format(dblPodstawaStałeWynagrodzenieMiesiąc1 + dblPodstawaStałeWynagrodzenieMiesiąc2 + dblPodstawaStałeWynagrodzenieMiesiąc3 + dblPodstawaStałeWynagrodzenieMiesiąc4 + dblPodstawaStałeWynagrodzenieMiesiąc5 + dblPodstawaStałeWynagrodzenieMiesiąc6 + dblPodstawaStałeWynagrodzenieMiesiąc7 + dblPodstawaStałeWynagrodzenieMiesiąc8 + dblPodstawaStałeWynagrodzenieMiesiąc9 + dblPodstawaStałeWynagrodzenieMiesiąc10 + dblPodstawaStałeWynagrodzenieMiesiąc11 + dblPodstawaStałeWynagrodzenieMiesiąc12, "0.00")
    End Function
    ''' <summary>
    ''' Validates the month 1 benefit amount after each text change, then refreshes the benefit
    ''' totals and this month's base label. Empty text is accepted without a message, so the user
    ''' can clear the box while typing.
    ''' </summary>
    Private Sub txtStałeZasiłekMiesiąc1_TextChanged(sender As Object, e As EventArgs) Handles txtStałeZasiłekMiesiąc1.TextChanged
        If txtStałeZasiłekMiesiąc1.Text = "" Then
        ElseIf IsNumeric(txtStałeZasiłekMiesiąc1.Text) = False OrElse CDbl(txtStałeZasiłekMiesiąc1.Text) < 0 Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' Assigning "0" raises TextChanged again before this handler continues. The nested run
            ' sees a valid value and recomputes everything, and then this outer run repeats the
            ' same steps with the same result.
            txtStałeZasiłekMiesiąc1.Text = "0"
        Else
            ' The comparison converts the text to Double, so "100000" exceeds the limit and is
            ' reset, while "99999,99" is kept. Only the upper bound is tested here, because the
            ' negative case was handled above.
            If txtStałeZasiłekMiesiąc1.Text > 99999.99 Then
                MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
                txtStałeZasiłekMiesiąc1.Text = "0,00"
            End If
        End If
        ' Fills an empty wage box for the same month with "0", so processing a benefit entry never
        ' leaves its paired wage box blank.
        If txtStałeWynagrodzenieMiesiąc1.Text = "" Then txtStałeWynagrodzenieMiesiąc1.Text = "0"
        ' SumaStałeZasiłek runs after validation, so it sees the corrected text of this box.
        SumaStałeZasiłek()
        ' dblWynagrodzenieBrutto and dblProcent are form-level fields shared by all months. They
        ' are reloaded here from this month's box and percentage control just before use, so a
        ' value left by another month does not enter this result.
        If txtStałeZasiłekMiesiąc1.Text = "" Then dblWynagrodzenieBrutto = 0 Else dblWynagrodzenieBrutto = CDbl(txtStałeZasiłekMiesiąc1.Text)
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc1.Value)
        ' Base = gross minus gross/100 times the percentage. Example: 4000 with 13,71 gives 4000 −
        ' 40 × 13.71 = 3451.60, shown as "3451,60". Empty text gives 0, and the label shows
        ' "0,00".
        lblPodstawaStałeZasiłekMiesiąc1.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")
    End Sub
    ''' <summary>
    ''' Runs the same validation and recomputation as the month 1 TextChanged handler, so the month
    ''' can be recomputed by a direct call instead of an edit to the box. The two bodies give
    ''' identical results for the same input, so a change to one needs the same change in the other.
    ''' </summary>
    Function ZasiłekMiesiąc1()
        If txtStałeZasiłekMiesiąc1.Text = "" Then
        ElseIf IsNumeric(txtStałeZasiłekMiesiąc1.Text) = False OrElse CDbl(txtStałeZasiłekMiesiąc1.Text) < 0 Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            ' The reset to "0" also raises the box's TextChanged, so the handler above runs in
            ' full before this function continues with its own recalculation.
            txtStałeZasiłekMiesiąc1.Text = "0"
        Else
            ' As in the handler, this branch checks only the upper limit. The reset to "0,00" raises
            ' TextChanged on the box.
            If txtStałeZasiłekMiesiąc1.Text > 99999.99 Then
                MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
                txtStałeZasiłekMiesiąc1.Text = "0,00"
            End If
        End If
        If txtStałeWynagrodzenieMiesiąc1.Text = "" Then txtStałeWynagrodzenieMiesiąc1.Text = "0"
        SumaStałeZasiłek()
        If txtStałeZasiłekMiesiąc1.Text = "" Then dblWynagrodzenieBrutto = 0 Else dblWynagrodzenieBrutto = CDbl(txtStałeZasiłekMiesiąc1.Text)
        ' Reads the percentage from nmrProcentMiesiąc1 at call time and converts its Value to
        ' Double, so calling this after the percentage changes updates the base without touching
        ' the amount.
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc1.Value)
        lblPodstawaStałeZasiłekMiesiąc1.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")
    End Function
    ''' <summary>
    ''' Month 2 counterpart of the month 1 handler, wired to txtStałeZasiłekMiesiąc2 and using
    ''' nmrProcentMiesiąc2 and lblPodstawaStałeZasiłekMiesiąc2. Only the control names differ.
    ''' </summary>
    Private Sub txtStałeZasiłekMiesiąc2_TextChanged(sender As Object, e As EventArgs) Handles txtStałeZasiłekMiesiąc2.TextChanged
        If txtStałeZasiłekMiesiąc2.Text = "" Then
        ElseIf IsNumeric(txtStałeZasiłekMiesiąc2.Text) = False OrElse CDbl(txtStałeZasiłekMiesiąc2.Text) < 0 Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtStałeZasiłekMiesiąc2.Text = "0"
        Else
            ' Example: "120000" passes IsNumeric and is non-negative, so it reaches this test. It
            ' shows the too-large message and is replaced by "0,00", which then gives a base of 0.
            If txtStałeZasiłekMiesiąc2.Text > 99999.99 Then
                MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
                txtStałeZasiłekMiesiąc2.Text = "0,00"
            End If
        End If
        If txtStałeWynagrodzenieMiesiąc2.Text = "" Then txtStałeWynagrodzenieMiesiąc2.Text = "0"
        SumaStałeZasiłek()
        If txtStałeZasiłekMiesiąc2.Text = "" Then dblWynagrodzenieBrutto = 0 Else dblWynagrodzenieBrutto = CDbl(txtStałeZasiłekMiesiąc2.Text)
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc2.Value)
        ' With 2500 and a percentage of 0, the base equals the gross, "2500,00". With a percentage
        ' of 100, it becomes 2500 − 25 × 100 = "0,00".
        lblPodstawaStałeZasiłekMiesiąc2.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")
    End Sub
    ''' <summary>
    ''' Direct-call version of the month 2 handler. Its steps match that handler line for line, so
    ''' the two must be kept aligned.
    ''' </summary>
    Function ZasiłekMiesiąc2()
        If txtStałeZasiłekMiesiąc2.Text = "" Then
        ElseIf IsNumeric(txtStałeZasiłekMiesiąc2.Text) = False OrElse CDbl(txtStałeZasiłekMiesiąc2.Text) < 0 Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtStałeZasiłekMiesiąc2.Text = "0"
        Else
            If txtStałeZasiłekMiesiąc2.Text > 99999.99 Then
                MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
                txtStałeZasiłekMiesiąc2.Text = "0,00"
            End If
        End If
        ' As for month 1, a blank month 2 wage box becomes "0" whenever the benefit is processed,
        ' even when the benefit itself is empty.
        If txtStałeWynagrodzenieMiesiąc2.Text = "" Then txtStałeWynagrodzenieMiesiąc2.Text = "0"
        SumaStałeZasiłek()
        If txtStałeZasiłekMiesiąc2.Text = "" Then dblWynagrodzenieBrutto = 0 Else dblWynagrodzenieBrutto = CDbl(txtStałeZasiłekMiesiąc2.Text)
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc2.Value)
        lblPodstawaStałeZasiłekMiesiąc2.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")
    End Function
    ''' <summary>
    ''' Month 3 handler. It takes the same steps as month 1, using the month 3 controls.
    ''' </summary>
    Private Sub txtStałeZasiłekMiesiąc3_TextChanged(sender As Object, e As EventArgs) Handles txtStałeZasiłekMiesiąc3.TextChanged
        If txtStałeZasiłekMiesiąc3.Text = "" Then
        ElseIf IsNumeric(txtStałeZasiłekMiesiąc3.Text) = False OrElse CDbl(txtStałeZasiłekMiesiąc3.Text) < 0 Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtStałeZasiłekMiesiąc3.Text = "0"
        Else
            If txtStałeZasiłekMiesiąc3.Text > 99999.99 Then
                MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
                txtStałeZasiłekMiesiąc3.Text = "0,00"
            End If
        End If
        If txtStałeWynagrodzenieMiesiąc3.Text = "" Then txtStałeWynagrodzenieMiesiąc3.Text = "0"
        ' SumaStałeZasiłek is called whichever branch ran, so the totals also refresh when the box
        ' is cleared.
        SumaStałeZasiłek()
        If txtStałeZasiłekMiesiąc3.Text = "" Then dblWynagrodzenieBrutto = 0 Else dblWynagrodzenieBrutto = CDbl(txtStałeZasiłekMiesiąc3.Text)
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc3.Value)
        lblPodstawaStałeZasiłekMiesiąc3.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")
    End Sub
    ''' <summary>
    ''' Direct-call version of the month 3 handler, repeating its validation, total refresh and base
    ''' calculation.
    ''' </summary>
    Function ZasiłekMiesiąc3()
        If txtStałeZasiłekMiesiąc3.Text = "" Then
        ElseIf IsNumeric(txtStałeZasiłekMiesiąc3.Text) = False OrElse CDbl(txtStałeZasiłekMiesiąc3.Text) < 0 Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtStałeZasiłekMiesiąc3.Text = "0"
        Else
            If txtStałeZasiłekMiesiąc3.Text > 99999.99 Then
                MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
                txtStałeZasiłekMiesiąc3.Text = "0,00"
            End If
        End If
        If txtStałeWynagrodzenieMiesiąc3.Text = "" Then txtStałeWynagrodzenieMiesiąc3.Text = "0"
        SumaStałeZasiłek()
        If txtStałeZasiłekMiesiąc3.Text = "" Then dblWynagrodzenieBrutto = 0 Else dblWynagrodzenieBrutto = CDbl(txtStałeZasiłekMiesiąc3.Text)
        ' dblProcent is overwritten here, so after this call it holds month 3's percentage until
        ' another month recalculates.
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc3.Value)
        lblPodstawaStałeZasiłekMiesiąc3.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")
    End Function
    ''' <summary>
    ''' Month 4 handler. It takes the same steps as month 1, using the month 4 controls.
    ''' </summary>
    Private Sub txtStałeZasiłekMiesiąc4_TextChanged(sender As Object, e As EventArgs) Handles txtStałeZasiłekMiesiąc4.TextChanged
        If txtStałeZasiłekMiesiąc4.Text = "" Then
        ElseIf IsNumeric(txtStałeZasiłekMiesiąc4.Text) = False OrElse CDbl(txtStałeZasiłekMiesiąc4.Text) < 0 Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtStałeZasiłekMiesiąc4.Text = "0"
        Else
            ' The limit test compares text with a Double, which converts the text using the
            ' current culture. Under a comma-decimal culture, "99999,99" is accepted and
            ' "99999,991" is rejected.
            If txtStałeZasiłekMiesiąc4.Text > 99999.99 Then
                MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
                txtStałeZasiłekMiesiąc4.Text = "0,00"
            End If
        End If
        If txtStałeWynagrodzenieMiesiąc4.Text = "" Then txtStałeWynagrodzenieMiesiąc4.Text = "0"
        SumaStałeZasiłek()
        If txtStałeZasiłekMiesiąc4.Text = "" Then dblWynagrodzenieBrutto = 0 Else dblWynagrodzenieBrutto = CDbl(txtStałeZasiłekMiesiąc4.Text)
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc4.Value)
        ' Example: 5000 with 9,76 gives 5000 − 50 × 9.76 = 4512.00, shown as "4512,00".
        lblPodstawaStałeZasiłekMiesiąc4.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")
    End Sub
    ''' <summary>
    ''' Direct-call version of the month 4 handler, repeating its validation and base calculation.
    ''' </summary>
    Function ZasiłekMiesiąc4()
        If txtStałeZasiłekMiesiąc4.Text = "" Then
        ElseIf IsNumeric(txtStałeZasiłekMiesiąc4.Text) = False OrElse CDbl(txtStałeZasiłekMiesiąc4.Text) < 0 Then
            MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
            txtStałeZasiłekMiesiąc4.Text = "0"
        Else
            If txtStałeZasiłekMiesiąc4.Text > 99999.99 Then
                MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
                txtStałeZasiłekMiesiąc4.Text = "0,00"
            End If
        End If
        If txtStałeWynagrodzenieMiesiąc4.Text = "" Then txtStałeWynagrodzenieMiesiąc4.Text = "0"
        SumaStałeZasiłek()
        If txtStałeZasiłekMiesiąc4.Text = "" Then dblWynagrodzenieBrutto = 0 Else dblWynagrodzenieBrutto = CDbl(txtStałeZasiłekMiesiąc4.Text)
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc4.Value)
        ' Gives the same result as the handler for identical input, since both read the box and
        ' nmrProcentMiesiąc4 at the moment they run.
        lblPodstawaStałeZasiłekMiesiąc4.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")
    End Function
End Class
