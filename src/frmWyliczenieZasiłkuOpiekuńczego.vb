''' <summary>
''' Computes a care allowance when the form loads. It reads a day count and a monthly base from
''' labels on frmKalkulatorWynagrodzeń and takes 80% of the base. It divides that by 30 for a daily
''' rate, multiplies by the days, then subtracts a reduction taken from frmZmniejszZasiłek. Those
''' forms' default instances must already hold their values, and text that fails to parse counts as
''' zero.
''' </summary>
Public Class frmWyliczenieZasiłkuOpiekuńczego
    Private Sub BtnZakończ_Click(sender As Object, e As EventArgs) Handles BtnZakończ.Click
        Me.Close()

    End Sub

    Private Sub frmWyliczenieZasiłkuChorobowego_Load(sender As Object, e As EventArgs) Handles Me.Load
        WprowadzanieDanych()
    End Sub

    Public Function WprowadzanieDanych()
        Dim DniZasiłekOpiekuńczy As Integer
        Dim Podstawa As Double
        Dim Podstawa80 As Double
        Dim ZasiłekDzienny80 As Double
        Dim ZasiłekOpiekuńczy80 As Double


        Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuOpiekuńczego.Text, DniZasiłekOpiekuńczy)
        Double.TryParse(frmKalkulatorWynagrodzeń.lblSumaPodstawaZasiłek.Text, Podstawa)

        lblDni80.Text = DniZasiłekOpiekuńczy.ToString("n0")
        lblPodstawaZasiłku.Text = Podstawa.ToString("n2")

        ' Each step is rounded to two decimals before the next, e.g. base 3000 gives 2400.00, then
        ' 80.00 daily, then 400.00 for 5 days.
        If DniZasiłekOpiekuńczy > 0 Then
            'wyliczenie procent podstawy zasiłku
            Podstawa80 = Format(Podstawa * 0.8, "0.00")
            lblProcentPodstawy80.Text = Podstawa80.ToString("n2")
            'Podstawę dzienną obliczamy dzieląc miesięczny 80% procent podstawy zasiłku 
            ZasiłekDzienny80 = Format(Podstawa80 / 30, "0.00")
            lblDzienna80.Text = ZasiłekDzienny80.ToString("n2")
            ZasiłekOpiekuńczy80 = Format(ZasiłekDzienny80 * DniZasiłekOpiekuńczy, "0.00")
            lblZasiłek80.Text = ZasiłekOpiekuńczy80.ToString("n2")

        End If

        ' With zero days the allowance stays 0.00.
        lblZasiłekChorobowy.Text = ZasiłekOpiekuńczy80.ToString("n2")
        lblIlośćDniOpóźnienia.Text = frmZmniejszZasiłek.SumaDniOpóźnieniaOpiekuńczy.ToString("n0")
        lblWartośćZmniejszenia.Text = frmZmniejszZasiłek.WartośćZmniejszeniaOpiekuńczy.ToString("n2")

        Dim Zasiłek80 As Double
        ' The reduction is read back from its "n2" label text, so it carries the same two-decimal
        ' rounding.
        Double.TryParse(lblWartośćZmniejszenia.Text, Zasiłek80)
        Dim ZasiłekPo As Double
        ZasiłekPo = ZasiłekOpiekuńczy80 - Zasiłek80
        lblZasiłekPoZmniejszeniu.Text = ZasiłekPo.ToString("n2")
    End Function

End Class
