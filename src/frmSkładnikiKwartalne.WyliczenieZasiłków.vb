' Validates the benefit amounts typed for each quarter, turns them into per-quarter benefit bases
' and column totals, and keeps the related day, month and percentage controls in step. Each
' WyliczZasiłekN method first reads its quarter's two amount boxes, day boxes and percentage into
' shared form fields, and only then calls WyliczZasiłekUzupełniane and WyliczZasiłekPrzyjmowane.
' Those fields therefore hold the values of whichever quarter ran last. Writing a control's Text
' or Value from code raises its change event, so many handlers here cascade. Resets and copies
' re-run a quarter's calculation, and each per-quarter base label feeds a handler that totals all
' four quarters.
Partial Public Class frmSkładnikiKwartalne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles quarter 2. It declares no return type, so it returns Nothing, and callers use it
    ''' only for its effects on the fields and labels.
    ''' </summary>
    Public Function WyliczZasiłek2()

        'Sprawdzam i ewentualnie coś poprawiam
        If txtZasiłekUzupełniane2.Text = "" Then
            dblZasiłekUzupełniane = 0
        ElseIf IsNumeric(txtZasiłekUzupełniane2.Text) = False Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być liczbą większą lub równą 0!")
            txtZasiłekUzupełniane2.Text = "0,00"
            dblZasiłekUzupełniane = 0
        End If

        ' The box is read again instead of trusting the branch above, because a reset may just
        ' have written "0,00" into it. TryParse leaves 0 in the field for any text it cannot
        ' parse.
        If txtZasiłekUzupełniane2.Text = "" Then
            dblZasiłekUzupełniane = 0
        Else
            Double.TryParse(txtZasiłekUzupełniane2.Text, dblZasiłekUzupełniane)
        End If

        ' Both bounds are inclusive, so 0 and 99999.99 pass and 100000 is rejected.
        If dblZasiłekUzupełniane < 0 Or dblZasiłekUzupełniane > 99999.99 Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być większe od 0 a mniejsze od 100.000 zł!")
            txtZasiłekUzupełniane2.Text = "0,00"
            dblZasiłekUzupełniane = 0
        End If

        If txtZasiłekPrzyjmowane2.Text = "" Then
            dblZasiłekPrzyjmowane = 0
        ElseIf IsNumeric(txtZasiłekPrzyjmowane2.Text) = False Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być liczbą większą lub równą 0!")
            txtZasiłekPrzyjmowane2.Text = "0,00"
            dblZasiłekPrzyjmowane = 0
        End If

        If txtZasiłekPrzyjmowane2.Text = "" Then
            dblZasiłekPrzyjmowane = 0
        Else
            Double.TryParse(txtZasiłekPrzyjmowane2.Text, dblZasiłekPrzyjmowane)
        End If

        If dblZasiłekPrzyjmowane < 0 Or dblZasiłekPrzyjmowane > 99999.99 Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być większe od 0 a mniejsze od 100.000 zł!")
            txtZasiłekPrzyjmowane2.Text = "0,00"
            dblZasiłekPrzyjmowane = 0
        End If

        ' An empty or unparsable day box leaves 0 in the shared day field.
        Integer.TryParse(txtMiałPrzepracowaćKwartał2.Text, intDniPracy)
        Integer.TryParse(txtPrzepracował2.Text, intDniPrzepracowane)

        ' The control's Decimal value is converted to text and parsed back into the shared
        ' contribution rate.
        Double.TryParse(nmrProcent2.Value, dblSkładkaUbezpieczenia)

        ' The shared fields must be loaded for this quarter before these two calls. A reset of a
        ' box above re-enters this method and rescales the shared field, so it is read again here.
        Double.TryParse(txtZasiłekUzupełniane2.Text, dblZasiłekUzupełniane)
        WyliczZasiłekUzupełniane()
        WyliczZasiłekPrzyjmowane()

        ' The base is read from the shared fields after both calls, so it uses whatever values
        ' those calls leave in them.
        Dim dblPodstawka As Double = dblZasiłekPrzyjmowane + dblZasiłekUzupełniane

        ' Writing this label raises its TextChanged event, which runs
        ' lblPodstawaZasiłekX_TextChanged and refreshes the four-quarter base total.
        lblPodstawaZasiłek2.Text = dblPodstawka.ToString("n2")

        ' The column totals are refreshed last, after this quarter's boxes hold their validated
        ' text.
        SumaZasiłkówUzupełnianych()
        SumaZasiłkówPrzyjmowanych()

    End Function

    ''' <summary>
    ''' One handler serves both quarter-3 amount boxes, so editing either one recalculates the whole
    ''' quarter.
    ''' </summary>
    Private Sub txtZasiłekUzupełniane3_TextChanged(sender As Object, e As EventArgs) Handles txtZasiłekUzupełniane3.TextChanged, txtZasiłekPrzyjmowane3.TextChanged
        WyliczZasiłek3()
    End Sub

    ''' <summary>
    ''' Follows the same steps as WyliczZasiłek2, using quarter 3's controls.
    ''' </summary>
    Public Function WyliczZasiłek3()

        'Sprawdzam i ewentualnie coś poprawiam
        If txtZasiłekUzupełniane3.Text = "" Then
            dblZasiłekUzupełniane = 0
        ElseIf IsNumeric(txtZasiłekUzupełniane3.Text) = False Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być liczbą większą lub równą 0!")
            ' Setting the text raises TextChanged, so WyliczZasiłek3 runs again in full on "0,00"
            ' before this outer run continues and recalculates once more.
            txtZasiłekUzupełniane3.Text = "0,00"
            dblZasiłekUzupełniane = 0
        End If

        If txtZasiłekUzupełniane3.Text = "" Then
            dblZasiłekUzupełniane = 0
        Else
            Double.TryParse(txtZasiłekUzupełniane3.Text, dblZasiłekUzupełniane)
        End If

        If dblZasiłekUzupełniane < 0 Or dblZasiłekUzupełniane > 99999.99 Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być większe od 0 a mniejsze od 100.000 zł!")
            txtZasiłekUzupełniane3.Text = "0,00"
            dblZasiłekUzupełniane = 0
        End If

        If txtZasiłekPrzyjmowane3.Text = "" Then
            dblZasiłekPrzyjmowane = 0
        ElseIf IsNumeric(txtZasiłekPrzyjmowane3.Text) = False Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być liczbą większą lub równą 0!")
            txtZasiłekPrzyjmowane3.Text = "0,00"
            dblZasiłekPrzyjmowane = 0
        End If

        If txtZasiłekPrzyjmowane3.Text = "" Then
            dblZasiłekPrzyjmowane = 0
        Else
            Double.TryParse(txtZasiłekPrzyjmowane3.Text, dblZasiłekPrzyjmowane)
        End If

        If dblZasiłekPrzyjmowane < 0 Or dblZasiłekPrzyjmowane > 99999.99 Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być większe od 0 a mniejsze od 100.000 zł!")
            txtZasiłekPrzyjmowane3.Text = "0,00"
            dblZasiłekPrzyjmowane = 0
        End If

        Integer.TryParse(txtMiałPrzepracowaćKwartał3.Text, intDniPracy)
        Integer.TryParse(txtPrzepracował3.Text, intDniPrzepracowane)

        Double.TryParse(nmrProcent3.Value, dblSkładkaUbezpieczenia)
        Double.TryParse(txtZasiłekUzupełniane3.Text, dblZasiłekUzupełniane)

        WyliczZasiłekUzupełniane()
        WyliczZasiłekPrzyjmowane()

        Dim dblPodstawka As Double = dblZasiłekPrzyjmowane + dblZasiłekUzupełniane

        lblPodstawaZasiłek3.Text = dblPodstawka.ToString("n2")

        SumaZasiłkówUzupełnianych()
        SumaZasiłkówPrzyjmowanych()

    End Function

    ''' <summary>
    ''' One handler serves both quarter-4 amount boxes. As in quarter 3, the resets inside
    ''' WyliczZasiłek4 re-enter it through this handler.
    ''' </summary>
    Private Sub txtZasiłekUzupełniane4_TextChanged(sender As Object, e As EventArgs) Handles txtZasiłekUzupełniane4.TextChanged, txtZasiłekPrzyjmowane4.TextChanged
        WyliczZasiłek4()
    End Sub

    ''' <summary>
    ''' Follows the same steps as WyliczZasiłek2, using quarter 4's controls.
    ''' </summary>
    Public Function WyliczZasiłek4()

        'Sprawdzam i ewentualnie coś poprawiam
        If txtZasiłekUzupełniane4.Text = "" Then
            dblZasiłekUzupełniane = 0
        ElseIf IsNumeric(txtZasiłekUzupełniane4.Text) = False Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być liczbą większą lub równą 0!")
            txtZasiłekUzupełniane4.Text = "0,00"
            dblZasiłekUzupełniane = 0
        End If

        If txtZasiłekUzupełniane4.Text = "" Then
            dblZasiłekUzupełniane = 0
        Else
            Double.TryParse(txtZasiłekUzupełniane4.Text, dblZasiłekUzupełniane)
        End If

        If dblZasiłekUzupełniane < 0 Or dblZasiłekUzupełniane > 99999.99 Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być większe od 0 a mniejsze od 100.000 zł!")
            txtZasiłekUzupełniane4.Text = "0,00"
            dblZasiłekUzupełniane = 0
        End If

        If txtZasiłekPrzyjmowane4.Text = "" Then
            dblZasiłekPrzyjmowane = 0
        ElseIf IsNumeric(txtZasiłekPrzyjmowane4.Text) = False Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być liczbą większą lub równą 0!")
            txtZasiłekPrzyjmowane4.Text = "0,00"
            dblZasiłekPrzyjmowane = 0
        End If

        If txtZasiłekPrzyjmowane4.Text = "" Then
            dblZasiłekPrzyjmowane = 0
        Else
            Double.TryParse(txtZasiłekPrzyjmowane4.Text, dblZasiłekPrzyjmowane)
        End If

        If dblZasiłekPrzyjmowane < 0 Or dblZasiłekPrzyjmowane > 99999.99 Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być większe od 0 a mniejsze od 100.000 zł!")
            txtZasiłekPrzyjmowane4.Text = "0,00"
            dblZasiłekPrzyjmowane = 0
        End If

        Integer.TryParse(txtMiałPrzepracowaćKwartał4.Text, intDniPracy)
        Integer.TryParse(txtPrzepracował4.Text, intDniPrzepracowane)

        Double.TryParse(nmrProcent4.Value, dblSkładkaUbezpieczenia)
        Double.TryParse(txtZasiłekUzupełniane4.Text, dblZasiłekUzupełniane)

        WyliczZasiłekUzupełniane()
        WyliczZasiłekPrzyjmowane()

        Dim dblPodstawka As Double = dblZasiłekPrzyjmowane + dblZasiłekUzupełniane

        lblPodstawaZasiłek4.Text = dblPodstawka.ToString("n2")

        SumaZasiłkówUzupełnianych()
        SumaZasiłkówPrzyjmowanych()

    End Function
    ''' <summary>
    ''' Totals the top-up column from the box text rather than from the shared fields, so the result
    ''' does not depend on which quarter ran last. Empty or unparsable boxes count as 0. Example:
    ''' 1200.5, blank, 800 and 0 give 2000.5, shown with two decimals.
    ''' </summary>
    Public Function SumaZasiłkówUzupełnianych()

        Dim dblSuma As Double
        Dim dblKwartał1, dblKwartał2, dblKwartał3, dblKwartał4 As Double

        Double.TryParse(txtZasiłekUzupełniane1.Text, dblKwartał1)
        Double.TryParse(txtZasiłekUzupełniane2.Text, dblKwartał2)
        Double.TryParse(txtZasiłekUzupełniane3.Text, dblKwartał3)
        Double.TryParse(txtZasiłekUzupełniane4.Text, dblKwartał4)

        dblSuma = dblKwartał1 + dblKwartał2 + dblKwartał3 + dblKwartał4

        lblSumaZasiłekUzupełniany.Text = dblSuma.ToString("n2")

    End Function
    ''' <summary>
    ''' Totals the accepted column the same way. Any box whose text does not parse adds 0.
    ''' </summary>
    Public Function SumaZasiłkówPrzyjmowanych()

        Dim dblSuma As Double
        Dim dblKwartał1, dblKwartał2, dblKwartał3, dblKwartał4 As Double

        Double.TryParse(txtZasiłekPrzyjmowane1.Text, dblKwartał1)
        Double.TryParse(txtZasiłekPrzyjmowane2.Text, dblKwartał2)
        Double.TryParse(txtZasiłekPrzyjmowane3.Text, dblKwartał3)
        Double.TryParse(txtZasiłekPrzyjmowane4.Text, dblKwartał4)

        dblSuma = dblKwartał1 + dblKwartał2 + dblKwartał3 + dblKwartał4

        lblSumaZasiłekPrzyjmowany.Text = dblSuma.ToString("n2")

    End Function

    ''' <summary>
    ''' A percentage change recalculates quarter 1's wage first and then its benefit. WyliczZasiłek1
    ''' reads the new percentage itself.
    ''' </summary>
    Private Sub nmrProcent1_ValueChanged(sender As Object, e As EventArgs) Handles nmrProcent1.ValueChanged
        WyliczWynagrodzenie1()
        WyliczZasiłek1()
    End Sub

    Private Sub nmrProcent2_ValueChanged(sender As Object, e As EventArgs) Handles nmrProcent2.ValueChanged
        WyliczWynagrodzenie2()
        WyliczZasiłek2()
    End Sub

    Private Sub nmrProcent3_ValueChanged(sender As Object, e As EventArgs) Handles nmrProcent3.ValueChanged
        WyliczWynagrodzenie3()
        WyliczZasiłek3()
    End Sub

    Private Sub nmrProcent4_ValueChanged(sender As Object, e As EventArgs) Handles nmrProcent4.ValueChanged
        WyliczWynagrodzenie4()
        WyliczZasiłek4()
    End Sub

    ''' <summary>
    ''' Passes the quarter's current rate to the dialog through the shared dblProcent field and
    ''' reads it back after the modal dialog closes.
    ''' </summary>
    Private Sub btnObliczMiesiąc1_Click(sender As Object, e As EventArgs) Handles btnObliczMiesiąc1.Click
        dblProcent = Convert.ToDouble(nmrProcent1.Value)
        frmKwartalnyProcentSkładek.ShowDialog()
        ' Disposing the default form instance makes the next access create a fresh dialog, so
        ' nothing from an earlier opening carries over.
        frmKwartalnyProcentSkładek.Dispose()
        ' Format rounds to two decimals, so 9.7654 becomes "9.77" in the current culture's
        ' notation before it is converted back to Decimal. If the value differs, ValueChanged
        ' fires and recalculates the quarter.
        nmrProcent1.Value = Format(dblProcent, "0.00")
    End Sub

    Private Sub btnObliczMiesiąc2_Click(sender As Object, e As EventArgs) Handles btnObliczMiesiąc2.Click
        dblProcent = Convert.ToDouble(nmrProcent2.Value)
        frmKwartalnyProcentSkładek.ShowDialog()
        frmKwartalnyProcentSkładek.Dispose()
        nmrProcent2.Value = Format(dblProcent, "0.00")
    End Sub

    Private Sub btnObliczMiesiąc3_Click(sender As Object, e As EventArgs) Handles btnObliczMiesiąc3.Click
        dblProcent = Convert.ToDouble(nmrProcent3.Value)
        frmKwartalnyProcentSkładek.ShowDialog()
        frmKwartalnyProcentSkładek.Dispose()
        nmrProcent3.Value = Format(dblProcent, "0.00")
    End Sub

    Private Sub btnObliczMiesiąc4_Click(sender As Object, e As EventArgs) Handles btnObliczMiesiąc4.Click
        dblProcent = Convert.ToDouble(nmrProcent4.Value)
        frmKwartalnyProcentSkładek.ShowDialog()
        frmKwartalnyProcentSkładek.Dispose()
        nmrProcent4.Value = Format(dblProcent, "0.00")
    End Sub

    ''' <summary>
    ''' Copies the four wage top-up amounts into the benefit boxes. Each assignment raises that
    ''' box's TextChanged, which for quarters 3 and 4 recalculates the quarter.
    ''' </summary>
    Private Sub btnPrzepisz_Click(sender As Object, e As EventArgs) Handles btnPrzepisz.Click
        txtZasiłekUzupełniane1.Text = txtWynagrodzenieUzupełniane1.Text
        txtZasiłekUzupełniane2.Text = txtWynagrodzenieUzupełniane2.Text
        txtZasiłekUzupełniane3.Text = txtWynagrodzenieUzupełniane3.Text
        txtZasiłekUzupełniane4.Text = txtWynagrodzenieUzupełniane4.Text
    End Sub

    ''' <summary>
    ''' Copies the accepted wage amounts into the accepted benefit boxes, with the same cascade as
    ''' above.
    ''' </summary>
    Private Sub btnPrzepisz2_Click(sender As Object, e As EventArgs) Handles btnPrzepisz2.Click
        txtZasiłekPrzyjmowane1.Text = txtWynagrodzeniePrzyjmowane1.Text
        txtZasiłekPrzyjmowane2.Text = txtWynagrodzeniePrzyjmowane2.Text
        txtZasiłekPrzyjmowane3.Text = txtWynagrodzeniePrzyjmowane3.Text
        txtZasiłekPrzyjmowane4.Text = txtWynagrodzeniePrzyjmowane4.Text
    End Sub

    ''' <summary>
    ''' Any of the four wage base labels changing recomputes the quarterly total. The value is kept
    ''' in a shared field as well as shown. Labels formatted with "n2" parse back because
    ''' Double.TryParse accepts group separators, and a label that does not parse adds 0.
    ''' </summary>
    Private Sub lblPodstawaWynagrodzenieX_TextChanged(sender As Object, e As EventArgs) Handles lblPodstawaWynagrodzenie4.TextChanged, lblPodstawaWynagrodzenie3.TextChanged, lblPodstawaWynagrodzenie2.TextChanged, lblPodstawaWynagrodzenie1.TextChanged

        Dim dblWynagrodzenie1 As Double
        Double.TryParse(lblPodstawaWynagrodzenie1.Text, dblWynagrodzenie1)
        Dim dblWynagrodzenie2 As Double
        Double.TryParse(lblPodstawaWynagrodzenie2.Text, dblWynagrodzenie2)
        Dim dblWynagrodzenie3 As Double
        Double.TryParse(lblPodstawaWynagrodzenie3.Text, dblWynagrodzenie3)
        Dim dblWynagrodzenie4 As Double
        Double.TryParse(lblPodstawaWynagrodzenie4.Text, dblWynagrodzenie4)
        dblPodstawaWynagrodzeńKwartalna = dblWynagrodzenie1 + dblWynagrodzenie2 + dblWynagrodzenie3 + dblWynagrodzenie4
        lblPodstawaWynagrodzeńKwartalna.Text = dblPodstawaWynagrodzeńKwartalna.ToString("n2")

    End Sub

    ''' <summary>
    ''' Does the same for the benefit bases. Example: 1500, 0, 800 and 0 give 2300.
    ''' </summary>
    Private Sub lblPodstawaZasiłekX_TextChanged(sender As Object, e As EventArgs) Handles lblPodstawaZasiłek4.TextChanged, lblPodstawaZasiłek3.TextChanged, lblPodstawaZasiłek2.TextChanged, lblPodstawaZasiłek1.TextChanged

        Dim dblZasiłek1 As Double
        Double.TryParse(lblPodstawaZasiłek1.Text, dblZasiłek1)
        Dim dblZasiłek2 As Double
        Double.TryParse(lblPodstawaZasiłek2.Text, dblZasiłek2)
        Dim dblZasiłek3 As Double
        Double.TryParse(lblPodstawaZasiłek3.Text, dblZasiłek3)
        Dim dblZasiłek4 As Double
        Double.TryParse(lblPodstawaZasiłek4.Text, dblZasiłek4)
        dblPodstawaZasiłkówKwartalna = dblZasiłek1 + dblZasiłek2 + dblZasiłek3 + dblZasiłek4
        lblPodstawaZasiłkówKwartalna.Text = dblPodstawaZasiłkówKwartalna.ToString("n2")

    End Sub

    ''' <summary>
    ''' Clicking empties the box. If it held text, TextChanged fires and its blank branch zeroes and
    ''' disables all four amount boxes of quarter 1 until a day count is typed.
    ''' </summary>
    Private Sub txtPrzepracował1_Click(sender As Object, e As EventArgs) Handles txtPrzepracował1.Click
        txtPrzepracował1.Text = ""
    End Sub

    Private Sub txtPrzepracował2_Click(sender As Object, e As EventArgs) Handles txtPrzepracował2.Click
        txtPrzepracował2.Text = ""
    End Sub

    Private Sub txtPrzepracował3_Click(sender As Object, e As EventArgs) Handles txtPrzepracował3.Click
        txtPrzepracował3.Text = ""
    End Sub

    Private Sub txtPrzepracował4_Click(sender As Object, e As EventArgs) Handles txtPrzepracował4.Click
        txtPrzepracował4.Text = ""
    End Sub

    ''' <summary>
    ''' A blank box is left blank. Otherwise the count is rewritten in normalised form, so "007"
    ''' becomes "7" and a non-number becomes "0". As a side effect, the shared intDniPrzepracowane
    ''' field is overwritten.
    ''' </summary>
    Private Sub txtPrzepracował1_Leave(sender As Object, e As EventArgs) Handles txtPrzepracował1.Leave
        If txtPrzepracował1.Text = "" Then
            Exit Sub
        End If
        Integer.TryParse(txtPrzepracował1.Text, intDniPrzepracowane)
        txtPrzepracował1.Text = intDniPrzepracowane.ToString("n0")
    End Sub
    Private Sub txtPrzepracował2_Leave(sender As Object, e As EventArgs) Handles txtPrzepracował2.Leave
        If txtPrzepracował2.Text = "" Then
            Exit Sub
        End If
        Integer.TryParse(txtPrzepracował2.Text, intDniPrzepracowane)
        txtPrzepracował2.Text = intDniPrzepracowane.ToString("n0")

    End Sub
    Private Sub txtPrzepracował3_Leave(sender As Object, e As EventArgs) Handles txtPrzepracował3.Leave
        If txtPrzepracował3.Text = "" Then
            Exit Sub
        End If
        Integer.TryParse(txtPrzepracował3.Text, intDniPrzepracowane)
        txtPrzepracował3.Text = intDniPrzepracowane.ToString("n0")

    End Sub
    Private Sub txtPrzepracował4_Leave(sender As Object, e As EventArgs) Handles txtPrzepracował4.Leave
        If txtPrzepracował4.Text = "" Then
            Exit Sub
        End If
        Integer.TryParse(txtPrzepracował4.Text, intDniPrzepracowane)
        txtPrzepracował4.Text = intDniPrzepracowane.ToString("n0")

    End Sub

    ''' <summary>
    ''' Runs when either the expected-days box or the worked-days box of quarter 1 changes. It
    ''' decides which amount boxes may be used and then recalculates both wage and benefit.
    ''' </summary>
    Private Sub txtPrzepracował1_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćKwartał1.TextChanged, txtPrzepracował1.TextChanged

        ' With no worked days, all four amount boxes are zeroed and locked. Each of those text
        ' writes fires that box's own change event.
        If txtPrzepracował1.Text = "" Then
            txtWynagrodzenieUzupełniane1.Text = "0,00"
            txtWynagrodzenieUzupełniane1.Enabled = False
            txtWynagrodzeniePrzyjmowane1.Text = "0,00"
            txtWynagrodzeniePrzyjmowane1.Enabled = False
            txtZasiłekUzupełniane1.Text = "0,00"
            txtZasiłekUzupełniane1.Enabled = False
            txtZasiłekPrzyjmowane1.Text = "0,00"
            txtZasiłekPrzyjmowane1.Enabled = False
        Else
            ' Text that is not a whole number is cleared and the method exits. The nested run started by the
            ' clearing has already zeroed the amounts and recalculated.
            If Integer.TryParse(txtPrzepracował1.Text, intDniPrzepracowane) = False Then
                txtPrzepracował1.Text = ""
                MsgBox("Błąd danych! Liczba dni musi być liczbą!")
                Exit Sub
            Else
                Integer.TryParse(txtPrzepracował1.Text, intDniPrzepracowane)
                ' An empty expected-days box leaves intDniPracy at 0, so any worked-day count
                ' above 0 is then rejected.
                Integer.TryParse(txtMiałPrzepracowaćKwartał1.Text, intDniPracy)
                ' Example: 62 expected and 70 worked gives a message naming 62 and clears the box.
                ' The nested run takes the blank branch, and this run still recalculates at the
                ' end.
                If intDniPrzepracowane < 0 Or intDniPrzepracowane > intDniPracy Then
                    MsgBox("Błąd danych! Liczba dni musi być nieujemną i nie większą od liczby dni pracy w kwartale czyli " & intDniPracy & "!")
                    txtPrzepracował1.Text = ""
                Else
                    Dim zasi1 As Integer
                    Dim zasi2 As Integer
                    Dim zasi3 As Integer
                    Dim zasi4 As Integer

                    ' The day counts come from the calculator form's labels. Any label that does
                    ' not parse counts as 0.
                    Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego70.Text, zasi1)
                    Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego80.Text, zasi2)
                    Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego100.Text, zasi3)
                    Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuOpiekuńczego.Text, zasi4)
                    ' The benefit boxes open only if at least one of the four benefit-day counts
                    ' is non-zero. Otherwise they are zeroed, and zeroing the base label also
                    ' updates the quarterly benefit total through its handler.
                    If zasi1 = 0 And zasi2 = 0 And zasi3 = 0 And zasi4 = 0 Then
                        txtZasiłekUzupełniane1.Enabled = False
                        txtZasiłekPrzyjmowane1.Enabled = False
                        txtZasiłekUzupełniane1.Text = "0,00"
                        txtZasiłekPrzyjmowane1.Text = "0,00"
                        lblPodstawaZasiłek1.Text = "0,00"
                    Else
                        txtZasiłekUzupełniane1.Enabled = True
                        txtZasiłekPrzyjmowane1.Enabled = True
                    End If

                    ' zasi1 and zasi2 are reused here for the two wage sick-day counts, and only
                    ' these two decide the wage boxes.
                    Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego80.Text, zasi1)
                    Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego100.Text, zasi2)
                    If zasi1 = 0 And zasi2 = 0 Then
                        txtWynagrodzenieUzupełniane1.Enabled = False
                        txtWynagrodzeniePrzyjmowane1.Enabled = False
                        txtWynagrodzenieUzupełniane1.Text = "0,00"
                        txtWynagrodzeniePrzyjmowane1.Text = "0,00"
                        lblPodstawaWynagrodzenie1.Text = "0,00"
                    Else
                        txtWynagrodzenieUzupełniane1.Enabled = True
                        txtWynagrodzeniePrzyjmowane1.Enabled = True
                    End If
                End If
            End If
        End If
        ' Reached from every path except the non-integer one. That path returns early because its
        ' nested run has already recalculated.
        WyliczWynagrodzenie1()
        WyliczZasiłek1()
    End Sub

    ''' <summary>
    ''' Only lblMiesięcy1 triggers this handler, but all four month labels are read again into the
    ''' shared counts so that the total stays current.
    ''' </summary>
    Private Sub txtlblMiesięcy1_TextChanged(sender As Object, e As EventArgs) Handles lblMiesięcy1.TextChanged

        Integer.TryParse(lblMiesięcy1.Text, intIlośćMiesięcy1)
        Integer.TryParse(lblMiesięcy2.Text, intIlośćMiesięcy2)
        Integer.TryParse(lblMiesięcy3.Text, intIlośćMiesięcy3)
        Integer.TryParse(lblMiesięcy4.Text, intIlośćMiesięcy4)
        ' Zero months closes the quarter: the worked-days box is cleared and disabled, and both
        ' recalculation buttons are turned off.
        If intIlośćMiesięcy1 = 0 Then
            txtPrzepracował1.Text = ""
            txtPrzepracował1.Enabled = False
            btnWynagrodzeniePrzelicz1.Enabled = False
            btnZasiłekPrzelicz1.Enabled = False
        Else
            ' One or two months enables the recalculation buttons and stores the first three
            ' characters of lblKwartał1 in strKwartał, or the whole text if it is shorter. Three
            ' or more months, or a negative count, turns the buttons off.
            If intIlośćMiesięcy1 < 3 And intIlośćMiesięcy1 > 0 Then
                btnWynagrodzeniePrzelicz1.Enabled = True
                btnZasiłekPrzelicz1.Enabled = True
                strKwartał = lblKwartał1.Text
                strKwartał = Mid(strKwartał, 1, 3)
            Else
                btnWynagrodzeniePrzelicz1.Enabled = False
                btnZasiłekPrzelicz1.Enabled = False
            End If
            ' If the box held text, clearing it raises TextChanged and zeroes the amounts, so a
            ' new month count requires the days to be entered again.
            txtPrzepracował1.Text = ""
            txtPrzepracował1.Enabled = True
        End If
        ' Example: months of 3, 2, 0 and 3 give 8, shown without decimals.
        intSumaMiesięcy = intIlośćMiesięcy1 + intIlośćMiesięcy2 + intIlośćMiesięcy3 + intIlośćMiesięcy4
        lblIlośćMiesięcyDoŚredniej.Text = intSumaMiesięcy.ToString("n0")
    End Sub
End Class
