Partial Public Class frmSkładnikiMiesięczne
    Inherits Form

    ''' <summary>
    ''' Fills the twelve month labels and "should have worked" boxes with built-in working-day
    ''' counts, covering the twelve months before the settlement month, newest first. It reads the
    ''' settlement month and year from frmKalkulatorWynagrodzeń and changes the shared intMiesiąc
    ''' and intRokRozliczeniowyCyfrowo.
    ''' </summary>
    Private Sub btnPrzywróćDomyślne_Click(sender As Object, e As EventArgs) Handles btnPrzywróćDomyślne.Click

        ' Nine local tables, one per supported year. They are filled only in the Else branch
        ' below, so nothing is built when the user answers No, and each click builds them anew.
        Dim dniPracy2011() As Integer
        Dim dniPracy2012() As Integer
        Dim dniPracy2013() As Integer
        Dim dniPracy2014() As Integer
        Dim dniPracy2015() As Integer
        Dim dniPracy2016() As Integer
        Dim dniPracy2017() As Integer
        Dim dniPracy2018() As Integer
        Dim dniPracy2019() As Integer
        Dim strData As String
        Dim nlsFormat() As String 'format daty z systemu regionalnego
        ' Holds the button pressed in the confirmation dialog; the If below compares it only with
        ' No.
        Dim odpowiedź As MsgBoxResult
        ' Yes/No buttons are combined with the Critical icon, so the user sees a warning-style
        ' prompt before their entries are replaced.
        Dim styl As MsgBoxStyle = MsgBoxStyle.YesNo Or MsgBoxStyle.Critical
        odpowiedź = MsgBox("Czy na pewno chcesz przywrócić domyślne ilości dni pracy?", styl, "Przywracanie dni pracy")

        ' Only an explicit No skips the restore. Any other answer goes on to overwrite all twelve
        ' boxes and discards the values the user typed.
        If odpowiedź = MsgBoxResult.No Then

        Else
            ' Each table holds twelve counts with January first, so a month number from 1 to 12
            ' maps to index month minus one. A year added here also needs a matching Case in each
            ' of the twelve Select blocks.
            dniPracy2011 = New Integer() {20, 20, 23, 20, 21, 21, 21, 22, 22, 21, 20, 21}
            ' Worked lookup: for February 2012 the month number is 2, the index is 1, and the
            ' value read is 21.
            dniPracy2012 = New Integer() {21, 21, 22, 20, 21, 20, 22, 22, 20, 23, 21, 19}
            dniPracy2013 = New Integer() {22, 20, 21, 21, 20, 20, 23, 21, 21, 23, 19, 20}
            dniPracy2014 = New Integer() {21, 20, 21, 21, 20, 20, 23, 20, 22, 23, 18, 21}
            dniPracy2015 = New Integer() {20, 20, 22, 21, 20, 21, 23, 20, 22, 22, 20, 21}
            dniPracy2016 = New Integer() {19, 21, 22, 21, 20, 22, 21, 22, 22, 21, 20, 21}
            dniPracy2017 = New Integer() {21, 20, 23, 19, 21, 21, 21, 22, 21, 22, 20, 19}
            dniPracy2018 = New Integer() {21, 20, 22, 20, 20, 21, 22, 22, 20, 23, 21, 19}
            dniPracy2019 = New Integer() {22, 20, 21, 21, 21, 19, 23, 21, 21, 23, 19, 20}

            ' The year label is read again on every click, and the month is read again whenever
            ' its label matches a Case. Values left stepped back by an earlier click therefore do
            ' not carry into this run. The other form must already show the settlement period when
            ' this button is pressed.
            Dim NlsOkresRozliczeniowyMiesiąc As String = frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyMiesiąc.Text
            ' There is no Case Else. A label text outside these twelve lowercase names leaves
            ' intMiesiącRozliczeniowyCyfrowo at whatever value it held before, and the whole list
            ' is built from that month.
            Select Case NlsOkresRozliczeniowyMiesiąc
                ' Matching is against these exact Polish month names with diacritics. For example,
                ' "marzec" gives 3, and when the conversion below succeeds, the Month read back
                ' from the built date is the same number.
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
                    ' Worked case: settlement grudzień 2016 sets 12. Box 1 then gets listopad
                    ' 2016, and boxes 1 to 11 run from listopad down to styczeń 2016. Only box 12
                    ' reaches grudzień and lowers the year to 2015.
                    intMiesiącRozliczeniowyCyfrowo = 12

            End Select
            ' Each block below steps this variable back in place, so after the method it holds the
            ' year of the twelfth listed month, not the settlement year. The label text is
            ' converted implicitly, so a year that is not a number throws here.
            intRokRozliczeniowyCyfrowo = frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyRok.Text

            strData = "(01/" & intMiesiącRozliczeniowyCyfrowo & "/" & intRokRozliczeniowyCyfrowo & ")"
            nlsFormat = New String() {"dd/MM/yyyy", "d/M/yyyy", "dd-MM-yyyy"}
            ' Built year-first from the two numbers and converted implicitly to a Date. Only its
            ' Month is read below.
            datOkresRozliczeniowy = intRokRozliczeniowyCyfrowo & "/" & intMiesiącRozliczeniowyCyfrowo & "/01"

            ' Month 1 gives 0 here, and the wrap below turns it into 12. Example: settlement
            ' January 2015 makes the first listed month December, and the check below lowers the
            ' year to 2014.
            intMiesiąc = datOkresRozliczeniowy.Month - 1

            ' Month numbers stay from 1 to 12, so only January's 0 needs wrapping. Adding 12 gives
            ' December instead of an index of minus one into the tables.
            If intMiesiąc <= 0 Then
                intMiesiąc = intMiesiąc + 12
            End If
            ' Called right after the wrap and before the label is written, because both the label
            ' and the December check read strMiesiącSłownie.
            ZamianaMiesiąca()
            ' The year drops only when the month name reads "grudzień", which is how stepping back
            ' from January into December is detected. ZamianaMiesiąca must run first so that
            ' strMiesiącSłownie matches the current intMiesiąc, or the year would drop at the
            ' wrong month.
            If strMiesiącSłownie = "grudzień" Then
                ' Worked case: settlement January 2015 gives intMiesiąc 12, named grudzień. The
                ' year falls from 2015 to 2014, and box 1 reads dniPracy2014(11), which is 21. For
                ' months 1 to 11 the empty Else leaves the year unchanged.
                intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
            Else

            End If

            ' The label uses the year after the December check, so a December entry shows the
            ' previous year.
            lblMiesiąc1.Text = strMiesiącSłownie & " " & intRokRozliczeniowyCyfrowo
            ' Only the years 2011 to 2019 have a table. For any other year the label above is
            ' still updated, but the day-count box keeps its previous text.
            Select Case intRokRozliczeniowyCyfrowo
                ' Worked case for a year without a table: settlement March 2020 leaves boxes 1 and
                ' 2 (luty and styczeń 2020) with their old text. Boxes 3 to 12 step into 2019 and
                ' are filled.
                Case 2011
                    ' After the wrap, intMiesiąc stays within 1 to 12, so the index stays within 0
                    ' to 11.
                    txtMiałPrzepracowaćMiesiąc1.Text = dniPracy2011(intMiesiąc - 1)
                Case 2012
                    txtMiałPrzepracowaćMiesiąc1.Text = dniPracy2012(intMiesiąc - 1)
                Case 2013
                    txtMiałPrzepracowaćMiesiąc1.Text = dniPracy2013(intMiesiąc - 1)
                Case 2014
                    txtMiałPrzepracowaćMiesiąc1.Text = dniPracy2014(intMiesiąc - 1)
                Case 2015
                    txtMiałPrzepracowaćMiesiąc1.Text = dniPracy2015(intMiesiąc - 1)
                Case 2016
                    txtMiałPrzepracowaćMiesiąc1.Text = dniPracy2016(intMiesiąc - 1)
                Case 2017
                    txtMiałPrzepracowaćMiesiąc1.Text = dniPracy2017(intMiesiąc - 1)
                Case 2018
                    txtMiałPrzepracowaćMiesiąc1.Text = dniPracy2018(intMiesiąc - 1)
                Case 2019
                    ' Worked lookup: if box 1 falls on czerwiec 2019, intMiesiąc is 6, the index
                    ' is 5, and the box shows 19.
                    txtMiałPrzepracowaćMiesiąc1.Text = dniPracy2019(intMiesiąc - 1)

            End Select

            ' Each of the remaining eleven blocks repeats the same steps: go back one month, wrap
            ' 0 to 12, drop the year on reaching December, then fill the next label and box.
            ' Example for settlement March 2016: boxes 1 to 12 cover luty 2016, styczeń 2016, then
            ' grudzień 2015 back through marzec 2015.
            intMiesiąc = intMiesiąc - 1
            ' For box 2, intMiesiąc reaches 0 only when box 1 showed styczeń, which happens for
            ' settlement February. For example, February 2017 gives styczeń 2017 in box 1 and
            ' grudzień 2016 here.
            If intMiesiąc <= 0 Then
                intMiesiąc = intMiesiąc + 12
            End If
            ZamianaMiesiąca()
            ' Twelve steps back from the settlement month pass month 12 exactly once. So, as long
            ' as ZamianaMiesiąca names 12 "grudzień", the year is lowered once per run, at the box
            ' whose number equals the settlement month.
            If strMiesiącSłownie = "grudzień" Then
                intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
            Else

            End If
            ' The label is written before the table lookup, so it shows the month and year even
            ' when the Select below finds no table.
            lblMiesiąc2.Text = strMiesiącSłownie & " " & intRokRozliczeniowyCyfrowo

            ' Worked lookup for settlement March 2016: intMiesiąc is 1 here, so box 2 reads
            ' dniPracy2016(0), which is 19.
            Select Case intRokRozliczeniowyCyfrowo
                Case 2011
                    txtMiałPrzepracowaćMiesiąc2.Text = dniPracy2011(intMiesiąc - 1)
                Case 2012
                    txtMiałPrzepracowaćMiesiąc2.Text = dniPracy2012(intMiesiąc - 1)
                Case 2013
                    txtMiałPrzepracowaćMiesiąc2.Text = dniPracy2013(intMiesiąc - 1)
                Case 2014
                    txtMiałPrzepracowaćMiesiąc2.Text = dniPracy2014(intMiesiąc - 1)
                Case 2015
                    txtMiałPrzepracowaćMiesiąc2.Text = dniPracy2015(intMiesiąc - 1)
                Case 2016
                    txtMiałPrzepracowaćMiesiąc2.Text = dniPracy2016(intMiesiąc - 1)
                Case 2017
                    txtMiałPrzepracowaćMiesiąc2.Text = dniPracy2017(intMiesiąc - 1)
                Case 2018
                    txtMiałPrzepracowaćMiesiąc2.Text = dniPracy2018(intMiesiąc - 1)
                Case 2019
                    txtMiałPrzepracowaćMiesiąc2.Text = dniPracy2019(intMiesiąc - 1)

            End Select

            intMiesiąc = intMiesiąc - 1
            ' Box 3 wraps for settlement March. Marzec 2016 gives luty and styczeń 2016 in boxes 1
            ' and 2, then grudzień 2015 here.
            If intMiesiąc <= 0 Then
                intMiesiąc = intMiesiąc + 12
            End If
            ZamianaMiesiąca()
            If strMiesiącSłownie = "grudzień" Then
                intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
            Else

            End If
            lblMiesiąc3.Text = strMiesiącSłownie & " " & intRokRozliczeniowyCyfrowo

            ' Continuing marzec 2016: box 3 reads dniPracy2015(11), which is 21, and boxes 4 to 12
            ' stay in 2015.
            Select Case intRokRozliczeniowyCyfrowo
                Case 2011
                    txtMiałPrzepracowaćMiesiąc3.Text = dniPracy2011(intMiesiąc - 1)
                Case 2012
                    txtMiałPrzepracowaćMiesiąc3.Text = dniPracy2012(intMiesiąc - 1)
                Case 2013
                    txtMiałPrzepracowaćMiesiąc3.Text = dniPracy2013(intMiesiąc - 1)
                Case 2014
                    txtMiałPrzepracowaćMiesiąc3.Text = dniPracy2014(intMiesiąc - 1)
                Case 2015
                    txtMiałPrzepracowaćMiesiąc3.Text = dniPracy2015(intMiesiąc - 1)
                Case 2016
                    txtMiałPrzepracowaćMiesiąc3.Text = dniPracy2016(intMiesiąc - 1)
                Case 2017
                    txtMiałPrzepracowaćMiesiąc3.Text = dniPracy2017(intMiesiąc - 1)
                Case 2018
                    txtMiałPrzepracowaćMiesiąc3.Text = dniPracy2018(intMiesiąc - 1)
                Case 2019
                    txtMiałPrzepracowaćMiesiąc3.Text = dniPracy2019(intMiesiąc - 1)

            End Select

            ' Box 4 wraps for settlement April. For example, kwiecień 2013 fills boxes 1 to 3 with
            ' marzec down to styczeń 2013 and puts grudzień 2012 here.
            intMiesiąc = intMiesiąc - 1
            If intMiesiąc <= 0 Then
                intMiesiąc = intMiesiąc + 12
            End If
            ZamianaMiesiąca()
            If strMiesiącSłownie = "grudzień" Then
                intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
            Else

            End If
            lblMiesiąc4.Text = strMiesiącSłownie & " " & intRokRozliczeniowyCyfrowo

            ' The index is always intMiesiąc minus one, so grudzień 2012 reads dniPracy2012(11),
            ' which is 19.
            Select Case intRokRozliczeniowyCyfrowo
                Case 2011
                    txtMiałPrzepracowaćMiesiąc4.Text = dniPracy2011(intMiesiąc - 1)
                Case 2012
                    txtMiałPrzepracowaćMiesiąc4.Text = dniPracy2012(intMiesiąc - 1)
                Case 2013
                    txtMiałPrzepracowaćMiesiąc4.Text = dniPracy2013(intMiesiąc - 1)
                Case 2014
                    txtMiałPrzepracowaćMiesiąc4.Text = dniPracy2014(intMiesiąc - 1)
                Case 2015
                    txtMiałPrzepracowaćMiesiąc4.Text = dniPracy2015(intMiesiąc - 1)
                Case 2016
                    txtMiałPrzepracowaćMiesiąc4.Text = dniPracy2016(intMiesiąc - 1)
                Case 2017
                    txtMiałPrzepracowaćMiesiąc4.Text = dniPracy2017(intMiesiąc - 1)
                Case 2018
                    txtMiałPrzepracowaćMiesiąc4.Text = dniPracy2018(intMiesiąc - 1)
                Case 2019
                    txtMiałPrzepracowaćMiesiąc4.Text = dniPracy2019(intMiesiąc - 1)

            End Select

            ' Box 5 wraps for settlement May. Maj 2018 puts kwiecień down to styczeń 2018 in boxes
            ' 1 to 4 and grudzień 2017 here.
            intMiesiąc = intMiesiąc - 1
            If intMiesiąc <= 0 Then
                intMiesiąc = intMiesiąc + 12
            End If
            ZamianaMiesiąca()
            If strMiesiącSłownie = "grudzień" Then
                intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
            Else

            End If
            lblMiesiąc5.Text = strMiesiącSłownie & " " & intRokRozliczeniowyCyfrowo

            ' Continuing maj 2018: grudzień 2017 reads dniPracy2017(11), which is 19.
            Select Case intRokRozliczeniowyCyfrowo
                Case 2011
                    txtMiałPrzepracowaćMiesiąc5.Text = dniPracy2011(intMiesiąc - 1)
                Case 2012
                    txtMiałPrzepracowaćMiesiąc5.Text = dniPracy2012(intMiesiąc - 1)
                Case 2013
                    txtMiałPrzepracowaćMiesiąc5.Text = dniPracy2013(intMiesiąc - 1)
                Case 2014
                    txtMiałPrzepracowaćMiesiąc5.Text = dniPracy2014(intMiesiąc - 1)
                Case 2015
                    txtMiałPrzepracowaćMiesiąc5.Text = dniPracy2015(intMiesiąc - 1)
                Case 2016
                    txtMiałPrzepracowaćMiesiąc5.Text = dniPracy2016(intMiesiąc - 1)
                Case 2017
                    txtMiałPrzepracowaćMiesiąc5.Text = dniPracy2017(intMiesiąc - 1)
                Case 2018
                    txtMiałPrzepracowaćMiesiąc5.Text = dniPracy2018(intMiesiąc - 1)
                Case 2019
                    txtMiałPrzepracowaćMiesiąc5.Text = dniPracy2019(intMiesiąc - 1)

            End Select

            ' Box 6 wraps for settlement June. Czerwiec 2011 puts grudzień 2010 here, and 2010 has
            ' no table. So this box and boxes 7 to 12 (listopad down to lipiec 2010) get new
            ' labels but keep their old counts.
            intMiesiąc = intMiesiąc - 1
            If intMiesiąc <= 0 Then
                intMiesiąc = intMiesiąc + 12
            End If
            ZamianaMiesiąca()
            If strMiesiącSłownie = "grudzień" Then
                intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
            Else

            End If
            lblMiesiąc6.Text = strMiesiącSłownie & " " & intRokRozliczeniowyCyfrowo

            ' Only the year decides which table is used. The month index is the same for every
            ' Case.
            Select Case intRokRozliczeniowyCyfrowo
                Case 2011
                    txtMiałPrzepracowaćMiesiąc6.Text = dniPracy2011(intMiesiąc - 1)
                Case 2012
                    txtMiałPrzepracowaćMiesiąc6.Text = dniPracy2012(intMiesiąc - 1)
                Case 2013
                    txtMiałPrzepracowaćMiesiąc6.Text = dniPracy2013(intMiesiąc - 1)
                Case 2014
                    txtMiałPrzepracowaćMiesiąc6.Text = dniPracy2014(intMiesiąc - 1)
                Case 2015
                    txtMiałPrzepracowaćMiesiąc6.Text = dniPracy2015(intMiesiąc - 1)
                Case 2016
                    txtMiałPrzepracowaćMiesiąc6.Text = dniPracy2016(intMiesiąc - 1)
                Case 2017
                    txtMiałPrzepracowaćMiesiąc6.Text = dniPracy2017(intMiesiąc - 1)
                Case 2018
                    txtMiałPrzepracowaćMiesiąc6.Text = dniPracy2018(intMiesiąc - 1)
                Case 2019
                    txtMiałPrzepracowaćMiesiąc6.Text = dniPracy2019(intMiesiąc - 1)

            End Select

            ' Box 7 wraps for settlement July. Lipiec 2014 fills boxes 1 to 6 with czerwiec down
            ' to styczeń 2014 and puts grudzień 2013 here.
            intMiesiąc = intMiesiąc - 1
            If intMiesiąc <= 0 Then
                intMiesiąc = intMiesiąc + 12
            End If
            ZamianaMiesiąca()
            If strMiesiącSłownie = "grudzień" Then
                intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
            Else

            End If
            lblMiesiąc7.Text = strMiesiącSłownie & " " & intRokRozliczeniowyCyfrowo

            ' Continuing lipiec 2014: grudzień 2013 reads dniPracy2013(11), which is 20.
            Select Case intRokRozliczeniowyCyfrowo
                Case 2011
                    txtMiałPrzepracowaćMiesiąc7.Text = dniPracy2011(intMiesiąc - 1)
                Case 2012
                    txtMiałPrzepracowaćMiesiąc7.Text = dniPracy2012(intMiesiąc - 1)
                Case 2013
                    txtMiałPrzepracowaćMiesiąc7.Text = dniPracy2013(intMiesiąc - 1)
                Case 2014
                    txtMiałPrzepracowaćMiesiąc7.Text = dniPracy2014(intMiesiąc - 1)
                Case 2015
                    txtMiałPrzepracowaćMiesiąc7.Text = dniPracy2015(intMiesiąc - 1)
                Case 2016
                    txtMiałPrzepracowaćMiesiąc7.Text = dniPracy2016(intMiesiąc - 1)
                Case 2017
                    txtMiałPrzepracowaćMiesiąc7.Text = dniPracy2017(intMiesiąc - 1)
                Case 2018
                    txtMiałPrzepracowaćMiesiąc7.Text = dniPracy2018(intMiesiąc - 1)
                Case 2019
                    txtMiałPrzepracowaćMiesiąc7.Text = dniPracy2019(intMiesiąc - 1)

            End Select

            ' Box 8 wraps for settlement August. Sierpień 2019 puts grudzień 2018 here and
            ' listopad down to sierpień 2018 in boxes 9 to 12.
            intMiesiąc = intMiesiąc - 1
            If intMiesiąc <= 0 Then
                intMiesiąc = intMiesiąc + 12
            End If
            ZamianaMiesiąca()
            If strMiesiącSłownie = "grudzień" Then
                intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
            Else

            End If
            lblMiesiąc8.Text = strMiesiącSłownie & " " & intRokRozliczeniowyCyfrowo

            ' Continuing sierpień 2019: grudzień 2018 reads dniPracy2018(11), which is 19.
            Select Case intRokRozliczeniowyCyfrowo
                Case 2011
                    txtMiałPrzepracowaćMiesiąc8.Text = dniPracy2011(intMiesiąc - 1)
                Case 2012
                    txtMiałPrzepracowaćMiesiąc8.Text = dniPracy2012(intMiesiąc - 1)
                Case 2013
                    txtMiałPrzepracowaćMiesiąc8.Text = dniPracy2013(intMiesiąc - 1)
                Case 2014
                    txtMiałPrzepracowaćMiesiąc8.Text = dniPracy2014(intMiesiąc - 1)
                Case 2015
                    txtMiałPrzepracowaćMiesiąc8.Text = dniPracy2015(intMiesiąc - 1)
                Case 2016
                    txtMiałPrzepracowaćMiesiąc8.Text = dniPracy2016(intMiesiąc - 1)
                Case 2017
                    txtMiałPrzepracowaćMiesiąc8.Text = dniPracy2017(intMiesiąc - 1)
                Case 2018
                    txtMiałPrzepracowaćMiesiąc8.Text = dniPracy2018(intMiesiąc - 1)
                Case 2019
                    txtMiałPrzepracowaćMiesiąc8.Text = dniPracy2019(intMiesiąc - 1)

            End Select

            ' Box 9 wraps for settlement September. Wrzesień 2015 fills boxes 1 to 8 with sierpień
            ' down to styczeń 2015 and puts grudzień 2014 here.
            intMiesiąc = intMiesiąc - 1
            If intMiesiąc <= 0 Then
                intMiesiąc = intMiesiąc + 12
            End If
            ZamianaMiesiąca()
            If strMiesiącSłownie = "grudzień" Then
                intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
            Else

            End If
            lblMiesiąc9.Text = strMiesiącSłownie & " " & intRokRozliczeniowyCyfrowo

            ' Continuing wrzesień 2015: grudzień 2014 reads dniPracy2014(11), which is 21.
            Select Case intRokRozliczeniowyCyfrowo
                Case 2011
                    txtMiałPrzepracowaćMiesiąc9.Text = dniPracy2011(intMiesiąc - 1)
                Case 2012
                    txtMiałPrzepracowaćMiesiąc9.Text = dniPracy2012(intMiesiąc - 1)
                Case 2013
                    txtMiałPrzepracowaćMiesiąc9.Text = dniPracy2013(intMiesiąc - 1)
                Case 2014
                    txtMiałPrzepracowaćMiesiąc9.Text = dniPracy2014(intMiesiąc - 1)
                Case 2015
                    txtMiałPrzepracowaćMiesiąc9.Text = dniPracy2015(intMiesiąc - 1)
                Case 2016
                    txtMiałPrzepracowaćMiesiąc9.Text = dniPracy2016(intMiesiąc - 1)
                Case 2017
                    txtMiałPrzepracowaćMiesiąc9.Text = dniPracy2017(intMiesiąc - 1)
                Case 2018
                    txtMiałPrzepracowaćMiesiąc9.Text = dniPracy2018(intMiesiąc - 1)
                Case 2019
                    txtMiałPrzepracowaćMiesiąc9.Text = dniPracy2019(intMiesiąc - 1)

            End Select

            ' Box 10 wraps for settlement October. Październik 2012 puts grudzień 2011 here and
            ' listopad and październik 2011 in boxes 11 and 12.
            intMiesiąc = intMiesiąc - 1
            If intMiesiąc <= 0 Then
                intMiesiąc = intMiesiąc + 12
            End If
            ZamianaMiesiąca()
            If strMiesiącSłownie = "grudzień" Then
                intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
            Else

            End If
            lblMiesiąc10.Text = strMiesiącSłownie & " " & intRokRozliczeniowyCyfrowo

            ' Continuing październik 2012: grudzień 2011 reads dniPracy2011(11), which is 21, the
            ' first table's last entry.
            Select Case intRokRozliczeniowyCyfrowo
                Case 2011
                    txtMiałPrzepracowaćMiesiąc10.Text = dniPracy2011(intMiesiąc - 1)
                Case 2012
                    txtMiałPrzepracowaćMiesiąc10.Text = dniPracy2012(intMiesiąc - 1)
                Case 2013
                    txtMiałPrzepracowaćMiesiąc10.Text = dniPracy2013(intMiesiąc - 1)
                Case 2014
                    txtMiałPrzepracowaćMiesiąc10.Text = dniPracy2014(intMiesiąc - 1)
                Case 2015
                    txtMiałPrzepracowaćMiesiąc10.Text = dniPracy2015(intMiesiąc - 1)
                Case 2016
                    txtMiałPrzepracowaćMiesiąc10.Text = dniPracy2016(intMiesiąc - 1)
                Case 2017
                    txtMiałPrzepracowaćMiesiąc10.Text = dniPracy2017(intMiesiąc - 1)
                Case 2018
                    txtMiałPrzepracowaćMiesiąc10.Text = dniPracy2018(intMiesiąc - 1)
                Case 2019
                    txtMiałPrzepracowaćMiesiąc10.Text = dniPracy2019(intMiesiąc - 1)

            End Select

            ' Box 11 wraps for settlement November. Listopad 2017 puts grudzień 2016 here and
            ' listopad 2016 in box 12.
            intMiesiąc = intMiesiąc - 1
            If intMiesiąc <= 0 Then
                intMiesiąc = intMiesiąc + 12
            End If
            ZamianaMiesiąca()
            If strMiesiącSłownie = "grudzień" Then
                intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
            Else

            End If
            lblMiesiąc11.Text = strMiesiącSłownie & " " & intRokRozliczeniowyCyfrowo

            ' Continuing listopad 2017: this box reads dniPracy2016(11), which is 21, and box 12
            ' then reads dniPracy2016(10), which is 20.
            Select Case intRokRozliczeniowyCyfrowo
                Case 2011
                    txtMiałPrzepracowaćMiesiąc11.Text = dniPracy2011(intMiesiąc - 1)
                Case 2012
                    txtMiałPrzepracowaćMiesiąc11.Text = dniPracy2012(intMiesiąc - 1)
                Case 2013
                    txtMiałPrzepracowaćMiesiąc11.Text = dniPracy2013(intMiesiąc - 1)
                Case 2014
                    txtMiałPrzepracowaćMiesiąc11.Text = dniPracy2014(intMiesiąc - 1)
                Case 2015
                    txtMiałPrzepracowaćMiesiąc11.Text = dniPracy2015(intMiesiąc - 1)
                Case 2016
                    txtMiałPrzepracowaćMiesiąc11.Text = dniPracy2016(intMiesiąc - 1)
                Case 2017
                    txtMiałPrzepracowaćMiesiąc11.Text = dniPracy2017(intMiesiąc - 1)
                Case 2018
                    txtMiałPrzepracowaćMiesiąc11.Text = dniPracy2018(intMiesiąc - 1)
                Case 2019
                    txtMiałPrzepracowaćMiesiąc11.Text = dniPracy2019(intMiesiąc - 1)

            End Select

            ' Box 12 wraps only for settlement December. For any other month, box 12 shows the
            ' settlement month one year earlier; for example, marzec 2016 ends at marzec 2015.
            intMiesiąc = intMiesiąc - 1
            If intMiesiąc <= 0 Then
                intMiesiąc = intMiesiąc + 12
            End If
            ZamianaMiesiąca()
            If strMiesiącSłownie = "grudzień" Then
                intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
            Else

            End If
            lblMiesiąc12.Text = strMiesiącSłownie & " " & intRokRozliczeniowyCyfrowo

            ' After this step, intMiesiąc equals the settlement month again and
            ' intRokRozliczeniowyCyfrowo holds the year of box 12. For example, marzec 2016 leaves
            ' 3 and 2015 in these shared fields for any code that reads them later.
            Select Case intRokRozliczeniowyCyfrowo
                Case 2011
                    txtMiałPrzepracowaćMiesiąc12.Text = dniPracy2011(intMiesiąc - 1)
                Case 2012
                    txtMiałPrzepracowaćMiesiąc12.Text = dniPracy2012(intMiesiąc - 1)
                Case 2013
                    txtMiałPrzepracowaćMiesiąc12.Text = dniPracy2013(intMiesiąc - 1)
                Case 2014
                    txtMiałPrzepracowaćMiesiąc12.Text = dniPracy2014(intMiesiąc - 1)
                Case 2015
                    txtMiałPrzepracowaćMiesiąc12.Text = dniPracy2015(intMiesiąc - 1)
                Case 2016
                    txtMiałPrzepracowaćMiesiąc12.Text = dniPracy2016(intMiesiąc - 1)
                Case 2017
                    txtMiałPrzepracowaćMiesiąc12.Text = dniPracy2017(intMiesiąc - 1)
                Case 2018
                    txtMiałPrzepracowaćMiesiąc12.Text = dniPracy2018(intMiesiąc - 1)
                Case 2019
                    txtMiałPrzepracowaćMiesiąc12.Text = dniPracy2019(intMiesiąc - 1)

            End Select

            ' Called once, after all twelve boxes are filled, so it sees the full restored set.
            Call WpisMiesięcy()
            ' This message appears only on the restore path; answering No closes the prompt with
            ' no message.
            MsgBox("Domyślne ilości dni pracy w miesiącach zostały przywrócone!")
            ' The button stays disabled after a restore. Nothing in this method turns it back on.
            btnPrzywróćDomyślne.Enabled = False
        End If

    End Sub

End Class
