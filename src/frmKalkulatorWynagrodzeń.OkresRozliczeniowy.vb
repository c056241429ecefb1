' Reacts to a new settlement month or year on this form by filling a twelve-month history on other
' forms. Once both labels hold a known Polish month name and a non-zero year, the one handler
' starts at the month before the chosen one and steps back a month at a time through twelve slots.
' For each slot it writes a "month year" label and a value from per-year tables into
' frmSkładnikiMiesięczne. Its position lives in the non-local intMiesiąc and strMiesiącSłownie,
' which ZamianaMiesiąca also uses, and in the local Rok, so the slots must run in order. It then
' copies the labels to frmSkładnikiZmienne, passes the period to frmWynagrodzenieZaBM and updates
' chbMiesiącZatrudnienia.
Partial Public Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

#Region "6. Sprawdzanie Poprawności Wpisanych Danych - lblOkresRozliczeniowyMiesiąc & lblOkresRozliczeniowyRok"
    ''' <summary>
    ''' Runs on a text change of either label, so setting month and year one after the other fires
    ''' it twice. The first call may leave early when the other label is still empty. Nothing on the
    ''' other forms changes until a call gets past both early exits.
    ''' </summary>
    Private Sub lblOkresRozliczeniowyX_TextChanged(sender As Object, e As EventArgs) Handles lblOkresRozliczeniowyMiesiąc.TextChanged, lblOkresRozliczeniowyRok.TextChanged

        ' Miesiąc starts at 0 and stays 0 unless the month label matches one of the twelve names
        ' below; that 0 is what the second early exit tests.
        Dim Miesiąc, Rok As Integer
        Dim Data As Date

        ' TryParse sets Rok to 0 when the text is empty or not an integer. The check below
        ' therefore stops on a missing year as well as on a literal 0.
        Integer.TryParse(lblOkresRozliczeniowyRok.Text, Rok)

        If Rok = 0 Then 'Pomija wymagania np. "Nie wszystkie składniki miesięczne zostały wypełnione." zanim zostaną wypełnione te dwa Label'e.
            Exit Sub
        End If

        ' There are nine tables of twelve values each, one for every year the Select Case blocks
        ' accept, 2011 through 2019 in declaration order. Index 0 holds January and index 11 holds
        ' December, read as intMiesiąc - 1. Changing a value here changes what every slot shows
        ' for that year and month.
        Dim intPracownikPsn As Integer() = New Integer() {20, 20, 23, 20, 21, 21, 21, 22, 22, 21, 20, 21}
        Dim intPracownikPt As Integer() = New Integer() {21, 21, 22, 20, 21, 20, 22, 22, 20, 23, 21, 19}
        Dim intPracownikSr As Integer() = New Integer() {22, 20, 21, 21, 20, 20, 23, 21, 21, 23, 19, 20}
        Dim intPracownikCz As Integer() = New Integer() {21, 20, 21, 21, 20, 20, 23, 20, 22, 23, 18, 21}
        Dim intPracownikPs As Integer() = New Integer() {20, 20, 22, 21, 20, 21, 23, 20, 22, 22, 20, 21}
        Dim intPracownikSo As Integer() = New Integer() {19, 21, 22, 21, 20, 22, 21, 22, 22, 21, 20, 21}
        Dim intPracownikNi As Integer() = New Integer() {21, 20, 23, 19, 21, 21, 21, 22, 21, 22, 20, 19}
        Dim intPracownikPsnPods As Integer() = New Integer() {21, 20, 22, 20, 20, 21, 22, 22, 20, 23, 21, 19}
        Dim intPracownikPtPods As Integer() = New Integer() {22, 20, 21, 21, 21, 19, 23, 21, 21, 23, 19, 20}

        ' The match is exact and case-sensitive on lower-case Polish names. A capitalised or
        ' misspelled name leaves Miesiąc at 0.
        Select Case lblOkresRozliczeniowyMiesiąc.Text
            Case "styczeń"
                Miesiąc = 1
            Case "luty"
                Miesiąc = 2
            Case "marzec"
                Miesiąc = 3
            Case "kwiecień"
                Miesiąc = 4
            Case "maj"
                Miesiąc = 5
            Case "czerwiec"
                Miesiąc = 6
            Case "lipiec"
                Miesiąc = 7
            Case "sierpień"
                Miesiąc = 8
            Case "wrzesień"
                Miesiąc = 9
            Case "październik"
                Miesiąc = 10
            Case "listopad"
                Miesiąc = 11
            Case "grudzień"
                Miesiąc = 12
        End Select

        ' Leaving here means an unknown month name changes nothing on the other forms, even when
        ' the year is valid.
        If Miesiąc = 0 Then
            Exit Sub
        End If

        'Pierwszy Skład
        Integer.TryParse(lblOkresRozliczeniowyRok.Text, Rok)
        ' The text "year/month/01" is turned into a Date by implicit conversion. Only its Month is
        ' used below; the year continues from Rok.
        Data = CStr(Rok) & "/" & CStr(Miesiąc) & "/01"
        ' The first slot is the month before the chosen one, so one is subtracted. The wrap keeps
        ' intMiesiąc within 1 to 12. For styczeń, Month 1 gives 0, which becomes 12, so the first
        ' slot is December of the previous year.
        intMiesiąc = Data.Month - 1
        If intMiesiąc <= 0 Then
            intMiesiąc += 12
        End If
        ' ZamianaMiesiąca takes no arguments, so it has to run after intMiesiąc is set. The label
        ' below is built from strMiesiącSłownie as that call leaves it.
        ZamianaMiesiąca()
        ' Rok is lowered only when the slot's name reads grudzień, so the year changes exactly
        ' when the walk crosses back over a new year. For styczeń 2015, slot 1 has intMiesiąc 12
        ' and Rok becomes 2014.
        If strMiesiącSłownie = "grudzień" Then
            Rok -= 1
        End If
        frmSkładnikiMiesięczne.lblMiesiąc1.Text = strMiesiącSłownie & " " & Rok
        ' This picks the table by the slot's own year, not the chosen year, so a history that
        ' crosses a new year reads from two tables. For styczeń 2015, slot 1 reads Cz(11), which
        ' is 21. A Rok outside 2011 to 2019 matches no case, and the text box keeps whatever it
        ' held.
        Select Case Rok
            Case 2011
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc1.Text = intPracownikPsn(intMiesiąc - 1)
            Case 2012
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc1.Text = intPracownikPt(intMiesiąc - 1)
            Case 2013
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc1.Text = intPracownikSr(intMiesiąc - 1)
            Case 2014
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc1.Text = intPracownikCz(intMiesiąc - 1)
            Case 2015
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc1.Text = intPracownikPs(intMiesiąc - 1)
            Case 2016
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc1.Text = intPracownikSo(intMiesiąc - 1)
            Case 2017
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc1.Text = intPracownikNi(intMiesiąc - 1)
            Case 2018
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc1.Text = intPracownikPsnPods(intMiesiąc - 1)
            Case 2019
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc1.Text = intPracownikPtPods(intMiesiąc - 1)
        End Select

        'Drugi Skład
        intMiesiąc -= 1
        ' Each later slot steps back one more month from the state the previous slot left behind:
        ' intMiesiąc, and Rok already lowered for any December passed. Running the blocks out of
        ' order would put the wrong year on the labels. For marzec 2015, slot 1 has intMiesiąc 2
        ' and slot 2 has 1.
        If intMiesiąc <= 0 Then
            intMiesiąc += 12
        End If
        ZamianaMiesiąca()
        If strMiesiącSłownie = "grudzień" Then
            Rok -= 1
        End If
        frmSkładnikiMiesięczne.lblMiesiąc2.Text = strMiesiącSłownie & " " & Rok
        ' Worked case for marzec 2015: slot 2 keeps Rok 2015 and reads Ps(0), which is 20, just as
        ' slot 1 read Ps(1), which is also 20.
        Select Case Rok
            Case 2011
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc2.Text = intPracownikPsn(intMiesiąc - 1)
            Case 2012
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc2.Text = intPracownikPt(intMiesiąc - 1)
            Case 2013
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc2.Text = intPracownikSr(intMiesiąc - 1)
            Case 2014
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc2.Text = intPracownikCz(intMiesiąc - 1)
            Case 2015
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc2.Text = intPracownikPs(intMiesiąc - 1)
            Case 2016
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc2.Text = intPracownikSo(intMiesiąc - 1)
            Case 2017
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc2.Text = intPracownikNi(intMiesiąc - 1)
            Case 2018
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc2.Text = intPracownikPsnPods(intMiesiąc - 1)
            Case 2019
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc2.Text = intPracownikPtPods(intMiesiąc - 1)
        End Select

        'Trzeci Skład
        intMiesiąc -= 1
        ' For marzec 2015 the wrap happens here: intMiesiąc goes from 1 to 0, and the wrap makes
        ' it 12.
        If intMiesiąc <= 0 Then
            intMiesiąc += 12
        End If
        ZamianaMiesiąca()
        ' For marzec 2015 this is where grudzień appears, so Rok becomes 2014. Every slot from
        ' here on reads the 2014 table.
        If strMiesiącSłownie = "grudzień" Then
            Rok -= 1
        End If
        frmSkładnikiMiesięczne.lblMiesiąc3.Text = strMiesiącSłownie & " " & Rok
        ' Continuing marzec 2015: slot 3 reads Cz(11), which is 21, from the 2014 table.
        Select Case Rok
            Case 2011
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc3.Text = intPracownikPsn(intMiesiąc - 1)
            Case 2012
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc3.Text = intPracownikPt(intMiesiąc - 1)
            Case 2013
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc3.Text = intPracownikSr(intMiesiąc - 1)
            Case 2014
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc3.Text = intPracownikCz(intMiesiąc - 1)
            Case 2015
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc3.Text = intPracownikPs(intMiesiąc - 1)
            Case 2016
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc3.Text = intPracownikSo(intMiesiąc - 1)
            Case 2017
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc3.Text = intPracownikNi(intMiesiąc - 1)
            Case 2018
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc3.Text = intPracownikPsnPods(intMiesiąc - 1)
            Case 2019
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc3.Text = intPracownikPtPods(intMiesiąc - 1)
        End Select

        'Czwarty Skład
        intMiesiąc -= 1
        ' Continuing marzec 2015: slot 4 has intMiesiąc 11 and Rok 2014, so the lookup below gives
        ' Cz(10), which is 18.
        If intMiesiąc <= 0 Then
            intMiesiąc += 12
        End If
        ZamianaMiesiąca()
        If strMiesiącSłownie = "grudzień" Then
            Rok -= 1
        End If
        frmSkładnikiMiesięczne.lblMiesiąc4.Text = strMiesiącSłownie & " " & Rok
        Select Case Rok
            Case 2011
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc4.Text = intPracownikPsn(intMiesiąc - 1)
            Case 2012
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc4.Text = intPracownikPt(intMiesiąc - 1)
            Case 2013
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc4.Text = intPracownikSr(intMiesiąc - 1)
            Case 2014
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc4.Text = intPracownikCz(intMiesiąc - 1)
            Case 2015
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc4.Text = intPracownikPs(intMiesiąc - 1)
            Case 2016
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc4.Text = intPracownikSo(intMiesiąc - 1)
            Case 2017
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc4.Text = intPracownikNi(intMiesiąc - 1)
            Case 2018
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc4.Text = intPracownikPsnPods(intMiesiąc - 1)
            Case 2019
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc4.Text = intPracownikPtPods(intMiesiąc - 1)
        End Select

        'Piąty Skład
        intMiesiąc -= 1
        ' No wrap is needed between slots 2 and 12 unless the walk passes from 1 to 0. At most one
        ' slot in a run of twelve does that, so Rok is lowered at most once after slot 1.
        If intMiesiąc <= 0 Then
            intMiesiąc += 12
        End If
        ZamianaMiesiąca()
        If strMiesiącSłownie = "grudzień" Then
            Rok -= 1
        End If
        frmSkładnikiMiesięczne.lblMiesiąc5.Text = strMiesiącSłownie & " " & Rok
        Select Case Rok
            Case 2011
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc5.Text = intPracownikPsn(intMiesiąc - 1)
            Case 2012
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc5.Text = intPracownikPt(intMiesiąc - 1)
            Case 2013
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc5.Text = intPracownikSr(intMiesiąc - 1)
            Case 2014
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc5.Text = intPracownikCz(intMiesiąc - 1)
            Case 2015
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc5.Text = intPracownikPs(intMiesiąc - 1)
            Case 2016
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc5.Text = intPracownikSo(intMiesiąc - 1)
            Case 2017
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc5.Text = intPracownikNi(intMiesiąc - 1)
            Case 2018
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc5.Text = intPracownikPsnPods(intMiesiąc - 1)
            Case 2019
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc5.Text = intPracownikPtPods(intMiesiąc - 1)
        End Select

        'Szósty Skład
        intMiesiąc -= 1
        ' Continuing marzec 2015: slot 6 reaches intMiesiąc 9 and reads Cz(8), which is 22.
        If intMiesiąc <= 0 Then
            intMiesiąc += 12
        End If
        ZamianaMiesiąca()
        If strMiesiącSłownie = "grudzień" Then
            Rok -= 1
        End If
        frmSkładnikiMiesięczne.lblMiesiąc6.Text = strMiesiącSłownie & " " & Rok
        Select Case Rok
            Case 2011
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc6.Text = intPracownikPsn(intMiesiąc - 1)
            Case 2012
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc6.Text = intPracownikPt(intMiesiąc - 1)
            Case 2013
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc6.Text = intPracownikSr(intMiesiąc - 1)
            Case 2014
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc6.Text = intPracownikCz(intMiesiąc - 1)
            Case 2015
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc6.Text = intPracownikPs(intMiesiąc - 1)
            Case 2016
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc6.Text = intPracownikSo(intMiesiąc - 1)
            Case 2017
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc6.Text = intPracownikNi(intMiesiąc - 1)
            Case 2018
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc6.Text = intPracownikPsnPods(intMiesiąc - 1)
            Case 2019
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc6.Text = intPracownikPtPods(intMiesiąc - 1)
        End Select

        'Siódmy Skład
        intMiesiąc -= 1
        If intMiesiąc <= 0 Then
            intMiesiąc += 12
        End If
        ZamianaMiesiąca()
        If strMiesiącSłownie = "grudzień" Then
            Rok -= 1
        End If
        frmSkładnikiMiesięczne.lblMiesiąc7.Text = strMiesiącSłownie & " " & Rok
        Select Case Rok
            Case 2011
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc7.Text = intPracownikPsn(intMiesiąc - 1)
            Case 2012
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc7.Text = intPracownikPt(intMiesiąc - 1)
            Case 2013
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc7.Text = intPracownikSr(intMiesiąc - 1)
            Case 2014
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc7.Text = intPracownikCz(intMiesiąc - 1)
            Case 2015
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc7.Text = intPracownikPs(intMiesiąc - 1)
            Case 2016
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc7.Text = intPracownikSo(intMiesiąc - 1)
            Case 2017
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc7.Text = intPracownikNi(intMiesiąc - 1)
            Case 2018
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc7.Text = intPracownikPsnPods(intMiesiąc - 1)
            Case 2019
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc7.Text = intPracownikPtPods(intMiesiąc - 1)
        End Select

        'Ósmy Skład
        intMiesiąc -= 1
        ' Continuing marzec 2015: slot 8 reaches intMiesiąc 7 and reads Cz(6), which is 23.
        If intMiesiąc <= 0 Then
            intMiesiąc += 12
        End If
        ZamianaMiesiąca()
        If strMiesiącSłownie = "grudzień" Then
            Rok -= 1
        End If
        frmSkładnikiMiesięczne.lblMiesiąc8.Text = strMiesiącSłownie & " " & Rok
        Select Case Rok
            Case 2011
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc8.Text = intPracownikPsn(intMiesiąc - 1)
            Case 2012
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc8.Text = intPracownikPt(intMiesiąc - 1)
            Case 2013
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc8.Text = intPracownikSr(intMiesiąc - 1)
            Case 2014
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc8.Text = intPracownikCz(intMiesiąc - 1)
            Case 2015
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc8.Text = intPracownikPs(intMiesiąc - 1)
            Case 2016
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc8.Text = intPracownikSo(intMiesiąc - 1)
            Case 2017
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc8.Text = intPracownikNi(intMiesiąc - 1)
            Case 2018
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc8.Text = intPracownikPsnPods(intMiesiąc - 1)
            Case 2019
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc8.Text = intPracownikPtPods(intMiesiąc - 1)
        End Select

        'Dziewiąty Skład
        intMiesiąc -= 1
        If intMiesiąc <= 0 Then
            intMiesiąc += 12
        End If
        ZamianaMiesiąca()
        If strMiesiącSłownie = "grudzień" Then
            Rok -= 1
        End If
        frmSkładnikiMiesięczne.lblMiesiąc9.Text = strMiesiącSłownie & " " & Rok
        Select Case Rok
            Case 2011
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc9.Text = intPracownikPsn(intMiesiąc - 1)
            Case 2012
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc9.Text = intPracownikPt(intMiesiąc - 1)
            Case 2013
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc9.Text = intPracownikSr(intMiesiąc - 1)
            Case 2014
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc9.Text = intPracownikCz(intMiesiąc - 1)
            Case 2015
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc9.Text = intPracownikPs(intMiesiąc - 1)
            Case 2016
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc9.Text = intPracownikSo(intMiesiąc - 1)
            Case 2017
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc9.Text = intPracownikNi(intMiesiąc - 1)
            Case 2018
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc9.Text = intPracownikPsnPods(intMiesiąc - 1)
            Case 2019
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc9.Text = intPracownikPtPods(intMiesiąc - 1)
        End Select

        'Dziesiąty Skład
        intMiesiąc -= 1
        ' Continuing marzec 2015: slot 10 reaches intMiesiąc 5 and reads Cz(4), which is 20.
        If intMiesiąc <= 0 Then
            intMiesiąc += 12
        End If
        ZamianaMiesiąca()
        If strMiesiącSłownie = "grudzień" Then
            Rok -= 1
        End If
        frmSkładnikiMiesięczne.lblMiesiąc10.Text = strMiesiącSłownie & " " & Rok
        Select Case Rok
            Case 2011
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc10.Text = intPracownikPsn(intMiesiąc - 1)
            Case 2012
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc10.Text = intPracownikPt(intMiesiąc - 1)
            Case 2013
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc10.Text = intPracownikSr(intMiesiąc - 1)
            Case 2014
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc10.Text = intPracownikCz(intMiesiąc - 1)
            Case 2015
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc10.Text = intPracownikPs(intMiesiąc - 1)
            Case 2016
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc10.Text = intPracownikSo(intMiesiąc - 1)
            Case 2017
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc10.Text = intPracownikNi(intMiesiąc - 1)
            Case 2018
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc10.Text = intPracownikPsnPods(intMiesiąc - 1)
            Case 2019
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc10.Text = intPracownikPtPods(intMiesiąc - 1)
        End Select

        'Jedenasty Skład
        intMiesiąc -= 1
        If intMiesiąc <= 0 Then
            intMiesiąc += 12
        End If
        ZamianaMiesiąca()
        If strMiesiącSłownie = "grudzień" Then
            Rok -= 1
        End If
        frmSkładnikiMiesięczne.lblMiesiąc11.Text = strMiesiącSłownie & " " & Rok
        Select Case Rok
            Case 2011
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc11.Text = intPracownikPsn(intMiesiąc - 1)
            Case 2012
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc11.Text = intPracownikPt(intMiesiąc - 1)
            Case 2013
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc11.Text = intPracownikSr(intMiesiąc - 1)
            Case 2014
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc11.Text = intPracownikCz(intMiesiąc - 1)
            Case 2015
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc11.Text = intPracownikPs(intMiesiąc - 1)
            Case 2016
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc11.Text = intPracownikSo(intMiesiąc - 1)
            Case 2017
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc11.Text = intPracownikNi(intMiesiąc - 1)
            Case 2018
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc11.Text = intPracownikPsnPods(intMiesiąc - 1)
            Case 2019
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc11.Text = intPracownikPtPods(intMiesiąc - 1)
        End Select

        'Dwunasty Skład
        intMiesiąc -= 1
        ' The twelfth step lands back on the chosen month one year earlier. For marzec 2015 that
        ' is intMiesiąc 3 with Rok 2014, reading Cz(2), which is 21.
        If intMiesiąc <= 0 Then
            intMiesiąc += 12
        End If
        ZamianaMiesiąca()
        If strMiesiącSłownie = "grudzień" Then
            Rok -= 1
        End If
        frmSkładnikiMiesięczne.lblMiesiąc12.Text = strMiesiącSłownie & " " & Rok
        Select Case Rok
            Case 2011
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc12.Text = intPracownikPsn(intMiesiąc - 1)
            Case 2012
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc12.Text = intPracownikPt(intMiesiąc - 1)
            Case 2013
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc12.Text = intPracownikSr(intMiesiąc - 1)
            Case 2014
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc12.Text = intPracownikCz(intMiesiąc - 1)
            Case 2015
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc12.Text = intPracownikPs(intMiesiąc - 1)
            Case 2016
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc12.Text = intPracownikSo(intMiesiąc - 1)
            Case 2017
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc12.Text = intPracownikNi(intMiesiąc - 1)
            Case 2018
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc12.Text = intPracownikPsnPods(intMiesiąc - 1)
            Case 2019
                frmSkładnikiMiesięczne.txtMiałPrzepracowaćMiesiąc12.Text = intPracownikPtPods(intMiesiąc - 1)
        End Select

        'Skaldniki Zmienne
        frmSkładnikiZmienne.lblMiesiąc1.Text = frmSkładnikiMiesięczne.lblMiesiąc1.Text
        ' Copies the labels just written above rather than building new text, so this must stay
        ' after all twelve slots. When an early exit is taken, frmSkładnikiZmienne keeps its old
        ' labels.
        frmSkładnikiZmienne.lblMiesiąc2.Text = frmSkładnikiMiesięczne.lblMiesiąc2.Text
        frmSkładnikiZmienne.lblMiesiąc3.Text = frmSkładnikiMiesięczne.lblMiesiąc3.Text
        frmSkładnikiZmienne.lblMiesiąc4.Text = frmSkładnikiMiesięczne.lblMiesiąc4.Text
        frmSkładnikiZmienne.lblMiesiąc5.Text = frmSkładnikiMiesięczne.lblMiesiąc5.Text
        frmSkładnikiZmienne.lblMiesiąc6.Text = frmSkładnikiMiesięczne.lblMiesiąc6.Text
        frmSkładnikiZmienne.lblMiesiąc7.Text = frmSkładnikiMiesięczne.lblMiesiąc7.Text
        frmSkładnikiZmienne.lblMiesiąc8.Text = frmSkładnikiMiesięczne.lblMiesiąc8.Text
        frmSkładnikiZmienne.lblMiesiąc9.Text = frmSkładnikiMiesięczne.lblMiesiąc9.Text
        frmSkładnikiZmienne.lblMiesiąc10.Text = frmSkładnikiMiesięczne.lblMiesiąc10.Text
        frmSkładnikiZmienne.lblMiesiąc11.Text = frmSkładnikiMiesięczne.lblMiesiąc11.Text
        frmSkładnikiZmienne.lblMiesiąc12.Text = frmSkładnikiMiesięczne.lblMiesiąc12.Text

        'Wynagrodzenie za BM
        frmWynagrodzenieZaBM.lblOkresRozliczeniowyMiesiąc.Text = lblOkresRozliczeniowyMiesiąc.Text
        ' Passes the raw label texts, so this form and frmWynagrodzenieZaBM show the same month
        ' name and year as typed here.
        frmWynagrodzenieZaBM.lblOkresRozliczeniowyRok.Text = lblOkresRozliczeniowyRok.Text
        ' Once that window has loaded, its caption, days and hours follow the new month too.
        If intPomocniczaOkno = 1 Then
            ' The caption uses the chosen month and year from the labels, not the walked-back Rok.
            frmWynagrodzenieZaBM.lblTekstWynagrodzenie.Text = "Wynagrodzenie za " & lblOkresRozliczeniowyMiesiąc.Text & " " & lblOkresRozliczeniowyRok.Text & " r.:"
            ' WprowadźDni is called only after both period labels on that form have been set
            ' above, so it sees the new month and year.
            frmWynagrodzenieZaBM.WprowadźDni()
        End If

        ' Both labels already passed the year and month checks to reach this point. An empty text
        ' on either one leaves the handler before this test.
        If lblOkresRozliczeniowyMiesiąc.Text = "" Or lblOkresRozliczeniowyRok.Text = "" Then
            chbMiesiącZatrudnienia.Enabled = False
        Else
            chbMiesiącZatrudnienia.Enabled = True
        End If

        ' By now Rok has been lowered once for every slot that read grudzień. So it is the year of
        ' the twelfth slot, not the chosen year. For marzec 2015 the text ends in 2014.
        chbMiesiącZatrudnienia.Text = "Pracownik zatrudniony przed 1 stycznia " & Rok

    End Sub
#End Region

End Class
