' Handles the employment-date part of the salary calculator form: the hire-date picker, the
' "employed before 1 January" checkbox, and buttons that open detail forms. WyliczenieRóżnicy
' turns the hire date and the settlement month and year labels into the month count Różnica. The
' date handler uses Różnica to show the newly-employed notice and to enable or disable the
' quarterly and yearly components buttons. After a hire-date change it drives the yearly and
' quarterly components forms through a fixed sequence of calls, then recomputes wage, sickness
' benefit and care allowance, which the sum labels' TextChanged handlers also retrigger.
Partial Public Class frmKalkulatorWynagrodzeń : Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps intMiesiąc, 1 to 12, to its Polish name in strMiesiącSłownie by switching on intMiesiąc
    ''' - 1; for example, 3 gives Case 2, "marzec". A value outside 1 to 12 matches no case and
    ''' leaves strMiesiącSłownie unchanged. The function returns no value.
    ''' </summary>
    Public Function ZamianaMiesiąca()
        Select Case intMiesiąc - 1
            Case 0
                strMiesiącSłownie = "styczeń"
            Case 1
                strMiesiącSłownie = "luty"
            Case 2
                strMiesiącSłownie = "marzec"
            Case 3
                strMiesiącSłownie = "kwiecień"
            Case 4
                strMiesiącSłownie = "maj"
            Case 5
                strMiesiącSłownie = "czerwiec"
            Case 6
                strMiesiącSłownie = "lipiec"
            Case 7
                strMiesiącSłownie = "sierpień"
            Case 8
                strMiesiącSłownie = "wrzesień"
            Case 9
                strMiesiącSłownie = "październik"
            Case 10
                strMiesiącSłownie = "listopad"
            Case 11
                strMiesiącSłownie = "grudzień"
        End Select

    End Function

    ''' <summary>
    ''' Each of these buttons only shows the default instance of another form.
    ''' </summary>
    Private Sub btnZobaczWyliczenieZasadniczego_Click(sender As Object, e As EventArgs) Handles btnZobaczWyliczenieZasadniczego.Click
        My.Forms.frmZobaczWyliczenieWynagrodzeniaZaBM.Show()
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles btnZobaczWyliczenieNetto.Click
        My.Forms.frmWyliczenieKwotyNetto.Show()
    End Sub
    Private Sub btnZmniejsz25_Click(sender As Object, e As EventArgs) Handles btnZmniejsz25.Click
        My.Forms.frmZmniejszZasiłek.Show()
    End Sub


    ''' <summary>
    ''' Mirrors the limit into the first-month form only while chbOgraniczenie is checked. Text that
    ''' fails to parse leaves Limit at 0, so it is handled like a zero limit: percentage mode with
    ''' the amount reset to "0,00".
    ''' </summary>
    Private Sub lblLimit_TextChanged(sender As Object, e As EventArgs) Handles lblLimit.TextChanged
        Dim Limit As Double
        Double.TryParse(lblLimit.Text, Limit)
        If chbOgraniczenie.Checked = True Then
            If Limit > 0 Then
                My.Forms.frmPierwszyMiesiąc.rdbKwotowo.Checked = True
                ' Limit is a Double assigned to Text, so it goes through implicit string
                ' conversion with the current culture.
                My.Forms.frmPierwszyMiesiąc.txtKwotaZUS.Text = Limit
            Else
                My.Forms.frmPierwszyMiesiąc.rdbProcentowo.Checked = True
                My.Forms.frmPierwszyMiesiąc.txtKwotaZUS.Text = "0,00"
            End If
        End If
    End Sub

    Private Sub btnObjaśnienia_Click(sender As Object, e As EventArgs) Handles btnObjaśnienia.Click
        My.Forms.frmObjaśnieniaKalkulator.Show()
    End Sub

    ''' <summary>
    ''' The year falls back to the current year when the settlement-year label is empty. Both
    ''' branches write the same caption and date and differ only in hiding or showing the picker.
    ''' For settlement year 2024 the caption ends in 2023 and the picker is set to 31 December 2022,
    ''' which WyliczenieRóżnicy counts as a full 12 months.
    ''' </summary>
    Private Sub chbMiesiącZatrudnienia_CheckedChanged(sender As Object, e As EventArgs) Handles chbMiesiącZatrudnienia.CheckedChanged
        Dim rok As Integer
        If lblOkresRozliczeniowyRok.Text = "" Then
            rok = Year(Today)
        Else
            Integer.TryParse(lblOkresRozliczeniowyRok.Text, rok)
        End If
        If chbMiesiącZatrudnienia.Checked = True Then
            dtpDzieńZatrudnienia.Visible = False
            lblDataZatrudnieniaText.Visible = False
            chbMiesiącZatrudnienia.Text = "Pracownik zatrudniony przed 1 stycznia " & rok - 1
            ' Subtraction binds before &, so this builds text like "2022/12/31", which is then
            ' converted implicitly to a Date.
            Dim data1 As Date = rok - 2 & "/12/31"
            dtpDzieńZatrudnienia.Value = data1
        Else
            dtpDzieńZatrudnienia.Visible = True
            lblDataZatrudnieniaText.Visible = True
            chbMiesiącZatrudnienia.Text = "Pracownik zatrudniony przed 1 stycznia " & rok - 1
            Dim data2 As Date = rok - 2 & "/12/31"
            dtpDzieńZatrudnienia.Value = data2
        End If
        My.Forms.frmSkładnikiMiesięczne.SumowanieWynagrodzeńStałych()
        My.Forms.frmSkładnikiMiesięczne.SumaZasiłekStałe()
    End Sub

    ''' <summary>
    ''' Recomputes the wage whenever the base sum label changes.
    ''' </summary>
    Private Sub lblSumaPodstawaWynagrodzenie_TextChanged(sender As Object, e As EventArgs) Handles lblSumaPodstawaWynagrodzenie.TextChanged
        WyliczWynagrodzenie()
    End Sub

    ''' <summary>
    ''' A new benefit base sum triggers recalculation of both sickness benefit and care allowance.
    ''' </summary>
    Private Sub lblSumaPodstawaZasiłek_TextChanged(sender As Object, e As EventArgs) Handles lblSumaPodstawaZasiłek.TextChanged
        WyliczZasiłek()
        WyliczOpiekuńczy()
    End Sub

    ''' <summary>
    ''' Rejects a hire date later than the first sick leave start on frmZwolnienia by warning and
    ''' resetting it to 31 December two years before the settlement year. It then recomputes
    ''' Różnica: zero or less marks a newly employed worker and disables both the quarterly and
    ''' yearly components buttons.
    ''' </summary>
    Private Sub dtpDzieńZatrudnienia_ValueChanged(sender As Object, e As EventArgs)
        Dim data1 As Date = My.Forms.frmZwolnienia.dtpOd1.Value
        Dim dataA As Date = dtpDzieńZatrudnienia.Value
        If dataA > data1 Then
            MsgBox("Wprowadzono błędną datę!" & vbNewLine & "Data zatrudnienia nie może być starsza od daty określonej pierwszym zwolnieniem lekarskim! Sprawdź i wprowadź datę zatrudnienia ponownie.")
            Dim rok2 As Integer
            If lblOkresRozliczeniowyRok.Text = "" Then
                rok2 = Year(Today)
            Else
                Integer.TryParse(lblOkresRozliczeniowyRok.Text, rok2)
            End If
            Dim data3 As Date = rok2 - 2 & "/12/31"
            dtpDzieńZatrudnienia.Value = data3
        End If
        WyliczenieRóżnicy()
        If Różnica <= 0 Then
            lblPracownikNowoZatrudnionyText.Visible = True
            btnSkładnikiKwartalne.Enabled = False
            btnSkładnikiRoczne.Enabled = False
        Else
            lblPracownikNowoZatrudnionyText.Visible = False
            btnSkładnikiKwartalne.Enabled = True
            btnSkładnikiRoczne.Enabled = True
        End If

        ' When the hire year equals the settlement year, the yearly button stays disabled and the
        ' four yearly wage and benefit boxes are cleared; otherwise the button follows Różnica. An
        ' empty or non-numeric year label parses to 0 here.
        Dim Rok1 As Integer = Year(dtpDzieńZatrudnienia.Value)
        Dim Rok As Integer
        Integer.TryParse(lblOkresRozliczeniowyRok.Text, Rok)
        If Not Rok1 = Rok Then
            btnSkładnikiRoczne.Enabled = Różnica > 0
        Else
            btnSkładnikiRoczne.Enabled = False
            My.Forms.frmSkładnkiRoczne.txtWynagrodzeniePrzyjmowane1.Text = ""
            My.Forms.frmSkładnkiRoczne.txtWynagrodzenieUzupełniane1.Text = ""
            My.Forms.frmSkładnkiRoczne.txtZasiłekPrzyjmowane1.Text = ""
            My.Forms.frmSkładnkiRoczne.txtZasiłekUzupełniane1.Text = ""
        End If
        ' The yearly and quarterly forms are refreshed in this fixed order. The local wage,
        ' benefit and care calculations run only after all of them.
        My.Forms.frmSkładnkiRoczne.ZeroweMiesiące()

        My.Forms.frmSkładnikiKwartalne.Decyzja()


        My.Forms.frmSkładnkiRoczne.AktualizacjaDaty()

        My.Forms.frmSkładnikiKwartalne.ZapiszZamknij()

        My.Forms.frmSkładnkiRoczne.AktualizacjaRoku()
        My.Forms.frmSkładnkiRoczne.Decyzja()
        My.Forms.frmSkładnkiRoczne.WyliczeniePrzyjmowanych()
        My.Forms.frmSkładnkiRoczne.WyliczenieUzupełnianych()
        My.Forms.frmSkładnkiRoczne.Sumowanie()
        My.Forms.frmSkładnkiRoczne.PrzepiszDane()

        WyliczWynagrodzenie()
        WyliczZasiłek()
        WyliczOpiekuńczy()
    End Sub

    ''' <summary>
    ''' Computes Różnica, the number of months from hiring to the settlement month, from the picker
    ''' and the two settlement labels. The year label must hold a number, since its text is
    ''' converted to Integer implicitly. An unrecognised month name leaves the settlement month at
    ''' 0.
    ''' </summary>
    Public Function WyliczenieRóżnicy()
        Dim miesiącZatrudnienia, miesiącOkresZatrudnienia, dzieńZatrudnienia, rokPracownika, rokRozliczenia As Integer
        miesiącZatrudnienia = Month(dtpDzieńZatrudnienia.Value)
        rokPracownika = Year(dtpDzieńZatrudnienia.Value)
        dzieńZatrudnienia = DateAndTime.Day(dtpDzieńZatrudnienia.Value)
        rokRozliczenia = lblOkresRozliczeniowyRok.Text
        Dim miesiącRozliczenia As String = lblOkresRozliczeniowyMiesiąc.Text

        Select Case miesiącRozliczenia
            Case "styczeń"
                miesiącOkresZatrudnienia = 1
            Case "luty"
                miesiącOkresZatrudnienia = 2
            Case "marzec"
                miesiącOkresZatrudnienia = 3
            Case "kwiecień"
                miesiącOkresZatrudnienia = 4
            Case "maj"
                miesiącOkresZatrudnienia = 5
            Case "czerwiec"
                miesiącOkresZatrudnienia = 6
            Case "lipiec"
                miesiącOkresZatrudnienia = 7
            Case "sierpień"
                miesiącOkresZatrudnienia = 8
            Case "wrzesień"
                miesiącOkresZatrudnienia = 9
            Case "październik"
                miesiącOkresZatrudnienia = 10
            Case "listopad"
                miesiącOkresZatrudnienia = 11
            Case "grudzień"
                miesiącOkresZatrudnienia = 12
        End Select
        ' Same year: settlement month minus hire month; for example, hired 1 March and settled in
        ' June gives 6 - 3 = 3. A hire day other than the 1st prompts the user, and No drops the
        ' partial first month, giving 2.
        If rokPracownika = rokRozliczenia Then
            If dzieńZatrudnienia = 1 Then
                Różnica = miesiącOkresZatrudnienia - miesiącZatrudnienia
            Else
                Wynik = MessageBox.Show("Uwaga! Dzień zatrudnienia pracownika wypada w trakcie miesiąca!" & vbNewLine & vbNewLine & "Czy uznać pierwszy miesiąc pracy jako w pełni przepracowany (wtedy będzie on brany pod uwagę przy wyliczaniu podstawy świadczeń chorobowych)?", "Zatrudnienie pracownika", MessageBoxButtons.YesNo)
                If Wynik = System.Windows.Forms.DialogResult.Yes Then
                    Różnica = miesiącOkresZatrudnienia - miesiącZatrudnienia
                End If
                If Wynik = System.Windows.Forms.DialogResult.No Then
                    Różnica = miesiącOkresZatrudnienia - miesiącZatrudnienia - 1
                End If

            End If
        End If
        ' Previous year: months left in the hire year plus the settlement month. For example,
        ' hired 1 October and settled in February gives 12 - 10 + 2 = 4, or 3 if the partial month
        ' is excluded.
        If rokRozliczenia - rokPracownika = 1 Then
            If dzieńZatrudnienia = 1 Then
                Różnica = 12 - miesiącZatrudnienia + miesiącOkresZatrudnienia
            Else
                Wynik = MessageBox.Show("Uwaga! Dzień zatrudnienia pracownika wypada w trakcie miesiąca!" & vbNewLine & vbNewLine & "Czy uznać pierwszy miesiąc pracy jako w pełni przepracowany (wtedy będzie on brany pod uwagę przy wyliczaniu podstawy świadczeń chorobowych)?", "Zatrudnienie pracownika", MessageBoxButtons.YesNo)
                If Wynik = System.Windows.Forms.DialogResult.Yes Then
                    Różnica = 12 - miesiącZatrudnienia + miesiącOkresZatrudnienia
                End If
                If Wynik = System.Windows.Forms.DialogResult.No Then
                    Różnica = 12 - miesiącZatrudnienia + miesiącOkresZatrudnienia - 1
                End If

            End If
        End If
        ' Two or more years back gives 12. The checkbox test runs last, so it overrides every
        ' earlier case. A hire year after the settlement year matches no branch and leaves Różnica
        ' as it was.
        If rokRozliczenia - rokPracownika > 1 Then
            Różnica = 12
        End If
        If chbMiesiącZatrudnienia.Checked Then
            Różnica = 12
        End If
    End Function

    ''' <summary>
    ''' Recomputes Różnica, which may prompt about a mid-month hire, before updating the monthly
    ''' components form.
    ''' </summary>
    Private Sub chbMiesiącZatrudnienia_Click(sender As Object, e As EventArgs) Handles chbMiesiącZatrudnienia.Click
        My.Forms.frmSkładnikiMiesięczne.AktywacjaPrzycisku()
        WyliczenieRóżnicy()
        My.Forms.frmSkładnikiMiesięczne.WpisMiesięcy()
        My.Forms.frmSkładnikiMiesięczne.SumowanieWynagrodzeńStałych()
        My.Forms.frmSkładnikiMiesięczne.SumaZasiłekStałe()
    End Sub

    ''' <summary>
    ''' Updates the monthly components form when focus leaves the picker, without recomputing
    ''' Różnica.
    ''' </summary>
    Private Sub dtpDzieńZatrudnienia_Leave(sender As Object, e As EventArgs) Handles dtpDzieńZatrudnienia.Leave
        My.Forms.frmSkładnikiMiesięczne.AktywacjaPrzycisku()
        My.Forms.frmSkładnikiMiesięczne.WpisMiesięcy()
        My.Forms.frmSkładnikiMiesięczne.SumowanieWynagrodzeńStałych()
        My.Forms.frmSkładnikiMiesięczne.SumaZasiłekStałe()
    End Sub

    ''' <summary>
    ''' Recalculates the net amounts when the benefit-assignment checkbox is clicked.
    ''' </summary>
    Private Sub chbAsygnataZasiłkowa_Click(sender As Object, e As EventArgs) Handles chbAsygnataZasiłkowa.Click
        BruttoToNetto()
    End Sub

    Private Sub btnZobaczWyliczenieOpiekuńczego_Click(sender As Object, e As EventArgs) Handles btnZobaczWyliczenieOpiekuńczego.Click
        My.Forms.frmWyliczenieZasiłkuOpiekuńczego.Show()
    End Sub

    Private Sub btnDrukuj_Click(sender As Object, e As EventArgs) Handles btnDrukuj.Click
        My.Forms.frmWydruk_LP.Show()
    End Sub

End Class
