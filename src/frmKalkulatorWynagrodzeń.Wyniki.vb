Partial Public Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    Private Sub btnWynagrodzenieZaBM_Click(sender As Object, e As EventArgs) Handles btnWynagrodzenieZaBM.Click
        ' Only the exact text "0" blocks the form. Any other text, including "0,0", lets it open.
        If lblIlośćDniChoroby.Text = "0" Then '0 jako tekst-> lblIlosc daje tekst a nie liczbę
            MsgBox("Nie wprowadzono danych zwolnień lekarskich! W pierwszej kolejności wprowadź informacje ze zwolnień " &
                   "lekarskich dotyczące nieobecności spowodowanych chorobą. Skorzystaj z przycisku 'Wprowadź dane zwolnień lekarskich'")
        Else
            frmWynagrodzenieZaBM.Show()
        End If
    End Sub

    ''' <summary>
    ''' Runs whenever any of these four labels changes text, so button states, net pay and the "(!)"
    ''' marks are refreshed after every change.
    ''' </summary>
    Private Sub lblWynagrodzenieZasadnicze_i_inne_TextChanged(sender As Object, e As EventArgs) Handles _
        lblWynagrodzenieZasadnicze.TextChanged, lblZasiłekChorobowy.TextChanged, _
        lblWynagrodzenieChorobowe.TextChanged, lblZasiłekOpiekuńczy.TextChanged


        Dim Zasiłek, Opiekuńczy As Double

        ' A failed parse leaves Zasiłek at 0, so empty or non-numeric text disables the button.
        Double.TryParse(lblZasiłekChorobowy.Text, Zasiłek)

        If Zasiłek > 0 Then
            btnZobaczWyliczenieZasiłku.Enabled = True
        Else
            btnZobaczWyliczenieZasiłku.Enabled = False
        End If

        Double.TryParse(lblZasiłekOpiekuńczy.Text, Opiekuńczy)

        If Opiekuńczy > 0 Then
            btnZobaczWyliczenieOpiekuńczego.Enabled = True
        Else
            btnZobaczWyliczenieOpiekuńczego.Enabled = False
        End If

        Dim Rok As Integer 'w programie sprawdzamy czy rok jest mniejszy od 2018, jesli tak mozna zastosowac w tym okresie rozlicz. przepis Art.41a ZUS


        ' If the year text does not parse, Rok stays 0 and counts as a year before 2018.
        Integer.TryParse(lblOkresRozliczeniowyRok.Text, Rok)

        ' Only the sickness benefit and the care allowance can make the reduction available. Sick
        ' pay is not part of this test.
        If Rok < 2018 And (Zasiłek > 0 Or Opiekuńczy > 0) Then
            btnZmniejsz25.Enabled = True
        Else
            btnZmniejsz25.Enabled = False
        End If


        ' Zasiłek is reused here for sick pay. This must stay after the 2018 check, or that check
        ' would test sick pay instead of sickness benefit.
        Double.TryParse(lblWynagrodzenieChorobowe.Text, Zasiłek)

        If Zasiłek > 0 Then
            btnZobaczWyliczenieWynagrodzenia.Enabled = True
        Else
            btnZobaczWyliczenieWynagrodzenia.Enabled = False
        End If


        'Brutto netto
        BruttoToNetto()


        'Na etapie odpowiedzi na pytanie jakie zasilki chorobowe podlegaja zmniejszeniu, jesli aktualnie wysokosc zasilkow 
        'dla wybranych zasiłkow podlegajacych zmniejszeniu jest równa wysokosci zasiłków zmniejszonych - wykrzyknik nie jest potrzebny. (lub wysokosc opiekunczego dla podlegajacych zmniejszeniu)
        'W frmZmniejszZasiłek moze sie to zmieniac jeżeli użytkownik jeszcze skorzysta z tego formularza.
        'Wykrzyknik ma być widoczny tylko wtedy gdy użytkownik kalkulatora się jeszcze nie wypowiedział czy chce zmniejszyc swoje zasiłki przy wynagrodzeniu za cz. chorobowy, gdy
        'aktualna wysokosc zasiłków jest różna od tej proponowanej.
        'Dlaczego w ogóle 2 ceny? bo te z wykrzyknikiem to ceny obowiązujące, natomiast proponowane to te, ktore otrzyma pracodawca, jesli wyraziłby chęc zmniejszenia obowiązujących zasiłków zgodnie
        'z przepisem art. 41a, jako zasiłków podlegających przeliczeniu.

        'Zasiłek chorobowy

        If frmZmniejszZasiłek.SumaZasiłek = frmZmniejszZasiłek.SumaZasiłekZmniejszony Then
            lblWykrzyknik.Text = ""

        Else
            ' Shown whenever the current total differs from the proposed reduced total, for
            ' example 500 against 375.
            lblWykrzyknik.Text = "(!)"
            'jesli sumaAktualnychZasilków jest różna od proponowanych to wykrzyknik staje sie widoczny.
        End If


        'Zasiłek opiekuńczy

        If frmZmniejszZasiłek.SumaOpiekuńczy = frmZmniejszZasiłek.SumaOpiekuńczyZmniejszony Then
            lblWykrzyknik1.Text = ""

        Else
            lblWykrzyknik1.Text = "(!)"
            'jesli sumaAktualnychZasilków jest różna od proponowanych to wykrzyknik staje sie widoczny.
        End If

    End Sub


    Private Sub btnZobaczWyliczenieWynagrodzenia_Click(sender As Object, e As EventArgs) Handles btnZobaczWyliczenieWynagrodzenia.Click
        frmZobaczWyliczenieWynagrodzenia.Show()
    End Sub

    Private Sub btnZobaczWyliczenieZasiłku_Click_1(sender As Object, e As EventArgs) Handles btnZobaczWyliczenieZasiłku.Click
        frmWyliczenieZasiłkuChorobowego.Show()
    End Sub
End Class
