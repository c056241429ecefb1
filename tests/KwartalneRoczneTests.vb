''' <summary>
''' "Składniki kwartalne" (frmSkładnikiKwartalne with frmKwartalnyProcentSkładek, frmPrzelicz and
''' frmZmianaDniPracyKwartału) and "Składniki roczne" (frmSkładnkiRoczne), reached from the main
''' window's tabs after a sick leave in October 2019, the month's pay and the monthly components.
''' Every amount is less 13,71% unless a test changes the percentage.
''' </summary>
Public Class KwartalneRoczneTests
    Inherits TestOkien

    ''' <summary>
    ''' Sick pay 80% 1-10 October 2019 and sickness benefit 80% 11-20 October, pay 4000 for the
    ''' month, and September's fixed pay and benefit components 4000 each over its 21 working days:
    ''' the monthly bases are 4000 - 548,40 = 3 451,60. With a hire date the user unticks "Pracownik
    ''' zatrudniony przed ..." and picks the date (a mid-month date is answered Yes).
    ''' </summary>
    Private Shared Sub Wprowadź(Optional zatrudniony As Date? = Nothing)
        Dim główne = Ui.Okna.frmKalkulatorWynagrodzeń
        główne.Show()
        główne.btnZwolnienia.PerformClick()
        Dim z = Ui.Okna.frmZwolnienia
        ' Each leave period is chosen by clicking its radio button before its dates and percentage
        ' are set: the first line is sick pay, the second sickness benefit.
        z.rdbWynagrodzenie1.PerformClick()
        z.dtpOd1.Value = New Date(2019, 10, 1)
        z.dtpDo1.Value = New Date(2019, 10, 10)
        z.cmbProcent1.SelectedIndex = 0
        z.rdbZasiłek2.PerformClick()
        z.dtpOd2.Value = New Date(2019, 10, 11)
        z.dtpDo2.Value = New Date(2019, 10, 20)
        z.cmbProcent2.SelectedIndex = 1
        z.btnZapiszZamknij.PerformClick()
        If zatrudniony.HasValue Then
            ' The checkbox's OnClick is raised through Ui.Podnieś rather than by setting Checked,
            ' so the click handling of the main window runs. The hire date is picked only after
            ' it.
            Ui.Podnieś("OnClick", główne.chbMiesiącZatrudnienia)
            ZmieńDatęZatrudnienia(zatrudniony.Value)
        End If
        główne.btnWynagrodzenieZaBM.PerformClick()
        Ui.Okna.frmWynagrodzenieZaBM.txtWynagrodzeniePotrącane.Text = "4000"
        Ui.Okna.frmWynagrodzenieZaBM.btnZapiszZamknij.PerformClick()
        główne.tabSkładniki.SelectedTab = główne.tabMiesięczne
        główne.btnSkładnikiMiesięczne.PerformClick()
        Dim m = Ui.Okna.frmSkładnikiMiesięczne
        ' Copying the expected working days into the days worked gives September in full, so the
        ' fixed 4000 stays whole and nets the 3 451,60 base.
        m.txtPrzepracowałMiesiąc1.Text = m.txtMiałPrzepracowaćMiesiąc1.Text
        m.txtStałeWynagrodzenieMiesiąc1.Text = "4000"
        m.txtStałeZasiłekMiesiąc1.Text = "4000"
        m.btnZapiszZamknij.PerformClick()
    End Sub

    ''' <summary>Picks the hire date on the main window.</summary>
    Private Shared Sub ZmieńDatęZatrudnienia(data As Date)
        Ui.Okna.frmKalkulatorWynagrodzeń.dtpDzieńZatrudnienia.Value = data
    End Sub

    ''' <summary>
    ''' The window is fetched through the delegate only after the button click, so the caller gets
    ''' the instance the click has just shown or refreshed, not one read beforehand.
    ''' </summary>
    Private Shared Function Otwórz(Of T As Form)(zakładka As TabPage, przycisk As Button, okno As Func(Of T)) As T
        Dim główne = Ui.Okna.frmKalkulatorWynagrodzeń
        główne.tabSkładniki.SelectedTab = zakładka
        przycisk.PerformClick()
        Return okno()
    End Function

    ''' <summary>Amounts as "n2" shows them under pl-PL: a no-break space groups the thousands.</summary>
    Private Shared Function Kw(kwota As String) As String
        ' Amounts below a thousand, such as "431,45" or "0,00", have no group separator, so the
        ' asserts use them without Kw.
        Return kwota.Replace(" "c, ChrW(160))
    End Function

    <Fact>
    Public Sub SkładnikiKwartalneZapisująPodstawęKwartalnąWOknieGłównym()
        ' Before any sick leave is entered, opening the quarterly window must stop with exactly
        ' one message, "Nie wprowadzono danych!", and leave the window hidden.
        Dim komunikaty = Ui.Wykonaj(
            Sub()
                Dim główne = Ui.Okna.frmKalkulatorWynagrodzeń
                główne.Show()
                Otwórz(główne.tabKwartalne, główne.btnSkładnikiKwartalne, Function() Ui.Okna.frmSkładnikiKwartalne)
                Assert.False(Ui.Okna.frmSkładnikiKwartalne.Visible)
            End Sub)
        Assert.Contains("Nie wprowadzono danych!", Assert.Single(komunikaty))

        Ui.BezKomunikatów(
            Sub()
                Wprowadź()
                Dim g = Ui.Okna.frmKalkulatorWynagrodzeń
                Dim k = Otwórz(g.tabKwartalne, g.btnSkładnikiKwartalne, Function() Ui.Okna.frmSkładnikiKwartalne)
                Assert.True(k.Visible)
                ' October 2019: the four quarters before it, with the working days of the tables.
                Assert.Equal({"III kwartał 2019", "II kwartał 2019", "I kwartał 2019", "IV kwartał 2018"}, {k.lblKwartał1.Text, k.lblKwartał2.Text, k.lblKwartał3.Text, k.lblKwartał4.Text})
                Assert.Equal({"65", "61", "63", "63"}, {k.txtMiałPrzepracowaćKwartał1.Text, k.txtMiałPrzepracowaćKwartał2.Text, k.txtMiałPrzepracowaćKwartał3.Text, k.txtMiałPrzepracowaćKwartał4.Text})
                Assert.Equal({"3", "3", "3", "3"}, {k.lblMiesięcy1.Text, k.lblMiesięcy2.Text, k.lblMiesięcy3.Text, k.lblMiesięcy4.Text})
                Assert.Equal("12", k.lblIlośćMiesięcyDoŚredniej.Text)

                ' Supplemented 4000 over 52 of 65 days: 5000 less 685,50 = 4 314,50; paid 1000
                ' less 137,10 = 862,90; the quarter's pay base 5 177,40.
                k.txtPrzepracował1.Text = "52"
                k.txtWynagrodzenieUzupełniane1.Text = "4000"
                k.txtWynagrodzeniePrzyjmowane1.Text = "1000"
                Assert.Equal(Kw("5 177,40"), k.lblPodstawaWynagrodzenie1.Text)
                ' The benefit takes the same supplemented 4000 ("Przepisz") and paid 2200 less
                ' 301,62 = 1 898,38: 6 212,88.
                k.btnPrzepisz.PerformClick()
                k.txtZasiłekPrzyjmowane1.Text = "2200"
                Assert.Equal("4000", k.txtZasiłekUzupełniane1.Text)
                Assert.Equal(Kw("6 212,88"), k.lblPodstawaZasiłek1.Text)
                ' Only the first quarter has amounts, so both quarterly sums equal its bases.
                Assert.Equal(Kw("5 177,40"), k.lblPodstawaWynagrodzeńKwartalna.Text)
                Assert.Equal(Kw("6 212,88"), k.lblPodstawaZasiłkówKwartalna.Text)

                k.btnZapiszZamknij.PerformClick()
                Assert.False(k.Visible)
                ' Averaged over 12 months: 431,45 and 517,74, added to the monthly 3 451,60.
                Assert.Equal(Kw("5 177,40"), g.lblSumaskładnikówKwartalnychWynagrodzenia.Text)
                Assert.Equal("12", g.lblIlośćMiesięcyDoŚredniejKwartalnaWynagrodzenia.Text)
                Assert.Equal("431,45", g.lblKwartalnaPodstawaŚwiadczeńWynagrodzenia.Text)
                Assert.Equal(Kw("6 212,88"), g.lblSumaSkładnikówKwartalnychZasiłki.Text)
                Assert.Equal("12", g.lblIlośćMiesięcyDoŚredniejKwartalnaZasiłki.Text)
                Assert.Equal("517,74", g.lblKwartalnaPodstawaŚwiadczeńZasiłki.Text)
                Assert.Equal(Kw("3 883,05"), g.lblSumaPodstawaWynagrodzenie.Text)
                Assert.Equal(Kw("3 969,34"), g.lblSumaPodstawaZasiłek.Text)
                ' After a save the main window's button switches to the edit caption.
                Assert.Equal("Edytuj dane składników kwartalnych", g.btnSkładnikiKwartalne.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub KwartalneObliczProcentNajwyżej1371IZmianaDomyślnychDniPracy()
        Dim k As frmSkładnikiKwartalne = Nothing
        Dim otwartePoOdmowie As Boolean
        Dim komunikaty = Ui.Wykonaj(
            Sub()
                Wprowadź()
                Dim g = Ui.Okna.frmKalkulatorWynagrodzeń
                k = Otwórz(g.tabKwartalne, g.btnSkładnikiKwartalne, Function() Ui.Okna.frmSkładnikiKwartalne)
                k.txtPrzepracował1.Text = "52"
                k.txtWynagrodzenieUzupełniane1.Text = "4000"
                k.txtWynagrodzeniePrzyjmowane1.Text = "1000"
                ' Clicking "Oblicz" for quarter 1 opens the percentage window, and the actions run
                ' inside it. The first save with empty fields raises "Dane niekompletne". Then
                ' 1500 / 10000 shows 15,00 and is refused.
                Ui.WOknie(Function() Ui.Okna.frmKwartalnyProcentSkładek,
                       Sub(o)
                           o.btnZapiszZamknij.PerformClick()
                           o.txtPrzychód.Text = "10000"
                           o.txtSkładki.Text = "1500"
                           Assert.Equal("15,00", o.lblProcent.Text)
                           o.btnZapiszZamknij.PerformClick()
                           otwartePoOdmowie = o.Visible
                           ' A negative amount is cleared and raises "nie może być ujemna". Then
                           ' 1000 / 10000 = 10% is accepted, and the save copies it into
                           ' nmrProcent1.
                           o.txtSkładki.Text = "-100"
                           Assert.Equal("", o.txtSkładki.Text)
                           o.txtSkładki.Text = "1000"
                           o.btnZapiszZamknij.PerformClick()
                       End Sub,
                       Sub() k.btnObliczMiesiąc1.PerformClick())
            End Sub)
        Assert.Equal(3, komunikaty.Count)
        Assert.Contains("Dane niekompletne", komunikaty(0))
        Assert.Contains("nie może być większy niż 13,71%", komunikaty(1))
        Assert.Contains("nie może być ujemna", komunikaty(2))
        Assert.True(otwartePoOdmowie)
        ' 10%: 5000 less 500 = 4500 plus 1000 less 100 = 900.
        Ui.BezKomunikatów(
            Sub()
                Assert.Equal(10D, k.nmrProcent1.Value)
                Assert.Equal(Kw("5 400,00"), k.lblPodstawaWynagrodzenie1.Text)
            End Sub)

        Dim d As frmZmianaDniPracyKwartału = Nothing
        komunikaty = Ui.Wykonaj(
            Sub()
                ' The day-change window opens on the first quarter with its default 65. Typing
                ' "6a" clears the box and gives the single "musi być liczbą" message.
                k.btnZmieńDniPracy.PerformClick()
                d = Ui.Okna.frmZmianaDniPracyKwartału
                Assert.Equal("III kwartał 2019", d.lblMiesiąc1.Text)
                Assert.Equal("65", d.txtMiałPrzepracowaćMiesiąc1.Text)
                d.txtMiałPrzepracowaćMiesiąc1.Text = "6a"
                Assert.Equal("", d.txtMiałPrzepracowaćMiesiąc1.Text)
                d.txtMiałPrzepracowaćMiesiąc1.Text = "60"
            End Sub)
        Assert.Contains("Ilość dni musi być liczbą", Assert.Single(komunikaty))
        komunikaty = Ui.Wykonaj(Sub() d.btnZapiszZamknij.PerformClick(), DialogResult.No)
        Assert.Contains("Czy na pewno chcesz zastąpić wartości domyślne własnymi?", Assert.Single(komunikaty))
        komunikaty = Ui.Wykonaj(
            Sub()
                Assert.Equal("65", k.txtMiałPrzepracowaćKwartał1.Text)
                d.btnZapiszZamknij.PerformClick()
                Assert.False(d.Visible)
                Assert.Equal("60", k.txtMiałPrzepracowaćKwartał1.Text)
                ' 4000 / 52 * 60 = 4 615,38 less 10% = 4 153,85, plus 900.
                Assert.Equal(Kw("5 053,85"), k.lblPodstawaWynagrodzenie1.Text)
                ' The days worked may not exceed the new count.
                k.txtPrzepracował1.Text = "61"
                Assert.Equal("", k.txtPrzepracował1.Text)
                Assert.Equal("0,00", k.lblPodstawaWynagrodzenie1.Text)
                Assert.True(k.btnPrzywróćDomyślne.Enabled)
                ' Restoring asks first and then confirms (komunikaty 2 and 3). It puts 65 back and
                ' disables the button again until the next change.
                k.btnPrzywróćDomyślne.PerformClick()
                Assert.Equal("65", k.txtMiałPrzepracowaćKwartał1.Text)
                Assert.False(k.btnPrzywróćDomyślne.Enabled)
            End Sub)
        Assert.Equal(4, komunikaty.Count)
        Assert.Contains("czyli 60!", komunikaty(1))
        Assert.Contains("Czy na pewno chcesz przywrócić domyślne", komunikaty(2))
        Assert.Contains("zostały przywrócone", komunikaty(3))
    End Sub

    <Fact>
    Public Sub KwartalnePrzeliczDlaKwartałuZJednymIDwomaMiesiącami()
        Dim komunikaty = Ui.Wykonaj(
            Sub()
                ' Hired 15 August 2019, August counted (Yes): the III quarter has August and
                ' September, 65 - 23 July days = 42; the quarters before it none.
                Wprowadź(New Date(2019, 8, 15))
                Dim g = Ui.Okna.frmKalkulatorWynagrodzeń
                Dim k = Otwórz(g.tabKwartalne, g.btnSkładnikiKwartalne, Function() Ui.Okna.frmSkładnikiKwartalne)
                Assert.Equal({"2", "0", "0", "0"}, {k.lblMiesięcy1.Text, k.lblMiesięcy2.Text, k.lblMiesięcy3.Text, k.lblMiesięcy4.Text})
                Assert.Equal("42", k.txtMiałPrzepracowaćKwartał1.Text)
                ' With two counted months in all four quarters, the averaging divisor is 2, not
                ' 12.
                Assert.Equal("2", k.lblIlośćMiesięcyDoŚredniej.Text)
                ' Quarters without counted months have their inputs and "Przelicz" disabled.
                Assert.False(k.txtPrzepracował2.Enabled)
                Assert.False(k.btnWynagrodzeniePrzelicz2.Enabled)
                Assert.True(k.btnWynagrodzeniePrzelicz1.Enabled)
                ' With no amount typed yet, "Przelicz" refuses with komunikaty(1) and opens
                ' nothing.
                k.btnWynagrodzeniePrzelicz1.PerformClick()

                ' 3000 for 15 August - 30 September (47 days) to the 61 days of both months:
                ' 3000 / 47 * 61 = 3 893,62, less 13,71% = 3 359,80.
                k.txtPrzepracował1.Text = "42"
                k.txtWynagrodzenieUzupełniane1.Text = "3000"
                Ui.WOknie(Function() Ui.Okna.frmPrzelicz,
                       Sub(o)
                           ' The recalculation window counts calendar days, not working days. It
                           ' uses 31 + 30 = 61 for August and September, and 17 + 30 = 47 from 15
                           ' August on.
                           Assert.Equal("61", o.txtDniKwartału.Text)
                           Assert.Equal("47", o.txtDniDoKońcaKwartału.Text)
                           Assert.Equal(Kw("3 893,62"), o.lblSkładnikPrzeliczony.Text)
                           o.btnZapiszZamknij.PerformClick()
                       End Sub,
                       Sub() k.btnWynagrodzeniePrzelicz1.PerformClick())
                ' On save the recalculated amount replaces the typed 3000 and is formatted with
                ' grouping.
                Assert.Equal(Kw("3 893,62"), k.txtWynagrodzenieUzupełniane1.Text)
                Assert.Equal(Kw("3 359,80"), k.lblPodstawaWynagrodzenie1.Text)
                ' "Anuluj" keeps the amount typed in (3000 less 13,71%) and the windows usable.
                k.txtZasiłekUzupełniane1.Text = "3000"
                ' The benefit side uses its own "Przelicz" button and amount box, independent of
                ' the pay side.
                Ui.WOknie(Function() Ui.Okna.frmPrzelicz, Sub(o) o.btnAnuluj.PerformClick(),
                       Sub() k.btnZasiłekPrzelicz1.PerformClick())
                Assert.Equal("3000", k.txtZasiłekUzupełniane1.Text)
                Assert.Equal(Kw("2 588,70"), k.lblPodstawaZasiłek1.Text)
                ' Both windows must be enabled again after the recalculation window closes,
                ' whether by save or by cancel.
                Assert.True(k.Enabled)
                Assert.True(g.Enabled)

                ' Hired 15 September instead: September alone, 65 - 23 - 21 = 21 days, and 3000
                ' for 16 days to 30 days: 3000 / 16 * 30 = 5 625,00.
                ZmieńDatęZatrudnienia(New Date(2019, 9, 15))
                k = Otwórz(g.tabKwartalne, g.btnSkładnikiKwartalne, Function() Ui.Okna.frmSkładnikiKwartalne)
                Assert.Equal("1", k.lblMiesięcy1.Text)
                Assert.Equal("21", k.txtMiałPrzepracowaćKwartał1.Text)
                k.txtPrzepracował1.Text = "21"
                k.txtZasiłekUzupełniane1.Text = "3000"
                Ui.WOknie(Function() Ui.Okna.frmPrzelicz,
                       Sub(o)
                           ' September has 30 calendar days, and 15 to 30 September are the 16
                           ' days the 3000 covers.
                           Assert.Equal("30", o.txtDniKwartału.Text)
                           Assert.Equal("16", o.txtDniDoKońcaKwartału.Text)
                           o.btnZapiszZamknij.PerformClick()
                       End Sub,
                       Sub() k.btnZasiłekPrzelicz1.PerformClick())
                Assert.Equal(Kw("5 625,00"), k.txtZasiłekUzupełniane1.Text)
                ' A refused paid benefit leaves 5 625,00 less 13,71% taken once.
                k.txtZasiłekPrzyjmowane1.Text = "x"
                Assert.Equal(Kw("4 853,81"), k.lblPodstawaZasiłek1.Text)
            End Sub)
        Assert.Equal(4, komunikaty.Count)
        Assert.Contains("musi być liczbą", komunikaty(3))
        Assert.Contains("wypada w trakcie miesiąca", komunikaty(0))
        Assert.Contains("Wprowadź najpierw kwotę składnika kwartalnego do przeliczenia!", komunikaty(1))
        Assert.Contains("wypada w trakcie miesiąca", komunikaty(2))
    End Sub

    <Fact>
    Public Sub SkładnikiRoczneStałeIZmienneZapisująPodstawęRocznąWOknieGłównym()
        Ui.BezKomunikatów(
            Sub()
                Wprowadź()
                Dim g = Ui.Okna.frmKalkulatorWynagrodzeń
                Dim r = Otwórz(g.tabRoczne, g.btnSkładnikiRoczne, Function() Ui.Okna.frmSkładnkiRoczne)
                Assert.True(r.Visible)
                ' For October 2019 the annual components come from the previous calendar year,
                ' 2018, with 251 working days over 12 months.
                Assert.Equal("2018", r.lblRok.Text)
                Assert.Equal("251", r.txtMiałPrzepracowaćRok.Text)
                Assert.Equal("12", r.lblMiesięcy.Text)

                ' Supplemented as fixed components: only less 13,71%. Pay 12000 -> 10 354,80 and
                ' 6000 -> 5 177,40; benefit 2400 -> 2 070,96 and the same 6000 ("Przepisz").
                Assert.True(r.rdbSkładnikiStałe.Checked)
                r.txtWynagrodzeniePrzyjmowane1.Text = "12000"
                r.txtWynagrodzenieUzupełniane1.Text = "6000"
                r.btnPrzepisz.PerformClick()
                r.txtZasiłekPrzyjmowane1.Text = "2400"
                ' Pay base: 10 354,80 + 5 177,40 = 15 532,20. Benefit base: 2 070,96 + 5 177,40 =
                ' 7 248,36.
                Assert.Equal(Kw("15 532,20"), r.lblPodstawaWynagrodzenieRoczne.Text)
                Assert.Equal(Kw("7 248,36"), r.lblPodstawaZasiłekRoczne.Text)

                ' As variable components the supplemented part waits for the days worked, then
                ' goes to the year's days: 5 177,40 / 200 * 251 = 6 497,64.
                r.rdbSkładnikiZmienne.PerformClick()
                Assert.False(r.txtWynagrodzenieUzupełniane1.Enabled)
                ' Right after switching to variable components, only the paid 10 354,80 counts,
                ' because the supplemented part is disabled and waits for the days worked.
                Assert.Equal(Kw("10 354,80"), r.lblPodstawaWynagrodzenieRoczne.Text)
                r.txtPrzepracował.Text = "200"
                Assert.True(r.txtWynagrodzenieUzupełniane1.Enabled)
                ' 10 354,80 + 6 497,64 = 16 852,44 for pay, and 2 070,96 + 6 497,64 = 8 568,60 for
                ' the benefit.
                Assert.Equal(Kw("16 852,44"), r.lblPodstawaWynagrodzenieRoczne.Text)
                Assert.Equal(Kw("8 568,60"), r.lblPodstawaZasiłekRoczne.Text)

                r.btnZapiszZamknij.PerformClick()
                Assert.False(r.Visible)
                ' Over 12 months: 1 404,37 and 714,05, added to the monthly 3 451,60.
                Assert.Equal(Kw("16 852,44"), g.lblSumaSkładnikówRocznychWynagrodzenia.Text)
                Assert.Equal("12", g.lblIlośćMiesięcyDoŚredniejRoczneWynagrodzenia.Text)
                Assert.Equal(Kw("1 404,37"), g.lblRocznaPodstawaŚwiadczeńWynagrodzenia.Text)
                Assert.Equal(Kw("8 568,60"), g.lblSumaSkładnikówRocznychZasiłek.Text)
                Assert.Equal("12", g.lblIlośćMiesięcyDoŚredniejRoczneZasiłek.Text)
                Assert.Equal("714,05", g.lblRocznaPodstawaŚwiadczeńZasiłki.Text)
                Assert.Equal(Kw("4 855,97"), g.lblSumaPodstawaWynagrodzenie.Text)
                Assert.Equal(Kw("4 165,65"), g.lblSumaPodstawaZasiłek.Text)
                ' As with the quarterly window, a save changes the main window's button to the
                ' edit caption.
                Assert.Equal("Edytuj dane składników rocznych", g.btnSkładnikiRoczne.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub RoczneProcentNajwyżej1371DniNajwyżej251IDzielnikNowegoPracownika()
        Dim komunikaty = Ui.Wykonaj(
            Sub()
                ' Hired 1 March 2018: March to December, 10 months.
                Wprowadź(New Date(2018, 3, 1))
                Dim g = Ui.Okna.frmKalkulatorWynagrodzeń
                Dim r = Otwórz(g.tabRoczne, g.btnSkładnikiRoczne, Function() Ui.Okna.frmSkładnkiRoczne)
                ' A hire date on the first of a month asks nothing and counts that month, so March
                ' to December gives 10.
                Assert.Equal("10", r.lblMiesięcy.Text)
                Assert.Equal("Pracownik zatrudniony w dniu 1 marca 2018", r.lblDataZatrudnieniaPracownikaText.Text)

                r.txtWynagrodzeniePrzyjmowane1.Text = "12000"
                ' The percentage goes no higher than 13,71; 13,70 gives 12000 - 1644 = 10 356,00.
                r.nmrProcent1.Text = "20"
                Assert.Equal(13.71D, r.nmrProcent1.Value)
                r.nmrProcent1.UpButton()
                Assert.Equal(13.71D, r.nmrProcent1.Value)
                r.nmrProcent1.DownButton()
                Assert.Equal(Kw("10 356,00"), r.lblPodstawaWynagrodzenieRoczne.Text)
                ' UpButton returns the percentage to 13,71 before the save, so the saved base is
                ' 10 354,80.
                r.nmrProcent1.UpButton()
                ' No more days worked than the year's 251.
                r.rdbSkładnikiZmienne.PerformClick()
                ' 252 is above the year's 251 days. It is cleared, and this is the test's only
                ' message, "nie większą od 251".
                r.txtPrzepracował.Text = "252"
                Assert.Equal("", r.txtPrzepracował.Text)
                ' Switching back to fixed components leaves the paid 12000 as the whole base.
                r.rdbSkładnikiStałe.PerformClick()

                ' 10 354,80 over 10 months.
                r.btnZapiszZamknij.PerformClick()
                Assert.Equal("10", g.lblIlośćMiesięcyDoŚredniejRoczneWynagrodzenia.Text)
                ' 10 354,80 / 10 = 1 035,48.
                Assert.Equal(Kw("1 035,48"), g.lblRocznaPodstawaŚwiadczeńWynagrodzenia.Text)
            End Sub)
        Assert.Contains("nie większą od 251", Assert.Single(komunikaty))

        ' A mid-month hire date answered No leaves March out of the count. The saved annual base
        ' is averaged again over 9 months without the annual window being reopened.
        komunikaty = Ui.Wykonaj(Sub() ZmieńDatęZatrudnienia(New Date(2018, 3, 15)), DialogResult.No)
        Assert.Contains("wypada w trakcie miesiąca", Assert.Single(komunikaty))
        Ui.BezKomunikatów(
            Sub()
                ' 15 March with March not counted: 9 months, 10 354,80 / 9 = 1 150,53.
                Dim g = Ui.Okna.frmKalkulatorWynagrodzeń
                ' The annual window's own month count follows the new date too.
                Assert.Equal("9", Ui.Okna.frmSkładnkiRoczne.lblMiesięcy.Text)
                Assert.Equal("9", g.lblIlośćMiesięcyDoŚredniejRoczneWynagrodzenia.Text)
                Assert.Equal(Kw("1 150,53"), g.lblRocznaPodstawaŚwiadczeńWynagrodzenia.Text)
                ' Hired in the settlement year: no annual components at all.
                ZmieńDatęZatrudnienia(New Date(2019, 2, 1))
                ' A hire date inside 2019, the settlement year, disables the annual button, clears
                ' the entered amount and resets the averaged base to 0,00. 1 February is not
                ' mid-month, so no question is asked.
                Assert.False(g.btnSkładnikiRoczne.Enabled)
                Assert.Equal("", Ui.Okna.frmSkładnkiRoczne.txtWynagrodzeniePrzyjmowane1.Text)
                Assert.Equal("0,00", g.lblRocznaPodstawaŚwiadczeńWynagrodzenia.Text)
            End Sub)
    End Sub
End Class
