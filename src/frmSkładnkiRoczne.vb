''' <summary>
''' Gathers a previous year's amounts in two kinds, wynagrodzenie and zasiłek, each split into a
''' Przyjmowane and an Uzupełniane part. It reduces them by an editable percentage and sends annual
''' totals and a per-month average back to frmKalkulatorWynagrodzeń. On load it reads the hire date
''' and the settlement year from that form, shows the previous year, fills the required working days
''' from a per-year table and sets the month count. Any edit to an amount, the worked days, the
''' percentage or the fixed/variable choice reruns WyliczeniePrzyjmowanych and
''' WyliczenieUzupełnianych. Both of those end in Sumowanie, which writes the totals to labels. On
''' save, PrzepiszDane reads those labels, divides by the month count and fills the main form, and
''' then the form is only hidden.
''' </summary>
Public Class frmSkładnkiRoczne

    'Definicja zmiennych
    Public intRokRozliczeniowyCyfrowo As Integer  'zmienna jest aktualna z pliku frmKalkulatorWynagrodzeń
    ''' <summary>
    ''' Set only by Decyzja, to 12 or to a count of months from the hire month to December.
    ''' PrzepiszDane uses it to decide whether to divide at all.
    ''' </summary>
    Public intIlośćMiesięcy As Integer          'zmienna obliczana na podstawie lblZatrudnionyOd.Text w plliku frmKalkulatorWynagrodzeń
    ''' <summary>
    ''' The four amount fields hold the raw entered value only briefly, while a TextChanged handler
    ''' validates it. WyliczeniePrzyjmowanych and WyliczenieUzupełnianych then overwrite them with
    ''' the percentage-reduced, rounded figure that Sumowanie adds up.
    ''' </summary>
    Public dblWynagrodzenieUzupełniane As Double = 0
    Public dblWynagrodzeniePrzyjmowane As Double = 0
    Public dblZasiłekUzupełniane As Double = 0
    Public dblZasiłekPrzyjmowane As Double = 0
    ''' <summary>
    ''' Kept in step with lblPodstawaZasiłekRoczne by Sumowanie. PrzepiszDane tests it to decide
    ''' whether the benefit month count is sent to the main form.
    ''' </summary>
    Public dblSumaZasiłkuRocznego As Double    'Obliczane jako dblZasiłekUzupełniane + dblZasiłekPrzyjmowane
    Public dblSumaWynagrodzeniaRocznego As Double  'Obliczane jako dblWynagrodzenieUzupełniane + dblWynagrodzeniePrzyjmowane
    ''' <summary>
    ''' Whole worked days. It is 0 when the box is empty, which WyliczenieUzupełnianych relies on to
    ''' avoid dividing by zero.
    ''' </summary>
    Public intPrzepracował As Integer   'zmienna obliczana jako txtPrzepracował.Text
    ''' <summary>
    ''' Rounded to two decimals. It stays 0 when the month count is 0, so the main form never gets a
    ''' division by zero.
    ''' </summary>
    Public dblPodstawaWynagrodzeńRoczna As Double 'Obliczane jako dblSumaWynagrodzeniaRocznego / intIlośćMiesięcy
    Public dblPodstawaZasiłkówRoczna As Double 'Obliczane jako dblSumaZasiłkuRocznego / intIlośćMiesięcy

    'Przycisk zapisujący i zamykający formularz, w tym przepisujący dane z formularza do glównego Formularza.
    Private Sub btnZapiszZamknij_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZapiszZamknij.Click
        ' Copies the results before hiding, so the main form shows figures matching what is on
        ' screen at the moment of saving.
        PrzepiszDane()
        ' Hiding rather than closing keeps this instance, with its fields and box contents, for
        ' the next time it is shown. WinForms raises Load only on first show, so the date, year
        ' and month count are not refreshed by a later Show.
        Me.Hide()
    End Sub

    'Przepisywanie danych do formularza głównego
    Function PrzepiszDane() 'Function jest używana do tego, aby zwolnić program po wyksonaniu procedury
        ' Both bases are read back from this form's labels, which Sumowanie fills, rather than
        ' from the fields. An empty or non-numeric label gives 0.
        Dim dblPodstawaWynagrodzeń As Double
        Dim dblPodstawaZasiłków As Double
        Dim intIlośćMiesięcySprawdzanie As Integer
        double.TryParse(lblPodstawaWynagrodzenieRoczne.Text, dblPodstawaWynagrodzeń)
        double.TryParse(lblPodstawaZasiłekRoczne.Text, dblPodstawaZasiłków)
        ' The totals go across unchanged. The averages further down divide these same values by
        ' the month count.
        frmKalkulatorWynagrodzeń.lblSumaSkładnikówRocznychWynagrodzenia.Text = dblPodstawaWynagrodzeń.ToString("n2")
        frmKalkulatorWynagrodzeń.lblSumaSkładnikówRocznychZasiłek.Text = dblPodstawaZasiłków.ToString("n2")
        ' lblMiesięcy holds the count Decyzja wrote from intIlośćMiesięcy, so this divisor
        ' normally equals the field used in the guards below.
        Integer.TryParse(lblMiesięcy.Text, intIlośćMiesięcySprawdzanie)

        'Przepisywanie ilości miesięcy do średniej rocznej ukłądanych indywidualne - null lub liczba miesięcy.
        'Przepisywanie ilości ukladanych miesięcy oddzielnie dla składników podstawy wynagrodzenia chorobowego i zasiłku chorobowego
        If frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego80.Text = "0" And frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego100.Text = "0" Then
            frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniejRoczneWynagrodzenia.Text = "0"
        Else
            If dblSumaWynagrodzeniaRocznego > 0 Then
                frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniejRoczneWynagrodzenia.Text = intIlośćMiesięcySprawdzanie.ToString("n0")
            Else
                frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniejRoczneWynagrodzenia.Text = "0"
            End If
        End If
        ' Same rule for zasiłek. Here all four day labels must be "0" to force "0", and any
        ' non-zero one lets the month count through when the zasiłek sum is positive.
        If frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego70.Text = "0" And frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego80.Text = "0" And frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego100.Text = "0" And frmKalkulatorWynagrodzeń.lblDniZasiłkuOpiekuńczego.Text = "0" Then
            frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniejRoczneZasiłek.Text = "0"
        Else
            If dblSumaZasiłkuRocznego > 0 Then
                frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniejRoczneZasiłek.Text = intIlośćMiesięcySprawdzanie.ToString("n0")
            Else
                frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniejRoczneZasiłek.Text = "0"
            End If
        End If
        If intIlośćMiesięcy > 0 Then
            ' The quotient goes through text and back into the field, then through Format "0.00"
            ' to cut it to two decimals. For example, 10800 over 9 months gives 1200.00.
            double.TryParse(dblPodstawaWynagrodzeń / intIlośćMiesięcySprawdzanie, dblPodstawaWynagrodzeńRoczna)
            double.TryParse(Format(dblPodstawaWynagrodzeńRoczna, "0.00"), dblPodstawaWynagrodzeńRoczna)
        Else
            dblPodstawaWynagrodzeńRoczna = 0
        End If
        frmKalkulatorWynagrodzeń.lblRocznaPodstawaŚwiadczeńWynagrodzenia.Text = dblPodstawaWynagrodzeńRoczna.ToString("n2")
        If intIlośćMiesięcy > 0 Then
            double.TryParse(dblPodstawaZasiłków / intIlośćMiesięcySprawdzanie, dblPodstawaZasiłkówRoczna)
            double.TryParse(Format(dblPodstawaZasiłkówRoczna, "0.00"), dblPodstawaZasiłkówRoczna)
        Else
            dblPodstawaZasiłkówRoczna = 0
        End If
        frmKalkulatorWynagrodzeń.lblRocznaPodstawaŚwiadczeńZasiłki.Text = dblPodstawaZasiłkówRoczna.ToString("n2")

        'Na koniec modyfikujemy te przypadki, kiedy formularz jest wypełniony zerami
        If dblPodstawaWynagrodzeńRoczna > 0 Or dblPodstawaZasiłkówRoczna > 0 Then
            frmKalkulatorWynagrodzeń.btnSkładnikiRoczne.Text = "Edytuj dane składników rocznych"
        Else
            frmKalkulatorWynagrodzeń.btnSkładnikiRoczne.Text = "Wprowadź dane składników rocznych"
        End If
    End Function

    ''' <summary>
    ''' The order matters: AktualizacjaRoku sets intRokRozliczeniowyCyfrowo, which Decyzja switches
    ''' on to pick the required days.
    ''' </summary>
    Private Sub frmSkładnkiRoczne_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        AktualizacjaDaty()
        AktualizacjaRoku()
        Decyzja()
    End Sub

    'Funkcja zmieniająca wystąpienie daty zatrudnienia pracownika w Groupbox1 na podstawie informacji z formularza głównego
    Function AktualizacjaDaty()
        ' When the month checkbox on the main form is ticked, its own caption is shown as is.
        ' Otherwise a sentence is built from dtpDzieńZatrudnienia.
        Dim intMiesiącNumer As Integer
        Dim strMiesiącZatrudnienia As String
        If frmKalkulatorWynagrodzeń.chbMiesiącZatrudnienia.Checked = True Then
            lblDataZatrudnieniaPracownikaText.Text = frmKalkulatorWynagrodzeń.chbMiesiącZatrudnienia.Text
        Else
            intMiesiącNumer = DateAndTime.Month(frmKalkulatorWynagrodzeń.dtpDzieńZatrudnienia.Value)
            ' Month names are in the genitive form used after a day number. 15 March 2018 becomes
            ' "15 marca 2018".
            Select Case intMiesiącNumer
                Case 1
                    strMiesiącZatrudnienia = "stycznia"
                Case 2
                    strMiesiącZatrudnienia = "lutego"
                Case 3
                    strMiesiącZatrudnienia = "marca"
                Case 4
                    strMiesiącZatrudnienia = "kwietnia"
                Case 5
                    strMiesiącZatrudnienia = "maja"
                Case 6
                    strMiesiącZatrudnienia = "czerwca"
                Case 7
                    strMiesiącZatrudnienia = "lipca"
                Case 8
                    strMiesiącZatrudnienia = "sierpnia"
                Case 9
                    strMiesiącZatrudnienia = "września"
                Case 10
                    strMiesiącZatrudnienia = "października"
                Case 11
                    strMiesiącZatrudnienia = "listopada"
                Case 12
                    strMiesiącZatrudnienia = "grudnia"
            End Select
            lblDataZatrudnieniaPracownikaText.Text = "Pracownik zatrudniony w dniu " & DateAndTime.Day(frmKalkulatorWynagrodzeń.dtpDzieńZatrudnienia.Value) & " " & strMiesiącZatrudnienia & " " & DateAndTime.Year(frmKalkulatorWynagrodzeń.dtpDzieńZatrudnienia.Value)
        End If
    End Function

    'Funkcja aktualizująca etykietę wyświetlającą bieżący miniony rok
    Function AktualizacjaRoku()
        Dim intRokMinionyCyfrowo As Integer
        ' CInt raises an exception if the main form's year label is empty or not a number, so that
        ' label must be filled before this form is loaded.
        intRokRozliczeniowyCyfrowo = CInt(frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyRok.Text)
        ' The form always works on the year before the settlement year: settlement year 2020 shows
        ' 2019.
        intRokMinionyCyfrowo = intRokRozliczeniowyCyfrowo - 1
        lblRok.Text = intRokMinionyCyfrowo.ToString
    End Function

    Function Decyzja()
        ' Required working days per previous year. The same table is repeated in
        ' btnZmieńDniPracy_Click, so a new year or a changed value must be added in both places.
        Dim intIlośćDniDoPrzepracowania2011 As Integer = 252
        Dim intIlośćDniDoPrzepracowania2012 As Integer = 252
        Dim intIlośćDniDoPrzepracowania2013 As Integer = 251
        Dim intIlośćDniDoPrzepracowania2014 As Integer = 250
        Dim intIlośćDniDoPrzepracowania2015 As Integer = 252
        Dim intIlośćDniDoPrzepracowania2016 As Integer = 252
        Dim intIlośćDniDoPrzepracowania2017 As Integer = 250
        Dim intIlośćDniDoPrzepracowania2018 As Integer = 251
        Dim intIlośćDniDoPrzepracowania2019 As Integer = 251
        'Kalendarz
        'Np. gdy ktoś pracuje od 2010-01-07 to mamy 00 miesięcy. 2010-12-01 - mamy 11 miesięcy. 
        'Dlatego, w celu porównania dat jest dodany warunek: "Wybrano miesiąc zatrudnienia" (frmKalkulatorWynagrodzeń.chbMiesiącZatrudnienia.Checked = True')
        'Jeżeli tak to wtedy bierzemy zawsze do obliczeń 12 miesięcy.
        Select Case intRokRozliczeniowyCyfrowo - 1  'Miniony, czyli poprzedzający rok rozliczeniowy
            ' Only previous years 2011–2019 are covered. For any other year txtMiałPrzepracowaćRok
            ' keeps whatever text it already had.
            Case 2011
                txtMiałPrzepracowaćRok.Text = intIlośćDniDoPrzepracowania2011.ToString("n0")
            Case 2012
                txtMiałPrzepracowaćRok.Text = intIlośćDniDoPrzepracowania2012.ToString("n0")
            Case 2013
                txtMiałPrzepracowaćRok.Text = intIlośćDniDoPrzepracowania2013.ToString("n0")
            Case 2014
                txtMiałPrzepracowaćRok.Text = intIlośćDniDoPrzepracowania2014.ToString("n0")
            Case 2015
                txtMiałPrzepracowaćRok.Text = intIlośćDniDoPrzepracowania2015.ToString("n0")
            Case 2016
                txtMiałPrzepracowaćRok.Text = intIlośćDniDoPrzepracowania2016.ToString("n0")
            Case 2017
                txtMiałPrzepracowaćRok.Text = intIlośćDniDoPrzepracowania2017.ToString("n0")
            Case 2018
                txtMiałPrzepracowaćRok.Text = intIlośćDniDoPrzepracowania2018.ToString("n0")
            Case 2019
                txtMiałPrzepracowaćRok.Text = intIlośćDniDoPrzepracowania2019.ToString("n0")
        End Select
        ' The month count depends on the hire date only when the hire year is exactly one before
        ' the settlement year. Earlier hires, and the ticked month checkbox, always give 12.
        Dim intRokZatrudnienia As Integer = DateAndTime.Year(frmKalkulatorWynagrodzeń.dtpDzieńZatrudnienia.Value)
        If frmKalkulatorWynagrodzeń.chbMiesiącZatrudnienia.Checked = True Then
            intIlośćMiesięcy = 12
        Else
            Dim intRokRozliczeniowyDoObliczenia, intMiesiącNumer, intDzieńNumer As Integer
            Integer.TryParse(frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyRok.Text, intRokRozliczeniowyDoObliczenia)
            If intRokRozliczeniowyDoObliczenia - intRokZatrudnienia = 1 Then
                intMiesiącNumer = DateAndTime.Month(frmKalkulatorWynagrodzeń.dtpDzieńZatrudnienia.Value)
                intDzieńNumer = DateAndTime.Day(frmKalkulatorWynagrodzeń.dtpDzieńZatrudnienia.Value)
                ' Hired on 1 March of the previous year: 12 - 3 + 1 = 10 months, so the hire month
                ' counts.
                If intDzieńNumer = 1 Then
                    intIlośćMiesięcy = 12 - intMiesiącNumer + 1
                Else
                    ' For a mid-month hire, the main form's stored answer decides. Yes counts the
                    ' hire month: 15 March gives 10. No drops it: 9. With neither answer,
                    ' intIlośćMiesięcy keeps its previous value.
                    If frmKalkulatorWynagrodzeń.Wynik = Windows.Forms.DialogResult.Yes Then
                        intIlośćMiesięcy = 12 - intMiesiącNumer + 1
                    End If
                    If frmKalkulatorWynagrodzeń.Wynik = Windows.Forms.DialogResult.No Then
                        intIlośćMiesięcy = 12 - intMiesiącNumer
                    End If
                End If
            Else
                intIlośćMiesięcy = 12
            End If
        End If
        ' Writing this label raises lblMiesięcy_TextChanged. A count of 0 there clears and
        ' disables all four amount boxes.
        lblMiesięcy.Text = intIlośćMiesięcy.ToString("n0")
    End Function

    Private Sub txtPrzepracował_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrzepracował.TextChanged
        Dim txtPrzepracował1 As String = txtPrzepracował.Text
        Dim intIlośćDniDoPrzepracowania As Integer
        ' An empty box means 0 worked days. It leaves the enabled state of the amount boxes as it
        ' is, because that block below runs only for non-empty text.
        If txtPrzepracował1 = "" Then
            intPrzepracował = 0
        Else
            If Not IsNumeric(txtPrzepracował1) Then
                ' Resetting the text re-enters this handler with an empty string, which zeroes
                ' intPrzepracował before the outer call goes on.
                MsgBox("Ilość dni musi być liczbą nie mniejszą od 0 a nie większą od " & txtMiałPrzepracowaćRok.Text.ToString)
                txtPrzepracował.Text = ""
            Else
                ' The text is parsed as Double and the result lands in the Integer field. Format
                ' "n0" then rounds it to a whole number before it is parsed back.
                Double.TryParse(txtPrzepracował.Text, intPrzepracował)
                Double.TryParse(Format(intPrzepracował, "n0"), intPrzepracował)
                Integer.TryParse(txtMiałPrzepracowaćRok.Text, intIlośćDniDoPrzepracowania)
                ' Worked days must lie between 0 and the required days. If txtMiałPrzepracowaćRok
                ' is not a number, the limit is 0, so only 0 passes.
                If intPrzepracował < 0 Or intPrzepracował > intIlośćDniDoPrzepracowania Then
                    MsgBox("Ilość dni musi być liczbą nie mniejszą od 0 a nie większą od " & txtMiałPrzepracowaćRok.Text.ToString)
                    txtPrzepracował.Text = ""
                Else

                End If
            End If
            ' The enabled state follows the text captured on entry. The amount boxes are therefore
            ' enabled for any non-empty entry, even one just rejected and cleared.
            If txtPrzepracował1 = "" Then
                txtWynagrodzeniePrzyjmowane1.Enabled = False
                txtWynagrodzenieUzupełniane1.Enabled = False
                txtZasiłekPrzyjmowane1.Enabled = False
                txtZasiłekUzupełniane1.Enabled = False
            Else
                txtWynagrodzeniePrzyjmowane1.Enabled = True
                txtWynagrodzenieUzupełniane1.Enabled = True
                txtZasiłekPrzyjmowane1.Enabled = True
                txtZasiłekUzupełniane1.Enabled = True
            End If

        End If
        ' The Przyjmowane parts do not depend on worked days but are recomputed anyway. Both calls
        ' end in Sumowanie, so the labels stay current.
        WyliczeniePrzyjmowanych()
        WyliczenieUzupełnianych()
    End Sub

    'Funkcja sprawdza wartość wpisaną do formularza, przeznaczoną do przepałtywu danych do pól:
    'Przyjmowane - wynagrodzenie, zasiłek
    Private Sub txtWynagrodzenieZasiłekPrzyjmowane_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWynagrodzeniePrzyjmowane1.TextChanged, txtZasiłekPrzyjmowane1.TextChanged
        ' One handler serves both Przyjmowane boxes and re-validates both each time, so a change
        ' in either rechecks the other as well.
        Dim strWynagrodzeniePrzyjmowane As String = txtWynagrodzeniePrzyjmowane1.Text

        If strWynagrodzeniePrzyjmowane = "" Then
            dblWynagrodzeniePrzyjmowane = 0
        Else
            ' Non-numeric text is cleared, which raises this handler again with an empty box and
            ' zeroes the field. The message is shown after the reset.
            If Not IsNumeric(txtWynagrodzeniePrzyjmowane1.Text) Then
                dblWynagrodzeniePrzyjmowane = 0
                txtWynagrodzeniePrzyjmowane1.Text = ""
                MsgBox("Wartość musi być liczbą większą od zera a nie większą od 300.000")
            Else
                Double.TryParse(txtWynagrodzeniePrzyjmowane1.Text, dblWynagrodzeniePrzyjmowane)
                ' Accepted range is 0 to 300000 inclusive. A value outside it is cleared in the
                ' same way.
                If dblWynagrodzeniePrzyjmowane < 0 Or dblWynagrodzeniePrzyjmowane > 300000 Then
                    MsgBox("Wartość musi być liczbą nie mniejszą od zera a nie większą od 300.000")
                    dblWynagrodzeniePrzyjmowane = 0
                    txtWynagrodzeniePrzyjmowane1.Text = ""
                End If
            End If
        End If
        Dim strZasiłekPrzyjmowane As String = txtZasiłekPrzyjmowane1.Text
        If strZasiłekPrzyjmowane = "" Then
            dblZasiłekPrzyjmowane = 0

        Else
            If Not IsNumeric(txtZasiłekPrzyjmowane1.Text) Then
                dblZasiłekPrzyjmowane = 0
                txtZasiłekPrzyjmowane1.Text = ""
                MsgBox("Wartość musi -być liczbą większą od zera a nie większą od 300.000")
            Else
                Double.TryParse(txtZasiłekPrzyjmowane1.Text, dblZasiłekPrzyjmowane)
                If dblZasiłekPrzyjmowane < 0 Or dblZasiłekPrzyjmowane > 300000 Then
                    MsgBox("Wartość musi być liczbą nie mniejszą od zera a nie większą od 300.000")
                    dblZasiłekPrzyjmowane = 0
                    txtZasiłekPrzyjmowane1.Text = ""
                End If
            End If
        End If
        ' Only the Przyjmowane side is recomputed here. WyliczeniePrzyjmowanych parses the texts
        ' afresh, so a box cleared above contributes 0.
        WyliczeniePrzyjmowanych()

    End Sub

    ''' <summary>
    ''' Mirror of the Przyjmowane handler for the two Uzupełniane boxes, with the same 0–300000
    ''' range and clearing behaviour.
    ''' </summary>
    Private Sub txtWynagrodzenieZasiłekUzupełniane_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWynagrodzenieUzupełniane1.TextChanged, txtZasiłekUzupełniane1.TextChanged
        Dim strWynagrodzenieUzupełniane As String = txtWynagrodzenieUzupełniane1.Text

        If strWynagrodzenieUzupełniane = "" Then
            dblWynagrodzenieUzupełniane = 0
        Else
            If Not IsNumeric(txtWynagrodzenieUzupełniane1.Text) Then
                dblWynagrodzenieUzupełniane = 0
                txtWynagrodzenieUzupełniane1.Text = ""
                MsgBox("Wartość musi być liczbą większą od zera a nie większą od 300.000")
            Else
                Double.TryParse(txtWynagrodzenieUzupełniane1.Text, dblWynagrodzenieUzupełniane)
                If dblWynagrodzenieUzupełniane < 0 Or dblWynagrodzenieUzupełniane > 300000 Then
                    MsgBox("Wartość musi być liczbą nie mniejszą od zera a nie większą od 300.000")
                    dblWynagrodzenieUzupełniane = 0
                    txtWynagrodzenieUzupełniane1.Text = ""
                End If
            End If
        End If
        Dim strZasiłekUzupełniane As String = txtZasiłekUzupełniane1.Text
        If strZasiłekUzupełniane = "" Then
            dblZasiłekUzupełniane = 0
        Else
            If Not IsNumeric(txtZasiłekUzupełniane1.Text) Then
                dblZasiłekUzupełniane = 0
                txtZasiłekUzupełniane1.Text = ""
                MsgBox("Wartość musi być liczbą większą od zera a nie większą od 300.000")
            Else
                Double.TryParse(txtZasiłekUzupełniane1.Text, dblZasiłekUzupełniane)
                If dblZasiłekUzupełniane < 0 Or dblZasiłekUzupełniane > 300000 Then
                    MsgBox("Wartość musi być liczbą nie mniejszą od zera a nie większą od 300.000")
                    dblZasiłekUzupełniane = 0
                    txtZasiłekUzupełniane1.Text = ""
                End If
            End If
        End If
        ' WyliczenieUzupełnianych decides between a plain reduction and scaling by worked days,
        ' depending on rdbSkładnikiStałe.
        WyliczenieUzupełnianych()
    End Sub

    ''' <summary>
    ''' Each amount is reduced by the percentage in this form's nmrProcent1 spinner: x - x/100*p.
    ''' With 1000 and 13.71 this gives 1000 - 137.10 = 862.90, kept to two decimals.
    ''' </summary>
    Function WyliczeniePrzyjmowanych()
        Dim dblProcent1 As Double   'Wartość procentową pobrana  z formularza głównego
        ' The Decimal spinner value passes through text on its way into the Double.
        Double.TryParse(nmrProcent1.Value, dblProcent1)

        Double.TryParse(txtWynagrodzeniePrzyjmowane1.Text, dblWynagrodzeniePrzyjmowane)
        'Odejmowanie 13.71%
        Double.TryParse(dblWynagrodzeniePrzyjmowane - (dblWynagrodzeniePrzyjmowane / 100 * dblProcent1), dblWynagrodzeniePrzyjmowane)
        Double.TryParse(Format(dblWynagrodzeniePrzyjmowane, "0.00"), dblWynagrodzeniePrzyjmowane)


        Double.TryParse(txtZasiłekPrzyjmowane1.Text, dblZasiłekPrzyjmowane)
        'Odejmowanie 13.71%
        Double.TryParse(dblZasiłekPrzyjmowane - (dblZasiłekPrzyjmowane / 100 * dblProcent1), dblZasiłekPrzyjmowane)
        Double.TryParse(Format(dblZasiłekPrzyjmowane, "0.00"), dblZasiłekPrzyjmowane)
        ' Sumowanie must come last so the labels read by PrzepiszDane reflect the new figures.
        Sumowanie()


    End Function

    ''' <summary>
    ''' With fixed components this matches WyliczeniePrzyjmowanych. Otherwise each reduced amount is
    ''' scaled from the days actually worked to the required days.
    ''' </summary>
    Function WyliczenieUzupełnianych()
        Dim dblProcent1 As Double   'Wartość procentową pobrana  z formularza głównego
        Dim intIlośćDniDoPrzepracowania As Integer
        Double.TryParse(nmrProcent1.Value, dblProcent1)
        ' The radio choice is read on every call, so switching modes and recomputing always gives
        ' figures for the current mode.
        If rdbSkładnikiStałe.Checked = True Then
            Double.TryParse(txtWynagrodzenieUzupełniane1.Text, dblWynagrodzenieUzupełniane)
            'Odejmowanie 13.71%
            Double.TryParse(dblWynagrodzenieUzupełniane - (dblWynagrodzenieUzupełniane / 100 * dblProcent1), dblWynagrodzenieUzupełniane)

            Double.TryParse(Format(dblWynagrodzenieUzupełniane, "0.00"), dblWynagrodzenieUzupełniane)

            Double.TryParse(txtZasiłekUzupełniane1.Text, dblZasiłekUzupełniane)
            'Odejmowanie 13.71%
            Double.TryParse(dblZasiłekUzupełniane - (dblZasiłekUzupełniane / 100 * dblProcent1), dblZasiłekUzupełniane)

            Double.TryParse(Format(dblZasiłekUzupełniane, "0.00"), dblZasiłekUzupełniane)

        Else
            'Przepisywanie ilości przepracowanego czasu do zmiennych intPrzepracował i intDni..
            'Pierwszym krokiem jest sprawdzenie czy w ogóle nie wpisano jakichś danych w pole z ilością przepracowanego czasu
            'Jezeli tak jest, to wpisujemy 0
            If txtPrzepracował.Text = "" Then
                intPrzepracował = 0
            Else
                ' Non-numeric or out-of-range text parses to 0, which takes the zero branch below
                ' instead of dividing.
                Integer.TryParse(txtPrzepracował.Text, intPrzepracował)
            End If

            'Dla składnika uzupełnianego - wynagrodzenie
            If intPrzepracował = 0 Then
                dblWynagrodzenieUzupełniane = 0
            Else
                Integer.TryParse(txtMiałPrzepracowaćRok.Text, intIlośćDniDoPrzepracowania)
                Double.TryParse(txtWynagrodzenieUzupełniane1.Text, dblWynagrodzenieUzupełniane)
                ' ODejmowanie 13.71%
                Double.TryParse(dblWynagrodzenieUzupełniane - (dblWynagrodzenieUzupełniane / 100 * dblProcent1), dblWynagrodzenieUzupełniane)
                ' Scaling example: 1000 less 13.71% is 862.90. Divided by 200 worked days and
                ' multiplied by 250 required days, that is 1078.625, stored rounded to two
                ' decimals.
                Double.TryParse(dblWynagrodzenieUzupełniane / intPrzepracował * intIlośćDniDoPrzepracowania, dblWynagrodzenieUzupełniane)
                Double.TryParse(Format(dblWynagrodzenieUzupełniane, "0.00"), dblWynagrodzenieUzupełniane)
            End If

            'Dla składnika uzupełnianego - zasiłek
            If intPrzepracował = 0 Then
                dblZasiłekUzupełniane = 0
            Else
                Integer.TryParse(txtMiałPrzepracowaćRok.Text, intIlośćDniDoPrzepracowania)
                Double.TryParse(txtZasiłekUzupełniane1.Text, dblZasiłekUzupełniane)
                ' ODejmowanie 13.71%
                Double.TryParse(dblZasiłekUzupełniane - (dblZasiłekUzupełniane / 100 * dblProcent1), dblZasiłekUzupełniane)
                Double.TryParse(dblZasiłekUzupełniane / intPrzepracował * intIlośćDniDoPrzepracowania, dblZasiłekUzupełniane)
                Double.TryParse(Format(dblZasiłekUzupełniane, "0.00"), dblZasiłekUzupełniane)
            End If

        End If
        Sumowanie()
    End Function

    Function Sumowanie()
        ' The totals are also routed through text. The labels written here are the only values
        ' PrzepiszDane reads back.
        Double.TryParse(dblWynagrodzeniePrzyjmowane + dblWynagrodzenieUzupełniane, dblSumaWynagrodzeniaRocznego)
        Double.TryParse(dblZasiłekPrzyjmowane + dblZasiłekUzupełniane, dblSumaZasiłkuRocznego)

        lblPodstawaWynagrodzenieRoczne.Text = dblSumaWynagrodzeniaRocznego.ToString("n2")
        lblPodstawaZasiłekRoczne.Text = dblSumaZasiłkuRocznego.ToString("n2")

    End Function

    ''' <summary>
    ''' Clicking an amount box empties it. The resulting TextChanged zeroes that amount and
    ''' recomputes the totals.
    ''' </summary>
    Private Sub txtWynagrodzeniePrzyjmowane1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWynagrodzeniePrzyjmowane1.Click
        txtWynagrodzeniePrzyjmowane1.Text = ""
    End Sub

    Private Sub txtWynagrodzenieUzupełniane1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWynagrodzenieUzupełniane1.Click
        txtWynagrodzenieUzupełniane1.Text = ""
    End Sub

    Private Sub txtZasiłekPrzyjmowane1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZasiłekPrzyjmowane1.Click
        txtZasiłekPrzyjmowane1.Text = ""
    End Sub

    Private Sub txtZasiłekUzupełniane1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZasiłekUzupełniane1.Click
        txtZasiłekUzupełniane1.Text = ""
    End Sub

    ''' <summary>
    ''' Checking either radio button unchecks the other, so this handler and
    ''' rdbSkładnikiZmienne_CheckedChanged both run on one switch. Each recomputes the totals.
    ''' </summary>
    Private Sub rdbSkładnikiStałe_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdbSkładnikiStałe.CheckedChanged
        Dim txtPrzepracował1 As String
        If rdbSkładnikiStałe.Checked = True Then
            ' In fixed mode worked days play no part, so their box is locked and every amount box
            ' is open.
            txtPrzepracował.Enabled = False
            txtWynagrodzeniePrzyjmowane1.Enabled = True
            txtWynagrodzenieUzupełniane1.Enabled = True
            txtZasiłekPrzyjmowane1.Enabled = True
            txtZasiłekUzupełniane1.Enabled = True
        Else
            ' In variable mode the amount boxes open only once worked days have been entered.
            txtPrzepracował.Enabled = True
            txtPrzepracował1 = txtPrzepracował.Text
            If txtPrzepracował1 = "" Then
                txtWynagrodzeniePrzyjmowane1.Enabled = False
                txtWynagrodzenieUzupełniane1.Enabled = False
                txtZasiłekPrzyjmowane1.Enabled = False
                txtZasiłekUzupełniane1.Enabled = False
            Else
                txtWynagrodzeniePrzyjmowane1.Enabled = True
                txtWynagrodzenieUzupełniane1.Enabled = True
                txtZasiłekPrzyjmowane1.Enabled = True
                txtZasiłekUzupełniane1.Enabled = True

            End If
        End If

        WyliczeniePrzyjmowanych()
        WyliczenieUzupełnianych()

    End Sub

    Private Sub rdbSkładnikiZmienne_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdbSkładnikiZmienne.CheckedChanged
        Dim txtPrzepracował1 As String

        If rdbSkładnikiZmienne.Checked = True Then
            ' Variable mode also unlocks the button for changing required days, then moves focus
            ' to the worked-days box so it is filled first.
            txtPrzepracował.Enabled = True
            btnZmieńDniPracy.Enabled = True
            txtPrzepracował1 = txtPrzepracował.Text
            If txtPrzepracował1 = "" Then
                txtWynagrodzeniePrzyjmowane1.Enabled = False
                txtWynagrodzenieUzupełniane1.Enabled = False
                txtZasiłekPrzyjmowane1.Enabled = False
                txtZasiłekUzupełniane1.Enabled = False
            Else
                txtWynagrodzeniePrzyjmowane1.Enabled = True
                txtWynagrodzenieUzupełniane1.Enabled = True
                txtZasiłekPrzyjmowane1.Enabled = True
                txtZasiłekUzupełniane1.Enabled = True

            End If
            txtPrzepracował.Focus()

        Else
            txtPrzepracował.Enabled = False
            btnZmieńDniPracy.Enabled = False
            txtWynagrodzeniePrzyjmowane1.Enabled = True
            txtWynagrodzenieUzupełniane1.Enabled = True
            txtZasiłekPrzyjmowane1.Enabled = True
            txtZasiłekUzupełniane1.Enabled = True

        End If


        WyliczeniePrzyjmowanych()
        WyliczenieUzupełnianych()

    End Sub

    'Przycisk przepisywania wartości kwot uzupełnianych z wynagrodzenie na zasiłek
    Private Sub btnPrzepisz_Click(sender As System.Object, e As System.EventArgs) Handles btnPrzepisz.Click
        ' Setting the target text raises its TextChanged, which validates the copy and recomputes
        ' the totals.
        txtZasiłekUzupełniane1.Text = txtWynagrodzenieUzupełniane1.Text
    End Sub

    Private Sub btnPrzepisz2_Click(sender As Object, e As System.EventArgs) Handles btnPrzepisz2.Click
        txtZasiłekPrzyjmowane1.Text = txtWynagrodzeniePrzyjmowane1.Text
    End Sub

    ''' <summary>
    ''' Any change to the percentage reapplies it to all four amounts.
    ''' </summary>
    Private Sub nmrProcent1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nmrProcent1.ValueChanged
        WyliczeniePrzyjmowanych()
        WyliczenieUzupełnianych()

    End Sub
#Region "Czyszczenie_danych"

    'Wychodząc z formularza czyszcze poszczególne pola oraz wartości procentowe, z wyjątkiem początkowej daty
    Private Sub btnWyzerujDane_Click(sender As System.Object, e As System.EventArgs) Handles btnWyzerujDane.Click
        ' Resets the inputs on this form. Only the two main-form month labels are touched there;
        ' the hire date and the required days stay as they are.
        Zerowanie()

    End Sub

    'Funkcja zerująca dane
    Function Zerowanie()
        ' Each assignment raises the matching TextChanged handler, so the fields and totals are
        ' revalidated and recomputed as the boxes change.
        txtWynagrodzenieUzupełniane1.Text = "0,00"
        txtWynagrodzeniePrzyjmowane1.Text = "0,00"
        txtZasiłekUzupełniane1.Text = "0,00"
        txtZasiłekPrzyjmowane1.Text = "0,00"
        ' A Decimal literal reads the same under any regional setting. 13.71 is also the designer
        ' default and the Maximum, so the spinner can only lower the percentage.
        nmrProcent1.Value = 13.71D
        ' Clearing worked days zeroes intPrzepracował through its handler, so the Uzupełniane
        ' amounts become 0 in variable mode.
        txtPrzepracował.Text = ""
        ' Resetting these labels here keeps the main form from showing month counts for data that
        ' no longer exists.
        frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniejRoczneWynagrodzenia.Text = "0"
        frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniejRoczneZasiłek.Text = "0"
    End Function
#End Region

    Private Sub btnObjaśnienia_Click(sender As System.Object, e As System.EventArgs) Handles btnObjaśnienia.Click
        frmObjaśnieniaRoczne.Show()

    End Sub

    'Zmiana ilości dni do przepracowania z 252 na wartość wpisaną przez użytkownika
    Private Sub btnZmieńDniPracy_Click(sender As System.Object, e As System.EventArgs) Handles btnZmieńDniPracy.Click
        Dim DniDoPrzepracowania As Integer
        Dim intDniDoPrzepracowania As Integer
        Dim Wynik As Object
        ' InputBox returns an empty string when cancelled or left blank. That case does nothing.
        Wynik = InputBox("Wprowadż nową ilość dni do przepracowania:", "Ilość dni do przepracowania")
        If Wynik = "" Then
        ElseIf Not IsNumeric(Wynik) Then
            MsgBox("Błędne dane! Ilość dni musi być liczbą!")
        Else
            ' The Decimal value is stored in an Integer, so a fractional entry becomes whole days.
            intDniDoPrzepracowania = Convert.ToDecimal(Wynik)

            ' The limit comes from the same per-year table as in Decyzja. For a previous year
            ' outside 2011–2019 it stays 0, so only 0 is accepted.
            Select Case intRokRozliczeniowyCyfrowo - 1
                Case 2011
                    DniDoPrzepracowania = 252
                Case 2012
                    DniDoPrzepracowania = 252
                Case 2013
                    DniDoPrzepracowania = 251
                Case 2014
                    DniDoPrzepracowania = 250
                Case 2015
                    DniDoPrzepracowania = 252
                Case 2016
                    DniDoPrzepracowania = 252
                Case 2017
                    DniDoPrzepracowania = 250
                Case 2018
                    DniDoPrzepracowania = 251
                Case 2019
                    DniDoPrzepracowania = 251
            End Select
            If intDniDoPrzepracowania > DniDoPrzepracowania Then
                MsgBox("Ilość dni do przepracowania nie może być większa niż obowiązująca w " & intRokRozliczeniowyCyfrowo - 1 & " roku, tj. " & DniDoPrzepracowania & " dni!")
            Else
                ' Writing the box raises txtMiałPrzepracowaćRok_TextChanged and recomputes with
                ' the new required days.
                txtMiałPrzepracowaćRok.Text = intDniDoPrzepracowania.ToString("n0")
                MsgBox("Ilośc dni do przepracowania została zmieniona.")
                ' Worked days are cleared because the scaling in WyliczenieUzupełnianych depends
                ' on both numbers, and an old entry might now exceed the new limit.
                txtPrzepracował.Text = ""
                txtPrzepracował.Focus()
            End If
        End If
    End Sub

    'Wyłapujemy wpisywane w pole znaki numeryczne, wyłączając znak spacji.
    Private Sub txtPrzepracował_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrzepracował.KeyPress
        ' Only digits and Backspace reach the box; every other key is marked handled. Pasted text
        ' bypasses KeyPress, so txtPrzepracował_TextChanged still validates the result.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(Keys.Back) Then
            MyBase.OnKeyPress(e)
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The required days feed the scaling in WyliczenieUzupełnianych, so every change to the box
    ''' recomputes the totals.
    ''' </summary>
    Private Sub txtMiałPrzepracowaćRok_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćRok.TextChanged
        WyliczeniePrzyjmowanych()
        WyliczenieUzupełnianych()
    End Sub

    'Funkcja sprawsza czy pracownik otrzymał chorobowe. Sprawdza ilość miesięcy od stycznia w ramach pakietu roczneo danych.
    'Jeżeli od stycznia do grudnia pracownik był chory, a su żadnego miesiąca nie było składnika płacowego, to wtedy jest wywoływana funkcja
    'ZeroweMiesiące. Warunkiem jej wystąpienia jest, aby w Kalkulatorze Wynagrodzeń Chorobowych w ramach określonego miesiąca był jakikolwiek składnik 
    'podstawy wynagrodzenia lub zasiłku chorobowego.
    Private Sub lblMiesięcy_TextChanged(sender As Object, e As EventArgs) Handles lblMiesięcy.TextChanged
        ZeroweMiesiące()
    End Sub
    Function ZeroweMiesiące()
        ' With no counted months, all four amount boxes are emptied, which zeroes them through
        ' their handlers, and then locked.
        If lblMiesięcy.Text = "" Or lblMiesięcy.Text = "0" Then
            txtWynagrodzeniePrzyjmowane1.Text = ""
            txtWynagrodzenieUzupełniane1.Text = ""
            txtZasiłekPrzyjmowane1.Text = ""
            txtZasiłekUzupełniane1.Text = ""
            txtWynagrodzeniePrzyjmowane1.Enabled = False
            txtWynagrodzenieUzupełniane1.Enabled = False
            txtZasiłekPrzyjmowane1.Enabled = False
            txtZasiłekUzupełniane1.Enabled = False
        Else
            ' Each day label on the main form is compared as a number, so it must hold numeric
            ' text. This branch only enables boxes and never disables them.
            If frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego100.Text > 0 Or frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego80.Text > 0 Then
                txtWynagrodzeniePrzyjmowane1.Enabled = True
                txtWynagrodzenieUzupełniane1.Enabled = True
            End If
            ' The zasiłek boxes open when any of the four zasiłek day counts on the main form is
            ' positive, independent of the wynagrodzenie boxes.
            If frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego100.Text > 0 Or frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego80.Text > 0 Or frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego70.Text > 0 Or frmKalkulatorWynagrodzeń.lblDniZasiłkuOpiekuńczego.Text > 0 Then
                txtZasiłekPrzyjmowane1.Enabled = True
                txtZasiłekUzupełniane1.Enabled = True
            End If
        End If
    End Function
End Class
