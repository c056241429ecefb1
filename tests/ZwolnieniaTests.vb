''' <summary>
''' "Dane zwolnień lekarskich" (frmZwolnienia) and what the main window works out from it: the day
''' counts, the settlement period, sick pay and the benefits with their "Zobacz wyliczenie" windows,
''' and the minimum-base rules (working-time fraction, first year of work, young worker, employment
''' date).
''' </summary>
Public Class ZwolnieniaTests
    Inherits TestOkien


    ''' <summary>Runs the action on the UI thread; the texts of its message boxes, group separators as plain spaces.</summary>
    Private Shared Function Komunikaty(akcja As Action, Optional odpowiedź As DialogResult = DialogResult.Yes) As String()
        Return Ui.Wykonaj(akcja, odpowiedź).Select(Function(t) t.Replace(ChrW(160), " ")).ToArray()
    End Function

    ''' <summary>Enters period n: its kind (Wynagrodzenie, Zasiłek, Opiekuńczy), days from-to of the month, its percentage.</summary>
    Private Shared Sub Okres(z As frmZwolnienia, n As Integer, rodzaj As String, od As Integer, doDnia As Integer, procent As String, Optional miesiąc As Integer = 3, Optional rok As Integer = 2019)
        CType(z.Controls.Find("rdb" & rodzaj & n, True)(0), RadioButton).PerformClick()
        CType(z.Controls.Find("dtpOd" & n, True)(0), DateTimePicker).Value = New Date(rok, miesiąc, od)
        CType(z.Controls.Find("dtpDo" & n, True)(0), DateTimePicker).Value = New Date(rok, miesiąc, doDnia)
        If procent <> "" Then CType(z.Controls.Find("cmbProcent" & n, True)(0), ComboBox).Text = procent
    End Sub

    ''' <summary>Shows the main window and opens "Dane zwolnień lekarskich" by its button.</summary>
    Private Shared Function Zwolnienia(ByRef g As frmKalkulatorWynagrodzeń) As frmZwolnienia
        g = Ui.Okna.frmKalkulatorWynagrodzeń
        g.Show()
        g.btnZwolnienia.PerformClick()
        Return Ui.Okna.frmZwolnienia
    End Function

    ''' <summary>
    ''' The month's pay, then "Składniki miesięczne" with the same gross pay in every month of the
    ''' year before for both bases, saved: its base (gross less 13,71%) goes to the main window.
    ''' </summary>
    Private Shared Sub SkładnikiMiesięczne(g As frmKalkulatorWynagrodzeń, brutto As String)
        g.btnWynagrodzenieZaBM.PerformClick()
        Ui.Okna.frmWynagrodzenieZaBM.txtWynagrodzeniePotrącane.Text = brutto
        Ui.Okna.frmWynagrodzenieZaBM.btnZapiszZamknij.PerformClick()
        g.btnSkładnikiMiesięczne.PerformClick()
        Dim m = Ui.Okna.frmSkładnikiMiesięczne
        m.btnWypełnijDni.PerformClick()
        m.txtStałeWynagrodzenieMiesiąc1.Text = brutto
        m.txtStałeZasiłekMiesiąc1.Text = brutto
        m.btnWypełnijKwoty.PerformClick()
        m.btnZapiszZamknij.PerformClick()
    End Sub

    ''' <summary>Label texts with the non-breaking group separator made a plain space.</summary>
    Private Shared Function Teksty(ParamArray etykiety As Control()) As String()
        Return etykiety.Select(Function(l) l.Text.Replace(ChrW(160), " ")).ToArray()
    End Function

    <Fact>
    Public Sub PięćOkresówWMarcu2019DajeDniKażdegoRodzajuIOkresRozliczeniowy()
        Ui.BezKomunikatów(
            Sub()
                Dim g As frmKalkulatorWynagrodzeń = Nothing
                Dim z = Zwolnienia(g)
                Okres(z, 1, "Wynagrodzenie", 1, 3, "80%")    ' 3 days
                Okres(z, 2, "Wynagrodzenie", 5, 6, "100%")   ' 2 days
                Okres(z, 3, "Opiekuńczy", 8, 9, "")          ' 2 days, 80% set by the kind
                Okres(z, 4, "Zasiłek", 11, 14, "70%")        ' 4 days
                Okres(z, 5, "Zasiłek", 16, 20, "100%")       ' 5 days
                Assert.Equal("80%", z.cmbProcent3.Text)
                Assert.Equal("16", z.lblSumaDniChoroby.Text)
                z.btnZapiszZamknij.PerformClick()

                Assert.False(z.Visible)
                Assert.Equal({"3", "2", "4", "0", "5", "2"},
                             Teksty(g.lblDniWynagrodzeniaChorobowego80, g.lblDniWynagrodzeniaChorobowego100, g.lblDniZasiłkuChorobowego70,
                                    g.lblDniZasiłkuChorobowego80, g.lblDniZasiłkuChorobowego100, g.lblDniZasiłkuOpiekuńczego))
                Assert.Equal("16", g.lblIlośćDniChoroby.Text)   ' 3 + 2 + 4 + 5 + 2 care days
                Assert.Equal({"marzec", "2019", "marzec", "2019", "marzec", "2019"},
                             Teksty(g.lblOkresRozliczeniowyMiesiąc, g.lblOkresRozliczeniowyRok, g.lblMiesiącRozliczeniowyKwartalny,
                                    g.lblRokRozliczeniowyKwartalny, g.lblMiesiącRozliczeniowyRoczny, g.lblRokRozliczeniowyRoczny))
                Assert.Equal("Edytuj dane zwolnień lekarskich", g.btnZwolnienia.Text)
                ' From 2017 the first year of work no longer lowers the minimum base: the box goes.
                Assert.False(g.chbPierwszyRokPracy.Visible)

                ' Editing the same month again: period 5 becomes 80%, its days move with it.
                g.btnZwolnienia.PerformClick()
                z.cmbProcent5.Text = "80%"
                z.btnZapiszZamknij.PerformClick()
                Assert.Equal({"0", "5"}, Teksty(g.lblDniZasiłkuChorobowego100, g.lblDniZasiłkuChorobowego80))
                Assert.Equal("16", g.lblIlośćDniChoroby.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub OkresyNakładająceSięZInnegoMiesiącaIBezProcentuNieDająSięZapisać()
        Dim g As frmKalkulatorWynagrodzeń = Nothing, z As frmZwolnienia = Nothing
        ' Each refused save shows one message, keeps the window open and gives the main window nothing.
        Dim odmowa = Sub()
                         Dim msgs = Ui.Wykonaj(
                             Sub()
                                 z.btnZapiszZamknij.PerformClick()
                                 Assert.True(z.Visible, "saved in spite of a warning")
                                 Assert.Equal("0", g.lblIlośćDniChoroby.Text)
                                 Assert.Equal("Wprowadź dane zwolnień lekarskich", g.btnZwolnienia.Text)
                             End Sub)
                         Assert.Single(msgs)
                         Assert.Contains("W formularzu wykryto błędy!", msgs(0))
                     End Sub

        ' Period 1 without its percentage.
        Ui.BezKomunikatów(
            Sub()
                z = Zwolnienia(g)
                Okres(z, 1, "Wynagrodzenie", 1, 10, "")
                Assert.Equal("10", z.lblIlośćDni1.Text)
                Assert.Equal("Wybierz procent!", z.lblKomunikatProcent1.Text)
            End Sub)
        odmowa()

        ' Period 2 moved back onto period 1's last day.
        Ui.BezKomunikatów(
            Sub()
                z.cmbProcent1.Text = "80%"
                Assert.Equal("", z.lblKomunikatProcent1.Text)
                Okres(z, 2, "Zasiłek", 11, 15, "80%")
                z.dtpOd2.Value = New Date(2019, 3, 10)
                Assert.Equal("Okresy zwolnień pokrywają się!", z.lblKomunikat2.Text)
                Assert.Equal("0", z.lblIlośćDni2.Text)
            End Sub)
        odmowa()

        ' Period 2 ending in the next month.
        Ui.BezKomunikatów(
            Sub()
                z.dtpOd2.Value = New Date(2019, 3, 11)
                Assert.Equal("", z.lblKomunikat2.Text)
                z.dtpDo2.Value = New Date(2019, 4, 2)
                Assert.Equal("Nieprawidłowy miesiąc!", z.lblKomunikat2.Text)
                Assert.Equal("0", z.lblIlośćDni2.Text)
            End Sub)
        odmowa()

        ' Period 3 without its percentage (periods 3-5 are checked as periods 1 and 2 are).
        Ui.BezKomunikatów(
            Sub()
                z.dtpDo2.Value = New Date(2019, 3, 15)
                Assert.Equal("", z.lblKomunikat2.Text)
                Okres(z, 3, "Zasiłek", 16, 20, "")
                Assert.Equal("5", z.lblIlośćDni3.Text)
                Assert.Equal("Wybierz procent!", z.lblKomunikatProcent3.Text)
            End Sub)
        odmowa()

        ' All mended: 10 days of sick pay 80%, 5 + 5 of sickness benefit 80%.
        Ui.BezKomunikatów(
            Sub()
                z.cmbProcent3.Text = "80%"
                z.btnZapiszZamknij.PerformClick()
                Assert.False(z.Visible)
                Assert.Equal("10", g.lblDniWynagrodzeniaChorobowego80.Text)
                Assert.Equal("10", g.lblDniZasiłkuChorobowego80.Text)
                Assert.Equal("20", g.lblIlośćDniChoroby.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub WynagrodzenieIZasiłkiZPodstawIDniZgadzająSięZOknamiWyliczenia()
        Ui.BezKomunikatów(
            Sub()
                Dim g As frmKalkulatorWynagrodzeń = Nothing
                Dim z = Zwolnienia(g)
                Okres(z, 1, "Wynagrodzenie", 1, 3, "80%")
                Okres(z, 2, "Wynagrodzenie", 5, 6, "100%")
                Okres(z, 3, "Zasiłek", 8, 11, "70%")
                Okres(z, 4, "Zasiłek", 13, 17, "100%")
                Okres(z, 5, "Opiekuńczy", 19, 20, "")
                z.btnZapiszZamknij.PerformClick()
                Assert.False(g.btnZobaczWyliczenieWynagrodzenia.Enabled)
                ' The monthly bases as "Składniki miesięczne" writes them: 3000 less 13,71% (411,30).
                g.lblPodstawaWynagrodzenie.Text = 2588.7.ToString("n2")
                g.lblPodstawaZasiłek.Text = 2588.7.ToString("n2")

                ' Sick pay: 80% = 2070,96 / 30 = 69,03 a day x 3 = 207,09; 100%: 2588,70 / 30 = 86,29 x 2 = 172,58.
                Assert.Equal("379,67", g.lblWynagrodzenieChorobowe.Text)
                ' Sickness benefit: 70% = 1812,09 / 30 = 60,40 x 4 = 241,60; 100%: 86,29 x 5 = 431,45.
                Assert.Equal("673,05", g.lblZasiłekChorobowy.Text)
                ' Care benefit: 80% = 69,03 a day x 2.
                Assert.Equal("138,06", g.lblZasiłekOpiekuńczy.Text)

                g.btnZobaczWyliczenieWynagrodzenia.PerformClick()
                Dim ww = Ui.Okna.frmZobaczWyliczenieWynagrodzenia
                Assert.Equal({"2 588,70", "3", "2 070,96", "69,03", "207,09", "2", "86,29", "172,58", "379,67"},
                             Teksty(ww.lblPodstawaWynagrodzenia, ww.lblDni80, ww.lblProcentPodstaw80, ww.lblDzienna80, ww.lblWynagrodzenie80,
                                    ww.lblDni100, ww.lblDzienna100, ww.lblWynagrodzenie100, ww.lblWynagrodzenieChorobowe))

                g.btnZobaczWyliczenieZasiłku.PerformClick()
                Dim wz = Ui.Okna.frmWyliczenieZasiłkuChorobowego
                Assert.Equal({"4", "1 812,09", "60,40", "241,60", "0", "5", "86,29", "431,45", "673,05", "673,05"},
                             Teksty(wz.lblDni70, wz.lblProcentPodstawy70, wz.lblDzienna70, wz.lblZasiłek70, wz.lblDni80,
                                    wz.lblDni100, wz.lblDzienna100, wz.lblZasiłek100, wz.lblZasiłekChorobowy, wz.lblZasiłekPoZmniejszeniu))

                g.btnZobaczWyliczenieOpiekuńczego.PerformClick()
                Dim wo = Ui.Okna.frmWyliczenieZasiłkuOpiekuńczego
                Assert.Equal({"2", "2 588,70", "2 070,96", "69,03", "138,06", "138,06", "138,06"},
                             Teksty(wo.lblDni80, wo.lblPodstawaZasiłku, wo.lblProcentPodstawy80, wo.lblDzienna80, wo.lblZasiłek80,
                                    wo.lblZasiłekChorobowy, wo.lblZasiłekPoZmniejszeniu))
            End Sub)
    End Sub

    <Fact>
    Public Sub NajniższaPodstawa2019ZależyOdEtatuINieDotyczyMłodocianego()
        Dim g As frmKalkulatorWynagrodzeń = Nothing
        ' Both bases, then sick pay and sickness benefit, each 5 days at 80%.
        Dim kwoty = Function() String.Join(" / ", Teksty(g.lblSumaPodstawaWynagrodzenie, g.lblSumaPodstawaZasiłek, g.lblWynagrodzenieChorobowe, g.lblZasiłekChorobowy))
        ' 1000 a month gives 862,90 (less 13,71%), below the 2019 minimum 2250 less 308,48 = 1941,52;
        ' 80% of it = 1553,22 / 30 = 51,77 a day x 5 = 258,85.
        Dim msgs = Komunikaty(
            Sub()
                Dim z = Zwolnienia(g)
                Okres(z, 1, "Wynagrodzenie", 1, 5, "80%")
                Okres(z, 2, "Zasiłek", 6, 10, "80%")
                z.btnZapiszZamknij.PerformClick()
                SkładnikiMiesięczne(g, "1000")
                Assert.Equal("862,90", g.lblPodstawaWynagrodzenie.Text)
                Assert.Equal("1 941,52 / 1 941,52 / 258,85 / 258,85", kwoty())
            End Sub)
        Assert.Equal(2, msgs.Length)
        Assert.All(msgs, Sub(t) Assert.Contains("niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2019 roku i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty 1 941,52 zł.", t))

        ' A young worker has no minimum: ticking the box lowers both bases at once (23,01 a day x 5).
        Ui.BezKomunikatów(
            Sub()
                g.chbPracownikMłodociany.Checked = True
                Assert.Equal("862,90 / 862,90 / 115,05 / 115,05", kwoty())
            End Sub)
        msgs = Komunikaty(
            Sub()
                g.chbPracownikMłodociany.Checked = False
                Assert.Equal("1 941,52 / 1 941,52 / 258,85 / 258,85", kwoty())
            End Sub)
        Assert.Equal(2, msgs.Length)

        ' Half time: the minimum is 1125 less 154,24 = 970,76 (80% = 776,61 / 30 = 25,89 a day x 5).
        msgs = Komunikaty(
            Sub()
                g.cmbEtatDrugie.SelectedIndex = 1
                Assert.Equal("970,76 / 970,76 / 129,45 / 129,45", kwoty())
            End Sub)
        Assert.Equal(2, msgs.Length)
        Assert.All(msgs, Sub(t) Assert.Contains("Wymiar etatu został zmieniony.", t))

        ' 3/2 is above a full time: refused, the numerator goes back to 1.
        msgs = Komunikaty(
            Sub()
                g.cmbEtatPierwsze.SelectedIndex = 2
                Assert.Equal("1", g.cmbEtatPierwsze.Text)
                Assert.Equal("2", g.cmbEtatDrugie.Text)
                Assert.Equal("970,76 / 970,76 / 129,45 / 129,45", kwoty())
            End Sub)
        Assert.Contains(msgs, Function(t) t.Contains("Program nie obsługuje wymiarów etatu większych niż 1/1."))

        ' Back to full time: the base goes up to the full minimum again.
        msgs = Komunikaty(
            Sub()
                g.cmbEtatDrugie.SelectedIndex = 0
                Assert.Equal("1 941,52 / 1 941,52 / 258,85 / 258,85", kwoty())
            End Sub)
        Assert.Equal(2, msgs.Length)
        Assert.All(msgs, Sub(t) Assert.Contains("czyli kwoty 1 941,52 zł.", t))
    End Sub

    <Fact>
    Public Sub DataZatrudnieniaWyznaczaMiesiąceAPierwszyRokPracyNajniższąPodstawęW2016()
        Dim g As frmKalkulatorWynagrodzeń = Nothing
        Dim kwoty = Function() String.Join(" / ", Teksty(g.lblSumaPodstawaWynagrodzenie, g.lblSumaPodstawaZasiłek, g.lblWynagrodzenieChorobowe, g.lblZasiłekChorobowy))
        ' The months "Składniki miesięczne" offers for the average, newest first.
        Dim miesiące = Function()
                           Dim m = Ui.Okna.frmSkładnikiMiesięczne
                           Return String.Join(", ", Teksty(m.lblMiesiąc1, m.lblMiesiąc4, m.lblMiesiąc5, m.lblMiesiąc6, m.lblMiesiąc12))
                       End Function
        ' The user picks the employment date and leaves the picker.
        Dim zatrudniony = Function(d As Date, sprawdź As Action, odpowiedź As DialogResult) Komunikaty(
                              Sub()
                                  g.dtpDzieńZatrudnienia.Value = d
                                  Ui.Podnieś("OnLeave", g.dtpDzieńZatrudnienia)
                                  sprawdź()
                              End Sub, odpowiedź)
        Ui.BezKomunikatów(
            Sub()
                Dim z = Zwolnienia(g)
                Okres(z, 1, "Wynagrodzenie", 1, 5, "80%", 3, 2016)
                Okres(z, 2, "Zasiłek", 6, 10, "80%", 3, 2016)
                z.btnZapiszZamknij.PerformClick()
                ' Before 2017 the first year of work has its own, lower minimum.
                Assert.True(g.chbPierwszyRokPracy.Visible)
                Assert.True(g.chbMiesiącZatrudnienia.Checked)
                Assert.Equal("Pracownik zatrudniony przed 1 stycznia 2015", g.chbMiesiącZatrudnienia.Text)
                Assert.False(g.dtpDzieńZatrudnienia.Visible)
                Ui.Podnieś("OnClick", g.chbMiesiącZatrudnienia)
                Assert.False(g.chbMiesiącZatrudnienia.Checked)
                Assert.True(g.dtpDzieńZatrudnienia.Visible)
                Assert.Equal(New Date(2014, 12, 31), g.dtpDzieńZatrudnienia.Value)
            End Sub)

        ' Employed after the first sick leave began: refused and put back.
        Dim msgs = zatrudniony(New Date(2016, 3, 15),
                               Sub()
                                   Assert.Equal(New Date(2014, 12, 31), g.dtpDzieńZatrudnienia.Value)
                                   Assert.Equal("luty 2016, listopad 2015, październik 2015, wrzesień 2015, marzec 2015", miesiące())
                               End Sub, DialogResult.Yes)
        Assert.Contains("Wprowadzono błędną datę!", Assert.Single(msgs))
        ' Employed on the first day of the settlement month: no months before it, no quarterly or annual pay.
        Assert.Empty(zatrudniony(New Date(2016, 3, 1),
                                 Sub()
                                     Assert.True(g.lblPracownikNowoZatrudnionyText.Visible)
                                     Assert.False(g.btnSkładnikiKwartalne.Enabled)
                                     Assert.False(g.btnSkładnikiRoczne.Enabled)
                                     Assert.Equal(", , , , ", miesiące())
                                 End Sub, DialogResult.Yes))
        ' Employed on 1 October 2015: October to February, 5 months.
        Assert.Empty(zatrudniony(New Date(2015, 10, 1),
                                 Sub()
                                     Assert.False(g.lblPracownikNowoZatrudnionyText.Visible)
                                     Assert.True(g.btnSkładnikiKwartalne.Enabled)
                                     Assert.True(g.btnSkładnikiRoczne.Enabled)
                                     Assert.Equal("luty 2016, listopad 2015, październik 2015, , ", miesiące())
                                 End Sub, DialogResult.Yes))
        ' Employed on 15 October 2015, October not taken as a whole month: November to February.
        msgs = zatrudniony(New Date(2015, 10, 15), Sub() Assert.Equal("luty 2016, listopad 2015, , , ", miesiące()), DialogResult.No)
        Assert.Contains("Dzień zatrudnienia pracownika wypada w trakcie miesiąca!", Assert.Single(msgs))

        ' 1000 a month gives 862,90, below the 2016 minimum of the second and later years:
        ' 1850 less 253,64 = 1596,36 (80% = 1277,09 / 30 = 42,57 a day x 5 = 212,85).
        msgs = Komunikaty(
            Sub()
                SkładnikiMiesięczne(g, "1000")
                Assert.Equal("4", g.lblIlośćMiesięcyDoŚredniej.Text)
                Assert.Equal("1 596,36 / 1 596,36 / 212,85 / 212,85", kwoty())
            End Sub)
        Assert.Equal(2, msgs.Length)
        Assert.All(msgs, Sub(t) Assert.Contains("dla 2016 roku dla pracowników w drugim i kolejnych latach pracy", t))
        ' First year of work: the minimum is 1480 less 202,91 = 1277,09 (80% = 1021,67 / 30 = 34,06 a day x 5).
        msgs = Komunikaty(
            Sub()
                g.chbPierwszyRokPracy.Checked = True
                Assert.Equal("1 277,09 / 1 277,09 / 170,30 / 170,30", kwoty())
            End Sub)
        Assert.Equal(2, msgs.Length)
        Assert.All(msgs, Sub(t) Assert.Contains("dla 2016 roku dla pracowników w pierwszym roku pracy czyli kwoty 1 277,09 zł.", t))
        ' 1480 a month gives exactly the first-year minimum, 1277,09: raised to 1596,36 for later
        ' years, then, in the first year, capped at that computed base again.
        Komunikaty(
            Sub()
                g.chbPierwszyRokPracy.Checked = False
                SkładnikiMiesięczne(g, "1480")
                g.chbPierwszyRokPracy.Checked = True
                Assert.Equal("1 277,09 / 1 277,09 / 170,30 / 170,30", kwoty())
            End Sub)
    End Sub
End Class
