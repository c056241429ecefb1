''' <summary>
''' "Składniki zmienne" (frmSkładnikiZmienne), opened from "Składniki miesięczne" after a 2019
''' sick leave and the month's pay. The default contribution rate is 13,71 %, so a proportional
''' amount of 1000 in a fully worked month gives 1000 - 137,10 = 862,90.
''' </summary>
Public Class SkladnikiZmienneTests
    Inherits TestOkien

    ''' <summary>
    ''' Enters 1-10.10.2019 sick pay 80 % and 11-20.10.2019 sickness benefit 80 % (so both columns
    ''' are open), 4000 of pay, opens "Wprowadź dane składników miesięcznych", fills the days of all
    ''' twelve months (which ticks them), unticks the month given and opens the variable window by
    ''' its button. Runs on the UI thread.
    ''' </summary>
    Private Shared Function OtwórzSkładnikiZmienne(Optional pominięty As Integer = 0) As frmSkładnikiZmienne
        Dim główne = Ui.Okna.frmKalkulatorWynagrodzeń
        główne.Show()
        główne.btnZwolnienia.PerformClick()
        Dim zwolnienia = Ui.Okna.frmZwolnienia
        zwolnienia.rdbWynagrodzenie1.PerformClick()
        zwolnienia.dtpOd1.Value = New Date(2019, 10, 1)
        zwolnienia.dtpDo1.Value = New Date(2019, 10, 10)
        zwolnienia.cmbProcent1.SelectedIndex = 0
        zwolnienia.rdbZasiłek2.PerformClick()
        zwolnienia.dtpOd2.Value = New Date(2019, 10, 11)
        zwolnienia.dtpDo2.Value = New Date(2019, 10, 20)
        zwolnienia.cmbProcent2.SelectedIndex = 1
        zwolnienia.btnZapiszZamknij.PerformClick()
        główne.btnWynagrodzenieZaBM.PerformClick()
        Ui.Okna.frmWynagrodzenieZaBM.txtWynagrodzeniePotrącane.Text = "4000"
        Ui.Okna.frmWynagrodzenieZaBM.btnZapiszZamknij.PerformClick()
        główne.btnSkładnikiMiesięczne.PerformClick()
        Dim miesięczne = Ui.Okna.frmSkładnikiMiesięczne
        miesięczne.btnWypełnijDni.PerformClick()
        If pominięty > 0 Then CType(miesięczne.Controls.Find("chbMiesiąc" & pominięty, True)(0), CheckBox).Checked = False
        miesięczne.btnSkładnikiZmienne.PerformClick()
        Return Ui.Okna.frmSkładnikiZmienne
    End Function

    ''' <summary>A control of the variable window by its name and month, e.g. ("txtZmienneWynagrodzenieMiesiąc", 7).</summary>
    Private Shared Function Pole(okno As Form, nazwa As String, miesiąc As Integer) As Control
        Return okno.Controls.Find(nazwa & miesiąc, True)(0)
    End Function

    <Fact>
    Public Sub OtwarcieUstawiaOknoAZapisTrafiaDoPodstawyMiesięcznej()
        Ui.BezKomunikatów(
            Sub()
                ' Month 3 (lipiec 2019): 15 days worked and 8 days sick out of 23; month 2 left out.
                Dim zmienne = OtwórzSkładnikiZmienne(pominięty:=2)
                Dim miesięczne = Ui.Okna.frmSkładnikiMiesięczne
                miesięczne.txtPrzepracowałMiesiąc3.Text = "15"
                miesięczne.txtChoroba3.Text = "8"

                ' Opened: month names of the monthly window, the left-out month locked, "0,00" in the
                ' boxes, the benefit column open because there are benefit days.
                Assert.Equal("wrzesień 2019", zmienne.lblMiesiąc1.Text)
                Assert.Equal("październik 2018", zmienne.lblMiesiąc12.Text)
                Assert.True(zmienne.grbZmienneMiesiąc1.Enabled)
                Assert.False(zmienne.grbZmienneMiesiąc2.Enabled)
                Assert.Equal("0,00", zmienne.txtZmienneWynagrodzenieMiesiąc1.Text)
                Assert.Equal("0,00", zmienne.txtZmienneFaktycznyZasiłekMiesiąc1.Text)
                Assert.True(zmienne.txtZmienneZasiłekMiesiąc1.Enabled)

                ' Month 1 proportional 25000: 25000 - 3427,50 = 21572,50 in both columns. Month 3
                ' proportional 1000 is made up to the 23 days: 862,90 / 15 * 23 = 1323,11; the actual
                ' 500 is not: 500 - 68,55 = 431,45.
                zmienne.txtZmienneWynagrodzenieMiesiąc1.Text = "25000"
                zmienne.txtZmienneZasiłekMiesiąc1.Text = "25000"
                zmienne.txtZmienneWynagrodzenieMiesiąc3.Text = "1000"
                zmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc3.Text = "500"
                zmienne.txtZmienneZasiłekMiesiąc3.Text = "1000"
                Assert.Equal("21572,50", zmienne.lblZmienneWynagrodzenieMiesiąc1.Text)
                Assert.Equal("1754,56", zmienne.lblZmienneWynagrodzenieMiesiąc3.Text)
                Assert.Equal("1323,11", zmienne.lblZmienneZasiłekMiesiąc3.Text)
                Assert.Equal("23327,06", zmienne.lblSumaZmienneWynagrodzenie.Text)
                Assert.Equal("22895,61", zmienne.lblSumaZmienneZasiłek.Text)

                ' Saving both windows: the sums over the 11 ticked months reach the main window,
                ' 23327,06 / 11 = 2120,64 and 22895,61 / 11 = 2081,42 (above the 2019 minimum base).
                zmienne.btnZapiszZamknij.PerformClick()
                Assert.False(zmienne.Visible)
                miesięczne.btnZapiszZamknij.PerformClick()
                Dim główne = Ui.Okna.frmKalkulatorWynagrodzeń
                Assert.Equal("11", główne.lblIlośćMiesięcyDoŚredniej.Text)
                Assert.Equal(23327.06, CDbl(główne.lblSumaWynagrodzenieStałychZmiennych.Text))
                Assert.Equal(2120.64, CDbl(główne.lblPodstawaWynagrodzenie.Text))
                Assert.Equal(22895.61, CDbl(główne.lblSumaZasiłekStałychZmiennych.Text))
                Assert.Equal(2081.42, CDbl(główne.lblPodstawaZasiłek.Text))
            End Sub)
    End Sub

    <Fact>
    Public Sub PrzepiszIWypełnijKopiująKwoty()
        Ui.BezKomunikatów(
            Sub()
                Dim zmienne = OtwórzSkładnikiZmienne(pominięty:=2)
                zmienne.txtZmienneWynagrodzenieMiesiąc1.Text = "1000"
                zmienne.txtZmienneWynagrodzenieMiesiąc12.Text = "300"
                zmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc6.Text = "400"
            End Sub)

        ' "Przepisz" asks first; No copies nothing, Yes copies the wage column into the benefit column.
        Dim pytania = Ui.Wykonaj(Sub() Ui.Okna.frmSkładnikiZmienne.btnPrzepisz.PerformClick(), DialogResult.No)
        Assert.Contains("Czy chcesz przekopiować", Assert.Single(pytania))
        pytania = Ui.Wykonaj(
            Sub()
                Dim zmienne = Ui.Okna.frmSkładnikiZmienne
                Assert.Equal("0,00", zmienne.txtZmienneZasiłekMiesiąc1.Text)
                zmienne.btnPrzepisz.PerformClick()
                zmienne.btnPrzepiszFaktyczne.PerformClick()
                ' 1000: 862,90; 300 - 41,13 = 258,87; actual 400 - 54,84 = 345,16.
                Assert.Equal("1000", zmienne.txtZmienneZasiłekMiesiąc1.Text)
                Assert.Equal("862,90", zmienne.lblZmienneZasiłekMiesiąc1.Text)
                Assert.Equal("258,87", zmienne.lblZmienneZasiłekMiesiąc12.Text)
                Assert.Equal("345,16", zmienne.lblZmienneZasiłekMiesiąc6.Text)
                Assert.Equal("1466,93", zmienne.lblSumaZmienneZasiłek.Text)
            End Sub)
        Assert.Equal(2, pytania.Count)

        ' "Wypełnij" refuses while month 1 of its kind is 0,00, then copies month 1 into every
        ' ticked month; month 2, left out of the average, stays 0,00.
        Dim komunikaty = Ui.Wykonaj(
            Sub()
                Dim zmienne = Ui.Okna.frmSkładnikiZmienne
                zmienne.btnWypełnijFaktyczne.PerformClick()
                Assert.Equal("0,00", zmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc3.Text)
            End Sub)
        Assert.Contains("Kopiowane kwoty nie zostały jeszcze wprowadzone", Assert.Single(komunikaty))
        Ui.BezKomunikatów(
            Sub()
                Dim zmienne = Ui.Okna.frmSkładnikiZmienne
                zmienne.btnWypełnijZmniejszane.PerformClick()
                zmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc1.Text = "500"
                zmienne.btnWypełnijFaktyczne.PerformClick()
                ' Each ticked month: 862,90 + (500 - 68,55) = 1294,35 wage, 862,90 benefit; 11 months.
                For Each m In {3, 7, 12}
                    Assert.Equal("1294,35", Pole(zmienne, "lblZmienneWynagrodzenieMiesiąc", m).Text)
                    Assert.Equal("862,90", Pole(zmienne, "lblZmienneZasiłekMiesiąc", m).Text)
                Next
                Assert.Equal("0,00", zmienne.txtZmienneWynagrodzenieMiesiąc2.Text)
                Assert.Equal("0,00", zmienne.txtZmienneFaktyczneWynagrodzenieMiesiąc2.Text)
                Assert.Equal("0,00", zmienne.lblZmienneWynagrodzenieMiesiąc2.Text)
                Assert.Equal("14237,85", zmienne.lblSumaZmienneWynagrodzenie.Text)
                Assert.Equal("9491,90", zmienne.lblSumaZmienneZasiłek.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub MiesiącWyzerowanyWypadaZPodstawyWObuKolumnach()
        Ui.BezKomunikatów(
            Sub()
                Dim zmienne = OtwórzSkładnikiZmienne()
                Dim miesiące = {1, 7, 12}
                For Each m In miesiące
                    Pole(zmienne, "txtZmienneWynagrodzenieMiesiąc", m).Text = "1000"
                    Pole(zmienne, "txtZmienneFaktycznyZasiłekMiesiąc", m).Text = "1000"
                Next
                Assert.Equal("2588,70", zmienne.lblSumaZmienneWynagrodzenie.Text)
                Assert.Equal("2588,70", zmienne.lblSumaZmienneZasiłek.Text)
                For Each m In miesiące
                    Pole(zmienne, "txtZmienneWynagrodzenieMiesiąc", m).Text = "0,00"
                    Pole(zmienne, "txtZmienneFaktycznyZasiłekMiesiąc", m).Text = "0,00"
                    Assert.Equal("0,00", Pole(zmienne, "lblZmienneWynagrodzenieMiesiąc", m).Text)
                    Assert.Equal("0,00", Pole(zmienne, "lblZmienneZasiłekMiesiąc", m).Text)
                Next
                Assert.Equal("0,00", zmienne.lblSumaZmienneWynagrodzenie.Text)
                Assert.Equal("0,00", zmienne.lblSumaZmienneZasiłek.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub KwotaFaktycznaTraciSkładkęWKażdymMiesiącu()
        Ui.BezKomunikatów(
            Sub()
                Dim zmienne = OtwórzSkładnikiZmienne()
                Dim miesięczne = Ui.Okna.frmSkładnikiMiesięczne
                ' Actual amounts only, entered in this window: 1000 - 137,10 = 862,90.
                For Each m In {2, 3, 5, 9, 12}
                    Pole(zmienne, "txtZmienneFaktyczneWynagrodzenieMiesiąc", m).Text = "1000"
                    Pole(zmienne, "txtZmienneFaktycznyZasiłekMiesiąc", m).Text = "1000"
                    Assert.Equal("862,90", Pole(zmienne, "lblZmienneWynagrodzenieMiesiąc", m).Text)
                    Assert.Equal("862,90", Pole(zmienne, "lblZmienneZasiłekMiesiąc", m).Text)
                Next
                ' A rate changed in the monthly window recounts the month: 1000 - 100,00 = 900,00.
                For Each m In {3, 5, 9, 12}
                    CType(Pole(miesięczne, "nmrProcentMiesiąc", m), NumericUpDown).Value = 10D
                    Assert.Equal("900,00", Pole(zmienne, "lblZmienneWynagrodzenieMiesiąc", m).Text)
                    Assert.Equal("900,00", Pole(zmienne, "lblZmienneZasiłekMiesiąc", m).Text)
                Next
                Assert.Equal("4462,90", zmienne.lblSumaZmienneWynagrodzenie.Text)
                Assert.Equal("4462,90", zmienne.lblSumaZmienneZasiłek.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub KwotaNieliczbowaJestOdrzucana()
        Ui.BezKomunikatów(Sub() OtwórzSkładnikiZmienne())
        For Each nazwa In {"txtZmienneWynagrodzenieMiesiąc", "txtZmienneFaktyczneWynagrodzenieMiesiąc", "txtZmienneZasiłekMiesiąc", "txtZmienneFaktycznyZasiłekMiesiąc"}
            Dim wpis As Control = Nothing
            Dim komunikaty = Ui.Wykonaj(
                Sub()
                    wpis = Pole(Ui.Okna.frmSkładnikiZmienne, nazwa, 4)
                    wpis.Text = "abc"
                End Sub)
            Assert.Contains("musi być liczbą", Assert.Single(komunikaty))
            Ui.BezKomunikatów(
                Sub()
                    Assert.Equal("0,00", wpis.Text)
                    Assert.Equal("0,00", Ui.Okna.frmSkładnikiZmienne.lblZmienneWynagrodzenieMiesiąc4.Text)
                    Assert.Equal("0,00", Ui.Okna.frmSkładnikiZmienne.lblZmienneZasiłekMiesiąc4.Text)
                End Sub)
        Next
    End Sub
End Class
