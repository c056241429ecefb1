' Validates the fixed monthly salary typed for months 8 to 12. For each of those months it then
' recomputes a base shown in a label: the gross amount reduced by the percentage set in that
' month's percent control. Each of these months has a TextChanged handler and a Function with the
' same body, so the recalculation runs on every edit and can also be run directly. Both call
' SumaStałe before computing, and both overwrite the shared fields dblWynagrodzenieBrutto and
' dblProcent, so those fields hold the values of the last month processed. Click handlers empty
' all twelve salary boxes, and Leave handlers for months 1 to 11 restore "0,00" in an empty box
' and rewrite the entry with two decimals.
Imports System.Data.OleDb
Partial Public Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change to the month-8 salary text, including changes made by code. When it
    ''' resets the text to "0" or "0,00", the event fires again inside this call; that nested pass
    ''' finds a valid value and recomputes before this one continues.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc8_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc8.TextChanged
        '**************************************************************************************
        '****SPRAWDZANIE POPRAWNOŚCI WPISANEJ DO KONTROLKI WARTOŚCI (TYLKO LICZBY) - POCZĄTEK****
        '**************************************************************************************
        If txtStałeWynagrodzenieMiesiąc8.Text = "" Then
        Else
            ' OrElse matters here: CDbl is only reached once IsNumeric has accepted the text, so
            ' input such as "abc" shows the message instead of throwing. A value such as "-5"
            ' passes IsNumeric but fails the sign test, while 0 passes both.
            If IsNumeric(txtStałeWynagrodzenieMiesiąc8.Text) = False OrElse CDbl(txtStałeWynagrodzenieMiesiąc8.Text) < 0 Then
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
                ' After this reset the box holds a value that passes every check, so the rest of
                ' the method works with a gross of 0.
                txtStałeWynagrodzenieMiesiąc8.Text = "0"
            Else
                ' The upper bound is checked here. 99999.99 itself is accepted, while
                ' 99999.991 and 100000 are rejected. The comparison is made on the Double that
                ' CDbl reads with the current culture.
                If CDbl(txtStałeWynagrodzenieMiesiąc8.Text) > 99999.99 Then
                    MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
                    txtStałeWynagrodzenieMiesiąc8.Text = "0,00"
                End If
            End If
        End If

        ' Fills the month-8 allowance box with "0" only when it is empty, so it holds a value
        ' before SumaStałe runs; any value already there is left alone.
        If txtStałeZasiłekMiesiąc8.Text = "" Then
            txtStałeZasiłekMiesiąc8.Text = "0"
        End If

        '*********************************************************************************
        '****SPRAWDZANIE POPRAWNOŚCI WPISANEJ DO KONTROLKI WARTOŚCI (TYLKO LICZBY) - KONIEC****
        '*********************************************************************************

        Call SumaStałe() 'Uruchomienie procedury od wartości 

        ' After validation the text is either empty or a number from 0 to 99999.99, so the empty
        ' box is the only case that needs a default, and it counts as a gross of 0.
        If txtStałeWynagrodzenieMiesiąc8.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeWynagrodzenieMiesiąc8.Text)
        End If

        ' The percent control's value is converted to Double so it can be combined with the Double
        ' gross amount.
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc8.Value)

        ' Base = gross - (gross / 100) * percent. Example: gross 5000 with percent 13.71 gives
        ' 5000 - 50 * 13.71 = 4314.5, shown as 4314.50 with the current culture's decimal
        ' separator.
        lblPodstawaStałeWynagrodzenieMiesiąc8.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")

    End Sub
    ''' <summary>
    ''' Performs the same validation, SumaStałe call and base calculation as the month-8 TextChanged
    ''' handler, but without waiting for an edit event. It has no Return statement, so callers rely
    ''' only on its side effects on the controls and shared fields.
    ''' </summary>
    Function WynagrodzenieMiesiąc8()
        '**************************************************************************************
        '****SPRAWDZANIE POPRAWNOŚCI WPISANEJ DO KONTROLKI WARTOŚCI (TYLKO LICZBY) - POCZĄTEK****
        '**************************************************************************************
        If txtStałeWynagrodzenieMiesiąc8.Text = "" Then
        Else
            ' Same guard as in the handler. Replacing the text with "0" raises TextChanged, so the
            ' handler's own recalculation also runs before this function continues.
            If IsNumeric(txtStałeWynagrodzenieMiesiąc8.Text) = False OrElse CDbl(txtStałeWynagrodzenieMiesiąc8.Text) < 0 Then
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
                txtStałeWynagrodzenieMiesiąc8.Text = "0"
            Else
                ' Applies the same 99999.99 ceiling as the handler; an oversized value is replaced
                ' by "0,00" after the message.
                If CDbl(txtStałeWynagrodzenieMiesiąc8.Text) > 99999.99 Then
                    MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
                    txtStałeWynagrodzenieMiesiąc8.Text = "0,00"
                End If
            End If
        End If

        If txtStałeZasiłekMiesiąc8.Text = "" Then
            txtStałeZasiłekMiesiąc8.Text = "0"
        End If

        '*********************************************************************************
        '****SPRAWDZANIE POPRAWNOŚCI WPISANEJ DO KONTROLKI WARTOŚCI (TYLKO LICZBY) - KONIEC****
        '*********************************************************************************

        Call SumaStałe() 'Uruchomienie procedury od wartości 

        ' The gross is read from the text as it stands after any reset above, so an entry rejected
        ' a moment ago yields a base of zero.
        If txtStałeWynagrodzenieMiesiąc8.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeWynagrodzenieMiesiąc8.Text)
        End If

        dblProcent = Convert.ToDouble(nmrProcentMiesiąc8.Value)

        ' Writes the same month-8 label as the TextChanged handler, so whichever of the two runs
        ' last decides what is shown.
        lblPodstawaStałeWynagrodzenieMiesiąc8.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")

    End Function
    ''' <summary>
    ''' Month-9 counterpart of the month-8 handler. The steps are identical, but it reads the
    ''' month-9 salary, allowance and percent controls and writes the month-9 base label.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc9_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc9.TextChanged
        '**************************************************************************************
        '****SPRAWDZANIE POPRAWNOŚCI WPISANEJ DO KONTROLKI WARTOŚCI (TYLKO LICZBY) - POCZĄTEK****
        '**************************************************************************************
        If txtStałeWynagrodzenieMiesiąc9.Text = "" Then
        Else
            ' An entry like "12a" fails IsNumeric, and OrElse skips CDbl; an entry like "-100" is
            ' numeric but negative. Both end as "0".
            If IsNumeric(txtStałeWynagrodzenieMiesiąc9.Text) = False OrElse CDbl(txtStałeWynagrodzenieMiesiąc9.Text) < 0 Then
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
                txtStałeWynagrodzenieMiesiąc9.Text = "0"
            Else
                ' An entry of 100000 is numeric and non-negative but exceeds the ceiling, so it is
                ' replaced by "0,00".
                If CDbl(txtStałeWynagrodzenieMiesiąc9.Text) > 99999.99 Then
                    MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
                    txtStałeWynagrodzenieMiesiąc9.Text = "0,00"
                End If
            End If
        End If

        ' The month-9 allowance box gets "0" only when it is empty.
        If txtStałeZasiłekMiesiąc9.Text = "" Then
            txtStałeZasiłekMiesiąc9.Text = "0"
        End If

        '*********************************************************************************
        '****SPRAWDZANIE POPRAWNOŚCI WPISANEJ DO KONTROLKI WARTOŚCI (TYLKO LICZBY) - KONIEC****
        '*********************************************************************************

        Call SumaStałe() 'Uruchomienie procedury od wartości 

        ' The gross is taken as 0 when the box is empty, as it is right after the Click handler
        ' has cleared it.
        If txtStałeWynagrodzenieMiesiąc9.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeWynagrodzenieMiesiąc9.Text)
        End If

        dblProcent = Convert.ToDouble(nmrProcentMiesiąc9.Value)

        ' Example for month 9: gross 4000 with percent 0 gives 4000.00, and with percent 100 gives
        ' 0.00, since the whole amount is deducted.
        lblPodstawaStałeWynagrodzenieMiesiąc9.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")

    End Sub
    ''' <summary>
    ''' Runs the month-9 recalculation without waiting for a TextChanged event, writing the same
    ''' shared fields and label as the handler.
    ''' </summary>
    Function Wynagrodzeniemiesiąc9()
        '**************************************************************************************
        '****SPRAWDZANIE POPRAWNOŚCI WPISANEJ DO KONTROLKI WARTOŚCI (TYLKO LICZBY) - POCZĄTEK****
        '**************************************************************************************
        If txtStałeWynagrodzenieMiesiąc9.Text = "" Then
        Else
            ' Non-numeric or negative month-9 input is replaced by "0", which in turn raises the
            ' month-9 TextChanged handler.
            If IsNumeric(txtStałeWynagrodzenieMiesiąc9.Text) = False OrElse CDbl(txtStałeWynagrodzenieMiesiąc9.Text) < 0 Then
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
                txtStałeWynagrodzenieMiesiąc9.Text = "0"
            Else
                If CDbl(txtStałeWynagrodzenieMiesiąc9.Text) > 99999.99 Then
                    MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
                    txtStałeWynagrodzenieMiesiąc9.Text = "0,00"
                End If
            End If
        End If

        ' Keeps the month-9 allowance box from staying empty before SumaStałe is called.
        If txtStałeZasiłekMiesiąc9.Text = "" Then
            txtStałeZasiłekMiesiąc9.Text = "0"
        End If

        '*********************************************************************************
        '****SPRAWDZANIE POPRAWNOŚCI WPISANEJ DO KONTROLKI WARTOŚCI (TYLKO LICZBY) - KONIEC****
        '*********************************************************************************

        Call SumaStałe() 'Uruchomienie procedury od wartości 

        ' The salary is parsed again here rather than reused from the checks above, because the
        ' text may just have been replaced.
        If txtStałeWynagrodzenieMiesiąc9.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeWynagrodzenieMiesiąc9.Text)
        End If

        ' The month-9 percent is stored in the shared dblProcent, replacing whatever an earlier
        ' month left there.
        dblProcent = Convert.ToDouble(nmrProcentMiesiąc9.Value)

        lblPodstawaStałeWynagrodzenieMiesiąc9.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")

    End Function
    ''' <summary>
    ''' Month-10 version of the edit handler: validate the salary, default the allowance, call
    ''' SumaStałe, then compute the month-10 base from the salary and percent.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc10_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc10.TextChanged
        '**************************************************************************************
        '****SPRAWDZANIE POPRAWNOŚCI WPISANEJ DO KONTROLKI WARTOŚCI (TYLKO LICZBY) - POCZĄTEK****
        '**************************************************************************************
        If txtStałeWynagrodzenieMiesiąc10.Text = "" Then
        Else
            ' Both rejection cases, text that is not a number and a number below 0, reset the box
            ' to "0" and show the same message.
            If IsNumeric(txtStałeWynagrodzenieMiesiąc10.Text) = False OrElse CDbl(txtStałeWynagrodzenieMiesiąc10.Text) < 0 Then
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
                txtStałeWynagrodzenieMiesiąc10.Text = "0"
            Else
                ' Values up to and including 99999.99 pass; anything larger is replaced by "0,00".
                If CDbl(txtStałeWynagrodzenieMiesiąc10.Text) > 99999.99 Then
                    MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
                    txtStałeWynagrodzenieMiesiąc10.Text = "0,00"
                End If
            End If
        End If

        ' The month-10 allowance box is defaulted on every salary edit, whatever the salary branch
        ' did.
        If txtStałeZasiłekMiesiąc10.Text = "" Then
            txtStałeZasiłekMiesiąc10.Text = "0"
        End If

        '*********************************************************************************
        '****SPRAWDZANIE POPRAWNOŚCI WPISANEJ DO KONTROLKI WARTOŚCI (TYLKO LICZBY) - KONIEC****
        '*********************************************************************************

        Call SumaStałe() 'Uruchomienie procedury od wartości 

        ' Past validation the text is empty or a number in range, so CDbl here receives only
        ' parseable text.
        If txtStałeWynagrodzenieMiesiąc10.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeWynagrodzenieMiesiąc10.Text)
        End If

        dblProcent = Convert.ToDouble(nmrProcentMiesiąc10.Value)

        ' Example: gross 3200 with percent 25 gives 3200 - 32 * 25 = 2400, shown as 2400.00.
        lblPodstawaStałeWynagrodzenieMiesiąc10.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")

    End Sub
    ''' <summary>
    ''' Direct-call copy of the month-10 handler body, producing the same label and shared-field
    ''' values.
    ''' </summary>
    Function WynagrodzenieMiesiąc10()
        '**************************************************************************************
        '****SPRAWDZANIE POPRAWNOŚCI WPISANEJ DO KONTROLKI WARTOŚCI (TYLKO LICZBY) - POCZĄTEK****
        '**************************************************************************************
        If txtStałeWynagrodzenieMiesiąc10.Text = "" Then
        Else
            ' Same month-10 guard as the handler; resetting the text re-raises TextChanged.
            If IsNumeric(txtStałeWynagrodzenieMiesiąc10.Text) = False OrElse CDbl(txtStałeWynagrodzenieMiesiąc10.Text) < 0 Then
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
                txtStałeWynagrodzenieMiesiąc10.Text = "0"
            Else
                If CDbl(txtStałeWynagrodzenieMiesiąc10.Text) > 99999.99 Then
                    MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
                    txtStałeWynagrodzenieMiesiąc10.Text = "0,00"
                End If
            End If
        End If

        ' Defaults the month-10 allowance box before SumaStałe, as the handler does.
        If txtStałeZasiłekMiesiąc10.Text = "" Then
            txtStałeZasiłekMiesiąc10.Text = "0"
        End If

        '*********************************************************************************
        '****SPRAWDZANIE POPRAWNOŚCI WPISANEJ DO KONTROLKI WARTOŚCI (TYLKO LICZBY) - KONIEC****
        '*********************************************************************************

        Call SumaStałe() 'Uruchomienie procedury od wartości 

        ' An empty salary box yields a base of zero rather than a parse of empty text.
        If txtStałeWynagrodzenieMiesiąc10.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeWynagrodzenieMiesiąc10.Text)
        End If

        dblProcent = Convert.ToDouble(nmrProcentMiesiąc10.Value)

        ' The label shows two decimals regardless of how many places the entry or percent had.
        lblPodstawaStałeWynagrodzenieMiesiąc10.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")

    End Function
    ''' <summary>
    ''' Month-11 edit handler, following the same validate, default, SumaStałe and compute sequence
    ''' as the other months.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc11_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc11.TextChanged
        '**************************************************************************************
        '****SPRAWDZANIE POPRAWNOŚCI WPISANEJ DO KONTROLKI WARTOŚCI (TYLKO LICZBY) - POCZĄTEK****
        '**************************************************************************************
        If txtStałeWynagrodzenieMiesiąc11.Text = "" Then
        Else
            ' The sign test only runs for text IsNumeric accepted, because OrElse stops at the
            ' first true condition.
            If IsNumeric(txtStałeWynagrodzenieMiesiąc11.Text) = False OrElse CDbl(txtStałeWynagrodzenieMiesiąc11.Text) < 0 Then
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
                txtStałeWynagrodzenieMiesiąc11.Text = "0"
            Else
                ' A month-11 value above 99999.99 is replaced by "0,00", which re-raises this
                ' handler.
                If CDbl(txtStałeWynagrodzenieMiesiąc11.Text) > 99999.99 Then
                    MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
                    txtStałeWynagrodzenieMiesiąc11.Text = "0,00"
                End If
            End If
        End If

        ' Ensures the month-11 allowance box is not empty before SumaStałe runs.
        If txtStałeZasiłekMiesiąc11.Text = "" Then
            txtStałeZasiłekMiesiąc11.Text = "0"
        End If

        '*********************************************************************************
        '****SPRAWDZANIE POPRAWNOŚCI WPISANEJ DO KONTROLKI WARTOŚCI (TYLKO LICZBY) - KONIEC****
        '*********************************************************************************

        Call SumaStałe() 'Uruchomienie procedury od wartości 

        ' After a reset the text parses as 0, so the base computed below is zero.
        If txtStałeWynagrodzenieMiesiąc11.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeWynagrodzenieMiesiąc11.Text)
        End If

        dblProcent = Convert.ToDouble(nmrProcentMiesiąc11.Value)

        ' Example: gross 10000 with percent 12.5 gives 10000 - 100 * 12.5 = 8750, shown as
        ' 8750.00.
        lblPodstawaStałeWynagrodzenieMiesiąc11.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")
    End Sub

    ''' <summary>
    ''' Runs the month-11 recalculation on demand, with the same effects on the month-11 controls
    ''' and the shared fields as the handler.
    ''' </summary>
    Function WynagrodzenieMiesiąc11()
        '**************************************************************************************
        '****SPRAWDZANIE POPRAWNOŚCI WPISANEJ DO KONTROLKI WARTOŚCI (TYLKO LICZBY) - POCZĄTEK****
        '**************************************************************************************
        If txtStałeWynagrodzenieMiesiąc11.Text = "" Then
        Else
            ' Invalid or negative month-11 input becomes "0" before any arithmetic is done.
            If IsNumeric(txtStałeWynagrodzenieMiesiąc11.Text) = False OrElse CDbl(txtStałeWynagrodzenieMiesiąc11.Text) < 0 Then
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
                txtStałeWynagrodzenieMiesiąc11.Text = "0"
            Else
                If CDbl(txtStałeWynagrodzenieMiesiąc11.Text) > 99999.99 Then
                    MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
                    txtStałeWynagrodzenieMiesiąc11.Text = "0,00"
                End If
            End If
        End If

        ' Defaults the month-11 allowance box when empty, matching the handler.
        If txtStałeZasiłekMiesiąc11.Text = "" Then
            txtStałeZasiłekMiesiąc11.Text = "0"
        End If

        '*********************************************************************************
        '****SPRAWDZANIE POPRAWNOŚCI WPISANEJ DO KONTROLKI WARTOŚCI (TYLKO LICZBY) - KONIEC****
        '*********************************************************************************

        Call SumaStałe() 'Uruchomienie procedury od wartości 

        ' Uses the validated text, so CDbl here sees only empty-checked, numeric, in-range input.
        If txtStałeWynagrodzenieMiesiąc11.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeWynagrodzenieMiesiąc11.Text)
        End If

        dblProcent = Convert.ToDouble(nmrProcentMiesiąc11.Value)

        ' Leaves dblWynagrodzenieBrutto and dblProcent holding the month-11 values after it
        ' returns.
        lblPodstawaStałeWynagrodzenieMiesiąc11.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")
    End Function

    ''' <summary>
    ''' Month-12 edit handler. It is the last in the series and uses the month-12 salary, allowance,
    ''' percent and base-label controls.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc12_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc12.TextChanged
        '**************************************************************************************
        '****SPRAWDZANIE POPRAWNOŚCI WPISANEJ DO KONTROLKI WARTOŚCI (TYLKO LICZBY) - POCZĄTEK****
        '**************************************************************************************
        If txtStałeWynagrodzenieMiesiąc12.Text = "" Then
        Else
            ' Text such as "abc" or "-1" is rejected here, and the box is set to "0".
            If IsNumeric(txtStałeWynagrodzenieMiesiąc12.Text) = False OrElse CDbl(txtStałeWynagrodzenieMiesiąc12.Text) < 0 Then
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
                txtStałeWynagrodzenieMiesiąc12.Text = "0"
            Else
                ' A month-12 value of 99999.99 is kept, while 100000 is replaced by "0,00".
                If CDbl(txtStałeWynagrodzenieMiesiąc12.Text) > 99999.99 Then
                    MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
                    txtStałeWynagrodzenieMiesiąc12.Text = "0,00"
                End If
            End If
        End If

        ' The month-12 allowance box is filled with "0" only when empty.
        If txtStałeZasiłekMiesiąc12.Text = "" Then
            txtStałeZasiłekMiesiąc12.Text = "0"
        End If

        '*********************************************************************************
        '****SPRAWDZANIE POPRAWNOŚCI WPISANEJ DO KONTROLKI WARTOŚCI (TYLKO LICZBY) - KONIEC****
        '*********************************************************************************

        Call SumaStałe() 'Uruchomienie procedury od wartości 

        ' An empty month-12 box, for example after a click, counts as a gross of 0.
        If txtStałeWynagrodzenieMiesiąc12.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeWynagrodzenieMiesiąc12.Text)
        End If

        dblProcent = Convert.ToDouble(nmrProcentMiesiąc12.Value)

        ' Example: gross 2500 with percent 20 gives 2500 - 25 * 20 = 2000, shown as 2000.00.
        lblPodstawaStałeWynagrodzenieMiesiąc12.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")
    End Sub

    ''' <summary>
    ''' Same steps as the month-12 handler, callable without an edit event; the label and shared
    ''' fields end up as the handler would leave them.
    ''' </summary>
    Function WynagrodzenieMiesiąc12()
        '**************************************************************************************
        '****SPRAWDZANIE POPRAWNOŚCI WPISANEJ DO KONTROLKI WARTOŚCI (TYLKO LICZBY) - POCZĄTEK****
        '**************************************************************************************
        If txtStałeWynagrodzenieMiesiąc12.Text = "" Then
        Else
            ' The reset to "0" raises the month-12 TextChanged handler, which validates and
            ' recomputes before this function continues.
            If IsNumeric(txtStałeWynagrodzenieMiesiąc12.Text) = False OrElse CDbl(txtStałeWynagrodzenieMiesiąc12.Text) < 0 Then
                MsgBox("Wynagrodzenie musi być liczbą wiekszą od 0,00 zł a mniejszą od 99.999,99 zł")
                txtStałeWynagrodzenieMiesiąc12.Text = "0"
            Else
                If CDbl(txtStałeWynagrodzenieMiesiąc12.Text) > 99999.99 Then
                    MsgBox("Wprowadzona wartość wynagrodzenia jest za duża. Maksymalne wynagrodzenie to 99.999,99 zł")
                    txtStałeWynagrodzenieMiesiąc12.Text = "0,00"
                End If
            End If
        End If

        ' Defaults the month-12 allowance box before SumaStałe is called.
        If txtStałeZasiłekMiesiąc12.Text = "" Then
            txtStałeZasiłekMiesiąc12.Text = "0"
        End If

        '*********************************************************************************
        '****SPRAWDZANIE POPRAWNOŚCI WPISANEJ DO KONTROLKI WARTOŚCI (TYLKO LICZBY) - KONIEC****
        '*********************************************************************************

        Call SumaStałe() 'Uruchomienie procedury od wartości 

        ' The month-12 gross is read after validation, so a rejected entry contributes 0.
        If txtStałeWynagrodzenieMiesiąc12.Text = "" Then
            dblWynagrodzenieBrutto = 0
        Else
            dblWynagrodzenieBrutto = CDbl(txtStałeWynagrodzenieMiesiąc12.Text)
        End If

        dblProcent = Convert.ToDouble(nmrProcentMiesiąc12.Value)

        ' Writes the month-12 base label, the last value this recalculation produces.
        lblPodstawaStałeWynagrodzenieMiesiąc12.Text = Format(dblWynagrodzenieBrutto - (dblWynagrodzenieBrutto / 100) * dblProcent, "0.00")
    End Function

    ''' <summary>
    ''' Clicking the month-1 salary box empties it so a new amount can be typed from scratch;
    ''' clearing the text raises the box's TextChanged event.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc1_Click(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc1.Click
        txtStałeWynagrodzenieMiesiąc1.Text = ""
    End Sub
    Private Sub txtStałeWynagrodzenieMiesiąc2_Click(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc2.Click
        txtStałeWynagrodzenieMiesiąc2.Text = ""
    End Sub
    Private Sub txtStałeWynagrodzenieMiesiąc3_Click(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc3.Click
        txtStałeWynagrodzenieMiesiąc3.Text = ""
    End Sub
    Private Sub txtStałeWynagrodzenieMiesiąc4_Click(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc4.Click
        txtStałeWynagrodzenieMiesiąc4.Text = ""
    End Sub
    Private Sub txtStałeWynagrodzenieMiesiąc5_Click(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc5.Click
        txtStałeWynagrodzenieMiesiąc5.Text = ""
    End Sub
    Private Sub txtStałeWynagrodzenieMiesiąc6_Click(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc6.Click
        txtStałeWynagrodzenieMiesiąc6.Text = ""
    End Sub
    Private Sub txtStałeWynagrodzenieMiesiąc7_Click(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc7.Click
        txtStałeWynagrodzenieMiesiąc7.Text = ""
    End Sub
    ''' <summary>
    ''' For month 8, the emptied text raises the TextChanged handler above, which takes the
    ''' empty-box path and shows a zero base.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc8_Click(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc8.Click
        txtStałeWynagrodzenieMiesiąc8.Text = ""
    End Sub
    ''' <summary>
    ''' For month 9, clearing the box likewise triggers a recalculation that yields a zero base
    ''' until a new amount is typed.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc9_Click(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc9.Click
        txtStałeWynagrodzenieMiesiąc9.Text = ""
    End Sub
    Private Sub txtStałeWynagrodzenieMiesiąc10_Click(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc10.Click
        txtStałeWynagrodzenieMiesiąc10.Text = ""
    End Sub

    ''' <summary>
    ''' Clearing the month-11 box triggers its handler, which treats the empty box as a gross of 0.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc11_Click(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc11.Click
        txtStałeWynagrodzenieMiesiąc11.Text = ""
    End Sub
    ''' <summary>
    ''' Clearing the month-12 box sets its base label to zero through the TextChanged handler.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc12_Click(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc12.Click
        txtStałeWynagrodzenieMiesiąc12.Text = ""
    End Sub
    ''' <summary>
    ''' When focus leaves the month-1 box, an empty entry becomes "0,00", and any entry is rewritten
    ''' with exactly two decimals in the current culture; for example, "1500" becomes "1500,00"
    ''' where the comma is the decimal separator.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc1_Leave(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc1.Leave
        If txtStałeWynagrodzenieMiesiąc1.Text = "" Then
            txtStałeWynagrodzenieMiesiąc1.Text = "0,00"
        End If

        Dim dblTemp As Double
        ' The text cannot be empty at this point, because the step above filled it, so CDbl always
        ' has text to parse.
        dblTemp = (CDbl(txtStałeWynagrodzenieMiesiąc1.Text))

        ' Format rounds to two places, so the box always ends with two decimal digits after
        ' leaving it.
        txtStałeWynagrodzenieMiesiąc1.Text = Format(dblTemp, "0.00")
    End Sub
    ''' <summary>
    ''' Month-2 version of the leave-time normalisation: fill an empty box, then rewrite it with two
    ''' decimals.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc2_Leave(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc2.Leave
        If txtStałeWynagrodzenieMiesiąc2.Text = "" Then
            txtStałeWynagrodzenieMiesiąc2.Text = "0,00"
        End If

        Dim dblTemp As Double
        dblTemp = (CDbl(txtStałeWynagrodzenieMiesiąc2.Text))

        txtStałeWynagrodzenieMiesiąc2.Text = Format(dblTemp, "0.00")
    End Sub
    ''' <summary>
    ''' Month-3 leave handler; the same empty-to-"0,00" rule and two-decimal rewrite apply.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc3_Leave(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc3.Leave
        If txtStałeWynagrodzenieMiesiąc3.Text = "" Then
            txtStałeWynagrodzenieMiesiąc3.Text = "0,00"
        End If

        Dim dblTemp As Double
        dblTemp = (CDbl(txtStałeWynagrodzenieMiesiąc3.Text))

        txtStałeWynagrodzenieMiesiąc3.Text = Format(dblTemp, "0.00")
    End Sub
    ''' <summary>
    ''' Month-4 leave handler, normalising the entry to two decimals.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc4_Leave(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc4.Leave
        If txtStałeWynagrodzenieMiesiąc4.Text = "" Then
            txtStałeWynagrodzenieMiesiąc4.Text = "0,00"
        End If

        Dim dblTemp As Double
        dblTemp = (CDbl(txtStałeWynagrodzenieMiesiąc4.Text))

        txtStałeWynagrodzenieMiesiąc4.Text = Format(dblTemp, "0.00")
    End Sub
    ''' <summary>
    ''' Month-5 leave handler, normalising the entry to two decimals.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc5_Leave(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc5.Leave
        If txtStałeWynagrodzenieMiesiąc5.Text = "" Then
            txtStałeWynagrodzenieMiesiąc5.Text = "0,00"
        End If

        Dim dblTemp As Double
        dblTemp = (CDbl(txtStałeWynagrodzenieMiesiąc5.Text))

        txtStałeWynagrodzenieMiesiąc5.Text = Format(dblTemp, "0.00")
    End Sub
    ''' <summary>
    ''' Month-6 leave handler, normalising the entry to two decimals.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc6_Leave(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc6.Leave
        If txtStałeWynagrodzenieMiesiąc6.Text = "" Then
            txtStałeWynagrodzenieMiesiąc6.Text = "0,00"
        End If

        Dim dblTemp As Double
        dblTemp = (CDbl(txtStałeWynagrodzenieMiesiąc6.Text))

        txtStałeWynagrodzenieMiesiąc6.Text = Format(dblTemp, "0.00")
    End Sub
    ''' <summary>
    ''' Month-7 leave handler, normalising the entry to two decimals.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc7_Leave(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc7.Leave
        If txtStałeWynagrodzenieMiesiąc7.Text = "" Then
            txtStałeWynagrodzenieMiesiąc7.Text = "0,00"
        End If

        Dim dblTemp As Double
        dblTemp = (CDbl(txtStałeWynagrodzenieMiesiąc7.Text))

        txtStałeWynagrodzenieMiesiąc7.Text = Format(dblTemp, "0.00")
    End Sub
    ''' <summary>
    ''' For month 8, when formatting changes the text (for example "5000" to "5000,00"), the
    ''' TextChanged handler above runs again and recomputes the base from the formatted value.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc8_Leave(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc8.Leave
        If txtStałeWynagrodzenieMiesiąc8.Text = "" Then
            txtStałeWynagrodzenieMiesiąc8.Text = "0,00"
        End If

        Dim dblTemp As Double
        dblTemp = (CDbl(txtStałeWynagrodzenieMiesiąc8.Text))

        txtStałeWynagrodzenieMiesiąc8.Text = Format(dblTemp, "0.00")
    End Sub
    ''' <summary>
    ''' For month 9, filling or reformatting the box on leave re-raises its TextChanged handler, so
    ''' the base label follows the normalised text.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc9_Leave(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc9.Leave
        If txtStałeWynagrodzenieMiesiąc9.Text = "" Then
            txtStałeWynagrodzenieMiesiąc9.Text = "0,00"
        End If

        Dim dblTemp As Double
        dblTemp = (CDbl(txtStałeWynagrodzenieMiesiąc9.Text))

        txtStałeWynagrodzenieMiesiąc9.Text = Format(dblTemp, "0.00")
    End Sub
    ''' <summary>
    ''' For month 10, the leave-time rewrite likewise drives a fresh recalculation through the
    ''' TextChanged handler.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc10_Leave(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc10.Leave
        If txtStałeWynagrodzenieMiesiąc10.Text = "" Then
            txtStałeWynagrodzenieMiesiąc10.Text = "0,00"
        End If

        Dim dblTemp As Double
        dblTemp = (CDbl(txtStałeWynagrodzenieMiesiąc10.Text))

        txtStałeWynagrodzenieMiesiąc10.Text = Format(dblTemp, "0.00")
    End Sub
    ''' <summary>
    ''' For month 11, an empty box left by a click becomes "0,00" here, and the TextChanged handler
    ''' then shows a zero base.
    ''' </summary>
    Private Sub txtStałeWynagrodzenieMiesiąc11_Leave(sender As System.Object, e As System.EventArgs) Handles txtStałeWynagrodzenieMiesiąc11.Leave
        If txtStałeWynagrodzenieMiesiąc11.Text = "" Then
            txtStałeWynagrodzenieMiesiąc11.Text = "0,00"
        End If

        Dim dblTemp As Double
        dblTemp = (CDbl(txtStałeWynagrodzenieMiesiąc11.Text))

        txtStałeWynagrodzenieMiesiąc11.Text = Format(dblTemp, "0.00")
    End Sub
End Class
