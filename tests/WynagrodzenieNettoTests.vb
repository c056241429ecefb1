Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Reflection

''' <summary>
''' The month's pay (frmWynagrodzenieZaBM.WyliczenieWynagrodzeń), gross to net on the main window
''' (BruttoToNetto), the payroll printout (frmWydruk_LP) and the explanation windows, driven through
''' the program's windows. The month: sick pay at 80% 11-15 March 2019 (5 days), base salary
''' 4000,00 "podlegające potrąceniu", 8 hours of other absence, 168 hours to work (March 2019).
''' </summary>
Public Class WynagrodzenieNettoTests
    Inherits TestOkien

    'Tekst etykiety z twardą spacją grup cyfr ("n2" w pl-PL) zamienioną na zwykłą.
    Private Shared Function T(c As Control) As String
        ' Expected strings such as "3 142,87" need this; labels shown without digit grouping, such
        ' as lblDochód ("3005") or lblPodstawaChorobowa ("3074,69"), are compared through Text
        ' directly.
        Return c.Text.Replace(ChrW(160), " ")
    End Function

    ''' <summary>Main window, "Dane zwolnień lekarskich": one period at 80% (sick pay, or sickness benefit), saved.</summary>
    Private Shared Sub Zwolnienie(od As Date, dataDo As Date, Optional zasiłek As Boolean = False)
        ' The main window is shown first because every other window in these tests is opened from
        ' its buttons.
        Dim g = Ui.Okna.frmKalkulatorWynagrodzeń
        g.Show()
        g.btnZwolnienia.PerformClick()
        Dim z = Ui.Okna.frmZwolnienia
        ' The radio button picks the kind of period, and the percent index below follows the same
        ' choice: 0 with sick pay and 1 with the benefit. The expected figures assume 80% in both
        ' cases.
        If zasiłek Then z.rdbZasiłek1.PerformClick() Else z.rdbWynagrodzenie1.PerformClick()
        z.cmbProcent1.SelectedIndex = If(zasiłek, 1, 0)
        z.dtpOd1.Value = od
        z.dtpDo1.Value = dataDo
        ' Saving must come before Wynagrodzenie, whose sick-day count (5 for 11 to 15 March) comes
        ' from this saved period.
        z.btnZapiszZamknij.PerformClick()
    End Sub

    ''' <summary>"Wprowadź dane wynagrodzeń za b. m.": base salary "podlegające potrąceniu" and 8 hours of other absence.</summary>
    Private Shared Function Wynagrodzenie(kwota As String, Optional zapisz As Boolean = True) As frmWynagrodzenieZaBM
        ' The button lives on the main window, which Zwolnienie shows; every test here calls
        ' Zwolnienie before this.
        Ui.Okna.frmKalkulatorWynagrodzeń.btnWynagrodzenieZaBM.PerformClick()
        Dim w = Ui.Okna.frmWynagrodzenieZaBM
        ' The window recalculates as the text changes: callers assert its labels straight after
        ' setting amounts, without pressing any button.
        w.txtWynagrodzeniePotrącane.Text = kwota
        ' These 8 hours give the hourly deduction in every example, e.g. 4000/168 = 23,81 × 8 =
        ' 190,48.
        w.txtLiczbaGodzNieobecności.Text = "8"
        ' With zapisz:=False the window stays open so the caller can change more fields. After
        ' saving it is hidden, and the returned reference is still used by later asserts.
        If zapisz Then w.btnZapiszZamknij.PerformClick()
        Return w
    End Function

    ''' <summary>"Składniki miesięczne": every month fully worked with the same fixed amounts, saved.</summary>
    Private Shared Sub Składniki(wynagrodzenie As String, zasiłek As String)
        Ui.Okna.frmKalkulatorWynagrodzeń.btnSkładnikiMiesięczne.PerformClick()
        Dim s = Ui.Okna.frmSkładnikiMiesięczne
        ' Days are filled first, then month 1's fixed amounts are typed and spread by
        ' btnWypełnijKwoty. With "3000" the sick-pay base is 3000 - 13,71% = 2588,70.
        s.btnWypełnijDni.PerformClick()
        s.txtStałeWynagrodzenieMiesiąc1.Text = wynagrodzenie
        s.txtStałeZasiłekMiesiąc1.Text = zasiłek
        s.btnWypełnijKwoty.PerformClick()
        s.btnZapiszZamknij.PerformClick()
    End Sub

    'Wiersz N wyliczenia wynagrodzenia za b. m.: wartość, potrącenia zasiłkowe i niezasiłkowe, po potrąceniach, podstawy społ., zdrow., podatku.
    Private Shared Function Wiersz(N As Integer) As String
        ' Controls.Find searches nested containers and the first match is taken, so a misspelt
        ' name throws instead of returning an empty column. Row 11 is the total row.
        Dim f = Ui.Okna.frmZobaczWyliczenieWynagrodzeniaZaBM
        ' Columns are joined with " | " in the listed order. For 4000 with 5 sick days and 8
        ' hours, row 1 gives "4 000,00 | 666,65 | 190,48 | 3 142,87 | 3 142,87 | 3 142,87 | 3
        ' 142,87".
        Return String.Join(" | ", {"lblWartość", "lblPotrącenieZasiłowe", "lblPotrącenieNiezasiłkowe", "lblWynagrodzeniePoPotrąceniach", "lblPodstawaSpołecznych", "lblPodstawaZdrowotnych", "lblPodstawaOpodatkowania"}.Select(Function(k) T(f.Controls.Find(k & N, True)(0))))
    End Function

    ' ---------------------------------------------------------------- Issue 3: the month's pay

    <Fact>
    Public Sub WynagrodzenieZaBm_WyliczaPotrąceniaIPodstawy_ZapisOtwieraSkładniki()
        Ui.BezKomunikatów(Sub() Zwolnienie(New Date(2019, 3, 11), New Date(2019, 3, 15)))
        Ui.BezKomunikatów(
            Sub()
                Dim g = Ui.Okna.frmKalkulatorWynagrodzeń
                Dim w = Wynagrodzenie("4000", zapisz:=False)
                ' Not saved yet, so the window is still open, yet the main window's basic-pay
                ' label already holds its result.
                Assert.True(w.Visible)
                Assert.Equal("5", w.lblLiczbaDniChoroby.Text)
                ' 168 = 21 working days of March 2019 × 8 hours, the divisor of the hourly
                ' deduction.
                Assert.Equal("168", w.txtLiczbaGodzinDoPrzepracowania.Text)
                ' 1/30: 4000/30 = 133,33 × 5 dni = 666,65; godzinowe: 4000/168 = 23,81 × 8 h = 190,48; 4000 - 666,65 - 190,48 = 3142,87
                Assert.Equal("666,65", T(w.lblPotrąceniaZasiłkowe))
                Assert.Equal("190,48", T(w.lblPotrąceniaNiezasiłkowe))
                Assert.Equal("3 142,87", T(w.lblWynagrodzenie))
                ' The main window already shows the unsaved result, while its button keeps the
                ' "Wprowadź" caption until the pay window is saved.
                Assert.Equal("3 142,87", T(g.lblWynagrodzenieZasadnicze))
                Assert.Equal("Wprowadź dane wynagrodzeń za b. m.", g.btnWynagrodzenieZaBM.Text)
                w.btnZobaczWyliczenie.PerformClick()
                Dim z = Ui.Okna.frmZobaczWyliczenieWynagrodzeniaZaBM
                Assert.True(z.Visible)
                ' Only row 1 has an amount, so row 2 is all zeros and total row 11 equals row 1.
                ' All three base columns equal the pay after deductions because nothing here is
                ' excluded from any base.
                Assert.Equal("4 000,00 | 666,65 | 190,48 | 3 142,87 | 3 142,87 | 3 142,87 | 3 142,87", Wiersz(1))
                Assert.Equal("0,00 | 0,00 | 0,00 | 0,00 | 0,00 | 0,00 | 0,00", Wiersz(2))
                Assert.Equal("4 000,00 | 666,65 | 190,48 | 3 142,87 | 3 142,87 | 3 142,87 | 3 142,87", Wiersz(11))
                Assert.Equal("5", z.lblIlośćDniChoroby.Text)
                ' Hours are shown with two decimals, days as a whole number.
                Assert.Equal("8,00", z.lblIlośćGodzinNieobecności.Text)
                ' The explanation window is closed before the pay window itself is saved.
                z.btnZapiszZamknij.PerformClick()
                w.btnZapiszZamknij.PerformClick()
                Assert.False(w.Visible)
                ' Saving switches the caption to "Edytuj" and enables the main window's view of
                ' the basic-pay calculation.
                Assert.Equal("Edytuj dane wynagrodzeń za b. m.", g.btnWynagrodzenieZaBM.Text)
                Assert.True(g.btnZobaczWyliczenieZasadniczego.Enabled)
                g.btnSkładnikiMiesięczne.PerformClick()
                ' With pay saved, the components button opens its window without any message box;
                ' with zero pay another test gets "Nie wprowadzono danych!" from the same button.
                Assert.True(Ui.Okna.frmSkładnikiMiesięczne.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub PotrącenieZasiłkowe_ZaCałyMiesiącNieWiększeNiżKwota_WynagrodzenieNiePoniżejZera()
        Ui.BezKomunikatów(
            Sub()
                ' The whole of March, 31 days, so the 1/30 deduction is larger than the salary.
                Zwolnienie(New Date(2019, 3, 1), New Date(2019, 3, 31))
                Dim w = Wynagrodzenie("4000")
                ' 133,33 × 31 dni = 4133,23 > 4000 -> 4000,00; godzinowe 190,48 nie więcej niż zostało: 0; RAZEM się zgadza
                Assert.Equal("4 000,00 | 4 000,00 | 0,00 | 0,00 | 0,00 | 0,00 | 0,00", Wiersz(1))
                Assert.Equal("4 000,00 | 4 000,00 | 0,00 | 0,00 | 0,00 | 0,00 | 0,00", Wiersz(11))
                Assert.Equal("4 000,00", T(w.lblPotrąceniaZasiłkowe))
                Assert.Equal("0,00", T(w.lblPotrąceniaNiezasiłkowe))
                Assert.Equal("0,00", T(w.lblWynagrodzenie))
                ' The main window carries the same 0,00.
                Assert.Equal("0,00", T(Ui.Okna.frmKalkulatorWynagrodzeń.lblWynagrodzenieZasadnicze))
            End Sub)
    End Sub

    <Fact>
    Public Sub NowyOkresZwolnienia_OknoWynagrodzeniaPokazujeNowyMiesiącJegoDniIGodziny()
        Ui.BezKomunikatów(
            Sub()
                Zwolnienie(New Date(2019, 3, 11), New Date(2019, 3, 15))
                Dim w = Wynagrodzenie("4000")
                ' The caption names the month of the saved sick period.
                Assert.Equal("Wynagrodzenie za marzec 2019 r.:", w.lblTekstWynagrodzenie.Text)
            End Sub)
        ' 1/2 etatu: lipiec 2019 ma 23 dni i 184 h, czyli 92,00 h.
        Ui.Wykonaj(Sub() Ui.Okna.frmKalkulatorWynagrodzeń.cmbEtatDrugie.SelectedIndex = 1)
        ' Wykonaj is used instead of BezKomunikatów because moving the period to another month
        ' shows one message box; Ui closes it and its text is checked at the end.
        Dim msgs = Ui.Wykonaj(
            Sub()
                Dim z = Ui.Okna.frmZwolnienia
                Ui.Okna.frmKalkulatorWynagrodzeń.btnZwolnienia.PerformClick()
                ' To is set before From, so From (10 July) never stands after the old To (15
                ' March) while the dates move to a later month.
                z.dtpDo1.Value = New Date(2019, 7, 16)
                z.dtpOd1.Value = New Date(2019, 7, 10)
                z.btnZapiszZamknij.PerformClick()
                ' The pay window is read through its default instance without being opened again;
                ' its caption and counts follow the new period.
                Dim w = Ui.Okna.frmWynagrodzenieZaBM
                Assert.Equal("Wynagrodzenie za lipiec 2019 r.:", w.lblTekstWynagrodzenie.Text)
                Assert.Equal("23", w.lblLiczbaDniDoPrzepracowania.Text)
                Assert.Equal("92,00", w.txtLiczbaGodzinDoPrzepracowania.Text)
            End Sub)
        ' Assert.Single fails on no box or on more than one, then the start of the only text is
        ' checked.
        Assert.StartsWith("Okres rozliczeniowy został zmieniony!", Assert.Single(msgs))
    End Sub

    <Fact>
    Public Sub PotrącenieNiezasiłkowe_TylkoZaznaczoneWiersze_I0GodzinDoPrzepracowania()
        Ui.BezKomunikatów(
            Sub()
                Zwolnienie(New Date(2019, 3, 11), New Date(2019, 3, 15))
                Dim w = Wynagrodzenie("4000", zapisz:=False)
                ' Row 3 (bonuses deducted) gets 600 on top of row 1's 4000.
                w.txtPremiePotrącane.Text = "600"
                ' premie (wiersz 3) "Potrącane niezasiłkowo" zaznaczone domyślnie: 600/30 = 20 × 5 = 100,00; 600/168 = 3,57 × 8 = 28,56
                Assert.Equal("600,00 | 100,00 | 28,56 | 471,44 | 471,44 | 471,44 | 471,44", Wiersz(3))
                ' 219,04 = 190,48 from row 1 + 28,56 from row 3.
                Assert.Equal("219,04", T(w.lblPotrąceniaNiezasiłkowe))
                ' Unchecking drops only row 3's hourly deduction; the 100,00 for sick days stays,
                ' so 600 - 100 = 500,00.
                w.chbPremiePotrącane.Checked = False
                Assert.Equal("600,00 | 100,00 | 0,00 | 500,00 | 500,00 | 500,00 | 500,00", Wiersz(3))
                ' 0 godzin do przepracowania: potrącenie godzinowe 0 (bez dzielenia przez 0); 4000 - 666,65 = 3333,35
                w.txtLiczbaGodzinDoPrzepracowania.Text = "0"
                Assert.Equal("4 000,00 | 666,65 | 0,00 | 3 333,35 | 3 333,35 | 3 333,35 | 3 333,35", Wiersz(1))
                Assert.Equal("0,00", T(w.lblPotrąceniaNiezasiłkowe))
                ' 3833,35 = row 1's 3333,35 + row 3's 500,00.
                Assert.Equal("3 833,35", T(w.lblWynagrodzenie))
            End Sub)
    End Sub

    <Fact>
    Public Sub SkładnikiNiepotrącane_PodstawySkładekWSystemie30I3031()
        Ui.BezKomunikatów(
            Sub()
                Zwolnienie(New Date(2019, 3, 11), New Date(2019, 3, 15))
                ' Row 1 is zero, so rows 2 and 3 alone carry the amounts.
                Dim w = Wynagrodzenie("0", zapisz:=False)
                w.txtWynagrodzenieNiepotrącane.Text = "3100"
                w.txtPremiePotrącane.Text = "600"
                ' This box stops row 3 being deducted for sick time: its sick-time column stays
                ' 0,00 while its contribution bases are still cut.
                w.chbNiepotrącanePremiePotrącane.Checked = True
                ' "30": wiersz 2: 3100 - 3100/30 = 103,33 × 5 = 516,65 -> 2583,35 do składek; podatek od całości
                Assert.Equal("3 100,00 | 0,00 | 0,00 | 3 100,00 | 2 583,35 | 2 583,35 | 3 100,00", Wiersz(2))
                ' wiersz 3 niepotrącany za czas zasiłku: bez 1/30, godzinowe 28,56 zostaje; 571,44 - 20,00 × 5 = 471,44
                Assert.Equal("600,00 | 0,00 | 28,56 | 571,44 | 471,44 | 471,44 | 571,44", Wiersz(3))
                ' Switching to "30/31" divides by March's 31 days instead of 30.
                w.rdbWybór31.Checked = True
                ' "30/31", marzec ma 31 dni: 3100/31 = 100,00 × 5 = 500 -> 2600,00; 600/31 = 19,35 × 5 = 96,75 -> 474,69
                Assert.Equal("3 100,00 | 0,00 | 0,00 | 3 100,00 | 2 600,00 | 2 600,00 | 3 100,00", Wiersz(2))
                Assert.Equal("600,00 | 0,00 | 28,56 | 571,44 | 474,69 | 474,69 | 571,44", Wiersz(3))
                ' Row 11's contribution base sums the rows: 2600,00 + 474,69 = 3074,69.
                Assert.Equal("3 074,69", T(Ui.Okna.frmZobaczWyliczenieWynagrodzeniaZaBM.lblPodstawaSpołecznych11))
                ' The pay label sums the amounts after deductions: 3100,00 + 571,44 = 3671,44.
                Assert.Equal("3 671,44", T(w.lblWynagrodzenie))
                w.btnZapiszZamknij.PerformClick()
                ' podstawa składek netto to suma z wyliczenia, nie wynagrodzenie po potrąceniach
                Assert.Equal("3074,69", Ui.Okna.frmKalkulatorWynagrodzeń.lblPodstawaChorobowa.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SkładnikiLP7do9_PodstawyWedługRodzaju_DoWypłatyGdyWypłacaneWLP()
        Ui.BezKomunikatów(
            Sub()
                Dim g = Ui.Okna.frmKalkulatorWynagrodzeń
                Zwolnienie(New Date(2019, 3, 11), New Date(2019, 3, 15))
                Dim w = Wynagrodzenie("4000", zapisz:=False)
                ' Rows 7 to 9 enter different bases: row 7 only contributions and health, row 8
                ' only tax, row 9 all three. None of them is deducted for sick days or hours.
                w.txtInneLPOskładkowane.Text = "500"
                w.txtInneLPOpodatkowane.Text = "300"
                w.txtInneLPOskładkowaneOpodatkowane.Text = "200"
                Assert.Equal("500,00 | 0,00 | 0,00 | 500,00 | 500,00 | 500,00 | 0,00", Wiersz(7))
                Assert.Equal("300,00 | 0,00 | 0,00 | 300,00 | 0,00 | 0,00 | 300,00", Wiersz(8))
                Assert.Equal("200,00 | 0,00 | 0,00 | 200,00 | 200,00 | 200,00 | 200,00", Wiersz(9))
                ' 3142,87 + 500 + 200 = 3842,87 do składek; 3142,87 + 300 + 200 = 3642,87 do podatku
                Assert.Equal("5 000,00 | 666,65 | 190,48 | 4 142,87 | 3 842,87 | 3 842,87 | 3 642,87", Wiersz(11))
                ' These rows are left out of the pay label, which stays 3142,87.
                Assert.Equal("3 142,87", T(w.lblWynagrodzenie))
                w.btnZapiszZamknij.PerformClick()
                ' składki 375,06 + 57,64 + 94,15 = 526,85; zdrowotne (3842,87 - 526,85) × 9% = 298,44, odliczane 256,99;
                ' dochód 3642,87 - 526,85 - 111,25 = 3005; zaliczka 540,90 - 46,33 - 256,99 = 238; netto 3142,87 - 526,85 - 298,44 - 238
                Assert.Equal("526,85", g.lblSumaSpolecznego.Text)
                Assert.Equal("3005", g.lblDochód.Text)
                Assert.Equal("2079,58", g.txtWynagrodzenieNetto.Text)
                ' Without "Wypłacane w LP" the amount to pay equals net pay.
                Assert.Equal("2079,58", g.txtKwotaDoWypłaty.Text)
                ' "Wypłacane w LP" dla wierszy 7 i 9: do wypłaty + 500 + 200
                g.btnWynagrodzenieZaBM.PerformClick()
                ' Reopening through the main button and checking rows 7 and 9 raises only the
                ' amount to pay: net stays 2079,58 and payment becomes 2079,58 + 700 = 2779,58.
                w.chbInneOskładkowane.Checked = True
                w.chbInneOskładkowaneOpodatkowane.Checked = True
                w.btnZapiszZamknij.PerformClick()
                Assert.Equal("2079,58", g.txtWynagrodzenieNetto.Text)
                Assert.Equal("2779,58", g.txtKwotaDoWypłaty.Text)
                Dim n = Ui.Okna.frmWyliczenieKwotyNetto
                ' The net explanation shows rows 7 and 9, and 0,00 for the unchecked row 8; its
                ' row 11 equals the amount to pay.
                Assert.Equal({"500,00", "0,00", "200,00", "2779,58"}, {n.lblWartość7.Text, n.lblWartość8.Text, n.lblWartość9.Text, n.lblWartość11.Text})
            End Sub)
    End Sub

    ' ---------------------------------------------------------------- Issue 4: gross to net

    <Fact>
    Public Sub BruttoNaNetto_PracownikZobaczWyliczenieIPracodawca()
        Ui.BezKomunikatów(
            Sub()
                Zwolnienie(New Date(2019, 3, 11), New Date(2019, 3, 15))
                Wynagrodzenie("4000")
                ' podstawa 12 × 3000 - 13,71% = 2588,70; chorobowe 2588,70 × 80% = 2070,96 / 30 = 69,03 × 5 = 345,15
                Składniki("3000", "0")
            End Sub)
        Ui.BezKomunikatów(
            Sub()
                Dim g = Ui.Okna.frmKalkulatorWynagrodzeń
                ' Sick pay stays out of the social contribution base but enters the health base.
                Assert.Equal("345,15", T(g.lblWynagrodzenieChorobowe))
                ' społeczne od 3142,87 (bez chorobowego): 9,76% 306,74, 1,5% 47,14, 2,45% 77,00 = 430,88 = 13,71% brutto
                Assert.Equal({"3142,87", "306,74", "47,14", "3142,87", "77,00", "430,88", "13,71% w brutto"},
                             {g.lblPodstawaEmerytalnoRentowa.Text, g.lblEmerytalne.Text, g.lblRentowe.Text, g.lblPodstawaChorobowa.Text, g.lblChorobowe.Text, g.lblSumaSpolecznego.Text, g.lblProcent.Text})
                ' zdrowotne od 3142,87 + 345,15 - 430,88 = 3057,14: 9% 275,14, 7,75% 236,93; dochód 3057,14 - 111,25 = 2946;
                ' podatek 18% × 2946 - 46,33 = 483,95; zaliczka 483,95 - 236,93 = 247; netto 3142,87 + 345,15 - 430,88 - 275,14 - 247
                Assert.Equal({"3057,14", "275,14", "111,25", "2946", "483,95", "236,93", "247", "2535,00", "2535,00"},
                             {g.lblPodstawaZdrowotnego.Text, g.lblZdrowotne.Text, g.lblKUP.Text, g.lblDochód.Text, g.lblPodatekDochodowy.Text, g.lblZdrowotneOdliczane.Text, g.lblZaliczka.Text, g.txtWynagrodzenieNetto.Text, g.txtKwotaDoWypłaty.Text})
                g.btnZobaczWyliczenieNetto.PerformClick()
                Dim n = Ui.Okna.frmWyliczenieKwotyNetto
                Assert.True(n.Visible)
                ' The net window repeats the main figures with two decimals in every row, e.g. the
                ' advance 247,00 against the main window's "247". Rows 7 to 9 are 0,00 because no
                ' such components were entered.
                Assert.Equal({"3142,87", "345,15", "0,00", "430,88", "275,14", "247,00", "0,00", "0,00", "0,00", "2535,00", "2535,00"},
                             {n.lblWartość1, n.lblWartość2, n.lblWartość3, n.lblWartość4, n.lblWartość5, n.lblWartość6, n.lblWartość7, n.lblWartość8, n.lblWartość9, n.lblWartość10, n.lblWartość11}.Select(Function(l) l.Text))
                ' This label uses digit grouping, so it is read through T.
                Assert.Equal("2 535,00", T(n.lblPotrącenieZasiłowe11))
                ' pracodawca: 9,76% 306,74, 6,5% 204,29, wypadkowe 1,80% 56,57 = 567,60; FP 2,45% 77,00, FGŚP 0,10% 3,14 = 80,14;
                ' koszty 3142,87 + 345,15 + 567,60 + 80,14 = 4135,76; ZUS 430,88 + 567,60 + 275,14 + 80,14 = 1353,76
                Assert.Equal({"3142,87", "306,74", "204,29", "3142,87", "56,57", "567,60", "3142,87", "77,00", "3,14", "80,14"},
                             {g.lblPodstawaERPracodawcy.Text, g.lblEmerytalnePracod.Text, g.lblRentowePracod.Text, g.lblPodstawaWypadkowego.Text, g.lblWypadkowe.Text, g.lblSumaSpołecznychPracod.Text, g.lblPodstawaFunduszy.Text, g.lblFunduszPracy.Text, g.lblFGŚP.Text, g.lblSumaFunduszy.Text})
                ' The surcharge 647,74 = 567,60 + 80,14 is added to gross and sick pay: 3142,87 +
                ' 345,15 + 647,74 = 4135,76.
                Assert.Equal({"3142,87", "345,15", "647,74", "4135,76", "1353,76"},
                             {g.lblBruttoKoszty.Text, g.lblWynagrodzenieChoroboweKoszty.Text, g.lblNarzutRazem.Text, g.lblKosztyRazem.Text, g.lblZUSRazem.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub WyliczOgraniczenie_PoprzednieMiesiąceOgraniczająPodstawęEmerytalnoRentową()
        Ui.BezKomunikatów(Sub() Zwolnienie(New Date(2019, 3, 11), New Date(2019, 3, 15)))
        ' Podnieś raises the protected OnClick, which on a CheckBox toggles it and fires Click as
        ' a user's click would. Before any pay data exists, this yields one message box instead.
        Dim msgs = Ui.Wykonaj(Sub() Ui.Podnieś("OnClick", Ui.Okna.frmKalkulatorWynagrodzeń.chbOgraniczenie))
        Assert.Equal(1, msgs.Count)
        Assert.Contains("nie zostały jeszcze wprowadzone", msgs(0))
        Ui.BezKomunikatów(
            Sub()
                Dim g = Ui.Okna.frmKalkulatorWynagrodzeń
                ' The refused click leaves the box unchecked.
                Assert.False(g.chbOgraniczenie.Checked)
                Wynagrodzenie("4000")
                Ui.Podnieś("OnClick", g.chbOgraniczenie)
                ' Checking the box adds and selects the tab for the previous months' amounts.
                Assert.Same(g.tabOgraniczenie, g.tabTab.SelectedTab)
                g.rdbPracaJedna.PerformClick()
                g.txtStyczeń.Text = "70000"
                ' January and February add up to 141000.
                g.txtLuty.Text = "71000"
                ' limit 2019: 142950 - 141000 = 1950 < 3142,87: emerytalne 1950 × 9,76% = 190,32, rentowe 29,25 / 126,75; chorobowe od całości 77,00
                Assert.Equal("1950,00", g.lblLimit.Text)
                Assert.Equal({"1950,00", "190,32", "29,25", "77,00", "296,57", "! Ograniczone !"},
                             {g.lblPodstawaEmerytalnoRentowa.Text, g.lblEmerytalne.Text, g.lblRentowe.Text, g.lblChorobowe.Text, g.lblSumaSpolecznego.Text, g.lblOgraniczoneEmerytRent.Text})
                ' The employer's pension and disability parts use the same 1950,00 base (6,5%
                ' gives 126,75), while accident insurance keeps the full base.
                Assert.Equal({"1950,00", "190,32", "126,75", "56,57"}, {g.lblPodstawaERPracodawcy.Text, g.lblEmerytalnePracod.Text, g.lblRentowePracod.Text, g.lblWypadkowe.Text})
                ' limit przekroczony już wcześniej: 150000 > 142950, podstawa 0
                g.txtLuty.Text = "80000"
                Assert.Contains("poprzednich miesiącach", g.lblOgraniczenieMiesięczneTekst.Text)
                Assert.Equal({"0,00", "0,00", "0,00", "77,00"}, {g.lblPodstawaEmerytalnoRentowa.Text, g.lblEmerytalne.Text, g.lblRentowe.Text, g.lblSumaSpolecznego.Text})
                ' limit osiągnięty równo: 70000 + 72950 = 142950, podstawa też 0
                g.txtLuty.Text = "72950"
                Assert.Contains("poprzednich miesiącach", g.lblOgraniczenieMiesięczneTekst.Text)
                Assert.Equal({"0,00", "77,00"}, {g.lblPodstawaEmerytalnoRentowa.Text, g.lblSumaSpolecznego.Text})
                ' odznaczenie: pełna podstawa
                Ui.Podnieś("OnClick", g.chbOgraniczenie)
                Assert.False(g.tabTab.TabPages.Contains(g.tabOgraniczenie))
                Assert.Equal({"3142,87", "306,74", "430,88", ""}, {g.lblPodstawaEmerytalnoRentowa.Text, g.lblEmerytalne.Text, g.lblSumaSpolecznego.Text, g.lblOgraniczoneEmerytRent.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub OpcjeNetto_KażdaZmieniaWynikWedługSwojejZasady()
        Ui.BezKomunikatów(
            Sub()
                Dim g = Ui.Okna.frmKalkulatorWynagrodzeń
                Zwolnienie(New Date(2019, 3, 11), New Date(2019, 3, 15))
                Wynagrodzenie("4000")
                ' brutto 3142,87, społeczne 430,88, zdrowotne 244,08 (odliczane 210,18); domyślnie KUP 111,25, PIT2, 18%
                Assert.Equal({"2601", "421,85", "212", "2255,91"}, {g.lblDochód.Text, g.lblPodatekDochodowy.Text, g.lblZaliczka.Text, g.txtWynagrodzenieNetto.Text})
                ' zamiejscowy: KUP 139,06; dochód 2573; 463,14 - 46,33 = 416,81; zaliczka 416,81 - 210,18 = 207
                g.rdbZamiejscowy.PerformClick()
                ' Net rises by 5 against the default because only the advance falls, from 212 to
                ' 207.
                Assert.Equal({"139,06", "2573", "416,81", "207", "2260,91"}, {g.lblKUP.Text, g.lblDochód.Text, g.lblPodatekDochodowy.Text, g.lblZaliczka.Text, g.txtWynagrodzenieNetto.Text})
                ' bez KUP: dochód 2711,99 -> 2712; 488,16 - 46,33 = 441,83; zaliczka 232
                g.rdbKUPBrak.PerformClick()
                ' Net = 3142,87 - 430,88 - 244,08 - 232 = 2235,91.
                Assert.Equal({"0,00", "2712", "441,83", "232", "2235,91"}, {g.lblKUP.Text, g.lblDochód.Text, g.lblPodatekDochodowy.Text, g.lblZaliczka.Text, g.txtWynagrodzenieNetto.Text})
                ' bez PIT2: podatek 488,16; zaliczka 488,16 - 210,18 = 278
                Ui.Podnieś("OnClick", g.chbKwotaZmniejszająca)
                ' Unchecking PIT2 drops the 46,33 reduction; net falls by 278 - 232 = 46.
                Assert.Equal({"488,16", "278", "2189,91"}, {g.lblPodatekDochodowy.Text, g.lblZaliczka.Text, g.txtWynagrodzenieNetto.Text})
                ' 32%: 0,32 × 2712 = 867,84; zaliczka 867,84 - 210,18 = 658
                g.rdbStawka32.PerformClick()
                ' Net = 3142,87 - 430,88 - 244,08 - 658 = 1809,91.
                Assert.Equal({"867,84", "658", "1809,91"}, {g.lblPodatekDochodowy.Text, g.lblZaliczka.Text, g.txtWynagrodzenieNetto.Text})
                ' bez emerytalnego i rentowego: tylko chorobowe 77,00; zdrowotne od 3065,87: 275,93 / 237,60;
                ' dochód 3066; 981,12 - 237,60 = 744; netto 3142,87 - 77 - 275,93 - 744 = 2045,94
                Ui.Podnieś("OnClick", g.chbEmerytalneRentowe)
                ' With pension and disability switched off, the limit option is disabled.
                Assert.False(g.chbOgraniczenie.Enabled)
                Assert.Equal({"0,00", "0,00", "0,00", "77,00", "275,93", "3066", "744", "2045,94"},
                             {g.lblPodstawaEmerytalnoRentowa.Text, g.lblEmerytalne.Text, g.lblRentowe.Text, g.lblSumaSpolecznego.Text, g.lblZdrowotne.Text, g.lblDochód.Text, g.lblZaliczka.Text, g.txtWynagrodzenieNetto.Text})
                ' The employer side keeps only accident insurance, 56,57.
                Assert.Equal({"0,00", "0,00", "56,57"}, {g.lblEmerytalnePracod.Text, g.lblRentowePracod.Text, g.lblSumaSpołecznychPracod.Text})
                ' bez funduszy
                Ui.Podnieś("OnClick", g.chbFunduszPracy)
                ' With the labour fund off, FGŚP 3,14 is all that remains of the funds.
                Assert.Equal({"0,00", "3,14"}, {g.lblFunduszPracy.Text, g.lblSumaFunduszy.Text})
                Ui.Podnieś("OnClick", g.chbFundGwarŚwiadPrac)
                Assert.Equal({"0,00", "0,00"}, {g.lblFGŚP.Text, g.lblSumaFunduszy.Text})
                ' wypadkowe 2,50%: 3142,87 × 2,5% = 78,57; koszty 3142,87 + 78,57 = 3221,44
                g.nmrStopa.Value = 2.5D
                Assert.Equal({"Ubezpieczenie wypadkowe 2,50%", "78,57", "78,57", "3221,44"}, {g.lblWypadkoweTekst.Text, g.lblWypadkowe.Text, g.lblNarzutRazem.Text, g.lblKosztyRazem.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub ZasiłekChorobowy_OddzielnaAsygnata_IMłodocianyZnosiNajniższąPodstawę()
        Ui.BezKomunikatów(
            Sub()
                ' A benefit period instead of sick pay; its amounts come from the benefit column
                ' that Składniki fills below.
                Zwolnienie(New Date(2019, 3, 11), New Date(2019, 3, 15), zasiłek:=True)
                Wynagrodzenie("4000")
            End Sub)
        ' podstawa zasiłku 12 × 1000 - 13,71% = 862,90 < najniższej 2019: 2250 - 308,48 = 1941,52
        Dim msgs = Ui.Wykonaj(Sub() Składniki("0", "1000"))
        ' At least one box must mention the lowest base; other boxes are allowed.
        Assert.Contains(msgs, Function(m) m.Contains("najniższej"))
        Ui.BezKomunikatów(
            Sub()
                Dim g = Ui.Okna.frmKalkulatorWynagrodzeń
                ' 1941,52 × 80% = 1553,22 / 30 = 51,77 × 5 = 258,85
                Assert.Equal("258,85", T(g.lblZasiłekChorobowy))
                ' "Oddzielna asygnata zasiłkowa" (domyślnie): zasiłek poza listą płac, netto jak bez niego
                Assert.Equal({"2711,99", "212", "2255,91", "2255,91"}, {g.lblPodstawaZdrowotnego.Text, g.lblZaliczka.Text, g.txtWynagrodzenieNetto.Text, g.txtKwotaDoWypłaty.Text})
                ' w liście płac: zdrowotne od 3142,87 + 258,85 - 430,88 = 2970,84: 267,38 / 230,24; dochód 2970,84 - 111,25 = 2860;
                ' 514,80 - 46,33 - 230,24 = 238; netto 3142,87 - 430,88 - 267,38 - 238 = 2206,61; do wypłaty + 258,85
                Ui.Podnieś("OnClick", g.chbAsygnataZasiłkowa)
                ' Social contributions stay 430,88 because the benefit carries none; payment =
                ' 2206,61 + 258,85 = 2465,46.
                Assert.Equal({"430,88", "2970,84", "267,38", "2860", "238", "2206,61", "2465,46"},
                             {g.lblSumaSpolecznego.Text, g.lblPodstawaZdrowotnego.Text, g.lblZdrowotne.Text, g.lblDochód.Text, g.lblZaliczka.Text, g.txtWynagrodzenieNetto.Text, g.txtKwotaDoWypłaty.Text})
                ' The benefit appears as row 3 of the net explanation.
                Assert.Equal("258,85", Ui.Okna.frmWyliczenieKwotyNetto.lblWartość3.Text)
                ' młodociany: bez najniższej podstawy od razu; 862,90 × 80% = 690,32 / 30 = 23,01 × 5 = 115,05
                g.chbPracownikMłodociany.Checked = True
                Assert.Equal("862,90", T(g.lblSumaPodstawaZasiłek))
                Assert.Equal("115,05", T(g.lblZasiłekChorobowy))
            End Sub)
    End Sub

    <Fact>
    Public Sub BruttoZero_ZeraBezDzielenia_PonadZakresKomunikat()
        Ui.BezKomunikatów(
            Sub()
                Dim g = Ui.Okna.frmKalkulatorWynagrodzeń
                Zwolnienie(New Date(2019, 3, 11), New Date(2019, 3, 15))
                Wynagrodzenie("0")
                ' With a zero salary the caption stays "Wprowadź" even after saving.
                Assert.Equal("Wprowadź dane wynagrodzeń za b. m.", g.btnWynagrodzenieZaBM.Text)
                Assert.Equal({"0,00", "0,00", "0", "0,00", "0", "0,00", "0,00", "0,00"},
                             {g.lblSumaSpolecznego.Text, g.lblZdrowotne.Text, g.lblDochód.Text, g.lblPodatekDochodowy.Text, g.lblZaliczka.Text, g.txtWynagrodzenieNetto.Text, g.txtKwotaDoWypłaty.Text, g.lblKosztyRazem.Text})
                ' With zero gross the percentage shows 0,00% rather than failing on a division.
                Assert.Equal("0,00% w brutto", g.lblProcent.Text)
            End Sub)
        Dim msgs = Ui.Wykonaj(Sub() Ui.Okna.frmKalkulatorWynagrodzeń.btnSkładnikiMiesięczne.PerformClick())
        ' With zero pay saved, the components button answers with exactly one box.
        Assert.Contains("Nie wprowadzono danych!", msgs.Single())
        ' 149999 - 4999,97 × 5 - 892,85 × 8 = 117856,35, plus 100000 niepotrącane: netto wyliczone
        Ui.BezKomunikatów(
            Sub()
                ' Near the top of the range: 149999 in row 1 and 100000 not deducted in row 2
                ' still give a computed net.
                Dim w = Wynagrodzenie("149999", zapisz:=False)
                w.txtWynagrodzenieNiepotrącane.Text = "100000"
                Assert.Equal("217 856,35", T(Ui.Okna.frmKalkulatorWynagrodzeń.lblWynagrodzenieZasadnicze))
                Assert.NotEqual("0,00", Ui.Okna.frmKalkulatorWynagrodzeń.txtWynagrodzenieNetto.Text)
            End Sub)
        ' + 100000 premii: 317856,35 ponad zakres: komunikat i zera we wszystkich kwotach, także netto i wyliczeniu netto
        msgs = Ui.Wykonaj(Sub() Ui.Okna.frmWynagrodzenieZaBM.txtPremieNiepotrącane.Text = "100000")
        ' The extra 100000 of bonuses brings the sum to 317856,35, above the limit named in the
        ' box, so exactly one box appears.
        Assert.Contains("mniejsze od 286.934,28", msgs.Single())
        Ui.BezKomunikatów(
            Sub()
                Dim g = Ui.Okna.frmKalkulatorWynagrodzeń
                ' Past the limit every amount is zeroed, including rows 1 and 10 of the net
                ' window.
                Assert.Equal({"0,00", "0,00", "0,00", "0,00", "0,00"},
                             {g.lblPodstawaChorobowa.Text, g.lblSumaSpolecznego.Text, g.lblZdrowotne.Text, g.txtWynagrodzenieNetto.Text, g.txtKwotaDoWypłaty.Text})
                Assert.Equal({"0,00", "0,00"}, {Ui.Okna.frmWyliczenieKwotyNetto.lblWartość1.Text, Ui.Okna.frmWyliczenieKwotyNetto.lblWartość10.Text})
            End Sub)
    End Sub

    ' ---------------------------------------------------------------- Issue 6: payroll printout

    <Fact>
    Public Sub WydrukLP_PokazujeLiczbyOknaGłównego_PonownieNoweIDrukujeStrony()
        Ui.BezKomunikatów(
            Sub()
                Dim g = Ui.Okna.frmKalkulatorWynagrodzeń
                Zwolnienie(New Date(2019, 3, 11), New Date(2019, 3, 15))
                Wynagrodzenie("4000")
                Składniki("3000", "0")
                ' The printout is opened after the components are saved, so sick pay 345,15
                ' appears on it too.
                g.btnDrukuj.PerformClick()
                Dim lp = Ui.Okna.frmWydruk_LP
                Assert.True(lp.Visible)
                ' "1 / 1 etatu" comes from both job-share combos at their starting value 1.
                Assert.Equal({"marzec", "2019", "1 / 1 etatu"}, {lp.lblOkresRozliczeniowyMiesiąc.Text, lp.lblOkresRozliczeniowyRok.Text, lp.lblWymiarCzasuPracy.Text})
                Assert.Equal({"4 000,00", "666,65", "190,48", "3 142,87", "3 142,87"}, {T(lp.lblWartość1), T(lp.lblPotrącenieZasiłowe1), T(lp.lblPotrącenieNiezasiłkowe1), T(lp.lblWynagrodzeniePoPotrąceniach11), T(lp.lblWynagrodzenieZasadnicze)})
                Assert.Equal({"345,15", "5"}, {T(lp.lblWynagrodzenieChorobowe), lp.lblDniWynagrodzeniaChorobowego80.Text})
                Assert.Equal({"430,88", "275,14", "247", "2535,00", "2535,00", "4135,76"}, {lp.lblSumaSpolecznego.Text, lp.lblZdrowotne.Text, lp.lblZaliczka.Text, lp.lblWynagrodzenieNetto.Text, lp.lblKwotaDoWypłaty.Text, lp.lblKosztyRazem.Text})

                ' "Drukuj" bez drukarki: strony rysowane zdarzeniami PrintDocument1 na bitmapie
                Dim druk = lp.PrintDocument1
                Dim typ = GetType(PrintDocument)
                Dim strony As Integer = 0
                ' 827 × 1169 pixels is A4 at 100 dpi. The page bounds cover the bitmap and the
                ' margin bounds leave 50 pixels on each side (50 + 727 + 50 = 827, 50 + 1069 + 50
                ' = 1169).
                Using obraz As New Bitmap(827, 1169), grafika = Graphics.FromImage(obraz)
                    grafika.Clear(Color.White)
                    typ.GetMethod("OnBeginPrint", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(druk, {New PrintEventArgs()})
                    Dim strona As PrintPageEventArgs
                    ' The loop stops when the handler reports no more pages or after 5 pages, so a
                    ' handler that always sets HasMorePages cannot loop forever.
                    Do
                        ' Each page gets new event arguments, and the handler's HasMorePages
                        ' decides whether another page follows.
                        strona = New PrintPageEventArgs(grafika, New Rectangle(50, 50, 727, 1069), New Rectangle(0, 0, 827, 1169), Nothing)
                        typ.GetMethod("OnPrintPage", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(druk, {strona})
                        strony += 1
                    Loop While strona.HasMorePages And strony < 5
                    Assert.False(strona.HasMorePages)
                    ' The whole payroll fits on one page.
                    Assert.Equal(1, strony)
                    ' Something dark was drawn: at least one of the 400 × 100 pixels from the
                    ' margin's top-left corner has red below 128.
                    Assert.True(Enumerable.Range(0, 100).Any(Function(y) Enumerable.Range(0, 400).Any(Function(x) obraz.GetPixel(50 + x, 50 + y).R < 128)))
                End Using

                lp.btnZamknij.PerformClick()
                ' Closing disposes the window, so the next read of the default instance builds a
                ' new one with current figures.
                Assert.True(lp.IsDisposed)
                ' drugi wpis: 5000 -> 5000 - 166,67 × 5 - 29,76 × 8 = 3928,57; netto 3928,57 + 345,15 - 538,61 - 336,16 - 317 = 3081,95
                g.btnWynagrodzenieZaBM.PerformClick()
                ' 5000 replaces 4000 in the reused pay window and is saved before printing again.
                Ui.Okna.frmWynagrodzenieZaBM.txtWynagrodzeniePotrącane.Text = "5000"
                Ui.Okna.frmWynagrodzenieZaBM.btnZapiszZamknij.PerformClick()
                g.btnDrukuj.PerformClick()
                lp = Ui.Okna.frmWydruk_LP
                ' Net 3081,95 has no digit grouping, so it is read through Text.
                Assert.Equal({"5 000,00", "3 928,57", "3 928,57", "3081,95"}, {T(lp.lblWartość1), T(lp.lblWynagrodzeniePoPotrąceniach1), T(lp.lblWynagrodzenieZasadnicze), lp.lblWynagrodzenieNetto.Text})
                ' The printout's amount to pay equals the main window's.
                Assert.Equal(g.txtKwotaDoWypłaty.Text, lp.lblKwotaDoWypłaty.Text)
            End Sub)
    End Sub

    ' ---------------------------------------------------------------- Issue 5: explanation windows

    'Otwiera okno przyciskiem, sprawdza wczytany tekst, zamyka "Zamknij" i otwiera ponownie.
    Private Shared Sub OtwórzZamknij(przycisk As Button, okno As Func(Of Form), etykieta As String)
        ' The loop runs twice, so reopening after disposal is checked too; the default instance is
        ' then built anew.
        For i = 1 To 2
            przycisk.PerformClick()
            Dim f = okno()
            Assert.True(f.Visible, f.Name)
            ' A non-blank label shows the explanation text was loaded into the window.
            Assert.False(String.IsNullOrWhiteSpace(f.Controls.Find(etykieta, True)(0).Text), f.Name)
            ' Each explanation window is closed through its button named "BtnZakończ", found by
            ' name.
            CType(f.Controls.Find("BtnZakończ", True)(0), Button).PerformClick()
            ' Closing must dispose the window, not merely hide it.
            Assert.True(f.IsDisposed, f.Name)
        Next
    End Sub

    <Fact>
    Public Sub Objaśnienia_KażdePrzyciskiemOtwieraZTekstami_ZamykaIOtwieraPonownie()
        Ui.BezKomunikatów(
            Sub()
                Dim g = Ui.Okna.frmKalkulatorWynagrodzeń
                g.Show()
                OtwórzZamknij(g.btnObjaśnienia, Function() Ui.Okna.frmObjaśnieniaKalkulator, "Label2")
                g.tabTab.SelectedTab = g.tabPracodawca
                OtwórzZamknij(g.btnSprawdź, Function() Ui.Okna.frmFundusze, "Label2")
                OtwórzZamknij(g.btnInneProdukty, Function() Ui.Okna.frmOpis, "lblOpis")
                g.btnZwolnienia.PerformClick()
                ' The sick-leave explanation is opened from the periods window that the previous
                ' click showed.
                OtwórzZamknij(Ui.Okna.frmZwolnienia.btnObjaśnienia, Function() Ui.Okna.frmObjaśnieniaZwolnienia, "Label2")
                ' zasiłek chorobowy w 2017: "Zmniejsz zasiłki (-25%)" dostępne
                Zwolnienie(New Date(2017, 3, 13), New Date(2017, 3, 17), zasiłek:=True)
                Dim w = Wynagrodzenie("4000", zapisz:=False)
                OtwórzZamknij(w.btnObjaśnienia, Function() Ui.Okna.frmObjaśnieniaWynagrodzenieZaBM, "Label2")
                w.btnZapiszZamknij.PerformClick()
                g.btnSkładnikiMiesięczne.PerformClick()
                OtwórzZamknij(Ui.Okna.frmSkładnikiMiesięczne.btnObjaśnienia, Function() Ui.Okna.frmObjaśnieniaPodstawaŚwiadczeń, "Label2")
                ' Benefit 3000 in every month is saved before the quarterly and yearly windows are
                ' opened.
                Składniki("0", "3000")
                ' The quarterly and yearly buttons are used only after their tab is selected, as a
                ' user would.
                g.tabSkładniki.SelectedTab = g.tabKwartalne
                g.btnSkładnikiKwartalne.PerformClick()
                OtwórzZamknij(Ui.Okna.frmSkładnikiKwartalne.btnObjaśnienia, Function() Ui.Okna.frmObjaśnieniaKwartalne, "Label2")
                g.tabSkładniki.SelectedTab = g.tabRoczne
                g.btnSkładnikiRoczne.PerformClick()
                OtwórzZamknij(Ui.Okna.frmSkładnkiRoczne.btnObjaśnienia, Function() Ui.Okna.frmObjaśnieniaRoczne, "Label2")
                ' The -25% button opens the last explanation window.
                Assert.True(g.btnZmniejsz25.Enabled)
                g.btnZmniejsz25.PerformClick()
                OtwórzZamknij(Ui.Okna.frmZmniejszZasiłek.btnObjaśnienia, Function() Ui.Okna.frmObjaśnieniaZmniejszeniaZasiłków, "Label2")
            End Sub)
    End Sub

End Class
