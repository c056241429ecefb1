Partial Public Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    'Sprawdzanie czy na liśćie pierwszym etat jest wcześniejszy niż na liście drugim i czy na liście pierwszy etat nie ustawiony jest jako zerowy (puste pole). Zależnie od tego program realizuje różne formuły.
    Private Sub cmbEtatPierwszeDrugie_TextChanged(sender As Object, e As EventArgs) Handles cmbEtatPierwsze.TextChanged, cmbEtatDrugie.TextChanged
        ' The handler runs for TextChanged on both lists. That includes every change made in code,
        ' so the modal messages below can appear once per change. VB evaluates And before Or, so
        ' the test reads: first index lower than second, or both indexes equal and below 1.
        ' SelectedIndex is -1 when nothing is selected. Two empty lists, or two lists both on
        ' their first entry, therefore also pass. Or and And here evaluate every operand. The test
        ' compares list positions, not the parsed numbers, so the order of the list entries alone
        ' decides which change is treated as increasing.
        If cmbEtatPierwsze.SelectedIndex < cmbEtatDrugie.SelectedIndex Or _
            cmbEtatPierwsze.SelectedIndex < 1 And cmbEtatDrugie.SelectedIndex = cmbEtatPierwsze.SelectedIndex Then
            'Ograniczenie podstawy wynagrodzenia chorobowego przy zmianie etatów w kolejności rosnącej (180%,120%) dla wszystkich kwalifikujących się pracowników
            If Not chbPracownikMłodociany.Checked Then
                ' The label text is converted to a number for this comparison, so it must hold a
                ' number in the current culture's format. A total of zero or less skips the whole
                ' sick-pay adjustment, and the label keeps its text.
                If lblSumaPodstawaWynagrodzenie.Text > 0 Then
                    ' This reads back the text this handler itself wrote with "n2", which may
                    ' contain group separators. Double.TryParse with its default styles accepts
                    ' those separators. A failed parse leaves zero.
                    Double.TryParse(lblSumaPodstawaWynagrodzenie.Text, dblPodstawaWynagrodzenie)
                    ' Rounding goes through a "0.00" string, so the base carries the same two
                    ' decimals as the limit it is compared with. For example, 2345.678 becomes
                    ' 2345.68. Format and TryParse both use the current culture, so the decimal
                    ' separator survives the round trip.
                    Double.TryParse(Format(dblPodstawaWynagrodzenie, "0.00"), dblPodstawaWynagrodzenie)
                    ' A list text that is not an integer leaves zero here. With a numerator of
                    ' zero, every limit below becomes 0.00.
                    Integer.TryParse(cmbEtatPierwsze.Text, intEtatPierwsze)
                    ' This is the sum of the monthly, quarterly and yearly sick-pay components
                    ' kept on the three component forms. Their values are read as they stand when
                    ' this event fires. The branches below treat the sum as the computed base, and
                    ' a base above it may be lowered back to it.
                    Dim dblMinimalnaPodstawa As Double = frmSkładnikiMiesięczne.dblPodstawaWynagrodzenie + _
                    frmSkładnikiKwartalne.dblPodstawaWynagrodzeńKwartalna + frmSkładnkiRoczne.dblPodstawaWynagrodzeńRoczna
                    ' This is rounded to two decimals like the base, so that equal amounts compare
                    ' as equal in the tests below.
                    Double.TryParse(Format(dblMinimalnaPodstawa, "0.00"), dblMinimalnaPodstawa)
                    ' Both list values are read before the Select, so every year branch uses the
                    ' same ratio.
                    Integer.TryParse(cmbEtatDrugie.Text, intEtatDrugie)
                    ' Only the years 2012 to 2019 have a branch. Any other year leaves the base as
                    ' read and rounded, and it is still written back below.
                    Select Case frmZwolnienia.intRok
                        ' The year is matched exactly against eight literal years, so
                        ' frmZwolnienia.intRok must hold the plain calendar year. For 2012 the
                        ' first-year amount is 1200 and the other amount is 1500. Every year case
                        ' in both blocks applies the ratio from the two lists and the 13.71
                        ' percent deduction in the same way.
                        Case 2012
                            ' This handler is attached only to the two lists, so the checkbox is
                            ' read as it stands when a list changes. Ticking or clearing it on its
                            ' own does not re-run the limits in this handler.
                            If chbPierwszyRokPracy.Checked Then
                                ' Limit = yearly amount × first list value / second list value,
                                ' rounded to two decimals. The multiplication is done in Integer
                                ' and the / yields a Double, so list values 1 and 2 give 1200 × 1
                                ' / 2 = 600.00.
                                dblOgraniczenie = Format(Convert.ToDouble(1200 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' 13.71 percent of the limit is rounded to two decimals on its
                                ' own, subtracted, and the difference is rounded again. With list
                                ' values 1 and 1 this gives 1200.00 - 164.52 = 1035.48. With list
                                ' values 1 and 2 it gives 600.00 - 82.26 = 517.74.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                ' The ElseIf chain makes these branches exclusive. The first test
                                ' that matches decides the value, and only one message is shown.
                                ' Keep the raise to the limit first, so a base below the limit is
                                ' never compared with the component total.
                                If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                    ' The value is raised before the message is built, so the
                                    ' message shows the new amount.
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                    ' The Polish text says the computed base was below the lowest
                                    ' permitted base for 2012 for first-year employees and is
                                    ' raised to the amount shown. MsgBox is modal, so the
                                    ' remaining tests and the label update wait until the user
                                    ' closes it.
                                    MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2012 roku dla pracowników w pierwszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                ElseIf dblPodstawaWynagrodzenie > dblMinimalnaPodstawa And dblMinimalnaPodstawa >= dblOgraniczenie Then
                                    ' This test is reached only with the base at or above the
                                    ' limit. With list values 1 and 1 the limit is 1035.48, so a
                                    ' component total of 1200.00 and a base of 1500.00 take this
                                    ' branch, and the base becomes 1200.00. The message shows no
                                    ' amount, so showing it before the assignment changes nothing
                                    ' the user sees.
                                    MsgBox("Podstawa wynagrodzenia chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, która jest większa niż kwota minimalnej podstawy dla pracowników w pierwszym roku pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    ' The component total was rounded to two decimals before the
                                    ' Select, so the base stays at cent precision.
                                    dblPodstawaWynagrodzenie = dblMinimalnaPodstawa
                                ElseIf dblPodstawaWynagrodzenie > dblOgraniczenie And dblMinimalnaPodstawa < dblOgraniczenie Then
                                    ' This is reached when the base is above the limit and the
                                    ' component total is below it. With the limit 1035.48, a total
                                    ' of 900.00 and a base of 1500.00, the base drops to 1035.48,
                                    ' not to the total.
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                ElseIf dblMinimalnaPodstawa < dblOgraniczenie Then
                                    ' By the time this test runs, the earlier tests have taken a
                                    ' base below the limit, and also a base above the limit with a
                                    ' total below it. So this is reached only when the base equals
                                    ' the limit exactly, and the assignment leaves the value as it
                                    ' was. When the total is at or above the limit and the base is
                                    ' at most the total, no test matches. With the limit 1035.48,
                                    ' a total of 1500.00 and a base of 1200.00, the base stays
                                    ' 1200.00 and no message appears.
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została zwiększona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    ' Every path through this chain ends with the base at or above
                                    ' the limit, because a base below it is always raised first,
                                    ' and each later assignment uses either the limit or a total
                                    ' that is at least the limit.
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                End If
                            Else
                                ' Other employees in 2012 use 1500. With list values 1 and 1 the
                                ' limit is 1500.00 - 205.65 = 1294.35.
                                dblOgraniczenie = Format(Convert.ToDouble(1500 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' Format returns a String. With implicit conversion, which needs
                                ' Option Strict Off, VB turns that String back into a Double in
                                ' the subtraction and again on assignment. Both steps use the
                                ' current culture, so the limit ends as a Double rounded to cents.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                ' Unlike the first-year branch, the checks in the Else below are
                                ' two separate Ifs rather than an ElseIf chain. Both can therefore
                                ' act on one change, and both can show a message.
                                If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                    ' The value is raised before the message, so the message shows
                                    ' the new amount.
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                    ' The raise sits in the If part and the two lowering tests sit
                                    ' in the Else. So a base raised to the limit is never compared
                                    ' with the component total on the same change, and only this
                                    ' one message appears.
                                    MsgBox("Wprowadzona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2012 roku dla pracowników w drugim i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                Else
                                    ' This lowers the base to the component total when that total
                                    ' is at or above the limit.
                                    If dblPodstawaWynagrodzenie > dblMinimalnaPodstawa And dblMinimalnaPodstawa >= dblOgraniczenie Then
                                        ' With list values 1 and 1 the limit is 1294.35. A
                                        ' component total of 2000.00 and a base of 2500.00 pass
                                        ' this test, and the base becomes 2000.00. The next If
                                        ' then fails because the total is above the limit, so the
                                        ' result is 2000.00 with one message.
                                        dblPodstawaWynagrodzenie = dblMinimalnaPodstawa
                                        ' This message gives no amount. The new value becomes
                                        ' visible only when the label is rewritten after the
                                        ' Select.
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, ponieważ jest ona większa od wartości minimalnej podstawy przewidzianej dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    End If
                                    ' This runs after the previous If and sees its result. Suppose
                                    ' the component total equals the limit exactly. The previous
                                    ' If has just set the base to that total, this test passes as
                                    ' well, and a second message is shown, though the value stays
                                    ' the same. When the base is at or above the limit and the
                                    ' component total is below it, only this test acts, and the
                                    ' base is set to the limit.
                                    If dblPodstawaWynagrodzenie >= dblOgraniczenie And dblMinimalnaPodstawa <= dblOgraniczenie Then
                                        ' With the limit 1294.35, a total of 1000.00 and a base of
                                        ' 1800.00 fail the If above, because the total is below
                                        ' the limit. They pass here, and the base is lowered to
                                        ' 1294.35. A base that already equals the limit also
                                        ' passes, gets the same value back, and still shows the
                                        ' message.
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                        dblPodstawaWynagrodzenie = dblOgraniczenie
                                    End If
                                End If
                            End If
                        ' The 2013 case repeats the 2012 structure with the amounts 1280 and 1600.
                        ' Only those numbers and the year in the messages differ. A change to the
                        ' rules therefore has to be made in each year case, in both tenure
                        ' branches, and again in the benefit block further down.
                        Case 2013
                            ' As in 2012, the checked branch settles the base with a single ElseIf
                            ' chain, so at most one message appears for it.
                            If chbPierwszyRokPracy.Checked Then
                                ' The first-year amount for 2013 is 1280. With list values 1 and 1
                                ' the limit is 1280.00 - 175.49 = 1104.51, because 175.488 rounds
                                ' to 175.49.
                                dblOgraniczenie = Format(Convert.ToDouble(1280 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' With list values 1 and 2 the first step gives 1280 × 1 / 2 =
                                ' 640.00. Then 6.4 × 13.71 = 87.744 rounds to 87.74, so the limit
                                ' is 552.26.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                ' Both sides were rounded to cents before this test, so a base of
                                ' 552.26 at that ratio counts as equal to the limit and is not
                                ' raised.
                                If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                    ' The amount in the message is formatted with "n2" after the
                                    ' raise, so it shows the new limit with the current culture's
                                    ' group separator.
                                    MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2013 roku dla pracowników w pierwszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                ElseIf dblPodstawaWynagrodzenie > dblMinimalnaPodstawa And dblMinimalnaPodstawa >= dblOgraniczenie Then
                                    ' As in 2012, the base drops to the component total only when
                                    ' that total is itself at or above the limit. Otherwise the
                                    ' next tests decide.
                                    MsgBox("Podstawa wynagrodzenia chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, która jest większa niż kwota minimalnej podstawy dla pracowników w pierwszym roku pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    dblPodstawaWynagrodzenie = dblMinimalnaPodstawa
                                ElseIf dblPodstawaWynagrodzenie > dblOgraniczenie And dblMinimalnaPodstawa < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    ' With the ratio 1 and 2, a total of 400.00 and a base of
                                    ' 700.00 end here at 552.26.
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                ElseIf dblMinimalnaPodstawa < dblOgraniczenie Then
                                    ' This is reached only when the base is exactly the limit and
                                    ' the total is below it, so the value does not change.
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została zwiększona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                End If
                            Else
                                ' Other employees in 2013 use 1600. With list values 1 and 1 the
                                ' limit is 1600.00 - 219.36 = 1380.64.
                                dblOgraniczenie = Format(Convert.ToDouble(1600 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' With list values 1 and 2 the first step gives 800.00. Then 8 ×
                                ' 13.71 = 109.68, so the limit is 690.32.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                ' At that ratio, a base of 600.00 is below 690.32, so it is raised
                                ' to 690.32 and the Else below is skipped.
                                If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                    MsgBox("Wprowadzona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2013 roku dla pracowników w drugim i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                Else
                                    ' This and the next If are separate, so both can act on one
                                    ' change.
                                    If dblPodstawaWynagrodzenie > dblMinimalnaPodstawa And dblMinimalnaPodstawa >= dblOgraniczenie Then
                                        ' With the limit 690.32, a total of 750.00 and a base of
                                        ' 900.00, the base becomes 750.00 here. The next If then
                                        ' fails because the total is above the limit.
                                        dblPodstawaWynagrodzenie = dblMinimalnaPodstawa
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, ponieważ jest ona większa od wartości minimalnej podstawy przewidzianej dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    End If
                                    ' With the same limit, a total of 500.00 and a base of 900.00
                                    ' skip the If above and are lowered here to 690.32.
                                    If dblPodstawaWynagrodzenie >= dblOgraniczenie And dblMinimalnaPodstawa <= dblOgraniczenie Then
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                        dblPodstawaWynagrodzenie = dblOgraniczenie
                                    End If
                                End If
                            End If
                        ' The 2014 case uses 1344 for first-year employees and 1680 otherwise,
                        ' with the same structure as the earlier years.
                        Case 2014
                            If chbPierwszyRokPracy.Checked Then
                                ' The first-year amount for 2014 is 1344. With list values 1 and 1
                                ' the limit is 1344.00 - 184.26 = 1159.74.
                                dblOgraniczenie = Format(Convert.ToDouble(1344 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' With list values 1 and 2 the first step gives 672.00. Then 6.72
                                ' × 13.71 = 92.1312 rounds to 92.13, so the limit is 579.87.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                    ' The base takes the rounded limit, so the label written after
                                    ' the Select shows exactly the amount quoted in the message.
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                    MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2014 roku dla pracowników w pierwszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                ElseIf dblPodstawaWynagrodzenie > dblMinimalnaPodstawa And dblMinimalnaPodstawa >= dblOgraniczenie Then
                                    MsgBox("Podstawa wynagrodzenia chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, która jest większa niż kwota minimalnej podstawy dla pracowników w pierwszym roku pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    ' This is the only assignment in the chain that can leave the
                                    ' base above the limit, and it does so only when the total is
                                    ' at or above that limit.
                                    dblPodstawaWynagrodzenie = dblMinimalnaPodstawa
                                ElseIf dblPodstawaWynagrodzenie > dblOgraniczenie And dblMinimalnaPodstawa < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    ' With the limit 579.87, a total of 500.00 and a base of
                                    ' 800.00 end here at 579.87.
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                ElseIf dblMinimalnaPodstawa < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została zwiększona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                End If
                            Else
                                ' Other employees in 2014 use 1680. With list values 1 and 1 the
                                ' limit is 1680.00 - 230.33 = 1449.67.
                                dblOgraniczenie = Format(Convert.ToDouble(1680 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' With list values 1 and 2 the first step gives 840.00. Then 8.4 ×
                                ' 13.71 = 115.164 rounds to 115.16, so the limit is 724.84.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                    MsgBox("Wprowadzona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2014 roku dla pracowników w drugim i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                Else
                                    ' With the limit 724.84, a total of exactly 724.84 and a base
                                    ' of 900.00 pass here, and the base becomes 724.84. The next
                                    ' If passes as well, so two messages appear and the value
                                    ' stays 724.84.
                                    If dblPodstawaWynagrodzenie > dblMinimalnaPodstawa And dblMinimalnaPodstawa >= dblOgraniczenie Then
                                        dblPodstawaWynagrodzenie = dblMinimalnaPodstawa
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, ponieważ jest ona większa od wartości minimalnej podstawy przewidzianej dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    End If
                                    ' The >= and <= make this test inclusive, unlike the strict
                                    ' tests in the first-year chain. So a base that already equals
                                    ' the limit is reassigned, and the message still shows.
                                    If dblPodstawaWynagrodzenie >= dblOgraniczenie And dblMinimalnaPodstawa <= dblOgraniczenie Then
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                        dblPodstawaWynagrodzenie = dblOgraniczenie
                                    End If
                                End If
                            End If
                        ' The 2015 case uses 1400 for first-year employees and 1750 otherwise.
                        Case 2015
                            If chbPierwszyRokPracy.Checked Then
                                ' The first-year amount for 2015 is 1400. With list values 1 and 1
                                ' the limit is 1400.00 - 191.94 = 1208.06.
                                dblOgraniczenie = Format(Convert.ToDouble(1400 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' With list values 1 and 2 the first step gives 700.00. Then 7 ×
                                ' 13.71 = 95.97, so the limit is 604.03.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                    MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2015 roku dla pracowników w pierwszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                ElseIf dblPodstawaWynagrodzenie > dblMinimalnaPodstawa And dblMinimalnaPodstawa >= dblOgraniczenie Then
                                    MsgBox("Podstawa wynagrodzenia chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, która jest większa niż kwota minimalnej podstawy dla pracowników w pierwszym roku pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    ' With that limit, a total of 650.00 and a base of 800.00 end
                                    ' here at 650.00.
                                    dblPodstawaWynagrodzenie = dblMinimalnaPodstawa
                                ElseIf dblPodstawaWynagrodzenie > dblOgraniczenie And dblMinimalnaPodstawa < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    ' With a total of 500.00 and a base of 800.00, the base ends
                                    ' at 604.03.
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                ElseIf dblMinimalnaPodstawa < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została zwiększona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    ' With the base equal to 604.03 and a total below it, this
                                    ' assigns the same value again.
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                End If
                            Else
                                ' Other employees in 2015 use 1750. With list values 1 and 2 the
                                ' limit is 875.00 - 119.96 = 755.04.
                                dblOgraniczenie = Format(Convert.ToDouble(1750 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' With list values 3 and 4, 1750 × 3 = 5250 is computed in
                                ' Integer, and / gives 1312.50. Then 13.125 × 13.71 = 179.94375
                                ' rounds to 179.94, so the limit is 1132.56.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                    ' A base below 1132.56 at that ratio is raised here, and
                                    ' neither lowering test runs on this change.
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                    MsgBox("Wprowadzona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2015 roku dla pracowników w drugim i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                Else
                                    ' With that limit, a total of 1200.00 and a base of 1400.00
                                    ' end at 1200.00 after this If alone.
                                    If dblPodstawaWynagrodzenie > dblMinimalnaPodstawa And dblMinimalnaPodstawa >= dblOgraniczenie Then
                                        dblPodstawaWynagrodzenie = dblMinimalnaPodstawa
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, ponieważ jest ona większa od wartości minimalnej podstawy przewidzianej dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    End If
                                    ' A total of 1000.00 with a base of 1400.00 skips the If above
                                    ' and is lowered here to 1132.56.
                                    If dblPodstawaWynagrodzenie >= dblOgraniczenie And dblMinimalnaPodstawa <= dblOgraniczenie Then
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                        dblPodstawaWynagrodzenie = dblOgraniczenie
                                    End If
                                End If
                            End If
                        ' The 2016 case uses 1480 for first-year employees and 1850 otherwise.
                        Case 2016
                            If chbPierwszyRokPracy.Checked Then
                                ' The first-year amount for 2016 is 1480. With list values 1 and 1
                                ' the limit is 1480.00 - 202.91 = 1277.09.
                                dblOgraniczenie = Format(Convert.ToDouble(1480 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' With list values 1 and 2 the first step gives 740.00. Then 7.4 ×
                                ' 13.71 = 101.454 rounds to 101.45, so the limit is 638.55.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                    MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2016 roku dla pracowników w pierwszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                ElseIf dblPodstawaWynagrodzenie > dblMinimalnaPodstawa And dblMinimalnaPodstawa >= dblOgraniczenie Then
                                    MsgBox("Podstawa wynagrodzenia chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, która jest większa niż kwota minimalnej podstawy dla pracowników w pierwszym roku pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    ' With the limit 638.55, a total of 700.00 and a base of
                                    ' 900.00 end here at 700.00.
                                    dblPodstawaWynagrodzenie = dblMinimalnaPodstawa
                                ElseIf dblPodstawaWynagrodzenie > dblOgraniczenie And dblMinimalnaPodstawa < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    ' A total of 600.00 with a base of 900.00 ends here at 638.55.
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                ElseIf dblMinimalnaPodstawa < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została zwiększona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                End If
                            Else
                                ' Other employees in 2016 use 1850. With list values 1 and 2 the
                                ' limit is 925.00 - 126.82 = 798.18.
                                dblOgraniczenie = Format(Convert.ToDouble(1850 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' With list values 3 and 4, 1850 × 3 = 5550, and / 4 gives
                                ' 1387.50. Then 13.875 × 13.71 = 190.22625 rounds to 190.23, so
                                ' the limit is 1197.27.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                    ' The message names the second and later years of work, which
                                    ' matches the unchecked box.
                                    MsgBox("Wprowadzona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2016 roku dla pracowników w drugim i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                Else
                                    If dblPodstawaWynagrodzenie > dblMinimalnaPodstawa And dblMinimalnaPodstawa >= dblOgraniczenie Then
                                        ' With the limit 1197.27, a total of 1300.00 and a base of
                                        ' 1500.00 end here at 1300.00.
                                        dblPodstawaWynagrodzenie = dblMinimalnaPodstawa
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, ponieważ jest ona większa od wartości minimalnej podstawy przewidzianej dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    End If
                                    If dblPodstawaWynagrodzenie >= dblOgraniczenie And dblMinimalnaPodstawa <= dblOgraniczenie Then
                                        ' A total of 1100.00 with a base of 1500.00 skips the If
                                        ' above and ends here at 1197.27.
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                        dblPodstawaWynagrodzenie = dblOgraniczenie
                                    End If
                                End If
                            End If
                        ' In the 2017 case both branches use 2000. The tenure box therefore no
                        ' longer changes the limit, only which chain runs and which messages
                        ' appear.
                        Case 2017
                            If chbPierwszyRokPracy.Checked Then
                                ' From 2017 on, the first-year amount equals the amount for other
                                ' employees, 2000 here, so both branches give the same limit. With
                                ' list values 1 and 1 that is 2000.00 - 274.20 = 1725.80. The
                                ' branches still differ in how they lower the base: one uses an
                                ' ElseIf chain, the other uses separate Ifs.
                                dblOgraniczenie = Format(Convert.ToDouble(2000 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' With list values 3 and 4 the first step gives 1500.00. Then 15 ×
                                ' 13.71 = 205.65, so the limit is 1294.35.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                    ' The first sentence of this message appears only in the
                                    ' first-year branch from 2017 on. It says that first-year
                                    ' employees now get 100 percent of the minimum wage and that
                                    ' the 80 percent limit was removed. vbNewLine puts the usual
                                    ' text on a second line.
                                    MsgBox("Od 1 stycznia 2017 r. osoby pracujące w pierwszym roku pracy mają prawo do 100% minimalnego wynagrodzenia. Limit 80% został zniesiony." & vbNewLine & "Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2017 roku i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                ElseIf dblPodstawaWynagrodzenie > dblMinimalnaPodstawa And dblMinimalnaPodstawa >= dblOgraniczenie Then
                                    ' From 2017 on, this message no longer mentions first-year
                                    ' employees.
                                    MsgBox("Podstawa wynagrodzenia chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, która jest większa niż kwota minimalnej podstawy dla pracowników.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    ' With the limit 1294.35, a total of 1400.00 and a base of
                                    ' 1800.00 end here at 1400.00.
                                    dblPodstawaWynagrodzenie = dblMinimalnaPodstawa
                                ElseIf dblPodstawaWynagrodzenie > dblOgraniczenie And dblMinimalnaPodstawa < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    ' A total of 1000.00 with a base of 1800.00 ends here at
                                    ' 1294.35.
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                ElseIf dblMinimalnaPodstawa < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została zwiększona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                End If
                            Else
                                ' This uses the same 2000 as the first-year branch, so the limit
                                ' matches it for the same ratio.
                                dblOgraniczenie = Format(Convert.ToDouble(2000 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' Traced case by case, this two-If branch ends with the same base
                                ' as the first-year chain for the same inputs. Only the messages
                                ' differ. For example, with a total equal to the limit and a base
                                ' above it, the chain shows one message and this branch shows two,
                                ' and both end at the limit.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                    ' This message lacks the opening sentence about the 2017
                                    ' change, which appears only in the first-year branch.
                                    MsgBox("Wprowadzona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2017 roku i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                Else
                                    If dblPodstawaWynagrodzenie > dblMinimalnaPodstawa And dblMinimalnaPodstawa >= dblOgraniczenie Then
                                        ' With the limit 1294.35, a total of 1500.00 and a base of
                                        ' 1700.00 end here at 1500.00. The next If fails because
                                        ' the total is above the limit.
                                        dblPodstawaWynagrodzenie = dblMinimalnaPodstawa
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, ponieważ jest ona większa od wartości minimalnej podstawy przewidzianej dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    End If
                                    ' A total of 1200.00 with a base of 1700.00 skips the If above
                                    ' and is lowered here to 1294.35.
                                    If dblPodstawaWynagrodzenie >= dblOgraniczenie And dblMinimalnaPodstawa <= dblOgraniczenie Then
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                        dblPodstawaWynagrodzenie = dblOgraniczenie
                                    End If
                                End If
                            End If
                        ' The 2018 case uses 2100 in both branches.
                        Case 2018
                            If chbPierwszyRokPracy.Checked Then
                                ' The amount for 2018 is 2100 in both branches. With list values 1
                                ' and 1 the limit is 2100.00 - 287.91 = 1812.09.
                                dblOgraniczenie = Format(Convert.ToDouble(2100 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' With list values 3 and 4, 2100 × 3 = 6300, and / 4 gives
                                ' 1575.00. Then 15.75 × 13.71 = 215.9325 rounds to 215.93, so the
                                ' limit is 1359.07.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                    MsgBox("Od 1 stycznia 2017 r. osoby pracujące w pierwszym roku pracy mają prawo do 100% minimalnego wynagrodzenia. Limit 80% został zniesiony." & vbNewLine & "Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2018 roku i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                ElseIf dblPodstawaWynagrodzenie > dblMinimalnaPodstawa And dblMinimalnaPodstawa >= dblOgraniczenie Then
                                    MsgBox("Podstawa wynagrodzenia chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, która jest większa niż kwota minimalnej podstawy dla pracowników.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    ' With the limit 1359.07, a total of 1500.00 and a base of
                                    ' 2000.00 end here at 1500.00.
                                    dblPodstawaWynagrodzenie = dblMinimalnaPodstawa
                                ElseIf dblPodstawaWynagrodzenie > dblOgraniczenie And dblMinimalnaPodstawa < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    ' A total of 1200.00 with a base of 2000.00 ends here at
                                    ' 1359.07.
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                ElseIf dblMinimalnaPodstawa < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została zwiększona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                End If
                            Else
                                ' This uses the same amount and steps as the checked branch, so
                                ' the limit is the same for the same ratio.
                                dblOgraniczenie = Format(Convert.ToDouble(2100 * intEtatPierwsze / intEtatDrugie), "0.00")
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                    MsgBox("Wprowadzona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2018 roku i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                Else
                                    If dblPodstawaWynagrodzenie > dblMinimalnaPodstawa And dblMinimalnaPodstawa >= dblOgraniczenie Then
                                        ' With the limit 1359.07, a total of 1500.00 and a base of
                                        ' 2000.00 end at 1500.00, and the next If fails.
                                        dblPodstawaWynagrodzenie = dblMinimalnaPodstawa
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, ponieważ jest ona większa od wartości minimalnej podstawy przewidzianej dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    End If
                                    If dblPodstawaWynagrodzenie >= dblOgraniczenie And dblMinimalnaPodstawa <= dblOgraniczenie Then
                                        ' A total of 1200.00 with a base of 2000.00 ends here at
                                        ' 1359.07. A total of exactly 1359.07 passes both Ifs and
                                        ' shows two messages.
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                        dblPodstawaWynagrodzenie = dblOgraniczenie
                                    End If
                                End If
                            End If
                        ' The 2019 case uses 2250 in both branches.
                        Case 2019
                            If chbPierwszyRokPracy.Checked Then
                                ' The amount for 2019 is 2250 in both branches. With list values 1
                                ' and 2 the limit is 1125.00 - 154.24 = 970.76.
                                dblOgraniczenie = Format(Convert.ToDouble(2250 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' With list values 3 and 4, 2250 × 3 = 6750, and / 4 gives
                                ' 1687.50. Then 16.875 × 13.71 = 231.35625 rounds to 231.36, so
                                ' the limit is 1456.14.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                    MsgBox("Od 1 stycznia 2017 r. osoby pracujące w pierwszym roku pracy mają prawo do 100% minimalnego wynagrodzenia. Limit 80% został zniesiony." & vbNewLine & "Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2019 roku i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                ElseIf dblPodstawaWynagrodzenie > dblMinimalnaPodstawa And dblMinimalnaPodstawa >= dblOgraniczenie Then
                                    MsgBox("Podstawa wynagrodzenia chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, która jest większa niż kwota minimalnej podstawy dla pracowników.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    ' With the limit 1456.14, a total of 1600.00 and a base of
                                    ' 2000.00 end here at 1600.00.
                                    dblPodstawaWynagrodzenie = dblMinimalnaPodstawa
                                ElseIf dblPodstawaWynagrodzenie > dblOgraniczenie And dblMinimalnaPodstawa < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    ' A total of 1300.00 with a base of 2000.00 ends here at
                                    ' 1456.14.
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                ElseIf dblMinimalnaPodstawa < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została zwiększona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                End If
                            Else
                                ' The amount and steps match the checked branch, so both tenure
                                ' branches give 1456.14 for list values 3 and 4.
                                dblOgraniczenie = Format(Convert.ToDouble(2250 * intEtatPierwsze / intEtatDrugie), "0.00")
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                    dblPodstawaWynagrodzenie = dblOgraniczenie
                                    MsgBox("Wprowadzona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2019 roku i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                Else
                                    If dblPodstawaWynagrodzenie > dblMinimalnaPodstawa And dblMinimalnaPodstawa >= dblOgraniczenie Then
                                        ' With the limit 1456.14, a total of 1600.00 and a base of
                                        ' 2000.00 end here at 1600.00, and the next If fails.
                                        dblPodstawaWynagrodzenie = dblMinimalnaPodstawa
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, ponieważ jest ona większa od wartości minimalnej podstawy przewidzianej dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                    End If
                                    If dblPodstawaWynagrodzenie >= dblOgraniczenie And dblMinimalnaPodstawa <= dblOgraniczenie Then
                                        ' This is the last test of the sick-pay Select. Whatever
                                        ' it leaves is written to the label right after End
                                        ' Select.
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy wynagrodzenia chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa wynagrodzeń chorobowych")
                                        dblPodstawaWynagrodzenie = dblOgraniczenie
                                    End If
                                End If
                            End If
                    End Select
                    ' This is written with "n2", which adds group separators; the next change
                    ' reads the text back with TryParse. It runs for every year, so even an
                    ' unchanged base is rewritten in this format.
                    lblSumaPodstawaWynagrodzenie.Text = dblPodstawaWynagrodzenie.ToString("n2")
                End If
                'Ograniczenie podstawy zasiłku chorobowego przy zmianie etatów w kolejności rosnącej (180%,120%) dla wszystkich kwalifikujących się pracowników
                If lblSumaPodstawaZasiłek.Text > 0 Then
                    ' This block does not depend on the sick-pay block. It runs whenever the
                    ' benefit label holds a positive number, even when the sick-pay label was zero
                    ' and skipped. The text read here was written with "n2" by this handler on an
                    ' earlier change, and a failed parse leaves zero.
                    Double.TryParse(lblSumaPodstawaZasiłek.Text, dblPodstawaZasiłek)
                    ' This rounds through a "0.00" string, the same way as the sick-pay base.
                    Double.TryParse(Format(dblPodstawaZasiłek, "0.00"), dblPodstawaZasiłek)
                    ' The list values are parsed again because this block can run when the
                    ' sick-pay block above was skipped. A text that is not an integer gives zero.
                    Integer.TryParse(cmbEtatPierwsze.Text, intEtatPierwsze)
                    ' The denominator is read before the Select, so every year case here sees the
                    ' same ratio as the sick-pay block on this change.
                    Integer.TryParse(cmbEtatDrugie.Text, intEtatDrugie)
                    ' This is the sum of the benefit components from the same three component
                    ' forms. These are fields separate from the sick-pay components.
                    Dim dblMinimalnaPodstawaZasiłek As Double = frmSkładnikiMiesięczne.dblPodstawaZasiłek + _
                    frmSkładnikiKwartalne.dblPodstawaZasiłkówKwartalna + frmSkładnkiRoczne.dblPodstawaZasiłkówRoczna
                    ' This is rounded to two decimals to match the precision of the limit.
                    Double.TryParse(Format(dblMinimalnaPodstawaZasiłek, "0.00"), dblMinimalnaPodstawaZasiłek)
                    ' As above, only 2012 to 2019 change the value; other years only reformat it.
                    Select Case frmZwolnienia.intRok
                        ' The year cases of this block use the same amounts as the sick-pay block,
                        ' 1200 and 1500 for 2012.
                        Case 2012
                            If chbPierwszyRokPracy.Checked Then
                                ' The yearly amounts, ratio and 13.71 percent deduction are the
                                ' same as in the sick-pay block. For a given year, tenure and
                                ' ratio, both bases face the same limit.
                                dblOgraniczenie = Format(Convert.ToDouble(1200 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' dblOgraniczenie is a shared form field, and this block
                                ' overwrites the value the sick-pay block left there. Both blocks
                                ' use the same amount, ratio and deduction, so when both run on
                                ' one change the stored value ends the same either way.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                ' This is an exclusive ElseIf chain, as in the sick-pay block, so
                                ' at most one message is shown.
                                If dblPodstawaZasiłek < dblOgraniczenie Then
                                    ' The value is raised before the message, so the message shows
                                    ' the new amount.
                                    dblPodstawaZasiłek = dblOgraniczenie
                                    ' MsgBox is modal, and each block shows its own messages. So
                                    ' one list change can bring up a message for the sick-pay base
                                    ' and then another for the benefit base.
                                    MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2012 roku dla pracowników w pierwszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                ElseIf dblPodstawaZasiłek > dblMinimalnaPodstawaZasiłek And dblMinimalnaPodstawaZasiłek >= dblOgraniczenie Then
                                    ' With list values 1 and 1 the limit is 1035.48. A benefit
                                    ' total of 1100.00 and a benefit base of 1300.00 end here at
                                    ' 1100.00.
                                    MsgBox("Podstawa zasiłku chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, która jest większa niż kwota minimalnej podstawy dla pracowników w pierwszym roku pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    dblPodstawaZasiłek = dblMinimalnaPodstawaZasiłek
                                ElseIf dblPodstawaZasiłek > dblOgraniczenie And dblMinimalnaPodstawaZasiłek < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    ' With a benefit total of 800.00 and a base of 1300.00, the
                                    ' base ends at the limit 1035.48.
                                    dblPodstawaZasiłek = dblOgraniczenie
                                ElseIf dblMinimalnaPodstawaZasiłek < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została zwiększona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    ' This is reached only when the benefit base equals the limit
                                    ' exactly and its total is below it, so the value is
                                    ' unchanged.
                                    dblPodstawaZasiłek = dblOgraniczenie
                                End If
                            Else
                                ' Other employees in 2012 use 1500, giving 1294.35 with list
                                ' values 1 and 1, the same as for the sick-pay base.
                                dblOgraniczenie = Format(Convert.ToDouble(1500 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' As in the sick-pay block, the String from Format is converted
                                ' back to Double implicitly, in the subtraction and in the
                                ' assignment.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                ' A benefit base below the limit is raised here, and the Else with
                                ' both lowering tests is skipped for this change.
                                If dblPodstawaZasiłek < dblOgraniczenie Then
                                    dblPodstawaZasiłek = dblOgraniczenie
                                    MsgBox("Wprowadzona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2012 roku dla pracowników w drugim i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                Else
                                    ' These two are separate Ifs, so both can act on one change.
                                    If dblPodstawaZasiłek > dblMinimalnaPodstawaZasiłek And dblMinimalnaPodstawaZasiłek >= dblOgraniczenie Then
                                        ' With list values 1 and 1 the limit is 1294.35. A benefit
                                        ' total of 1400.00 and a base of 1600.00 end here at
                                        ' 1400.00, and the next If fails.
                                        dblPodstawaZasiłek = dblMinimalnaPodstawaZasiłek
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, ponieważ jest ona większa od wartości minimalnej podstawy przewidzianej dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    End If
                                    ' This sees the result of the If above. If the component total
                                    ' equals the limit, two messages appear and the value stays
                                    ' the same.
                                    If dblPodstawaZasiłek >= dblOgraniczenie And dblMinimalnaPodstawaZasiłek <= dblOgraniczenie Then
                                        ' A benefit total of 1200.00 with a base of 1600.00 skips
                                        ' the If above and is lowered here to 1294.35.
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                        dblPodstawaZasiłek = dblOgraniczenie
                                    End If
                                End If
                            End If
                        ' For 2013 the benefit amounts are 1280 and 1600, the same as in the
                        ' sick-pay block for that year.
                        Case 2013
                            If chbPierwszyRokPracy.Checked Then
                                ' The 2013 first-year amount is 1280, giving 1104.51 with list
                                ' values 1 and 1.
                                dblOgraniczenie = Format(Convert.ToDouble(1280 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' With list values 1 and 2 the limit is 552.26, the same as for
                                ' the sick-pay base at that ratio.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaZasiłek < dblOgraniczenie Then
                                    dblPodstawaZasiłek = dblOgraniczenie
                                    MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2013 roku dla pracowników w pierwszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                ElseIf dblPodstawaZasiłek > dblMinimalnaPodstawaZasiłek And dblMinimalnaPodstawaZasiłek >= dblOgraniczenie Then
                                    MsgBox("Podstawa zasiłku chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, która jest większa niż kwota minimalnej podstawy dla pracowników w pierwszym roku pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    ' With that limit, a benefit total of 600.00 and a base of
                                    ' 700.00 end here at 600.00.
                                    dblPodstawaZasiłek = dblMinimalnaPodstawaZasiłek
                                ElseIf dblPodstawaZasiłek > dblOgraniczenie And dblMinimalnaPodstawaZasiłek < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    ' A benefit total of 500.00 with a base of 700.00 ends here at
                                    ' 552.26.
                                    dblPodstawaZasiłek = dblOgraniczenie
                                ElseIf dblMinimalnaPodstawaZasiłek < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została zwiększona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    dblPodstawaZasiłek = dblOgraniczenie
                                End If
                            Else
                                ' Other employees in 2013 use 1600, giving 1380.64 with list
                                ' values 1 and 1.
                                dblOgraniczenie = Format(Convert.ToDouble(1600 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' With list values 1 and 2 the limit is 690.32.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaZasiłek < dblOgraniczenie Then
                                    dblPodstawaZasiłek = dblOgraniczenie
                                    ' This message names the second and later years of work. Its
                                    ' title marks it as a benefit message, unlike the sick-pay
                                    ' messages with the same wording.
                                    MsgBox("Wprowadzona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2013 roku dla pracowników w drugim i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                Else
                                    ' As in every unchecked branch, this If and the next both run
                                    ' only after a base at or above the limit, so the benefit base
                                    ' cannot end below the limit.
                                    If dblPodstawaZasiłek > dblMinimalnaPodstawaZasiłek And dblMinimalnaPodstawaZasiłek >= dblOgraniczenie Then
                                        dblPodstawaZasiłek = dblMinimalnaPodstawaZasiłek
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, ponieważ jest ona większa od wartości minimalnej podstawy przewidzianej dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    End If
                                    If dblPodstawaZasiłek >= dblOgraniczenie And dblMinimalnaPodstawaZasiłek <= dblOgraniczenie Then
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                        dblPodstawaZasiłek = dblOgraniczenie
                                    End If
                                End If
                            End If
                        ' For 2014 the benefit amounts are 1344 and 1680.
                        Case 2014
                            If chbPierwszyRokPracy.Checked Then
                                ' The 2014 first-year amount is 1344, giving 1159.74 with list
                                ' values 1 and 1.
                                dblOgraniczenie = Format(Convert.ToDouble(1344 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' With list values 1 and 2 the limit is 579.87.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaZasiłek < dblOgraniczenie Then
                                    dblPodstawaZasiłek = dblOgraniczenie
                                    MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2014 roku dla pracowników w pierwszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                ElseIf dblPodstawaZasiłek > dblMinimalnaPodstawaZasiłek And dblMinimalnaPodstawaZasiłek >= dblOgraniczenie Then
                                    MsgBox("Podstawa zasiłku chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, która jest większa niż kwota minimalnej podstawy dla pracowników w pierwszym roku pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    ' With that limit, a benefit total of 650.00 and a base of
                                    ' 900.00 end here at 650.00.
                                    dblPodstawaZasiłek = dblMinimalnaPodstawaZasiłek
                                ElseIf dblPodstawaZasiłek > dblOgraniczenie And dblMinimalnaPodstawaZasiłek < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    ' A benefit total of 500.00 with a base of 900.00 ends here at
                                    ' 579.87.
                                    dblPodstawaZasiłek = dblOgraniczenie
                                ElseIf dblMinimalnaPodstawaZasiłek < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została zwiększona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    dblPodstawaZasiłek = dblOgraniczenie
                                End If
                            Else
                                ' Other employees in 2014 use 1680, giving 1449.67 with list
                                ' values 1 and 1.
                                dblOgraniczenie = Format(Convert.ToDouble(1680 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' With list values 1 and 2 the limit is 724.84.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaZasiłek < dblOgraniczenie Then
                                    dblPodstawaZasiłek = dblOgraniczenie
                                    MsgBox("Wprowadzona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2014 roku dla pracowników w drugim i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                Else
                                    If dblPodstawaZasiłek > dblMinimalnaPodstawaZasiłek And dblMinimalnaPodstawaZasiłek >= dblOgraniczenie Then
                                        ' With that limit, a benefit total of 800.00 and a base of
                                        ' 1000.00 end here at 800.00.
                                        dblPodstawaZasiłek = dblMinimalnaPodstawaZasiłek
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, ponieważ jest ona większa od wartości minimalnej podstawy przewidzianej dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    End If
                                    ' A benefit total of 700.00 with a base of 1000.00 is lowered
                                    ' here to 724.84.
                                    If dblPodstawaZasiłek >= dblOgraniczenie And dblMinimalnaPodstawaZasiłek <= dblOgraniczenie Then
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                        dblPodstawaZasiłek = dblOgraniczenie
                                    End If
                                End If
                            End If
                        ' For 2015 the benefit amounts are 1400 and 1750.
                        Case 2015
                            If chbPierwszyRokPracy.Checked Then
                                ' The 2015 first-year amount is 1400, giving 1208.06 with list
                                ' values 1 and 1.
                                dblOgraniczenie = Format(Convert.ToDouble(1400 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' With list values 1 and 2 the limit is 604.03.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaZasiłek < dblOgraniczenie Then
                                    dblPodstawaZasiłek = dblOgraniczenie
                                    MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2015 roku dla pracowników w pierwszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                ElseIf dblPodstawaZasiłek > dblMinimalnaPodstawaZasiłek And dblMinimalnaPodstawaZasiłek >= dblOgraniczenie Then
                                    MsgBox("Podstawa zasiłku chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, która jest większa niż kwota minimalnej podstawy dla pracowników w pierwszym roku pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    ' With that limit, a benefit total of 650.00 and a base of
                                    ' 800.00 end here at 650.00.
                                    dblPodstawaZasiłek = dblMinimalnaPodstawaZasiłek
                                ElseIf dblPodstawaZasiłek > dblOgraniczenie And dblMinimalnaPodstawaZasiłek < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    dblPodstawaZasiłek = dblOgraniczenie
                                ElseIf dblMinimalnaPodstawaZasiłek < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została zwiększona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    dblPodstawaZasiłek = dblOgraniczenie
                                End If
                            Else
                                ' Other employees in 2015 use 1750, giving 755.04 with list values
                                ' 1 and 2.
                                dblOgraniczenie = Format(Convert.ToDouble(1750 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' With list values 3 and 4 the limit is 1132.56.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaZasiłek < dblOgraniczenie Then
                                    dblPodstawaZasiłek = dblOgraniczenie
                                    MsgBox("Wprowadzona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2015 roku dla pracowników w drugim i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                Else
                                    If dblPodstawaZasiłek > dblMinimalnaPodstawaZasiłek And dblMinimalnaPodstawaZasiłek >= dblOgraniczenie Then
                                        ' With that limit, a benefit total of 1200.00 and a base
                                        ' of 1400.00 end here at 1200.00.
                                        dblPodstawaZasiłek = dblMinimalnaPodstawaZasiłek
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, ponieważ jest ona większa od wartości minimalnej podstawy przewidzianej dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    End If
                                    ' A benefit total of 1000.00 with a base of 1400.00 is lowered
                                    ' here to 1132.56.
                                    If dblPodstawaZasiłek >= dblOgraniczenie And dblMinimalnaPodstawaZasiłek <= dblOgraniczenie Then
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                        dblPodstawaZasiłek = dblOgraniczenie
                                    End If
                                End If
                            End If
                        ' For 2016 the benefit amounts are 1480 and 1850.
                        Case 2016
                            If chbPierwszyRokPracy.Checked Then
                                ' The 2016 first-year amount is 1480, giving 1277.09 with list
                                ' values 1 and 1.
                                dblOgraniczenie = Format(Convert.ToDouble(1480 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' With list values 1 and 2 the limit is 638.55.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaZasiłek < dblOgraniczenie Then
                                    dblPodstawaZasiłek = dblOgraniczenie
                                    MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2016 roku dla pracowników w pierwszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                ElseIf dblPodstawaZasiłek > dblMinimalnaPodstawaZasiłek And dblMinimalnaPodstawaZasiłek >= dblOgraniczenie Then
                                    MsgBox("Podstawa zasiłku chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, która jest większa niż kwota minimalnej podstawy dla pracowników w pierwszym roku pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    ' With that limit, a benefit total of 700.00 and a base of
                                    ' 900.00 end here at 700.00.
                                    dblPodstawaZasiłek = dblMinimalnaPodstawaZasiłek
                                ElseIf dblPodstawaZasiłek > dblOgraniczenie And dblMinimalnaPodstawaZasiłek < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    dblPodstawaZasiłek = dblOgraniczenie
                                ElseIf dblMinimalnaPodstawaZasiłek < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została zwiększona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    dblPodstawaZasiłek = dblOgraniczenie
                                End If
                            Else
                                ' Other employees in 2016 use 1850, giving 798.18 with list values
                                ' 1 and 2.
                                dblOgraniczenie = Format(Convert.ToDouble(1850 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' With list values 3 and 4 the limit is 1197.27.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaZasiłek < dblOgraniczenie Then
                                    dblPodstawaZasiłek = dblOgraniczenie
                                    MsgBox("Wprowadzona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2016 roku dla pracowników w drugim i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                Else
                                    If dblPodstawaZasiłek > dblMinimalnaPodstawaZasiłek And dblMinimalnaPodstawaZasiłek >= dblOgraniczenie Then
                                        dblPodstawaZasiłek = dblMinimalnaPodstawaZasiłek
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, ponieważ jest ona większa od wartości minimalnej podstawy przewidzianej dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    End If
                                    ' A benefit total of 1100.00 with a base of 1500.00 ends here
                                    ' at 1197.27.
                                    If dblPodstawaZasiłek >= dblOgraniczenie And dblMinimalnaPodstawaZasiłek <= dblOgraniczenie Then
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                        dblPodstawaZasiłek = dblOgraniczenie
                                    End If
                                End If
                            End If
                        ' From 2017 on, both tenure branches of the benefit block use one amount,
                        ' 2000 for this year.
                        Case 2017
                            If chbPierwszyRokPracy.Checked Then
                                ' From 2017 on, both tenure branches use the same amount, 2000
                                ' here, giving 1725.80 with list values 1 and 1.
                                dblOgraniczenie = Format(Convert.ToDouble(2000 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' With list values 3 and 4 the limit is 1294.35.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaZasiłek < dblOgraniczenie Then
                                    dblPodstawaZasiłek = dblOgraniczenie
                                    ' Only the first-year branch adds the opening sentence about
                                    ' the 2017 change before the usual text.
                                    MsgBox("Od 1 stycznia 2017 r. osoby pracujące w pierwszym roku pracy mają prawo do 100% minimalnego wynagrodzenia. Limit 80% został zniesiony." & vbNewLine & "Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2017 roku i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                ElseIf dblPodstawaZasiłek > dblMinimalnaPodstawaZasiłek And dblMinimalnaPodstawaZasiłek >= dblOgraniczenie Then
                                    ' This message, unlike the earlier years', does not name
                                    ' first-year employees.
                                    MsgBox("Podstawa zasiłku chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, która jest większa niż kwota minimalnej podstawy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    dblPodstawaZasiłek = dblMinimalnaPodstawaZasiłek
                                ElseIf dblPodstawaZasiłek > dblOgraniczenie And dblMinimalnaPodstawaZasiłek < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    dblPodstawaZasiłek = dblOgraniczenie
                                ElseIf dblMinimalnaPodstawaZasiłek < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została zwiększona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    dblPodstawaZasiłek = dblOgraniczenie
                                End If
                            Else
                                ' As in the sick-pay block, this unchecked branch reaches the same
                                ' final benefit base as the checked one for the same inputs. Only
                                ' the messages differ.
                                dblOgraniczenie = Format(Convert.ToDouble(2000 * intEtatPierwsze / intEtatDrugie), "0.00")
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaZasiłek < dblOgraniczenie Then
                                    dblPodstawaZasiłek = dblOgraniczenie
                                    MsgBox("Wprowadzona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2017 roku i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                Else
                                    ' With the limit 1294.35, a benefit total of 1400.00 and a
                                    ' base of 1800.00 end here at 1400.00.
                                    If dblPodstawaZasiłek > dblMinimalnaPodstawaZasiłek And dblMinimalnaPodstawaZasiłek >= dblOgraniczenie Then
                                        dblPodstawaZasiłek = dblMinimalnaPodstawaZasiłek
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, ponieważ jest ona większa od wartości minimalnej podstawy przewidzianej dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    End If
                                    If dblPodstawaZasiłek >= dblOgraniczenie And dblMinimalnaPodstawaZasiłek <= dblOgraniczenie Then
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                        dblPodstawaZasiłek = dblOgraniczenie
                                    End If
                                End If
                            End If
                        ' For 2018 the benefit amount is 2100 in both branches.
                        Case 2018
                            If chbPierwszyRokPracy.Checked Then
                                ' The amount for 2018 is 2100 in both branches, giving 1812.09
                                ' with list values 1 and 1.
                                dblOgraniczenie = Format(Convert.ToDouble(2100 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' With list values 3 and 4 the limit is 1359.07.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaZasiłek < dblOgraniczenie Then
                                    dblPodstawaZasiłek = dblOgraniczenie
                                    MsgBox("Od 1 stycznia 2017 r. osoby pracujące w pierwszym roku pracy mają prawo do 100% minimalnego wynagrodzenia. Limit 80% został zniesiony." & vbNewLine & "Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2018 roku i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                ElseIf dblPodstawaZasiłek > dblMinimalnaPodstawaZasiłek And dblMinimalnaPodstawaZasiłek >= dblOgraniczenie Then
                                    MsgBox("Podstawa zasiłku chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, która jest większa niż kwota minimalnej podstawy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    ' With that limit, a benefit total of 1500.00 and a base of
                                    ' 2000.00 end here at 1500.00.
                                    dblPodstawaZasiłek = dblMinimalnaPodstawaZasiłek
                                ElseIf dblPodstawaZasiłek > dblOgraniczenie And dblMinimalnaPodstawaZasiłek < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    dblPodstawaZasiłek = dblOgraniczenie
                                ElseIf dblMinimalnaPodstawaZasiłek < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została zwiększona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    dblPodstawaZasiłek = dblOgraniczenie
                                End If
                            Else
                                ' This uses the same amount as the checked branch, so the limit is
                                ' 1359.07 for list values 3 and 4.
                                dblOgraniczenie = Format(Convert.ToDouble(2100 * intEtatPierwsze / intEtatDrugie), "0.00")
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaZasiłek < dblOgraniczenie Then
                                    dblPodstawaZasiłek = dblOgraniczenie
                                    MsgBox("Wprowadzona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2018 roku i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                Else
                                    If dblPodstawaZasiłek > dblMinimalnaPodstawaZasiłek And dblMinimalnaPodstawaZasiłek >= dblOgraniczenie Then
                                        dblPodstawaZasiłek = dblMinimalnaPodstawaZasiłek
                                        ' The message follows the assignment here, but it does not
                                        ' include the amount, so the order does not change what
                                        ' the user sees.
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, ponieważ jest ona większa od wartości minimalnej podstawy przewidzianej dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    End If
                                    If dblPodstawaZasiłek >= dblOgraniczenie And dblMinimalnaPodstawaZasiłek <= dblOgraniczenie Then
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                        dblPodstawaZasiłek = dblOgraniczenie
                                    End If
                                End If
                            End If
                        ' For 2019 the benefit amount is 2250 in both branches.
                        Case 2019
                            If chbPierwszyRokPracy.Checked Then
                                ' The amount for 2019 is 2250 in both branches, giving 970.76 with
                                ' list values 1 and 2.
                                dblOgraniczenie = Format(Convert.ToDouble(2250 * intEtatPierwsze / intEtatDrugie), "0.00")
                                ' With list values 3 and 4 the limit is 1456.14.
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaZasiłek < dblOgraniczenie Then
                                    dblPodstawaZasiłek = dblOgraniczenie
                                    MsgBox("Od 1 stycznia 2017 r. osoby pracujące w pierwszym roku pracy mają prawo do 100% minimalnego wynagrodzenia. Limit 80% został zniesiony." & vbNewLine & "Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2019 roku i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                ElseIf dblPodstawaZasiłek > dblMinimalnaPodstawaZasiłek And dblMinimalnaPodstawaZasiłek >= dblOgraniczenie Then
                                    MsgBox("Podstawa zasiłku chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, która jest większa niż kwota minimalnej podstawy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    ' With that limit, a benefit total of 1600.00 and a base of
                                    ' 2000.00 end here at 1600.00.
                                    dblPodstawaZasiłek = dblMinimalnaPodstawaZasiłek
                                ElseIf dblPodstawaZasiłek > dblOgraniczenie And dblMinimalnaPodstawaZasiłek < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    dblPodstawaZasiłek = dblOgraniczenie
                                ElseIf dblMinimalnaPodstawaZasiłek < dblOgraniczenie Then
                                    MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została zwiększona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    dblPodstawaZasiłek = dblOgraniczenie
                                End If
                            Else
                                ' This uses the same amount as the checked branch, so both give
                                ' 1456.14 for list values 3 and 4.
                                dblOgraniczenie = Format(Convert.ToDouble(2250 * intEtatPierwsze / intEtatDrugie), "0.00")
                                dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")
                                If dblPodstawaZasiłek < dblOgraniczenie Then
                                    dblPodstawaZasiłek = dblOgraniczenie
                                    MsgBox("Wprowadzona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2019 roku i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                Else
                                    If dblPodstawaZasiłek > dblMinimalnaPodstawaZasiłek And dblMinimalnaPodstawaZasiłek >= dblOgraniczenie Then
                                        dblPodstawaZasiłek = dblMinimalnaPodstawaZasiłek
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została obniżona do rzeczywistej, wyliczonej podstawy, ponieważ jest ona większa od wartości minimalnej podstawy przewidzianej dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                    End If
                                    ' This is the last test of the benefit Select. Whatever it
                                    ' leaves is written back to the label right after End Select.
                                    If dblPodstawaZasiłek >= dblOgraniczenie And dblMinimalnaPodstawaZasiłek <= dblOgraniczenie Then
                                        MsgBox("Wymiar etatu został zmieniony. Wartość podstawy zasiłku chorobowego została obniżona do ograniczenia podstawy świadczeń chorobowych obowiązującego dla tego wymiaru czasu pracy.", MsgBoxStyle.OkOnly, "Podstawa zasiłków chorobowych")
                                        dblPodstawaZasiłek = dblOgraniczenie
                                    End If
                                End If
                            End If
                    End Select
                    ' This is written back with "n2" for the next change to read, also when the
                    ' year has no branch.
                    lblSumaPodstawaZasiłek.Text = dblPodstawaZasiłek.ToString("n2")
                End If
            End If
        End If
        ' These reads and the refresh calls run on every text change of either list, whatever
        ' happened above. The other windows therefore always get the current list values. A text
        ' that is not an integer leaves zero.
        Integer.TryParse(cmbEtatPierwsze.Text, intEtatUp)
        ' intEtatUp and intEtatDown are set on every change. intEtatPierwsze and intEtatDrugie are
        ' set only when one of the two blocks above ran, so after a skipped change they can still
        ' hold values from an earlier change.
        Integer.TryParse(cmbEtatDrugie.Text, intEtatDown)
        ' This runs after both labels have been updated, so the refreshed window sees the adjusted
        ' bases. WprowadźDni is called only when intPomocniczaOkno is 1.
        If intPomocniczaOkno = 1 Then frmWynagrodzenieZaBM.WprowadźDni()
        ' Wyliczenie is called only when intFlagaDruga is 1, after WprowadźDni has run.
        If intFlagaDruga = 1 Then frmJedenDzieńPracy.Wyliczenie()
    End Sub
End Class
