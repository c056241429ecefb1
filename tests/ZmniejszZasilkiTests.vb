''' <summary>
''' "Zmniejsz zasiłki (-25%)" (frmZmniejszZasiłek) on March 2017: a certificate delivered more than
''' 7 days after issue cuts the benefit for the late days to 75%. The base is 3 000,00, so every
''' benefit day is 3000 × 80% = 2400,00 / 30 = 80,00 and every late day 80,00 × 0,75 = 60,00.
''' </summary>
Public Class ZmniejszZasilkiTests
    Inherits TestOkien

    <Fact>
    Public Sub SpóźnioneZwolnieniaZmniejszająZasiłkiWOknieGłównym()
        Ui.BezKomunikatów(
            Sub()
                Dim g = Ui.Okna.frmKalkulatorWynagrodzeń
                Dim r = OtwórzZmniejszenie(("Zasiłek", 1, 20), ("Opiekuńczy", 21, 31))
                ' Issued 1 March, in time up to 8 March: 9–15 March are 7 late days,
                ' 7 × 60,00 + 13 × 80,00 = 1460,00 of 20 × 80,00 = 1600,00.
                r.dtpDostarczenie1.Value = New Date(2017, 3, 15)
                ' Issued 21 March, in time up to 28 March: 2 late days, 2 × 60,00 + 9 × 80,00 = 840,00 of 880,00.
                r.dtpDostarczenie2.Value = New Date(2017, 3, 30)
                Assert.Equal("7", r.lblOpóźnienie1.Text)
                Assert.Equal(Zł(1460), r.lblPoZmniejszeniu1.Text)
                Assert.Equal("2", r.lblOpóźnienie2.Text)
                Assert.Equal(Zł(840), r.lblPoZmniejszeniu2.Text)
                Assert.Equal(Zł(1600), r.lblSumaZasiłek.Text)
                Assert.Equal(Zł(1460), r.lblSumaZasiłekPoZmniejszeniu.Text)
                Assert.Equal(Zł(880), r.lblOpiekuńczy.Text)
                Assert.Equal(Zł(840), r.lblOpikuńczyPoZmniejszeniu.Text)

                r.btnZapiszZamknij.PerformClick()
                Assert.False(r.Visible)
                Assert.Equal(Zł(1460), g.lblZasiłekChorobowy.Text)
                Assert.Equal(Zł(840), g.lblZasiłekOpiekuńczy.Text)
                Assert.Equal("(!)", g.lblWykrzyknik.Text)
                Assert.Equal("(!)", g.lblWykrzyknik1.Text)
                g.btnZobaczWyliczenieZasiłku.PerformClick()
                Dim wz = Ui.Okna.frmWyliczenieZasiłkuChorobowego
                Assert.Equal("7", wz.lblIlośćDniOpóźnienia.Text)
                Assert.Equal(Zł(140), wz.lblWartośćZmniejszenia.Text)
                Assert.Equal(Zł(1460), wz.lblZasiłekPoZmniejszeniu.Text)
                g.btnZobaczWyliczenieOpiekuńczego.PerformClick()
                Dim wo = Ui.Okna.frmWyliczenieZasiłkuOpiekuńczego
                Assert.Equal("2", wo.lblIlośćDniOpóźnienia.Text)
                Assert.Equal(Zł(40), wo.lblWartośćZmniejszenia.Text)
                Assert.Equal(Zł(840), wo.lblZasiłekPoZmniejszeniu.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Continuations take the first certificate's issue and delivery dates; the late days (from the
    ''' 9th of March, the 8th day after issue on 1 March, up to delivery) fall into each period
    ''' clipped to it: periods of 5, 15 and 11 days (400,00 + 1200,00 + 880,00 = 2480,00).
    ''' </summary>
    <Fact>
    Public Sub KontynuacjaLiczyOpóźnienieOdPierwszegoZwolnienia()
        Ui.BezKomunikatów(
            Sub()
                Dim g = Ui.Okna.frmKalkulatorWynagrodzeń
                Dim r = OtwórzZmniejszenie(("Zasiłek", 1, 5), ("Zasiłek", 6, 20), ("Zasiłek", 21, 31))
                Assert.True(r.chbKontynuacja3.Enabled)
                Assert.False(r.chbKontynuacja4.Enabled)
                Ui.Podnieś("OnClick", r.chbKontynuacja2)
                Ui.Podnieś("OnClick", r.chbKontynuacja3)
                Assert.False(r.dtpDostarczenie3.Enabled)

                ' Delivered 15 March: 9–15 lie in period 2 (7 days; 7 × 60 + 8 × 80 = 1060,00), none in 1 or 3.
                r.dtpDostarczenie1.Value = New Date(2017, 3, 15)
                Assert.Equal(New Date(2017, 3, 1), r.dtpWystawienie3.Value)
                Assert.Equal(New Date(2017, 3, 15), r.dtpDostarczenie3.Value)
                Assert.Equal({"0", "7", "0"}, {r.lblOpóźnienie1.Text, r.lblOpóźnienie2.Text, r.lblOpóźnienie3.Text})
                Assert.Equal(Zł(400 + 1060 + 880), r.lblSumaZasiłekPoZmniejszeniu.Text)

                ' Delivered 25 March: 9–20 in period 2 (12 days; 720 + 240 = 960,00), 21–25 in period 3
                ' (5 days; 300 + 480 = 780,00).
                r.dtpDostarczenie1.Value = New Date(2017, 3, 25)
                Assert.Equal({"0", "12", "5"}, {r.lblOpóźnienie1.Text, r.lblOpóźnienie2.Text, r.lblOpóźnienie3.Text})
                Assert.Equal(Zł(400 + 960 + 780), r.lblSumaZasiłekPoZmniejszeniu.Text)

                ' Delivered 2 April, after all periods: period 3 is late as a whole (11 × 60 = 660,00).
                r.dtpDostarczenie1.Value = New Date(2017, 4, 2)
                Assert.Equal({"0", "12", "11"}, {r.lblOpóźnienie1.Text, r.lblOpóźnienie2.Text, r.lblOpóźnienie3.Text})
                Assert.Equal(Zł(400 + 960 + 660), r.lblSumaZasiłekPoZmniejszeniu.Text)
                r.btnZapiszZamknij.PerformClick()
                Assert.Equal(Zł(2020), g.lblZasiłekChorobowy.Text)

                ' No longer a continuation: its own issue (21 March) and delivery a week later, in time.
                g.btnZmniejsz25.PerformClick()
                Ui.Podnieś("OnClick", r.chbKontynuacja3)
                Assert.Equal(New Date(2017, 3, 28), r.dtpDostarczenie3.Value)
                Assert.Equal("0", r.lblOpóźnienie3.Text)
                Assert.Equal(Zł(400 + 960 + 880), r.lblSumaZasiłekPoZmniejszeniu.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Delivery up to the 7th day after issue is in time: the benefit stays whole and the main
    ''' window's "(!)" goes; one day more cuts one day; a delivery date before issue is set to the
    ''' issue date.
    ''' </summary>
    <Fact>
    Public Sub DostarczenieWTerminieNieZmniejszaZasiłku()
        Ui.BezKomunikatów(
            Sub()
                Dim g = Ui.Okna.frmKalkulatorWynagrodzeń
                Dim r = OtwórzZmniejszenie(("Zasiłek", 1, 20))
                ' The window opens with delivery a week after issue (8 March).
                Assert.Equal(New Date(2017, 3, 8), r.dtpDostarczenie1.Value)
                Assert.Equal("0", r.lblOpóźnienie1.Text)
                Assert.Equal(Zł(1600), r.lblPoZmniejszeniu1.Text)
                Assert.Equal("", g.lblWykrzyknik.Text)

                ' 9 March: 1 late day, 60,00 + 19 × 80,00 = 1580,00.
                r.dtpDostarczenie1.Value = New Date(2017, 3, 9)
                Assert.Equal("1", r.lblOpóźnienie1.Text)
                Assert.Equal(Zł(1580), g.lblZasiłekChorobowy.Text)
                Assert.Equal("(!)", g.lblWykrzyknik.Text)

                r.dtpDostarczenie1.Value = New Date(2017, 3, 8)
                Assert.Equal(Zł(1600), g.lblZasiłekChorobowy.Text)
                Assert.Equal("", g.lblWykrzyknik.Text)

                r.dtpDostarczenie1.Value = New Date(2017, 2, 27)
                Assert.Equal(New Date(2017, 3, 1), r.dtpDostarczenie1.Value)
                Assert.Equal("0", r.lblOpóźnienie1.Text)
                Assert.Equal(Zł(1600), r.lblSumaZasiłekPoZmniejszeniu.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Enters the periods (kind, first and last day in March 2017) in "Dane zwolnień lekarskich",
    ''' sickness benefit at 80%, and saves; saves the month's pay; gives February 2017 as the one
    ''' month of the benefit base, 3000,00 less 0%; opens the reduction window by its button.
    ''' </summary>
    Private Shared Function OtwórzZmniejszenie(ParamArray okresy() As (Rodzaj As String, Od As Integer, Do_ As Integer)) As frmZmniejszZasiłek
        Dim g = Ui.Okna.frmKalkulatorWynagrodzeń
        g.Show()
        g.btnZwolnienia.PerformClick()
        Dim z = Ui.Okna.frmZwolnienia
        For i = 1 To okresy.Length
            CType(z.Controls.Find("dtpOd" & i, True)(0), DateTimePicker).Value = New Date(2017, 3, okresy(i - 1).Od)
            CType(z.Controls.Find("dtpDo" & i, True)(0), DateTimePicker).Value = New Date(2017, 3, okresy(i - 1).Do_)
            CType(z.Controls.Find("rdb" & okresy(i - 1).Rodzaj & i, True)(0), RadioButton).PerformClick()
            If okresy(i - 1).Rodzaj = "Zasiłek" Then CType(z.Controls.Find("cmbProcent" & i, True)(0), ComboBox).SelectedIndex = 1
        Next
        z.btnZapiszZamknij.PerformClick()
        g.btnWynagrodzenieZaBM.PerformClick()
        Ui.Okna.frmWynagrodzenieZaBM.txtWynagrodzeniePotrącane.Text = "3000"
        Ui.Okna.frmWynagrodzenieZaBM.btnZapiszZamknij.PerformClick()
        g.btnSkładnikiMiesięczne.PerformClick()
        Dim s = Ui.Okna.frmSkładnikiMiesięczne
        s.chbMiesiąc1.Checked = True
        s.txtPrzepracowałMiesiąc1.Text = "20"
        s.txtStałeZasiłekMiesiąc1.Text = "3000"
        s.nmrProcentMiesiąc1.Value = 0
        s.btnZapiszZamknij.PerformClick()
        Assert.True(g.btnZmniejsz25.Enabled)
        g.btnZmniejsz25.PerformClick()
        Return Ui.Okna.frmZmniejszZasiłek
    End Function

    Private Shared Function Zł(kwota As Double) As String
        Return kwota.ToString("n2")
    End Function
End Class
