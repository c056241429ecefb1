' Recalculates quarterly wage and benefit bases on the form. For each quarter, a TextChanged
' handler checks a pair of amount boxes (uzupełniane and przyjmowane) and loads them into
' form-level fields together with that quarter's day counts and percentage. It then scales the
' fields and shows their sum in the quarter's Podstawa label. All quarters share the fields
' dblWynagrodzenie…, dblZasiłek…, intDniPracy, intDniPrzepracowane and dblSkładkaUbezpieczenia, so
' WyliczWynagrodzenie1 to 4 and WyliczZasiłek1 reload every field before calling the scaling
' methods, which overwrite those fields in place. Resetting a box to "0,00" raises TextChanged
' again, so a row method can re-enter itself partway through a run, and afterwards the column
' totals are rebuilt from the raw text of all four boxes.
Partial Public Class frmSkładnikiKwartalne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When focus leaves the box, empty text becomes "0,00" and a parseable amount is rewritten in
    ''' "n2" form. Writing Text raises TextChanged when the text actually changes, so the quarter 2
    ''' benefit recalculation runs again on the tidied value. dblZasiłekUzupełniane serves only as
    ''' scratch here because the recalculation reads the box again.
    ''' </summary>
    Private Sub txtZasiłekUzupełniane2_Leave(sender As Object, e As EventArgs) Handles txtZasiłekUzupełniane2.Leave
        If txtZasiłekUzupełniane2.Text = "" Then
            txtZasiłekUzupełniane2.Text = "0,00"
        Else
            ' Unparseable text shows a message and leaves the box as it was.
            If Not Double.TryParse(txtZasiłekUzupełniane2.Text, dblZasiłekUzupełniane) Then MessageBox.Show("Nieprawidłowa kwota: " & txtZasiłekUzupełniane2.Text) : Exit Sub
            ' "n2" rounds to two decimals and inserts the culture's group separators, so
            ' "1500,456" comes back as 1500,46 with a separator in the thousands. Double.TryParse
            ' accepts thousands separators by default, so the rewritten text still parses.
            txtZasiłekUzupełniane2.Text = dblZasiłekUzupełniane.ToString("n2")
        End If
    End Sub

    ''' <summary>
    ''' Same normalisation for the quarter 3 uzupełniane benefit box, sharing the
    ''' dblZasiłekUzupełniane scratch field.
    ''' </summary>
    Private Sub txtZasiłekUzupełniane3_Leave(sender As Object, e As EventArgs) Handles txtZasiłekUzupełniane3.Leave
        If txtZasiłekUzupełniane3.Text = "" Then
            txtZasiłekUzupełniane3.Text = "0,00"
        Else
            If Not Double.TryParse(txtZasiłekUzupełniane3.Text, dblZasiłekUzupełniane) Then MessageBox.Show("Nieprawidłowa kwota: " & txtZasiłekUzupełniane3.Text) : Exit Sub
            txtZasiłekUzupełniane3.Text = dblZasiłekUzupełniane.ToString("n2")
        End If
    End Sub

    ''' <summary>
    ''' Same normalisation for the quarter 4 uzupełniane benefit box.
    ''' </summary>
    Private Sub txtZasiłekUzupełniane4_Leave(sender As Object, e As EventArgs) Handles txtZasiłekUzupełniane4.Leave
        If txtZasiłekUzupełniane4.Text = "" Then
            txtZasiłekUzupełniane4.Text = "0,00"
        Else
            If Not Double.TryParse(txtZasiłekUzupełniane4.Text, dblZasiłekUzupełniane) Then MessageBox.Show("Nieprawidłowa kwota: " & txtZasiłekUzupełniane4.Text) : Exit Sub
            txtZasiłekUzupełniane4.Text = dblZasiłekUzupełniane.ToString("n2")
        End If
    End Sub

    ''' <summary>
    ''' Przyjmowane counterpart for quarter 1, where the rewrite fires the handler that calls
    ''' WyliczZasiłek1. That method reparses the box, so whatever this handler leaves in
    ''' dblZasiłekPrzyjmowane is overwritten.
    ''' </summary>
    Private Sub txtZasiłekPrzyjmowane1_Leave(sender As Object, e As EventArgs) Handles txtZasiłekPrzyjmowane1.Leave
        If txtZasiłekPrzyjmowane1.Text = "" Then
            txtZasiłekPrzyjmowane1.Text = "0,00"
        Else
            If Not Double.TryParse(txtZasiłekPrzyjmowane1.Text, dblZasiłekPrzyjmowane) Then MessageBox.Show("Nieprawidłowa kwota: " & txtZasiłekPrzyjmowane1.Text) : Exit Sub
            txtZasiłekPrzyjmowane1.Text = dblZasiłekPrzyjmowane.ToString("n2")
        End If
    End Sub

    ''' <summary>
    ''' Same normalisation for the quarter 2 przyjmowane benefit box.
    ''' </summary>
    Private Sub txtZasiłekPrzyjmowane2_Leave(sender As Object, e As EventArgs) Handles txtZasiłekPrzyjmowane2.Leave
        If txtZasiłekPrzyjmowane2.Text = "" Then
            txtZasiłekPrzyjmowane2.Text = "0,00"
        Else
            If Not Double.TryParse(txtZasiłekPrzyjmowane2.Text, dblZasiłekPrzyjmowane) Then MessageBox.Show("Nieprawidłowa kwota: " & txtZasiłekPrzyjmowane2.Text) : Exit Sub
            txtZasiłekPrzyjmowane2.Text = dblZasiłekPrzyjmowane.ToString("n2")
        End If
    End Sub

    ''' <summary>
    ''' Same normalisation for the quarter 3 przyjmowane benefit box.
    ''' </summary>
    Private Sub txtZasiłekPrzyjmowane3_Leave(sender As Object, e As EventArgs) Handles txtZasiłekPrzyjmowane3.Leave
        If txtZasiłekPrzyjmowane3.Text = "" Then
            txtZasiłekPrzyjmowane3.Text = "0,00"
        Else
            If Not Double.TryParse(txtZasiłekPrzyjmowane3.Text, dblZasiłekPrzyjmowane) Then MessageBox.Show("Nieprawidłowa kwota: " & txtZasiłekPrzyjmowane3.Text) : Exit Sub
            txtZasiłekPrzyjmowane3.Text = dblZasiłekPrzyjmowane.ToString("n2")
        End If
    End Sub

    ''' <summary>
    ''' Same normalisation for the quarter 4 przyjmowane benefit box.
    ''' </summary>
    Private Sub txtZasiłekPrzyjmowane4_Leave(sender As Object, e As EventArgs) Handles txtZasiłekPrzyjmowane4.Leave
        If txtZasiłekPrzyjmowane4.Text = "" Then
            txtZasiłekPrzyjmowane4.Text = "0,00"
        Else
            If Not Double.TryParse(txtZasiłekPrzyjmowane4.Text, dblZasiłekPrzyjmowane) Then MessageBox.Show("Nieprawidłowa kwota: " & txtZasiłekPrzyjmowane4.Text) : Exit Sub
            txtZasiłekPrzyjmowane4.Text = dblZasiłekPrzyjmowane.ToString("n2")
        End If
    End Sub

    ''' <summary>
    ''' Scales dblWynagrodzenieUzupełniane in place, with no arguments and no return value. Callers
    ''' must load the amount, both day counts and the percentage into the shared fields first.
    ''' Example: 3000 with 30 days worked and 60 expected gives 3000 / 30 × 60 = 6000, and a 10
    ''' percent rate leaves 6000 − 600 = 5400. Calling it twice without reloading compounds the
    ''' scaling.
    ''' </summary>
    Public Function WyliczWynagrodzenieUzupełniane()
        If intDniPrzepracowane > 0 Then
            ' Each step converts the Double result to text and parses it back into the same field.
            ' A failed parse leaves the field at 0.
            Double.TryParse((dblWynagrodzenieUzupełniane / intDniPrzepracowane), dblWynagrodzenieUzupełniane)
            Double.TryParse((dblWynagrodzenieUzupełniane * intDniPracy), dblWynagrodzenieUzupełniane)
            ' Subtracts the percentage of the already scaled amount, not of the original entry.
            Double.TryParse((dblWynagrodzenieUzupełniane - (dblWynagrodzenieUzupełniane / 100 * dblSkładkaUbezpieczenia)), dblWynagrodzenieUzupełniane)
        Else
            ' With no days worked there is no daily rate to scale, so the part contributes 0 and
            ' no division by zero occurs.
            dblWynagrodzenieUzupełniane = 0
        End If
    End Function

    ''' <summary>
    ''' The przyjmowane amount only loses the percentage and gets no day scaling, for example 2000
    ''' at 10 percent becomes 1800. The deduction repeats on every call, so it must run once per
    ''' reload.
    ''' </summary>
    Public Function WyliczWynagrodzeniePrzyjmowane()
        Double.TryParse((dblWynagrodzeniePrzyjmowane - (dblWynagrodzeniePrzyjmowane / 100 * dblSkładkaUbezpieczenia)), dblWynagrodzeniePrzyjmowane)
    End Function

    ''' <summary>
    ''' One handler serves both quarter 1 wage boxes, so every keystroke in either box recomputes
    ''' the whole row and both column totals.
    ''' </summary>
    Private Sub txtWynagrodzenieUzupełniane1_TextChanged(sender As Object, e As EventArgs) Handles txtWynagrodzeniePrzyjmowane1.TextChanged, txtWynagrodzenieUzupełniane1.TextChanged
        WyliczWynagrodzenie1()
    End Sub

    ''' <summary>
    ''' Validates both quarter 1 wage boxes, reloads every shared field from quarter 1 controls,
    ''' scales the two parts and shows their sum. It then refreshes the column totals.
    ''' </summary>
    Public Function WyliczWynagrodzenie1()
        Dim Podstawa As Double
        ' Empty text counts as zero. Non-numeric text triggers a message and a reset to "0,00",
        ' and that reset raises TextChanged, re-entering this method before the code below runs.
        If txtWynagrodzenieUzupełniane1.Text = "" Then
            dblWynagrodzenieUzupełniane = 0
        ElseIf Not IsNumeric(txtWynagrodzenieUzupełniane1.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
            txtWynagrodzenieUzupełniane1.Text = "0,00"
            dblWynagrodzenieUzupełniane = 0
        End If
        If txtWynagrodzenieUzupełniane1.Text = "" Then
            dblWynagrodzenieUzupełniane = 0
        Else
            Double.TryParse(txtWynagrodzenieUzupełniane1.Text, dblWynagrodzenieUzupełniane)
        End If
        ' Accepted range is 0 to 99999.99 inclusive, so 0 passes and 100000 is rejected and reset.
        If dblWynagrodzenieUzupełniane < 0 Or dblWynagrodzenieUzupełniane > 99999.99 Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być większe od 0 a mniejsze od 100.000 zł!", MsgBoxStyle.OkOnly)
            txtWynagrodzenieUzupełniane1.Text = "0,00"
            dblWynagrodzenieUzupełniane = 0
        End If

        ' The przyjmowane box goes through the same empty, non-numeric and range checks, and its
        ' reset also re-enters the method.
        If txtWynagrodzeniePrzyjmowane1.Text = "" Then
            dblWynagrodzeniePrzyjmowane = 0
        ElseIf Not IsNumeric(txtWynagrodzeniePrzyjmowane1.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
            txtWynagrodzeniePrzyjmowane1.Text = "0,00"
            dblWynagrodzeniePrzyjmowane = 0
        End If
        If txtWynagrodzeniePrzyjmowane1.Text = "" Then
            dblWynagrodzeniePrzyjmowane = 0
        Else
            Double.TryParse(txtWynagrodzeniePrzyjmowane1.Text, dblWynagrodzeniePrzyjmowane)
        End If
        If dblWynagrodzeniePrzyjmowane < 0 Or dblWynagrodzeniePrzyjmowane > 99999.99 Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być większe od 0 a mniejsze od 100.000 zł!", MsgBoxStyle.OkOnly)
            txtWynagrodzeniePrzyjmowane1.Text = "0,00"
            dblWynagrodzeniePrzyjmowane = 0
        End If

        ' Day counts and percentage come from the quarter 1 controls. Unparseable or empty text
        ' gives 0, and zero days worked makes the uzupełniane part 0.
        Integer.TryParse(txtMiałPrzepracowaćKwartał1.Text, intDniPracy)
        Integer.TryParse(txtPrzepracował1.Text, intDniPrzepracowane)
        ' nmrProcent1.Value is a Decimal that is implicitly turned into text before being parsed
        ' into the Double field.
        Double.TryParse(nmrProcent1.Value, dblSkładkaUbezpieczenia)
        ' A reset of a box above re-enters this method, which rescales the shared field, so it is
        ' read again from the box here.
        Double.TryParse(txtWynagrodzenieUzupełniane1.Text, dblWynagrodzenieUzupełniane)
        ' The order matters: all fields must be loaded before these calls because each call
        ' rewrites its field in place.
        WyliczWynagrodzenieUzupełniane()
        WyliczWynagrodzeniePrzyjmowane()
        ' With the example figures, 5400 + 1800 = 7200, shown as 7200,00 with the culture's group
        ' separator.
        Podstawa = dblWynagrodzeniePrzyjmowane + dblWynagrodzenieUzupełniane
        lblPodstawaWynagrodzenie1.Text = Podstawa.ToString("n2")
        ' Both totals read the raw text of the boxes, so the column sums show entered amounts
        ' while the Podstawa labels show scaled ones.
        SumaWynagrodzeńUzupełnianych()
        SumaWynagrodzeńPrzyjmowanych()
    End Function

    ''' <summary>
    ''' Shared handler for both quarter 2 wage boxes.
    ''' </summary>
    Private Sub txtWynagrodzenieUzupełniane2_TextChanged(sender As Object, e As EventArgs) Handles txtWynagrodzeniePrzyjmowane2.TextChanged, txtWynagrodzenieUzupełniane2.TextChanged
        WyliczWynagrodzenie2()
    End Sub

    ''' <summary>
    ''' Same steps as WyliczWynagrodzenie1, applied to quarter 2 boxes, quarter 2 controls and
    ''' lblPodstawaWynagrodzenie2.
    ''' </summary>
    Public Function WyliczWynagrodzenie2()
        Dim Podstawa As Double
        If txtWynagrodzenieUzupełniane2.Text = "" Then
            dblWynagrodzenieUzupełniane = 0
        ElseIf Not IsNumeric(txtWynagrodzenieUzupełniane2.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
            txtWynagrodzenieUzupełniane2.Text = "0,00"
            dblWynagrodzenieUzupełniane = 0
        End If
        If txtWynagrodzenieUzupełniane2.Text = "" Then
            dblWynagrodzenieUzupełniane = 0
        Else
            Double.TryParse(txtWynagrodzenieUzupełniane2.Text, dblWynagrodzenieUzupełniane)
        End If
        If dblWynagrodzenieUzupełniane < 0 Or dblWynagrodzenieUzupełniane > 99999.99 Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być większe od 0 a mniejsze od 100.000 zł!", MsgBoxStyle.OkOnly)
            txtWynagrodzenieUzupełniane2.Text = "0,00"
            dblWynagrodzenieUzupełniane = 0
        End If

        If txtWynagrodzeniePrzyjmowane2.Text = "" Then
            dblWynagrodzeniePrzyjmowane = 0
        ElseIf Not IsNumeric(txtWynagrodzeniePrzyjmowane2.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
            txtWynagrodzeniePrzyjmowane2.Text = "0,00"
            dblWynagrodzeniePrzyjmowane = 0
        End If
        If txtWynagrodzeniePrzyjmowane2.Text = "" Then
            dblWynagrodzeniePrzyjmowane = 0
        Else
            Double.TryParse(txtWynagrodzeniePrzyjmowane2.Text, dblWynagrodzeniePrzyjmowane)
        End If
        If dblWynagrodzeniePrzyjmowane < 0 Or dblWynagrodzeniePrzyjmowane > 99999.99 Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być większe od 0 a mniejsze od 100.000 zł!", MsgBoxStyle.OkOnly)
            txtWynagrodzeniePrzyjmowane2.Text = "0,00"
            dblWynagrodzeniePrzyjmowane = 0
        End If

        ' Loading the quarter 2 days and percentage overwrites whatever the last recalculated
        ' quarter left in the shared fields.
        Integer.TryParse(txtMiałPrzepracowaćKwartał2.Text, intDniPracy)
        Integer.TryParse(txtPrzepracował2.Text, intDniPrzepracowane)
        Double.TryParse(nmrProcent2.Value, dblSkładkaUbezpieczenia)
        Double.TryParse(txtWynagrodzenieUzupełniane2.Text, dblWynagrodzenieUzupełniane)
        WyliczWynagrodzenieUzupełniane()
        WyliczWynagrodzeniePrzyjmowane()
        Podstawa = dblWynagrodzeniePrzyjmowane + dblWynagrodzenieUzupełniane
        lblPodstawaWynagrodzenie2.Text = Podstawa.ToString("n2")
        SumaWynagrodzeńUzupełnianych()
        SumaWynagrodzeńPrzyjmowanych()
    End Function

    ''' <summary>
    ''' Shared handler for both quarter 3 wage boxes.
    ''' </summary>
    Private Sub txtWynagrodzenieUzupełniane3_TextChanged(sender As Object, e As EventArgs) Handles txtWynagrodzeniePrzyjmowane3.TextChanged, txtWynagrodzenieUzupełniane3.TextChanged
        WyliczWynagrodzenie3()
    End Sub

    ''' <summary>
    ''' Same steps as WyliczWynagrodzenie1, applied to quarter 3 controls and
    ''' lblPodstawaWynagrodzenie3.
    ''' </summary>
    Public Function WyliczWynagrodzenie3()
        Dim Podstawa As Double
        If txtWynagrodzenieUzupełniane3.Text = "" Then
            dblWynagrodzenieUzupełniane = 0
        ElseIf Not IsNumeric(txtWynagrodzenieUzupełniane3.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
            txtWynagrodzenieUzupełniane3.Text = "0,00"
            dblWynagrodzenieUzupełniane = 0
        End If
        If txtWynagrodzenieUzupełniane3.Text = "" Then
            dblWynagrodzenieUzupełniane = 0
        Else
            Double.TryParse(txtWynagrodzenieUzupełniane3.Text, dblWynagrodzenieUzupełniane)
        End If
        If dblWynagrodzenieUzupełniane < 0 Or dblWynagrodzenieUzupełniane > 99999.99 Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być większe od 0 a mniejsze od 100.000 zł!", MsgBoxStyle.OkOnly)
            txtWynagrodzenieUzupełniane3.Text = "0,00"
            dblWynagrodzenieUzupełniane = 0
        End If

        If txtWynagrodzeniePrzyjmowane3.Text = "" Then
            dblWynagrodzeniePrzyjmowane = 0
        ElseIf Not IsNumeric(txtWynagrodzeniePrzyjmowane3.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
            txtWynagrodzeniePrzyjmowane3.Text = "0,00"
            dblWynagrodzeniePrzyjmowane = 0
        End If
        If txtWynagrodzeniePrzyjmowane3.Text = "" Then
            dblWynagrodzeniePrzyjmowane = 0
        Else
            Double.TryParse(txtWynagrodzeniePrzyjmowane3.Text, dblWynagrodzeniePrzyjmowane)
        End If
        If dblWynagrodzeniePrzyjmowane < 0 Or dblWynagrodzeniePrzyjmowane > 99999.99 Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być większe od 0 a mniejsze od 100.000 zł!", MsgBoxStyle.OkOnly)
            txtWynagrodzeniePrzyjmowane3.Text = "0,00"
            dblWynagrodzeniePrzyjmowane = 0
        End If

        ' Quarter 3 day counts and percentage replace the shared values before scaling.
        Integer.TryParse(txtMiałPrzepracowaćKwartał3.Text, intDniPracy)
        Integer.TryParse(txtPrzepracował3.Text, intDniPrzepracowane)
        Double.TryParse(nmrProcent3.Value, dblSkładkaUbezpieczenia)
        Double.TryParse(txtWynagrodzenieUzupełniane3.Text, dblWynagrodzenieUzupełniane)
        WyliczWynagrodzenieUzupełniane()
        WyliczWynagrodzeniePrzyjmowane()
        Podstawa = dblWynagrodzeniePrzyjmowane + dblWynagrodzenieUzupełniane
        lblPodstawaWynagrodzenie3.Text = Podstawa.ToString("n2")
        SumaWynagrodzeńUzupełnianych()
        SumaWynagrodzeńPrzyjmowanych()
    End Function

    ''' <summary>
    ''' Shared handler for both quarter 4 wage boxes.
    ''' </summary>
    Private Sub txtWynagrodzenieUzupełniane4_TextChanged(sender As Object, e As EventArgs) Handles txtWynagrodzeniePrzyjmowane4.TextChanged, txtWynagrodzenieUzupełniane4.TextChanged
        WyliczWynagrodzenie4()
    End Sub

    ''' <summary>
    ''' Same steps as WyliczWynagrodzenie1, applied to quarter 4 controls and
    ''' lblPodstawaWynagrodzenie4.
    ''' </summary>
    Public Function WyliczWynagrodzenie4()
        Dim Podstawa As Double
        If txtWynagrodzenieUzupełniane4.Text = "" Then
            dblWynagrodzenieUzupełniane = 0
        ElseIf Not IsNumeric(txtWynagrodzenieUzupełniane4.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
            txtWynagrodzenieUzupełniane4.Text = "0,00"
            dblWynagrodzenieUzupełniane = 0
        End If
        If txtWynagrodzenieUzupełniane4.Text = "" Then
            dblWynagrodzenieUzupełniane = 0
        Else
            Double.TryParse(txtWynagrodzenieUzupełniane4.Text, dblWynagrodzenieUzupełniane)
        End If
        If dblWynagrodzenieUzupełniane < 0 Or dblWynagrodzenieUzupełniane > 99999.99 Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być większe od 0 a mniejsze od 100.000 zł!", MsgBoxStyle.OkOnly)
            txtWynagrodzenieUzupełniane4.Text = "0,00"
            dblWynagrodzenieUzupełniane = 0
        End If

        If txtWynagrodzeniePrzyjmowane4.Text = "" Then
            dblWynagrodzeniePrzyjmowane = 0
        ElseIf Not IsNumeric(txtWynagrodzeniePrzyjmowane4.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
            txtWynagrodzeniePrzyjmowane4.Text = "0,00"
            dblWynagrodzeniePrzyjmowane = 0
        End If
        If txtWynagrodzeniePrzyjmowane4.Text = "" Then
            dblWynagrodzeniePrzyjmowane = 0
        Else
            Double.TryParse(txtWynagrodzeniePrzyjmowane4.Text, dblWynagrodzeniePrzyjmowane)
        End If
        If dblWynagrodzeniePrzyjmowane < 0 Or dblWynagrodzeniePrzyjmowane > 99999.99 Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być większe od 0 a mniejsze od 100.000 zł!", MsgBoxStyle.OkOnly)
            txtWynagrodzeniePrzyjmowane4.Text = "0,00"
            dblWynagrodzeniePrzyjmowane = 0
        End If

        ' Quarter 4 day counts and percentage replace the shared values before scaling.
        Integer.TryParse(txtMiałPrzepracowaćKwartał4.Text, intDniPracy)
        Integer.TryParse(txtPrzepracował4.Text, intDniPrzepracowane)
        Double.TryParse(nmrProcent4.Value, dblSkładkaUbezpieczenia)
        Double.TryParse(txtWynagrodzenieUzupełniane4.Text, dblWynagrodzenieUzupełniane)
        WyliczWynagrodzenieUzupełniane()
        WyliczWynagrodzeniePrzyjmowane()
        Podstawa = dblWynagrodzeniePrzyjmowane + dblWynagrodzenieUzupełniane
        lblPodstawaWynagrodzenie4.Text = Podstawa.ToString("n2")
        SumaWynagrodzeńUzupełnianych()
        SumaWynagrodzeńPrzyjmowanych()
    End Function

    ''' <summary>
    ''' Adds the four uzupełniane wage boxes as typed, and empty or unparseable text counts as 0.
    ''' For example, 1000, empty, "abc" and 500 give 1500,00. The txt-prefixed locals are Doubles,
    ''' not text boxes.
    ''' </summary>
    Public Function SumaWynagrodzeńUzupełnianych()
        Dim Suma, txtWynagrodzenieUzupełnianegoKW1, txtWynagrodzenieUzupełnianegoKW2, txtWynagrodzenieUzupełnianegoKW3, txtWynagrodzenieUzupełnianegoKW4 As Double
        'get Wyn. Up. from KW1-4 txtBox
        Double.TryParse(txtWynagrodzenieUzupełniane1.Text, txtWynagrodzenieUzupełnianegoKW1)
        Double.TryParse(txtWynagrodzenieUzupełniane2.Text, txtWynagrodzenieUzupełnianegoKW2)
        Double.TryParse(txtWynagrodzenieUzupełniane3.Text, txtWynagrodzenieUzupełnianegoKW3)
        Double.TryParse(txtWynagrodzenieUzupełniane4.Text, txtWynagrodzenieUzupełnianegoKW4)
        'add them
        Suma = txtWynagrodzenieUzupełnianegoKW1 + txtWynagrodzenieUzupełnianegoKW2 + txtWynagrodzenieUzupełnianegoKW3 + txtWynagrodzenieUzupełnianegoKW4
        'show them in lblSumaWynagrodzenieUzupełniane
        lblSumaWynagrodzenieUzupełniane.Text = Suma.ToString("n2")
    End Function

    ''' <summary>
    ''' Adds the four przyjmowane wage boxes in the same way, with empty or unparseable entries
    ''' counting as 0.
    ''' </summary>
    Public Function SumaWynagrodzeńPrzyjmowanych()
        Dim Suma, txtWynagrodzeniaPrzyjmowanegoKW1, txtWynagrodzeniaPrzyjmowanegoKW2, txtWynagrodzeniaPrzyjmowanegoKW3, txtWynagrodzeniaPrzyjmowanegoKW4 As Double
        'get Wyn. Prz. from KW1-4 txtBox
        Double.TryParse(txtWynagrodzeniePrzyjmowane1.Text, txtWynagrodzeniaPrzyjmowanegoKW1)
        Double.TryParse(txtWynagrodzeniePrzyjmowane2.Text, txtWynagrodzeniaPrzyjmowanegoKW2)
        Double.TryParse(txtWynagrodzeniePrzyjmowane3.Text, txtWynagrodzeniaPrzyjmowanegoKW3)
        Double.TryParse(txtWynagrodzeniePrzyjmowane4.Text, txtWynagrodzeniaPrzyjmowanegoKW4)

        ' The total ignores the percentage deduction applied to the Podstawa labels.
        Suma = txtWynagrodzeniaPrzyjmowanegoKW1 + txtWynagrodzeniaPrzyjmowanegoKW2 + txtWynagrodzeniaPrzyjmowanegoKW3 + txtWynagrodzeniaPrzyjmowanegoKW4
        lblSumaWynagrodzeniePrzyjmowane.Text = Suma.ToString("n2")
    End Function

    'ZASIŁEK
    Public Function WyliczZasiłekUzupełniane()
        ' Same in-place scaling as the wage version, applied to dblZasiłekUzupełniane: divide by
        ' days worked, multiply by expected days, then subtract the percentage. With zero days
        ' worked the result is 0.
        If intDniPrzepracowane > 0 Then
            Double.TryParse((dblZasiłekUzupełniane / intDniPrzepracowane), dblZasiłekUzupełniane)
            Double.TryParse((dblZasiłekUzupełniane * intDniPracy), dblZasiłekUzupełniane)
            Double.TryParse((dblZasiłekUzupełniane - (dblZasiłekUzupełniane / 100 * dblSkładkaUbezpieczenia)), dblZasiłekUzupełniane)
        Else
            dblZasiłekUzupełniane = 0
        End If
    End Function

    ''' <summary>
    ''' Deducts the percentage once from dblZasiłekPrzyjmowane, with no day scaling, so repeated
    ''' calls compound.
    ''' </summary>
    Public Function WyliczZasiłekPrzyjmowane()
        Double.TryParse((dblZasiłekPrzyjmowane - (dblZasiłekPrzyjmowane / 100 * dblSkładkaUbezpieczenia)), dblZasiłekPrzyjmowane)
    End Function

    ''' <summary>
    ''' Shared handler for both quarter 1 benefit boxes, also reached when the przyjmowane Leave
    ''' handler rewrites its text.
    ''' </summary>
    Private Sub txtZasiłekUzupełniane1_TextChanged(sender As Object, e As EventArgs) Handles txtZasiłekPrzyjmowane1.TextChanged, txtZasiłekUzupełniane1.TextChanged
        WyliczZasiłek1()
    End Sub

    ''' <summary>
    ''' Benefit counterpart of WyliczWynagrodzenie1, writing lblPodstawaZasiłek1. It reuses the wage
    ''' wording in its messages.
    ''' </summary>
    Public Function WyliczZasiłek1()
        Dim Podstawa As Double
        ' Empty text counts as zero, and non-numeric text is reset to "0,00", which re-enters this
        ' method through TextChanged.
        If txtZasiłekUzupełniane1.Text = "" Then
            dblZasiłekUzupełniane = 0
        ElseIf Not IsNumeric(txtZasiłekUzupełniane1.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
            txtZasiłekUzupełniane1.Text = "0,00"
            dblZasiłekUzupełniane = 0
        End If
        If txtZasiłekUzupełniane1.Text = "" Then
            dblZasiłekUzupełniane = 0
        Else
            Double.TryParse(txtZasiłekUzupełniane1.Text, dblZasiłekUzupełniane)
        End If
        ' The benefit amount obeys the same 0 to 99999.99 inclusive range as wages.
        If dblZasiłekUzupełniane < 0 Or dblZasiłekUzupełniane > 99999.99 Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być większe od 0 a mniejsze od 100.000 zł!", MsgBoxStyle.OkOnly)
            txtZasiłekUzupełniane1.Text = "0,00"
            dblZasiłekUzupełniane = 0
        End If

        If txtZasiłekPrzyjmowane1.Text = "" Then
            dblZasiłekPrzyjmowane = 0
        ElseIf Not IsNumeric(txtZasiłekPrzyjmowane1.Text) Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być liczbą większą lub równą 0!", MsgBoxStyle.OkOnly)
            txtZasiłekPrzyjmowane1.Text = "0,00"
            dblZasiłekPrzyjmowane = 0
        End If
        If txtZasiłekPrzyjmowane1.Text = "" Then
            dblZasiłekPrzyjmowane = 0
        Else
            Double.TryParse(txtZasiłekPrzyjmowane1.Text, dblZasiłekPrzyjmowane)
        End If
        If dblZasiłekPrzyjmowane < 0 Or dblZasiłekPrzyjmowane > 99999.99 Then
            MsgBox("Wprowadzona wartość jest błędna! Wynagrodzenie musi być większe od 0 a mniejsze od 100.000 zł!", MsgBoxStyle.OkOnly)
            txtZasiłekPrzyjmowane1.Text = "0,00"
            dblZasiłekPrzyjmowane = 0
        End If

        ' Day counts and percentage come from the same quarter 1 controls as the wage row, so one
        ' set of inputs scales both rows.
        Integer.TryParse(txtMiałPrzepracowaćKwartał1.Text, intDniPracy)
        Integer.TryParse(txtPrzepracował1.Text, intDniPrzepracowane)
        Double.TryParse(nmrProcent1.Value, dblSkładkaUbezpieczenia)
        ' A reset of a box above re-enters this method, which rescales the shared field, so it is
        ' read again from the box here.
        Double.TryParse(txtZasiłekUzupełniane1.Text, dblZasiłekUzupełniane)
        WyliczZasiłekUzupełniane()
        WyliczZasiłekPrzyjmowane()
        ' Sum of the scaled benefit parts for quarter 1.
        Podstawa = dblZasiłekPrzyjmowane + dblZasiłekUzupełniane
        lblPodstawaZasiłek1.Text = Podstawa.ToString("n2")
        ' Column totals for the benefit boxes are rebuilt after every recalculation of this row.
        SumaZasiłkówUzupełnianych()
        SumaZasiłkówPrzyjmowanych()
    End Function

    ''' <summary>
    ''' Shared handler for both quarter 2 benefit boxes. The quarter 2 Leave handlers reach it too
    ''' when they rewrite a box's text.
    ''' </summary>
    Private Sub txtZasiłekUzupełniane2_TextChanged(sender As Object, e As EventArgs) Handles txtZasiłekPrzyjmowane2.TextChanged, txtZasiłekUzupełniane2.TextChanged
        WyliczZasiłek2()
    End Sub

End Class
