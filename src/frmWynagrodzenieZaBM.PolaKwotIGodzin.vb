' Validates and normalises the amount and hour text boxes of the medical-examination pay form, and
' recalculates pay whenever one of them holds an accepted number. Each TextChanged handler checks
' the text with IsNumeric and a range, parses it into a form-level Double field, calls
' WyliczenieWynagrodzeń, and empties the box on rejection. Emptying the box re-enters the handler,
' which stops at its empty-text check. Most Leave handlers rewrite the text with two decimals, or
' as "0,00" when empty, and that rewrite fires TextChanged again so the stored value and totals
' follow what is displayed. An empty hours-to-work box is instead filled on Leave from a per-year
' table of monthly hours and scaled by the working-time fraction intEtatUp/intEtatDown.
Partial Public Class frmWynagrodzenieZaBM
    Inherits System.Windows.Forms.Form


#Region "Wynagrodzenie za badania medyczne--------------------------------"
    ''' <summary>
    ''' Normalises the box on exit. Other text is re-rendered by Format with the current culture's
    ''' decimal separator, so "12,5" becomes "12,50" under a comma culture. Setting Text re-enters
    ''' TextChanged, which parses and recalculates again from the rewritten text.
    ''' </summary>
    Private Sub txtPremiePotrącane_Leave(sender As Object, e As EventArgs) Handles txtPremiePotrącane.Leave
        If txtPremiePotrącane.Text = "" Then
            txtPremiePotrącane.Text = "0,00"
        Else
            txtPremiePotrącane.Text = Format(Convert.ToDouble(txtPremiePotrącane.Text), "0.00")
        End If
    End Sub

    Private Sub txtPremiePotrącane_TextChanged(sender As Object, e As EventArgs) Handles txtPremiePotrącane.TextChanged
        ' An empty box keeps dblPremiePotrącane at its previous value and skips the recalculation.
        ' The handler also ends here when it re-enters after clearing the box below.
        If txtPremiePotrącane.Text = "" Then Exit Sub
        If Not IsNumeric(txtPremiePotrącane.Text) Then
            MsgBox("Nieprawidłowa wartość! Wartość musi być liczbą.")
            txtPremiePotrącane.Text = ""
        Else
            ' The parsed amount goes into the form-level field before WyliczenieWynagrodzeń is
            ' called further down, so the recalculation runs with the new amount.
            Double.TryParse(txtPremiePotrącane.Text, dblPremiePotrącane)
            ' The accepted range is 0 up to but not including 150000. For example, 0 and 149999,99
            ' pass and 150000 is rejected.
            If dblPremiePotrącane < 0 Or dblPremiePotrącane >= 150000 Then
                MsgBox("Nieprawidłowy zakres! Wartość musi być liczbą większą od 0 a mniejszą od 150.000 zł")
                txtPremiePotrącane.Text = ""
            Else
                ' The pay recalculation runs first. The one-day calculation is triggered for a
                ' positive amount, and for any amount the user enters on the shown window.
                WyliczenieWynagrodzeń()
                If dblPremiePotrącane > 0 Or Visible Then
                    ' This calls the one-day calculation on the frmJedenDzieńPracy default
                    ' instance, after this form's totals have been recomputed.
                    frmJedenDzieńPracy.Wyliczenie()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Empties the box so the user types over the old amount. The resulting TextChanged stops at
    ''' its empty check, and Leave puts back "0,00" if nothing is typed.
    ''' </summary>
    Private Sub txtPremieNiepotrącane_Click(sender As Object, e As EventArgs) Handles txtPremieNiepotrącane.Click
        txtPremieNiepotrącane.Text = ""
    End Sub

    Private Sub txtPremieNiepotrącane_Leave(sender As Object, e As EventArgs) Handles txtPremieNiepotrącane.Leave
        If txtPremieNiepotrącane.Text = "" Then
            txtPremieNiepotrącane.Text = "0,00"
        Else
            txtPremieNiepotrącane.Text = Format(Convert.ToDouble(txtPremieNiepotrącane.Text), "0.00")
        End If
    End Sub

    ''' <summary>
    ''' Uses the same validation and the same 0 to under-150000 range as the deductible premium box,
    ''' but only the pay recalculation follows, never the one-day calculation.
    ''' </summary>
    Private Sub txtPremieNiepotrącane_TextChanged(sender As Object, e As EventArgs) Handles txtPremieNiepotrącane.TextChanged
        If txtPremieNiepotrącane.Text = "" Then Exit Sub
        If Not IsNumeric(txtPremieNiepotrącane.Text) Then
            MsgBox("Nieprawidłowa wartość! Wartość musi być liczbą.")
            txtPremieNiepotrącane.Text = ""
        Else
            Double.TryParse(txtPremieNiepotrącane.Text, dblPremieNiepotrącane)
            If dblPremieNiepotrącane < 0 Or dblPremieNiepotrącane >= 150000 Then
                MsgBox("Nieprawidłowy zakres! Wartość musi być liczbą większą od 0 a mniejszą od 150.000 zł")
                txtPremieNiepotrącane.Text = ""
            Else
                WyliczenieWynagrodzeń()
            End If
        End If
    End Sub

    Private Sub txtInnePotrącane_Click(sender As Object, e As EventArgs) Handles txtInnePotrącane.Click
        txtInnePotrącane.Text = ""
    End Sub

    ''' <summary>
    ''' Normalises on exit exactly as the premium boxes do, and the rewrite re-enters TextChanged.
    ''' </summary>
    Private Sub txtInnePotrącane_Leave(sender As Object, e As EventArgs) Handles txtInnePotrącane.Leave
        If txtInnePotrącane.Text = "" Then
            txtInnePotrącane.Text = "0,00"
        Else
            txtInnePotrącane.Text = Format(Convert.ToDouble(txtInnePotrącane.Text), "0.00")
        End If
    End Sub

    ''' <summary>
    ''' Stores the accepted amount in dblInnePotrącane before recalculating. Rejected or empty text
    ''' leads to no recalculation.
    ''' </summary>
    Private Sub txtInnePotrącane_TextChanged(sender As Object, e As EventArgs) Handles txtInnePotrącane.TextChanged
        If txtInnePotrącane.Text = "" Then Exit Sub
        If Not IsNumeric(txtInnePotrącane.Text) Then
            MsgBox("Nieprawidłowa wartość! Wartość musi być liczbą.")
            txtInnePotrącane.Text = ""
        Else
            Double.TryParse(txtInnePotrącane.Text, dblInnePotrącane)
            If dblInnePotrącane < 0 Or dblInnePotrącane >= 150000 Then
                MsgBox("Nieprawidłowy zakres! Wartość musi być liczbą większą od 0 a mniejszą od 150.000 zł")
                txtInnePotrącane.Text = ""
            Else
                WyliczenieWynagrodzeń()
            End If
        End If
    End Sub

    Private Sub txtInneNiepotrącane_Click(sender As Object, e As EventArgs) Handles txtInneNiepotrącane.Click
        txtInneNiepotrącane.Text = ""
    End Sub

    Private Sub txtInneNiepotrącane_Leave(sender As Object, e As EventArgs) Handles txtInneNiepotrącane.Leave
        If txtInneNiepotrącane.Text = "" Then
            txtInneNiepotrącane.Text = "0,00"
        Else
            txtInneNiepotrącane.Text = Format(Convert.ToDouble(txtInneNiepotrącane.Text), "0.00")
        End If
    End Sub

    ''' <summary>
    ''' Follows the same check, store and recalculate sequence, writing to dblInneNiepotrącane.
    ''' </summary>
    Private Sub txtInneNiepotrącane_TextChanged(sender As Object, e As EventArgs) Handles txtInneNiepotrącane.TextChanged
        If txtInneNiepotrącane.Text = "" Then Exit Sub
        If Not IsNumeric(txtInneNiepotrącane.Text) Then
            MsgBox("Nieprawidłowa wartość! Wartość musi być liczbą.")
            txtInneNiepotrącane.Text = ""
        Else
            Double.TryParse(txtInneNiepotrącane.Text, dblInneNiepotrącane)
            If dblInneNiepotrącane < 0 Or dblInneNiepotrącane >= 150000 Then
                MsgBox("Nieprawidłowy zakres! Wartość musi być liczbą większą od 0 a mniejszą od 150.000 zł")
                txtInneNiepotrącane.Text = ""
            Else
                WyliczenieWynagrodzeń()
            End If
        End If
    End Sub

    Private Sub txtInneLPOskładkowane_Click(sender As Object, e As EventArgs) Handles txtInneLPOskładkowane.Click
        txtInneLPOskładkowane.Text = ""
    End Sub

    Private Sub txtInneLPOskładkowane_Leave(sender As Object, e As EventArgs) Handles txtInneLPOskładkowane.Leave
        If txtInneLPOskładkowane.Text = "" Then
            txtInneLPOskładkowane.Text = "0,00"
        Else
            txtInneLPOskładkowane.Text = Format(Convert.ToDouble(txtInneLPOskładkowane.Text), "0.00")
        End If
    End Sub

    ''' <summary>
    ''' Follows the same sequence for dblInneLPOskładkowane, with the 150000 upper bound excluded.
    ''' </summary>
    Private Sub txtInneLPOskładkowane_TextChanged(sender As Object, e As EventArgs) Handles txtInneLPOskładkowane.TextChanged
        If txtInneLPOskładkowane.Text = "" Then Exit Sub
        If Not IsNumeric(txtInneLPOskładkowane.Text) Then
            MsgBox("Nieprawidłowa wartość! Wartość musi być liczbą.")
            txtInneLPOskładkowane.Text = ""
        Else
            Double.TryParse(txtInneLPOskładkowane.Text, dblInneLPOskładkowane)
            If dblInneLPOskładkowane < 0 Or dblInneLPOskładkowane >= 150000 Then
                MsgBox("Nieprawidłowy zakres! Wartość musi być liczbą większą od 0 a mniejszą od 150.000 zł")
                txtInneLPOskładkowane.Text = ""
            Else
                WyliczenieWynagrodzeń()
            End If
        End If
    End Sub

    Private Sub txtInneLPOpodatkowane_Click(sender As Object, e As EventArgs) Handles txtInneLPOpodatkowane.Click
        txtInneLPOpodatkowane.Text = ""
    End Sub

    Private Sub txtInneLPOpodatkowane_Leave(sender As Object, e As EventArgs) Handles txtInneLPOpodatkowane.Leave
        If txtInneLPOpodatkowane.Text = "" Then
            txtInneLPOpodatkowane.Text = "0,00"
        Else
            txtInneLPOpodatkowane.Text = Format(Convert.ToDouble(txtInneLPOpodatkowane.Text), "0.00")
        End If
    End Sub

    ''' <summary>
    ''' Follows the same sequence for dblInneLPOpodatkowane.
    ''' </summary>
    Private Sub txtInneLPOpodatkowane_TextChanged(sender As Object, e As EventArgs) Handles txtInneLPOpodatkowane.TextChanged
        If txtInneLPOpodatkowane.Text = "" Then Exit Sub
        If Not IsNumeric(txtInneLPOpodatkowane.Text) Then
            MsgBox("Nieprawidłowa wartość! Wartość musi być liczbą.")
            txtInneLPOpodatkowane.Text = ""
        Else
            Double.TryParse(txtInneLPOpodatkowane.Text, dblInneLPOpodatkowane)
            If dblInneLPOpodatkowane < 0 Or dblInneLPOpodatkowane >= 150000 Then
                MsgBox("Nieprawidłowy zakres! Wartość musi być liczbą większą od 0 a mniejszą od 150.000 zł")
                txtInneLPOpodatkowane.Text = ""
            Else
                WyliczenieWynagrodzeń()
            End If
        End If
    End Sub

    Private Sub txtInneLPOskładkowaneOpodatkowane_Click(sender As Object, e As EventArgs) Handles txtInneLPOskładkowaneOpodatkowane.Click
        txtInneLPOskładkowaneOpodatkowane.Text = ""
    End Sub

    Private Sub txtInneLPOskładkowaneOpodatkowane_Leave(sender As Object, e As EventArgs) Handles txtInneLPOskładkowaneOpodatkowane.Leave
        If txtInneLPOskładkowaneOpodatkowane.Text = "" Then
            txtInneLPOskładkowaneOpodatkowane.Text = "0,00"
        Else
            txtInneLPOskładkowaneOpodatkowane.Text = Format(Convert.ToDouble(txtInneLPOskładkowaneOpodatkowane.Text), "0.00")
        End If
    End Sub

    ''' <summary>
    ''' Follows the same sequence for dblInneLPOskładkowaneOpodatkowane.
    ''' </summary>
    Private Sub txtInneLPOskładkowaneOpodatkowane_TextChanged(sender As Object, e As EventArgs) Handles txtInneLPOskładkowaneOpodatkowane.TextChanged
        If txtInneLPOskładkowaneOpodatkowane.Text = "" Then Exit Sub
        If Not IsNumeric(txtInneLPOskładkowaneOpodatkowane.Text) Then
            MsgBox("Nieprawidłowa wartość! Wartość musi być liczbą.")
            txtInneLPOskładkowaneOpodatkowane.Text = ""
        Else
            Double.TryParse(txtInneLPOskładkowaneOpodatkowane.Text, dblInneLPOskładkowaneOpodatkowane)
            If dblInneLPOskładkowaneOpodatkowane < 0 Or dblInneLPOskładkowaneOpodatkowane >= 150000 Then
                MsgBox("Nieprawidłowy zakres! Wartość musi być liczbą większą od 0 a mniejszą od 150.000 zł")
                txtInneLPOskładkowaneOpodatkowane.Text = ""
            Else
                WyliczenieWynagrodzeń()
            End If
        End If
    End Sub

    Private Sub txtLiczbaGodzNieobecności_Click(sender As Object, e As EventArgs) Handles txtLiczbaGodzNieobecności.Click
        txtLiczbaGodzNieobecności.Text = ""
    End Sub

    ''' <summary>
    ''' Absence hours are normalised like the amounts, and an empty box becomes "0,00".
    ''' </summary>
    Private Sub txtLiczbaGodzNieobecności_Leave(sender As Object, e As EventArgs) Handles txtLiczbaGodzNieobecności.Leave
        If txtLiczbaGodzNieobecności.Text = "" Then
            txtLiczbaGodzNieobecności.Text = "0,00"
        Else
            txtLiczbaGodzNieobecności.Text = Format(Convert.ToDouble(txtLiczbaGodzNieobecności.Text), "0.00")
        End If
    End Sub

    ''' <summary>
    ''' Hours of absence have a narrower range, 0 up to but not including 200. For example, 199,5
    ''' passes and 200 is rejected.
    ''' </summary>
    Private Sub txtLiczbaGodzNieobecności_TextChanged(sender As Object, e As EventArgs) Handles txtLiczbaGodzNieobecności.TextChanged
        If txtLiczbaGodzNieobecności.Text = "" Then Exit Sub
        If Not IsNumeric(txtLiczbaGodzNieobecności.Text) Then
            MsgBox("Nieprawidłowa wartość! Wartość musi być liczbą.")
            txtLiczbaGodzNieobecności.Text = ""
        Else
            Double.TryParse(txtLiczbaGodzNieobecności.Text, dblLiczbaGodzNieobecności)
            If dblLiczbaGodzNieobecności < 0 Or dblLiczbaGodzNieobecności >= 200 Then
                MsgBox("Nieprawidłowy zakres! Sprawdź poprawność wprowadzonych godzin nieprzepracowanych.")
                txtLiczbaGodzNieobecności.Text = ""
            Else
                WyliczenieWynagrodzeń()
                ' After the recalculation, the same text is parsed again into a local and shown on
                ' the frmZobaczWyliczenieWynagrodzeniaZaBM label. The "n2" format gives two
                ' decimals with group separators, so 8 appears as 8 followed by two decimal zeros.
                Dim dblLiczbaGodzNieobecności_nf As Double
                Double.TryParse(txtLiczbaGodzNieobecności.Text, dblLiczbaGodzNieobecności_nf)
                frmZobaczWyliczenieWynagrodzeniaZaBM.lblIlośćGodzinNieobecności.Text = dblLiczbaGodzNieobecności_nf.ToString("n2")
            End If
        End If
    End Sub

    Private Sub txtLiczbaGodzinDoPrzepracowania_Click(sender As Object, e As EventArgs) Handles txtLiczbaGodzinDoPrzepracowania.Click
        txtLiczbaGodzinDoPrzepracowania.Text = ""
    End Sub

    ''' <summary>
    ''' An empty box on exit is filled with the scheduled hours for the settlement year and month,
    ''' instead of "0,00".
    ''' </summary>
    Private Sub txtLiczbaGodzinDoPrzepracowania_Leave(sender As Object, e As EventArgs) Handles txtLiczbaGodzinDoPrzepracowania.Leave
        Dim intRokRozliczeniowy As Integer
        Dim intMiesiącOd As Integer
        If txtLiczbaGodzinDoPrzepracowania.Text = "" Then
            ' The year comes from the period label on frmKalkulatorWynagrodzeń. Text that does not
            ' parse leaves 0, which matches no Case below.
            Int32.TryParse(frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyRok.Text, intRokRozliczeniowy)
            ' The month comes from the start date on frmZwolnienia and runs 1 to 12. The minus 1
            ' below makes it a zero-based index, so March reads element 2 of that year's table.
            Int32.TryParse(CStr(Month(CDate(frmZwolnienia.dtpOd1.Text))), intMiesiącOd)

            ' Only the years 2011 to 2019 have a Case here. Any other year leaves the box empty,
            ' and the scaling step is then skipped by its empty-text check. Each assignment fires
            ' TextChanged, which validates and recalculates with full-time hours before the
            ' scaling below.
            Select Case intRokRozliczeniowy
                Case 2011
                    txtLiczbaGodzinDoPrzepracowania.Text = CStr(GodzinyPracy2011(intMiesiącOd - 1))
                Case 2012
                    txtLiczbaGodzinDoPrzepracowania.Text = CStr(GodzinyPracy2012(intMiesiącOd - 1))
                Case 2013
                    txtLiczbaGodzinDoPrzepracowania.Text = CStr(GodzinyPracy2013(intMiesiącOd - 1))
                Case 2014
                    txtLiczbaGodzinDoPrzepracowania.Text = CStr(GodzinyPracy2014(intMiesiącOd - 1))
                Case 2015
                    txtLiczbaGodzinDoPrzepracowania.Text = CStr(GodzinyPracy2015(intMiesiącOd - 1))
                Case 2016
                    txtLiczbaGodzinDoPrzepracowania.Text = CStr(GodzinyPracy2016(intMiesiącOd - 1))
                Case 2017
                    txtLiczbaGodzinDoPrzepracowania.Text = CStr(GodzinyPracy2017(intMiesiącOd - 1))
                Case 2018
                    txtLiczbaGodzinDoPrzepracowania.Text = CStr(GodzinyPracy2018(intMiesiącOd - 1))
                Case 2019
                    txtLiczbaGodzinDoPrzepracowania.Text = CStr(GodzinyPracy2019(intMiesiącOd - 1))
            End Select
            ' Part time scales the table hours by the fraction, as WprowadźDni does.
            If Not (intEtatUp = 1 And intEtatDown = 1) And txtLiczbaGodzinDoPrzepracowania.Text <> "" Then
                ' For example, 168 table hours with intEtatUp 3 and intEtatDown 4 give 168 × 3 / 4
                ' = 126, shown with two decimals. VB's / operator returns a Double, so the
                ' fraction is not truncated. This assignment fires TextChanged again and
                ' recalculates with the scaled hours.
                txtLiczbaGodzinDoPrzepracowania.Text = Math.Round(CDbl(txtLiczbaGodzinDoPrzepracowania.Text) * intEtatUp / intEtatDown, 2).ToString("n2")
            End If
        Else
            ' A value the user typed is only reformatted and is not scaled by the working-time
            ' fraction.
            txtLiczbaGodzinDoPrzepracowania.Text = Format(Convert.ToDouble(txtLiczbaGodzinDoPrzepracowania.Text), "0.00")
        End If
    End Sub

    Private Sub txtLiczbaGodzinDoPrzepracowania_TextChanged(sender As Object, e As EventArgs) Handles txtLiczbaGodzinDoPrzepracowania.TextChanged
        If txtLiczbaGodzinDoPrzepracowania.Text = "" Then Exit Sub
        If Not IsNumeric(txtLiczbaGodzinDoPrzepracowania.Text) Then
            MsgBox("Nieprawidłowa wartość! Wartość musi być liczbą.")
            txtLiczbaGodzinDoPrzepracowania.Text = ""
        Else
            ' Hours to work share the 0 to under-200 range with absence hours.
            ' dblLiczbaGodzinDoPrzepracowania is set before WyliczenieWynagrodzeń runs.
            Double.TryParse(txtLiczbaGodzinDoPrzepracowania.Text, dblLiczbaGodzinDoPrzepracowania)
            If dblLiczbaGodzinDoPrzepracowania < 0 Or dblLiczbaGodzinDoPrzepracowania >= 200 Then
                MsgBox("Nieprawidłowy zakres! Sprawdź poprawność wprowadzonych godzin.")
                txtLiczbaGodzinDoPrzepracowania.Text = ""
            Else
                WyliczenieWynagrodzeń()
            End If
        End If
    End Sub
#End Region

End Class
