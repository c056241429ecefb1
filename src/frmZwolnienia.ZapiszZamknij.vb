' Handles the save-and-close button of the sick-leave form, frmZwolnienia, and pushes the result
' into the main salary calculator and its component forms. The handler first checks whether the
' settlement period shown on the main form still matches the first date picker, and clears
' dependent data if it does not. It then sums up to five leave rows into six day counters held in
' fields, writes them and the period to the other forms, and sets the button caption to mark the
' data as saved. After that it runs the recalculation routines of the monthly, quarterly and
' annual component forms and enables or disables their inputs based on the counters. The button
' caption on the main form is the shared state that decides which path runs on the next save.
Partial Public Class frmZwolnienia
    Inherits System.Windows.Forms.Form

    Private Sub btnZapiszZamknij_Click(sender As Object, e As EventArgs) Handles btnZapiszZamknij.Click

        Dim intRokWybranyKalendarz As Integer

        If frmKalkulatorWynagrodzeń.btnZwolnienia.Text = "Edytuj dane zwolnień lekarskich" Then

            Dim strOkresRozliczeniowyZZamknięciaFrmKalkulatorWynagrodzeń As String

            strOkresRozliczeniowyZZamknięciaFrmKalkulatorWynagrodzeń = frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyMiesiąc.Text

            Dim intMiesiąc As Integer

            ' Turns the Polish month name shown on the main form back into 1–12. Any other text
            ' leaves intMiesiąc at 0, which can never equal a calendar month, so the data is
            ' always reset in that case.
            Select Case strOkresRozliczeniowyZZamknięciaFrmKalkulatorWynagrodzeń

                Case "styczeń"

                    intMiesiąc = 1

                Case "luty"

                    intMiesiąc = 2

                Case "marzec"

                    intMiesiąc = 3

                Case "kwiecień"

                    intMiesiąc = 4

                Case "maj"

                    intMiesiąc = 5

                Case "czerwiec"

                    intMiesiąc = 6

                Case "lipiec"

                    intMiesiąc = 7

                Case "sierpień"

                    intMiesiąc = 8

                Case "wrzesień"

                    intMiesiąc = 9

                Case "październik"

                    intMiesiąc = 10

                Case "listopad"

                    intMiesiąc = 11

                Case "grudzień"

                    intMiesiąc = 12

            End Select

            Dim intRokZFrmKalkulatorWynagrodzeń As Integer

            ' If the year label does not parse, TryParse leaves 0, which never matches a real
            ' year, so the period is treated as changed.
            Integer.TryParse(frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyRok.Text, intRokZFrmKalkulatorWynagrodzeń)

            Dim intMiesiącWybranyKalendarz As Integer
            Dim intRokZKalendarzaZUstawieniami As Integer

            ' Month and Year already return Integer. The CStr/TryParse round trip gives the same
            ' number back, for example 4 for any April date.
            Integer.TryParse(CStr(Month(dtpOd1.Value)), intMiesiącWybranyKalendarz)
            Integer.TryParse(CStr(Year(dtpOd1.Value)), intRokZKalendarzaZUstawieniami)

            ' Example: the labels show "marzec" and "2016", and dtpOd1 is 12 April 2016. Then 3 ≠
            ' 4, so the message is shown and ZerowanieDanych clears the previously entered
            ' components before the new counts are built.
            If intMiesiąc = intMiesiącWybranyKalendarz And intRokZFrmKalkulatorWynagrodzeń = intRokZKalendarzaZUstawieniami Then
                'Kontynuuję program'

            Else

                MsgBox("Okres rozliczeniowy został zmieniony!" & vbNewLine & vbNewLine & "Program automatycznie poprawił i wyzerował wprowadzone wcześniej dane składników miesięcznych, kwartalnych i rocznych!" & vbNewLine & vbNewLine & "Konieczne jest ponowne wprowadzenie danych!")
                ZerowanieDanych()

            End If

        End If

        ' The six counters are fields shared with the rest of the class. They are cleared on every
        ' click so each save rebuilds them from the rows alone. If validation fails below, they
        ' stay at zero.
        intIlośćDniWynagrodzChorob80 = 0
        intIlośćDniWynagrodzChorob100 = 0
        intIlośćDniZasiłkuChorob70 = 0
        intIlośćDniZasiłkuChorob80 = 0
        intIlośćDniZasiłkuChorob100 = 0
        intIlośćDniZasiłkuOpiekuńczego = 0

        ' Only the first row's type is checked here. If row 1 has no leave type selected, the
        ' handler takes the Else path, which treats the form as having no leave, even if later
        ' rows are filled in.
        If rdbWynagrodzenie1.Checked = True Or rdbZasiłek1.Checked = True Or rdbOpiekuńczy1.Checked = True Then

            ' Every warning label must be empty before anything is written. Any non-empty warning
            ' shows the message and exits, which leaves the form open and skips all recalculation
            ' below.
            If lblKomunikat1.Text = "" And lblKomunikat2.Text = "" And lblKomunikat3.Text = "" And lblKomunikat4.Text = "" And lblKomunikat5.Text = "" And lblKomunikatProcent1.Text = "" And lblKomunikatProcent2.Text = "" And lblKomunikatProcent3.Text = "" And lblKomunikatProcent4.Text = "" And lblKomunikatProcent5.Text = "" Then

                If rdbWynagrodzenie1.Checked = True Then

                    ' SelectedIndex is -1 when nothing is chosen, so Case 0 adds nothing. For sick
                    ' pay, index 0 maps to the 80% counter and index 1 to the 100% counter.
                    Select Case cmbProcent1.SelectedIndex + 1

                        Case 0

                        Case 1

                            ' Row 1 assigns instead of adding. Because the counters were just
                            ' zeroed, this gives the same result as += would.
                            intIlośćDniWynagrodzChorob80 = intIlośćDni1

                        Case 2

                            intIlośćDniWynagrodzChorob100 = intIlośćDni1

                    End Select

                End If

                If rdbZasiłek1.Checked = True Then

                    ' For the allowance, the same combo has three meaningful indexes: 0 → 70%, 1 →
                    ' 80% and 2 → 100%. The counter therefore depends on both the radio button and
                    ' the combo of the same row.
                    Select Case cmbProcent1.SelectedIndex + 1

                        Case 0

                        Case 1

                            intIlośćDniZasiłkuChorob70 = intIlośćDni1

                        Case 2

                            intIlośćDniZasiłkuChorob80 = intIlośćDni1

                        Case 3

                            intIlośćDniZasiłkuChorob100 = intIlośćDni1

                    End Select

                End If

                If rdbOpiekuńczy1.Checked = True Then

                    intIlośćDniZasiłkuOpiekuńczego = intIlośćDni1

                End If

                ' Rows 2–5 follow the row 1 pattern but add to the counters, so days of the same
                ' kind and rate from several rows pile up. Example: row 1 sick pay at index 1 with
                ' 5 days, and row 2 allowance at index 0 with 10 days, give WynagrodzChorob100 = 5
                ' and ZasiłkuChorob70 = 10.
                If rdbWynagrodzenie2.Checked = True Then

                    Select Case cmbProcent2.SelectedIndex + 1

                        Case 0

                        Case 1

                            intIlośćDniWynagrodzChorob80 += intIlośćDni2

                        Case 2

                            intIlośćDniWynagrodzChorob100 += intIlośćDni2

                    End Select

                End If

                If rdbZasiłek2.Checked = True Then

                    Select Case cmbProcent2.SelectedIndex + 1

                        Case 0

                        Case 1

                            intIlośćDniZasiłkuChorob70 += intIlośćDni2

                        Case 2

                            intIlośćDniZasiłkuChorob80 += intIlośćDni2

                        Case 3

                            intIlośćDniZasiłkuChorob100 += intIlośćDni2

                    End Select

                End If

                If rdbOpiekuńczy2.Checked = True Then

                    intIlośćDniZasiłkuOpiekuńczego += intIlośćDni2

                End If

                If rdbWynagrodzenie3.Checked = True Then

                    Select Case cmbProcent3.SelectedIndex + 1

                        Case 0

                        Case 1

                            intIlośćDniWynagrodzChorob80 += intIlośćDni3

                        Case 2

                            intIlośćDniWynagrodzChorob100 += intIlośćDni3

                    End Select

                End If

                If rdbZasiłek3.Checked = True Then

                    Select Case cmbProcent3.SelectedIndex + 1

                        Case 0

                        Case 1

                            intIlośćDniZasiłkuChorob70 += intIlośćDni3

                        Case 2

                            intIlośćDniZasiłkuChorob80 += intIlośćDni3

                        Case 3

                            intIlośćDniZasiłkuChorob100 += intIlośćDni3

                    End Select

                End If

                If rdbOpiekuńczy3.Checked = True Then

                    intIlośćDniZasiłkuOpiekuńczego += intIlośćDni3

                End If

                If rdbWynagrodzenie4.Checked = True Then

                    Select Case cmbProcent4.SelectedIndex + 1

                        Case 0

                        Case 1

                            intIlośćDniWynagrodzChorob80 += intIlośćDni4

                        Case 2

                            intIlośćDniWynagrodzChorob100 += intIlośćDni4

                    End Select

                End If

                If rdbZasiłek4.Checked = True Then

                    Select Case cmbProcent4.SelectedIndex + 1

                        Case 0

                        Case 1

                            intIlośćDniZasiłkuChorob70 += intIlośćDni4

                        Case 2

                            intIlośćDniZasiłkuChorob80 += intIlośćDni4

                        Case 3

                            intIlośćDniZasiłkuChorob100 += intIlośćDni4

                    End Select

                End If

                If rdbOpiekuńczy4.Checked = True Then

                    intIlośćDniZasiłkuOpiekuńczego += intIlośćDni4

                End If

                If rdbWynagrodzenie5.Checked = True Then

                    Select Case cmbProcent5.SelectedIndex + 1

                        Case 0

                        Case 1

                            intIlośćDniWynagrodzChorob80 += intIlośćDni5

                        Case 2

                            intIlośćDniWynagrodzChorob100 += intIlośćDni5

                    End Select

                End If

                If rdbZasiłek5.Checked = True Then

                    Select Case cmbProcent5.SelectedIndex + 1

                        Case 0

                        Case 1

                            intIlośćDniZasiłkuChorob70 += intIlośćDni5

                        Case 2

                            intIlośćDniZasiłkuChorob80 += intIlośćDni5

                        Case 3

                            intIlośćDniZasiłkuChorob100 += intIlośćDni5

                    End Select

                End If

                If rdbOpiekuńczy5.Checked = True Then

                    intIlośćDniZasiłkuOpiekuńczego += intIlośćDni5

                End If

                ' The counters are copied as text into the main calculator's labels, one label per
                ' kind and rate.
                frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego80.Text = CStr(intIlośćDniWynagrodzChorob80)

                frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego100.Text = CStr(intIlośćDniWynagrodzChorob100)

                frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego70.Text = CStr(intIlośćDniZasiłkuChorob70)

                frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego80.Text = CStr(intIlośćDniZasiłkuChorob80)

                frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego100.Text = CStr(intIlośćDniZasiłkuChorob100)

                frmKalkulatorWynagrodzeń.lblDniZasiłkuOpiekuńczego.Text = CStr(intIlośćDniZasiłkuOpiekuńczego)

                ' The total includes all six counters, so the example above shows 15 days of
                ' illness.
                frmKalkulatorWynagrodzeń.lblIlośćDniChoroby.Text = CStr(intIlośćDniWynagrodzChorob80 + intIlośćDniWynagrodzChorob100 + intIlośćDniZasiłkuChorob70 + intIlośćDniZasiłkuChorob80 + intIlośćDniZasiłkuChorob100 + intIlośćDniZasiłkuOpiekuńczego)

                frmKalkulatorWynagrodzeń.btnZwolnienia.Text = "Edytuj dane zwolnień lekarskich"

                Dim strMiesiąc As String

                Integer.TryParse(CStr(Month(dtpOd1.Value)), intRokWybranyKalendarz)

                strMiesiąc = ""

                ' Subtracting 1 shifts months 1–12 to cases 0–11. For example, April gives 3,
                ' which maps to "kwiecień". Any value outside 0–11 leaves strMiesiąc empty.
                Select Case intRokWybranyKalendarz - 1

                    Case 0

                        strMiesiąc = ("styczeń")

                    Case 1

                        strMiesiąc = ("luty")

                    Case 2

                        strMiesiąc = ("marzec")

                    Case 3

                        strMiesiąc = ("kwiecień")

                    Case 4

                        strMiesiąc = ("maj")

                    Case 5

                        strMiesiąc = ("czerwiec")

                    Case 6

                        strMiesiąc = ("lipiec")

                    Case 7

                        strMiesiąc = ("sierpień")

                    Case 8

                        strMiesiąc = ("wrzesień")

                    Case 9

                        strMiesiąc = ("październik")

                    Case 10

                        strMiesiąc = ("listopad")

                    Case 11

                        strMiesiąc = ("grudzień")

                End Select

                ' Ogranicznie is called before the period labels are rewritten, so at that moment
                ' it still sees the previous month and year text.
                frmKalkulatorWynagrodzeń.Ogranicznie()

                frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyMiesiąc.Text = strMiesiąc
                frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyRok.Text = intRok.ToString()

                frmKalkulatorWynagrodzeń.lblMiesiącRozliczeniowyKwartalny.Text = strMiesiąc
                frmKalkulatorWynagrodzeń.lblRokRozliczeniowyKwartalny.Text = intRok.ToString()

                frmKalkulatorWynagrodzeń.lblMiesiącRozliczeniowyRoczny.Text = strMiesiąc
                frmKalkulatorWynagrodzeń.lblRokRozliczeniowyRoczny.Text = intRok.ToString()

                ' The first-month form gets the new period only when its dblPodstawa is positive.
                ' Otherwise its labels are left unchanged.
                If frmPierwszyMiesiąc.dblPodstawa > 0 Then

                    frmPierwszyMiesiąc.lblMiesiąc.Text = strMiesiąc
                    frmPierwszyMiesiąc.lblRok.Text = intRok.ToString()

                End If

                ' Hide keeps the form instance and its field values, so reopening it shows the
                ' rows as they were entered.
                Me.Hide()

            Else

                MsgBox("W formularzu wykryto błędy!" & vbNewLine & vbNewLine & "Popraw pola oznaczone czerwonymi ostrzeżeniami a następnie ponownie naciśnij przycisk 'Zapisz i zamknij'." & vbNewLine & "Możesz również anulować wprowadzone dane zwolnień lekarskich przyciskiem 'Wyzeruj dane' a następnie opuścić formularz klikając 'Zapisz i zamknij'.")
                Exit Sub

            End If

        Else

            frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego80.Text = CStr(intIlośćDniWynagrodzChorob80)

            frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego100.Text = CStr(intIlośćDniWynagrodzChorob100)

            frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego70.Text = CStr(intIlośćDniZasiłkuChorob70)

            frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego80.Text = CStr(intIlośćDniZasiłkuChorob80)

            frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego100.Text = CStr(intIlośćDniZasiłkuChorob100)

            frmKalkulatorWynagrodzeń.lblDniZasiłkuOpiekuńczego.Text = CStr(intIlośćDniZasiłkuOpiekuńczego)

            ' This total sums five counters; the care-allowance counter is not part of it in this
            ' branch.
            frmKalkulatorWynagrodzeń.lblIlośćDniChoroby.Text = CStr(intIlośćDniWynagrodzChorob80 + intIlośćDniWynagrodzChorob100 + intIlośćDniZasiłkuChorob70 + intIlośćDniZasiłkuChorob80 + intIlośćDniZasiłkuChorob100)

            frmKalkulatorWynagrodzeń.btnZwolnienia.Text = "Wprowadź dane zwolnień lekarskich"

            Dim strOkresRozliczeniowyZKalendarza As String

            Dim strMiesiąc As String

            ' The month is read by parsing the picker's display text with CDate, not from its
            ' Value. The result is kept as a string.
            strMiesiąc = CStr(Month(CDate(dtpOd1.Text)))

            Dim strMiesiącSłowny As String

            strMiesiącSłowny = ""

            ' strMiesiąc is a string compared with Integer cases. VB converts it for the
            ' comparison, so "4" matches Case 4 and yields "kwiecień".
            Select Case strMiesiąc

                Case 1

                    strMiesiącSłowny = "styczeń"

                Case 2

                    strMiesiącSłowny = "luty"

                Case 3

                    strMiesiącSłowny = "marzec"

                Case 4

                    strMiesiącSłowny = "kwiecień"

                Case 5

                    strMiesiącSłowny = "maj"

                Case 6

                    strMiesiącSłowny = "czerwiec"

                Case 7

                    strMiesiącSłowny = "lipiec"

                Case 8

                    strMiesiącSłowny = "sierpień"

                Case 9

                    strMiesiącSłowny = "wrzesień"

                Case 10

                    strMiesiącSłowny = "październik"

                Case 11

                    strMiesiącSłowny = "listopad"

                Case 12

                    strMiesiącSłowny = "grudzień"

            End Select

            strOkresRozliczeniowyZKalendarza = strMiesiącSłowny

            ' intRok is set here from the same parsed date, and the Edit path later reuses it.
            intRok = Year(CDate(dtpOd1.Text))

            frmKalkulatorWynagrodzeń.Ogranicznie()

            ' When the first-month form has a positive base, the monthly-components form is put
            ' back into its initial state. This clears its sums and month counts, re-enables all
            ' twelve month inputs and check boxes, and restores both button captions.
            If frmPierwszyMiesiąc.dblPodstawa > 0 Then

                frmSkładnikiMiesięczne.lblPodstawaSumaStałeWynagrodzenieMiesiąc.Text = "0,00"
                frmSkładnikiMiesięczne.lblPodstawaSumaStałeZasiłekMiesiąc.Text = "0,00"
                frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniej.Text = "0"
                frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniejZasiłek.Text = "0"

                frmKalkulatorWynagrodzeń.btnSkładnikiMiesięczne.Text = "Wprowadź dane składników miesięcznych"

                frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc1.Enabled = True
                frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc2.Enabled = True
                frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc3.Enabled = True
                frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc4.Enabled = True
                frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc5.Enabled = True
                frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc6.Enabled = True
                frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc7.Enabled = True
                frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc8.Enabled = True
                frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc9.Enabled = True
                frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc10.Enabled = True
                frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc11.Enabled = True
                frmSkładnikiMiesięczne.txtPrzepracowałMiesiąc12.Enabled = True

                frmSkładnikiMiesięczne.chbMiesiąc1.Enabled = True
                frmSkładnikiMiesięczne.chbMiesiąc2.Enabled = True
                frmSkładnikiMiesięczne.chbMiesiąc3.Enabled = True
                frmSkładnikiMiesięczne.chbMiesiąc4.Enabled = True
                frmSkładnikiMiesięczne.chbMiesiąc5.Enabled = True
                frmSkładnikiMiesięczne.chbMiesiąc6.Enabled = True
                frmSkładnikiMiesięczne.chbMiesiąc7.Enabled = True
                frmSkładnikiMiesięczne.chbMiesiąc8.Enabled = True
                frmSkładnikiMiesięczne.chbMiesiąc9.Enabled = True
                frmSkładnikiMiesięczne.chbMiesiąc10.Enabled = True
                frmSkładnikiMiesięczne.chbMiesiąc11.Enabled = True
                frmSkładnikiMiesięczne.chbMiesiąc12.Enabled = True

                frmSkładnikiMiesięczne.btnNowozatrudniony.Text = "Wprowadź dane b. m. dla" & vbNewLine & "nowo zatrudnionego pracownika"

            End If

            ' The first-month input fields are cleared on every no-leave save, whatever the value
            ' of dblPodstawa.
            frmPierwszyMiesiąc.txtWynagrodzenieStałe.Text = "0,00"
            frmPierwszyMiesiąc.txtIlośćRGodz.Text = "0,00"
            frmPierwszyMiesiąc.txtStawkaRGodz.Text = "0,00"
            frmPierwszyMiesiąc.txtWynagrodzenieUzyskane.Text = "0,00"
            frmPierwszyMiesiąc.txtKwotaZUS.Text = "0,00"
            frmPierwszyMiesiąc.txtDniPrzepracowane.Text = "0"
            frmPierwszyMiesiąc.txtStanowiskoPodobne.Text = "0,00"

            ' The same month name and year are written to the monthly, quarterly and annual period
            ' labels on the main form and to the first-month form, so all of them show one period.
            frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyMiesiąc.Text = strOkresRozliczeniowyZKalendarza
            frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyRok.Text = intRok.ToString()

            frmKalkulatorWynagrodzeń.lblMiesiącRozliczeniowyKwartalny.Text = strOkresRozliczeniowyZKalendarza
            frmKalkulatorWynagrodzeń.lblRokRozliczeniowyKwartalny.Text = intRok.ToString()

            frmKalkulatorWynagrodzeń.lblMiesiącRozliczeniowyRoczny.Text = strOkresRozliczeniowyZKalendarza
            frmKalkulatorWynagrodzeń.lblRokRozliczeniowyRoczny.Text = intRok.ToString()

            frmPierwszyMiesiąc.lblMiesiąc.Text = strOkresRozliczeniowyZKalendarza
            frmPierwszyMiesiąc.lblRok.Text = intRok.ToString()

            ' The labels are parsed with CDbl under the current culture. The warning appears only
            ' when some base sum is positive, but ZerowanieDanych below runs either way.
            If CDbl(frmKalkulatorWynagrodzeń.lblSumaPodstawaWynagrodzenie.Text) > 0 Or CDbl(frmKalkulatorWynagrodzeń.lblSumaPodstawaZasiłek.Text) > 0 Then

                MsgBox("Dane zostały zmienione!" & vbNewLine & vbNewLine & "Program automatycznie poprawił i wyzerował wprowadzone wcześniej dane składników miesięcznych, kwartalnych i rocznych." & vbNewLine & vbNewLine & "Konieczne jest ponowne wprowadzenie danych!")

            End If

            ZerowanieDanych()

            frmKalkulatorWynagrodzeń.BruttoToNetto()

            Me.Hide()

        End If

        ' Both save paths reach this point, while the validation-error path has already exited.
        ' The component forms recalculate here, after the counters and period labels are final.
        frmSkładnikiMiesięczne.SumaStałe()

        frmSkładnikiMiesięczne.SumaStałeZasiłek()

        frmSkładnikiMiesięczne.SumowanieDlaFrmZwolnienia()

        frmSkładnikiKwartalne.Decyzja()

        frmSkładnikiKwartalne.ZapiszZamknij()

        ' With no sick-pay days, the first annual sick-pay inputs are emptied before the annual
        ' routines below recompute, so they do not carry old amounts.
        If intIlośćDniWynagrodzChorob80 = 0 And intIlośćDniWynagrodzChorob100 = 0 Then

            frmSkładnkiRoczne.txtWynagrodzenieUzupełniane1.Text = ""
            frmSkładnkiRoczne.txtWynagrodzeniePrzyjmowane1.Text = ""

        End If

        ' The same clearing happens for the allowance inputs when all three allowance counters are
        ' zero. The care-allowance counter plays no part in this test.
        If intIlośćDniZasiłkuChorob70 = 0 And intIlośćDniZasiłkuChorob80 = 0 And intIlośćDniZasiłkuChorob100 = 0 Then

            frmSkładnkiRoczne.txtZasiłekUzupełniane1.Text = ""
            frmSkładnkiRoczne.txtZasiłekPrzyjmowane1.Text = ""

        End If

        ' The annual form's routines run in a fixed sequence: year update, decision, the two
        ' calculations, then summing and copying the data.
        frmSkładnkiRoczne.AktualizacjaRoku()

        frmSkładnkiRoczne.Decyzja()

        frmSkładnkiRoczne.WyliczeniePrzyjmowanych()

        frmSkładnkiRoczne.WyliczenieUzupełnianych()

        frmSkładnkiRoczne.Sumowanie()

        frmSkładnkiRoczne.PrzepiszDane()

        ' Quarterly sick-pay inputs are enabled only for quarters whose txtPrzepracował box has
        ' text. The annual pair is enabled whenever any sick-pay days exist.
        If intIlośćDniWynagrodzChorob80 > 0 Or intIlośćDniWynagrodzChorob100 > 0 Then

            If frmSkładnikiKwartalne.txtPrzepracował1.Text <> "" Then

                frmSkładnikiKwartalne.txtWynagrodzenieUzupełniane1.Enabled = True
                frmSkładnikiKwartalne.txtWynagrodzeniePrzyjmowane1.Enabled = True

            End If

            If frmSkładnikiKwartalne.txtPrzepracował2.Text <> "" Then

                frmSkładnikiKwartalne.txtWynagrodzenieUzupełniane2.Enabled = True
                frmSkładnikiKwartalne.txtWynagrodzeniePrzyjmowane2.Enabled = True

            End If

            If frmSkładnikiKwartalne.txtPrzepracował3.Text <> "" Then

                frmSkładnikiKwartalne.txtWynagrodzenieUzupełniane3.Enabled = True
                frmSkładnikiKwartalne.txtWynagrodzeniePrzyjmowane3.Enabled = True

            End If

            If frmSkładnikiKwartalne.txtPrzepracował4.Text <> "" Then

                frmSkładnikiKwartalne.txtWynagrodzenieUzupełniane4.Enabled = True
                frmSkładnikiKwartalne.txtWynagrodzeniePrzyjmowane4.Enabled = True

            End If

            frmSkładnkiRoczne.txtWynagrodzenieUzupełniane1.Enabled = True
            frmSkładnkiRoczne.txtWynagrodzeniePrzyjmowane1.Enabled = True

        Else

            frmSkładnikiKwartalne.txtWynagrodzenieUzupełniane1.Enabled = False
            frmSkładnikiKwartalne.txtWynagrodzeniePrzyjmowane1.Enabled = False
            frmSkładnikiKwartalne.txtWynagrodzenieUzupełniane2.Enabled = False
            frmSkładnikiKwartalne.txtWynagrodzeniePrzyjmowane2.Enabled = False
            frmSkładnikiKwartalne.txtWynagrodzenieUzupełniane3.Enabled = False
            frmSkładnikiKwartalne.txtWynagrodzeniePrzyjmowane3.Enabled = False
            frmSkładnikiKwartalne.txtWynagrodzenieUzupełniane4.Enabled = False
            frmSkładnikiKwartalne.txtWynagrodzeniePrzyjmowane4.Enabled = False
            frmSkładnkiRoczne.txtWynagrodzenieUzupełniane1.Enabled = False
            frmSkładnkiRoczne.txtWynagrodzeniePrzyjmowane1.Enabled = False

        End If

        ' This mirrors the sick-pay block for the three allowance counters, applying the same
        ' per-quarter condition.
        If intIlośćDniZasiłkuChorob70 > 0 Or intIlośćDniZasiłkuChorob80 > 0 Or intIlośćDniZasiłkuChorob100 > 0 Then

            If frmSkładnikiKwartalne.txtPrzepracował1.Text <> "" Then

                frmSkładnikiKwartalne.txtZasiłekUzupełniane1.Enabled = True
                frmSkładnikiKwartalne.txtZasiłekPrzyjmowane1.Enabled = True

            End If

            If frmSkładnikiKwartalne.txtPrzepracował2.Text <> "" Then

                frmSkładnikiKwartalne.txtZasiłekUzupełniane2.Enabled = True
                frmSkładnikiKwartalne.txtZasiłekPrzyjmowane2.Enabled = True

            End If

            If frmSkładnikiKwartalne.txtPrzepracował3.Text <> "" Then

                frmSkładnikiKwartalne.txtZasiłekUzupełniane3.Enabled = True
                frmSkładnikiKwartalne.txtZasiłekPrzyjmowane3.Enabled = True

            End If

            If frmSkładnikiKwartalne.txtPrzepracował4.Text <> "" Then

                frmSkładnikiKwartalne.txtZasiłekUzupełniane4.Enabled = True
                frmSkładnikiKwartalne.txtZasiłekPrzyjmowane4.Enabled = True

            End If

            frmSkładnkiRoczne.txtZasiłekUzupełniane1.Enabled = True
            frmSkładnkiRoczne.txtZasiłekPrzyjmowane1.Enabled = True

        Else

            frmSkładnikiKwartalne.txtZasiłekUzupełniane1.Enabled = False
            frmSkładnikiKwartalne.txtZasiłekPrzyjmowane1.Enabled = False
            frmSkładnikiKwartalne.txtZasiłekUzupełniane2.Enabled = False
            frmSkładnikiKwartalne.txtZasiłekPrzyjmowane2.Enabled = False
            frmSkładnikiKwartalne.txtZasiłekUzupełniane3.Enabled = False
            frmSkładnikiKwartalne.txtZasiłekPrzyjmowane3.Enabled = False
            frmSkładnikiKwartalne.txtZasiłekUzupełniane4.Enabled = False
            frmSkładnikiKwartalne.txtZasiłekPrzyjmowane4.Enabled = False
            frmSkładnkiRoczne.txtZasiłekUzupełniane1.Enabled = False
            frmSkładnkiRoczne.txtZasiłekPrzyjmowane1.Enabled = False

        End If

        If frmKalkulatorWynagrodzeń.btnZwolnienia.Text = "Edytuj dane zwolnień lekarskich" Then

            ' When the first-month base is positive, the main form's averages and bases are zeroed
            ' before both forms' ZapiszIZamknij routines run.
            If frmPierwszyMiesiąc.dblPodstawa > 0 Then

                frmKalkulatorWynagrodzeń.lblSumaWynagrodzenieStałychZmiennych.Text = "0,00"
                frmKalkulatorWynagrodzeń.lblSumaZasiłekStałychZmiennych.Text = "0,00"
                frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniej.Text = "0"
                frmKalkulatorWynagrodzeń.lblIlośćMiesięcyDoŚredniejZasiłek.Text = "0"
                frmKalkulatorWynagrodzeń.lblPodstawaWynagrodzenie.Text = "0,00"
                frmKalkulatorWynagrodzeń.lblPodstawaZasiłek.Text = "0,00"
                frmSkładnikiMiesięczne.lblSumaStałeWynagrodzenia.Text = "0,00"
                frmSkładnikiMiesięczne.lblSumaStałeZasiłki.Text = "0,00"

                frmPierwszyMiesiąc.ZapiszIZamknij()

                frmSkładnikiMiesięczne.ZapiszIZamknij()

            End If

            ' This call runs on every Edit-path save. When the condition above holds,
            ' ZapiszIZamknij is called twice.
            frmSkładnikiMiesięczne.ZapiszIZamknij()

        End If

        'Stałe wynangordzenie

        frmWynagrodzenieZaBM.WyliczenieWynagrodzeń()
        frmKalkulatorWynagrodzeń.BruttoToNetto()

        frmZmniejszZasiłek.WprowadźDane()

        intRokWybranyKalendarz = Year(dtpOd1.Value)

        ' Example: a date in 2017 or later unchecks and hides the first-year-of-work option. A
        ' 2016 date shows it again and leaves its checked state as it was.
        If intRokWybranyKalendarz >= 2017 Then

            frmKalkulatorWynagrodzeń.chbPierwszyRokPracy.Checked = False
            frmKalkulatorWynagrodzeń.chbPierwszyRokPracy.Visible = False
            frmKalkulatorWynagrodzeń.lblPierwszyRokPracy.Visible = False

        Else

            frmKalkulatorWynagrodzeń.chbPierwszyRokPracy.Visible = True
            frmKalkulatorWynagrodzeń.lblPierwszyRokPracy.Visible = True

        End If

    End Sub

End Class
