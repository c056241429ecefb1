' Fills form fields that describe one settlement quarter, and tidies the money text boxes as the
' user edits them. WpiszKwartałKrótki reads the fields dblKwartałRozliczeniowy and
' intRokRozliczeniowyCyfrowo. From them it writes a quarter label, date strings and three day
' counts taken from built-in per-year tables. Offsets 3 to 1 pick that quarter of the year held,
' and 0 down to -3 pick the fourth down to the first quarter of the year before. Click handlers
' empty a box. Leave handlers put back 0,00 for an empty box, or parse the text into a Double
' field its group shares and show it with two decimals.
Partial Public Class frmSkładnikiKwartalne
    Inherits Form

    ''' <summary>
    ''' Results are left in fields rather than in the function's value: strTextKwartał,
    ''' datStartKwartał, datEndKwartał, datStartKwartał1, datStartKwartał2, intDniPracy,
    ''' intDnieMiesięczne1 and intDniMiesięczne2. For offsets 0 to -3 it lowers
    ''' intRokRozliczeniowyCyfrowo for the length of the branch and raises it again before leaving
    ''' it, so the year field ends where it started.
    ''' </summary>
    Function WpiszKwartałKrótki()
        ' Four entries per year, indexed 0 to 3 by quarter. A quarter entry matches the sum of
        ' that quarter's three months in the twelve-entry tables below; for example,
        ' dniRobocze2012(2) is 65 and dni2012(6), (7) and (8) are 21, 22 and 22. These are locals,
        ' rebuilt on every call. Adding a year means a new pair of arrays plus a Case in each of
        ' the seven inner Select blocks.
        Dim dniRobocze2012() As Integer = {63, 62, 65, 62}
        Dim dniRobocze2013() As Integer = {64, 61, 64, 63}
        Dim dniRobocze2014() As Integer = {63, 61, 65, 62}
        Dim dniRobocze2015() As Integer = {62, 61, 65, 62}
        Dim dniRobocze2016() As Integer = {62, 62, 65, 63}
        Dim dniRobocze2017() As Integer = {62, 63, 65, 62}
        Dim dniRobocze2018() As Integer = {64, 61, 64, 61}
        Dim dniRobocze2019() As Integer = {63, 61, 64, 63}
        Dim dniRobocze2020() As Integer = {63, 61, 65, 62}

        ' Twelve entries per year, indexed 0 for January to 11 for December. Only the first two
        ' months of each quarter are read, so indexes 2, 5, 8 and 11 are never looked up.
        Dim dni2012() As Integer = {20, 20, 23, 20, 21, 21, 21, 22, 22, 21, 20, 21}
        Dim dni2013() As Integer = {21, 21, 22, 20, 21, 20, 22, 22, 20, 23, 21, 19}
        Dim dni2014() As Integer = {22, 20, 21, 21, 20, 20, 23, 21, 21, 23, 19, 20}
        Dim dni2015() As Integer = {21, 20, 21, 21, 20, 20, 23, 20, 22, 23, 18, 21}
        Dim dni2016() As Integer = {20, 20, 22, 21, 20, 21, 23, 20, 22, 22, 20, 21}
        Dim dni2017() As Integer = {19, 21, 22, 21, 20, 22, 21, 22, 22, 21, 20, 21}
        Dim dni2018() As Integer = {21, 20, 23, 19, 21, 21, 21, 22, 21, 22, 20, 19}
        Dim dni2019() As Integer = {21, 20, 22, 20, 20, 21, 22, 22, 20, 23, 21, 19}
        Dim dni2020() As Integer = {22, 20, 21, 21, 21, 19, 23, 21, 21, 23, 19, 20}

        ' A year with no table leaves the three day counts at 0.
        intDniPracy = 0
        intDnieMiesięczne1 = 0
        intDniMiesięczne2 = 0
        ' Matching is by equality on a Double. A fractional value, or one outside -3 to 3, matches
        ' no case, and every other field keeps its earlier value.
        Select Case dblKwartałRozliczeniowy
            ' Offset 3 is the third quarter of intRokRozliczeniowyCyfrowo. The same label, dates
            ' and indexes recur under Case -1, one year earlier.
            Case 3
                strTextKwartał = "III kwartał " & intRokRozliczeniowyCyfrowo
                ' Each date is built by concatenating the year with a fixed month and day, so 2014
                ' gives 2014/07/01. The end day is written out per quarter (09/30 here), not
                ' computed.
                datStartKwartał = intRokRozliczeniowyCyfrowo & "/07/01"
                datEndKwartał = intRokRozliczeniowyCyfrowo & "/09/30"
                ' datStartKwartał1 and datStartKwartał2 hold the first days of the quarter's
                ' second and third months. intDnieMiesięczne1 and intDniMiesięczne2 below,
                ' however, come from its first and second months (indexes 6 and 7, July and
                ' August).
                datStartKwartał1 = intRokRozliczeniowyCyfrowo & "/08/01"
                datStartKwartał2 = intRokRozliczeniowyCyfrowo & "/09/01"
                ' The year tables are picked one ahead of the case value: Case 2011 reads the 2012
                ' arrays, up to Case 2019 reading the 2020 ones. There is no Case Else. A year
                ' outside 2011 to 2019 leaves intDniPracy, intDnieMiesięczne1 and
                ' intDniMiesięczne2 at 0, while the label and dates above are still set.
                Select Case intRokRozliczeniowyCyfrowo
                    Case 2011
                        ' For year 2011 this gives intDniPracy 65, intDnieMiesięczne1 21 and
                        ' intDniMiesięczne2 22, all from the 2012 arrays.
                        intDniPracy = dniRobocze2012(2)
                        intDnieMiesięczne1 = dni2012(6)
                        intDniMiesięczne2 = dni2012(7)
                    Case 2012
                        intDniPracy = dniRobocze2013(2)
                        intDnieMiesięczne1 = dni2013(6)
                        intDniMiesięczne2 = dni2013(7)
                    Case 2013
                        intDniPracy = dniRobocze2014(2)
                        intDnieMiesięczne1 = dni2014(6)
                        intDniMiesięczne2 = dni2014(7)
                    Case 2014
                        intDniPracy = dniRobocze2015(2)
                        intDnieMiesięczne1 = dni2015(6)
                        intDniMiesięczne2 = dni2015(7)
                    Case 2015
                        intDniPracy = dniRobocze2016(2)
                        intDnieMiesięczne1 = dni2016(6)
                        intDniMiesięczne2 = dni2016(7)
                    Case 2016
                        intDniPracy = dniRobocze2017(2)
                        intDnieMiesięczne1 = dni2017(6)
                        intDniMiesięczne2 = dni2017(7)
                    Case 2017
                        intDniPracy = dniRobocze2018(2)
                        intDnieMiesięczne1 = dni2018(6)
                        intDniMiesięczne2 = dni2018(7)
                    Case 2018
                        intDniPracy = dniRobocze2019(2)
                        intDnieMiesięczne1 = dni2019(6)
                        intDniMiesięczne2 = dni2019(7)
                    Case 2019
                        intDniPracy = dniRobocze2020(2)
                        intDnieMiesięczne1 = dni2020(6)
                        intDniMiesięczne2 = dni2020(7)
                End Select
            ' Second quarter: quarter index 1 and month indexes 3 and 4, with the end day fixed at
            ' 06/30.
            Case 2
                strTextKwartał = "II kwartał " & intRokRozliczeniowyCyfrowo
                datStartKwartał = intRokRozliczeniowyCyfrowo & "/04/01"
                datEndKwartał = intRokRozliczeniowyCyfrowo & "/06/30"
                datStartKwartał1 = intRokRozliczeniowyCyfrowo & "/05/01"
                datStartKwartał2 = intRokRozliczeniowyCyfrowo & "/06/01"
                Select Case intRokRozliczeniowyCyfrowo
                    Case 2011
                        intDniPracy = dniRobocze2012(1)
                        intDnieMiesięczne1 = dni2012(3)
                        intDniMiesięczne2 = dni2012(4)
                    Case 2012
                        intDniPracy = dniRobocze2013(1)
                        intDnieMiesięczne1 = dni2013(3)
                        intDniMiesięczne2 = dni2013(4)
                    Case 2013
                        intDniPracy = dniRobocze2014(1)
                        intDnieMiesięczne1 = dni2014(3)
                        intDniMiesięczne2 = dni2014(4)
                    ' Year 2014 reads dniRobocze2015(1) = 61, dni2015(3) = 21 and dni2015(4) = 20.
                    Case 2014
                        intDniPracy = dniRobocze2015(1)
                        intDnieMiesięczne1 = dni2015(3)
                        intDniMiesięczne2 = dni2015(4)
                    Case 2015
                        intDniPracy = dniRobocze2016(1)
                        intDnieMiesięczne1 = dni2016(3)
                        intDniMiesięczne2 = dni2016(4)
                    Case 2016
                        intDniPracy = dniRobocze2017(1)
                        intDnieMiesięczne1 = dni2017(3)
                        intDniMiesięczne2 = dni2017(4)
                    Case 2017
                        intDniPracy = dniRobocze2018(1)
                        intDnieMiesięczne1 = dni2018(3)
                        intDniMiesięczne2 = dni2018(4)
                    Case 2018
                        intDniPracy = dniRobocze2019(1)
                        intDnieMiesięczne1 = dni2019(3)
                        intDniMiesięczne2 = dni2019(4)
                    Case 2019
                        intDniPracy = dniRobocze2020(1)
                        intDnieMiesięczne1 = dni2020(3)
                        intDniMiesięczne2 = dni2020(4)
                End Select
            ' First quarter: quarter index 0 and month indexes 0 and 1, with the end day fixed at
            ' 03/31.
            Case 1
                strTextKwartał = "I kwartał " & intRokRozliczeniowyCyfrowo
                datStartKwartał = intRokRozliczeniowyCyfrowo & "/01/01"
                datEndKwartał = intRokRozliczeniowyCyfrowo & "/03/31"
                datStartKwartał1 = intRokRozliczeniowyCyfrowo & "/02/01"
                datStartKwartał2 = intRokRozliczeniowyCyfrowo & "/03/01"
                Select Case intRokRozliczeniowyCyfrowo
                    Case 2011
                        intDniPracy = dniRobocze2012(0)
                        intDnieMiesięczne1 = dni2012(0)
                        intDniMiesięczne2 = dni2012(1)
                    Case 2012
                        intDniPracy = dniRobocze2013(0)
                        intDnieMiesięczne1 = dni2013(0)
                        intDniMiesięczne2 = dni2013(1)
                    Case 2013
                        intDniPracy = dniRobocze2014(0)
                        intDnieMiesięczne1 = dni2014(0)
                        intDniMiesięczne2 = dni2014(1)
                    Case 2014
                        intDniPracy = dniRobocze2015(0)
                        intDnieMiesięczne1 = dni2015(0)
                        intDniMiesięczne2 = dni2015(1)
                    Case 2015
                        intDniPracy = dniRobocze2016(0)
                        intDnieMiesięczne1 = dni2016(0)
                        intDniMiesięczne2 = dni2016(1)
                    Case 2016
                        intDniPracy = dniRobocze2017(0)
                        intDnieMiesięczne1 = dni2017(0)
                        intDniMiesięczne2 = dni2017(1)
                    Case 2017
                        intDniPracy = dniRobocze2018(0)
                        intDnieMiesięczne1 = dni2018(0)
                        intDniMiesięczne2 = dni2018(1)
                    Case 2018
                        intDniPracy = dniRobocze2019(0)
                        intDnieMiesięczne1 = dni2019(0)
                        intDniMiesięczne2 = dni2019(1)
                    ' Year 2019 reads dniRobocze2020(0) = 63, then 22 and 20 from dni2020.
                    Case 2019
                        intDniPracy = dniRobocze2020(0)
                        intDnieMiesięczne1 = dni2020(0)
                        intDniMiesięczne2 = dni2020(1)
                End Select
            ' Offset 0 means the fourth quarter of the previous year. The year is lowered first,
            ' so the label, the four date strings and the inner Select all use the earlier year.
            Case 0
                intRokRozliczeniowyCyfrowo -= 1
                strTextKwartał = "IV kwartał " & intRokRozliczeniowyCyfrowo
                datStartKwartał = intRokRozliczeniowyCyfrowo & "/10/01"
                datEndKwartał = intRokRozliczeniowyCyfrowo & "/12/31"
                datStartKwartał1 = intRokRozliczeniowyCyfrowo & "/11/01"
                datStartKwartał2 = intRokRozliczeniowyCyfrowo & "/12/01"
                ' Trace with 2015 on entry: the field is now 2014 and the label is IV kwartał
                ' 2014. The dates run from 2014/10/01 to 2014/12/31, and Case 2014 reads
                ' dniRobocze2015(3) = 62, dni2015(9) = 23 and dni2015(10) = 18.
                Select Case intRokRozliczeniowyCyfrowo
                    Case 2011
                        intDniPracy = dniRobocze2012(3)
                        intDnieMiesięczne1 = dni2012(9)
                        intDniMiesięczne2 = dni2012(10)
                    Case 2012
                        intDniPracy = dniRobocze2013(3)
                        intDnieMiesięczne1 = dni2013(9)
                        intDniMiesięczne2 = dni2013(10)
                    Case 2013
                        intDniPracy = dniRobocze2014(3)
                        intDnieMiesięczne1 = dni2014(9)
                        intDniMiesięczne2 = dni2014(10)
                    Case 2014
                        intDniPracy = dniRobocze2015(3)
                        intDnieMiesięczne1 = dni2015(9)
                        intDniMiesięczne2 = dni2015(10)
                    Case 2015
                        intDniPracy = dniRobocze2016(3)
                        intDnieMiesięczne1 = dni2016(9)
                        intDniMiesięczne2 = dni2016(10)
                    Case 2016
                        intDniPracy = dniRobocze2017(3)
                        intDnieMiesięczne1 = dni2017(9)
                        intDniMiesięczne2 = dni2017(10)
                    Case 2017
                        intDniPracy = dniRobocze2018(3)
                        intDnieMiesięczne1 = dni2018(9)
                        intDniMiesięczne2 = dni2018(10)
                    Case 2018
                        intDniPracy = dniRobocze2019(3)
                        intDnieMiesięczne1 = dni2019(9)
                        intDniMiesięczne2 = dni2019(10)
                    Case 2019
                        intDniPracy = dniRobocze2020(3)
                        intDnieMiesięczne1 = dni2020(9)
                        intDniMiesięczne2 = dni2020(10)
                End Select
                ' Restores the year field. Without this, each call with a non-positive offset
                ' would leave the field one lower, and a later call would shift a further year
                ' back. The strings built above keep the lowered year.
                intRokRozliczeniowyCyfrowo += 1
            ' Same as Case 3 but one year earlier. With 2020 on entry it goes through Case 2019
            ' and reads 65, 23 and 21 from the 2020 arrays.
            Case -1
                intRokRozliczeniowyCyfrowo -= 1
                strTextKwartał = "III kwartał " & intRokRozliczeniowyCyfrowo
                datStartKwartał = intRokRozliczeniowyCyfrowo & "/07/01"
                datEndKwartał = intRokRozliczeniowyCyfrowo & "/09/30"
                datStartKwartał1 = intRokRozliczeniowyCyfrowo & "/08/01"
                datStartKwartał2 = intRokRozliczeniowyCyfrowo & "/09/01"
                Select Case intRokRozliczeniowyCyfrowo
                    Case 2011
                        intDniPracy = dniRobocze2012(2)
                        intDnieMiesięczne1 = dni2012(6)
                        intDniMiesięczne2 = dni2012(7)
                    Case 2012
                        intDniPracy = dniRobocze2013(2)
                        intDnieMiesięczne1 = dni2013(6)
                        intDniMiesięczne2 = dni2013(7)
                    Case 2013
                        intDniPracy = dniRobocze2014(2)
                        intDnieMiesięczne1 = dni2014(6)
                        intDniMiesięczne2 = dni2014(7)
                    Case 2014
                        intDniPracy = dniRobocze2015(2)
                        intDnieMiesięczne1 = dni2015(6)
                        intDniMiesięczne2 = dni2015(7)
                    Case 2015
                        intDniPracy = dniRobocze2016(2)
                        intDnieMiesięczne1 = dni2016(6)
                        intDniMiesięczne2 = dni2016(7)
                    Case 2016
                        intDniPracy = dniRobocze2017(2)
                        intDnieMiesięczne1 = dni2017(6)
                        intDniMiesięczne2 = dni2017(7)
                    Case 2017
                        intDniPracy = dniRobocze2018(2)
                        intDnieMiesięczne1 = dni2018(6)
                        intDniMiesięczne2 = dni2018(7)
                    Case 2018
                        intDniPracy = dniRobocze2019(2)
                        intDnieMiesięczne1 = dni2019(6)
                        intDniMiesięczne2 = dni2019(7)
                    Case 2019
                        intDniPracy = dniRobocze2020(2)
                        intDnieMiesięczne1 = dni2020(6)
                        intDniMiesięczne2 = dni2020(7)
                End Select
                intRokRozliczeniowyCyfrowo += 1
            ' Same as Case 2 but one year earlier. With 2018 on entry it goes through Case 2017
            ' and reads 61, 19 and 21 from the 2018 arrays.
            Case -2
                intRokRozliczeniowyCyfrowo -= 1
                strTextKwartał = "II kwartał " & intRokRozliczeniowyCyfrowo
                datStartKwartał = intRokRozliczeniowyCyfrowo & "/04/01"
                datEndKwartał = intRokRozliczeniowyCyfrowo & "/06/30"
                datStartKwartał1 = intRokRozliczeniowyCyfrowo & "/05/01"
                datStartKwartał2 = intRokRozliczeniowyCyfrowo & "/06/01"
                Select Case intRokRozliczeniowyCyfrowo
                    Case 2011
                        intDniPracy = dniRobocze2012(1)
                        intDnieMiesięczne1 = dni2012(3)
                        intDniMiesięczne2 = dni2012(4)
                    Case 2012
                        intDniPracy = dniRobocze2013(1)
                        intDnieMiesięczne1 = dni2013(3)
                        intDniMiesięczne2 = dni2013(4)
                    Case 2013
                        intDniPracy = dniRobocze2014(1)
                        intDnieMiesięczne1 = dni2014(3)
                        intDniMiesięczne2 = dni2014(4)
                    Case 2014
                        intDniPracy = dniRobocze2015(1)
                        intDnieMiesięczne1 = dni2015(3)
                        intDniMiesięczne2 = dni2015(4)
                    Case 2015
                        intDniPracy = dniRobocze2016(1)
                        intDnieMiesięczne1 = dni2016(3)
                        intDniMiesięczne2 = dni2016(4)
                    Case 2016
                        intDniPracy = dniRobocze2017(1)
                        intDnieMiesięczne1 = dni2017(3)
                        intDniMiesięczne2 = dni2017(4)
                    Case 2017
                        intDniPracy = dniRobocze2018(1)
                        intDnieMiesięczne1 = dni2018(3)
                        intDniMiesięczne2 = dni2018(4)
                    Case 2018
                        intDniPracy = dniRobocze2019(1)
                        intDnieMiesięczne1 = dni2019(3)
                        intDniMiesięczne2 = dni2019(4)
                    Case 2019
                        intDniPracy = dniRobocze2020(1)
                        intDnieMiesięczne1 = dni2020(3)
                        intDniMiesięczne2 = dni2020(4)
                End Select
                intRokRozliczeniowyCyfrowo += 1
            ' Same as Case 1 but one year earlier, the lowest offset handled. With 2013 on entry
            ' it goes through Case 2012 and reads 64, 21 and 21 from the 2013 arrays.
            Case -3
                intRokRozliczeniowyCyfrowo -= 1
                strTextKwartał = "I kwartał " & intRokRozliczeniowyCyfrowo
                datStartKwartał = intRokRozliczeniowyCyfrowo & "/01/01"
                datEndKwartał = intRokRozliczeniowyCyfrowo & "/03/31"
                datStartKwartał1 = intRokRozliczeniowyCyfrowo & "/02/01"
                datStartKwartał2 = intRokRozliczeniowyCyfrowo & "/03/01"
                Select Case intRokRozliczeniowyCyfrowo
                    Case 2011
                        intDniPracy = dniRobocze2012(0)
                        intDnieMiesięczne1 = dni2012(0)
                        intDniMiesięczne2 = dni2012(1)
                    Case 2012
                        intDniPracy = dniRobocze2013(0)
                        intDnieMiesięczne1 = dni2013(0)
                        intDniMiesięczne2 = dni2013(1)
                    Case 2013
                        intDniPracy = dniRobocze2014(0)
                        intDnieMiesięczne1 = dni2014(0)
                        intDniMiesięczne2 = dni2014(1)
                    Case 2014
                        intDniPracy = dniRobocze2015(0)
                        intDnieMiesięczne1 = dni2015(0)
                        intDniMiesięczne2 = dni2015(1)
                    Case 2015
                        intDniPracy = dniRobocze2016(0)
                        intDnieMiesięczne1 = dni2016(0)
                        intDniMiesięczne2 = dni2016(1)
                    Case 2016
                        intDniPracy = dniRobocze2017(0)
                        intDnieMiesięczne1 = dni2017(0)
                        intDniMiesięczne2 = dni2017(1)
                    Case 2017
                        intDniPracy = dniRobocze2018(0)
                        intDnieMiesięczne1 = dni2018(0)
                        intDniMiesięczne2 = dni2018(1)
                    Case 2018
                        intDniPracy = dniRobocze2019(0)
                        intDnieMiesięczne1 = dni2019(0)
                        intDniMiesięczne2 = dni2019(1)
                    Case 2019
                        intDniPracy = dniRobocze2020(0)
                        intDnieMiesięczne1 = dni2020(0)
                        intDniMiesięczne2 = dni2020(1)
                End Select
                ' As in the other non-positive branches, the increment comes after the inner
                ' Select, so the lookup has already used the lowered year.
                intRokRozliczeniowyCyfrowo += 1
        End Select
    End Function

    ''' <summary>
    ''' Any click empties the box, including one meant only to place the cursor. The field behind
    ''' the box is not touched here. If nothing is typed, the box's Leave handler then writes 0,00.
    ''' </summary>
    Private Sub txtWynagrodzenieUzupełniane1_Click(sender As Object, e As EventArgs) Handles txtWynagrodzenieUzupełniane1.Click
        txtWynagrodzenieUzupełniane1.Text = ""
    End Sub

    ''' <summary>
    ''' Same pattern as the first pay box: clearing leaves dblWynagrodzenieUzupełniane unchanged
    ''' until a Leave parses new text.
    ''' </summary>
    Private Sub txtWynagrodzenieUzupełniane2_Click(sender As Object, e As EventArgs) Handles txtWynagrodzenieUzupełniane2.Click
        txtWynagrodzenieUzupełniane2.Text = ""
    End Sub

    Private Sub txtWynagrodzenieUzupełniane3_Click(sender As Object, e As EventArgs) Handles txtWynagrodzenieUzupełniane3.Click
        txtWynagrodzenieUzupełniane3.Text = ""
    End Sub

    Private Sub txtWynagrodzenieUzupełniane4_Click(sender As Object, e As EventArgs) Handles txtWynagrodzenieUzupełniane4.Click
        txtWynagrodzenieUzupełniane4.Text = ""
    End Sub

    ''' <summary>
    ''' The Przyjmowane pay boxes clear the same way. Their Leave handlers below feed
    ''' dblWynagrodzeniePrzyjmowane.
    ''' </summary>
    Private Sub txtWynagrodzeniePrzyjmowane1_Click(sender As Object, e As EventArgs) Handles txtWynagrodzeniePrzyjmowane1.Click
        txtWynagrodzeniePrzyjmowane1.Text = ""
    End Sub

    Private Sub txtWynagrodzeniePrzyjmowane2_Click(sender As Object, e As EventArgs) Handles txtWynagrodzeniePrzyjmowane2.Click
        txtWynagrodzeniePrzyjmowane2.Text = ""
    End Sub

    Private Sub txtWynagrodzeniePrzyjmowane3_Click(sender As Object, e As EventArgs) Handles txtWynagrodzeniePrzyjmowane3.Click
        txtWynagrodzeniePrzyjmowane3.Text = ""
    End Sub

    Private Sub txtWynagrodzeniePrzyjmowane4_Click(sender As Object, e As EventArgs) Handles txtWynagrodzeniePrzyjmowane4.Click
        txtWynagrodzeniePrzyjmowane4.Text = ""
    End Sub

    ''' <summary>
    ''' Clears like the pay boxes. txtZasiłekUzupełniane1_Leave below then refills it with 0,00 or
    ''' the reformatted amount.
    ''' </summary>
    Private Sub txtZasiłekUzupełniane1_Click(sender As Object, e As EventArgs) Handles txtZasiłekUzupełniane1.Click
        txtZasiłekUzupełniane1.Text = ""
    End Sub

    Private Sub txtZasiłekUzupełniane2_Click(sender As Object, e As EventArgs) Handles txtZasiłekUzupełniane2.Click
        txtZasiłekUzupełniane2.Text = ""
    End Sub

    Private Sub txtZasiłekUzupełniane3_Click(sender As Object, e As EventArgs) Handles txtZasiłekUzupełniane3.Click
        txtZasiłekUzupełniane3.Text = ""
    End Sub

    Private Sub txtZasiłekUzupełniane4_Click(sender As Object, e As EventArgs) Handles txtZasiłekUzupełniane4.Click
        txtZasiłekUzupełniane4.Text = ""
    End Sub

    ''' <summary>
    ''' The Przyjmowane allowance boxes clear the same way, emptying only the text.
    ''' </summary>
    Private Sub txtZasiłekPrzyjmowane1_Click(sender As Object, e As EventArgs) Handles txtZasiłekPrzyjmowane1.Click
        txtZasiłekPrzyjmowane1.Text = ""
    End Sub

    Private Sub txtZasiłekPrzyjmowane2_Click(sender As Object, e As EventArgs) Handles txtZasiłekPrzyjmowane2.Click
        txtZasiłekPrzyjmowane2.Text = ""
    End Sub

    Private Sub txtZasiłekPrzyjmowane3_Click(sender As Object, e As EventArgs) Handles txtZasiłekPrzyjmowane3.Click
        txtZasiłekPrzyjmowane3.Text = ""
    End Sub

    Private Sub txtZasiłekPrzyjmowane4_Click(sender As Object, e As EventArgs) Handles txtZasiłekPrzyjmowane4.Click
        txtZasiłekPrzyjmowane4.Text = ""
    End Sub

    ''' <summary>
    ''' Runs when focus leaves the box. An empty box gets the fixed text 0,00, and
    ''' dblWynagrodzenieUzupełniane keeps the value it already had, so clicking a box clear and
    ''' leaving it does not zero the field.
    ''' </summary>
    Private Sub txtWynagrodzenieUzupełniane1_Leave(sender As Object, e As EventArgs) Handles txtWynagrodzenieUzupełniane1.Leave
        If txtWynagrodzenieUzupełniane1.Text = "" Then
            txtWynagrodzenieUzupełniane1.Text = "0,00"
        Else
            ' Parses with the current culture. Unparseable text leaves the field and the box as
            ' they were and shows a message. All four Uzupełniane pay boxes
            ' share this field, so it holds only the last box left, not a total.
            Dim dblWartość As Double
            If Double.TryParse(txtWynagrodzenieUzupełniane1.Text, dblWartość) Then
                dblWynagrodzenieUzupełniane = dblWartość
                ' ToString("n2") shows two decimals with the current culture's group separator.
                ' Where the comma is the decimal separator, a typed 12,5 is stored as 12.5 and
                ' shown as 12,50. Double.TryParse with no style argument accepts group separators,
                ' so leaving the box again re-reads the shown two-decimal text. A value typed with
                ' more decimals is stored in full at first, but the rounded text is what the next
                ' Leave parses.
                txtWynagrodzenieUzupełniane1.Text = dblWynagrodzenieUzupełniane.ToString("n2")
            Else
                MessageBox.Show("Nieprawidłowa kwota: " & txtWynagrodzenieUzupełniane1.Text)
            End If
        End If
    End Sub

    Private Sub txtWynagrodzenieUzupełniane2_Leave(sender As Object, e As EventArgs) Handles txtWynagrodzenieUzupełniane2.Leave
        If txtWynagrodzenieUzupełniane2.Text = "" Then
            txtWynagrodzenieUzupełniane2.Text = "0,00"
        Else
            ' Unlike box 1, TryParse writes straight into dblWynagrodzenieUzupełniane. On failure
            ' TryParse sets it to 0 before the message shows, and Exit Sub leaves the unparsed
            ' text in the box.
            If Not Double.TryParse(txtWynagrodzenieUzupełniane2.Text, dblWynagrodzenieUzupełniane) Then MessageBox.Show("Nieprawidłowa kwota: " & txtWynagrodzenieUzupełniane2.Text) : Exit Sub
            txtWynagrodzenieUzupełniane2.Text = dblWynagrodzenieUzupełniane.ToString("n2")
        End If
    End Sub

    Private Sub txtWynagrodzenieUzupełniane3_Leave(sender As Object, e As EventArgs) Handles txtWynagrodzenieUzupełniane3.Leave
        If txtWynagrodzenieUzupełniane3.Text = "" Then
            txtWynagrodzenieUzupełniane3.Text = "0,00"
        Else
            If Not Double.TryParse(txtWynagrodzenieUzupełniane3.Text, dblWynagrodzenieUzupełniane) Then MessageBox.Show("Nieprawidłowa kwota: " & txtWynagrodzenieUzupełniane3.Text) : Exit Sub
            txtWynagrodzenieUzupełniane3.Text = dblWynagrodzenieUzupełniane.ToString("n2")
        End If
    End Sub

    Private Sub txtWynagrodzenieUzupełniane4_Leave(sender As Object, e As EventArgs) Handles txtWynagrodzenieUzupełniane4.Leave
        If txtWynagrodzenieUzupełniane4.Text = "" Then
            txtWynagrodzenieUzupełniane4.Text = "0,00"
        Else
            If Not Double.TryParse(txtWynagrodzenieUzupełniane4.Text, dblWynagrodzenieUzupełniane) Then MessageBox.Show("Nieprawidłowa kwota: " & txtWynagrodzenieUzupełniane4.Text) : Exit Sub
            txtWynagrodzenieUzupełniane4.Text = dblWynagrodzenieUzupełniane.ToString("n2")
        End If
    End Sub

    ''' <summary>
    ''' The four Przyjmowane pay boxes all write dblWynagrodzeniePrzyjmowane. Leaving box 1 with 100
    ''' and then box 2 with 50 leaves the field at 50, not 150.
    ''' </summary>
    Private Sub txtWynagrodzeniePrzyjmowane1_Leave(sender As Object, e As EventArgs) Handles txtWynagrodzeniePrzyjmowane1.Leave
        If txtWynagrodzeniePrzyjmowane1.Text = "" Then
            txtWynagrodzeniePrzyjmowane1.Text = "0,00"
        Else
            If Not Double.TryParse(txtWynagrodzeniePrzyjmowane1.Text, dblWynagrodzeniePrzyjmowane) Then MessageBox.Show("Nieprawidłowa kwota: " & txtWynagrodzeniePrzyjmowane1.Text) : Exit Sub
            txtWynagrodzeniePrzyjmowane1.Text = dblWynagrodzeniePrzyjmowane.ToString("n2")
        End If
    End Sub

    Private Sub txtWynagrodzeniePrzyjmowane2_Leave(sender As Object, e As EventArgs) Handles txtWynagrodzeniePrzyjmowane2.Leave
        If txtWynagrodzeniePrzyjmowane2.Text = "" Then
            txtWynagrodzeniePrzyjmowane2.Text = "0,00"
        Else
            If Not Double.TryParse(txtWynagrodzeniePrzyjmowane2.Text, dblWynagrodzeniePrzyjmowane) Then MessageBox.Show("Nieprawidłowa kwota: " & txtWynagrodzeniePrzyjmowane2.Text) : Exit Sub
            txtWynagrodzeniePrzyjmowane2.Text = dblWynagrodzeniePrzyjmowane.ToString("n2")
        End If
    End Sub

    Private Sub txtWynagrodzeniePrzyjmowane3_Leave(sender As Object, e As EventArgs) Handles txtWynagrodzeniePrzyjmowane3.Leave
        If txtWynagrodzeniePrzyjmowane3.Text = "" Then
            txtWynagrodzeniePrzyjmowane3.Text = "0,00"
        Else
            If Not Double.TryParse(txtWynagrodzeniePrzyjmowane3.Text, dblWynagrodzeniePrzyjmowane) Then MessageBox.Show("Nieprawidłowa kwota: " & txtWynagrodzeniePrzyjmowane3.Text) : Exit Sub
            txtWynagrodzeniePrzyjmowane3.Text = dblWynagrodzeniePrzyjmowane.ToString("n2")
        End If
    End Sub

    Private Sub txtWynagrodzeniePrzyjmowane4_Leave(sender As Object, e As EventArgs) Handles txtWynagrodzeniePrzyjmowane4.Leave
        If txtWynagrodzeniePrzyjmowane4.Text = "" Then
            txtWynagrodzeniePrzyjmowane4.Text = "0,00"
        Else
            If Not Double.TryParse(txtWynagrodzeniePrzyjmowane4.Text, dblWynagrodzeniePrzyjmowane) Then MessageBox.Show("Nieprawidłowa kwota: " & txtWynagrodzeniePrzyjmowane4.Text) : Exit Sub
            txtWynagrodzeniePrzyjmowane4.Text = dblWynagrodzeniePrzyjmowane.ToString("n2")
        End If
    End Sub


    ''' <summary>
    ''' Same shape for the allowance group. An empty box gets 0,00 and dblZasiłekUzupełniane is
    ''' unchanged. Valid text is stored and shown with two decimals. Invalid text leaves 0 in the
    ''' field, shows the message and stays in the box.
    ''' </summary>
    Private Sub txtZasiłekUzupełniane1_Leave(sender As Object, e As EventArgs) Handles txtZasiłekUzupełniane1.Leave
        If txtZasiłekUzupełniane1.Text = "" Then
            txtZasiłekUzupełniane1.Text = "0,00"
        Else
            If Not Double.TryParse(txtZasiłekUzupełniane1.Text, dblZasiłekUzupełniane) Then MessageBox.Show("Nieprawidłowa kwota: " & txtZasiłekUzupełniane1.Text) : Exit Sub
            txtZasiłekUzupełniane1.Text = dblZasiłekUzupełniane.ToString("n2")
        End If
    End Sub

End Class
