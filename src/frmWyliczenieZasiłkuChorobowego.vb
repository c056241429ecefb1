''' <summary>
''' Shows a sick-pay breakdown when the form loads, using day counts and the benefit base read from
''' labels on frmKalkulatorWynagrodzeń and a reduction read from frmZmniejszZasiłek. For each of the
''' 70%, 80% and 100% bands it takes that share of the base, divides it by 30 for a daily rate and
''' multiplies by the days, rounding every step to two decimals. The band amounts are summed and the
''' reduction is subtracted. Both source forms must already hold their values, or the figures come
''' out as zero.
''' </summary>
Public Class frmWyliczenieZasiłkuChorobowego

    'Button - Zamknięcie formy
    Private Sub BtnZakończ_Click(sender As Object, e As EventArgs) Handles BtnZakończ.Click
        Me.Close()
    End Sub

    'Załadowanie formy i wprowadzenie danych
    Private Sub frmWyliczenieZasiłkuChorobowego_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Runs the whole calculation once, as the form loads.
        WprowadzanieDanych()
    End Sub


    Public Function WprowadzanieDanych()
        'Wczytanie Danych z formy "frmKalkulatorWynagrodzeń"
        Dim DniChoroby70, DniChoroby80, DniChoroby100 As Integer
        Dim PodstawaZasiłku, ProcentPodstawy70, ProcentPodstawy80, DziennaPodstawa70, DziennaPodstawa80, DziennaPodstawa100, Zasiłek70, Zasiłek80, Zasiłek100 As Double
        ' A label whose text does not parse leaves its value at 0, so that band is skipped below.
        Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego70.Text, DniChoroby70)
        Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego80.Text, DniChoroby80)
        Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego100.Text, DniChoroby100)
        Double.TryParse(frmKalkulatorWynagrodzeń.lblSumaPodstawaZasiłek.Text, PodstawaZasiłku)
        lblDni70.Text = DniChoroby70.ToString("n0")
        lblDni80.Text = DniChoroby80.ToString("n0")
        lblDni100.Text = DniChoroby100.ToString("n0")
        lblPodstawaZasiłku.Text = PodstawaZasiłku.ToString("n2")
        Dim ZasiłekRazem, WartośćZmniejszenia, ZasiłekPoZmniejszeniu As Double


        'Wyliczenie Podstawy do zasiłku chorobowego 70%
        If DniChoroby70 > 0 Then
            ' Format rounds to two decimals as text, which is then converted back to Double. For
            ' example, a base of 3000 gives 2100.00, a daily rate of 70.00, and 5 days give
            ' 350.00.
            ProcentPodstawy70 = Format(PodstawaZasiłku * 0.7, "0.00")
            lblProcentPodstawy70.Text = ProcentPodstawy70.ToString("n2")
            DziennaPodstawa70 = Format(ProcentPodstawy70 / 30, "0.00")
            lblDzienna70.Text = DziennaPodstawa70.ToString("n2")
            Zasiłek70 = Format(DziennaPodstawa70 * DniChoroby70, "0.00")
            lblZasiłek70.Text = Zasiłek70.ToString("n2")
        End If

        'Wyliczenie Podstawy do zasiłku chorobowego 80%
        If DniChoroby80 > 0 Then
            ProcentPodstawy80 = Format(PodstawaZasiłku * 0.8, "0.00")
            lblProcentPodstawy80.Text = ProcentPodstawy80.ToString("n2")
            DziennaPodstawa80 = Format(ProcentPodstawy80 / 30, "0.00")
            lblDzienna80.Text = DziennaPodstawa80.ToString("n2")
            Zasiłek80 = Format(DziennaPodstawa80 * DniChoroby80, "0.00")
            lblZasiłek80.Text = Zasiłek80.ToString("n2")
        End If

        'Wyliczenie Podstawy do zasiłku chorobowego 100%
        If DniChoroby100 > 0 Then
            ' The 100% band uses the base unchanged, so only the daily rate and the amount are
            ' computed.
            lblProcentPodstawy100.Text = PodstawaZasiłku.ToString("n2")
            DziennaPodstawa100 = Format(PodstawaZasiłku / 30, "0.00")
            lblDzienna100.Text = DziennaPodstawa100.ToString("n2")
            Zasiłek100 = Format(DziennaPodstawa100 * DniChoroby100, "0.00")
            lblZasiłek100.Text = Zasiłek100.ToString("n2")
        End If

        'Wyliczenie Zasiłku chorobowego i wpisanie do forom 
        ZasiłekRazem = Zasiłek70 + Zasiłek80 + Zasiłek100
        ' Bands with no days add 0, because their amounts keep the default value.
        lblZasiłekChorobowy.Text = ZasiłekRazem.ToString("n2")

        'Wczytanie Danych z formy "frmZmniejszZasiłek"
        lblIlośćDniOpóźnienia.Text = frmZmniejszZasiłek.SumaDniOpóźnienia.ToString("n0")
        lblWartośćZmniejszenia.Text = frmZmniejszZasiłek.WartośćZmniejszenia.ToString("n2")
        ' Reading the shown text back keeps the reduction rounded to two decimals, so it matches
        ' what the user sees.
        Double.TryParse(lblWartośćZmniejszenia.Text, WartośćZmniejszenia)
        ZasiłekPoZmniejszeniu = ZasiłekRazem - WartośćZmniejszenia
        lblZasiłekPoZmniejszeniu.Text = ZasiłekPoZmniejszeniu.ToString("n2")
    End Function


End Class
