Partial Public Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Wyliczenie wynagrodzenia netto, tak jak Zerowanie, ale dla kwot b. m.: Brutto to wynagrodzenie
    ''' po potrąceniach (lblWynagrodzenieZasadnicze), podstawy składek społecznych, zdrowotnej i
    ''' opodatkowania to sumy z wyliczenia wynagrodzenia za b. m. Wynagrodzenie chorobowe i zasiłki
    ''' nie są oskładkowane, wchodzą do podstawy zdrowotnej i opodatkowania, zasiłki tylko wypłacane
    ''' w LP (bez oddzielnej asygnaty). Biegnie już w InitializeComponent, stąd tylko Me.
    ''' </summary>
    Public Sub BruttoToNetto()

        'Brutto, OgraniczenieRok i Limit - Odśwież nie woła z powrotem BruttoToNetto
        Odśwież()

        ' Brutto comes from the Odśwież call above, which parses lblWynagrodzenieZasadnicze. An
        ' empty or unparseable label gives 0, which passes this check and yields zero results.
        ' Out-of-range values clear the display and return before any contribution is computed.
        If Brutto < 0 Or Brutto > 286934.27 Then
            MsgBox("Wynagrodzenie brutto musi być większe od 0 i mniejsze od 286.934,28")
            Zerowanie()
            'Etykiety, których Zerowanie nie zna, też od zera - inaczej zostaje netto poprzedniego wyliczenia
            For Each etykieta As Control In {lblPodstawaEmerytalnoRentowa, lblPodstawaChorobowa, lblPodstawaERPracodawcy, lblPodstawaWypadkowego, lblPodstawaFunduszy, lblWynagrodzenieChoroboweKoszty, txtWynagrodzenieNetto}
                etykieta.Text = Format(0, "0.00")
            Next
            ' kup is assigned only further down in this method, so this shows the value left by
            ' the last completed run.
            lblKUP.Text = Format(kup, "0.00")
            ' Each control in GroupBox2 of the net-amount form is set to 0.00, so none of its rows
            ' keeps amounts from an earlier run.
            For Each wiersz As Control In frmWyliczenieKwotyNetto.GroupBox2.Controls
                wiersz.Text = Format(0, "0.00")
            Next
            Exit Sub
        End If

        ' The three bases are read from fields of frmZobaczWyliczenieWynagrodzeniaZaBM, so its
        ' calculation must have run first. Values 7 to 9 are parsed from its labels and stay 0 if
        ' parsing fails.
        Dim PodstawaSpołecznych, PodstawaZdrowotnych, PodstawaOpodatkowania, PodstawaER As Double
        Dim WynagrodzenieChorobowe, Zasiłek, Opiekuńczy, Inne7, Inne8, Inne9 As Double
        With frmZobaczWyliczenieWynagrodzeniaZaBM
            PodstawaSpołecznych = .dblSumaPodstawaSpołecznych
            PodstawaZdrowotnych = .dblSumaPodstawaZdrowotnych
            PodstawaOpodatkowania = .dblSumaPodstawaOpodatkowania
            Double.TryParse(.lblWartość7.Text, Inne7)
            Double.TryParse(.lblWartość8.Text, Inne8)
            Double.TryParse(.lblWartość9.Text, Inne9)
        End With
        'Składniki LP 7-9 do wypłaty tylko gdy "Wypłacane w LP". Do frmWynagrodzenieZaBM sięgamy dopiero przy kwocie,
        'bo jego tworzenie woła WyliczenieWynagrodzeń, które pisze do tego formularza (też w trakcie jego tworzenia).
        If Inne7 > 0 AndAlso Not frmWynagrodzenieZaBM.chbInneOskładkowane.Checked Then Inne7 = 0
        If Inne8 > 0 AndAlso Not frmWynagrodzenieZaBM.chbInneOpodatkowane.Checked Then Inne8 = 0
        If Inne9 > 0 AndAlso Not frmWynagrodzenieZaBM.chbInneOskładkowaneOpodatkowane.Checked Then Inne9 = 0

        Double.TryParse(lblWynagrodzenieChorobowe.Text, WynagrodzenieChorobowe)
        ' With the separate benefit-payment option ticked, both benefits stay 0. They then drop
        ' out of the health base, the taxable income and the payout, while sick pay always counts.
        If chbAsygnataZasiłkowa.Checked = False Then
            Double.TryParse(lblZasiłekChorobowy.Text, Zasiłek)
            Double.TryParse(lblZasiłekOpiekuńczy.Text, Opiekuńczy)
        End If

        'Podstawa emerytalno-rentowa: ograniczona roczną kwotą, a z "Wylicz ograniczenie" limitem (Limit < 0 - już przekroczony)
        PodstawaER = PodstawaSpołecznych
        ' Limit comes from Odśwież. A value of -1 means the cap was already reached, so the
        ' ceiling becomes 0. A positive Limit such as 1475 replaces the yearly cap. A Limit of 0
        ' leaves OgraniczenieRok, so with base 5000 and Limit 1475 PodstawaER becomes 1475 and all
        ' four labels are flagged.
        If chbEmerytalneRentowe.Checked = False Then PodstawaER = 0
        Dim Ograniczenie As Double = OgraniczenieRok
        If chbOgraniczenie.Checked And Limit <> 0 Then Ograniczenie = If(Limit > 0, Limit, 0)
        Dim Ograniczone As String = ""
        If PodstawaER > Ograniczenie Then
            PodstawaER = Ograniczenie
            Ograniczone = "! Ograniczone !"
        End If
        lblOgraniczoneEmerytRent.Text = Ograniczone
        lblOgraniczoneZdrRent1.Text = Ograniczone
        lblOgraniczone2.Text = Ograniczone
        lblOgraniczone3.Text = Ograniczone

        ' Each amount is rounded to 2 decimals through Format and CDbl before it is summed. A base
        ' of 5000 gives 488.00, 75.00 and an employer share of 325.00. Chorobowe uses the uncapped
        ' social base, giving 122.50, so SumaSpolecznego is 685.50.
        Emerytalne = CDbl(Format(PodstawaER * 0.0976, "0.00"))
        EmerytalnePracodawcy = Emerytalne
        Rentowe = CDbl(Format(PodstawaER * 0.015, "0.00"))
        RentowePracodawcy = CDbl(Format(PodstawaER * 0.065, "0.00"))
        Dim Chorobowe As Double = CDbl(Format(PodstawaSpołecznych * 0.0245, "0.00"))
        SumaSpolecznego = CDbl(Format(Emerytalne + Rentowe + Chorobowe, "0.00"))

        lblPodstawaEmerytalnoRentowa.Text = Format(PodstawaER, "0.00")
        lblEmerytalne.Text = Format(Emerytalne, "0.00")
        lblRentowe.Text = Format(Rentowe, "0.00")
        lblPodstawaChorobowa.Text = Format(PodstawaSpołecznych, "0.00")
        lblChorobowe.Text = Format(Chorobowe, "0.00")
        lblSumaSpolecznego.Text = Format(SumaSpolecznego, "0.00")

        Procent = 0
        ' Zero Brutto keeps Procent at 0 instead of dividing by zero. With 685.50 on 5000 the
        ' label shows 13.71%.
        If Brutto > 0 Then Procent = SumaSpolecznego / Brutto * 100
        lblProcent.Text = Format(CDbl(Format(Procent, "0.00")) / 100, "percent") & " w brutto"

        'Pracodawca
        Stopa = nmrStopa.Value
        lblWypadkoweTekst.Text = "Ubezpieczenie wypadkowe " & Format(Stopa, "0.00") & "%"
        ' Stopa is a percentage from the numeric control, so 1.67 on a base of 5000 gives 83.50.
        ' Both funds use the uncapped social base and count only when their checkbox is ticked.
        Wypadkowe = CDbl(Format(PodstawaSpołecznych * Stopa / 100, "0.00"))
        SumaSpołecznegoPracod = CDbl(Format(EmerytalnePracodawcy + RentowePracodawcy + Wypadkowe, "0.00"))
        FunduszPracy = 0
        If chbFunduszPracy.Checked Then FunduszPracy = CDbl(Format(PodstawaSpołecznych * 0.0245, "0.00"))
        FunduszGwŚwPrac = 0
        If chbFundGwarŚwiadPrac.Checked Then FunduszGwŚwPrac = CDbl(Format(PodstawaSpołecznych * 0.001, "0.00"))
        SumaFunduszy = CDbl(Format(FunduszPracy + FunduszGwŚwPrac, "0.00"))

        lblPodstawaERPracodawcy.Text = Format(PodstawaER, "0.00")
        lblEmerytalnePracod.Text = Format(EmerytalnePracodawcy, "0.00")
        lblRentowePracod.Text = Format(RentowePracodawcy, "0.00")
        lblPodstawaWypadkowego.Text = Format(PodstawaSpołecznych, "0.00")
        lblWypadkowe.Text = Format(Wypadkowe, "0.00")
        lblSumaSpołecznychPracod.Text = Format(SumaSpołecznegoPracod, "0.00")
        lblPodstawaFunduszy.Text = Format(PodstawaSpołecznych, "0.00")
        lblFunduszPracy.Text = Format(FunduszPracy, "0.00")
        lblFGŚP.Text = Format(FunduszGwŚwPrac, "0.00")
        lblSumaFunduszy.Text = Format(SumaFunduszy, "0.00")

        'Zdrowotne
        Dim postawa As Double = CDbl(Format(PodstawaZdrowotnych + WynagrodzenieChorobowe + Zasiłek + Opiekuńczy - SumaSpolecznego, "0.00"))
        Dim Zdrowotne As Double = CDbl(Format(postawa * 0.09, "0.00"))
        Dim ZdrowotneOdliczane As Double = CDbl(Format(postawa * 0.0775, "0.00"))

        'Podatek
        If rdbKUPBrak.Checked Then
            ' If neither the none option nor the out-of-town option is selected, the cost amount
            ' defaults to 111.25.
            kup = 0
        ElseIf rdbZamiejscowy.Checked Then
            kup = 139.06
        Else
            kup = 111.25
        End If
        If chbKwotaZmniejszająca.Checked Then KwotaZmniejszjąca = 46.33 Else KwotaZmniejszjąca = 0
        If rdbStawka18.Checked Then Stawka = 0.18 Else Stawka = 0.32

        ' Income is rounded to whole units and clamped at 0. In the example, 5000 - 685.50 -
        ' 111.25 = 4203.25, which becomes 4203. At 18% with the reducing amount ticked, the tax is
        ' 756.54 - 46.33 = 710.21.
        Dochód = CDbl(Format(PodstawaOpodatkowania + WynagrodzenieChorobowe + Zasiłek + Opiekuńczy - SumaSpolecznego - kup, "0"))
        If Dochód < 0 Then Dochód = 0
        Dim PodatekDochodowy As Double = CDbl(Format(Stawka * Dochód - KwotaZmniejszjąca, "0.00"))
        If PodatekDochodowy < 0 Then PodatekDochodowy = 0
        'Zdrowotne (9% i 7,75%) nie większe od podatku
        If Zdrowotne > PodatekDochodowy Then Zdrowotne = PodatekDochodowy
        If ZdrowotneOdliczane > PodatekDochodowy Then ZdrowotneOdliczane = PodatekDochodowy
        Dim Zaliczka As Double = CDbl(Format(PodatekDochodowy - ZdrowotneOdliczane, "0"))

        lblPodstawaZdrowotnego.Text = Format(postawa, "0.00")
        lblZdrowotne.Text = Format(Zdrowotne, "0.00")
        lblKUP.Text = Format(kup, "0.00")
        lblDochód.Text = Format(Dochód, "0")
        lblPodatekDochodowy.Text = Format(PodatekDochodowy, "0.00")
        lblZdrowotneOdliczane.Text = Format(ZdrowotneOdliczane, "0.00")
        lblZaliczka.Text = Format(Zaliczka, "0")

        'Netto i do wypłaty (netto plus zasiłki i składniki 7-9 wypłacane w LP)
        Dim Netto As Double = CDbl(Format(Brutto + WynagrodzenieChorobowe - SumaSpolecznego - Zdrowotne - Zaliczka, "0.00"))
        KwotaDoWypłaty = CDbl(Format(Netto + Zasiłek + Opiekuńczy + Inne7 + Inne8 + Inne9, "0.00"))
        txtWynagrodzenieNetto.Text = Format(Netto, "0.00")
        txtKwotaDoWypłaty.Text = Format(KwotaDoWypłaty, "0.00")

        'Razem
        Dim ZUSRazem As Double = SumaSpolecznego + SumaSpołecznegoPracod
        Dim NarzutRazem As Double = SumaFunduszy + SumaSpołecznegoPracod
        lblSpoleczneRazem.Text = Format(ZUSRazem, "0.00")
        lblZdrowotneRazem.Text = Format(Zdrowotne, "0.00")
        lblFunduszeRazem.Text = Format(SumaFunduszy, "0.00")
        lblZUSRazem.Text = Format(ZUSRazem + Zdrowotne + SumaFunduszy, "0.00")
        lblBruttoKoszty.Text = Format(Brutto, "0.00")
        lblWynagrodzenieChoroboweKoszty.Text = Format(WynagrodzenieChorobowe, "0.00")
        lblNarzutRazem.Text = Format(NarzutRazem, "0.00")
        lblKosztyRazem.Text = Format(Brutto + WynagrodzenieChorobowe + NarzutRazem, "0.00")

        'Wyliczenie kwoty netto: wiersze sumują się w swoich zdarzeniach, więc opiekuńczy pierwszy, do wypłaty ostatni
        With frmWyliczenieKwotyNetto
            .lblWartośćOpiekuńczy.Text = Format(Opiekuńczy, "0.00")
            .lblWartość1.Text = Format(Brutto, "0.00")
            .lblWartość2.Text = Format(WynagrodzenieChorobowe, "0.00")
            .lblWartość3.Text = Format(Zasiłek, "0.00")
            .lblWartość4.Text = Format(SumaSpolecznego, "0.00")
            .lblWartość5.Text = Format(Zdrowotne, "0.00")
            .lblWartość6.Text = Format(Zaliczka, "0.00")
            .lblWartość7.Text = Format(Inne7, "0.00")
            .lblWartość8.Text = Format(Inne8, "0.00")
            .lblWartość9.Text = Format(Inne9, "0.00")
            .lblWartość10.Text = Format(Netto, "0.00")
            .lblWartość11.Text = Format(KwotaDoWypłaty, "0.00")
        End With

    End Sub

    ''' <summary>
    ''' Młodociany: obie podstawy świadczeń od razu na nowo, z najniższą kwotą albo bez niej.
    ''' </summary>
    Private Sub chbPracownikMłodociany_CheckedChanged(sender As Object, e As EventArgs) Handles chbPracownikMłodociany.CheckedChanged
        ' The two base-label handlers are called directly, so both bases are recalculated at once
        ' without any change to the label text.
        lblPodstawaWynagrodzenie_TextChanged(sender, e)
        lblPodstawaZasiłek_TextChanged(sender, e)
    End Sub

End Class
