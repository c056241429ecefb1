''' <summary>
''' "Składniki miesięczne" (frmSkładnikiMiesięczne) on an October 2019 settlement: sick pay 1-10
''' October (80%) and sickness benefit 11-20 October (70%), so both the wage and the benefit column
''' are open. Rows run back from September 2019 (row 1) to October 2018 (row 12); working days from
''' the 2019 and 2018 tables of WpisMiesięcy.
''' </summary>
Public Class SkladnikiMiesieczneTests
    Inherits TestOkien

    Private Const ZaDuża As String = "Maksymalne wynagrodzenie to 99.999,99 zł"

    ''' <summary>Enters the sick leave and the month's pay, then opens the monthly window by its button.</summary>
    Private Shared Sub Otwórz(Optional zatrudnionyWMiesiącu As Boolean = False)
        ' Every later window is reached through buttons of this main window, so it is shown before
        ' anything else is clicked.
        Dim g = Ui.Okna.frmKalkulatorWynagrodzeń
        g.Show()
        ' The leave window is filled with two periods, so both a wage period and a benefit period
        ' exist when the monthly window later lays out its columns.
        g.btnZwolnienia.PerformClick()
        Dim z = Ui.Okna.frmZwolnienia
        z.rdbWynagrodzenie1.PerformClick()
        z.dtpOd1.Value = New Date(2019, 10, 1)
        z.dtpDo1.Value = New Date(2019, 10, 10)
        z.cmbProcent1.SelectedIndex = 0
        ' The second period starts the day after the first one ends, so the two ranges don't
        ' overlap.
        z.rdbZasiłek2.PerformClick()
        z.dtpOd2.Value = New Date(2019, 10, 11)
        z.dtpDo2.Value = New Date(2019, 10, 20)
        z.cmbProcent2.SelectedIndex = 0
        ' Saving here must come before the monthly window is opened, as that window's rows are
        ' dated back from the October 2019 leave.
        z.btnZapiszZamknij.PerformClick()
        ' Only NowoZatrudnionyPodstawaZPierwszegoMiesiąca passes True; every other test uses an
        ' employee with the full twelve months behind the settlement.
        If zatrudnionyWMiesiącu Then
            ' A user's click on the box (OnClick toggles it and raises Click), then the date, and
            ' Leave as the user moves on.
            Ui.Podnieś("OnClick", g.chbMiesiącZatrudnienia)
            ' A hire date on the first day of the settlement month leaves no earlier month, which
            ' is why that test expects blank month labels and locked rows.
            g.dtpDzieńZatrudnienia.Value = New Date(2019, 10, 1)
            Ui.Podnieś("OnLeave", g.dtpDzieńZatrudnienia)
        End If
        ' The 4000 entered here is the month's pay in its own window, not an amount in any of the
        ' twelve rows, which still count 0 months on opening.
        g.btnWynagrodzenieZaBM.PerformClick()
        Ui.Okna.frmWynagrodzenieZaBM.txtWynagrodzeniePotrącane.Text = "4000"
        Ui.Okna.frmWynagrodzenieZaBM.btnZapiszZamknij.PerformClick()
        ' Opened last, after the leave and pay are saved, so row 1 is September 2019.
        g.btnSkładnikiMiesięczne.PerformClick()
    End Sub

    ''' <summary>An "n2" amount without its group separator.</summary>
    Private Shared Function Kwota(c As Control) As String
        ' Removes the no-break space (160), the narrow no-break space (8239) and the plain space,
        ' any of which a culture's "n2" group separator may use, so "7 766,10" compares as
        ' "7766,10" whatever the machine's culture.
        Return c.Text.Replace(ChrW(160), "").Replace(ChrW(8239), "").Replace(" ", "")
    End Function

    Private Shared Function Pole(m As Form, nazwa As String, miesiąc As Integer) As Control
        ' Controls.Find matches whole names only, so "lblMiesiąc1" doesn't also catch
        ' "lblMiesiąc12"; Single fails the test at once if a row's control is missing or
        ' duplicated.
        Return m.Controls.Find(nazwa & miesiąc, True).Single()
    End Function

    <Fact>
    Public Sub ZamknięteOknaPoPonownymOtwarciuUstawiająMiesiące()
        Ui.BezKomunikatów(
            Sub()
                ' Closing a window by its X disposes it; the new instance has only its own Load to set
                ' up the rows, as the main window's WpisMiesięcy ran for the old one.
                Otwórz()
                Dim m = Ui.Okna.frmSkładnikiMiesięczne
                ' The variable window is opened once and then closed, so the second click below
                ' has to build a new instance.
                m.btnSkładnikiZmienne.PerformClick()
                Ui.Okna.frmSkładnikiZmienne.Close()
                m.btnSkładnikiZmienne.PerformClick()
                ' The month label and the "0,00" in the amount box come only from the new
                ' instance's own setup.
                Assert.Equal("wrzesień 2019", Ui.Okna.frmSkładnikiZmienne.lblMiesiąc1.Text)
                Assert.Equal("0,00", Ui.Okna.frmSkładnikiZmienne.txtZmienneWynagrodzenieMiesiąc1.Text)
                ' The same check is repeated for the monthly window itself; row 12, October 2018,
                ' must again show 23 working days.
                m.Close()
                Ui.Okna.frmKalkulatorWynagrodzeń.btnSkładnikiMiesięczne.PerformClick()
                m = Ui.Okna.frmSkładnikiMiesięczne
                Assert.Equal("wrzesień 2019", m.lblMiesiąc1.Text)
                Assert.Equal("23", m.txtMiałPrzepracowaćMiesiąc12.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub OtwarcieUstawiaMiesiąceAZapiszPrzekazujePodstawęDoOknaGłównego()
        Ui.BezKomunikatów(
            Sub()
                Otwórz()
                Dim g = Ui.Okna.frmKalkulatorWynagrodzeń
                Dim m = Ui.Okna.frmSkładnikiMiesięczne
                Dim nazwy = {"wrzesień 2019", "sierpień 2019", "lipiec 2019", "czerwiec 2019", "maj 2019", "kwiecień 2019",
                             "marzec 2019", "luty 2019", "styczeń 2019", "grudzień 2018", "listopad 2018", "październik 2018"}
                Dim dni = {"21", "21", "23", "19", "21", "21", "21", "20", "22", "19", "21", "23"}
                For i = 1 To 12
                    Assert.Equal(nazwy(i - 1), Pole(m, "lblMiesiąc", i).Text)
                    Assert.Equal(dni(i - 1), Pole(m, "txtMiałPrzepracowaćMiesiąc", i).Text)
                    ' No hire date was set, so every one of the twelve worked-days boxes must be
                    ' open.
                    Assert.True(Pole(m, "txtPrzepracowałMiesiąc", i).Enabled)
                Next
                ' Rows count toward the average only once worked days are entered, so a freshly
                ' opened window counts 0.
                Assert.Equal("0", m.lblIlośćMiesięcyDoŚredniej.Text)

                ' Base = amount less 13,71%: 5000 -> 4314,50; 4000 -> 3451,60.
                m.txtPrzepracowałMiesiąc1.Text = "21"
                m.txtStałeWynagrodzenieMiesiąc1.Text = "5000"
                m.txtStałeZasiłekMiesiąc1.Text = "5000"
                m.txtPrzepracowałMiesiąc2.Text = "21"
                m.txtStałeWynagrodzenieMiesiąc2.Text = "4000"
                Assert.Equal("4314,50", m.lblPodstawaStałeWynagrodzenieMiesiąc1.Text)
                Assert.Equal("4314,50", m.lblPodstawaStałeZasiłekMiesiąc1.Text)
                Assert.Equal("3451,60", m.lblPodstawaStałeWynagrodzenieMiesiąc2.Text)
                ' 4314,50 + 3451,60 = 7766,10.
                Assert.Equal("7766,10", m.lblPodstawaSumaStałeWynagrodzenieMiesiąc.Text)
                Assert.Equal("4314,50", m.lblPodstawaSumaStałeZasiłekMiesiąc.Text)
                ' Both rows have 21 of 21 days worked, so both count.
                Assert.Equal("2", m.lblIlośćMiesięcyDoŚredniej.Text)

                ' Two months counted: 7766,10 / 2 = 3883,05 and 4314,50 / 2 = 2157,25.
                m.btnZapiszZamknij.PerformClick()
                ' Saving hides the window, and the same m can still be read afterwards.
                Assert.False(m.Visible)
                ' The main window's amounts carry group separators, hence Kwota.
                Assert.Equal("7766,10", Kwota(g.lblSumaWynagrodzenieStałychZmiennych))
                Assert.Equal("2", g.lblIlośćMiesięcyDoŚredniej.Text)
                Assert.Equal("3883,05", Kwota(g.lblPodstawaWynagrodzenie))
                Assert.Equal("4314,50", Kwota(g.lblSumaZasiłekStałychZmiennych))
                ' The benefit column uses the same month count of 2, even though only row 1 has a
                ' benefit amount; this is why its base is 4314,50 / 2 and not 4314,50 / 1.
                Assert.Equal("2", g.lblIlośćMiesięcyDoŚredniejZasiłek.Text)
                Assert.Equal("2157,25", Kwota(g.lblPodstawaZasiłek))
                ' The changed caption shows that data from this window has been saved.
                Assert.Equal("Edytuj dane składników miesięcznych", g.btnSkładnikiMiesięczne.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DniMiesiącaRegułaPołowyIBilansuBlokująZapis()
        Dim niezgodne = "Suma ilości dni przepracowanych i nieobecności nie równa się"
        Ui.BezKomunikatów(
            Sub()
                Otwórz()
                Dim m = Ui.Okna.frmSkładnikiMiesięczne
                m.txtPrzepracowałMiesiąc1.Text = "21"
                m.txtStałeWynagrodzenieMiesiąc1.Text = "5000"
                ' 21 of 21 worked days ticks month 1 on its own, with no click on the box.
                Assert.Equal("1", m.lblIlośćMiesięcyDoŚredniej.Text)

                ' September has 21 days: half is 10,5, so 10 worked days leave the month out and zero its amounts.
                m.txtPrzepracowałMiesiąc1.Text = "10"
                Assert.False(m.chbMiesiąc1.Checked)
                Assert.Equal("0,00", m.txtStałeWynagrodzenieMiesiąc1.Text)
                Assert.Equal("0,00", m.lblPodstawaSumaStałeWynagrodzenieMiesiąc.Text)
                Assert.Equal("0", m.lblIlośćMiesięcyDoŚredniej.Text)
                ' An unticked month is not checked for balance, so 10 of 21 days does not turn
                ' red.
                Assert.NotEqual(Drawing.Color.Red, m.txtPrzepracowałMiesiąc1.ForeColor)

                ' 11 counts, but 11 of 21 days don't balance: the row turns red.
                m.txtPrzepracowałMiesiąc1.Text = "11"
                Assert.True(m.chbMiesiąc1.Checked)
                Assert.Equal(Drawing.Color.Red, m.txtPrzepracowałMiesiąc1.ForeColor)
                ' Only the start of the message is compared.
                Assert.StartsWith(niezgodne, m.lblKomunikatIlośćDni.Text)
            End Sub)

        ' A red row refuses the save and nothing reaches the main window.
        Dim msgs = Ui.Wykonaj(Sub() Ui.Okna.frmSkładnikiMiesięczne.btnZapiszZamknij.PerformClick())
        Assert.Contains("Nieprawidłowe dane ilości dni pracy!", Assert.Single(msgs))
        Ui.BezKomunikatów(
            Sub()
                Dim m = Ui.Okna.frmSkładnikiMiesięczne
                Assert.True(m.Visible)
                ' The main window's button keeps its "Wprowadź" caption, which shows that no data
                ' went across.
                Assert.Equal("Wprowadź dane składników miesięcznych", Ui.Okna.frmKalkulatorWynagrodzeń.btnSkładnikiMiesięczne.Text)

                ' 11 worked + 10 sick = 21 balances.
                m.txtChoroba1.Text = "10"
                Assert.Equal(Drawing.Color.Black, m.txtPrzepracowałMiesiąc1.ForeColor)
                Assert.Equal("", m.lblKomunikatIlośćDni.Text)

                ' New worked days clear the absences; unexcused days count toward half the month
                ' (5 + 6 = 11 >= 10,5), other absences only toward the balance (5 + 6 + 10 = 21).
                m.txtPrzepracowałMiesiąc1.Text = "5"
                Assert.Equal("0", m.txtChoroba1.Text)
                ' 5 of 21 is below half, so the month drops out again; with it unticked, the
                ' imbalance is not flagged.
                Assert.False(m.chbMiesiąc1.Checked)
                Assert.NotEqual(Drawing.Color.Red, m.txtPrzepracowałMiesiąc1.ForeColor)
                m.txtNieusprawiedliwiona1.Text = "6"
                Assert.True(m.chbMiesiąc1.Checked)
                ' The month counts once more, but 11 of 21 still doesn't balance; the red mark now
                ' sits on the absence box that was just typed in.
                Assert.Equal(Drawing.Color.Red, m.txtNieusprawiedliwiona1.ForeColor)
                m.txtBezpłatny1.Text = "10"
                Assert.Equal(Drawing.Color.Black, m.txtNieusprawiedliwiona1.ForeColor)
                ' With no red row left, the same save that was refused above now hides the window.
                m.btnZapiszZamknij.PerformClick()
                Assert.False(m.Visible)
            End Sub)

        ' Days are whole numbers of 0 or more: "-1" and "2,5" are refused and cleared.
        msgs = Ui.Wykonaj(
            Sub()
                ' The window is hidden but still exists, so its boxes can be set directly; each
                ' refused entry gives one message, and two are expected.
                Ui.Okna.frmSkładnikiMiesięczne.txtChoroba2.Text = "-1"
                Ui.Okna.frmSkładnikiMiesięczne.txtOpieka9.Text = "2,5"
                Assert.Equal("", Ui.Okna.frmSkładnikiMiesięczne.txtOpieka9.Text)
            End Sub)
        Assert.Equal(2, msgs.Count)
    End Sub

    <Fact>
    Public Sub OstrzeżenieOChorobieNazywaMiesiąc2I3()
        Ui.BezKomunikatów(Sub() Otwórz())
        ' The user leaves the sick-days box and the worked-days box of each month (raised as a focus change would).
        Dim msgs = Ui.Wykonaj(
            Sub()
                Dim m = Ui.Okna.frmSkładnikiMiesięczne
                ' August has 21 working days, so 16 worked + 5 sick balances; any warning that
                ' follows comes from the sick days, not from an imbalance.
                m.txtPrzepracowałMiesiąc2.Text = "16"
                m.txtChoroba2.Text = "5"
                ' Leaving each of the two boxes gives its own warning, so two months give four
                ' messages, in the order the boxes are left.
                Ui.Podnieś("OnLeave", m.txtChoroba2)
                Ui.Podnieś("OnLeave", m.txtPrzepracowałMiesiąc2)
                m.txtPrzepracowałMiesiąc3.Text = "18"
                m.txtChoroba3.Text = "5"
                Ui.Podnieś("OnLeave", m.txtChoroba3)
                Ui.Podnieś("OnLeave", m.txtPrzepracowałMiesiąc3)
            End Sub)
        Assert.Equal(4, msgs.Count)
        ' The warnings from the sick-days box and from the worked-days box differ in the case of
        ' "za", so each message is matched with its own text.
        Assert.Contains("za miesiąc sierpień 2019 zostały wykazane dni nieobecności spowodowane chorobą", msgs(0))
        Assert.Contains("Za miesiąc sierpień 2019 zostały wykazane dni nieobecności spowodowane chorobą", msgs(1))
        Assert.Contains("Za miesiąc lipiec 2019 zostały wykazane", msgs(2))
        Assert.Contains("Za miesiąc lipiec 2019 zostały wykazane", msgs(3))
    End Sub

    <Fact>
    Public Sub ObliczProcentDo1371IKwotaMiesiąca12PonadLimit()
        Ui.BezKomunikatów(
            Sub()
                Otwórz()
                Dim m = Ui.Okna.frmSkładnikiMiesięczne
                m.txtPrzepracowałMiesiąc1.Text = "21"
                ' Month 1 must be ticked with an amount first, so that the rate set by the dialog
                ' shows in its base.
                m.txtStałeWynagrodzenieMiesiąc1.Text = "5000"
            End Sub)

        ' 300 / 2000 = 15,00% is refused and the dialog stays; 200 / 2000 = 10,00% is taken:
        ' 5000 less 10% = 4500,00.
        Dim msgs = Ui.Wykonaj(
            Sub()
                Dim m = Ui.Okna.frmSkładnikiMiesięczne
                ' The dialog is driven from month 1's Oblicz button, which is the last argument;
                ' the rate it shows is contributions over income.
                Ui.WOknie(Function() Ui.Okna.frmOblicz,
                       Sub(o)
                           o.txtPrzychód.Text = "2000"
                           o.txtSkładki.Text = "300"
                           Assert.Equal("15,00", o.lblProcent.Text)
                           o.btnZapiszZamknij.PerformClick()
                           ' Because 15,00% is above 13,71%, the save is refused, the first
                           ' message appears and the dialog stays open.
                           Assert.True(o.Visible)
                           o.txtSkładki.Text = "-200"
                           ' A negative contribution is cleared at once, which gives the second
                           ' message.
                           Assert.Equal("", o.txtSkładki.Text)
                           o.txtSkładki.Text = "200"
                           o.btnZapiszZamknij.PerformClick()
                       End Sub,
                       Sub() m.btnObliczMiesiąc1.PerformClick())
                ' The accepted 10,00% lands in month 1's rate box, and the base is recomputed as
                ' 5000 - 500 = 4500,00.
                Assert.Equal(10D, m.nmrProcentMiesiąc1.Value)
                Assert.Equal("4500,00", m.lblPodstawaStałeWynagrodzenieMiesiąc1.Text)
            End Sub)
        Assert.Equal(2, msgs.Count)
        Assert.Contains("nie może być większy niż 13,71%", msgs(0))
        Assert.Contains("nie może być ujemna", msgs(1))

        ' 150000 in month 12's benefit is refused with the message of months 1-11 and set to 0,00.
        Dim miesiąc1 = Ui.Wykonaj(Sub() Ui.Okna.frmSkładnikiMiesięczne.txtStałeZasiłekMiesiąc1.Text = "150000")
        Dim miesiąc12 = Ui.Wykonaj(
            Sub()
                Dim m = Ui.Okna.frmSkładnikiMiesięczne
                ' 23 of 23 days ticks month 12, so the too-large amount is tested on a row that
                ' counts.
                m.txtPrzepracowałMiesiąc12.Text = "23"
                m.txtStałeZasiłekMiesiąc12.Text = "150000"
                Assert.Equal("0,00", m.txtStałeZasiłekMiesiąc12.Text)
                Assert.Equal("0,00", m.lblPodstawaStałeZasiłekMiesiąc12.Text)
                Assert.Equal("0,00", m.lblPodstawaSumaStałeZasiłekMiesiąc.Text)
            End Sub)
        Assert.Contains(ZaDuża, Assert.Single(miesiąc1))
        ' The two lists are compared as a whole: same single message for month 12 as for month 1.
        Assert.Equal(miesiąc1, miesiąc12)

        ' A negative amount is refused like a non-number; a pasted "5000 zł" counts as 5000.
        Dim ujemna = Ui.Wykonaj(Sub() Ui.Okna.frmSkładnikiMiesięczne.txtStałeWynagrodzenieMiesiąc12.Text = "-5000")
        Assert.Contains("musi być liczbą wiekszą od 0,00 zł", Assert.Single(ujemna))
        Ui.BezKomunikatów(
            Sub()
                Dim m = Ui.Okna.frmSkładnikiMiesięczne
                ' After a negative amount the box is reset to "0", not to the "0,00" left after an
                ' amount over the limit.
                Assert.Equal("0", m.txtStałeWynagrodzenieMiesiąc12.Text)
                m.txtStałeZasiłekMiesiąc5.Text = "5000 zł"
                ' Month 5 has no worked days, yet its own base label still shows 5000 less 13,71%.
                Assert.Equal("4314,50", m.lblPodstawaStałeZasiłekMiesiąc5.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub WypełnijDniIKwotyPomijaMiesiąceNieliczoneAPrzepiszKopiujeDoZasiłku()
        Dim msgs = Ui.Wykonaj(
            Sub()
                Otwórz()
                ' Filling amounts copies from row 1, which is still empty, so the message names
                ' September 2019.
                Ui.Okna.frmSkładnikiMiesięczne.btnWypełnijKwoty.PerformClick()
            End Sub)
        Assert.Contains("Kopiowane kwoty nie zostały jeszcze wprowadzone!", Assert.Single(msgs))
        Assert.EndsWith("dla miesiąca: wrzesień 2019", msgs(0))

        Ui.BezKomunikatów(
            Sub()
                Dim m = Ui.Okna.frmSkładnikiMiesięczne
                ' Filling days copies each row's expected days into its worked days, which ticks
                ' all twelve rows.
                m.btnWypełnijDni.PerformClick()
                For i = 1 To 12
                    Assert.Equal(Pole(m, "txtMiałPrzepracowaćMiesiąc", i).Text, Pole(m, "txtPrzepracowałMiesiąc", i).Text)
                    Assert.True(CType(Pole(m, "chbMiesiąc", i), CheckBox).Checked)
                Next
                Assert.Equal("12", m.lblIlośćMiesięcyDoŚredniej.Text)

                ' Month 2 (21 days) with 5 worked drops out; the amounts go to the eleven others:
                ' 11 x 4314,50 = 47459,50.
                m.txtPrzepracowałMiesiąc2.Text = "5"
                m.txtStałeWynagrodzenieMiesiąc1.Text = "5000"
                m.btnWypełnijKwoty.PerformClick()
                Assert.Equal("0,00", m.txtStałeWynagrodzenieMiesiąc2.Text)
                For i = 3 To 12
                    Assert.Equal("5000", Pole(m, "txtStałeWynagrodzenieMiesiąc", i).Text)
                Next
                Assert.Equal("11", m.lblIlośćMiesięcyDoŚredniej.Text)
                Assert.Equal("47459,50", m.lblPodstawaSumaStałeWynagrodzenieMiesiąc.Text)
                ' Filling the wage amounts leaves the benefit column alone.
                Assert.Equal("0,00", m.lblPodstawaSumaStałeZasiłekMiesiąc.Text)
            End Sub)

        ' "Przepisz": No keeps the benefit column, Yes copies the wage amounts into it.
        msgs = Ui.Wykonaj(Sub() Ui.Okna.frmSkładnikiMiesięczne.btnPrzepisz.PerformClick(), DialogResult.No)
        Assert.Contains("Czy chcesz przekopiować", Assert.Single(msgs))
        msgs = Ui.Wykonaj(
            Sub()
                Dim m = Ui.Okna.frmSkładnikiMiesięczne
                Assert.Equal("0,00", m.txtStałeZasiłekMiesiąc1.Text)
                m.btnPrzepisz.PerformClick()
                Assert.Equal("5000", m.txtStałeZasiłekMiesiąc1.Text)
                ' Month 2 receives the "0,00" it holds, so the benefit sum still covers eleven
                ' months.
                Assert.Equal("0,00", m.txtStałeZasiłekMiesiąc2.Text)
                Assert.Equal("5000", m.txtStałeZasiłekMiesiąc12.Text)
                Assert.Equal("47459,50", m.lblPodstawaSumaStałeZasiłekMiesiąc.Text)

                ' 47459,50 / 11 = 4314,50 on the main window.
                m.btnZapiszZamknij.PerformClick()
                Assert.Equal("11", Ui.Okna.frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniej.Text)
                Assert.Equal("4314,50", Kwota(Ui.Okna.frmKalkulatorWynagrodzeń.lblPodstawaWynagrodzenie))
                Assert.Equal("4314,50", Kwota(Ui.Okna.frmKalkulatorWynagrodzeń.lblPodstawaZasiłek))
            End Sub)
        ' The only message is the copy question; the save afterwards shows nothing.
        Assert.Single(msgs)
    End Sub

    <Fact>
    Public Sub ZmianaDniPracyPrzywróćDomyślneIWyzerujDane()
        Dim msgs = Ui.Wykonaj(
            Sub()
                Otwórz()
                Dim m = Ui.Okna.frmSkładnikiMiesięczne
                m.btnWypełnijDni.PerformClick()
                ' While every row holds its default days, there is nothing to restore.
                Assert.False(m.btnPrzywróćDomyślne.Enabled)

                ' September's 21 days become 20: its 21 worked days no longer balance.
                m.btnZmieńDniPracy.PerformClick()
                Dim d = Ui.Okna.frmZmianaDniPracy
                Assert.Equal("wrzesień 2019", d.lblMiesiąc1.Text)
                Assert.Equal("21", d.txtMiałPrzepracowaćMiesiąc1.Text)
                d.txtMiałPrzepracowaćMiesiąc1.Text = "20"
                d.btnZapiszZamknij.PerformClick()
                Assert.False(d.Visible)
                Assert.Equal("20", m.txtMiałPrzepracowaćMiesiąc1.Text)
                ' Only the edited month changes; month 3 keeps its 23.
                Assert.Equal("23", m.txtMiałPrzepracowaćMiesiąc3.Text)
                ' Row 1 still has its 21 worked days from "Wypełnij dni", which is now one more
                ' than the 20 it should have.
                Assert.Equal(Drawing.Color.Red, m.txtPrzepracowałMiesiąc1.ForeColor)
                Assert.True(m.btnPrzywróćDomyślne.Enabled)

                ' Restoring asks first (msgs(1)), then reports (msgs(2)); row 1 balances again and
                ' the button turns off.
                m.btnPrzywróćDomyślne.PerformClick()
                Assert.Equal("21", m.txtMiałPrzepracowaćMiesiąc1.Text)
                Assert.Equal(Drawing.Color.Black, m.txtPrzepracowałMiesiąc1.ForeColor)
                Assert.False(m.btnPrzywróćDomyślne.Enabled)
            End Sub)
        Assert.Equal(3, msgs.Count)
        Assert.Contains("Czy na pewno chcesz zastąpić wartości domyślne własnymi?", msgs(0))
        Assert.Contains("Czy na pewno chcesz przywrócić domyślne ilości dni pracy?", msgs(1))
        Assert.Contains("zostały przywrócone", msgs(2))

        ' 5000 at 13,71% and 5000 at 10% = 4314,50 + 4500,00 = 8814,50; "Wyzeruj dane" keeps it on No.
        Ui.BezKomunikatów(
            Sub()
                Dim m = Ui.Okna.frmSkładnikiMiesięczne
                m.txtStałeWynagrodzenieMiesiąc1.Text = "5000"
                m.txtStałeWynagrodzenieMiesiąc3.Text = "5000"
                ' Rows 1 and 3 are still ticked from the filled days, so both amounts enter the
                ' sum.
                m.nmrProcentMiesiąc3.Value = 10
                Assert.Equal("8814,50", m.lblPodstawaSumaStałeWynagrodzenieMiesiąc.Text)
            End Sub)
        ' Answering No to the zeroing question keeps every value.
        msgs = Ui.Wykonaj(Sub() Ui.Okna.frmSkładnikiMiesięczne.btnWyzerujDane.PerformClick(), DialogResult.No)
        Assert.Contains("Czy na pewno chcesz kontynuować proces zerowania danych?", Assert.Single(msgs))
        msgs = Ui.Wykonaj(
            Sub()
                Dim m = Ui.Okna.frmSkładnikiMiesięczne
                Assert.Equal("8814,50", m.lblPodstawaSumaStałeWynagrodzenieMiesiąc.Text)
                m.btnWyzerujDane.PerformClick()
                ' Worked days are emptied, not set to "0", which is why the month count falls to
                ' 0.
                Assert.Equal("", m.txtPrzepracowałMiesiąc1.Text)
                Assert.Equal("0,00", m.txtStałeWynagrodzenieMiesiąc3.Text)
                Assert.Equal(13.71D, m.nmrProcentMiesiąc3.Value)
                Assert.Equal("0,00", m.lblPodstawaSumaStałeWynagrodzenieMiesiąc.Text)
                Assert.Equal("0", m.lblIlośćMiesięcyDoŚredniej.Text)
                ' Zeroing clears the entered data but keeps the default working days.
                Assert.Equal("21", m.txtMiałPrzepracowaćMiesiąc1.Text)
            End Sub)
        Assert.Equal(2, msgs.Count)
        ' msgs(0) is the question; the confirmation is matched exactly.
        Assert.Equal("Dane zostały wyzerowane!", msgs(1))
    End Sub

    <Fact>
    Public Sub NowoZatrudnionyPodstawaZPierwszegoMiesiąca()
        Ui.BezKomunikatów(
            Sub()
                Otwórz(zatrudnionyWMiesiącu:=True)
                Dim g = Ui.Okna.frmKalkulatorWynagrodzeń
                Dim m = Ui.Okna.frmSkładnikiMiesięczne
                ' Hired 1 October 2019: no month before, rows locked, only "Nowo zatrudniony".
                Assert.Equal("", m.lblMiesiąc1.Text)
                Assert.False(m.txtPrzepracowałMiesiąc1.Enabled)
                Assert.False(m.btnWypełnijDni.Enabled)
                Assert.True(m.btnNowozatrudniony.Enabled)

                m.btnNowozatrudniony.PerformClick()
                Dim f = Ui.Okna.frmPierwszyMiesiąc
                Assert.True(f.Visible)
                ' The first-month dialog offers October 2019's 23 working days.
                Assert.Equal("23", f.txtDniDoPrzepracowania.Text)
                ' Fixed 5000 less 13,71% = 4314,50; variable 1000 less 13,71% = 862,90 for 10 days,
                ' scaled to October's 23: 1984,67; base 6299,17.
                f.txtWynagrodzenieStałe.Text = "5000"
                Assert.Equal("4314,50", Kwota(f.txtStałe))
                f.txtWynagrodzenieUzyskane.Text = "1000"
                f.txtDniPrzepracowane.Text = "10"
                ' 862,90 / 10 × 23 = 1984,67.
                Assert.Equal("1984,67", Kwota(f.txtZmienne))
                Assert.Equal("6299,17", Kwota(f.txtPodstawa))
                f.btnZapiszZamknij.PerformClick()
                Assert.False(f.Visible)
                ' The first-month base fills both the wage sum and the benefit sum of the monthly
                ' window.
                Assert.Equal("6299,17", Kwota(m.lblPodstawaSumaStałeWynagrodzenieMiesiąc))
                Assert.Equal("6299,17", Kwota(m.lblPodstawaSumaStałeZasiłekMiesiąc))

                ' The first month stands for one month's pay.
                m.btnZapiszZamknij.PerformClick()
                ' With a single month counted, the main window's base equals the sum divided by 1.
                Assert.Equal("1", g.lblIlośćMiesięcyDoŚredniej.Text)
                Assert.Equal("6299,17", Kwota(g.lblPodstawaWynagrodzenie))
                Assert.Equal("6299,17", Kwota(g.lblPodstawaZasiłek))
            End Sub)
    End Sub
End Class
