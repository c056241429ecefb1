' Turns three base amounts shown in labels into one summed base, may raise that base to a yearly
' minimum, and then prices a number of days at 80% and at 100% of it. The label handler parses and
' sums the three amounts and writes the sum to lblSumaPodstawaWynagrodzenie. Unless
' chbPracownikMłodociany is checked, it compares the sum with a minimum chosen by the year from
' frmZwolnienia and by chbPierwszyRokPracy, scaled by the ratio of the two combo boxes.
' WyliczWynagrodzenie then reads the base back from that sum label, so the label text, not the
' field, carries the value between the two steps. The handler always ends by calling it, so the
' result label follows every change of the inputs.
Partial Public Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Numerator of the scaling ratio, parsed from cmbEtatPierwsze. It is refreshed only when the
    ''' minimum check runs, so otherwise it keeps its last value. A value of 0, from empty or
    ''' unparsable text, makes every minimum 0.
    ''' </summary>
    Public intEtatPierwsze As Integer
    ''' <summary>
    ''' Denominator of that ratio, parsed from cmbEtatDrugie. A value of 0 selects no case in the
    ''' Select below, so no division by zero is reached.
    ''' </summary>
    Public intEtatDrugie As Integer
    ''' <summary>
    ''' This holds the last minimum worked out. It is overwritten only when the year falls in one of
    ''' the listed cases and the denominator is not 0.
    ''' </summary>
    Public dblOgraniczenie As Double
    ''' <summary>
    ''' Parsed amounts of the three input labels. Each is set to 0 when its label is empty or its
    ''' text fails to parse, and all three are rewritten on every run of the handler.
    ''' </summary>
    Public dblMiesięcznaPodstawaWynagrodzenie As Double
    Public dblKwartalnaPodstawaWynagrodzenie As Double
    Public dblRocznaPodstawaWynagrodzenie As Double
    ''' <summary>
    ''' Summed base shared by both methods. The handler may raise it to the minimum, but
    ''' WyliczWynagrodzenie overwrites it from the sum label text before using it.
    ''' </summary>
    Private dblPodstawaWynagrodzenie As Double

    ''' <summary>
    ''' Runs when any of the three amount labels changes and recomputes everything from all three
    ''' labels, not only the one that fired. Each change can raise the base again, so filling the
    ''' labels one after another can show the minimum message more than once.
    ''' </summary>
    Private Sub lblPodstawaWynagrodzenie_TextChanged(sender As Object, e As EventArgs) Handles lblPodstawaWynagrodzenie.TextChanged, lblKwartalnaPodstawaŚwiadczeńWynagrodzenia.TextChanged, lblRocznaPodstawaŚwiadczeńWynagrodzenia.TextChanged
        If lblPodstawaWynagrodzenie.Text = "" Then
            dblMiesięcznaPodstawaWynagrodzenie = 0
        Else
            ' Double.TryParse writes 0 when the text cannot be parsed, so bad text counts the same
            ' as an empty label.
            Double.TryParse(lblPodstawaWynagrodzenie.Text, dblMiesięcznaPodstawaWynagrodzenie)
        End If
        If lblKwartalnaPodstawaŚwiadczeńWynagrodzenia.Text = "" Then
            dblKwartalnaPodstawaWynagrodzenie = 0
        Else
            Double.TryParse(lblKwartalnaPodstawaŚwiadczeńWynagrodzenia.Text, dblKwartalnaPodstawaWynagrodzenie)
        End If
        If lblRocznaPodstawaŚwiadczeńWynagrodzenia.Text = "" Then
            dblRocznaPodstawaWynagrodzenie = 0
        Else
            Double.TryParse(lblRocznaPodstawaŚwiadczeńWynagrodzenia.Text, dblRocznaPodstawaWynagrodzenie)
        End If

        ' The three amounts are added, turned to text and parsed back into the shared field. The
        ' sum label then shows that value with two decimals and group separators.
        Double.TryParse(CStr(dblMiesięcznaPodstawaWynagrodzenie + dblKwartalnaPodstawaWynagrodzenie + dblRocznaPodstawaWynagrodzenie), dblPodstawaWynagrodzenie)
        lblSumaPodstawaWynagrodzenie.Text = dblPodstawaWynagrodzenie.ToString("n2")

        ' Sprawdzamy czy osoba nie jest pracownikiem młodocianym
        If chbPracownikMłodociany.Checked = False Then
            ' The year comes from a field on frmZwolnienia and is read anew on each run. A change
            ' made there only takes effect at the next label change.
            Dim intRok As Integer = frmZwolnienia.intRok

            ' The label text is converted to a number for this comparison. A sum of 0 skips the
            ' minimum, so empty inputs are never raised to it.
            If lblSumaPodstawaWynagrodzenie.Text > 0 Then

                ' Parsing the formatted text back makes the compared base the sum rounded to two
                ' decimals; for example, 1234.567 becomes 1234.57.
                Double.TryParse(lblSumaPodstawaWynagrodzenie.Text, dblPodstawaWynagrodzenie)
                ' Both ratio parts are read only here, after the young-worker and positive-sum
                ' checks have passed.
                Integer.TryParse(cmbEtatPierwsze.Text, intEtatPierwsze)
                Integer.TryParse(cmbEtatDrugie.Text, intEtatDrugie)
                ' Only years 2012 to 2019 (cases 0 to 7) have a minimum. For any other year, or a
                ' denominator that parses to 0, the base is left as summed, with no message, and
                ' dblOgraniczenie keeps whatever value it had before.
                Select Case If(intEtatDrugie <> 0, intRok - 2012, -1)
                    ' For 2012 the first-year minimum starts from 1200 and the later-year one from
                    ' 1500. Cases 1 to 4 follow the same shape, each with its own pair of amounts.
                    Case 0
                        If chbPierwszyRokPracy.Checked Then
                            ' The / operator on the two integers yields a Double, so the ratio is
                            ' not truncated. For example, 1200 with a ratio of 1/2 gives 600.00
                            ' after rounding.
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble((1200 * intEtatPierwsze) / intEtatDrugie), "0.00"))
                            ' 13.71% of the scaled amount is rounded on its own, then subtracted,
                            ' and the result is rounded again. For 1200 at a ratio of 1/1 this is
                            ' 1200 - 164.52 = 1035.48; for 1500 it is 1500 - 205.65 = 1294.35.
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble(dblOgraniczenie - CDbl(Format(dblOgraniczenie / 100 * 13.71, "0.00"))), "0.00"))
                            ' The comparison is strict, so a base equal to the minimum is kept as
                            ' is and no message is shown. A base above the minimum is never
                            ' lowered.
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                dblPodstawaWynagrodzenie = dblOgraniczenie
                                ' The message box is modal and shown in the middle of the handler,
                                ' so WyliczWynagrodzenie runs only after the user closes it.
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2012 roku dla pracowników w pierwszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", vbOKOnly, "Podstawa wynagrodzeń chorobowych")
                            End If
                        Else
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble((1500 * intEtatPierwsze) / intEtatDrugie), "0.00"))
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble(dblOgraniczenie - CDbl(Format(dblOgraniczenie / 100 * 13.71, "0.00"))), "0.00"))
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                dblPodstawaWynagrodzenie = dblOgraniczenie
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2012 roku dla pracowników w drugim i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", vbOKOnly, "Podstawa wynagrodzeń chorobowych")
                            End If
                        End If
                    Case 1
                        If chbPierwszyRokPracy.Checked Then
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble((1280 * intEtatPierwsze) / intEtatDrugie), "0.00"))
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble(dblOgraniczenie - CDbl(Format(dblOgraniczenie / 100 * 13.71, "0.00"))), "0.00"))
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                dblPodstawaWynagrodzenie = dblOgraniczenie
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2013 roku dla pracowników w pierwszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", vbOKOnly, "Podstawa wynagrodzeń chorobowych")
                            End If
                        Else
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble((1600 * intEtatPierwsze) / intEtatDrugie), "0.00"))
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble(dblOgraniczenie - CDbl(Format(dblOgraniczenie / 100 * 13.71, "0.00"))), "0.00"))
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                dblPodstawaWynagrodzenie = dblOgraniczenie
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2013 roku dla pracowników w drugim i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", vbOKOnly, "Podstawa wynagrodzeń chorobowych")
                            End If
                        End If
                    Case 2
                        If chbPierwszyRokPracy.Checked Then
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble((1344 * intEtatPierwsze) / intEtatDrugie), "0.00"))
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble(dblOgraniczenie - CDbl(Format(dblOgraniczenie / 100 * 13.71, "0.00"))), "0.00"))
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                dblPodstawaWynagrodzenie = dblOgraniczenie
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2014 roku dla pracowników w pierwszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", vbOKOnly, "Podstawa wynagrodzeń chorobowych")
                            End If
                        Else
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble((1680 * intEtatPierwsze) / intEtatDrugie), "0.00"))
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble(dblOgraniczenie - CDbl(Format(dblOgraniczenie / 100 * 13.71, "0.00"))), "0.00"))
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                dblPodstawaWynagrodzenie = dblOgraniczenie
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2014 roku dla pracowników w drugim i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", vbOKOnly, "Podstawa wynagrodzeń chorobowych")
                            End If
                        End If
                    Case 3
                        If chbPierwszyRokPracy.Checked Then
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble((1400 * intEtatPierwsze) / intEtatDrugie), "0.00"))
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble(dblOgraniczenie - CDbl(Format(dblOgraniczenie / 100 * 13.71, "0.00"))), "0.00"))
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                dblPodstawaWynagrodzenie = dblOgraniczenie
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2015 roku dla pracowników w pierwszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", vbOKOnly, "Podstawa wynagrodzeń chorobowych")
                            End If
                        Else
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble((1750 * intEtatPierwsze) / intEtatDrugie), "0.00"))
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble(dblOgraniczenie - CDbl(Format(dblOgraniczenie / 100 * 13.71, "0.00"))), "0.00"))
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                dblPodstawaWynagrodzenie = dblOgraniczenie
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2015 roku dla pracowników w drugim i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", vbOKOnly, "Podstawa wynagrodzeń chorobowych")
                            End If
                        End If
                    Case 4
                        If chbPierwszyRokPracy.Checked Then
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble((1480 * intEtatPierwsze) / intEtatDrugie), "0.00"))
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble(dblOgraniczenie - CDbl(Format(dblOgraniczenie / 100 * 13.71, "0.00"))), "0.00"))
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                dblPodstawaWynagrodzenie = dblOgraniczenie
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2016 roku dla pracowników w pierwszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", vbOKOnly, "Podstawa wynagrodzeń chorobowych")
                            End If
                        Else
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble((1850 * intEtatPierwsze) / intEtatDrugie), "0.00"))
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble(dblOgraniczenie - CDbl(Format(dblOgraniczenie / 100 * 13.71, "0.00"))), "0.00"))
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                dblPodstawaWynagrodzenie = dblOgraniczenie
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2016 roku dla pracowników w drugim i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", vbOKOnly, "Podstawa wynagrodzeń chorobowych")
                            End If
                        End If
                    ' From this case on, both branches use the same amount. The first-year branch
                    ' differs only by an extra leading line in its message.
                    Case 5
                        If chbPierwszyRokPracy.Checked Then
                            ' For 2000 at a ratio of 1/2, the scaled amount is 1000.00;
                            ' subtracting 137.10 gives a minimum of 862.90.
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble((2000 * intEtatPierwsze) / intEtatDrugie), "0.00"))
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble(dblOgraniczenie - CDbl(Format(dblOgraniczenie / 100 * 13.71, "0.00"))), "0.00"))
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                dblPodstawaWynagrodzenie = dblOgraniczenie
                                ' Chr(13) and Chr(10) form a CR LF pair, which puts the two
                                ' sentences of the message on separate lines.
                                MsgBox("Od 1 stycznia 2017 r. osoby pracujące w pierwszym roku pracy mają prawo do 100% minimalnego wynagrodzenia. Limit 80% został zniesiony." & Chr(13) & Chr(10) & "Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2017 roku i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", vbOKOnly, "Podstawa wynagrodzeń chorobowych")
                            End If
                        Else
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble((2000 * intEtatPierwsze) / intEtatDrugie), "0.00"))
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble(dblOgraniczenie - CDbl(Format(dblOgraniczenie / 100 * 13.71, "0.00"))), "0.00"))
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                dblPodstawaWynagrodzenie = dblOgraniczenie
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2017 roku i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", vbOKOnly, "Podstawa wynagrodzeń chorobowych")
                            End If
                        End If
                    Case 6
                        If chbPierwszyRokPracy.Checked Then
                            ' For 2100 at a ratio of 1/1, the deduction is 287.91, so the minimum
                            ' is 1812.09.
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble((2100 * intEtatPierwsze) / intEtatDrugie), "0.00"))
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble(dblOgraniczenie - CDbl(Format(dblOgraniczenie / 100 * 13.71, "0.00"))), "0.00"))
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                dblPodstawaWynagrodzenie = dblOgraniczenie
                                MsgBox("Od 1 stycznia 2017 r. osoby pracujące w pierwszym roku pracy mają prawo do 100% minimalnego wynagrodzenia. Limit 80% został zniesiony." & Chr(13) & Chr(10) & "Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2018 roku i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", vbOKOnly, "Podstawa wynagrodzeń chorobowych")
                            End If
                        Else
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble((2100 * intEtatPierwsze) / intEtatDrugie), "0.00"))
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble(dblOgraniczenie - CDbl(Format(dblOgraniczenie / 100 * 13.71, "0.00"))), "0.00"))
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                dblPodstawaWynagrodzenie = dblOgraniczenie
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2018 roku i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", vbOKOnly, "Podstawa wynagrodzeń chorobowych")
                            End If
                        End If
                    Case 7
                        If chbPierwszyRokPracy.Checked Then
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble((2250 * intEtatPierwsze) / intEtatDrugie), "0.00"))
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble(dblOgraniczenie - CDbl(Format(dblOgraniczenie / 100 * 13.71, "0.00"))), "0.00"))
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                dblPodstawaWynagrodzenie = dblOgraniczenie
                                MsgBox("Od 1 stycznia 2017 r. osoby pracujące w pierwszym roku pracy mają prawo do 100% minimalnego wynagrodzenia. Limit 80% został zniesiony." & Chr(13) & Chr(10) &
                                       "Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2019 roku i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", vbOKOnly, "Podstawa wynagrodzeń chorobowych")
                            End If
                        Else
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble((2250 * intEtatPierwsze) / intEtatDrugie), "0.00"))
                            dblOgraniczenie = CDbl(Format(Convert.ToDouble(dblOgraniczenie - CDbl(Format(dblOgraniczenie / 100 * 13.71, "0.00"))), "0.00"))
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                dblPodstawaWynagrodzenie = dblOgraniczenie
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2019 roku i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", vbOKOnly, "Podstawa wynagrodzeń chorobowych")
                            End If
                        End If
                End Select
                ' The base, raised or not, is written back so the sum label shows the value
                ' WyliczWynagrodzenie will read. This label is not one of those the handler
                ' listens to, so writing it does not re-enter the handler.
                lblSumaPodstawaWynagrodzenie.Text = dblPodstawaWynagrodzenie.ToString("n2")
            End If
        End If

        ' Runs on every path, including young workers and non-positive sums, so the result is
        ' always recomputed from the current sum label.
        WyliczWynagrodzenie()
    End Sub

    ''' <summary>
    ''' Prices the days from the sum label text: the days from lblDniWynagrodzeniaChorobowego80 at
    ''' 80% of the base per thirtieth, and the days from lblDniWynagrodzeniaChorobowego100 at the
    ''' full base per thirtieth.
    ''' </summary>
    Function WyliczWynagrodzenie()

        ' dblWynagrodzenie100procDniePodstawa holds 80% of the monthly base and
        ' dblWynagrodzenie100procDniePodstawaDzielone its thirtieth, used for the 80% days.
        ' dblWynagrodzenie80procDniePodstawa holds the full base's thirtieth, used for the 100%
        ' days.
        Dim dblWynagrodzenie100procDniePodstawa As Double
        Dim dblWynagrodzenie80procDniePodstawa As Double
        Dim dblWynagrodzenie100proc As Double
        Dim dblWynagrodzenie80proc As Double
        Dim dblWynagrodzenie100procDniePodstawaDzielone As Double

        Dim intDni80proc As Integer
        ' Empty or unparsable day counts become 0, which skips their part of the calculation
        ' below.
        Integer.TryParse(lblDniWynagrodzeniaChorobowego80.Text, intDni80proc)
        Dim intDni100proc As Integer
        Integer.TryParse(lblDniWynagrodzeniaChorobowego100.Text, intDni100proc)

        ' The base is re-read from the label. It is therefore the two-decimal value shown there,
        ' including any minimum the handler applied.
        Double.TryParse(lblSumaPodstawaWynagrodzenie.Text, dblPodstawaWynagrodzenie)

        ' Each step is rounded to two decimals before the next. A base of 3000 gives 2400.00, then
        ' a daily 80.00, and 10 days give 800.00.
        If intDni80proc > 0 Then
            dblWynagrodzenie100procDniePodstawa = CDbl(Format(dblPodstawaWynagrodzenie * 0.8, "0.00"))
            dblWynagrodzenie100procDniePodstawaDzielone = CDbl(Format(dblWynagrodzenie100procDniePodstawa / 30, "0.00"))
            dblWynagrodzenie80proc = CDbl(Format(dblWynagrodzenie100procDniePodstawaDzielone * intDni80proc, "0.00"))
        End If
        ' Full-rate days use the base divided by 30, rounded first. A base of 3000 gives 100.00 a
        ' day, so 5 days give 500.00.
        If intDni100proc > 0 Then
            dblWynagrodzenie80procDniePodstawa = CDbl(Format(dblPodstawaWynagrodzenie / 30, "0.00"))
            dblWynagrodzenie100proc = CDbl(Format(dblWynagrodzenie80procDniePodstawa * intDni100proc, "0.00"))
        End If

        Dim dblWynagrodzenieChorobowe As Double

        ' A part whose day count was 0 or negative keeps the Double default of 0. With 10 and 5
        ' days on a 3000 base, the total is 800.00 + 500.00 = 1300.00.
        dblWynagrodzenieChorobowe = dblWynagrodzenie80proc + dblWynagrodzenie100proc

        ' Shown with two decimals and group separators, in the same format as the sum label.
        lblWynagrodzenieChorobowe.Text = dblWynagrodzenieChorobowe.ToString("n2")

    End Function

End Class
