' Computes, for up to five sick-leave cards on this form, how many days each certificate was
' delivered late, shows those counts, colours each card's group box by allowance type, and
' calculates the allowance before and after the reduction. Wylicz works through the cards in
' order: card 1 is computed on its own, and each later card can be marked as a continuation that
' copies the issue and delivery dates of the card before it. The per-card results go into shared
' fields (Opóźnienie1..5, then Procent, Podstawa, IlośćDni, Opóźnienie and Zasiłek) before
' WyliczZasiłek and WyliczZasiłekOpóźniony are called. The base amount and day counts are read
' from labels on frmKalkulatorWynagrodzeń and frmZwolnienia, so those forms must hold current
' values before this runs.
Partial Public Class frmZmniejszZasiłek
    Inherits Form

    ''' <summary>
    ''' Recomputes every card from the current control values each time it is called, so it can be
    ''' run again after any input changes; it sets labels and fields and returns no value of its
    ''' own.
    ''' </summary>
    Function Wylicz()

        ' A card can be marked as a continuation only while its own leave checkbox is ticked;
        ' clearing it disables the continuation box but leaves its Checked state as it was, and
        ' the delay blocks below test Checked alone.
        If chbZwolnienie2.Checked = True Then
            chbKontynuacja2.Enabled = True
        Else
            chbKontynuacja2.Enabled = False
        End If

        If chbZwolnienie3.Checked = True Then
            chbKontynuacja3.Enabled = True
        Else
            chbKontynuacja3.Enabled = False
        End If

        If chbZwolnienie4.Checked = True Then
            chbKontynuacja4.Enabled = True
        Else
            chbKontynuacja4.Enabled = False
        End If

        If chbZwolnienie5.Checked = True Then
            chbKontynuacja5.Enabled = True
        Else
            chbKontynuacja5.Enabled = False
        End If

        ' Holds the cap for the current card: the days from the end of the seven-day window to the
        ' card's period end, recomputed for each card in the non-continuation path.
        Dim iLiczDni As Integer

        'WYLICZENIE OPÓŹNIENIA DLA 1 ZWOLNIENIA Z KAŻDEJ KARTY

        Opóźnienie1 = 0
        ' Resetting matters because some continuation branches below assign nothing, for example
        ' when delivery falls before the period start, and the card must then end at zero.
        Opóźnienie2 = 0
        Opóźnienie3 = 0
        Opóźnienie4 = 0
        Opóźnienie5 = 0

        ' Delay is counted from the seventh day after issue to delivery; e.g. issued Mar 1,
        ' delivered Mar 12 gives Mar 12 − Mar 8 = 4. CInt rounds any fractional day left by
        ' time-of-day parts to the nearest whole number.
        Opóźnienie1 = CInt((dtpDostarczenie1.Value - dtpWystawienie1.Value.AddDays(7)).TotalDays)
        iLiczDni = CInt((dtpDo1.Value - dtpWystawienie1.Value.AddDays(7)).TotalDays)
        ' Delay cannot run past the period end: with period end Mar 10 in the example above the
        ' cap is Mar 10 − Mar 8 = 2, so 4 becomes 2.
        If Opóźnienie1 > iLiczDni Then Opóźnienie1 = iLiczDni
        ' Delivery inside the seven days gives a negative count, e.g. delivered Mar 5 gives −3,
        ' which becomes 0.
        If Opóźnienie1 <= 0 Then Opóźnienie1 = 0
        lblOpóźnienie1.Text = Opóźnienie1.ToString("n0")

        ' As a continuation, card 2 takes card 1's issue and delivery dates and locks the pickers,
        ' so the late delivery of one certificate is split across the periods of the following
        ' cards.
        If chbKontynuacja2.Checked = True Then
            dtpWystawienie2.Value = dtpWystawienie1.Value
            dtpWystawienie2.Enabled = False
            dtpDostarczenie2.Value = dtpDostarczenie1.Value
            dtpDostarczenie2.Enabled = False

            ' Delivered within seven days of issue means no delay for this part, whatever the
            ' period dates.
            If (dtpDostarczenie2.Value - dtpWystawienie2.Value).TotalDays <= 7 Then
                Opóźnienie2 = 0
            Else
                ' With delivery before this card's period start none of the branches below assign
                ' a value, and the later whole-period case needs delivery after the period end,
                ' which cannot hold while the period start is not after its end; the reset zero
                ' stays.
                If dtpDostarczenie2.Value >= dtpOd2.Value Then
                    ' Seven-day window ends inside or after the period start and delivery falls by
                    ' the period end: plain delay. Example: period Mar 10–20, issued Mar 5,
                    ' delivered Mar 15 gives Mar 15 − Mar 12 = 3.
                    If dtpWystawienie2.Value.AddDays(7) >= dtpOd2.Value And
                       dtpDostarczenie2.Value <= dtpDo2.Value Then

                        Opóźnienie2 = CInt((dtpDostarczenie2.Value - dtpWystawienie2.Value.AddDays(7)).TotalDays)
                    Else

                        ' Window starts in the period but delivery is after its end, so the delay
                        ' is cut at the period end: Mar 20 − Mar 12 = 8 for an issue on Mar 5.
                        If dtpDostarczenie2.Value > dtpDo2.Value Then
                            Opóźnienie2 = CInt((dtpDo2.Value - dtpWystawienie2.Value.AddDays(7)).TotalDays)
                        Else
                            ' Window ended before the period start and delivery is inside the
                            ' period: days are counted from the period start inclusive. Issued Mar
                            ' 1 (window ends Mar 8), period from Mar 10, delivered Mar 15: 5 + 1 =
                            ' 6.
                            Opóźnienie2 = CInt((dtpDostarczenie2.Value - dtpOd2.Value).TotalDays + 1)
                        End If

                    End If
                End If

                ' Window ended before the period start and delivery came after the period end: the
                ' whole period counts, inclusive of both ends, e.g. Mar 10–20 gives 11. This
                ' overrides the value set by the nested branches above.
                If dtpDostarczenie2.Value > dtpDo2.Value And
                   dtpWystawienie2.Value.AddDays(7) < dtpOd2.Value Then
                    Opóźnienie2 = CInt((dtpDo2.Value - dtpOd2.Value).TotalDays + 1)
                End If

                ' If the eighth day after issue is already past the period end, no day of this
                ' period is late, whatever was computed above. Issued Mar 13 with period end Mar
                ' 20: Mar 21 > Mar 20, so 0; issued Mar 12 gives Mar 20, not greater, so the value
                ' is kept.
                If dtpWystawienie2.Value.AddDays(8) > dtpDo2.Value Then
                    Opóźnienie2 = 0
                End If
            End If

        Else
            ' An independent card has its own dates again, so the pickers locked by an earlier
            ' continuation are released.
            dtpDostarczenie2.Enabled = True
            dtpWystawienie2.Enabled = True

            ' An issue date before the period start is replaced with the period start from the
            ' matching picker on frmZwolnienia.
            If dtpWystawienie2.Value < dtpOd2.Value Then
                dtpWystawienie2.Value = frmZwolnienia.dtpOd2.Value
            End If

            ' Delivery before issue is reset to issue plus seven days, which yields a delay of
            ' exactly zero below.
            If dtpDostarczenie2.Value < dtpWystawienie2.Value Then
                dtpDostarczenie2.Value = dtpWystawienie2.Value.AddDays(7)
            End If

            ' Same formula and period-end cap as card 1, using this card's own dates.
            Opóźnienie2 = CInt((dtpDostarczenie2.Value - dtpWystawienie2.Value.AddDays(7)).TotalDays)
            iLiczDni = CInt((dtpDo2.Value - dtpWystawienie2.Value.AddDays(7)).TotalDays)

            If Opóźnienie2 > iLiczDni Then Opóźnienie2 = iLiczDni
        End If

        ' Negative results from either path are clamped here, before display.
        If Opóźnienie2 < 0 Then Opóźnienie2 = 0
        lblOpóźnienie2.Text = Opóźnienie2.ToString("n0")

        '------------------------------------------------------------------

        If chbKontynuacja3.Checked = True Then
            ' Copies from card 2's pickers as they stand after the block above, so cards must be
            ' processed in order 2, 3, 4, 5 for a chain of continuations to carry the same dates
            ' through.
            dtpWystawienie3.Value = dtpWystawienie2.Value
            dtpWystawienie3.Enabled = False
            dtpDostarczenie3.Value = dtpDostarczenie2.Value
            dtpDostarczenie3.Enabled = False

            If (dtpDostarczenie3.Value - dtpWystawienie3.Value).TotalDays <= 7 Then
                Opóźnienie3 = 0
            Else
                If dtpDostarczenie3.Value >= dtpOd3.Value Then
                    If dtpWystawienie3.Value.AddDays(7) >= dtpOd3.Value And
                       dtpDostarczenie3.Value <= dtpDo3.Value Then

                        Opóźnienie3 = CInt((dtpDostarczenie3.Value - dtpWystawienie3.Value.AddDays(7)).TotalDays)
                    Else

                        If dtpDostarczenie3.Value > dtpDo3.Value Then
                            Opóźnienie3 = CInt((dtpDo3.Value - dtpWystawienie3.Value.AddDays(7)).TotalDays)
                        Else
                            Opóźnienie3 = CInt((dtpDostarczenie3.Value - dtpOd3.Value).TotalDays + 1)
                        End If

                    End If
                End If

                If dtpDostarczenie3.Value > dtpDo3.Value And
                   dtpWystawienie3.Value.AddDays(7) < dtpOd3.Value Then
                    Opóźnienie3 = CInt((dtpDo3.Value - dtpOd3.Value).TotalDays + 1)
                End If

                If dtpWystawienie3.Value.AddDays(8) > dtpDo3.Value Then
                    Opóźnienie3 = 0
                End If
            End If

        Else
            dtpDostarczenie3.Enabled = True
            dtpWystawienie3.Enabled = True

            If dtpWystawienie3.Value < dtpOd3.Value Then
                dtpWystawienie3.Value = frmZwolnienia.dtpOd3.Value
            End If

            If dtpDostarczenie3.Value < dtpWystawienie3.Value Then
                dtpDostarczenie3.Value = dtpWystawienie3.Value.AddDays(7)
            End If

            Opóźnienie3 = CInt((dtpDostarczenie3.Value - dtpWystawienie3.Value.AddDays(7)).TotalDays)
            iLiczDni = CInt((dtpDo3.Value - dtpWystawienie3.Value.AddDays(7)).TotalDays)

            If Opóźnienie3 > iLiczDni Then Opóźnienie3 = iLiczDni
        End If

        If Opóźnienie3 < 0 Then Opóźnienie3 = 0
        lblOpóźnienie3.Text = Opóźnienie3.ToString("n0")

        '----------------------------------------------------------------------

        If chbKontynuacja4.Checked = True Then
            ' Continuation of card 3; the same branch logic as card 2 applies to this card's
            ' period.
            dtpWystawienie4.Value = dtpWystawienie3.Value
            dtpWystawienie4.Enabled = False
            dtpDostarczenie4.Value = dtpDostarczenie3.Value
            dtpDostarczenie4.Enabled = False

            If (dtpDostarczenie4.Value - dtpWystawienie4.Value).TotalDays <= 7 Then
                Opóźnienie4 = 0
            Else
                If dtpDostarczenie4.Value >= dtpOd4.Value Then
                    If dtpWystawienie4.Value.AddDays(7) >= dtpOd4.Value And
                       dtpDostarczenie4.Value <= dtpDo4.Value Then

                        Opóźnienie4 = CInt((dtpDostarczenie4.Value - dtpWystawienie4.Value.AddDays(7)).TotalDays)
                    Else

                        If dtpDostarczenie4.Value > dtpDo4.Value Then
                            Opóźnienie4 = CInt((dtpDo4.Value - dtpWystawienie4.Value.AddDays(7)).TotalDays)
                        Else
                            Opóźnienie4 = CInt((dtpDostarczenie4.Value - dtpOd4.Value).TotalDays + 1)
                        End If

                    End If
                End If

                If dtpDostarczenie4.Value > dtpDo4.Value And
                   dtpWystawienie4.Value.AddDays(7) < dtpOd4.Value Then
                    Opóźnienie4 = CInt((dtpDo4.Value - dtpOd4.Value).TotalDays + 1)
                End If

                If dtpWystawienie4.Value.AddDays(8) > dtpDo4.Value Then
                    Opóźnienie4 = 0
                End If
            End If

        Else
            dtpDostarczenie4.Enabled = True
            dtpWystawienie4.Enabled = True

            If dtpWystawienie4.Value < dtpOd4.Value Then
                dtpWystawienie4.Value = frmZwolnienia.dtpOd4.Value
            End If

            If dtpDostarczenie4.Value < dtpWystawienie4.Value Then
                dtpDostarczenie4.Value = dtpWystawienie4.Value.AddDays(7)
            End If

            Opóźnienie4 = CInt((dtpDostarczenie4.Value - dtpWystawienie4.Value.AddDays(7)).TotalDays)
            iLiczDni = CInt((dtpDo4.Value - dtpWystawienie4.Value.AddDays(7)).TotalDays)

            If Opóźnienie4 > iLiczDni Then Opóźnienie4 = iLiczDni
        End If

        If Opóźnienie4 < 0 Then Opóźnienie4 = 0
        lblOpóźnienie4.Text = Opóźnienie4.ToString("n0")

        '---------------------------------------------------------------------

        If chbKontynuacja5.Checked = True Then
            ' Continuation of card 4; the same branch logic as card 2 applies to this card's
            ' period.
            dtpWystawienie5.Value = dtpWystawienie4.Value
            dtpWystawienie5.Enabled = False
            dtpDostarczenie5.Value = dtpDostarczenie4.Value
            dtpDostarczenie5.Enabled = False

            If (dtpDostarczenie5.Value - dtpWystawienie5.Value).TotalDays <= 7 Then
                Opóźnienie5 = 0
            Else
                If dtpDostarczenie5.Value >= dtpOd5.Value Then
                    If dtpWystawienie5.Value.AddDays(7) >= dtpOd5.Value And
                       dtpDostarczenie5.Value <= dtpDo5.Value Then

                        Opóźnienie5 = CInt((dtpDostarczenie5.Value - dtpWystawienie5.Value.AddDays(7)).TotalDays)
                    Else

                        If dtpDostarczenie5.Value > dtpDo5.Value Then
                            Opóźnienie5 = CInt((dtpDo5.Value - dtpWystawienie5.Value.AddDays(7)).TotalDays)
                        Else
                            Opóźnienie5 = CInt((dtpDostarczenie5.Value - dtpOd5.Value).TotalDays + 1)
                        End If

                    End If
                End If

                If dtpDostarczenie5.Value > dtpDo5.Value And
                   dtpWystawienie5.Value.AddDays(7) < dtpOd5.Value Then
                    Opóźnienie5 = CInt((dtpDo5.Value - dtpOd5.Value).TotalDays + 1)
                End If

                If dtpWystawienie5.Value.AddDays(8) > dtpDo5.Value Then
                    Opóźnienie5 = 0
                End If
            End If

        Else
            dtpDostarczenie5.Enabled = True
            dtpWystawienie5.Enabled = True

            If dtpWystawienie5.Value < dtpOd5.Value Then
                dtpWystawienie5.Value = frmZwolnienia.dtpOd5.Value
            End If

            If dtpDostarczenie5.Value < dtpWystawienie5.Value Then
                dtpDostarczenie5.Value = dtpWystawienie5.Value.AddDays(7)
            End If

            Opóźnienie5 = CInt((dtpDostarczenie5.Value - dtpWystawienie5.Value.AddDays(7)).TotalDays)
            iLiczDni = CInt((dtpDo5.Value - dtpWystawienie5.Value.AddDays(7)).TotalDays)

            If Opóźnienie5 > iLiczDni Then Opóźnienie5 = iLiczDni
        End If

        If Opóźnienie5 < 0 Then Opóźnienie5 = 0
        lblOpóźnienie5.Text = Opóźnienie5.ToString("n0")

        'ZMIANA KOLORU

        If chbZwolnienie1.Checked = True Then
            ' Colour shows the allowance type of an active card; if both boxes are ticked the
            ' later assignment wins, so LightSteelBlue is shown.
            If chbZasiłek1.Checked = True Then GroupBox1.BackColor = Color.Silver
            If chbOpiekuńczy1.Checked = True Then GroupBox1.BackColor = Color.LightSteelBlue
            If chbZasiłek1.Checked = False And chbOpiekuńczy1.Checked = False Then GroupBox1.BackColor = SystemColors.Control
        Else
            ' An inactive card returns to the default control colour whatever its type boxes say.
            GroupBox1.BackColor = SystemColors.Control
        End If

        If chbZwolnienie2.Checked = True Then
            If chbZasiłek2.Checked = True Then GroupBox2.BackColor = Color.Silver
            If chbOpiekuńczy2.Checked = True Then GroupBox2.BackColor = Color.LightSteelBlue
            If chbZasiłek2.Checked = False And chbOpiekuńczy2.Checked = False Then GroupBox2.BackColor = SystemColors.Control
        Else
            GroupBox2.BackColor = SystemColors.Control
        End If

        If chbZwolnienie3.Checked = True Then
            If chbZasiłek3.Checked = True Then GroupBox3.BackColor = Color.Silver
            If chbOpiekuńczy3.Checked = True Then GroupBox3.BackColor = Color.LightSteelBlue
            If chbZasiłek3.Checked = False And chbOpiekuńczy3.Checked = False Then GroupBox3.BackColor = SystemColors.Control
        Else
            GroupBox3.BackColor = SystemColors.Control
        End If

        If chbZwolnienie4.Checked = True Then
            If chbZasiłek4.Checked = True Then GroupBox4.BackColor = Color.Silver
            If chbOpiekuńczy4.Checked = True Then GroupBox4.BackColor = Color.LightSteelBlue
            If chbZasiłek4.Checked = False And chbOpiekuńczy4.Checked = False Then GroupBox4.BackColor = SystemColors.Control
        Else
            GroupBox4.BackColor = SystemColors.Control
        End If

        If chbZwolnienie5.Checked = True Then
            If chbZasiłek5.Checked = True Then GroupBox5.BackColor = Color.Silver
            If chbOpiekuńczy5.Checked = True Then GroupBox5.BackColor = Color.LightSteelBlue
            If chbZasiłek5.Checked = False And chbOpiekuńczy5.Checked = False Then GroupBox5.BackColor = SystemColors.Control
        Else
            GroupBox5.BackColor = SystemColors.Control
        End If

        'WYLICZENIE ZASIŁKU

        If chbZwolnienie1.Checked = True And chbZasiłek1.Checked = True Then

            ' Percentage is taken from the label text; any text other than the three listed cases
            ' leaves Procent at whatever value it held before.
            ProcentText = lblProcent1.Text
            Select Case ProcentText
                Case "70%"
                    Procent = 0.7
                Case "80%"
                    Procent = 0.8
                Case "100%"
                    Procent = 1
            End Select

            ' A failed parse leaves Podstawa at 0 and IlośćDni at 0, which makes the computed
            ' allowance 0.00.
            Double.TryParse(frmKalkulatorWynagrodzeń.lblSumaPodstawaZasiłek.Text, Podstawa)
            Integer.TryParse(frmZwolnienia.lblIlośćDni1.Text, IlośćDni)
            ' The shared Opóźnienie field passes this card's delay on to the reduction step.
            Opóźnienie = Opóźnienie1

            ' Both labels are filled from the shared Zasiłek, so the full amount is shown before
            ' WyliczZasiłekOpóźniony runs and the second label shows whatever Zasiłek holds after
            ' that call.
            WyliczZasiłek()
            lblZasiłek1.Text = Zasiłek.ToString("n2")
            WyliczZasiłekOpóźniony()
            lblPoZmniejszeniu1.Text = Zasiłek.ToString("n2")

        Else

        End If

        ' Care allowance always uses 80%; if both type boxes are ticked this block runs after the
        ' one above and its results replace the labels.
        If chbZwolnienie1.Checked = True And chbOpiekuńczy1.Checked = True Then

            Procent = 0.8

            Double.TryParse(frmKalkulatorWynagrodzeń.lblSumaPodstawaZasiłek.Text, Podstawa)
            Integer.TryParse(frmZwolnienia.lblIlośćDni1.Text, IlośćDni)
            Opóźnienie = Opóźnienie1

            WyliczZasiłek()
            lblZasiłek1.Text = Zasiłek.ToString("n2")
            WyliczZasiłekOpóźniony()
            lblPoZmniejszeniu1.Text = Zasiłek.ToString("n2")
        Else

        End If

        '---------------------------------------------------

        If chbZwolnienie2.Checked = True And chbZasiłek2.Checked = True Then

            ' Card 2 follows the same steps as card 1, with card 2's percentage label, day count
            ' and delay.
            ProcentText = lblProcent2.Text
            Select Case ProcentText
                Case "70%"
                    Procent = 0.7
                Case "80%"
                    Procent = 0.8
                Case "100%"
                    Procent = 1
            End Select

            Double.TryParse(frmKalkulatorWynagrodzeń.lblSumaPodstawaZasiłek.Text, Podstawa)
            Integer.TryParse(frmZwolnienia.lblIlośćDni2.Text, IlośćDni)
            Opóźnienie = Opóźnienie2

            WyliczZasiłek()
            lblZasiłek2.Text = Zasiłek.ToString("n2")
            WyliczZasiłekOpóźniony()
            lblPoZmniejszeniu2.Text = Zasiłek.ToString("n2")

        Else

        End If

        If chbZwolnienie2.Checked = True And chbOpiekuńczy2.Checked = True Then

            ProcentText = lblProcent2.Text
            Procent = 0.8

            Double.TryParse(frmKalkulatorWynagrodzeń.lblSumaPodstawaZasiłek.Text, Podstawa)
            Integer.TryParse(frmZwolnienia.lblIlośćDni2.Text, IlośćDni)
            Opóźnienie = Opóźnienie2

            WyliczZasiłek()
            lblZasiłek2.Text = Zasiłek.ToString("n2")
            WyliczZasiłekOpóźniony()
            lblPoZmniejszeniu2.Text = Zasiłek.ToString("n2")

        Else

        End If

        '-------------------------------------------------------

        If chbZwolnienie3.Checked = True And chbZasiłek3.Checked = True Then

            ' Card 3 follows the same steps as card 1, with card 3's percentage label, day count
            ' and delay.
            ProcentText = lblProcent3.Text
            Select Case ProcentText
                Case "70%"
                    Procent = 0.7
                Case "80%"
                    Procent = 0.8
                Case "100%"
                    Procent = 1
            End Select

            Double.TryParse(frmKalkulatorWynagrodzeń.lblSumaPodstawaZasiłek.Text, Podstawa)
            Integer.TryParse(frmZwolnienia.lblIlośćDni3.Text, IlośćDni)
            Opóźnienie = Opóźnienie3

            WyliczZasiłek()
            lblZasiłek3.Text = Zasiłek.ToString("n2")
            WyliczZasiłekOpóźniony()
            lblPoZmniejszeniu3.Text = Zasiłek.ToString("n2")

        Else

        End If

        If chbZwolnienie3.Checked = True And chbOpiekuńczy3.Checked = True Then

            ProcentText = lblProcent3.Text
            Procent = 0.8

            Double.TryParse(frmKalkulatorWynagrodzeń.lblSumaPodstawaZasiłek.Text, Podstawa)
            Integer.TryParse(frmZwolnienia.lblIlośćDni3.Text, IlośćDni)
            Opóźnienie = Opóźnienie3

            WyliczZasiłek()
            lblZasiłek3.Text = Zasiłek.ToString("n2")
            WyliczZasiłekOpóźniony()
            lblPoZmniejszeniu3.Text = Zasiłek.ToString("n2")

        Else

        End If

        '------------------------------------------------------

        If chbZwolnienie4.Checked = True And chbZasiłek4.Checked = True Then

            ' Card 4 follows the same steps as card 1, with card 4's percentage label, day count
            ' and delay.
            ProcentText = lblProcent4.Text
            Select Case ProcentText
                Case "70%"
                    Procent = 0.7
                Case "80%"
                    Procent = 0.8
                Case "100%"
                    Procent = 1
            End Select

            Double.TryParse(frmKalkulatorWynagrodzeń.lblSumaPodstawaZasiłek.Text, Podstawa)
            Integer.TryParse(frmZwolnienia.lblIlośćDni4.Text, IlośćDni)
            Opóźnienie = Opóźnienie4


            WyliczZasiłek()
            lblZasiłek4.Text = Zasiłek.ToString("n2")
            WyliczZasiłekOpóźniony()
            lblPoZmniejszeniu4.Text = Zasiłek.ToString("n2")

        Else

        End If

        If chbZwolnienie4.Checked = True And chbOpiekuńczy4.Checked = True Then

            Procent = 0.8

            Double.TryParse(frmKalkulatorWynagrodzeń.lblSumaPodstawaZasiłek.Text, Podstawa)
            Integer.TryParse(frmZwolnienia.lblIlośćDni4.Text, IlośćDni)
            Opóźnienie = Opóźnienie4

            WyliczZasiłek()
            lblZasiłek4.Text = Zasiłek.ToString("n2")
            WyliczZasiłekOpóźniony()
            lblPoZmniejszeniu4.Text = Zasiłek.ToString("n2")

        Else

        End If

        '---------------------------------------------------------

        If chbZwolnienie5.Checked = True And chbZasiłek5.Checked = True Then

            ' Card 5 follows the same steps as card 1, with card 5's percentage label, day count
            ' and delay.
            ProcentText = lblProcent5.Text
            Select Case ProcentText
                Case "70%"
                    Procent = 0.7
                Case "80%"
                    Procent = 0.8
                Case "100%"
                    Procent = 1
            End Select

            Double.TryParse(frmKalkulatorWynagrodzeń.lblSumaPodstawaZasiłek.Text, Podstawa)
            Integer.TryParse(frmZwolnienia.lblIlośćDni5.Text, IlośćDni)
            Opóźnienie = Opóźnienie5

            WyliczZasiłek()
            lblZasiłek5.Text = Zasiłek.ToString("n2")
            WyliczZasiłekOpóźniony()
            lblPoZmniejszeniu5.Text = Zasiłek.ToString("n2")

        Else

        End If

        If chbZwolnienie5.Checked = True And chbOpiekuńczy5.Checked = True Then

            Procent = 0.8
            Double.TryParse(frmKalkulatorWynagrodzeń.lblSumaPodstawaZasiłek.Text, Podstawa)
            Integer.TryParse(frmZwolnienia.lblIlośćDni5.Text, IlośćDni)
            Opóźnienie = Opóźnienie5

            WyliczZasiłek()
            lblZasiłek5.Text = Zasiłek.ToString("n2")
            WyliczZasiłekOpóźniony()
            lblPoZmniejszeniu5.Text = Zasiłek.ToString("n2")

        Else

        End If

    End Function

    ''' <summary>
    ''' Builds the allowance from Podstawa, Procent and IlösćDni in three steps, rounding to two
    ''' decimals after each one through Format, so the daily rate is rounded before it is
    ''' multiplied. Example: base 4000 at 0.8 gives 3200.00; divided by 30 gives 106.67; times 14
    ''' days gives 1493.38, not the 1493.33 an unrounded rate would give.
    ''' </summary>
    Function WyliczZasiłek()
        Zasiłek = Format((Podstawa * Procent), "0.00")
        Zasiłek = Format((Zasiłek / 30), "0.00")
        Zasiłek = Format((Zasiłek * IlośćDni), "0.00")
        ' The result is also left in the shared Zasiłek field, which is what Wylicz reads and what
        ' WyliczZasiłekOpóźniony works on next.
        Return Zasiłek
    End Function

End Class
