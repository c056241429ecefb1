' Computes sickness and care benefit amounts for up to five certificate rows when some days are
' reported late, and pushes the reduced totals to the main salary calculator form. Date-picker
' handlers keep each row's issue date no earlier than its start date and its delivery date no
' earlier than its issue date, then call Wylicz. Changes to the per-row amount labels call
' SumowanieZasiłków, which splits rows into sickness and care totals by their checkboxes and then
' calls AktualizujDane. Continuation checkboxes tie rows 2 to 5 to the dates of the row above.
' Totals and delay-day counts sit in form-level fields shared by these methods.
Imports System.Math

Partial Public Class frmZmniejszZasiłek
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Splits the period into late days paid at 75% and on-time days paid in full. Example:
    ''' Podstawa 3000 and Procent 0.8 give 2400.00, so the daily rate is 80.00. With Opóźnienie 3
    ''' the late part is 80 * 3 * 0.75 = 180.00. With IlośćDni 10 the on-time part is 80 * 7 =
    ''' 560.00, giving a result of 740.00.
    ''' </summary>
    Function WyliczZasiłekOpóźniony()
        ' Each step is rounded to two decimals through Format, so the daily rate is rounded before
        ' it is multiplied by the day counts.
        Zasiłek = Format((Podstawa * Procent), "0.00")
        Zasiłek = Format((Zasiłek / 30), "0.00")
        ' The late part must be taken while Zasiłek still holds the daily rate, because the next
        ' line overwrites Zasiłek with the on-time amount.
        ZasiłekOpóźniony = Format((Zasiłek * Opóźnienie * 0.75), "0.00")
        Zasiłek = Format((Zasiłek * (IlośćDni - Opóźnienie)), "0.00")
        Zasiłek = Format((Zasiłek + ZasiłekOpóźniony), "0.00")
        WyliczZasiłekOpóźniony = Zasiłek
    End Function

    Function SumowanieZasiłków()
        ' The row labels are read only after Wylicz has run.
        Wylicz()
        ' Locals start at 0, so rows that are skipped, unchecked or fail to parse add nothing to
        ' the sums.
        Dim Zasiłek1O, Zasiłek2O, Zasiłek3O, Zasiłek4O, Zasiłek5O As Double
        Dim PoZmniejszeniu1O, PoZmniejszeniu2O, PoZmniejszeniu3O, PoZmniejszeniu4O, PoZmniejszeniu5O As Double
        Dim Zasiłek1ZZ, Zasiłek2ZZ, Zasiłek3ZZ, Zasiłek4ZZ, Zasiłek5ZZ As Double
        Dim PoZmniejszeniu1ZZ, PoZmniejszeniu2ZZ, PoZmniejszeniu3ZZ, PoZmniejszeniu4ZZ, PoZmniejszeniu5ZZ As Double

        ' An empty label means the row is unused. Double.TryParse also leaves 0 for text it cannot
        ' parse.
        If lblZasiłek1.Text = "" Then
        Else
            ' A row is added to the sickness sum and to the care sum independently. If both of its
            ' checkboxes are ticked, it counts in both totals.
            If chbZasiłek1.Checked = True Then Double.TryParse(lblZasiłek1.Text, Zasiłek1ZZ)
            If chbOpiekuńczy1.Checked = True Then Double.TryParse(lblZasiłek1.Text, Zasiłek1O)
        End If

        If lblZasiłek2.Text = "" Then
        Else
            If chbZasiłek2.Checked = True Then Double.TryParse(lblZasiłek2.Text, Zasiłek2ZZ)
            If chbOpiekuńczy2.Checked = True Then Double.TryParse(lblZasiłek2.Text, Zasiłek2O)
        End If

        If lblZasiłek3.Text = "" Then
        Else
            If chbZasiłek3.Checked = True Then Double.TryParse(lblZasiłek3.Text, Zasiłek3ZZ)
            If chbOpiekuńczy3.Checked = True Then Double.TryParse(lblZasiłek3.Text, Zasiłek3O)
        End If

        If lblZasiłek4.Text = "" Then
        Else
            If chbZasiłek4.Checked = True Then Double.TryParse(lblZasiłek4.Text, Zasiłek4ZZ)
            If chbOpiekuńczy4.Checked = True Then Double.TryParse(lblZasiłek4.Text, Zasiłek4O)
        End If

        If lblZasiłek5.Text = "" Then
        Else
            If chbZasiłek5.Checked = True Then Double.TryParse(lblZasiłek5.Text, Zasiłek5ZZ)
            If chbOpiekuńczy5.Checked = True Then Double.TryParse(lblZasiłek5.Text, Zasiłek5O)
        End If

        ' The reduced amounts follow the same rules as the full amounts above, so the two totals
        ' stay comparable row by row.
        If lblPoZmniejszeniu1.Text = "" Then
        Else
            If chbZasiłek1.Checked = True Then Double.TryParse(lblPoZmniejszeniu1.Text, PoZmniejszeniu1ZZ)
            If chbOpiekuńczy1.Checked = True Then Double.TryParse(lblPoZmniejszeniu1.Text, PoZmniejszeniu1O)
        End If

        If lblPoZmniejszeniu2.Text = "" Then
        Else
            If chbZasiłek2.Checked = True Then Double.TryParse(lblPoZmniejszeniu2.Text, PoZmniejszeniu2ZZ)
            If chbOpiekuńczy2.Checked = True Then Double.TryParse(lblPoZmniejszeniu2.Text, PoZmniejszeniu2O)
        End If

        If lblPoZmniejszeniu3.Text = "" Then
        Else
            If chbZasiłek3.Checked = True Then Double.TryParse(lblPoZmniejszeniu3.Text, PoZmniejszeniu3ZZ)
            If chbOpiekuńczy3.Checked = True Then Double.TryParse(lblPoZmniejszeniu3.Text, PoZmniejszeniu3O)
        End If

        If lblPoZmniejszeniu4.Text = "" Then
        Else
            If chbZasiłek4.Checked = True Then Double.TryParse(lblPoZmniejszeniu4.Text, PoZmniejszeniu4ZZ)
            If chbOpiekuńczy4.Checked = True Then Double.TryParse(lblPoZmniejszeniu4.Text, PoZmniejszeniu4O)
        End If

        If lblPoZmniejszeniu5.Text = "" Then
        Else
            If chbZasiłek5.Checked = True Then Double.TryParse(lblPoZmniejszeniu5.Text, PoZmniejszeniu5ZZ)
            If chbOpiekuńczy5.Checked = True Then Double.TryParse(lblPoZmniejszeniu5.Text, PoZmniejszeniu5O)
        End If

        'przypisanie sumy zasiłków
        SumaZasiłek = Zasiłek1ZZ + Zasiłek2ZZ + Zasiłek3ZZ + Zasiłek4ZZ + Zasiłek5ZZ
        ' The sickness totals cover only rows with chbZasiłek ticked, and the care totals only
        ' rows with chbOpiekuńczy ticked.
        SumaZasiłekZmniejszony = PoZmniejszeniu1ZZ + PoZmniejszeniu2ZZ + PoZmniejszeniu3ZZ + PoZmniejszeniu4ZZ + PoZmniejszeniu5ZZ
        lblSumaZasiłek.Text = SumaZasiłek.ToString("n2")
        lblSumaZasiłekPoZmniejszeniu.Text = SumaZasiłekZmniejszony.ToString("n2")

        'przypisanie sumy zasiłków opiekuńczych
        SumaOpiekuńczy = Zasiłek1O + Zasiłek2O + Zasiłek3O + Zasiłek4O + Zasiłek5O
        SumaOpiekuńczyZmniejszony = PoZmniejszeniu1O + PoZmniejszeniu2O + PoZmniejszeniu3O + PoZmniejszeniu4O + PoZmniejszeniu5O
        lblOpiekuńczy.Text = SumaOpiekuńczy.ToString("n2")
        lblOpikuńczyPoZmniejszeniu.Text = SumaOpiekuńczyZmniejszony.ToString("n2")

        ' AktualizujDane reads the four Suma fields set just above, so it has to run after them.
        AktualizujDane()
    End Function

    Function AktualizujDane()
        ' The main form's label is updated only when both totals are positive. If either total is
        ' zero, the label keeps its previous text. In both branches the reduced total is what gets
        ' shown.
        If SumaZasiłek > 0 And SumaZasiłekZmniejszony > 0 Then
            If SumaZasiłek = SumaZasiłekZmniejszony Then
                frmKalkulatorWynagrodzeń.lblZasiłekChorobowy.Text = SumaZasiłekZmniejszony.ToString("n2")
            Else
                frmKalkulatorWynagrodzeń.lblZasiłekChorobowy.Text = SumaZasiłekZmniejszony.ToString("n2")
            End If
        End If

        If SumaOpiekuńczy > 0 And SumaOpiekuńczyZmniejszony > 0 Then
            If SumaOpiekuńczy = SumaOpiekuńczyZmniejszony Then
                frmKalkulatorWynagrodzeń.lblZasiłekOpiekuńczy.Text = SumaOpiekuńczyZmniejszony.ToString("n2")
            Else
                frmKalkulatorWynagrodzeń.lblZasiłekOpiekuńczy.Text = SumaOpiekuńczyZmniejszony.ToString("n2")
            End If
        End If

        'obliczanie sumy dni opóźnienia do zasiłków chorobowych
        SumaDniOpóźnienia = 0
        If chbZasiłek1.Checked = True Then SumaDniOpóźnienia += Opóźnienie1
        If chbZasiłek2.Checked = True Then SumaDniOpóźnienia += Opóźnienie2
        If chbZasiłek3.Checked = True Then SumaDniOpóźnienia += Opóźnienie3
        If chbZasiłek4.Checked = True Then SumaDniOpóźnienia += Opóźnienie4
        If chbZasiłek5.Checked = True Then SumaDniOpóźnienia += Opóźnienie5
        'ustalenie kwoty zmniejszenia zasiłku chorobowego
        WartośćZmniejszenia = SumaZasiłek - SumaZasiłekZmniejszony

        'obliczanie sumy dni opóźnienia do zasiłków opiekuńczych
        SumaDniOpóźnieniaOpiekuńczy = 0
        ' Care rows use the same Opóźnienie fields as sickness rows. A row ticked in both lists
        ' adds its days to both counts.
        If chbOpiekuńczy1.Checked = True Then SumaDniOpóźnieniaOpiekuńczy += Opóźnienie1
        If chbOpiekuńczy2.Checked = True Then SumaDniOpóźnieniaOpiekuńczy += Opóźnienie2
        If chbOpiekuńczy3.Checked = True Then SumaDniOpóźnieniaOpiekuńczy += Opóźnienie3
        If chbOpiekuńczy4.Checked = True Then SumaDniOpóźnieniaOpiekuńczy += Opóźnienie4
        If chbOpiekuńczy5.Checked = True Then SumaDniOpóźnieniaOpiekuńczy += Opóźnienie5
        'ustalenie kwoty zmniejszenia zasiłku opiekuńczego
        WartośćZmniejszeniaOpiekuńczy = SumaOpiekuńczy - SumaOpiekuńczyZmniejszony
    End Function

    ''' <summary>
    ''' Setting a label's text, for example from Wylicz, lands here, so any change to an amount
    ''' refreshes both totals.
    ''' </summary>
    Private Sub lblZasiłek1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblZasiłek1.TextChanged, lblZasiłek2.TextChanged, lblZasiłek3.TextChanged, lblZasiłek4.TextChanged, lblZasiłek5.TextChanged
        SumowanieZasiłków()
    End Sub

    Private Sub lblPoZmniejszeniu1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPoZmniejszeniu1.TextChanged, lblPoZmniejszeniu2.TextChanged, lblPoZmniejszeniu3.TextChanged, lblPoZmniejszeniu4.TextChanged, lblPoZmniejszeniu5.TextChanged
        SumowanieZasiłków()
    End Sub

    Private Sub dtpWystawienie1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpWystawienie1.ValueChanged
        ' The issue date is clamped to the start date, and delivery is moved to a week later.
        ' Example: start on the 10th, issue picked on the 8th, so issue becomes the 10th and
        ' delivery the 17th.
        If dtpWystawienie1.Value < dtpOd1.Value Then
            ' Assigning Value inside its own handler raises ValueChanged again. The second pass
            ' sees a valid date and carries on.
            dtpWystawienie1.Value = dtpOd1.Value
            dtpDostarczenie1.Value = dtpWystawienie1.Value.AddDays(7)
        End If

        ' If delivery is moved here, Wylicz is not called directly. The delivery picker's own
        ' ValueChanged handler runs it once the dates are valid.
        If dtpDostarczenie1.Value < dtpWystawienie1.Value Then
            dtpDostarczenie1.Value = dtpWystawienie1.Value.AddDays(7)
        Else
            Wylicz()
        End If
    End Sub

    Private Sub dtpDostarczenie1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDostarczenie1.ValueChanged
        ' A delivery date earlier than the issue date is snapped to the issue date itself, not a
        ' week later. The reassignment re-enters this handler, which then calls Wylicz.
        If dtpDostarczenie1.Value < dtpWystawienie1.Value Then
            dtpDostarczenie1.Value = dtpWystawienie1.Value
        Else
            Wylicz()
        End If
    End Sub

    Private Sub dtpWystawienie2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpWystawienie2.ValueChanged
        ' While the row is a continuation, its issue date is forced back to the issue date of row
        ' 1, whatever the user picked.
        If chbKontynuacja2.Checked = True Then
            dtpWystawienie2.Value = dtpWystawienie1.Value
        Else
            If dtpWystawienie2.Value < dtpOd2.Value Then
                dtpWystawienie2.Value = dtpOd2.Value
                dtpDostarczenie2.Value = dtpWystawienie2.Value.AddDays(7)
            End If
        End If

        ' Delivery dates are not forced to follow the previous row here; only the Kontynuacja
        ' click handler copies them.
        If dtpDostarczenie2.Value < dtpWystawienie2.Value Then
            dtpDostarczenie2.Value = dtpWystawienie2.Value.AddDays(7)
        Else
            Wylicz()
        End If
    End Sub

    Private Sub dtpDostarczenie2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDostarczenie2.ValueChanged
        If dtpDostarczenie2.Value < dtpWystawienie2.Value Then
            dtpDostarczenie2.Value = dtpWystawienie2.Value
        Else
            Wylicz()
        End If
    End Sub

    Private Sub dtpWystawienie3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpWystawienie3.ValueChanged
        ' Rows 3 to 5 repeat the row 2 logic, each pointing at the row directly above.
        If chbKontynuacja3.Checked = True Then
            dtpWystawienie3.Value = dtpWystawienie2.Value
        Else
            If dtpWystawienie3.Value < dtpOd3.Value Then
                dtpWystawienie3.Value = dtpOd3.Value
                dtpDostarczenie3.Value = dtpWystawienie3.Value.AddDays(7)
            End If
        End If

        If dtpDostarczenie3.Value < dtpWystawienie3.Value Then
            dtpDostarczenie3.Value = dtpWystawienie3.Value.AddDays(7)
        Else
            Wylicz()
        End If
    End Sub

    Private Sub dtpDostarczenie3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDostarczenie3.ValueChanged
        If dtpDostarczenie3.Value < dtpWystawienie3.Value Then
            dtpDostarczenie3.Value = dtpWystawienie3.Value
        Else
            Wylicz()
        End If
    End Sub

    Private Sub dtpWystawienie4_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpWystawienie4.ValueChanged
        If chbKontynuacja4.Checked = True Then
            dtpWystawienie4.Value = dtpWystawienie3.Value
        Else
            If dtpWystawienie4.Value < dtpOd4.Value Then
                dtpWystawienie4.Value = dtpOd4.Value
                dtpDostarczenie4.Value = dtpWystawienie4.Value.AddDays(7)
            End If
        End If

        If dtpDostarczenie4.Value < dtpWystawienie4.Value Then
            dtpDostarczenie4.Value = dtpWystawienie4.Value.AddDays(7)
        Else
            Wylicz()
        End If
    End Sub

    Private Sub dtpDostarczenie4_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDostarczenie4.ValueChanged
        If dtpDostarczenie4.Value < dtpWystawienie4.Value Then
            dtpDostarczenie4.Value = dtpWystawienie4.Value
        Else
            Wylicz()
        End If
    End Sub

    Private Sub dtpWystawienie5_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpWystawienie5.ValueChanged
        If chbKontynuacja5.Checked = True Then
            dtpWystawienie5.Value = dtpWystawienie4.Value
        Else
            If dtpWystawienie5.Value < dtpOd5.Value Then
                dtpWystawienie5.Value = dtpOd5.Value
                dtpDostarczenie5.Value = dtpWystawienie5.Value.AddDays(7)
            End If
        End If

        If dtpDostarczenie5.Value < dtpWystawienie5.Value Then
            dtpDostarczenie5.Value = dtpWystawienie5.Value.AddDays(7)
        Else
            Wylicz()
        End If
    End Sub

    Private Sub dtpDostarczenie5_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDostarczenie5.ValueChanged
        If dtpDostarczenie5.Value < dtpWystawienie5.Value Then
            dtpDostarczenie5.Value = dtpWystawienie5.Value
        Else
            Wylicz()
        End If
    End Sub

    ''' <summary>
    ''' Setting Checked in code raises CheckedChanged, not Click, so the Kontynuacja click handlers
    ''' do not run here. Their pickers are not re-enabled by this method.
    ''' </summary>
    Private Sub btnWyzerujDane_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWyzerujDane.Click
        chbKontynuacja2.Checked = False
        chbKontynuacja3.Checked = False
        chbKontynuacja4.Checked = False
        chbKontynuacja5.Checked = False
        WprowadźDane()
    End Sub

    Private Sub chbKontynuacja2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chbKontynuacja2.Click
        ' When Click is handled, Checked already holds its new state. Ticking copies row 1's dates
        ' and locks both pickers so the row cannot drift from row 1.
        If chbKontynuacja2.Checked = True Then
            ' Each Value assignment also runs the ValueChanged handlers above, so Wylicz can run
            ' several times during one click.
            dtpWystawienie2.Value = dtpWystawienie1.Value
            dtpWystawienie2.Enabled = False
            dtpDostarczenie2.Value = dtpDostarczenie1.Value
            dtpDostarczenie2.Enabled = False
        Else
            ' Unticking resets the row to its own start date with the default one-week delivery
            ' gap, and unlocks the pickers.
            dtpWystawienie2.Value = dtpOd2.Value
            dtpWystawienie2.Enabled = True
            dtpDostarczenie2.Value = dtpWystawienie2.Value.AddDays(7)
            dtpDostarczenie2.Enabled = True
        End If
    End Sub

    Private Sub chbKontynuacja3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chbKontynuacja3.Click
        ' The same locking and reset apply to row 3, copied from row 2.
        If chbKontynuacja3.Checked = True Then
            dtpWystawienie3.Value = dtpWystawienie2.Value
            dtpWystawienie3.Enabled = False
            dtpDostarczenie3.Value = dtpDostarczenie2.Value
            dtpDostarczenie3.Enabled = False
        Else
            dtpWystawienie3.Value = dtpOd3.Value
            dtpWystawienie3.Enabled = True
            dtpDostarczenie3.Value = dtpWystawienie3.Value.AddDays(7)
            dtpDostarczenie3.Enabled = True
        End If
    End Sub

    Private Sub chbKontynuacja4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chbKontynuacja4.Click
        ' The same locking and reset apply to row 4, copied from row 3.
        If chbKontynuacja4.Checked = True Then
            dtpWystawienie4.Value = dtpWystawienie3.Value
            dtpWystawienie4.Enabled = False
            dtpDostarczenie4.Value = dtpDostarczenie3.Value
            dtpDostarczenie4.Enabled = False
        Else
            dtpWystawienie4.Value = dtpOd4.Value
            dtpWystawienie4.Enabled = True
            dtpDostarczenie4.Value = dtpWystawienie4.Value.AddDays(7)
            dtpDostarczenie4.Enabled = True
        End If
    End Sub

    Private Sub chbKontynuacja5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chbKontynuacja5.Click
        ' The same locking and reset apply to row 5, copied from row 4.
        If chbKontynuacja5.Checked = True Then
            dtpWystawienie5.Value = dtpWystawienie4.Value
            dtpWystawienie5.Enabled = False
            dtpDostarczenie5.Value = dtpDostarczenie4.Value
            dtpDostarczenie5.Enabled = False
        Else
            dtpWystawienie5.Value = dtpOd5.Value
            dtpWystawienie5.Enabled = True
            dtpDostarczenie5.Value = dtpWystawienie5.Value.AddDays(7)
            dtpDostarczenie5.Enabled = True
        End If
    End Sub

    Private Sub btnObjaśnienia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObjaśnienia.Click
        ' Opens the explanation form through its default instance, without waiting for it to
        ' close.
        frmObjaśnieniaZmniejszeniaZasiłków.Show()
    End Sub

End Class
