Partial Public Class frmSkładnikiKwartalne
    Inherits System.Windows.Forms.Form

    'deklaracja zmiennych

    ''' <summary>
    ''' Each of the four quarter buttons runs its own copy of this logic, so a change here must be
    ''' repeated in the handlers for quarters 2, 3 and 4.
    ''' </summary>
    Private Sub btnZasiłekPrzelicz1_Click(sender As Object, e As EventArgs) Handles btnZasiłekPrzelicz1.Click
        Dim logBrakDanychDoPrzeliczneia As Boolean
        'sprawdzanie czy użytkownik wprowadził cokolwiek w pole składnika kwartalnego do przeliczenia
        logBrakDanychDoPrzeliczneia = (txtZasiłekUzupełniane1.Text = "" Or txtZasiłekUzupełniane1.Text = "0,00")
        If logBrakDanychDoPrzeliczneia = True Then
            MsgBox("Wprowadź najpierw kwotę składnika kwartalnego do przeliczenia!")
            Exit Sub
        Else
            ' The parse uses the current culture, which must accept a comma as the decimal
            ' separator. If the parse fails, a message is shown and nothing is recalculated.
            If Not Double.TryParse(txtZasiłekUzupełniane1.Text, dblSkładnikKwartalny) Then
                MsgBox("Wprowadzona kwota składnika kwartalnego jest nieprawidłowa!")
                Exit Sub
            End If
            ' If the label is not a whole number, TryParse leaves 0 months.
            Int32.TryParse(lblMiesięcy1.Text, intIlośćMiesięcyPrzepracowanych)
            strKwartałZnaki = lblKwartał1.Text
            ' The quarter label must begin with the three-character quarter code.
            strKwartałZnaki = Mid(strKwartałZnaki, 1, 3)
            ' The label must also end with a four-digit year, which is taken from its last four
            ' characters.
            strRokPomocniczy = Microsoft.VisualBasic.Right(lblKwartał1.Text, 4)
            ' All the public fields above are filled before LiczbaDniDoKońcaKwartału and
            ' frmPrzelicz.Przelicz run.
            LiczbaDniDoKońcaKwartału()
        End If
        'wywołanie funkcji obliczania pomnoczeń dni
        frmPrzelicz.Przelicz()
        'Otworzenie okna przeliczania
        frmPrzelicz.ShowDialog()
        'Jeżeli użytkownik nie dokona przeliczenia, przelicznik przeliczona wartosć się nie zapisuje, nie nadpisuje się istniejąca wartość
        If frmPrzelicz.lblSkładnikPrzeliczony.Text = "" Then
        Else
            ' The box is overwritten only when the recalculation window left a non-empty result.
            txtZasiłekUzupełniane1.Text = frmPrzelicz.lblSkładnikPrzeliczony.Text
        End If
        ' The result is read before disposing. Disposing the default instance makes the next use
        ' of frmPrzelicz create a fresh form with an empty result label.
        frmPrzelicz.Dispose()
    End Sub

    Private Sub btnWyzerujDane_Click(sender As Object, e As EventArgs) Handles btnWyzerujDane.Click
        Dim logWyzerujDane As MsgBoxResult
        logWyzerujDane = MsgBox("Uwaga! Wszystkie wprowadzone dane zostaną utracone, pola wyzerowane i wartości domyślne dni pracy zostaną przywrócone!" & vbNewLine & vbNewLine & "Czy na pewno chcesz kontynuować proces zerowania danych?", MsgBoxStyle.YesNo)
        If logWyzerujDane = vbYes Then
            ZerowanieDanych()
            MsgBox("Dane zostały wyzerowane!")
        End If
        If logWyzerujDane = vbNo Then
            Exit Sub
        End If
    End Sub
    'funkcja zerująca dane
    Public Function ZerowanieDanych()
        txtPrzepracował1.Text = ""
        txtPrzepracował2.Text = ""
        txtPrzepracował3.Text = ""
        txtPrzepracował4.Text = ""
        ' Decimal literals read the same under any regional setting. The value must fall within
        ' the spinner's Minimum and Maximum.
        nmrProcent1.Value = 13.71D
        nmrProcent2.Value = 13.71D
        nmrProcent3.Value = 13.71D
        nmrProcent4.Value = 13.71D
        'wywołanie funkcji decyzji
        UstalKwartal()
        Decyzja()
    End Function

    Private Sub btnZasiłekPrzelicz2_Click(sender As Object, e As EventArgs) Handles btnZasiłekPrzelicz2.Click
        Dim logBrakDanychDoPrzeliczneia As Boolean
        'sprawdzanie czy użytkownik wprowadził cokolwiek w pole składnika kwartalnego do przeliczenia
        logBrakDanychDoPrzeliczneia = (txtZasiłekUzupełniane2.Text = "" Or txtZasiłekUzupełniane2.Text = "0,00")
        If logBrakDanychDoPrzeliczneia = True Then
            MsgBox("Wprowadź najpierw kwotę składnika kwartalnego do przeliczenia!")
            Exit Sub
        Else
            If Not Double.TryParse(txtZasiłekUzupełniane2.Text, dblSkładnikKwartalny) Then MsgBox("Wprowadzona kwota składnika kwartalnego jest nieprawidłowa!") : Exit Sub
            Int32.TryParse(lblMiesięcy2.Text, intIlośćMiesięcyPrzepracowanych)
            strKwartałZnaki = lblKwartał2.Text
            strKwartałZnaki = Mid(strKwartałZnaki, 1, 3)
            strRokPomocniczy = Microsoft.VisualBasic.Right(lblKwartał2.Text, 4)
            LiczbaDniDoKońcaKwartału()
        End If
        'wywołanie funkcji obliczania pomnoczeń dni
        frmPrzelicz.Przelicz()
        'Otworzenie okna przeliczania
        frmPrzelicz.ShowDialog()
        'Jeżeli użytkownik nie dokona przeliczenia, przelicznik przeliczona wartosć się nie zapisuje, nie nadpisuje się istniejąca wartość
        If frmPrzelicz.lblSkładnikPrzeliczony.Text = "" Then
        Else
            txtZasiłekUzupełniane2.Text = frmPrzelicz.lblSkładnikPrzeliczony.Text
        End If
        frmPrzelicz.Dispose()
    End Sub

    Private Sub btnZasiłekPrzelicz3_Click(sender As Object, e As EventArgs) Handles btnZasiłekPrzelicz3.Click
        Dim logBrakDanychDoPrzeliczneia As Boolean
        'sprawdzanie czy użytkownik wprowadził cokolwiek w pole składnika kwartalnego do przeliczenia
        logBrakDanychDoPrzeliczneia = (txtZasiłekUzupełniane3.Text = "" Or txtZasiłekUzupełniane3.Text = "0,00")
        If logBrakDanychDoPrzeliczneia = True Then
            MsgBox("Wprowadź najpierw kwotę składnika kwartalnego do przeliczenia!")
            Exit Sub
        Else
            If Not Double.TryParse(txtZasiłekUzupełniane3.Text, dblSkładnikKwartalny) Then MsgBox("Wprowadzona kwota składnika kwartalnego jest nieprawidłowa!") : Exit Sub
            Int32.TryParse(lblMiesięcy3.Text, intIlośćMiesięcyPrzepracowanych)
            strKwartałZnaki = lblKwartał3.Text
            strKwartałZnaki = Mid(strKwartałZnaki, 1, 3)
            strRokPomocniczy = Microsoft.VisualBasic.Right(lblKwartał3.Text, 4)
            LiczbaDniDoKońcaKwartału()
        End If
        'wywołanie funkcji obliczania pomnoczeń dni
        frmPrzelicz.Przelicz()
        'Otworzenie okna przeliczania
        frmPrzelicz.ShowDialog()
        'Jeżeli użytkownik nie dokona przeliczenia, przelicznik przeliczona wartosć się nie zapisuje, nie nadpisuje się istniejąca wartość
        If frmPrzelicz.lblSkładnikPrzeliczony.Text = "" Then
        Else
            txtZasiłekUzupełniane3.Text = frmPrzelicz.lblSkładnikPrzeliczony.Text
        End If
        frmPrzelicz.Dispose()
    End Sub

    Private Sub btnObjaśnienia_Click(sender As Object, e As EventArgs) Handles btnObjaśnienia.Click
        frmObjaśnieniaKwartalne.Show()
    End Sub

    Private Sub btnZasiłekPrzelicz4_Click(sender As Object, e As EventArgs) Handles btnZasiłekPrzelicz4.Click
        Dim logBrakDanychDoPrzeliczneia As Boolean
        'sprawdzanie czy użytkownik wprowadził cokolwiek w pole składnika kwartalnego do przeliczenia
        logBrakDanychDoPrzeliczneia = (txtZasiłekUzupełniane4.Text = "" Or txtZasiłekUzupełniane4.Text = "0,00")
        If logBrakDanychDoPrzeliczneia = True Then
            MsgBox("Wprowadź najpierw kwotę składnika kwartalnego do przeliczenia!")
            Exit Sub
        Else
            If Not Double.TryParse(txtZasiłekUzupełniane4.Text, dblSkładnikKwartalny) Then MsgBox("Wprowadzona kwota składnika kwartalnego jest nieprawidłowa!") : Exit Sub
            Int32.TryParse(lblMiesięcy4.Text, intIlośćMiesięcyPrzepracowanych)
            strKwartałZnaki = lblKwartał4.Text
            strKwartałZnaki = Mid(strKwartałZnaki, 1, 3)
            strRokPomocniczy = Microsoft.VisualBasic.Right(lblKwartał4.Text, 4)
            LiczbaDniDoKońcaKwartału()
        End If
        'wywołanie funkcji obliczania pomnoczeń dni
        frmPrzelicz.Przelicz()
        'Otworzenie okna przeliczania
        frmPrzelicz.ShowDialog()
        'Jeżeli użytkownik nie dokona przeliczenia, przelicznik przeliczona wartosć się nie zapisuje, nie nadpisuje się istniejąca wartość
        If frmPrzelicz.lblSkładnikPrzeliczony.Text = "" Then
        Else
            txtZasiłekUzupełniane4.Text = frmPrzelicz.lblSkładnikPrzeliczony.Text
        End If
        frmPrzelicz.Dispose()
    End Sub

    Private Sub btnZmieńDniPracy_Click(sender As Object, e As EventArgs) Handles btnZmieńDniPracy.Click
        'wywołanie procedury wprowadzenia danych na oknie zmiany dni pracy kwartału
        frmZmianaDniPracyKwartału.WprowadzenieDanych()
        ' The window opens non-modally, so this handler returns before any days are changed.
        frmZmianaDniPracyKwartału.Show()
        'odblokowanie możliwości restorowania domyślnych dni pracy w oknie składniki kwartalne
        Me.btnPrzywróćDomyślne.Enabled = True
    End Sub

    Private Sub btnPrzywróćDomyślne_Click(sender As Object, e As EventArgs) Handles btnPrzywróćDomyślne.Click
        Dim logRestorDefaults As MsgBoxResult
        Dim strAktywacjaMsgBox As MsgBoxStyle
        ' MsgBoxStyle values are bit flags, so adding them combines them: YesNo (4) plus Critical
        ' (16) gives 20.
        strAktywacjaMsgBox = MsgBoxStyle.YesNo + MsgBoxStyle.Critical
        'decyzja o przywróceniu domyślnych dni pracy
        logRestorDefaults = MsgBox("Czy na pewno chcesz przywrócić domyślne ilości dni pracy?", strAktywacjaMsgBox, "Przywracanie domyślnych dni pracy")
        If logRestorDefaults = vbNo Then
            Exit Sub
        Else
            ' Only a Yes answer reaches this branch, because a YesNo box offers no other button.
            Decyzja()
            MsgBox("Domyślne ilości dni pracy w kwartałach zostały przywrócone!")
            ' The button stays disabled until the days are opened for change again.
            btnPrzywróćDomyślne.Enabled = False
        End If
    End Sub

End Class
