Partial Public Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This handler runs on every change of the check box, including changes made from code.
    ''' Setting Checked programmatically therefore also adjusts both bases and can show message
    ''' boxes. Each of the two sections below shows at most one modal message per call.
    ''' </summary>
    Private Sub chbPierwszyRokPracy_CheckedChanged(sender As Object, e As EventArgs) Handles chbPierwszyRokPracy.CheckedChanged
        ' For juvenile workers the whole adjustment is skipped: neither base is read, changed or
        ' written back, and no message appears.
        If chbPracownikMłodociany.Checked = False Then

            ' The year selects the limit amounts below, so frmZwolnienia.intRok must already hold
            ' the year of the calculation when the box changes.
            Dim intRokWyliczeń = frmZwolnienia.intRok

            ' A base of zero leaves the wage section untouched and shows no message. The label
            ' must hold a number, since CDbl converts it before the TryParse below.
            If CDbl(lblSumaPodstawaWynagrodzenie.Text) > 0 Then

                ' The form-level field is overwritten from the label text, so any earlier value
                ' held in the field is discarded.
                Double.TryParse(lblSumaPodstawaWynagrodzenie.Text, dblPodstawaWynagrodzenie)
                ' These two values form the working-time fraction, numerator and denominator. Text
                ' that does not parse leaves the field at zero, and a zero numerator gives a zero
                ' limit.
                Integer.TryParse(cmbEtatPierwsze.Text, intEtatPierwsze)
                ' Only whole numbers parse here. A combo box text such as "0.5" fails and leaves
                ' its field at zero, so part time has to come in as a separate numerator and
                ' denominator, for example 1 and 2. Both fields are form-level, and the benefit
                ' section parses them again.
                Integer.TryParse(cmbEtatDrugie.Text, intEtatDrugie)

                ' This local starts at zero, and Double.TryParse also writes zero when its text
                ' fails to parse. An unparsable sum therefore acts like components of zero. In the
                ' first-year branch, the first reduction below then sets any base at or above the
                ' limit to the limit itself.
                Dim dblWynagrodzenie As Double
                ' This is the ceiling for the first-year reduction: the sum of the monthly,
                ' quarterly and annual wage components kept on the other forms.
                Double.TryParse(CStr(frmSkładnikiMiesięczne.dblPodstawaWynagrodzenie + frmSkładnikiKwartalne.dblPodstawaWynagrodzeńKwartalna + frmSkładnkiRoczne.dblPodstawaWynagrodzeńRoczna), dblWynagrodzenie)

                ' The sum is rounded to two decimals so it compares cleanly with the limit, which
                ' is also rounded to two decimals. A sum of 1725.7999999 becomes 1725.80, equals a
                ' 1725.80 limit, and then caps a larger base at that amount.
                Double.TryParse(Format(dblWynagrodzenie, "0.00"), dblWynagrodzenie)

                ' Only 2012 through 2019 have cases. For any other year nothing matches, and the
                ' base is written back unchanged apart from its formatting.
                Select Case intRokWyliczeń
                    ' Each Case assigns dblOgraniczenie before any comparison. A limit left in
                    ' that form-level field by an earlier call, or by another year, is therefore
                    ' never read here. Each Case has one branch for each state of the check box.
                    Case 2012
                        ' This is the CheckedChanged handler, so Checked already holds the new
                        ' state. True here means the box has just become checked, whether by the
                        ' user or from code, and the first-year rules apply.
                        If chbPierwszyRokPracy.Checked = True Then
                            ' The yearly amount is scaled by the working-time fraction from the
                            ' two combo boxes, numerator over denominator, and rounded to two
                            ' decimals. The '/' operator divides as floating point, so 3/4 time on
                            ' 1200 gives 900.00. The denominator must be a nonzero integer for the
                            ' limit to be a finite amount.
                            dblOgraniczenie = Format(Convert.ToDouble((1200 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' The 13.71 percent deduction is rounded to two decimals on its own
                            ' before it is subtracted, and the difference is rounded again. Full
                            ' time in 2012 for a first-year employee: 1200.00 minus 164.52 gives
                            ' 1035.48.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' A base below the limit is raised to it. In that case the reductions
                            ' in the Else branch are skipped, so a raised base is never lowered in
                            ' the same call.
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                ' Assigning the limit leaves the base as an exact two-decimal
                                ' figure. At half time in 2012 (1 and 2 in the combo boxes), a
                                ' base of 450.00 becomes 517.74, which is 600.00 minus 82.26.
                                dblPodstawaWynagrodzenie = dblOgraniczenie

                                ' MsgBox is modal, so the handler waits here until the message is
                                ' closed and only then goes on to write the label. The year 2012
                                ' is part of the literal text, while the reduction messages insert
                                ' intRokWyliczeń. The amount uses 'n2', so it shows the current
                                ' culture's separators.
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa dopuszczona podstawa świadczeń chorobowych dla 2012 roku dla pracowników w pierwszym roku pracy i zostanie automatycznie zwiększona Do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                            Else
                                ' The outer test guarantees the base is at least the limit here,
                                ' so setting it to the limit can only lower it or leave it as it
                                ' is. The message is shown in both cases, including when the base
                                ' already equals the limit and the components fall below it.
                                If dblOgraniczenie > dblWynagrodzenie Then
                                    ' Example: limit 1035.48, summed components 980.00, base
                                    ' 1200.00. The limit is above the components, so the base
                                    ' becomes 1035.48 rather than 980.00. In this branch the base
                                    ' never ends below the limit.
                                    dblPodstawaWynagrodzenie = dblOgraniczenie

                                    ' The year comes from intRokWyliczeń and is turned into text
                                    ' by the & operator, so this wording stays correct when the
                                    ' block is copied to another year.
                                    MsgBox("Podstawa wynagrodzenia chorobowego została automatycznie zmniejszon" &
                                    "a do podstawy świadczeń chorobowych dla " & intRokWyliczeń &
                                    " roku dla pracowników w pierwszym roku pracy czyli kwo" &
                                    "ty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                                End If

                                ' This test and the one above cannot both hold: that one needs the
                                ' limit above the summed components, and this one needs the
                                ' components at or above the limit. So at most one reduction runs.
                                ' When the components equal the limit exactly, this one lowers a
                                ' larger base to them. Together with the raise above, the
                                ' first-year base ends up as the larger of the limit and the
                                ' smaller of base and components. Example: with a limit of
                                ' 1725.80, components of 1900.00 and a base of 2100.00, the base
                                ' becomes 1900.00.
                                If dblPodstawaWynagrodzenie > dblWynagrodzenie And dblWynagrodzenie >= dblOgraniczenie Then
                                    ' For 2012 at full time: with components of 1100.00 and a base
                                    ' of 1300.00, the components are at least 1035.48 and below
                                    ' the base, so the base becomes 1100.00. Components of exactly
                                    ' 1035.48 would give 1035.48.
                                    dblPodstawaWynagrodzenie = dblWynagrodzenie

                                    ' This message names no year. Its amount is the summed
                                    ' components after they were rounded to two decimals before
                                    ' the Select.
                                    MsgBox("Podstawa wynagrodzenia chorobowego została automatycznie zmniejszona do wy" &
                                    "liczonej podstawy wynagrodzeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                                End If
                            End If
                        Else
                            ' The later-year amount for 2012 is 1500. The first-year amount above,
                            ' 1200, is 80 percent of it, and the same 80 percent ratio holds for
                            ' each year through 2016. Full time gives 1500.00 minus 205.65, so
                            ' 1294.35.
                            dblOgraniczenie = Format(Convert.ToDouble((1500 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' A separately rounded deduction is subtracted from the already
                            ' rounded amount, and the difference is rounded once more. At 3/4
                            ' time: 1125.00 minus 154.24 (from 154.2375) gives 970.76. Format
                            ' returns text, which Visual Basic converts back to Double for both
                            ' the subtraction and the assignment, using the current culture in
                            ' both directions.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' Outside the first year of employment the base is only raised to the
                            ' limit. There is no reduction to the summed components, so a base
                            ' above both stays as it is.
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                ' For later years in 2012 at 3/4 time, a base of 900.00 becomes
                                ' 970.76. A base of 1000.00 is left as it is, and no message
                                ' appears.
                                dblPodstawaWynagrodzenie = dblOgraniczenie

                                ' This message appears only when the base is actually raised. With
                                ' the box unchecked, it is the only message the wage section can
                                ' show for this year.
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa " &
                                "dopuszczona podstawa świadczeń chorobowych dla 2012 roku dla pracowników w drugi" &
                                "m i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej prze" &
                                "widzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                            End If
                        End If

                    ' The layout matches 2012, with 1280 and 1600 as the yearly amounts. At half
                    ' time the first-year limit is 640.00 minus 87.74, so 552.26, and the
                    ' later-year limit is 800.00 minus 109.68, so 690.32.
                    Case 2013
                        ' When checked, the rules are: raise to the limit, otherwise cap at the
                        ' summed components. When unchecked, the only rule is to raise to the
                        ' limit.
                        If chbPierwszyRokPracy.Checked = True Then
                            ' Full time for 2013 in the first year: 1280.00 minus 175.49 gives
                            ' 1104.51.
                            dblOgraniczenie = Format(Convert.ToDouble((1280 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' At one-third time (1 and 3), 1280 / 3 is formatted to 426.67. The
                            ' deduction 426.67 / 100 × 13.71 = 58.496… rounds to 58.50, and 426.67
                            ' minus 58.50 gives 368.17. Two separate roundings are involved, so
                            ' the result can differ by a cent from a single calculation.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' The comparison is strict. A base already equal to the limit, such as
                            ' 1104.51 at full time, goes to the Else branch and meets the two
                            ' reductions there.
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                ' For 2013 at full time, a base of 1000.00 becomes 1104.51. The
                                ' Else branch is skipped, so the summed components are not
                                ' compared in this call.
                                dblPodstawaWynagrodzenie = dblOgraniczenie

                                ' The year 2013 is fixed in the text. The amount shown is the new
                                ' base, which equals the limit just computed.
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa " &
                                       "dopuszczona podstawa świadczeń chorobowych dla 2013 roku dla pracowników w pier" &
                                       "wszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej " &
                                       "ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                            Else
                                ' If the summed components are 0.00, for example when the three
                                ' component forms hold nothing, this test holds for every positive
                                ' limit. A 2013 first-year base of 1500.00 at full time is then
                                ' set to 1104.51.
                                If dblOgraniczenie > dblWynagrodzenie Then
                                    ' The base was at least the limit, so this can only lower it
                                    ' or leave it unchanged.
                                    dblPodstawaWynagrodzenie = dblOgraniczenie

                                    ' This message appears even when the assignment above left the
                                    ' value unchanged, because the condition tests the components,
                                    ' not the base.
                                    MsgBox("Podstawa wynagrodzenia chorobowego została automatycznie zmniejszon" &
                                    "a do podstawy świadczeń chorobowych dla " & intRokWyliczeń &
                                    " roku dla pracowników w pierwszym roku pracy czyli kwo" &
                                    "ty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                                End If

                                ' And evaluates both comparisons. The second one, components at or
                                ' above the limit, is what stops this reduction from pushing the
                                ' base below the limit.
                                If dblPodstawaWynagrodzenie > dblWynagrodzenie And dblWynagrodzenie >= dblOgraniczenie Then
                                    ' For 2013 at full time, with a base of 1400.00 and components
                                    ' of 1200.00, the base becomes 1200.00, which is above the
                                    ' 1104.51 limit.
                                    dblPodstawaWynagrodzenie = dblWynagrodzenie

                                    ' The amount shown is the new base, equal to the rounded
                                    ' component sum.
                                    MsgBox("Podstawa wynagrodzenia chorobowego została automatycznie zmniejszona do wy" &
                                    "liczonej podstawy wynagrodzeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                                End If
                            End If
                        Else
                            ' Full time for 2013 in later years: 1600.00 minus 219.36 gives
                            ' 1380.64.
                            dblOgraniczenie = Format(Convert.ToDouble((1600 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' At 3/4 time for later years: 1200.00 minus 164.52 gives 1035.48.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' For later years nothing is compared with the summed components, so
                            ' dblWynagrodzenie is computed but not used on this path.
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                ' For later years in 2013 at half time, a base of 600.00 becomes
                                ' 690.32.
                                dblPodstawaWynagrodzenie = dblOgraniczenie

                                ' This appears only after a raise, and the amount equals the
                                ' later-year limit.
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa " &
                                   "dopuszczona podstawa świadczeń chorobowych dla 2013 roku dla pracowników w drugi" &
                                   "m i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej prze" &
                                   "widzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                            End If
                        End If

                    ' The layout matches the years above, with 1344 and 1680. At half time the
                    ' first-year limit is 672.00 minus 92.13, so 579.87, and the later-year limit
                    ' is 840.00 minus 115.16, so 724.84.
                    Case 2014
                        ' The first-year branch below can show at most one message per call:
                        ' either the raise, or one of the two reductions, since those exclude each
                        ' other.
                        If chbPierwszyRokPracy.Checked = True Then
                            ' Full time for 2014 in the first year: 1344.00 minus 184.26 gives
                            ' 1159.74.
                            dblOgraniczenie = Format(Convert.ToDouble((1344 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' At one-third time, 1344 / 3 = 448.00 exactly. The deduction 61.4208
                            ' rounds to 61.42, so the limit is 386.58.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' A base that came back from an earlier toggle as exactly the limit
                            ' skips this raise and reaches the reductions, where it stays the same
                            ' unless the components lie below the limit.
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                ' For 2014 at full time, a base of 1100.00 becomes 1159.74.
                                dblPodstawaWynagrodzenie = dblOgraniczenie

                                ' The 2014 year is written into this text, so changing the Case's
                                ' year means editing the message as well.
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa " &
                                   "dopuszczona podstawa świadczeń chorobowych dla 2014 roku dla pracowników w pier" &
                                   "wszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej " &
                                   "ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                            Else
                                ' Example for 2014 at full time: components 1050.00 and base
                                ' 1300.00 give 1159.74, the limit, because 1050.00 is below it.
                                If dblOgraniczenie > dblWynagrodzenie Then
                                    ' The base becomes exactly the two-decimal limit, so the label
                                    ' shows the same figure as the message.
                                    dblPodstawaWynagrodzenie = dblOgraniczenie

                                    ' The year is taken from intRokWyliczeń here, not written into
                                    ' the text.
                                    MsgBox("Podstawa wynagrodzenia chorobowego została automatycznie zmniejszon" &
                                    "a do podstawy świadczeń chorobowych dla " & intRokWyliczeń &
                                    " roku dla pracowników w pierwszym roku pracy czyli kwo" &
                                    "ty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                                End If

                                ' Example for 2014 at full time: base 1500.00 and components
                                ' 1300.00. The components are at least 1159.74, so the base
                                ' becomes 1300.00.
                                If dblPodstawaWynagrodzenie > dblWynagrodzenie And dblWynagrodzenie >= dblOgraniczenie Then
                                    ' The new base is the rounded component sum and is never below
                                    ' the limit.
                                    dblPodstawaWynagrodzenie = dblWynagrodzenie

                                    ' This is the last possible message in the first-year branch
                                    ' for 2014.
                                    MsgBox("Podstawa wynagrodzenia chorobowego została automatycznie zmniejszona do wy" &
                                    "liczonej podstawy wynagrodzeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                                End If
                            End If
                        Else
                            ' Full time for 2014 in later years: 1680.00 minus 230.33 gives
                            ' 1449.67.
                            dblOgraniczenie = Format(Convert.ToDouble((1680 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' At half time for later years, 840.00 minus 115.16 (from 115.164)
                            ' gives 724.84.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' Only raising applies here. A base of 1600.00 stays 1600.00 even when
                            ' the summed components are lower.
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                ' For later years in 2014 at half time, a base of 700.00 becomes
                                ' 724.84.
                                dblPodstawaWynagrodzenie = dblOgraniczenie

                                ' The amount shown is the raised base, equal to the later-year
                                ' limit.
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa " &
                                   "dopuszczona podstawa świadczeń chorobowych dla 2014 roku dla pracowników w drugi" &
                                   "m i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej prze" &
                                   "widzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                            End If
                        End If

                    ' The layout matches the years above, with 1400 and 1750. At half time the
                    ' first-year limit is 700.00 minus 95.97, so 604.03, and the later-year limit
                    ' is 875.00 minus 119.96, so 755.04.
                    Case 2015
                        ' A checked box uses 1400 as the yearly amount, and an unchecked one uses
                        ' 1750.
                        If chbPierwszyRokPracy.Checked = True Then
                            ' Full time for 2015 in the first year: 1400.00 minus 191.94 gives
                            ' 1208.06.
                            dblOgraniczenie = Format(Convert.ToDouble((1400 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' At one-third time, 1400 / 3 is formatted to 466.67. The deduction
                            ' 63.980… rounds to 63.98, so the limit is 402.69.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' The result of this comparison decides whether the reductions are
                            ' considered at all in this call.
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                ' For 2015 at full time, a base of 1150.00 becomes 1208.06.
                                dblPodstawaWynagrodzenie = dblOgraniczenie

                                ' The year 2015 is fixed in this text.
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa " &
                                   "dopuszczona podstawa świadczeń chorobowych dla 2015 roku dla pracowników w pier" &
                                   "wszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej " &
                                   "ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                            Else
                                ' For 2015 at full time, components of 1000.00 are below 1208.06.
                                ' A base of 1400.00 is therefore set to 1208.06.
                                If dblOgraniczenie > dblWynagrodzenie Then
                                    ' The base now equals the limit, so the second test below
                                    ' fails: it needs the components at or above the limit.
                                    dblPodstawaWynagrodzenie = dblOgraniczenie

                                    ' The year is inserted from intRokWyliczeń.
                                    MsgBox("Podstawa wynagrodzenia chorobowego została automatycznie zmniejszon" &
                                    "a do podstawy świadczeń chorobowych dla " & intRokWyliczeń &
                                    " roku dla pracowników w pierwszym roku pracy czyli kwo" &
                                    "ty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                                End If

                                ' For 2015 at full time, a base of 1500.00 and components of
                                ' 1208.06 give 1208.06, since components equal to the limit still
                                ' pass the second comparison.
                                If dblPodstawaWynagrodzenie > dblWynagrodzenie And dblWynagrodzenie >= dblOgraniczenie Then
                                    ' The base takes the rounded component sum computed before the
                                    ' Select.
                                    dblPodstawaWynagrodzenie = dblWynagrodzenie

                                    ' This message is the same for every year and names none.
                                    MsgBox("Podstawa wynagrodzenia chorobowego została automatycznie zmniejszona do wy" &
                                   "liczonej podstawy wynagrodzeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                                End If
                            End If
                        Else
                            ' At full time this step gives 1750.00. At 3/4 time it formats 1312.5
                            ' as 1312.50.
                            dblOgraniczenie = Format(Convert.ToDouble((1750 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' At 3/4 time, 1312.50 minus 179.94 (from 179.94375) gives 1132.56. At
                            ' half time the result is 755.04.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' A base above the later-year limit is kept, whatever the summed
                            ' components are.
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                ' For later years in 2015 at half time, a base of 700.00 becomes
                                ' 755.04.
                                dblPodstawaWynagrodzenie = dblOgraniczenie

                                ' This appears only after a raise, with the later-year limit as
                                ' its amount.
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa " &
                               "dopuszczona podstawa świadczeń chorobowych dla 2015 roku dla pracowników w drugi" &
                               "m i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej prze" &
                               "widzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                            End If
                        End If

                    ' The layout matches the years above, with 1480 and 1850. At half time the
                    ' first-year limit is 740.00 minus 101.45, so 638.55, and the later-year limit
                    ' is 925.00 minus 126.82, so 798.18.
                    Case 2016
                        ' 2016 is the last year in which the first-year amount is lower than the
                        ' later-year amount.
                        If chbPierwszyRokPracy.Checked = True Then
                            ' Full time for 2016 in the first year: 1480.00 minus 202.91 gives
                            ' 1277.09.
                            dblOgraniczenie = Format(Convert.ToDouble((1480 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' At one-third time, 1480 / 3 is formatted to 493.33. The deduction
                            ' 67.635… rounds to 67.64, so the limit is 425.69.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' Both values here have two decimals, the base from the label text and
                            ' the limit from Format, so the comparison works on cent amounts.
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                ' For 2016 at full time, a base of 1200.00 becomes 1277.09.
                                dblPodstawaWynagrodzenie = dblOgraniczenie

                                ' The year 2016 is fixed in this text.
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa " &
                                   "dopuszczona podstawa świadczeń chorobowych dla 2016 roku dla pracowników w pier" &
                                   "wszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej " &
                                   "ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                            Else
                                ' For 2016 at full time, components of 1250.00 are below 1277.09.
                                ' A base of 1300.00 is therefore set to 1277.09.
                                If dblOgraniczenie > dblWynagrodzenie Then
                                    ' The base can only go down here, because the outer test
                                    ' already showed it was not below the limit.
                                    dblPodstawaWynagrodzenie = dblOgraniczenie

                                    ' The year is inserted from intRokWyliczeń.
                                    MsgBox("Podstawa wynagrodzenia chorobowego została automatycznie zmniejszon" &
                                    "a do podstawy świadczeń chorobowych dla " & intRokWyliczeń &
                                    " roku dla pracowników w pierwszym roku pracy czyli kwo" &
                                    "ty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                                End If

                                ' For 2016 at full time, a base of 1600.00 and components of
                                ' 1400.00 give 1400.00.
                                If dblPodstawaWynagrodzenie > dblWynagrodzenie And dblWynagrodzenie >= dblOgraniczenie Then
                                    ' The base cannot drop below 1277.09 here, because of the
                                    ' second comparison.
                                    dblPodstawaWynagrodzenie = dblWynagrodzenie

                                    ' This shows the new base, equal to the summed components.
                                    MsgBox("Podstawa wynagrodzenia chorobowego została automatycznie zmniejszona do wy" &
                                   "liczonej podstawy wynagrodzeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                                End If
                            End If
                        Else
                            ' At half time for later years this step gives 925.00. At full time it
                            ' gives 1850.00.
                            dblOgraniczenie = Format(Convert.ToDouble((1850 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' At half time, 925.00 minus 126.82 (from 126.8175) gives 798.18.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' For later years, dblWynagrodzenie plays no part in this path.
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                ' For later years in 2016 at half time, a base of 750.00 becomes
                                ' 798.18.
                                dblPodstawaWynagrodzenie = dblOgraniczenie

                                ' This appears only when the base was below the later-year limit.
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa " &
                               "dopuszczona podstawa świadczeń chorobowych dla 2016 roku dla pracowników w drugi" &
                               "m i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej prze" &
                               "widzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                            End If
                        End If

                    ' From this year on, both branches use one yearly amount, 2000 here. The
                    ' first-year branch differs only in its reductions and its message wording.
                    Case 2017
                        ' When checked, the base can be lowered to the summed components. When
                        ' unchecked, it can only be raised.
                        If chbPierwszyRokPracy.Checked = True Then
                            ' From 2017 the first-year amount equals the later-year amount, 2000
                            ' in both branches, which matches the message below about the 80
                            ' percent limit being dropped. The first-year branch still differs by
                            ' also capping the base at the summed components. Full time gives
                            ' 2000.00 minus 274.20, so 1725.80.
                            dblOgraniczenie = Format(Convert.ToDouble((2000 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' At half time: 1000.00 minus 137.10 gives 862.90. At one-third time,
                            ' 666.67 minus 91.40 (from 91.400…) gives 575.27.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' A base equal to 1725.80 at full time goes on to the reductions
                            ' below.
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                ' For 2017 at full time, a base of 1600.00 becomes 1725.80.
                                dblPodstawaWynagrodzenie = dblOgraniczenie

                                ' This message adds the 2017 note to the raise notice and appears
                                ' only when the base is actually raised.
                                MsgBox("Od 1 stycznia 2017 r. osoby pracujące w pierwszym roku pracy mają prawo do" &
                                       " 100% minimalnego wynagrodzenia. Limit 80% został zniesiony." & vbNewLine &
                                       "Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa " &
                                       "dopuszczona podstawa świadczeń chorobowych dla 2017 roku i zostanie automatyc" &
                                       "znie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń choroboweg" &
                                       "o czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                            Else
                                ' From 2017 the first-year reductions follow the same rules as in
                                ' earlier years; only the limit amount and the message wording
                                ' change.
                                If dblOgraniczenie > dblWynagrodzenie Then
                                    ' For 2017 at full time, components of 1700.00 are below
                                    ' 1725.80. A base of 1800.00 becomes 1725.80.
                                    dblPodstawaWynagrodzenie = dblOgraniczenie

                                    ' Unlike the earlier years, this wording leaves out the
                                    ' first-year phrase and ends with the year and the amount.
                                    MsgBox("Podstawa wynagrodzenia chorobowego została automatycznie zmniejszon" &
                                    "a do podstawy świadczeń chorobowych dla " & intRokWyliczeń &
                                    " roku czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                                End If

                                ' For 2017 at full time, a base of 2100.00 and components of
                                ' 1900.00 give 1900.00.
                                If dblPodstawaWynagrodzenie > dblWynagrodzenie And dblWynagrodzenie >= dblOgraniczenie Then
                                    ' The result is at least 1725.80 because of the second
                                    ' comparison.
                                    dblPodstawaWynagrodzenie = dblWynagrodzenie

                                    ' The wording is the same as in the earlier years.
                                    MsgBox("Podstawa wynagrodzenia chorobowego została automatycznie zmniejszona do wy" &
                                   "liczonej podstawy wynagrodzeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                                End If
                            End If
                        Else
                            ' This is the same amount as the first-year branch above. For 2017
                            ' through 2019, toggling the option changes only whether the cap to
                            ' the summed components applies, not the limit itself.
                            dblOgraniczenie = Format(Convert.ToDouble((2000 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' At one-third time the later-year limit is the same 575.27 as in the
                            ' first-year branch. The two branches then differ only in the
                            ' reductions.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' Only a raise can happen here. A base reduced earlier while the box
                            ' was checked is at or above this limit, so it stays.
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                ' For later years in 2017 at half time, a base of 800.00 becomes
                                ' 862.90.
                                dblPodstawaWynagrodzenie = dblOgraniczenie

                                ' This wording has no phrase about later years of work. The year
                                ' is written into the text.
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa " &
                               "dopuszczona podstawa świadczeń chorobowych dla 2017 roku i zostanie automatycznie" &
                               " zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyl" &
                               "i kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                            End If
                        End If

                    ' Both branches use 2100. At 3/4 time the limit is 1575.00 minus 215.93 (from
                    ' 215.9325), so 1359.07.
                    Case 2018

                        ' The first-year branch keeps the 2017 note in its raise message and adds
                        ' the two reductions.
                        If chbPierwszyRokPracy.Checked = True Then
                            ' Full time for 2018: 2100.00 minus 287.91 gives 1812.09, in both
                            ' branches.
                            dblOgraniczenie = Format(Convert.ToDouble((2100 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' At one-third time, 700.00 minus 95.97 gives 604.03.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' A base of exactly 1812.09 at full time skips the raise and is
                            ' checked by the reductions.
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                ' For 2018 at 3/4 time, a base of 1300.00 becomes 1359.07.
                                dblPodstawaWynagrodzenie = dblOgraniczenie

                                ' The opening note is the same as in 2017; only the year in the
                                ' second sentence changes.
                                MsgBox("Od 1 stycznia 2017 r. osoby pracujące w pierwszym roku pracy mają prawo do" &
                                       " 100% minimalnego wynagrodzenia. Limit 80% został zniesiony." & vbNewLine &
                                       "Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa " &
                                       "dopuszczona podstawa świadczeń chorobowych dla 2018 roku i zostanie automatyc" &
                                       "znie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń choroboweg" &
                                       "o czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                            Else
                                ' For 2018 at full time, components of 1700.00 are below 1812.09.
                                ' A base of 2000.00 becomes 1812.09.
                                If dblOgraniczenie > dblWynagrodzenie Then
                                    ' The base is lowered to the limit, not to the lower
                                    ' components.
                                    dblPodstawaWynagrodzenie = dblOgraniczenie

                                    ' The year comes from intRokWyliczeń. As in 2017, no
                                    ' first-year phrase follows it.
                                    MsgBox("Podstawa wynagrodzenia chorobowego została automatycznie zmniejszon" &
                                    "a do podstawy świadczeń chorobowych dla " & intRokWyliczeń &
                                    " roku czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                                End If

                                ' For 2018 at full time, a base of 2200.00 and components of
                                ' 2000.00 give 2000.00.
                                If dblPodstawaWynagrodzenie > dblWynagrodzenie And dblWynagrodzenie >= dblOgraniczenie Then
                                    ' The new base is the rounded components, at least 1812.09.
                                    dblPodstawaWynagrodzenie = dblWynagrodzenie

                                    ' The same message as in every other year.
                                    MsgBox("Podstawa wynagrodzenia chorobowego została automatycznie zmniejszona do wy" &
                                   "liczonej podstawy wynagrodzeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                                End If
                            End If
                        Else
                            ' This branch uses the same 2100 amount as the first-year branch, so
                            ' only the cap to the summed components differs between them.
                            dblOgraniczenie = Format(Convert.ToDouble((2100 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' The same amount as the first-year branch, so switching the box for
                            ' 2018 changes only which rules run.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' Only raising is possible here. A base above 1812.09 at full time is
                            ' kept.
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                ' For later years in 2018 at 3/4 time, a base of 1200.00 becomes
                                ' 1359.07.
                                dblPodstawaWynagrodzenie = dblOgraniczenie

                                ' The year is fixed in the text, and the amount is the raised
                                ' base.
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa " &
                               "dopuszczona podstawa świadczeń chorobowych dla 2018 roku i zostanie automatycznie" &
                               " zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyl" &
                               "i kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                            End If
                        End If
                    ' The last year handled. Both branches use 2250. At half time the limit is
                    ' 1125.00 minus 154.24, so 970.76; at 3/4 time it is 1687.50 minus 231.36, so
                    ' 1456.14.
                    Case 2019
                        ' When checked, the first-year rules with the reductions apply. When
                        ' unchecked, the only rule is to raise.
                        If chbPierwszyRokPracy.Checked = True Then
                            ' At one-quarter time (1 and 4), this gives 562.50.
                            dblOgraniczenie = Format(Convert.ToDouble((2250 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' At one-quarter time, 562.50 minus 77.12 (from 77.11875) gives
                            ' 485.38.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' A base equal to the limit goes on to the reductions.
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                ' For 2019 at half time, a base of 900.00 becomes 970.76.
                                dblPodstawaWynagrodzenie = dblOgraniczenie

                                ' The opening note about 2017 is repeated for 2019, followed by
                                ' the raise notice with the year 2019.
                                MsgBox("Od 1 stycznia 2017 r. osoby pracujące w pierwszym roku pracy mają prawo do" &
                                       " 100% minimalnego wynagrodzenia. Limit 80% został zniesiony." & vbNewLine &
                                       "Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa " &
                                       "dopuszczona podstawa świadczeń chorobowych dla 2019 roku i zostanie automatyc" &
                                       "znie zwiększona do najniższej przewidzianej ustawą podstawy świadczeń choroboweg" &
                                       "o czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                            Else
                                ' For 2019 at half time, components of 950.00 are below 970.76. A
                                ' base of 1100.00 becomes 970.76.
                                If dblOgraniczenie > dblWynagrodzenie Then
                                    ' The base cannot rise here, because it was already at or
                                    ' above the limit.
                                    dblPodstawaWynagrodzenie = dblOgraniczenie

                                    ' The year is inserted from intRokWyliczeń, without the
                                    ' first-year phrase.
                                    MsgBox("Podstawa wynagrodzenia chorobowego została automatycznie zmniejszon" &
                                    "a do podstawy świadczeń chorobowych dla " & intRokWyliczeń &
                                    " roku czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                                End If

                                ' For 2019 at half time, a base of 1200.00 and components of
                                ' 1000.00 give 1000.00.
                                If dblPodstawaWynagrodzenie > dblWynagrodzenie And dblWynagrodzenie >= dblOgraniczenie Then
                                    ' The rounded component sum becomes the base, never less than
                                    ' the limit.
                                    dblPodstawaWynagrodzenie = dblWynagrodzenie

                                    ' This is the last message the wage section can show.
                                    MsgBox("Podstawa wynagrodzenia chorobowego została automatycznie zmniejszona do wy" &
                                   "liczonej podstawy wynagrodzeń chorobowych czyli kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                                End If
                            End If
                        Else
                            ' This is the same calculation as in the first-year branch, so the
                            ' limit is the same.
                            dblOgraniczenie = Format(Convert.ToDouble((2250 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' At one-quarter time the result is 485.38, the same as in the
                            ' first-year branch.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' Only a raise. An earlier reduction in this year cannot be undone by
                            ' unchecking the box.
                            If dblPodstawaWynagrodzenie < dblOgraniczenie Then
                                ' For later years in 2019 at one-quarter time, a base of 400.00
                                ' becomes 485.38.
                                dblPodstawaWynagrodzenie = dblOgraniczenie

                                ' The year 2019 is fixed in the text.
                                MsgBox("Wyliczona podstawa wynagrodzenia chorobowego okazała się niższa niż najniższa " &
                               "dopuszczona podstawa świadczeń chorobowych dla 2019 roku i zostanie automatycznie" &
                               " zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyl" &
                               "i kwoty " & dblPodstawaWynagrodzenie.ToString("n2") & " zł.", , "Podstawa wynagrodzeń chorobowych")
                            End If
                        End If
                End Select

                ' The adjusted base goes back into the same label it was read from, so the next
                ' toggle starts from this value, not from the one that was there before. For 2017
                ' through 2019, unchecking the option after a reduction keeps the reduced amount,
                ' since the later-year branch only raises to the limit and the reduced amount is
                ' never below it. Double.TryParse accepts the current culture's group separators,
                ' so the 'n2' text reads back as the same number.
                lblSumaPodstawaWynagrodzenie.Text = dblPodstawaWynagrodzenie.ToString("n2")
            End If

            ' The benefit section runs independently of the wage section. It reads the year again
            ' and still runs when the wage base was zero and left untouched.
            Dim intRokWyliczeńSkładniki = frmZwolnienia.intRok

            ' As with the wage base, a zero benefit base skips this section without a message.
            If CDbl(lblSumaPodstawaZasiłek.Text) > 0 Then

                ' The benefit base field is refilled from its label, the same way as the wage base
                ' above.
                Double.TryParse(lblSumaPodstawaZasiłek.Text, dblPodstawaZasiłek)
                ' The fields are parsed again because the wage section may have been skipped with
                ' a zero wage base. They would then still hold values from an earlier call.
                Integer.TryParse(cmbEtatPierwsze.Text, intEtatPierwsze)
                ' As in the wage section, a zero or unparsable denominator does not give a finite
                ' limit.
                Integer.TryParse(cmbEtatDrugie.Text, intEtatDrugie)

                ' If the benefit components sum to zero, for example because the three forms hold
                ' no benefit amounts, the first reduction below sets every first-year benefit base
                ' at or above the limit to the limit.
                Dim dblWynagrodzenie As Double
                ' This dblWynagrodzenie is a separate local from the one in the wage section,
                ' since each is declared inside its own If block. Here it holds the sum of the
                ' benefit components from the three forms, not the wage components.
                Double.TryParse(CStr(frmSkładnikiMiesięczne.dblPodstawaZasiłek + frmSkładnikiKwartalne.dblPodstawaZasiłkówKwartalna + frmSkładnkiRoczne.dblPodstawaZasiłkówRoczna), dblWynagrodzenie)

                ' The sum is rounded to two decimals for the same comparison with the limit as in
                ' the wage section.
                Double.TryParse(Format(dblWynagrodzenie, "0.00"), dblWynagrodzenie)

                ' The cases are the same years as in the wage section. For any other year the
                ' benefit base is only reformatted with 'n2' and written back.
                Select Case intRokWyliczeńSkładniki
                    ' Each Case assigns dblOgraniczenie again. The value left from the wage
                    ' section is not reused, but with the same year and combo box text it comes
                    ' out the same.
                    Case 2012
                        ' The check box state is the same one the wage section read in this call.
                        If chbPierwszyRokPracy.Checked = True Then
                            ' The benefit section uses the same yearly amounts, working-time
                            ' scaling and 13.71 percent deduction as the wage section. A change to
                            ' any amount has to be made in both Select blocks to keep the two
                            ' limits equal.
                            dblOgraniczenie = Format(Convert.ToDouble((1200 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' At half time in 2012: 600.00 minus 82.26 gives 517.74, matching the
                            ' wage section.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' The benefit base is raised to the limit when below it. The
                            ' reductions follow in the Else branch, as in the wage section.
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                ' For 2012 at full time, a benefit base of 1000.00 becomes
                                ' 1035.48.
                                dblPodstawaZasiłek = dblOgraniczenie

                                ' The benefit messages use their own caption, so the user can tell
                                ' them from the wage messages shown in the same call.
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopus" &
                                "zczona podstawa świadczeń chorobowych dla 2012 roku dla pracowników w pierwszym r" &
                                "oku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej ustawą p" &
                                "odstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            Else
                                ' The comparison uses dblWynagrodzenie, which in this block holds
                                ' the benefit components. For 2012 at full time, components of
                                ' 900.00 and a base of 1100.00 give 1035.48.
                                If dblOgraniczenie > dblWynagrodzenie Then
                                    ' This can only lower the benefit base or leave it unchanged.
                                    dblPodstawaZasiłek = dblOgraniczenie

                                    ' The year comes from intRokWyliczeńSkładniki.
                                    MsgBox("Podstawa zasiłku chorobowego została automatycznie zmniejszon" &
                                    "a do podstawy świadczeń chorobowych dla " & intRokWyliczeńSkładniki &
                                    " roku dla pracowników w pierwszym roku pracy czyli kwo" &
                                    "ty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                                End If

                                ' This test and the one above cannot both hold, for the same
                                ' reason as in the wage section. The benefit base ends up no lower
                                ' than the limit and, above it, no higher than the summed benefit
                                ' components.
                                If dblPodstawaZasiłek > dblWynagrodzenie And dblWynagrodzenie >= dblOgraniczenie Then
                                    ' For 2012 at full time, a benefit base of 1300.00 and
                                    ' components of 1150.00 give 1150.00.
                                    dblPodstawaZasiłek = dblWynagrodzenie

                                    ' The amount shown is the rounded benefit component sum.
                                    MsgBox("Podstawa zasiłku chorobowego została automatycznie zmniejszona do wyliczon" &
                                    "ej podstawy zasiłków chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                                End If
                            End If
                        Else
                            ' The later-year branch only raises, so a benefit base above the limit
                            ' keeps its value.
                            dblOgraniczenie = Format(Convert.ToDouble((1500 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' At 3/4 time: 1125.00 minus 154.24 gives 970.76.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' The benefit components are not compared with the limit on this path.
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                ' For later years in 2012 at 3/4 time, a benefit base of 900.00
                                ' becomes 970.76.
                                dblPodstawaZasiłek = dblOgraniczenie

                                ' The year 2012 is fixed in this text.
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dop" &
                               "uszczona podstawa świadczeń chorobowych dla 2012 roku dla pracowników w drugi" &
                               "m i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej prze" &
                               "widzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            End If
                        End If

                    ' The same amounts as the wage section, 1280 and 1600. At half time the limits
                    ' are 552.26 and 690.32.
                    Case 2013
                        ' When checked, the benefit base may be raised or capped. When unchecked,
                        ' it may only be raised.
                        If chbPierwszyRokPracy.Checked = True Then
                            ' At one-third time this gives 426.67.
                            dblOgraniczenie = Format(Convert.ToDouble((1280 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' At one-third time, 426.67 minus 58.50 gives 368.17.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' The comparison is strict, so a benefit base equal to the limit is
                            ' handled by the reductions.
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                ' For 2013 at full time, a benefit base of 1000.00 becomes
                                ' 1104.51.
                                dblPodstawaZasiłek = dblOgraniczenie

                                ' The year 2013 is fixed in the text.
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dop" &
                               "uszczona podstawa świadczeń chorobowych dla 2013 roku dla pracowników w pier" &
                               "wszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej " &
                               "ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            Else
                                ' For 2013 at full time, benefit components of 1000.00 and a base
                                ' of 1200.00 give 1104.51.
                                If dblOgraniczenie > dblWynagrodzenie Then
                                    ' The benefit base becomes exactly the limit.
                                    dblPodstawaZasiłek = dblOgraniczenie

                                    ' The year is inserted from intRokWyliczeńSkładniki.
                                    MsgBox("Podstawa zasiłku chorobowego została automatycznie zmniejszon" &
                                    "a do podstawy świadczeń chorobowych dla " & intRokWyliczeńSkładniki &
                                    " roku dla pracowników w pierwszym roku pracy czyli kwo" &
                                    "ty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                                End If

                                ' Both comparisons are evaluated. The second keeps the result at
                                ' or above the limit.
                                If dblPodstawaZasiłek > dblWynagrodzenie And dblWynagrodzenie >= dblOgraniczenie Then
                                    ' For 2013 at full time, a base of 1400.00 and components of
                                    ' 1250.00 give 1250.00.
                                    dblPodstawaZasiłek = dblWynagrodzenie

                                    ' This shows the new benefit base.
                                    MsgBox("Podstawa zasiłku chorobowego została automatycznie zmniejszona do wyliczon" &
                                    "ej podstawy zasiłków chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                                End If
                            End If
                        Else
                            ' At half time for later years this gives 800.00.
                            dblOgraniczenie = Format(Convert.ToDouble((1600 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' 800.00 minus 109.68 gives 690.32.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' A benefit base above the limit is kept for later years.
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                ' For later years in 2013 at half time, a benefit base of 650.00
                                ' becomes 690.32.
                                dblPodstawaZasiłek = dblOgraniczenie

                                ' This appears only after a raise.
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dop" &
                               "uszczona podstawa świadczeń chorobowych dla 2013 roku dla pracowników w drugi" &
                               "m i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej prze" &
                               "widzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            End If
                        End If

                    ' 1344 and 1680, as in the wage section. At half time the limits are 579.87
                    ' and 724.84.
                    Case 2014
                        ' The first-year branch shows at most one benefit message per call.
                        If chbPierwszyRokPracy.Checked = True Then
                            ' At one-third time this gives 448.00.
                            dblOgraniczenie = Format(Convert.ToDouble((1344 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' 448.00 minus 61.42 gives 386.58.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' A benefit base equal to 1159.74 at full time goes to the reductions.
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                ' For 2014 at full time, a benefit base of 1100.00 becomes
                                ' 1159.74.
                                dblPodstawaZasiłek = dblOgraniczenie

                                ' The year 2014 is fixed in the text.
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dop" &
                               "uszczona podstawa świadczeń chorobowych dla 2014 roku dla pracowników w pier" &
                               "wszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej " &
                               "ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            Else
                                ' For 2014 at full time, components of 1000.00 and a base of
                                ' 1300.00 give 1159.74.
                                If dblOgraniczenie > dblWynagrodzenie Then
                                    ' The new benefit base equals the limit, so the next test
                                    ' fails.
                                    dblPodstawaZasiłek = dblOgraniczenie

                                    ' The year comes from intRokWyliczeńSkładniki.
                                    MsgBox("Podstawa zasiłku chorobowego została automatycznie zmniejszon" &
                                    "a do podstawy świadczeń chorobowych dla " & intRokWyliczeńSkładniki &
                                    " roku dla pracowników w pierwszym roku pracy czyli kwo" &
                                    "ty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                                End If

                                ' For 2014 at full time, a base of 1500.00 and components of
                                ' 1300.00 give 1300.00.
                                If dblPodstawaZasiłek > dblWynagrodzenie And dblWynagrodzenie >= dblOgraniczenie Then
                                    ' The rounded benefit components become the base.
                                    dblPodstawaZasiłek = dblWynagrodzenie

                                    ' This is the last possible benefit message for 2014.
                                    MsgBox("Podstawa zasiłku chorobowego została automatycznie zmniejszona do wyliczon" &
                                    "ej podstawy zasiłków chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                                End If
                            End If
                        Else
                            ' At half time for later years this gives 840.00.
                            dblOgraniczenie = Format(Convert.ToDouble((1680 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' 840.00 minus 115.16 gives 724.84.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' Only a raise is possible here.
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                ' For later years in 2014 at half time, a benefit base of 700.00
                                ' becomes 724.84.
                                dblPodstawaZasiłek = dblOgraniczenie

                                ' The year 2014 is fixed in the text.
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dop" &
                               "uszczona podstawa świadczeń chorobowych dla 2014 roku dla pracowników w drugi" &
                               "m i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej prze" &
                               "widzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            End If
                        End If

                    ' 1400 and 1750, as in the wage section. At half time the limits are 604.03
                    ' and 755.04.
                    Case 2015
                        ' A checked box selects 1400, and an unchecked one selects 1750.
                        If chbPierwszyRokPracy.Checked = True Then
                            ' At one-third time this gives 466.67.
                            dblOgraniczenie = Format(Convert.ToDouble((1400 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' 466.67 minus 63.98 gives 402.69.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' A strict comparison, as in every year.
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                ' For 2015 at full time, a benefit base of 1150.00 becomes
                                ' 1208.06.
                                dblPodstawaZasiłek = dblOgraniczenie

                                ' The year 2015 is fixed in the text.
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dop" &
                               "uszczona podstawa świadczeń chorobowych dla 2015 roku dla pracowników w pier" &
                               "wszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej " &
                               "ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            Else
                                ' For 2015 at full time, components of 1100.00 and a base of
                                ' 1250.00 give 1208.06.
                                If dblOgraniczenie > dblWynagrodzenie Then
                                    ' This can only lower the base.
                                    dblPodstawaZasiłek = dblOgraniczenie

                                    ' The year comes from intRokWyliczeńSkładniki.
                                    MsgBox("Podstawa zasiłku chorobowego została automatycznie zmniejszon" &
                                    "a do podstawy świadczeń chorobowych dla " & intRokWyliczeńSkładniki &
                                    " roku dla pracowników w pierwszym roku pracy czyli kwo" &
                                    "ty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                                End If

                                ' Components equal to 1208.06 still pass the second comparison,
                                ' and a larger base is lowered to them.
                                If dblPodstawaZasiłek > dblWynagrodzenie And dblWynagrodzenie >= dblOgraniczenie Then
                                    ' For 2015 at full time, a base of 1400.00 and components of
                                    ' 1300.00 give 1300.00.
                                    dblPodstawaZasiłek = dblWynagrodzenie

                                    ' This shows the new benefit base.
                                    MsgBox("Podstawa zasiłku chorobowego została automatycznie zmniejszona do wyliczon" &
                                    "ej podstawy zasiłków chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                                End If
                            End If
                        Else
                            ' At 3/4 time this gives 1312.50.
                            dblOgraniczenie = Format(Convert.ToDouble((1750 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' 1312.50 minus 179.94 gives 1132.56.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' A benefit base above the later-year limit is kept.
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                ' For later years in 2015 at half time, a benefit base of 700.00
                                ' becomes 755.04.
                                dblPodstawaZasiłek = dblOgraniczenie

                                ' This appears only after a raise.
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dop" &
                               "uszczona podstawa świadczeń chorobowych dla 2015 roku dla pracowników w drugi" &
                               "m i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej prze" &
                               "widzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            End If
                        End If

                    ' 1480 and 1850, as in the wage section. At half time the limits are 638.55
                    ' and 798.18.
                    Case 2016
                        ' 2016 is the last year with separate first-year and later-year amounts
                        ' here.
                        If chbPierwszyRokPracy.Checked = True Then
                            ' At one-third time this gives 493.33.
                            dblOgraniczenie = Format(Convert.ToDouble((1480 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' 493.33 minus 67.64 gives 425.69.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' A benefit base equal to the limit goes on to the reductions.
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                ' For 2016 at full time, a benefit base of 1200.00 becomes
                                ' 1277.09.
                                dblPodstawaZasiłek = dblOgraniczenie

                                ' The year 2016 is fixed in the text.
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dop" &
                               "uszczona podstawa świadczeń chorobowych dla 2016 roku dla pracowników w pier" &
                               "wszym roku pracy i zostanie automatycznie zwiększona do najniższej przewidzianej " &
                               "ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            Else
                                ' For 2016 at full time, components of 1250.00 and a base of
                                ' 1300.00 give 1277.09.
                                If dblOgraniczenie > dblWynagrodzenie Then
                                    ' The base becomes exactly the limit.
                                    dblPodstawaZasiłek = dblOgraniczenie

                                    ' The year is inserted from intRokWyliczeńSkładniki.
                                    MsgBox("Podstawa zasiłku chorobowego została automatycznie zmniejszon" &
                                    "a do podstawy świadczeń chorobowych dla " & intRokWyliczeńSkładniki &
                                    " roku dla pracowników w pierwszym roku pracy czyli kwo" &
                                    "ty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                                End If

                                ' Both comparisons are evaluated. The second keeps the base at or
                                ' above the limit.
                                If dblPodstawaZasiłek > dblWynagrodzenie And dblWynagrodzenie >= dblOgraniczenie Then
                                    ' For 2016 at full time, a base of 1600.00 and components of
                                    ' 1400.00 give 1400.00.
                                    dblPodstawaZasiłek = dblWynagrodzenie

                                    ' The amount is the rounded benefit component sum.
                                    MsgBox("Podstawa zasiłku chorobowego została automatycznie zmniejszona do wyliczon" &
                                    "ej podstawy zasiłków chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                                End If
                            End If
                        Else
                            ' At half time for later years this gives 925.00.
                            dblOgraniczenie = Format(Convert.ToDouble((1850 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' 925.00 minus 126.82 gives 798.18.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' The benefit components are not used on this path.
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                ' For later years in 2016 at half time, a benefit base of 750.00
                                ' becomes 798.18.
                                dblPodstawaZasiłek = dblOgraniczenie

                                ' The year 2016 is fixed in the text.
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dop" &
                               "uszczona podstawa świadczeń chorobowych dla 2016 roku dla pracowników w drugi" &
                               "m i kolejnych latach pracy i zostanie automatycznie zwiększona do najniższej prze" &
                               "widzianej ustawą podstawy świadczeń chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            End If
                        End If

                    Case 2017
                        If chbPierwszyRokPracy.Checked = True Then
                            ' From 2017 the first-year and later-year amounts match here too, as
                            ' in the wage section.
                            dblOgraniczenie = Format(Convert.ToDouble((2000 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' At half time: 1000.00 minus 137.10 gives 862.90.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' A benefit base equal to 1725.80 at full time goes on to the
                            ' reductions.
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                ' For 2017 at full time, a benefit base of 1500.00 becomes
                                ' 1725.80.
                                dblPodstawaZasiłek = dblOgraniczenie

                                ' This combines the 2017 note with the raise notice, as the wage
                                ' section does.
                                MsgBox("Od 1 stycznia 2017 r. osoby pracujące w pierwszym roku pracy mają prawo do" &
                                       " 100% minimalnego wynagrodzenia. Limit 80% został zniesiony." & vbNewLine &
                                       "Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczo" &
                                       "na podstawa świadczeń chorobowych dla 2017 roku i zostanie automatycznie zwięks" &
                                       "zona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwo" &
                                       "ty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            Else
                                ' For 2017 at full time, components of 1600.00 and a base of
                                ' 1900.00 give 1725.80.
                                If dblOgraniczenie > dblWynagrodzenie Then
                                    ' This can only lower the base or leave it unchanged.
                                    dblPodstawaZasiłek = dblOgraniczenie

                                    ' Unlike the wage section's message for 2017, this benefit
                                    ' message still contains the first-year phrase.
                                    MsgBox("Podstawa zasiłku chorobowego została automatycznie zmniejszon" &
                                    "a do podstawy świadczeń chorobowych dla " & intRokWyliczeńSkładniki &
                                    " roku dla pracowników w pierwszym roku pracy czyli kwo" &
                                    "ty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                                End If

                                ' Example for 2017 at full time: base 2000.00 and components
                                ' 1800.00 give 1800.00.
                                If dblPodstawaZasiłek > dblWynagrodzenie And dblWynagrodzenie >= dblOgraniczenie Then
                                    ' The result stays at or above 1725.80.
                                    dblPodstawaZasiłek = dblWynagrodzenie

                                    ' This shows the new benefit base.
                                    MsgBox("Podstawa zasiłku chorobowego została automatycznie zmniejszona do wyliczon" &
                                    "ej podstawy zasiłków chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                                End If
                            End If
                        Else
                            ' This is the same amount as the first-year branch, so only the rules
                            ' differ.
                            dblOgraniczenie = Format(Convert.ToDouble((2000 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' At one-third time this gives 575.27, the same as in the first-year
                            ' branch.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' Only a raise. A benefit base reduced while the box was checked stays
                            ' after unchecking.
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                ' For later years in 2017 at half time, a benefit base of 800.00
                                ' becomes 862.90.
                                dblPodstawaZasiłek = dblOgraniczenie

                                ' The year 2017 is fixed in the text.
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dop" &
                           "uszczona podstawa świadczeń chorobowych dla 2017 roku i zostanie automatycznie" &
                           " zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyl" &
                           "i kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            End If
                        End If


                    ' Both branches use 2100. At 3/4 time the limit is 1359.07.
                    Case 2018
                        ' When checked, the raise and the two reductions apply. When unchecked,
                        ' only the raise applies.
                        If chbPierwszyRokPracy.Checked = True Then
                            ' At one-third time this gives 700.00.
                            dblOgraniczenie = Format(Convert.ToDouble((2100 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' 700.00 minus 95.97 gives 604.03.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' A strict comparison. A base equal to 1812.09 at full time goes to
                            ' the reductions.
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                ' For 2018 at 3/4 time, a benefit base of 1300.00 becomes 1359.07.
                                dblPodstawaZasiłek = dblOgraniczenie

                                ' The opening note is the same as for 2017, followed by the 2018
                                ' raise notice.
                                MsgBox("Od 1 stycznia 2017 r. osoby pracujące w pierwszym roku pracy mają prawo do" &
                                       " 100% minimalnego wynagrodzenia. Limit 80% został zniesiony." & vbNewLine &
                                       "Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczo" &
                                       "na podstawa świadczeń chorobowych dla 2018 roku i zostanie automatycznie zwięks" &
                                       "zona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwo" &
                                       "ty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            Else
                                ' For 2018 at full time, components of 1700.00 and a base of
                                ' 2000.00 give 1812.09.
                                If dblOgraniczenie > dblWynagrodzenie Then
                                    ' The base is set to the limit, not to the lower components.
                                    dblPodstawaZasiłek = dblOgraniczenie

                                    ' This message keeps the first-year phrase, as in the other
                                    ' benefit years.
                                    MsgBox("Podstawa zasiłku chorobowego została automatycznie zmniejszon" &
                                    "a do podstawy świadczeń chorobowych dla " & intRokWyliczeńSkładniki &
                                    " roku dla pracowników w pierwszym roku pracy czyli kwo" &
                                    "ty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                                End If

                                ' For 2018 at full time, a base of 2200.00 and components of
                                ' 2000.00 give 2000.00.
                                If dblPodstawaZasiłek > dblWynagrodzenie And dblWynagrodzenie >= dblOgraniczenie Then
                                    ' The new base is at least 1812.09.
                                    dblPodstawaZasiłek = dblWynagrodzenie

                                    ' This shows the rounded benefit component sum.
                                    MsgBox("Podstawa zasiłku chorobowego została automatycznie zmniejszona do wyliczon" &
                                    "ej podstawy zasiłków chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                                End If
                            End If
                        Else
                            ' This is the same amount as the first-year branch above.
                            dblOgraniczenie = Format(Convert.ToDouble((2100 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' At 3/4 time this gives 1359.07.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' Only a raise is possible here.
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                ' For later years in 2018 at 3/4 time, a benefit base of 1200.00
                                ' becomes 1359.07.
                                dblPodstawaZasiłek = dblOgraniczenie

                                ' The year 2018 is fixed in the text.
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dop" &
                           "uszczona podstawa świadczeń chorobowych dla 2018 roku i zostanie automatycznie" &
                           " zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyl" &
                           "i kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            End If
                        End If
                    ' The last year handled. Both branches use 2250. At half time the limit is
                    ' 970.76.
                    Case 2019
                        ' When checked, the reductions apply as well as the raise.
                        If chbPierwszyRokPracy.Checked = True Then
                            ' At one-quarter time this gives 562.50.
                            dblOgraniczenie = Format(Convert.ToDouble((2250 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' 562.50 minus 77.12 gives 485.38.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' A benefit base equal to the limit goes on to the reductions.
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                ' For 2019 at half time, a benefit base of 900.00 becomes 970.76.
                                dblPodstawaZasiłek = dblOgraniczenie

                                ' The 2017 note is followed by the raise notice for 2019.
                                MsgBox("Od 1 stycznia 2017 r. osoby pracujące w pierwszym roku pracy mają prawo do" &
                                       " 100% minimalnego wynagrodzenia. Limit 80% został zniesiony." & vbNewLine &
                                       "Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dopuszczo" &
                                       "na podstawa świadczeń chorobowych dla 2019 roku i zostanie automatycznie zwięks" &
                                       "zona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyli kwo" &
                                       "ty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            Else
                                ' For 2019 at half time, components of 950.00 and a base of
                                ' 1100.00 give 970.76.
                                If dblOgraniczenie > dblWynagrodzenie Then
                                    ' The base becomes exactly the limit, so the next test cannot
                                    ' hold.
                                    dblPodstawaZasiłek = dblOgraniczenie

                                    ' The year comes from intRokWyliczeńSkładniki.
                                    MsgBox("Podstawa zasiłku chorobowego została automatycznie zmniejszon" &
                                    "a do podstawy świadczeń chorobowych dla " & intRokWyliczeńSkładniki &
                                    " roku dla pracowników w pierwszym roku pracy czyli kwo" &
                                    "ty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                                End If

                                ' For 2019 at half time, a base of 1200.00 and components of
                                ' 1000.00 give 1000.00.
                                If dblPodstawaZasiłek > dblWynagrodzenie And dblWynagrodzenie >= dblOgraniczenie Then
                                    ' The rounded benefit component sum becomes the base.
                                    dblPodstawaZasiłek = dblWynagrodzenie

                                    ' This is the last message the handler can show.
                                    MsgBox("Podstawa zasiłku chorobowego została automatycznie zmniejszona do wyliczon" &
                                    "ej podstawy zasiłków chorobowych czyli kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                                End If
                            End If
                        Else
                            ' This is the same calculation as in the first-year branch.
                            dblOgraniczenie = Format(Convert.ToDouble((2250 * intEtatPierwsze) / intEtatDrugie), "0.00")
                            ' At one-quarter time this gives 485.38.
                            dblOgraniczenie = Format(Convert.ToDouble(dblOgraniczenie - Format(dblOgraniczenie / 100 * 13.71, "0.00")), "0.00")

                            ' Only a raise. A reduced base stays after the box is unchecked.
                            If dblPodstawaZasiłek < dblOgraniczenie Then
                                ' For later years in 2019 at one-quarter time, a benefit base of
                                ' 400.00 becomes 485.38.
                                dblPodstawaZasiłek = dblOgraniczenie

                                ' The year 2019 is fixed in the text. The amount shown is the
                                ' raised benefit base.
                                MsgBox("Wyliczona podstawa zasiłku chorobowego okazała się niższa niż najniższa dop" &
                                "uszczona podstawa świadczeń chorobowych dla 2019 roku i zostanie automatycznie" &
                                " zwiększona do najniższej przewidzianej ustawą podstawy świadczeń chorobowych czyl" &
                                "i kwoty " & dblPodstawaZasiłek.ToString("n2") & " zł.", , "Podstawa zasiłków chorobowych")
                            End If
                        End If
                End Select

                ' The result is written back with 'n2' into the label it was read from, so the
                ' next toggle starts from this adjusted value.
                lblSumaPodstawaZasiłek.Text = dblPodstawaZasiłek.ToString("n2")
            End If
        End If
    End Sub
End Class
