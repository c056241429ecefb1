' Works out the sickness-benefit base and the resulting sickness and care benefit amounts on the
' salary calculator form. Whenever one of three base labels changes, the handler sums their parsed
' values into the shared field dblPodstawaZasiłek, may raise that total to a per-year floor scaled
' by the two working-time combo boxes, and writes the result to lblSumaPodstawaZasiłek. It then
' calls WyliczZasiłek and WyliczOpiekuńczy. Both read that label rather than the field, so the
' label text is what passes the base from one step to the next. Each of the two functions turns
' days into a rounded daily rate and a total, then asks frmZmniejszZasiłek whether its reduced sum
' differs, and flags a difference with "(!)".
Partial Public Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when any of the three base labels changes. lblSumaPodstawaZasiłek is not in the Handles
    ''' list, so writing it below does not re-enter this handler.
    ''' </summary>
    Private Sub lblPodstawaZasiłek_TextChanged(sender As Object, e As EventArgs) Handles lblPodstawaZasiłek.TextChanged, lblKwartalnaPodstawaŚwiadczeńZasiłki.TextChanged, lblRocznaPodstawaŚwiadczeńZasiłki.TextChanged
        ' Label text that does not parse leaves its field at zero, because TryParse writes zero on
        ' failure.
        Double.TryParse(lblPodstawaZasiłek.Text, dblMiesięcznaPodstawaZasiłek)
        Double.TryParse(lblKwartalnaPodstawaŚwiadczeńZasiłki.Text, dblKwartalnaPodstawaZasiłek)
        Double.TryParse(lblRocznaPodstawaŚwiadczeńZasiłki.Text, dblRocznaPodstawaZasiłek)
        ' The three parts are added as Doubles, and the sum is handed to TryParse as text, so
        ' dblPodstawaZasiłek ends up holding the plain sum; for example 3000 + 0 + 0 gives 3000.
        Double.TryParse(dblMiesięcznaPodstawaZasiłek + dblKwartalnaPodstawaZasiłek + dblRocznaPodstawaZasiłek, dblPodstawaZasiłek)
        ' The unfloored sum is shown first. If a floor applies, the label is overwritten again
        ' further down.
        lblSumaPodstawaZasiłek.Text = dblPodstawaZasiłek.ToString("n2")
        ' For a worker marked with chbPracownikMłodociany the whole floor step is skipped and the
        ' raw sum stays.
        If chbPracownikMłodociany.Checked = False Then
            Dim intLataPodstaw As Integer
            ' The year that selects the floor is read from frmZwolnienia.intRok. A year with no
            ' Case below, such as one before 2012, after 2019 or zero, applies no floor.
            intLataPodstaw = frmZwolnienia.intRok
            ' The label text is compared numerically with zero, so a zero or negative sum skips
            ' the floor and an empty base is never lifted to the minimum.
            If lblSumaPodstawaZasiłek.Text > 0 Then
                ' Re-reading the label gives the sum rounded to two decimals by the "n2" format,
                ' so the floor comparison works on the displayed amount.
                Double.TryParse(lblSumaPodstawaZasiłek.Text, dblPodstawaZasiłek)
                ' The two working-time values form the fraction intEtatPierwsze / intEtatDrugie
                ' that scales each yearly amount, for example 1 and 2 for half time. Both are
                ' class fields, so other code sees the values parsed here.
                Int32.TryParse(cmbEtatPierwsze.Text, intEtatPierwsze)
                Int32.TryParse(cmbEtatDrugie.Text, intEtatDrugie)
                ' Every year case has the same shape: a gross amount times the working-time
                ' fraction, minus 13.71 percent of it, each step rounded to two decimals. The
                ' result is used as a lower bound, with a message when it lifts the base. Only the
                ' amount and the message text change with the year and with chbPierwszyRokPracy.
                Select Case intLataPodstaw
                    Case 2012
                        If chbPierwszyRokPracy.Checked = True Then
                            ' Format returns a string, and assigning it to the Double field
                            ' converts it back, which is how the value is rounded to two decimals.
                            ' Example for 2012, first year, full time (1 and 1): 1200 * 1 / 1 =
                            ' 1200.00.
                            dblOgraniczenie = Format(Convert.ToDouble(1200 * intEtatPierwsze / intEtatDrugie), "0.00") 'Obliczam minimalne wynagrodzenie na mój etat
                            ' Continuing the example, 13.71 percent of 1200.00 is 164.52, so the
                            ' floor becomes 1035.48. The deduction is rounded on its own before
                            ' the subtraction, so the floor is itself a two-decimal figure.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00") 'Zmniejszam je o składowki na ZUS
                            ' The test is strictly less-than, so a base equal to the floor is left
                            ' alone and no message appears. MsgBox is modal, so the label update
                            ' below waits until the message is closed.
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                dblPodstawaZasiłek = dblOgraniczenie
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2012 roku dla pracowników w pierwszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            End If
                        Else
                            ' For workers past their first year the 2012 amount is 1500 instead of
                            ' 1200. At full time the floor works out to 1500.00 - 205.65 =
                            ' 1294.35.
                            dblOgraniczenie = Format(Convert.ToDouble(1500 * intEtatPierwsze / intEtatDrugie), "0.00") 'Obliczam minimalne wynagrodzenie na mój etat
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00") 'Zmniejszam je o składowki na ZUS
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                dblPodstawaZasiłek = dblOgraniczenie
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2012 roku dla pracowników w drugim i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            End If
                        End If
                    ' 2013 through 2016 follow the same two-branch pattern as 2012. In every one
                    ' of these years the first-year amount is four fifths of the later-years
                    ' amount, for example 1280 against 1600 here.
                    Case 2013
                        If chbPierwszyRokPracy.Checked = True Then
                            dblOgraniczenie = Format(Convert.ToDouble(1280 * intEtatPierwsze / intEtatDrugie), "0.00") 'Obliczam minimalne wynagrodzenie na mój etat
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00") 'Zmniejszam je o składowki na ZUS
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                dblPodstawaZasiłek = dblOgraniczenie
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2013 roku dla pracowników w pierwszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            End If
                        Else
                            dblOgraniczenie = Format(Convert.ToDouble(1600 * intEtatPierwsze / intEtatDrugie), "0.00") 'Obliczam minimalne wynagrodzenie na mój etat
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00") 'Zmniejszam je o składowki na ZUS
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                dblPodstawaZasiłek = dblOgraniczenie
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2013 roku dla pracowników w drugim i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            End If
                        End If
                    Case 2014
                        If chbPierwszyRokPracy.Checked = True Then
                            dblOgraniczenie = Format(Convert.ToDouble(1344 * intEtatPierwsze / intEtatDrugie), "0.00") 'Obliczam minimalne wynagrodzenie na mój etat
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00") 'Zmniejszam je o składowki na ZUS
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                dblPodstawaZasiłek = dblOgraniczenie
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2014 roku dla pracowników w pierwszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            End If
                        Else
                            dblOgraniczenie = Format(Convert.ToDouble(1680 * intEtatPierwsze / intEtatDrugie), "0.00") 'Obliczam minimalne wynagrodzenie na mój etat
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00") 'Zmniejszam je o składowki na ZUS
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                dblPodstawaZasiłek = dblOgraniczenie
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2014 roku dla pracowników w drugim i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            End If
                        End If
                    Case 2015
                        If chbPierwszyRokPracy.Checked = True Then
                            dblOgraniczenie = Format(Convert.ToDouble(1400 * intEtatPierwsze / intEtatDrugie), "0.00") 'Obliczam minimalne wynagrodzenie na mój etat
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00") 'Zmniejszam je o składowki na ZUS
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                dblPodstawaZasiłek = dblOgraniczenie
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2015 roku dla pracowników w pierwszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            End If
                        Else
                            dblOgraniczenie = Format(Convert.ToDouble(1750 * intEtatPierwsze / intEtatDrugie), "0.00") 'Obliczam minimalne wynagrodzenie na mój etat
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00") 'Zmniejszam je o składowki na ZUS
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                dblPodstawaZasiłek = dblOgraniczenie
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2015 roku dla pracowników w drugim i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            End If
                        End If
                    Case 2016
                        If chbPierwszyRokPracy.Checked = True Then
                            dblOgraniczenie = Format(Convert.ToDouble(1480 * intEtatPierwsze / intEtatDrugie), "0.00") 'Obliczam minimalne wynagrodzenie na mój etat
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00") 'Zmniejszam je o składowki na ZUS
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                dblPodstawaZasiłek = dblOgraniczenie
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2016 roku dla pracowników w pierwszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            End If
                        Else
                            dblOgraniczenie = Format(Convert.ToDouble(1850 * intEtatPierwsze / intEtatDrugie), "0.00") 'Obliczam minimalne wynagrodzenie na mój etat
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00") 'Zmniejszam je o składowki na ZUS
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                dblPodstawaZasiłek = dblOgraniczenie
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2016 roku dla pracowników w drugim i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            End If
                        End If
                    ' From 2017 on, both branches of chbPierwszyRokPracy use the same amount, so
                    ' the checkbox only changes the wording of the message. For example, 2017 at
                    ' half time gives 2000 * 1 / 2 = 1000.00, minus 137.10, for a floor of 862.90.
                    Case 2017
                        If chbPierwszyRokPracy.Checked = True Then
                            dblOgraniczenie = Format(Convert.ToDouble(2000 * intEtatPierwsze / intEtatDrugie), "0.00") 'Obliczam minimalne wynagrodzenie na mój etat ponieważ od roku 2017 z limitem 80% w pierwszym roku pracy zniesiono
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00") 'Zmniejszam je o składowki na ZUS
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                dblPodstawaZasiłek = dblOgraniczenie
                                MsgBox("Od 1 stycznia 2017 r. osoby pracujące w pierwszym roku pracy mają prawo do 100% minimalnego wynagrodzenia. Limit 80% został zniesiony." & vbNewLine & "Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2017 roku i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            End If
                        Else
                            dblOgraniczenie = Format(Convert.ToDouble(2000 * intEtatPierwsze / intEtatDrugie), "0.00") 'Obliczam minimalne wynagrodzenie na mój etat
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00") 'Zmniejszam je o składowki na ZUS
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                dblPodstawaZasiłek = dblOgraniczenie
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2017 roku i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            End If
                        End If
                    ' 2018 and 2019 repeat the 2017 pattern, each with its own amount in both
                    ' branches. A year needs its own Case here, or no floor is applied for it.
                    Case 2018
                        If chbPierwszyRokPracy.Checked = True Then
                            dblOgraniczenie = Format(Convert.ToDouble(2100 * intEtatPierwsze / intEtatDrugie), "0.00") 'Obliczam minimalne wynagrodzenie na mój etat ponieważ od roku 2017 z limitem 80% w pierwszym roku pracy zniesiono
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00") 'Zmniejszam je o składowki na ZUS
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                dblPodstawaZasiłek = dblOgraniczenie
                                MsgBox("Od 1 stycznia 2017 r. osoby pracujące w pierwszym roku pracy mają prawo do 100% minimalnego wynagrodzenia. Limit 80% został zniesiony." & vbNewLine & "Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2018 roku i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            End If
                        Else
                            dblOgraniczenie = Format(Convert.ToDouble(2100 * intEtatPierwsze / intEtatDrugie), "0.00") 'Obliczam minimalne wynagrodzenie na mój etat
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00") 'Zmniejszam je o składowki na ZUS
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                dblPodstawaZasiłek = dblOgraniczenie
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2018 roku i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            End If
                        End If
                    Case 2019
                        If chbPierwszyRokPracy.Checked = True Then
                            dblOgraniczenie = Format(Convert.ToDouble(2250 * intEtatPierwsze / intEtatDrugie), "0.00") 'Obliczam minimalne wynagrodzenie na mój etat ponieważ od roku 2017 z limitem 80% w pierwszym roku pracy zniesiono
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00") 'Zmniejszam je o składowki na ZUS
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                dblPodstawaZasiłek = dblOgraniczenie
                                MsgBox("Od 1 stycznia 2017 r. osoby pracujące w pierwszym roku pracy mają prawo do 100% minimalnego wynagrodzenia. Limit 80% został zniesiony." & vbNewLine & "Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2019 roku i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            End If
                        Else
                            dblOgraniczenie = Format(Convert.ToDouble(2250 * intEtatPierwsze / intEtatDrugie), "0.00") 'Obliczam minimalne wynagrodzenie na mój etat
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00") 'Zmniejszam je o składowki na ZUS
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                dblPodstawaZasiłek = dblOgraniczenie
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2019 roku i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            End If
                        End If
                End Select
                ' The label is written back whether or not the base was raised. When no Case
                ' matched, it simply gets the same value again.
                lblSumaPodstawaZasiłek.Text = dblPodstawaZasiłek.ToString("n2")
            End If
        End If
        ' Both calculations run on every change, in this order, even when the floor step was
        ' skipped. Each re-reads lblSumaPodstawaZasiłek, so it uses the value just written,
        ' including any floor.
        WyliczZasiłek()
        WyliczOpiekuńczy()
    End Sub
    ''' <summary>
    ''' Splits the sick days into 70, 80 and 100 percent groups, read from three labels, and sums
    ''' the pay for each group. Results go to lblZasiłekChorobowy and lblWykrzyknik rather than out
    ''' as a return value.
    ''' </summary>
    Function WyliczZasiłek()
        Dim intIlośćDni70Procent, intIlośćDni80Procent, intIlośćDni100Procent As Integer
        Dim dblZasiłekChorobowy, dblZasiłekChorobowy70Procent, dblZasiłekChorobowy80Procent, dblZasiłekChorobowy100Procent, dblPodstawaBazowaZaDniówkę70Procent, dblPodstawaBazowaZadniówkę80Procent, dblPodstawaBazowaZaDniówkę100Procent As Double
        ' A day count that fails to parse or is zero leaves its group at 0.00, so that group
        ' simply drops out of the total.
        Integer.TryParse(lblDniZasiłkuChorobowego70.Text, intIlośćDni70Procent)
        Integer.TryParse(lblDniZasiłkuChorobowego80.Text, intIlośćDni80Procent)
        Integer.TryParse(lblDniZasiłkuChorobowego100.Text, intIlośćDni100Procent)
        ' Reads the displayed base, not the field, so the two-decimal value from the handler is
        ' used. This also overwrites the shared dblPodstawaZasiłek field.
        Double.TryParse(lblSumaPodstawaZasiłek.Text, dblPodstawaZasiłek)
        If intIlośćDni70Procent > 0 Then
            ' Each group takes the monthly base times the percentage, divides by 30 for a daily
            ' rate, and multiplies by the days, rounding to two decimals after every step. The
            ' daily rate is therefore rounded before the multiplication. Example: a base of
            ' 3000.00 with 10 days at 70 percent gives 2100.00, then 70.00 a day, then 700.00.
            dblZasiłekChorobowy70Procent = Format(dblPodstawaZasiłek * 0.7, "0.00")
            dblPodstawaBazowaZaDniówkę70Procent = Format(dblZasiłekChorobowy70Procent / 30, "0.00")
            dblZasiłekChorobowy70Procent = Format(dblPodstawaBazowaZaDniówkę70Procent * intIlośćDni70Procent, "0.00")
        End If
        If intIlośćDni80Procent > 0 Then
            dblZasiłekChorobowy80Procent = Format(dblPodstawaZasiłek * 0.8, "0.00")
            dblPodstawaBazowaZadniówkę80Procent = Format(dblZasiłekChorobowy80Procent / 30, "0.00")
            dblZasiłekChorobowy80Procent = Format(dblPodstawaBazowaZadniówkę80Procent * intIlośćDni80Procent, "0.00")
        End If
        If intIlośćDni100Procent > 0 Then
            ' The 100 percent group has no percentage step: 3000.00 / 30 = 100.00 a day, so 3 days
            ' give 300.00.
            dblPodstawaBazowaZaDniówkę100Procent = Format(dblPodstawaZasiłek / 30, "0.00")
            dblZasiłekChorobowy100Procent = Format(dblPodstawaBazowaZaDniówkę100Procent * intIlośćDni100Procent, "0.00")
        End If
        ' With the example base, 10 days at 70 percent (700.00), 5 days at 80 percent (2400.00 /
        ' 30 = 80.00, times 5 = 400.00) and 3 days at 100 percent (300.00) sum to 1400.00.
        dblZasiłekChorobowy = dblZasiłekChorobowy70Procent + dblZasiłekChorobowy80Procent + dblZasiłekChorobowy100Procent
        lblZasiłekChorobowy.Text = dblZasiłekChorobowy.ToString("n2")

        ' frmZmniejszZasiłek is told to recalculate and then refresh before its totals are
        ' compared. Both this function and WyliczOpiekuńczy do this, so one change to the base
        ' runs the pair twice.
        frmZmniejszZasiłek.Wylicz()
        frmZmniejszZasiłek.AktualizujDane()
        ' Equal totals mean no reduction applies to the sickness benefit, and lblWykrzyknik is
        ' cleared. Any difference shows "(!)".
        If frmZmniejszZasiłek.SumaZasiłek = frmZmniejszZasiłek.SumaZasiłekZmniejszony Then
            lblWykrzyknik.Text = ""
        Else
            lblWykrzyknik.Text = "(!)"
        End If

    End Function
    ''' <summary>
    ''' Care benefit uses a single group of days paid at 80 percent, worked out the same way as the
    ''' 80 percent sick-pay group. Results go to lblZasiłekOpiekuńczy and lblWykrzyknik1.
    ''' </summary>
    Function WyliczOpiekuńczy()
        Dim intIlośćDni80Procent As Integer
        Dim dblZasiłekOpiekuńczy, dblZasiłekOpiekuńczy80Procent, dblPodstawaBazowaZaDniówkę80Procent As Double
        ' A day count that fails to parse or is zero leaves dblZasiłekOpiekuńczy at its default of
        ' zero, so the label shows 0.00.
        Integer.TryParse(lblDniZasiłkuOpiekuńczego.Text, intIlośćDni80Procent)
        Double.TryParse(lblSumaPodstawaZasiłek.Text, dblPodstawaZasiłek)
        If intIlośćDni80Procent > 0 Then
            ' Example: a base of 3000.00 gives 2400.00, then a daily rate of 80.00, and 12 days
            ' give 960.00.
            dblZasiłekOpiekuńczy80Procent = Format(dblPodstawaZasiłek * 0.8, "0.00")
            dblPodstawaBazowaZaDniówkę80Procent = Format(dblZasiłekOpiekuńczy80Procent / 30, "0.00")
            dblZasiłekOpiekuńczy = Format(dblPodstawaBazowaZaDniówkę80Procent * intIlośćDni80Procent, "0.00")

        End If
        ' The label is written on every call, so a zero day count also clears an amount shown
        ' earlier.
        lblZasiłekOpiekuńczy.Text = dblZasiłekOpiekuńczy.ToString("n2")


        ' Runs the same recalculation on frmZmniejszZasiłek as for sick pay, but then compares its
        ' care-benefit totals instead.
        frmZmniejszZasiłek.Wylicz()
        frmZmniejszZasiłek.AktualizujDane()
        ' lblWykrzyknik1 gets "(!)" only when the reduced care total differs from the full one.
        If frmZmniejszZasiłek.SumaOpiekuńczy = frmZmniejszZasiłek.SumaOpiekuńczyZmniejszony Then
            lblWykrzyknik1.Text = ""
        Else
            lblWykrzyknik1.Text = "(!)"
        End If

    End Function

End Class
