Partial Public Class frmWynagrodzenieZaBM
    Inherits System.Windows.Forms.Form

    'Wyliczenie wynagrodzenia za bieżący miesiąc (wiersze 1-10 okna frmZobaczWyliczenieWynagrodzeniaZaBM):
    Public Sub WyliczenieWynagrodzeń()
        ' Each run assigns every deduction afresh from the current fields and checkboxes rather
        ' than adding to earlier results, so the handlers that call it after an input change need
        ' not run in any set order.
        Dim intDni, intRok As Integer
        ' Dni choroby z okna głównego; pusty lub nieliczbowy tekst daje 0.
        Integer.TryParse(frmKalkulatorWynagrodzeń.lblIlośćDniChoroby.Text, intDni)
        intIlośćDniChoroby = intDni
        intIlośćDniChorobyZasiłekWynagrodzenie = intDni
        ' The base salary always uses the sick-day count. Bonuses and other items use 0 when their
        ' chbNiepotrącane box is ticked, which drops their 1/30 deduction; in rows 3 and 5 the
        ' contribution base is lowered by the sick share instead.
        intIlośćDniChorobyZasiłekPremia = If(Me.chbNiepotrącanePremiePotrącane.Checked, 0, intDni)
        intIlośćDniChorobyZasiłekInne = If(Me.chbNiepotrącaneInnePotrącane.Checked, 0, intDni)

        ' System oskładkowania składników niepotrącanych (Label18): "30" albo liczba dni kalendarzowych miesiąca ("30/31").
        Dim intMiesiąc As Integer = Array.IndexOf(New String() {"styczeń", "luty", "marzec", "kwiecień", "maj", "czerwiec", "lipiec", "sierpień", "wrzesień", "październik", "listopad", "grudzień"}, Me.lblOkresRozliczeniowyMiesiąc.Text) + 1
        Integer.TryParse(Me.lblOkresRozliczeniowyRok.Text, intRok)
        Dim intDzielnik As Integer = 30
        ' IndexOf gives -1 for text outside the month list, so intMiesiąc becomes 0 and the
        ' divisor stays 30. With rdbWybór31 ticked and a valid month and year, lipiec gives 31 and
        ' luty 28 or 29.
        If Me.rdbWybór31.Checked And intMiesiąc > 0 And intRok > 0 Then intDzielnik = Date.DaysInMonth(intRok, intMiesiąc)

        ' Kwota ÷ dzielnik × ilość, z zaokrągleniem stawki i wyniku do groszy; dzielnik 0 daje 0.
        Dim Część = Function(dblKwota As Double, dblDzielnik As Double, dblIlość As Double) If(dblDzielnik = 0, 0, Math.Round(Math.Round(dblKwota / dblDzielnik, 2) * dblIlość, 2))

        'Potrącenia zasiłkowe: 1/30 za każdy dzień choroby, nie więcej niż kwota.
        dblPotrącenieZasiłkoweWynagrodzeniePotrącane = Math.Min(Część(dblWynagrodzeniePotrącane, 30, intIlośćDniChorobyZasiłekWynagrodzenie), dblWynagrodzeniePotrącane)
        ' Część rounds the daily rate first: 2000 over 31 is 64.52, and times 3 days gives 193.56,
        ' where 2000 × 3 ÷ 31 would round to 193.55. The Min cap matters from 31 sick days on:
        ' 3000 over 30 is 100.00, and times 31 gives 3100, which is held at 3000.
        dblPotrącenieZasiłkowePremiaPotrącana = Math.Min(Część(dblPremiePotrącane, 30, intIlośćDniChorobyZasiłekPremia), dblPremiePotrącane)
        dblPotrącenieZasiłkoweInnePotrącane = Math.Min(Część(dblInnePotrącane, 30, intIlośćDniChorobyZasiłekInne), dblInnePotrącane)
        dblPotrącenieZasiłkowe = Math.Round(dblPotrącenieZasiłkoweWynagrodzeniePotrącane + dblPotrącenieZasiłkowePremiaPotrącana + dblPotrącenieZasiłkoweInnePotrącane, 2)

        'Potrącenia niezasiłkowe: kwota ÷ godziny do przepracowania × godziny nieobecności, nie więcej niż to, co z kwoty zostało po potrąceniu zasiłkowym.
        Dim Niezasiłkowe = Function(dblKwota As Double, dblZasiłkowe As Double) Math.Min(Część(dblKwota, dblLiczbaGodzinDoPrzepracowania, dblLiczbaGodzNieobecności), Math.Round(dblKwota - dblZasiłkowe, 2))
        ' For example, 3000 over 168 hours is 17.86 an hour, and times 8 hours absent gives
        ' 142.88. The cap keeps both deductions together within the amount, and 0 hours to work
        ' gives 0.
        dblPotrącenieNiezasiłkoweWynagrodzeniePotrącane = Niezasiłkowe(dblWynagrodzeniePotrącane, dblPotrącenieZasiłkoweWynagrodzeniePotrącane)
        ' Unlike the base salary, each of these four deductions is 0 unless its checkbox is
        ' ticked. The two niepotrącane ones pass 0 as the sick deduction, so their cap is the
        ' whole amount.
        dblPotrącenieNiezasiłkowePremiaPotrącana = If(Me.chbPremiePotrącane.Checked, Niezasiłkowe(dblPremiePotrącane, dblPotrącenieZasiłkowePremiaPotrącana), 0)
        dblPotrącenieNiezasiłkowePremiaNiezasiłkowaPotrącana = If(Me.chbPremieNiepotrącane.Checked, Niezasiłkowe(dblPremieNiepotrącane, 0), 0)
        dblPotrącenieNiezasiłkoweInnePotrącane = If(Me.chbInnePotrącane.Checked, Niezasiłkowe(dblInnePotrącane, dblPotrącenieZasiłkoweInnePotrącane), 0)
        dblPotrącenieNiezasiłkoweInneNiezasiłkowePotrącane = If(Me.chbInneNiepotrącane.Checked, Niezasiłkowe(dblInneNiepotrącane, 0), 0)
        dblPotrącenieNiezasiłkowe = Math.Round(dblPotrącenieNiezasiłkoweWynagrodzeniePotrącane + dblPotrącenieNiezasiłkowePremiaPotrącana + dblPotrącenieNiezasiłkowePremiaNiezasiłkowaPotrącana + dblPotrącenieNiezasiłkoweInnePotrącane + dblPotrącenieNiezasiłkoweInneNiezasiłkowePotrącane, 2)

        'Wiersze okna wyliczenia; składniki niepotrącane za czas choroby mają część za dni choroby wyjętą z podstaw składek.
        dblWynagrodzeniaPotrącanePoPotrąceniach = Wiersz(1, dblWynagrodzeniePotrącane, dblPotrącenieZasiłkoweWynagrodzeniePotrącane, dblPotrącenieNiezasiłkoweWynagrodzeniePotrącane, 0, True, True)
        ' Row 2 always takes the sick share out of its contribution base, using intDzielnik. For
        ' example, 3100 over 31 is 100.00, and 4 days give 400.00, so the base is 2700.00 while
        ' the pay and the tax base stay at 3100.00.
        Dim dblWynagrodzenieNiepotrącanePo As Double = Wiersz(2, dblWynagrodzenieNiepotrącane, 0, 0, Część(dblWynagrodzenieNiepotrącane, intDzielnik, intDni), True, True)
        dblPremiaPotrącanaPoPotrąceniach = Wiersz(3, dblPremiePotrącane, dblPotrącenieZasiłkowePremiaPotrącana, dblPotrącenieNiezasiłkowePremiaPotrącana, If(Me.chbNiepotrącanePremiePotrącane.Checked, Część(dblPremiePotrącane, intDzielnik, intDni), 0), True, True)
        Dim dblPremieNiepotrącanePo As Double = Wiersz(4, dblPremieNiepotrącane, 0, dblPotrącenieNiezasiłkowePremiaNiezasiłkowaPotrącana, Część(dblPremieNiepotrącane, intDzielnik, intDni), True, True)
        dblInnePotrącanePoPotrąceniach = Wiersz(5, dblInnePotrącane, dblPotrącenieZasiłkoweInnePotrącane, dblPotrącenieNiezasiłkoweInnePotrącane, If(Me.chbNiepotrącaneInnePotrącane.Checked, Część(dblInnePotrącane, intDzielnik, intDni), 0), True, True)
        Dim dblInneNiepotrącanePo As Double = Wiersz(6, dblInneNiepotrącane, 0, dblPotrącenieNiezasiłkoweInneNiezasiłkowePotrącane, Część(dblInneNiepotrącane, intDzielnik, intDni), True, True)
        ' Rows 7 to 9 only fill the summary and stay out of dblWynagrodzenie. Row 7 gets no tax
        ' base and row 8 no contribution base.
        Wiersz(7, dblInneLPOskładkowane, 0, 0, 0, True, False)
        Wiersz(8, dblInneLPOpodatkowane, 0, 0, 0, False, True)
        Wiersz(9, dblInneLPOskładkowaneOpodatkowane, 0, 0, 0, True, True)
        Dim dblZa31Po As Double = Wiersz(10, dblWynagrodzenieZa31, 0, 0, 0, True, True)

        'Wynagrodzenie po potrąceniach (składniki wynagrodzeń, wiersze 1-6 i 10):
        dblWynagrodzenie = Math.Round(dblWynagrodzeniaPotrącanePoPotrąceniach + dblWynagrodzenieNiepotrącanePo + dblPremiaPotrącanaPoPotrąceniach + dblPremieNiepotrącanePo + dblInnePotrącanePoPotrąceniach + dblInneNiepotrącanePo + dblZa31Po, 2)

        Me.lblLiczbaDniChoroby.Text = CStr(intDni)
        Me.lblPotrąceniaZasiłkowe.Text = dblPotrącenieZasiłkowe.ToString("n2")
        Me.lblPotrąceniaNiezasiłkowe.Text = dblPotrącenieNiezasiłkowe.ToString("n2")
        Me.lblWynagrodzenie.Text = dblWynagrodzenie.ToString("n2")
        ' This keeps the summary form's day count current on every recalculation, whereas that
        ' form's Load copies it only once.
        frmZobaczWyliczenieWynagrodzeniaZaBM.lblIlośćDniChoroby.Text = CStr(intDni)
        ' Zmiana tej etykiety uruchamia przeliczenie okna głównego.
        frmKalkulatorWynagrodzeń.lblWynagrodzenieZasadnicze.Text = dblWynagrodzenie.ToString("n2")
    End Sub

    'Wypełnia wiersz N okna wyliczenia i zwraca wartość po potrąceniach (nie mniej niż 0):
    Private Function Wiersz(N As Integer, dblKwota As Double, dblZasiłkowe As Double, dblNiezasiłkowe As Double, dblCzęśćChoroby As Double, blnSkładki As Boolean, blnPodatek As Boolean) As Double
        Dim dblPo As Double = Math.Max(Math.Round(dblKwota - dblZasiłkowe - dblNiezasiłkowe, 2), 0)
        ' The social and health labels share this value. blnSkładki False gives 0 here, while the
        ' tax base keeps the whole dblPo.
        Dim dblPodstawaSkładek As Double = If(blnSkładki, Math.Max(Math.Round(dblPo - dblCzęśćChoroby, 2), 0), 0)
        With frmZobaczWyliczenieWynagrodzeniaZaBM
            ' Controls.Find searches nested containers, and the (0) index needs a label with each
            ' name prefix and row suffix on the summary form. Each changed Text there fires that
            ' column's summing handler.
            .Controls.Find("lblWartość" & N, True)(0).Text = dblKwota.ToString("n2")
            .Controls.Find("lblPotrącenieZasiłowe" & N, True)(0).Text = dblZasiłkowe.ToString("n2")
            .Controls.Find("lblPotrącenieNiezasiłkowe" & N, True)(0).Text = dblNiezasiłkowe.ToString("n2")
            .Controls.Find("lblWynagrodzeniePoPotrąceniach" & N, True)(0).Text = dblPo.ToString("n2")
            .Controls.Find("lblPodstawaSpołecznych" & N, True)(0).Text = dblPodstawaSkładek.ToString("n2")
            .Controls.Find("lblPodstawaZdrowotnych" & N, True)(0).Text = dblPodstawaSkładek.ToString("n2")
            .Controls.Find("lblPodstawaOpodatkowania" & N, True)(0).Text = If(blnPodatek, dblPo, 0).ToString("n2")
        End With
        Return dblPo
    End Function

End Class
