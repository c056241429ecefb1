' Fills the form's four quarter rows, from the last finished quarter backwards, with a caption, a
' day figure and a month count. UstalKwartal and UstalKwartałKrótki both read the settlement month
' name and year from frmKalkulatorWynagrodzeń. They turn them into a quarter index held in the
' shared dblKwartałRozliczeniowy and lower it by one before each row. UstalKwartal passes each
' index to WpiszKwartal, which sets the shared strTextKwartał and intDniPracy; the caller must
' copy these out before the next call. UstalKwartałKrótki works the same way through
' wpiszkwartałkrótki. It then trims each row's months and days by comparing the date from
' dtpDzieńZatrudnienia with the quarter boundary fields, and clears the rows when Różnica is 0.
Partial Public Class frmSkładnikiKwartalne
    Inherits System.Windows.Forms.Form

    '
    '» Ustalam Kwartał Rozliczeniowy. «
    '

    Function UstalKwartal()

        Dim i As Integer


        ' The period is read from the calculator form's labels rather than passed in, so those
        ' labels must already hold the settlement month and year when this runs.
        strMiesiącRozliczeniowySłownie = frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyMiesiąc.Text


        ' Only these twelve strings match. Any other text hits no case, and since there is no Case
        ' Else, the month field keeps whatever value it held before, so the quarter index is then
        ' built from that older month.
        Select Case strMiesiącRozliczeniowySłownie
            Case "styczeń"
                intMiesiącRozliczeniowyCyfrowo = 1
            Case "luty"
                intMiesiącRozliczeniowyCyfrowo = 2
            Case "marzec"
                intMiesiącRozliczeniowyCyfrowo = 3
            Case "kwiecień"
                intMiesiącRozliczeniowyCyfrowo = 4
            Case "maj"
                intMiesiącRozliczeniowyCyfrowo = 5
            Case "czerwiec"
                intMiesiącRozliczeniowyCyfrowo = 6
            Case "lipiec"
                intMiesiącRozliczeniowyCyfrowo = 7
            Case "sierpień"
                intMiesiącRozliczeniowyCyfrowo = 8
            Case "wrzesień"
                intMiesiącRozliczeniowyCyfrowo = 9
            Case "październik"
                intMiesiącRozliczeniowyCyfrowo = 10
            Case "listopad"
                intMiesiącRozliczeniowyCyfrowo = 11
            Case "grudzień"
                intMiesiącRozliczeniowyCyfrowo = 12
        End Select


        ' The year label text is converted implicitly to a number. WpiszKwartal later lowers and
        ' restores this same shared field for quarters of the previous year.
        intRokRozliczeniowyCyfrowo = frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyRok.Text


        dblKwartałRozliczeniowy = intMiesiącRozliczeniowyCyfrowo - 1
        ' Truncation rather than rounding matters at the end of each quarter: March gives 2 / 3 =
        ' 0.67, which must stay 0, not become 1.
        dblKwartałRozliczeniowy = Math.Truncate(dblKwartałRozliczeniowy / 3)
        i = dblKwartałRozliczeniowy


        WpiszKwartal()

        ' strTextKwartał and intDniPracy are shared fields that WpiszKwartal overwrites, so they
        ' are copied to this quarter's controls before the next call. 0 means the year has no
        ' table: the box is left empty, which frmZmianaDniPracyKwartału keeps editable.
        lblKwartał1.Text = strTextKwartał
        txtMiałPrzepracowaćKwartał1.Text = If(intDniPracy = 0, "", CStr(intDniPracy))
        ' Every row on this path counts three months; only UstalKwartałKrótki shortens the count.
        lblMiesięcy1.Text = "3"


        ' Row 2 is one quarter earlier. For May the index becomes 0, so WpiszKwartal reports IV
        ' kwartał of the year before the settlement year.
        dblKwartałRozliczeniowy = dblKwartałRozliczeniowy - 1
        WpiszKwartal()

        lblKwartał2.Text = strTextKwartał
        txtMiałPrzepracowaćKwartał2.Text = If(intDniPracy = 0, "", CStr(intDniPracy))
        lblMiesięcy2.Text = "3"


        ' Row 3 is two quarters back. For May the index is -1, which is III kwartał of the
        ' previous year.
        dblKwartałRozliczeniowy = dblKwartałRozliczeniowy - 1
        WpiszKwartal()

        lblKwartał3.Text = strTextKwartał
        txtMiałPrzepracowaćKwartał3.Text = If(intDniPracy = 0, "", CStr(intDniPracy))
        lblMiesięcy3.Text = "3"


        ' Row 4 gets the lowest index. Since the starting index is at least 0, it never goes below
        ' -3, the lowest case WpiszKwartal handles.
        dblKwartałRozliczeniowy = dblKwartałRozliczeniowy - 1
        WpiszKwartal()

        lblKwartał4.Text = strTextKwartał
        txtMiałPrzepracowaćKwartał4.Text = If(intDniPracy = 0, "", CStr(intDniPracy))
        lblMiesięcy4.Text = "3"


    End Function

    '
    '» Wpisuję Miesiące i Kwartał. (Długi) «
    '

    Function WpiszKwartal()

        Dim aryIV As Integer() = {63, 62, 65, 62}
        Dim aryIV_1 As Integer() = {64, 61, 64, 63}
        Dim aryIV_2 As Integer() = {63, 61, 65, 62}
        Dim aryIV_3 As Integer() = {62, 61, 65, 62}
        Dim aryIV_4 As Integer() = {62, 62, 65, 63}
        Dim aryIV_5 As Integer() = {62, 63, 65, 62}
        Dim aryIV_6 As Integer() = {64, 61, 64, 61}
        Dim aryIV_7 As Integer() = {63, 61, 64, 63}
        Dim aryIV_8 As Integer() = {63, 61, 65, 62}
        Dim uaIV, ubIV, ucIV, udIV, ueIV, ufIV, ugIV As Integer

        ' Reset first so that a year missing from the Selects, or an index outside 3 to -3, leaves
        ' 0 rather than the previous row's figure. strTextKwartał is not reset, so an out-of-range
        ' index keeps the previous caption.
        intDniPracy = 0


        Select Case dblKwartałRozliczeniowy
            Case 3

                strTextKwartał = "III kwartał " & intRokRozliczeniowyCyfrowo

                Select Case intRokRozliczeniowyCyfrowo
                    Case 2011
                        ' The quarter number minus one picks the element, so III kwartał reads
                        ' element 2 of the chosen year's table.
                        intDniPracy = aryIV(2)
                    Case 2012
                        intDniPracy = aryIV_1(2)
                    Case 2013
                        intDniPracy = aryIV_2(2)
                    Case 2014
                        intDniPracy = aryIV_3(2)
                    Case 2015
                        intDniPracy = aryIV_4(2)
                    Case 2016
                        intDniPracy = aryIV_5(2)
                    Case 2017
                        intDniPracy = aryIV_6(2)
                    Case 2018
                        intDniPracy = aryIV_7(2)
                    Case 2019
                        intDniPracy = aryIV_8(2)
                End Select

            Case 2

                strTextKwartał = "II kwartał " & intRokRozliczeniowyCyfrowo

                Select Case intRokRozliczeniowyCyfrowo
                    Case 2011
                        ' II kwartał reads element 1 of the chosen year's table.
                        intDniPracy = aryIV(1)
                    Case 2012
                        intDniPracy = aryIV_1(1)
                    Case 2013
                        intDniPracy = aryIV_2(1)
                    Case 2014
                        intDniPracy = aryIV_3(1)
                    Case 2015
                        intDniPracy = aryIV_4(1)
                    Case 2016
                        intDniPracy = aryIV_5(1)
                    Case 2017
                        intDniPracy = aryIV_6(1)
                    Case 2018
                        intDniPracy = aryIV_7(1)
                    Case 2019
                        intDniPracy = aryIV_8(1)
                End Select

            Case 1

                strTextKwartał = "I kwartał " & intRokRozliczeniowyCyfrowo

                Select Case intRokRozliczeniowyCyfrowo
                    Case 2011
                        intDniPracy = aryIV(0)
                    Case 2012
                        intDniPracy = aryIV_1(0)
                    Case 2013
                        intDniPracy = aryIV_2(0)
                    Case 2014
                        intDniPracy = aryIV_3(0)
                    Case 2015
                        intDniPracy = aryIV_4(0)
                    Case 2016
                        intDniPracy = aryIV_5(0)
                    Case 2017
                        intDniPracy = aryIV_6(0)
                    Case 2018
                        intDniPracy = aryIV_7(0)
                    Case 2019
                        intDniPracy = aryIV_8(0)
                End Select

            Case 0

                ' The shared year is lowered only while the caption and table are chosen, then
                ' restored before the case ends. This keeps the caller's next call starting from
                ' the settlement year.
                intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1

                strTextKwartał = "IV kwartał " & intRokRozliczeniowyCyfrowo

                Select Case intRokRozliczeniowyCyfrowo
                    Case 2011
                        ' IV kwartał reads element 3, the last element, of the previous year's
                        ' table.
                        intDniPracy = aryIV(3)
                    Case 2012
                        intDniPracy = aryIV_1(3)
                    Case 2013
                        intDniPracy = aryIV_2(3)
                    Case 2014
                        intDniPracy = aryIV_3(3)
                    Case 2015
                        intDniPracy = aryIV_4(3)
                    Case 2016
                        intDniPracy = aryIV_5(3)
                    Case 2017
                        intDniPracy = aryIV_6(3)
                    Case 2018
                        intDniPracy = aryIV_7(3)
                    Case 2019
                        intDniPracy = aryIV_8(3)
                End Select

                ' Without this restore, each following row of the caller would subtract one more
                ' year and land two or more years back.
                intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo + 1

            Case -1

                ' Index -1 is III kwartał of the previous year, using the same lower-then-restore
                ' pattern as index 0.
                intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1

                strTextKwartał = "III kwartał " & intRokRozliczeniowyCyfrowo

                Select Case intRokRozliczeniowyCyfrowo
                    Case 2011
                        intDniPracy = aryIV(2)
                    Case 2012
                        intDniPracy = aryIV_1(2)
                    Case 2013
                        intDniPracy = aryIV_2(2)
                    Case 2014
                        intDniPracy = aryIV_3(2)
                    Case 2015
                        intDniPracy = aryIV_4(2)
                    Case 2016
                        intDniPracy = aryIV_5(2)
                    Case 2017
                        intDniPracy = aryIV_6(2)
                    Case 2018
                        intDniPracy = aryIV_7(2)
                    Case 2019
                        intDniPracy = aryIV_8(2)
                End Select

                ' Restores the settlement year for the caller's next row.
                intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo + 1

            Case -2

                ' Index -2 is II kwartał of the previous year.
                intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1

                strTextKwartał = "II kwartał " & intRokRozliczeniowyCyfrowo

                Select Case intRokRozliczeniowyCyfrowo
                    Case 2011
                        intDniPracy = aryIV(1)
                    Case 2012
                        intDniPracy = aryIV_1(1)
                    Case 2013
                        intDniPracy = aryIV_2(1)
                    Case 2014
                        intDniPracy = aryIV_3(1)
                    Case 2015
                        intDniPracy = aryIV_4(1)
                    Case 2016
                        intDniPracy = aryIV_5(1)
                    Case 2017
                        intDniPracy = aryIV_6(1)
                    Case 2018
                        intDniPracy = aryIV_7(1)
                    Case 2019
                        intDniPracy = aryIV_8(1)
                End Select

                ' Restores the settlement year, as in the other previous-year cases.
                intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo + 1

            Case -3

                intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1

                strTextKwartał = "I kwartał " & intRokRozliczeniowyCyfrowo

                Select Case intRokRozliczeniowyCyfrowo
                    Case 2011
                        intDniPracy = aryIV(0)
                    Case 2012
                        intDniPracy = aryIV_1(0)
                    Case 2013
                        intDniPracy = aryIV_2(0)
                    Case 2014
                        intDniPracy = aryIV_3(0)
                    Case 2015
                        intDniPracy = aryIV_4(0)
                    Case 2016
                        intDniPracy = aryIV_5(0)
                    Case 2017
                        intDniPracy = aryIV_6(0)
                    Case 2018
                        intDniPracy = aryIV_7(0)
                    Case 2019
                        intDniPracy = aryIV_8(0)
                End Select

                ' Restores the year, so after row 4 the shared year again holds the settlement
                ' year.
                intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo + 1

        End Select


    End Function

    '
    '» Ustalam Kwartał Rozliczeniowy (Wersja Krótka). «
    '

    Function UstalKwartałKrótki()

        ' This date is compared with each quarter's boundary fields to decide how many of that
        ' quarter's months count and how much of its day figure is kept.
        Dim datDataKartotekowa As Date
        datDataKartotekowa = frmKalkulatorWynagrodzeń.dtpDzieńZatrudnienia.Value

        Dim strMiesiąc As String

        strMiesiąc = frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyMiesiąc.Text


        ' Same month-name mapping as in UstalKwartal; an unknown name leaves the month field
        ' unchanged.
        Select Case strMiesiąc
            Case "styczeń"
                intMiesiącRozliczeniowyCyfrowo = 1
            Case "luty"
                intMiesiącRozliczeniowyCyfrowo = 2
            Case "marzec"
                intMiesiącRozliczeniowyCyfrowo = 3
            Case "kwiecień"
                intMiesiącRozliczeniowyCyfrowo = 4
            Case "maj"
                intMiesiącRozliczeniowyCyfrowo = 5
            Case "czerwiec"
                intMiesiącRozliczeniowyCyfrowo = 6
            Case "lipiec"
                intMiesiącRozliczeniowyCyfrowo = 7
            Case "sierpień"
                intMiesiącRozliczeniowyCyfrowo = 8
            Case "wrzesień"
                intMiesiącRozliczeniowyCyfrowo = 9
            Case "październik"
                intMiesiącRozliczeniowyCyfrowo = 10
            Case "listopad"
                intMiesiącRozliczeniowyCyfrowo = 11
            Case "grudzień"
                intMiesiącRozliczeniowyCyfrowo = 12
        End Select

        intRokRozliczeniowyCyfrowo = frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyRok.Text


        ' Same quarter index as in UstalKwartal: 0 for January–March up to 3 for October–December,
        ' stepped down by one per row below.
        dblKwartałRozliczeniowy = intMiesiącRozliczeniowyCyfrowo - 1
        dblKwartałRozliczeniowy = Math.Truncate(dblKwartałRozliczeniowy / 3)


        '--(Miesiąc 1 <=> Kwartał Wyliczeniowy)
        '-----------------------------------------------------------------------------------------------------


        lblMiesięcy1.Text = "3"
        ' Each row first sets its month label to "3". The tests below then read datStartKwartał,
        ' datStartKwartał1, datStartKwartał2, datEndKwartał, intDnieMiesięczne1, intDniMiesięczne2
        ' and intDniPracy as they stand after this call returns.
        wpiszkwartałkrótki()

        If datDataKartotekowa = datStartKwartał Then
            intDniPracy = intDniPracy
        End If

        ' A date after the quarter's end means none of its months count. The row gets 0 months and
        ' 0 days, and its four entry boxes are disabled; this method only ever disables them.
        If datDataKartotekowa > datEndKwartał Then
            lblMiesięcy1.Text = "0"
            intDniPracy = 0
            txtWynagrodzeniePrzyjmowane1.Enabled = False
            txtWynagrodzenieUzupełniane1.Enabled = False
            txtZasiłekPrzyjmowane1.Enabled = False
            txtZasiłekUzupełniane1.Enabled = False
        End If

        ' For a date after datStartKwartał2 but within the quarter, Wynik decides whether that
        ' partial month counts. Yes leaves 1 month and the figure minus intDnieMiesięczne1 and
        ' intDniMiesięczne2; any other answer zeroes the row like a quarter that ended before the
        ' date.
        If datDataKartotekowa > datStartKwartał2 And datDataKartotekowa <= datEndKwartał Then
            If frmKalkulatorWynagrodzeń.Wynik = DialogResult.Yes Then
                lblMiesięcy1.Text = "1"
                intDniPracy = intDniPracy - intDnieMiesięczne1 - intDniMiesięczne2
            Else
                lblMiesięcy1.Text = "0"
                intDniPracy = 0
                txtWynagrodzeniePrzyjmowane1.Enabled = False
                txtWynagrodzenieUzupełniane1.Enabled = False
                txtZasiłekPrzyjmowane1.Enabled = False
                txtZasiłekUzupełniane1.Enabled = False
            End If
        Else

            ' A date on or before datStartKwartał matches none of the tests in this Else, so the
            ' row keeps 3 months and the full figure. Between datStartKwartał and
            ' datStartKwartał1, Yes keeps all 3 months, while No drops one month and subtracts
            ' intDnieMiesięczne1.
            If datDataKartotekowa > datStartKwartał And datDataKartotekowa < datStartKwartał1 Then
                If frmKalkulatorWynagrodzeń.Wynik = DialogResult.Yes Then
                    lblMiesięcy1.Text = "3"
                    intDniPracy = intDniPracy
                Else
                    lblMiesięcy1.Text = "2"
                    intDniPracy = intDniPracy - intDnieMiesięczne1
                End If
            End If

            ' A date exactly on a boundary asks nothing of Wynik: the months before it are dropped
            ' whatever the answer was.
            If datDataKartotekowa = datStartKwartał1 Then
                lblMiesięcy1.Text = "2"
                intDniPracy = intDniPracy - intDnieMiesięczne1
            End If

            ' Example with a figure of 63, intDnieMiesięczne1 of 21 and intDniMiesięczne2 of 20:
            ' Yes gives 2 months and 63 − 21 = 42, and No gives 1 month and 63 − 21 − 20 = 22.
            If datDataKartotekowa > datStartKwartał1 And datDataKartotekowa < datStartKwartał2 Then
                If frmKalkulatorWynagrodzeń.Wynik = DialogResult.Yes Then
                    lblMiesięcy1.Text = "2"
                    intDniPracy = intDniPracy - intDnieMiesięczne1
                Else
                    lblMiesięcy1.Text = "1"
                    intDniPracy = intDniPracy - intDnieMiesięczne1 - intDniMiesięczne2
                End If
            End If

            ' A date exactly on datStartKwartał2 leaves only the last month, so both earlier month
            ' figures are subtracted.
            If datDataKartotekowa = datStartKwartał2 Then
                lblMiesięcy1.Text = "1"
                intDniPracy = intDniPracy - intDnieMiesięczne1 - intDniMiesięczne2
            End If

        End If



        ' Written out now because the next quarter's block reuses the same shared strTextKwartał
        ' and intDniPracy. 0 days in a quarter with months is a year with no table: left empty.
        lblKwartał1.Text = strTextKwartał
        ' Unlike UstalKwartal, a 0 produced by the date tests, marked by month label "0", is
        ' written as "0" rather than left empty.
        txtMiałPrzepracowaćKwartał1.Text = If(intDniPracy = 0 And lblMiesięcy1.Text <> "0", "", CStr(intDniPracy))

        '--(Miesiąc 2)
        '-----------------------------------------------------------------------------------------------------

        dblKwartałRozliczeniowy = dblKwartałRozliczeniowy - 1

        ' Rows 2 to 4 repeat row 1's date tests, each against the boundaries of a quarter one step
        ' earlier, with their own labels and entry boxes.
        lblMiesięcy2.Text = "3"
        wpiszkwartałkrótki()

        ' A date after this earlier quarter's end zeroes row 2 and disables its four boxes, as for
        ' row 1.
        If datDataKartotekowa > datEndKwartał Then
            lblMiesięcy2.Text = "0"
            intDniPracy = 0
            txtWynagrodzeniePrzyjmowane2.Enabled = False
            txtWynagrodzenieUzupełniane2.Enabled = False
            txtZasiłekPrzyjmowane2.Enabled = False
            txtZasiłekUzupełniane2.Enabled = False
        End If


        ' Partial third month for row 2: Yes keeps 1 month, and otherwise the row is zeroed and
        ' its boxes disabled.
        If datDataKartotekowa > datStartKwartał2 And datDataKartotekowa <= datEndKwartał Then
            If frmKalkulatorWynagrodzeń.Wynik = DialogResult.Yes Then
                lblMiesięcy2.Text = "1"
                intDniPracy = intDniPracy - intDnieMiesięczne1 - intDniMiesięczne2
            Else
                lblMiesięcy2.Text = "0"
                intDniPracy = 0
                txtWynagrodzeniePrzyjmowane2.Enabled = False
                txtWynagrodzenieUzupełniane2.Enabled = False
                txtZasiłekPrzyjmowane2.Enabled = False
                txtZasiłekUzupełniane2.Enabled = False
            End If
        Else

            ' On or before datStartKwartał, row 2 keeps 3 months and its full figure, because no
            ' test here matches.
            If datDataKartotekowa > datStartKwartał And datDataKartotekowa < datStartKwartał1 Then
                If frmKalkulatorWynagrodzeń.Wynik = DialogResult.Yes Then
                    lblMiesięcy2.Text = "3"
                    intDniPracy = intDniPracy
                Else
                    lblMiesięcy2.Text = "2"
                    intDniPracy = intDniPracy - intDnieMiesięczne1
                End If
            End If

            If datDataKartotekowa = datStartKwartał1 Then
                lblMiesięcy2.Text = "2"
                intDniPracy = intDniPracy - intDnieMiesięczne1
            End If

            ' Between the second and third month starts, Yes keeps 2 months and No keeps 1, as in
            ' row 1.
            If datDataKartotekowa > datStartKwartał1 And datDataKartotekowa < datStartKwartał2 Then
                If frmKalkulatorWynagrodzeń.Wynik = DialogResult.Yes Then
                    lblMiesięcy2.Text = "2"
                    intDniPracy = intDniPracy - intDnieMiesięczne1
                Else
                    lblMiesięcy2.Text = "1"
                    intDniPracy = intDniPracy - intDnieMiesięczne1 - intDniMiesięczne2
                End If
            End If

            If datDataKartotekowa = datStartKwartał2 Then
                lblMiesięcy2.Text = "1"
                intDniPracy = intDniPracy - intDnieMiesięczne1 - intDniMiesięczne2
            End If

        End If

        lblKwartał2.Text = strTextKwartał
        ' Written out before row 3 reuses the shared caption and figure; "0" shows for a row
        ' zeroed by the date tests.
        txtMiałPrzepracowaćKwartał2.Text = If(intDniPracy = 0 And lblMiesięcy2.Text <> "0", "", CStr(intDniPracy))

        '--(Miesiąc 3)
        '-----------------------------------------------------------------------------------------------------

        dblKwartałRozliczeniowy = dblKwartałRozliczeniowy - 1

        lblMiesięcy3.Text = "3"
        ' Row 3 reads the boundaries wpiszkwartałkrótki leaves for the quarter two steps back.
        wpiszkwartałkrótki()

        ' Row 3 is zeroed and its boxes disabled when the date lies after that quarter's end.
        If datDataKartotekowa > datEndKwartał Then
            lblMiesięcy3.Text = "0"
            intDniPracy = 0
            txtWynagrodzeniePrzyjmowane3.Enabled = False
            txtWynagrodzenieUzupełniane3.Enabled = False
            txtZasiłekPrzyjmowane3.Enabled = False
            txtZasiłekUzupełniane3.Enabled = False
        End If


        ' Partial third month for row 3, decided by Wynik exactly as in the earlier rows.
        If datDataKartotekowa > datStartKwartał2 And datDataKartotekowa <= datEndKwartał Then
            If frmKalkulatorWynagrodzeń.Wynik = DialogResult.Yes Then
                lblMiesięcy3.Text = "1"
                intDniPracy = intDniPracy - intDnieMiesięczne1 - intDniMiesięczne2
            Else
                lblMiesięcy3.Text = "0"
                intDniPracy = 0
                txtWynagrodzeniePrzyjmowane3.Enabled = False
                txtWynagrodzenieUzupełniane3.Enabled = False
                txtZasiłekPrzyjmowane3.Enabled = False
                txtZasiłekUzupełniane3.Enabled = False
            End If
        Else

            If datDataKartotekowa > datStartKwartał And datDataKartotekowa < datStartKwartał1 Then
                If frmKalkulatorWynagrodzeń.Wynik = DialogResult.Yes Then
                    lblMiesięcy3.Text = "3"
                    intDniPracy = intDniPracy
                Else
                    lblMiesięcy3.Text = "2"
                    intDniPracy = intDniPracy - intDnieMiesięczne1
                End If
            End If

            If datDataKartotekowa = datStartKwartał1 Then
                lblMiesięcy3.Text = "2"
                intDniPracy = intDniPracy - intDnieMiesięczne1
            End If

            ' Between the second and third month starts of row 3's quarter: Yes keeps 2 months, No
            ' keeps 1.
            If datDataKartotekowa > datStartKwartał1 And datDataKartotekowa < datStartKwartał2 Then
                If frmKalkulatorWynagrodzeń.Wynik = DialogResult.Yes Then
                    lblMiesięcy3.Text = "2"
                    intDniPracy = intDniPracy - intDnieMiesięczne1
                Else
                    lblMiesięcy3.Text = "1"
                    intDniPracy = intDniPracy - intDnieMiesięczne1 - intDniMiesięczne2
                End If
            End If

            If datDataKartotekowa = datStartKwartał2 Then
                lblMiesięcy3.Text = "1"
                intDniPracy = intDniPracy - intDnieMiesięczne1 - intDniMiesięczne2
            End If

        End If

        lblKwartał3.Text = strTextKwartał
        ' Written out before row 4 reuses the shared fields.
        txtMiałPrzepracowaćKwartał3.Text = If(intDniPracy = 0 And lblMiesięcy3.Text <> "0", "", CStr(intDniPracy))

        '--(Miesiąc 4)
        '-----------------------------------------------------------------------------------------------------

        dblKwartałRozliczeniowy = dblKwartałRozliczeniowy - 1

        lblMiesięcy4.Text = "3"
        ' Row 4 is the oldest quarter, three steps back from row 1.
        wpiszkwartałkrótki()

        ' Row 4 is zeroed and its boxes disabled when the date lies after the oldest quarter's
        ' end.
        If datDataKartotekowa > datEndKwartał Then
            lblMiesięcy4.Text = "0"
            intDniPracy = 0
            txtWynagrodzeniePrzyjmowane4.Enabled = False
            txtWynagrodzenieUzupełniane4.Enabled = False
            txtZasiłekPrzyjmowane4.Enabled = False
            txtZasiłekUzupełniane4.Enabled = False
        End If


        ' Partial third month for row 4, decided by Wynik as above.
        If datDataKartotekowa > datStartKwartał2 And datDataKartotekowa <= datEndKwartał Then
            If frmKalkulatorWynagrodzeń.Wynik = DialogResult.Yes Then
                lblMiesięcy4.Text = "1"
                intDniPracy = intDniPracy - intDnieMiesięczne1 - intDniMiesięczne2
            Else
                lblMiesięcy4.Text = "0"
                intDniPracy = 0
                txtWynagrodzeniePrzyjmowane4.Enabled = False
                txtWynagrodzenieUzupełniane4.Enabled = False
                txtZasiłekPrzyjmowane4.Enabled = False
                txtZasiłekUzupełniane4.Enabled = False
            End If
        Else

            If datDataKartotekowa > datStartKwartał And datDataKartotekowa < datStartKwartał1 Then
                If frmKalkulatorWynagrodzeń.Wynik = DialogResult.Yes Then
                    lblMiesięcy4.Text = "3"
                    intDniPracy = intDniPracy
                Else
                    lblMiesięcy4.Text = "2"
                    intDniPracy = intDniPracy - intDnieMiesięczne1
                End If
            End If

            If datDataKartotekowa = datStartKwartał1 Then
                lblMiesięcy4.Text = "2"
                intDniPracy = intDniPracy - intDnieMiesięczne1
            End If

            ' Between the second and third month starts of row 4's quarter: Yes keeps 2 months, No
            ' keeps 1.
            If datDataKartotekowa > datStartKwartał1 And datDataKartotekowa < datStartKwartał2 Then
                If frmKalkulatorWynagrodzeń.Wynik = DialogResult.Yes Then
                    lblMiesięcy4.Text = "2"
                    intDniPracy = intDniPracy - intDnieMiesięczne1
                Else
                    lblMiesięcy4.Text = "1"
                    intDniPracy = intDniPracy - intDnieMiesięczne1 - intDniMiesięczne2
                End If
            End If

            If datDataKartotekowa = datStartKwartał2 Then
                lblMiesięcy4.Text = "1"
                intDniPracy = intDniPracy - intDnieMiesięczne1 - intDniMiesięczne2
            End If

        End If

        lblKwartał4.Text = strTextKwartał
        ' Last row written; after this the shared caption and figure hold row 4's values.
        txtMiałPrzepracowaćKwartał4.Text = If(intDniPracy = 0 And lblMiesięcy4.Text <> "0", "", CStr(intDniPracy))

        ' Checked only after all four rows are filled, so when Różnica on the calculator form is 0
        ' it overrides their captions and blanks and disables the txtPrzepracował boxes. The month
        ' counts and day figures written above stay in place.
        If frmKalkulatorWynagrodzeń.Różnica = 0 Then
            lblKwartał1.Text = ""
            lblKwartał2.Text = ""
            lblKwartał3.Text = ""
            lblKwartał4.Text = ""
            txtPrzepracował1.Text = ""
            txtPrzepracował2.Text = ""
            txtPrzepracował3.Text = ""
            txtPrzepracował4.Text = ""
            txtPrzepracował1.Enabled = False
            txtPrzepracował2.Enabled = False
            txtPrzepracował3.Enabled = False
            txtPrzepracował4.Enabled = False
            Exit Function
        Else
        End If


    End Function

End Class
