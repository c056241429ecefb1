' Keeps the quarterly inputs for quarters two to four in step with the days worked and the month
' counts, and lets each quarter's supplementary pay be rescaled in the frmPrzelicz dialog. Typing
' days worked, or changing the expected work days, checks the entry against the quarter's work
' days. It then opens or zeroes the pay and benefit boxes according to the sick-day counts shown
' on frmKalkulatorWynagrodzeń, and recalculates that quarter. A change to a month-count label
' clears days worked, sets which recalc buttons can be used and refreshes the month total. Each
' recalc button fills shared fields, calls LiczbaDniDoKońcaKwartału for the day counts, then runs
' and shows frmPrzelicz.
Partial Public Class frmSkładnikiKwartalne
    Inherits Form

    ''' <summary>
    ''' Handles both quarter-two day boxes, so editing the expected work days also rechecks the days
    ''' already entered. intDniPrzepracowane and intDniPracy are class-level fields shared with the
    ''' other quarters' handlers, so they hold whatever the most recent handler parsed.
    ''' </summary>
    Private Sub txtPrzepracował2_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćKwartał2.TextChanged, txtPrzepracował2.TextChanged
        'jeżeli pola "Przepracował" przyjmie wartość "", program ustawia pola "Uzupełniane" i "Przyjmowane" na wartość "0,00" i blokuje je
        If txtPrzepracował2.Text = "" Then
            txtWynagrodzenieUzupełniane2.Text = "0,00"
            txtWynagrodzenieUzupełniane2.Enabled = False
            txtWynagrodzeniePrzyjmowane2.Text = "0,00"
            txtWynagrodzeniePrzyjmowane2.Enabled = False
            txtZasiłekUzupełniane2.Text = "0,00"
            txtZasiłekUzupełniane2.Enabled = False
            txtZasiłekPrzyjmowane2.Text = "0,00"
            txtZasiłekPrzyjmowane2.Enabled = False
        Else

            'jeżeli przekształcenie tekstu "Przepracował" na zmienną przyniesie wartość False program
            'czyści pole "Przepracował" i kończy procedurę
            If Integer.TryParse(txtPrzepracował2.Text, intDniPrzepracowane) = False Then
                ' Setting the text to empty raises TextChanged again. The nested run takes the
                ' empty branch, zeroes and locks the four amount boxes and recalculates quarter
                ' two before this message box appears and this run exits.
                txtPrzepracował2.Text = ""
                MsgBox("Błąd danych! Liczba dni musi być liczbą!")
                Exit Sub
            End If

            Integer.TryParse(txtPrzepracował2.Text, intDniPrzepracowane)
            ' If the expected-days box is empty or not a whole number, TryParse leaves intDniPracy
            ' at 0, so any positive days worked fails the range check below. With 63 expected, an
            ' entry of 63 passes and 64 fails.
            Integer.TryParse(txtMiałPrzepracowaćKwartał2.Text, intDniPracy)

            'jeżeli pole "Przepracował" zawiera liczbę ujemną lub większą od liczby dni pracowniczych w kwartale
            'program czyści pole "przepracował"
            If intDniPrzepracowane < 0 Or intDniPrzepracowane > intDniPracy Then
                ' Clearing the box here re-enters this handler through TextChanged, which zeroes
                ' and disables the amount boxes. Control then returns here, and the recalculation
                ' at the end of this method runs a second time.
                MsgBox("Błąd danych! Liczba dni musi być nieujemną i nie większą od liczby dni pracy w kwartale czyli " & intDniPracy & "!")
                txtPrzepracował2.Text = ""
            Else

                Dim intLiczbaDniZasiłkuChorobowego100 As Integer
                Dim intLiczbaDniZasiłkuChorobowego80 As Integer
                Dim intLiczbaDniZasiłkuChorobowego70 As Integer
                Dim intLiczbaDniZasiłkuOpiekuńczego As Integer


                ' Benefit day counts are read from labels on the default instance of
                ' frmKalkulatorWynagrodzeń. A label that is empty or not numeric counts as 0.
                Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego70.Text, intLiczbaDniZasiłkuChorobowego70)
                Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego80.Text, intLiczbaDniZasiłkuChorobowego80)
                Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego100.Text, intLiczbaDniZasiłkuChorobowego100)
                Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuOpiekuńczego.Text, intLiczbaDniZasiłkuOpiekuńczego)

                ' Any nonzero count keeps the benefit boxes usable; for example, counts 0, 0, 3, 0
                ' enable them. Only when all four are 0 are the boxes locked and zeroed, together
                ' with the benefit basis label.
                If intLiczbaDniZasiłkuChorobowego70 = 0 And intLiczbaDniZasiłkuChorobowego80 = 0 And
                    intLiczbaDniZasiłkuChorobowego100 = 0 And intLiczbaDniZasiłkuOpiekuńczego = 0 Then

                    txtZasiłekUzupełniane2.Enabled = False
                    txtZasiłekPrzyjmowane2.Enabled = False

                    txtZasiłekUzupełniane2.Text = "0,00"
                    txtZasiłekPrzyjmowane2.Text = "0,00"
                    lblPodstawaZasiłek2.Text = "0,00"
                Else
                    txtZasiłekUzupełniane2.Enabled = True
                    txtZasiłekPrzyjmowane2.Enabled = True

                End If

                Dim intLiczbaDniWynagrodzeniaChorobowego100 As Integer
                Dim intLiczbaDniWynagrodzeniaChorobowego80 As Integer

                ' The same rule applies to sick pay, decided by two counts: when both are 0 the
                ' pay boxes are locked and lblPodstawaWynagrodzenie2 is reset to "0,00".
                Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego80.Text, intLiczbaDniWynagrodzeniaChorobowego80)
                Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego100.Text, intLiczbaDniWynagrodzeniaChorobowego100)

                If intLiczbaDniWynagrodzeniaChorobowego80 = 0 And intLiczbaDniWynagrodzeniaChorobowego100 = 0 Then
                    txtWynagrodzenieUzupełniane2.Enabled = False
                    txtWynagrodzeniePrzyjmowane2.Enabled = False
                    txtWynagrodzenieUzupełniane2.Text = "0,00"
                    txtWynagrodzeniePrzyjmowane2.Text = "0,00"
                    lblPodstawaWynagrodzenie2.Text = "0,00"
                Else
                    txtWynagrodzenieUzupełniane2.Enabled = True
                    txtWynagrodzeniePrzyjmowane2.Enabled = True
                End If
            End If
        End If

        ' Runs after the empty, rejected and accepted paths alike, so quarter two's results
        ' reflect the box states set above.
        WyliczWynagrodzenie2()
        WyliczZasiłek2()
    End Sub

    ''' <summary>
    ''' Fires whenever quarter two's month label changes. All four labels are reparsed into shared
    ''' fields, so the total below is current even though only one label changed.
    ''' </summary>
    Private Sub txtlblMiesięcy2_TextChanged(sender As Object, e As EventArgs) Handles lblMiesięcy2.TextChanged

        Integer.TryParse(lblMiesięcy1.Text, intIlośćMiesięcy1)
        Integer.TryParse(lblMiesięcy2.Text, intIlośćMiesięcy2)
        Integer.TryParse(lblMiesięcy3.Text, intIlośćMiesięcy3)
        Integer.TryParse(lblMiesięcy4.Text, intIlośćMiesięcy4)


        ' With no months in quarter two there is nothing to enter, so both recalc buttons are
        ' switched off. Clearing the days-worked text also fires the days-worked handler, which
        ' zeroes the amount boxes.
        If intIlośćMiesięcy2 = 0 Then
            txtPrzepracował2.Text = ""
            txtPrzepracował2.Enabled = False
            btnWynagrodzeniePrzelicz2.Enabled = False
            btnZasiłekPrzelicz2.Enabled = False
        Else
            ' Recalculation is offered only for one or two months. Three months, or a negative
            ' count, leaves the buttons disabled but keeps days worked open.
            If intIlośćMiesięcy2 < 3 And intIlośćMiesięcy2 > 0 Then
                btnWynagrodzeniePrzelicz2.Enabled = True
                btnZasiłekPrzelicz2.Enabled = True
                ' The first three characters of the quarter label are kept, for example "II ".
                ' LiczbaDniDoKońcaKwartału then works from strKwartałZnaki, strRokPomocniczy and
                ' intIlośćMiesięcyPrzepracowanych as they were last set.
                strKwartał = lblKwartał2.Text
                strKwartał = Mid(strKwartał, 1, 3)
                LiczbaDniDoKońcaKwartału()

            Else
                btnWynagrodzeniePrzelicz2.Enabled = False
                btnZasiłekPrzelicz2.Enabled = False
            End If

            ' Any nonzero month change wipes days worked, so a value entered under the old count
            ' never survives. The wipe fires the days-worked handler, which zeroes the amounts.
            txtPrzepracował2.Text = ""
            txtPrzepracował2.Enabled = True
        End If

        ' Months from all four quarters feed lblIlośćMiesięcyDoŚredniej. For example, 3, 2, 3 and
        ' 0 give 8. The "n0" format shows no decimals.
        intSumaMiesięcy = intIlośćMiesięcy1 + intIlośćMiesięcy2 + intIlośćMiesięcy3 + intIlośćMiesięcy4

        lblIlośćMiesięcyDoŚredniej.Text = intSumaMiesięcy.ToString("n0")
    End Sub

    ''' <summary>
    ''' Same flow as the quarter-two handler, applied to quarter three's boxes and basis labels. It
    ''' ends with WyliczWynagrodzenie3 and WyliczZasiłek3.
    ''' </summary>
    Private Sub txtPrzepracował3_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćKwartał3.TextChanged, txtPrzepracował3.TextChanged
        'jeżeli pola "Przepracował" przyjmie wartość "", program ustawia pola "Uzupełniane" i "Przyjmowane" na wartość "0,00" i blokuje je
        If txtPrzepracował3.Text = "" Then
            txtWynagrodzenieUzupełniane3.Text = "0,00"
            txtWynagrodzenieUzupełniane3.Enabled = False
            txtWynagrodzeniePrzyjmowane3.Text = "0,00"
            txtWynagrodzeniePrzyjmowane3.Enabled = False
            txtZasiłekUzupełniane3.Text = "0,00"
            txtZasiłekUzupełniane3.Enabled = False
            txtZasiłekPrzyjmowane3.Text = "0,00"
            txtZasiłekPrzyjmowane3.Enabled = False
        Else

            'jeżeli przekształcenie tekstu "Przepracował" na zmienną przyniesie wartość False program
            'czyści pole "Przepracował" i kończy procedurę
            If Integer.TryParse(txtPrzepracował3.Text, intDniPrzepracowane) = False Then
                ' As in quarter two, this assignment re-enters the handler, which zeroes and locks
                ' the amount boxes and recalculates before the message is shown.
                txtPrzepracował3.Text = ""
                MsgBox("Błąd danych! Liczba dni musi być liczbą!")
                Exit Sub
            End If

            Integer.TryParse(txtPrzepracował3.Text, intDniPrzepracowane)
            ' An expected-days value that cannot be parsed leaves intDniPracy at 0, which makes
            ' every positive entry out of range.
            Integer.TryParse(txtMiałPrzepracowaćKwartał3.Text, intDniPracy)

            'jeżeli pole "Przepracował" zawiera liczbę ujemną lub większą od liczby dni pracowniczych w kwartale
            'program czyści pole "przepracował"
            If intDniPrzepracowane < 0 Or intDniPrzepracowane > intDniPracy Then
                MsgBox("Błąd danych! Liczba dni musi być nieujemną i nie większą od liczby dni pracy w kwartale czyli " & intDniPracy & "!")
                ' Re-entry through TextChanged runs the empty branch first; the recalculation at
                ' the end then runs again for the cleared value.
                txtPrzepracował3.Text = ""
            Else

                Dim intLiczbaDniZasiłkuChorobowego100 As Integer
                Dim intLiczbaDniZasiłkuChorobowego80 As Integer
                Dim intLiczbaDniZasiłkuChorobowego70 As Integer
                Dim intLiczbaDniZasiłkuOpiekuńczego As Integer


                ' Counts come from the calculator form's labels and fall back to 0 when a label is
                ' not numeric.
                Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego70.Text, intLiczbaDniZasiłkuChorobowego70)
                Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego80.Text, intLiczbaDniZasiłkuChorobowego80)
                Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego100.Text, intLiczbaDniZasiłkuChorobowego100)
                Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuOpiekuńczego.Text, intLiczbaDniZasiłkuOpiekuńczego)

                ' Benefit boxes open if even one of the four benefit counts is nonzero.
                If intLiczbaDniZasiłkuChorobowego70 = 0 And intLiczbaDniZasiłkuChorobowego80 = 0 And
                    intLiczbaDniZasiłkuChorobowego100 = 0 And intLiczbaDniZasiłkuOpiekuńczego = 0 Then

                    txtZasiłekUzupełniane3.Enabled = False
                    txtZasiłekPrzyjmowane3.Enabled = False

                    txtZasiłekUzupełniane3.Text = "0,00"
                    txtZasiłekPrzyjmowane3.Text = "0,00"
                    lblPodstawaZasiłek3.Text = "0,00"
                Else
                    txtZasiłekUzupełniane3.Enabled = True
                    txtZasiłekPrzyjmowane3.Enabled = True

                End If

                Dim intLiczbaDniWynagrodzeniaChorobowego100 As Integer
                Dim intLiczbaDniWynagrodzeniaChorobowego80 As Integer

                Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego80.Text, intLiczbaDniWynagrodzeniaChorobowego80)
                Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego100.Text, intLiczbaDniWynagrodzeniaChorobowego100)

                ' Pay boxes and lblPodstawaWynagrodzenie3 are zeroed only when both sick-pay
                ' counts are 0.
                If intLiczbaDniWynagrodzeniaChorobowego80 = 0 And intLiczbaDniWynagrodzeniaChorobowego100 = 0 Then
                    txtWynagrodzenieUzupełniane3.Enabled = False
                    txtWynagrodzeniePrzyjmowane3.Enabled = False
                    txtWynagrodzenieUzupełniane3.Text = "0,00"
                    txtWynagrodzeniePrzyjmowane3.Text = "0,00"
                    lblPodstawaWynagrodzenie3.Text = "0,00"
                Else
                    txtWynagrodzenieUzupełniane3.Enabled = True
                    txtWynagrodzeniePrzyjmowane3.Enabled = True
                End If
            End If
        End If

        ' Runs for every path except the non-numeric one, which has already recalculated through
        ' re-entry.
        WyliczWynagrodzenie3()
        WyliczZasiłek3()
    End Sub


    ''' <summary>
    ''' Mirrors the quarter-two month handler for quarter three. The count decides whether days
    ''' worked and the recalc buttons are usable, and the four-quarter month total is refreshed.
    ''' </summary>
    Private Sub txtlblMiesięcy3_TextChanged(sender As Object, e As EventArgs) Handles lblMiesięcy3.TextChanged

        Integer.TryParse(lblMiesięcy1.Text, intIlośćMiesięcy1)
        Integer.TryParse(lblMiesięcy2.Text, intIlośćMiesięcy2)
        Integer.TryParse(lblMiesięcy3.Text, intIlośćMiesięcy3)
        Integer.TryParse(lblMiesięcy4.Text, intIlośćMiesięcy4)

        ' Zero months locks days worked and both buttons. Clearing the text triggers the
        ' days-worked handler, which zeroes the amount boxes.
        If intIlośćMiesięcy3 = 0 Then
            txtPrzepracował3.Text = ""
            txtPrzepracował3.Enabled = False
            btnWynagrodzeniePrzelicz3.Enabled = False
            btnZasiłekPrzelicz3.Enabled = False
        Else
            ' Only a part quarter of one or two months can be recalculated.
            If intIlośćMiesięcy3 < 3 And intIlośćMiesięcy3 > 0 Then
                btnWynagrodzeniePrzelicz3.Enabled = True
                btnZasiłekPrzelicz3.Enabled = True
            Else
                btnWynagrodzeniePrzelicz3.Enabled = False
                btnZasiłekPrzelicz3.Enabled = False
            End If

            ' Clearing days worked on each nonzero change forces a fresh entry that matches the
            ' new month count.
            txtPrzepracował3.Text = ""
            txtPrzepracował3.Enabled = True
        End If

        ' The total is rebuilt from all four parsed labels, not adjusted incrementally, so it
        ' stays right whichever label changed.
        intSumaMiesięcy = intIlośćMiesięcy1 + intIlośćMiesięcy2 + intIlośćMiesięcy3 + intIlośćMiesięcy4

        lblIlośćMiesięcyDoŚredniej.Text = intSumaMiesięcy.ToString("n0")
    End Sub


    ''' <summary>
    ''' Same flow as quarter two, applied to quarter four's boxes. It finishes with
    ''' WyliczWynagrodzenie4 and WyliczZasiłek4 and shares the day fields with the other quarters.
    ''' </summary>
    Private Sub txtPrzepracował4_TextChanged(sender As Object, e As EventArgs) Handles txtMiałPrzepracowaćKwartał4.TextChanged, txtPrzepracował4.TextChanged
        'jeżeli pola "Przepracował" przyjmie wartość "", program ustawia pola "Uzupełniane" i "Przyjmowane" na wartość "0,00" i blokuje je
        If txtPrzepracował4.Text = "" Then
            txtWynagrodzenieUzupełniane4.Text = "0,00"
            txtWynagrodzenieUzupełniane4.Enabled = False
            txtWynagrodzeniePrzyjmowane4.Text = "0,00"
            txtWynagrodzeniePrzyjmowane4.Enabled = False
            txtZasiłekUzupełniane4.Text = "0,00"
            txtZasiłekUzupełniane4.Enabled = False
            txtZasiłekPrzyjmowane4.Text = "0,00"
            txtZasiłekPrzyjmowane4.Enabled = False
        Else

            'jeżeli przekształcenie tekstu "Przepracował" na zmienną przyniesie wartość False program
            'czyści pole "Przepracował" i kończy procedurę
            If Integer.TryParse(txtPrzepracował4.Text, intDniPrzepracowane) = False Then
                ' The nested TextChanged run triggered here zeroes and locks the amounts and
                ' recalculates before this run exits.
                txtPrzepracował4.Text = ""
                MsgBox("Błąd danych! Liczba dni musi być liczbą!")
                Exit Sub
            End If

            Integer.TryParse(txtPrzepracował4.Text, intDniPrzepracowane)
            ' If the expected-days text is not a number, intDniPracy is 0 and only an entry of 0
            ' passes the range check.
            Integer.TryParse(txtMiałPrzepracowaćKwartał4.Text, intDniPracy)

            'jeżeli pole "Przepracował" zawiera liczbę ujemną lub większą od liczby dni pracowniczych w kwartale
            'program czyści pole "przepracował"
            If intDniPrzepracowane < 0 Or intDniPrzepracowane > intDniPracy Then
                MsgBox("Błąd danych! Liczba dni musi być nieujemną i nie większą od liczby dni pracy w kwartale czyli " & intDniPracy & "!")
                ' Re-entry clears the amounts; the recalculation at the end then repeats for the
                ' empty value.
                txtPrzepracował4.Text = ""
            Else

                Dim intLiczbaDniZasiłkuChorobowego100 As Integer
                Dim intLiczbaDniZasiłkuChorobowego80 As Integer
                Dim intLiczbaDniZasiłkuChorobowego70 As Integer
                Dim intLiczbaDniZasiłkuOpiekuńczego As Integer


                Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego70.Text, intLiczbaDniZasiłkuChorobowego70)
                Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego80.Text, intLiczbaDniZasiłkuChorobowego80)
                Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuChorobowego100.Text, intLiczbaDniZasiłkuChorobowego100)
                Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniZasiłkuOpiekuńczego.Text, intLiczbaDniZasiłkuOpiekuńczego)

                ' A nonzero count of any benefit type, including care benefit, keeps quarter
                ' four's benefit boxes open.
                If intLiczbaDniZasiłkuChorobowego70 = 0 And intLiczbaDniZasiłkuChorobowego80 = 0 And
                    intLiczbaDniZasiłkuChorobowego100 = 0 And intLiczbaDniZasiłkuOpiekuńczego = 0 Then

                    txtZasiłekUzupełniane4.Enabled = False
                    txtZasiłekPrzyjmowane4.Enabled = False

                    txtZasiłekUzupełniane4.Text = "0,00"
                    txtZasiłekPrzyjmowane4.Text = "0,00"
                    lblPodstawaZasiłek4.Text = "0,00"
                Else
                    txtZasiłekUzupełniane4.Enabled = True
                    txtZasiłekPrzyjmowane4.Enabled = True

                End If

                Dim intLiczbaDniWynagrodzeniaChorobowego100 As Integer
                Dim intLiczbaDniWynagrodzeniaChorobowego80 As Integer

                Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego80.Text, intLiczbaDniWynagrodzeniaChorobowego80)
                Integer.TryParse(frmKalkulatorWynagrodzeń.lblDniWynagrodzeniaChorobowego100.Text, intLiczbaDniWynagrodzeniaChorobowego100)

                ' With no sick-pay days at all, both pay boxes and lblPodstawaWynagrodzenie4 are
                ' reset to "0,00".
                If intLiczbaDniWynagrodzeniaChorobowego80 = 0 And intLiczbaDniWynagrodzeniaChorobowego100 = 0 Then
                    txtWynagrodzenieUzupełniane4.Enabled = False
                    txtWynagrodzeniePrzyjmowane4.Enabled = False
                    txtWynagrodzenieUzupełniane4.Text = "0,00"
                    txtWynagrodzeniePrzyjmowane4.Text = "0,00"
                    lblPodstawaWynagrodzenie4.Text = "0,00"
                Else
                    txtWynagrodzenieUzupełniane4.Enabled = True
                    txtWynagrodzeniePrzyjmowane4.Enabled = True
                End If
            End If
        End If

        ' Recalculates quarter four from whatever the boxes now hold.
        WyliczWynagrodzenie4()
        WyliczZasiłek4()
    End Sub


    ''' <summary>
    ''' Handles quarter four's month label in the same way as quarter three: the count sets the
    ''' availability of days worked and the buttons, and the month total is refreshed.
    ''' </summary>
    Private Sub txtlblMiesięcy4_TextChanged(sender As Object, e As EventArgs) Handles lblMiesięcy4.TextChanged

        Integer.TryParse(lblMiesięcy1.Text, intIlośćMiesięcy1)
        Integer.TryParse(lblMiesięcy2.Text, intIlośćMiesięcy2)
        Integer.TryParse(lblMiesięcy3.Text, intIlośćMiesięcy3)
        Integer.TryParse(lblMiesięcy4.Text, intIlośćMiesięcy4)

        If intIlośćMiesięcy4 = 0 Then
            txtPrzepracował4.Text = ""
            txtPrzepracował4.Enabled = False
            btnWynagrodzeniePrzelicz4.Enabled = False
            btnZasiłekPrzelicz4.Enabled = False
        Else
            ' One or two months enables recalculation; three keeps the buttons off.
            If intIlośćMiesięcy4 < 3 And intIlośćMiesięcy4 > 0 Then
                btnWynagrodzeniePrzelicz4.Enabled = True
                btnZasiłekPrzelicz4.Enabled = True
            Else
                btnWynagrodzeniePrzelicz4.Enabled = False
                btnZasiłekPrzelicz4.Enabled = False
            End If

            ' Days worked is emptied so it must be re-entered for the new month count.
            txtPrzepracował4.Text = ""
            txtPrzepracował4.Enabled = True
        End If

        ' For example, 3, 3, 3 and 1 give 10 months in the label.
        intSumaMiesięcy = intIlośćMiesięcy1 + intIlośćMiesięcy2 + intIlośćMiesięcy3 + intIlośćMiesięcy4

        lblIlośćMiesięcyDoŚredniej.Text = intSumaMiesięcy.ToString("n0")
    End Sub

    ''' <summary>
    ''' Works out two day counts for a part quarter from shared fields. strKwartałZnaki picks the
    ''' quarter, strRokPomocniczy gives the year and intIlośćMiesięcyPrzepracowanych selects one or
    ''' two months. Results go to intIlośćDniKwartału and intDniDoKońcaKwartału, and the return
    ''' value is never assigned. Callers must set the three inputs first. A quarter code matching no
    ''' case leaves both fields as they were.
    ''' </summary>
    Public Function LiczbaDniDoKońcaKwartału() As Object

        Select Case strKwartałZnaki

            Case "I k"
                Dim intLiczbaDniLutego As Integer
                Dim intRok As Integer
                ' If the year text is not a number, intRok is 0. Since 0 is divisible by 400, that
                ' passes the leap-year test.
                Integer.TryParse(strRokPomocniczy, intRok)
                ' A year divisible by 4 is a leap year unless it is divisible by 100 and not by
                ' 400. So a year divisible by 100 but not 400 gets 28 days, and one divisible by
                ' 400 gets 29.
                If intRok Mod 4 = 0 And (intRok Mod 100 <> 0 Or intRok Mod 400 = 0) Then 'sprawdzenie czy rok jest rokiem przestępnym
                    intLiczbaDniLutego = 29
                Else
                    intLiczbaDniLutego = 28
                End If
                ' Two months cover February and March, giving 59 or 60 days. Any other month
                ' count, including 0, gives March's 31.
                If intIlośćMiesięcyPrzepracowanych = 2 Then 'sprawdzenie czy miesiąc należy do grupy jednym dniem pracownik jest pracownikiem
                    intIlośćDniKwartału = (intLiczbaDniLutego + 31)
                Else
                    intIlośćDniKwartału = 31
                End If
                Dim dtPoczątekMiesiąca, dtKoniecMiesiąca As Date
                ' The hire date is taken from the date picker's text and converted implicitly to
                ' Date under the current culture.
                dtPoczątekMiesiąca = frmKalkulatorWynagrodzeń.dtpDzieńZatrudnienia.Text
                ' The quarter end is built as year/03/31 and parsed by CDate. A year text that
                ' does not form a valid date makes CDate throw.
                dtKoniecMiesiąca = CDate(strRokPomocniczy & "/03/31")
                ' Adding one makes the count include both ends. Hiring on the first day of the
                ' final 31-day month gives 30 + 1 = 31. The week arguments have no effect on a Day
                ' interval. A hire date after the quarter end gives zero or a negative count.
                intDniDoKońcaKwartału = DateDiff(DateInterval.Day, dtPoczątekMiesiąca, dtKoniecMiesiąca, Microsoft.VisualBasic.FirstDayOfWeek.Sunday, Microsoft.VisualBasic.FirstWeekOfYear.Jan1) + 1

            Case "II "
                If intIlośćMiesięcyPrzepracowanych = 2 Then
                    ' 61 is May plus June (31 + 30). One month gives June's 30.
                    intIlośćDniKwartału = 61
                Else
                    intIlośćDniKwartału = 30
                End If
                Dim dtPoczątekMiesiąca, dtKoniecMiesiąca As Date
                dtPoczątekMiesiąca = frmKalkulatorWynagrodzeń.dtpDzieńZatrudnienia.Text
                dtKoniecMiesiąca = CDate(strRokPomocniczy & "/06/30")
                ' Inclusive count again: a hire date 20 days before the quarter end gives 20 + 1 =
                ' 21.
                intDniDoKońcaKwartału = DateDiff(DateInterval.Day, dtPoczątekMiesiąca, dtKoniecMiesiąca, Microsoft.VisualBasic.FirstDayOfWeek.Sunday, Microsoft.VisualBasic.FirstWeekOfYear.Jan1) + 1

            Case "III"
                If intIlośćMiesięcyPrzepracowanych = 2 Then
                    ' 61 is August plus September (31 + 30). One month gives September's 30.
                    intIlośćDniKwartału = 61
                Else
                    intIlośćDniKwartału = 30
                End If
                Dim dtPoczątekMiesiąca, dtKoniecMiesiąca As Date
                dtPoczątekMiesiąca = frmKalkulatorWynagrodzeń.dtpDzieńZatrudnienia.Text
                dtKoniecMiesiąca = CDate(strRokPomocniczy & "/09/30")
                ' Measured from the hire date to the quarter end, both included.
                intDniDoKońcaKwartału = DateDiff(DateInterval.Day, dtPoczątekMiesiąca, dtKoniecMiesiąca, Microsoft.VisualBasic.FirstDayOfWeek.Sunday, Microsoft.VisualBasic.FirstWeekOfYear.Jan1) + 1

            Case "IV "
                If intIlośćMiesięcyPrzepracowanych = 2 Then
                    ' 61 is November plus December (30 + 31). One month gives December's 31.
                    intIlośćDniKwartału = 61
                Else
                    intIlośćDniKwartału = 31
                End If
                Dim dtPoczątekMiesiąca, dtKoniecMiesiąca As Date
                dtPoczątekMiesiąca = frmKalkulatorWynagrodzeń.dtpDzieńZatrudnienia.Text
                dtKoniecMiesiąca = CDate(strRokPomocniczy & "/12/31")
                ' As in the other quarters, a hire date on the quarter end itself gives 0 + 1 = 1.
                intDniDoKońcaKwartału = DateDiff(DateInterval.Day, dtPoczątekMiesiąca, dtKoniecMiesiąca, Microsoft.VisualBasic.FirstDayOfWeek.Sunday, Microsoft.VisualBasic.FirstWeekOfYear.Jan1) + 1

        End Select

    End Function


    ''' <summary>
    ''' Lets quarter one's supplementary pay be recalculated in frmPrzelicz. The guard compares text
    ''' literally, so only empty text and exactly "0,00" are refused here. Other text, such as "0",
    ''' goes on to the numeric parse.
    ''' </summary>
    Private Sub btnWynagrodzeniePrzelicz1_Click(sender As Object, e As EventArgs) Handles btnWynagrodzeniePrzelicz1.Click

        'sprawdzenie czy pozycja "WynagrodzenieUzupełniane" zawiera jakąkolweik kwotę
        If txtWynagrodzenieUzupełniane1.Text = "" Or txtWynagrodzenieUzupełniane1.Text = "0,00" Then

            MsgBox("Wprowadź najpierw kwotę składnika kwartalnego do przeliczenia!")
            Exit Sub
        End If

        'przypisanie zmiennym: przeliczanego składnika kwartalnego, ilości miesięcy pracownika przepracowanych w kwartale
        If Not Double.TryParse(txtWynagrodzenieUzupełniane1.Text, dblSkładnikKwartalny) Then MsgBox("Wprowadzona kwota składnika kwartalnego jest nieprawidłowa!") : Exit Sub
        ' A failed parse stops before any shared quarter data changes. A month label that is not a
        ' number gives 0, which LiczbaDniDoKońcaKwartału treats like one month.
        Integer.TryParse(lblMiesięcy1.Text, intIlośćMiesięcyPrzepracowanych)

        strKwartałZnaki = lblKwartał1.Text

        strKwartałZnaki = Mid(strKwartałZnaki, 1, 3)

        ' The last four characters of the label are read as the year, for the leap-year test and
        ' the quarter-end date.
        strRokPomocniczy = Strings.Right(lblKwartał1.Text, 4)

        ' Has to follow the three assignments above, because it reads all of them.
        LiczbaDniDoKońcaKwartału()


        ' Every shared value is in place before Przelicz runs on the default frmPrzelicz instance,
        ' and Przelicz runs before the dialog is shown modally.
        frmPrzelicz.Przelicz()
        frmPrzelicz.ShowDialog()


        ' An empty result leaves the entered amount unchanged. Otherwise the dialog's text is
        ' copied over as it is.
        If frmPrzelicz.lblSkładnikPrzeliczony.Text = "" Then
        Else
            txtWynagrodzenieUzupełniane1.Text = frmPrzelicz.lblSkładnikPrzeliczony.Text
        End If

        ' Disposing the default instance means the next reference to frmPrzelicz creates a new
        ' form, so the previous result label does not carry over.
        frmPrzelicz.Dispose()


    End Sub

    ''' <summary>
    ''' Same sequence for quarter two, driven by lblMiesięcy2 and lblKwartał2.
    ''' </summary>
    Private Sub btnWynagrodzeniePrzelicz2_Click(sender As Object, e As EventArgs) Handles btnWynagrodzeniePrzelicz2.Click

        'sprawdzenie czy pozycja "WynagrodzenieUzupełniane" zawiera jakąkolweik kwotę
        If txtWynagrodzenieUzupełniane2.Text = "" Or txtWynagrodzenieUzupełniane2.Text = "0,00" Then

            MsgBox("Wprowadź najpierw kwotę składnika kwartalnego do przeliczenia!")
            Exit Sub
        End If

        'przypisanie zmiennym: przeliczanego składnika kwartalnego, ilości miesięcy pracownika przepracowanych w kwartale
        If Not Double.TryParse(txtWynagrodzenieUzupełniane2.Text, dblSkładnikKwartalny) Then MsgBox("Wprowadzona kwota składnika kwartalnego jest nieprawidłowa!") : Exit Sub
        ' The month count of quarter two chooses between the one-month and two-month day totals.
        Integer.TryParse(lblMiesięcy2.Text, intIlośćMiesięcyPrzepracowanych)

        strKwartałZnaki = lblKwartał2.Text

        strKwartałZnaki = Mid(strKwartałZnaki, 1, 3)

        strRokPomocniczy = Strings.Right(lblKwartał2.Text, 4)

        ' Fills intIlośćDniKwartału and intDniDoKońcaKwartału for quarter two before the dialog's
        ' calculation.
        LiczbaDniDoKońcaKwartału()


        frmPrzelicz.Przelicz()
        frmPrzelicz.ShowDialog()


        If frmPrzelicz.lblSkładnikPrzeliczony.Text = "" Then
        Else
            ' Writing the result into the box raises that box's TextChanged like any other edit.
            txtWynagrodzenieUzupełniane2.Text = frmPrzelicz.lblSkładnikPrzeliczony.Text
        End If

        frmPrzelicz.Dispose()

    End Sub

    ''' <summary>
    ''' Same sequence for quarter three, driven by lblMiesięcy3 and lblKwartał3.
    ''' </summary>
    Private Sub btnWynagrodzeniePrzelicz3_Click(sender As Object, e As EventArgs) Handles btnWynagrodzeniePrzelicz3.Click

        'sprawdzenie czy pozycja "WynagrodzenieUzupełniane" zawiera jakąkolweik kwotę
        If txtWynagrodzenieUzupełniane3.Text = "" Or txtWynagrodzenieUzupełniane3.Text = "0,00" Then

            MsgBox("Wprowadź najpierw kwotę składnika kwartalnego do przeliczenia!")
            Exit Sub
        End If

        'przypisanie zmiennym: przeliczanego składnika kwartalnego, ilości miesięcy pracownika przepracowanych w kwartale
        If Not Double.TryParse(txtWynagrodzenieUzupełniane3.Text, dblSkładnikKwartalny) Then MsgBox("Wprowadzona kwota składnika kwartalnego jest nieprawidłowa!") : Exit Sub
        Integer.TryParse(lblMiesięcy3.Text, intIlośćMiesięcyPrzepracowanych)

        strKwartałZnaki = lblKwartał3.Text

        strKwartałZnaki = Mid(strKwartałZnaki, 1, 3)

        ' For a quarter-three label, the last four characters give the year used for the 09/30
        ' quarter end.
        strRokPomocniczy = Strings.Right(lblKwartał3.Text, 4)

        LiczbaDniDoKońcaKwartału()


        frmPrzelicz.Przelicz()
        ' ShowDialog blocks until the dialog closes, so the result label is read only afterwards.
        frmPrzelicz.ShowDialog()


        If frmPrzelicz.lblSkładnikPrzeliczony.Text = "" Then
        Else
            txtWynagrodzenieUzupełniane3.Text = frmPrzelicz.lblSkładnikPrzeliczony.Text
        End If

        frmPrzelicz.Dispose()

    End Sub

    ''' <summary>
    ''' Same sequence for quarter four, driven by lblMiesięcy4 and lblKwartał4.
    ''' </summary>
    Private Sub btnWynagrodzeniePrzelicz4_Click(sender As Object, e As EventArgs) Handles btnWynagrodzeniePrzelicz4.Click

        'sprawdzenie czy pozycja "WynagrodzenieUzupełniane" zawiera jakąkolweik kwotę
        If txtWynagrodzenieUzupełniane4.Text = "" Or txtWynagrodzenieUzupełniane4.Text = "0,00" Then

            MsgBox("Wprowadź najpierw kwotę składnika kwartalnego do przeliczenia!")
            Exit Sub
        End If

        'przypisanie zmiennym: przeliczanego składnika kwartalnego, ilości miesięcy pracownika przepracowanych w kwartale
        If Not Double.TryParse(txtWynagrodzenieUzupełniane4.Text, dblSkładnikKwartalny) Then MsgBox("Wprowadzona kwota składnika kwartalnego jest nieprawidłowa!") : Exit Sub
        Integer.TryParse(lblMiesięcy4.Text, intIlośćMiesięcyPrzepracowanych)

        strKwartałZnaki = lblKwartał4.Text

        strKwartałZnaki = Mid(strKwartałZnaki, 1, 3)

        strRokPomocniczy = Strings.Right(lblKwartał4.Text, 4)

        ' For quarter four the end date is year/12/31, and two months give 61 days.
        LiczbaDniDoKońcaKwartału()


        frmPrzelicz.Przelicz()
        frmPrzelicz.ShowDialog()


        If frmPrzelicz.lblSkładnikPrzeliczony.Text = "" Then
        Else
            txtWynagrodzenieUzupełniane4.Text = frmPrzelicz.lblSkładnikPrzeliczony.Text
        End If

        ' Released after each use, like the other quarters, so each click starts from a new
        ' dialog.
        frmPrzelicz.Dispose()

    End Sub

End Class
