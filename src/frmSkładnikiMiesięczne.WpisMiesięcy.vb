' Fills this form's grid of up to twelve month rows for the settlement period chosen on
' frmKalkulatorWynagrodzeń, working back one month at a time from the month before that period.
' The month name and year come as text from two labels on that form. The number of rows comes from
' its Różnica value, which this code may first force to 12 or 0 depending on a checkbox and a
' label there. Each filled row gets a "month year" caption and an expected day count from per-year
' tables for 2011 to 2019, and its checkbox and worked-days field are enabled; rows beyond the
' count are disabled and their entry fields cleared. The month counter and the year are shared
' fields that the rows step through in order, so each row depends on the one filled before it.
Partial Public Class frmSkładnikiMiesięczne
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the day tables, reads the period, then visits rows 1 to 12 in order. The function has
    ''' no return type clause, so it returns Object, and its only return is Nothing; callers use it
    ''' only for its effect on the controls and on the shared month and year fields. Those fields
    ''' are left holding the month and year of the last filled row.
    ''' </summary>
    Public Function WpisMiesięcy()

        'deklarujmy tablice kalkulująca, ile pracownik powinien był ile przerobić dni w poszczególnych miesiacach 
        Dim arr2012(0 To 11) As Integer

        ' Each table is indexed by month number minus one, so index 0 is January and index 11 is
        ' December. The lookups below read arrYYYY(intMiesiąc - 1) with intMiesiąc kept in 1 to
        ' 12, so an index never leaves 0 to 11.
        Dim arr2011(0 To 11) As Integer

        Dim arr2013(0 To 11) As Integer

        Dim arr2014(0 To 11) As Integer

        Dim arr2015(0 To 11) As Integer

        Dim arr2016(0 To 11) As Integer

        Dim arr2017(0 To 11) As Integer

        Dim arr2018(0 To 11) As Integer

        Dim arr2019(0 To 11) As Integer


        arr2011(0) = 20 'styczeń - ile pracownik miał przepracować dni w danym miesiącu w 2011 roku, aby łącznie dla wybranej ilości miesięcy  wynikała określona liczba dni pracy w danym roku
        arr2011(1) = 20 'luty
        arr2011(2) = 23 'marzec
        arr2011(3) = 20 'kwiecień
        arr2011(4) = 21 'maj
        arr2011(5) = 21 'czerwiec
        arr2011(6) = 21 'lipiec
        arr2011(7) = 22 'sierpień
        arr2011(8) = 22 'wrzesień
        arr2011(9) = 21 'październik
        arr2011(10) = 20 'listopad
        arr2011(11) = 21 'grudzień

        ' The tables are local and rebuilt on every call, so changing a value here takes effect
        ' the next time the grid is filled.
        arr2012(0) = 21
        arr2012(1) = 21
        arr2012(2) = 22
        arr2012(3) = 20
        arr2012(4) = 21
        arr2012(5) = 20
        arr2012(6) = 22
        arr2012(7) = 22
        arr2012(8) = 20
        arr2012(9) = 23
        arr2012(10) = 21
        arr2012(11) = 19

        arr2013(0) = 22
        arr2013(1) = 20
        arr2013(2) = 21
        arr2013(3) = 21
        arr2013(4) = 20
        arr2013(5) = 20
        arr2013(6) = 23
        arr2013(7) = 21
        arr2013(8) = 21
        arr2013(9) = 23
        arr2013(10) = 19
        arr2013(11) = 20

        arr2014(0) = 21
        arr2014(1) = 20
        arr2014(2) = 21
        arr2014(3) = 21
        arr2014(4) = 20
        arr2014(5) = 20
        arr2014(6) = 23
        arr2014(7) = 20
        arr2014(8) = 22
        arr2014(9) = 23
        arr2014(10) = 18
        arr2014(11) = 21

        arr2015(0) = 20
        arr2015(1) = 20
        arr2015(2) = 22
        arr2015(3) = 21
        arr2015(4) = 20
        arr2015(5) = 21
        arr2015(6) = 23
        arr2015(7) = 20
        arr2015(8) = 22
        arr2015(9) = 22
        arr2015(10) = 20
        arr2015(11) = 21

        arr2016(0) = 19
        arr2016(1) = 21
        arr2016(2) = 22
        arr2016(3) = 21
        arr2016(4) = 20
        arr2016(5) = 22
        arr2016(6) = 21
        arr2016(7) = 22
        arr2016(8) = 22
        arr2016(9) = 21
        arr2016(10) = 20
        arr2016(11) = 21

        arr2017(0) = 21
        arr2017(1) = 20
        arr2017(2) = 23
        arr2017(3) = 19
        arr2017(4) = 21
        arr2017(5) = 21
        arr2017(6) = 21
        arr2017(7) = 22
        arr2017(8) = 21
        arr2017(9) = 22
        arr2017(10) = 20
        arr2017(11) = 19

        arr2018(0) = 21
        arr2018(1) = 20
        arr2018(2) = 22
        arr2018(3) = 20
        arr2018(4) = 20
        arr2018(5) = 21
        arr2018(6) = 22
        arr2018(7) = 22
        arr2018(8) = 20
        arr2018(9) = 23
        arr2018(10) = 21
        arr2018(11) = 19

        ' 2019 is the last year that has a table. A row whose year is later, or earlier than 2011,
        ' matches no Case in the lookups below.
        arr2019(0) = 22
        arr2019(1) = 20
        arr2019(2) = 21
        arr2019(3) = 21
        arr2019(4) = 21
        arr2019(5) = 19
        arr2019(6) = 23
        arr2019(7) = 21
        arr2019(8) = 21
        arr2019(9) = 23
        arr2019(10) = 19
        arr2019(11) = 20

        'zamieniamy miesiąc słownie na miesiąc liczbowo
        'zapisujemy w Pamięciowej zmiennej jej wartość (domyślne nadawanie wartości danego miesiąca)
        Select Case frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyMiesiąc.Text
            ' Text that matches none of the twelve names sets nothing, so
            ' intMiesiącRozliczeniowyCyfrowo keeps whatever value it held before this call, and
            ' the rows are then built from that stale month.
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

        'podgląd roku rozliczeniowego - rok cyfrowo
        intRokRozliczeniowyCyfrowo = CInt(frmKalkulatorWynagrodzeń.lblOkresRozliczeniowyRok.Text)

        ' The year was parsed with CInt just above, so label text that is not a number raises an
        ' exception before this line. Year and month are joined into text such as "2015/3/01" and
        ' converted implicitly on assignment. Only the Month of the result is read afterwards.
        datOkresRozliczeniowy = intRokRozliczeniowyCyfrowo & "/" & intMiesiącRozliczeniowyCyfrowo & "/01"


        'czyścimy nazwy wszystkich miesięcy
        lblMiesiąc12.Text = ""
        ' All twelve captions are blanked before any row is filled. Rows the count leaves unfilled
        ' therefore show no month, and a later call with a smaller count does not keep captions
        ' from an earlier, larger one.
        lblMiesiąc11.Text = ""
        lblMiesiąc10.Text = ""
        lblMiesiąc9.Text = ""
        lblMiesiąc8.Text = ""
        lblMiesiąc7.Text = ""
        lblMiesiąc6.Text = ""
        lblMiesiąc5.Text = ""
        lblMiesiąc4.Text = ""
        lblMiesiąc3.Text = ""
        lblMiesiąc2.Text = ""
        lblMiesiąc1.Text = ""

        'opcja wyliczeń dla pracownika świeżo zatrudnionego - wynagrodzenie za okres
        If frmKalkulatorWynagrodzeń.chbMiesiącZatrudnienia.Checked = True Then
            ' Ticking chbMiesiącZatrudnienia forces all twelve rows and overrides any count
            ' already held in Różnica. When neither this box is ticked nor the label below is
            ' visible, Różnica keeps the value it had on entry.
            frmKalkulatorWynagrodzeń.Różnica = 12
        End If

        'opcja wyliczeń dla pracownika świeżo zatrudnionego
        If frmKalkulatorWynagrodzeń.lblPracownikNowoZatrudnionyText.Visible = True Then
            ' This check runs after the one for chbMiesiącZatrudnienia, so a visible label wins
            ' and the count ends as 0 even when the box is also ticked. With a count of 0 every
            ' row below takes its Else branch. The month names stay blank from the clearing
            ' above, the checkboxes and worked-day fields are disabled, and the worked-day and
            ' amount fields are cleared.
            frmKalkulatorWynagrodzeń.Różnica = 0
        End If

        'dla 0 okresy rozliczeniowe == daty od zatrudnienia
        If frmKalkulatorWynagrodzeń.Różnica >= 0 Then

            'wyliczamy daty początkowe
            If frmKalkulatorWynagrodzeń.Różnica >= 1 Then
                ' A negative count skips this whole block, so no row's enabled state or field text
                ' changes and only the blank captions remain. Row 1 is the month before the period
                ' month. For example, a March period gives 3 - 1 = 2, February. A January period
                ' gives 0, which the wrap below turns into 12.
                intMiesiąc = datOkresRozliczeniowy.Month - 1

                ' Each step lowers intMiesiąc by exactly one from a value in 1 to 12, and row 1
                ' starts from 0 to 11. The value here is therefore never below 0, so adding 12
                ' once is enough to bring it back into 1 to 12.
                If intMiesiąc <= 0 Then
                    intMiesiąc = intMiesiąc + 12
                End If
                ' The December test and the caption below both read strMiesiącSłownie right after
                ' this call. The call must leave that name matching the current intMiesiąc, or the
                ' year step and the caption will disagree with the table lookup.
                ZamianaMiesiąca()

                'jeżeli przechodzimy na poprzedni rok - grudzień
                If strMiesiącSłownie = "grudzień" Then
                    ' Reaching December means this step crossed back from January, so the year
                    ' drops by one. The lowered year stays in intRokRozliczeniowyCyfrowo for every
                    ' later row. Example: period January 2016 gives row 1 "grudzień 2015" and
                    ' reads arr2015(11).
                    intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
                Else

                End If
                ' The caption is the month name, a space, then the year, for example "luty 2015".
                lblMiesiąc1.Text = strMiesiącSłownie + " " + CStr(intRokRozliczeniowyCyfrowo)
                'zaczytujemy ile miał pracownik przepracować w czasie danego roku rozliczeniowego
                Select Case intRokRozliczeniowyCyfrowo
                    ' The row's year picks the table and intMiesiąc - 1 picks the slot; the
                    ' Integer is turned into text on assignment. A year outside 2011 to 2019
                    ' matches no Case, so txtMiałPrzepracowaćMiesiąc1 keeps its previous text.
                    ' Example: period January 2011 gives row 1 December 2010, which has no table.
                    Case 2011
                        txtMiałPrzepracowaćMiesiąc1.Text = arr2011(intMiesiąc - 1)
                    Case 2012
                        txtMiałPrzepracowaćMiesiąc1.Text = arr2012(intMiesiąc - 1)
                    Case 2013
                        txtMiałPrzepracowaćMiesiąc1.Text = arr2013(intMiesiąc - 1)
                    Case 2014
                        txtMiałPrzepracowaćMiesiąc1.Text = arr2014(intMiesiąc - 1)
                    Case 2015
                        txtMiałPrzepracowaćMiesiąc1.Text = arr2015(intMiesiąc - 1)
                    Case 2016
                        txtMiałPrzepracowaćMiesiąc1.Text = arr2016(intMiesiąc - 1)
                    Case 2017
                        txtMiałPrzepracowaćMiesiąc1.Text = arr2017(intMiesiąc - 1)
                    Case 2018
                        txtMiałPrzepracowaćMiesiąc1.Text = arr2018(intMiesiąc - 1)
                    Case 2019
                        txtMiałPrzepracowaćMiesiąc1.Text = arr2019(intMiesiąc - 1)
                End Select

                ' Only the enabled state is set here. Any worked-days, salary or benefit text
                ' already in the row is kept, so refilling the grid does not erase entries in rows
                ' that stay inside the count.
                chbMiesiąc1.Enabled = True
                txtPrzepracowałMiesiąc1.Enabled = True
            Else
                ' Row 1 is unfilled only when the count is exactly 0. Its checkbox and worked-days
                ' field are disabled and the three entry fields cleared.
                ' txtMiałPrzepracowaćMiesiąc1 is not touched and keeps whatever text it had.
                chbMiesiąc1.Enabled = False
                txtPrzepracowałMiesiąc1.Enabled = False

                'czyścimy pole
                txtPrzepracowałMiesiąc1.Text = ""
                txtStałeWynagrodzenieMiesiąc1.Text = ""
                txtStałeZasiłekMiesiąc1.Text = ""

            End If

            ' Rows 2 to 12 repeat the row 1 pattern with a threshold one higher each time. Row k
            ' fills only when Różnica is at least k, so the filled rows are always a leading
            ' block. Each row starts from the intMiesiąc left by the row above, and the rising
            ' threshold ensures that row has already run.
            If frmKalkulatorWynagrodzeń.Różnica >= 2 Then
                ' This steps back one more month from row 1. For example, row 1 February gives
                ' January here, and row 1 January gives 0, which the wrap turns into 12.
                intMiesiąc = (intMiesiąc - 1)
                If intMiesiąc <= 0 Then
                    intMiesiąc = intMiesiąc + 12
                End If
                ZamianaMiesiąca()

                'jeżeli przechodzimy na poprzedni rok - grudzień
                If strMiesiącSłownie = "grudzień" Then
                    ' Example: period February 2015 gives row 1 January 2015 and row 2 December
                    ' 2014, so the year drops on this row.
                    intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
                Else

                End If
                lblMiesiąc2.Text = strMiesiącSłownie + " " + CStr(intRokRozliczeniowyCyfrowo)

                'zaczytujemy ile miał pracownik przepracować w czasie danego roku rozliczeniowego
                Select Case intRokRozliczeniowyCyfrowo
                    Case 2011
                        txtMiałPrzepracowaćMiesiąc2.Text = arr2011(intMiesiąc - 1)
                    Case 2012
                        txtMiałPrzepracowaćMiesiąc2.Text = arr2012(intMiesiąc - 1)
                    Case 2013
                        txtMiałPrzepracowaćMiesiąc2.Text = arr2013(intMiesiąc - 1)
                    Case 2014
                        txtMiałPrzepracowaćMiesiąc2.Text = arr2014(intMiesiąc - 1)
                    Case 2015
                        txtMiałPrzepracowaćMiesiąc2.Text = arr2015(intMiesiąc - 1)
                    Case 2016
                        txtMiałPrzepracowaćMiesiąc2.Text = arr2016(intMiesiąc - 1)
                    Case 2017
                        txtMiałPrzepracowaćMiesiąc2.Text = arr2017(intMiesiąc - 1)
                    Case 2018
                        txtMiałPrzepracowaćMiesiąc2.Text = arr2018(intMiesiąc - 1)
                    Case 2019
                        txtMiałPrzepracowaćMiesiąc2.Text = arr2019(intMiesiąc - 1)
                End Select

                chbMiesiąc2.Enabled = True
                txtPrzepracowałMiesiąc2.Enabled = True
            Else
                ' Reached for a count of 0 or 1. Clearing here keeps the cleared rows consistent
                ' with row 1 when the count shrinks between calls.
                chbMiesiąc2.Enabled = False
                txtPrzepracowałMiesiąc2.Enabled = False

                'czyścimy pole
                txtPrzepracowałMiesiąc2.Text = ""
                txtStałeWynagrodzenieMiesiąc2.Text = ""
                txtStałeZasiłekMiesiąc2.Text = ""
            End If

            ' Row 3 fills from a count of 3 upward, continuing from the month left by row 2.
            If frmKalkulatorWynagrodzeń.Różnica >= 3 Then
                intMiesiąc = (intMiesiąc - 1)
                If intMiesiąc <= 0 Then
                    intMiesiąc = intMiesiąc + 12
                End If
                ZamianaMiesiąca()

                'jeżeli przechodzimy na poprzedni rok - grudzień
                If strMiesiącSłownie = "grudzień" Then
                    ' Example: period March 2015 with a count of 3 gives row 1 February 2015, row
                    ' 2 January 2015 and row 3 December 2014. The year drops only here, on row 3.
                    intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
                Else

                End If
                lblMiesiąc3.Text = strMiesiącSłownie + " " + CStr(intRokRozliczeniowyCyfrowo)

                'zaczytujemy ile miał pracownik przepracować w czasie danego roku rozliczeniowego
                Select Case intRokRozliczeniowyCyfrowo
                    Case 2011
                        txtMiałPrzepracowaćMiesiąc3.Text = arr2011(intMiesiąc - 1)
                    Case 2012
                        txtMiałPrzepracowaćMiesiąc3.Text = arr2012(intMiesiąc - 1)
                    Case 2013
                        txtMiałPrzepracowaćMiesiąc3.Text = arr2013(intMiesiąc - 1)
                    Case 2014
                        txtMiałPrzepracowaćMiesiąc3.Text = arr2014(intMiesiąc - 1)
                    Case 2015
                        txtMiałPrzepracowaćMiesiąc3.Text = arr2015(intMiesiąc - 1)
                    Case 2016
                        txtMiałPrzepracowaćMiesiąc3.Text = arr2016(intMiesiąc - 1)
                    Case 2017
                        txtMiałPrzepracowaćMiesiąc3.Text = arr2017(intMiesiąc - 1)
                    Case 2018
                        txtMiałPrzepracowaćMiesiąc3.Text = arr2018(intMiesiąc - 1)
                    Case 2019
                        txtMiałPrzepracowaćMiesiąc3.Text = arr2019(intMiesiąc - 1)
                End Select

                chbMiesiąc3.Enabled = True
                txtPrzepracowałMiesiąc3.Enabled = True
            Else
                ' With a count of 2 this branch and every later Else run, so rows 3 to 12 are
                ' disabled and cleared while rows 1 and 2 keep their entries.
                chbMiesiąc3.Enabled = False
                txtPrzepracowałMiesiąc3.Enabled = False

                'czyścimy pole
                txtPrzepracowałMiesiąc3.Text = ""
                txtStałeWynagrodzenieMiesiąc3.Text = ""
                txtStałeZasiłekMiesiąc3.Text = ""
            End If

            ' With a twelve-month count the rows cover the twelve months before the period month.
            ' Example: period March 2015 runs from February 2015 in row 1 down to March 2014 in
            ' row 12.
            If frmKalkulatorWynagrodzeń.Różnica >= 4 Then
                intMiesiąc = (intMiesiąc - 1)
                If intMiesiąc <= 0 Then
                    intMiesiąc = intMiesiąc + 12
                End If
                ZamianaMiesiąca()

                'jeżeli przechodzimy na poprzedni rok - grudzień
                If strMiesiącSłownie = "grudzień" Then
                    ' Within twelve consecutive months December appears at most once, so across a
                    ' full run the year drops at most one time.
                    intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
                Else

                End If
                lblMiesiąc4.Text = strMiesiącSłownie + " " + CStr(intRokRozliczeniowyCyfrowo)

                'zaczytujemy ile miał pracownik przepracować w czasie danego roku rozliczeniowego
                Select Case intRokRozliczeniowyCyfrowo
                    Case 2011
                        txtMiałPrzepracowaćMiesiąc4.Text = arr2011(intMiesiąc - 1)
                    Case 2012
                        txtMiałPrzepracowaćMiesiąc4.Text = arr2012(intMiesiąc - 1)
                    Case 2013
                        txtMiałPrzepracowaćMiesiąc4.Text = arr2013(intMiesiąc - 1)
                    Case 2014
                        txtMiałPrzepracowaćMiesiąc4.Text = arr2014(intMiesiąc - 1)
                    Case 2015
                        txtMiałPrzepracowaćMiesiąc4.Text = arr2015(intMiesiąc - 1)
                    Case 2016
                        txtMiałPrzepracowaćMiesiąc4.Text = arr2016(intMiesiąc - 1)
                    Case 2017
                        txtMiałPrzepracowaćMiesiąc4.Text = arr2017(intMiesiąc - 1)
                    Case 2018
                        txtMiałPrzepracowaćMiesiąc4.Text = arr2018(intMiesiąc - 1)
                    Case 2019
                        txtMiałPrzepracowaćMiesiąc4.Text = arr2019(intMiesiąc - 1)
                End Select

                chbMiesiąc4.Enabled = True
                txtPrzepracowałMiesiąc4.Enabled = True
            Else
                ' Row 4 and the rows after it are disabled together whenever the count is below 4,
                ' because every higher threshold also fails.
                chbMiesiąc4.Enabled = False
                txtPrzepracowałMiesiąc4.Enabled = False

                'czyścimy pole
                txtPrzepracowałMiesiąc4.Text = ""
                txtStałeWynagrodzenieMiesiąc4.Text = ""
                txtStałeZasiłekMiesiąc4.Text = ""
            End If

            ' Row 5 fills from a count of 5 upward. Its month is the period month minus 5, wrapped
            ' into 1 to 12. For example, a May period gives 0, then 12, December of the year
            ' before.
            If frmKalkulatorWynagrodzeń.Różnica >= 5 Then
                intMiesiąc = (intMiesiąc - 1)
                If intMiesiąc <= 0 Then
                    intMiesiąc = intMiesiąc + 12
                End If
                ZamianaMiesiąca()

                'jeżeli przechodzimy na poprzedni rok - grudzień
                If strMiesiącSłownie = "grudzień" Then
                    ' In the May example this is the row where the year drops, and rows 6 to 12
                    ' then use the earlier year's table.
                    intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
                Else

                End If
                lblMiesiąc5.Text = strMiesiącSłownie + " " + CStr(intRokRozliczeniowyCyfrowo)

                'zaczytujemy ile miał pracownik przepracować w czasie danego roku rozliczeniowego
                Select Case intRokRozliczeniowyCyfrowo
                    Case 2011
                        txtMiałPrzepracowaćMiesiąc5.Text = arr2011(intMiesiąc - 1)
                    Case 2012
                        txtMiałPrzepracowaćMiesiąc5.Text = arr2012(intMiesiąc - 1)
                    Case 2013
                        txtMiałPrzepracowaćMiesiąc5.Text = arr2013(intMiesiąc - 1)
                    Case 2014
                        txtMiałPrzepracowaćMiesiąc5.Text = arr2014(intMiesiąc - 1)
                    Case 2015
                        txtMiałPrzepracowaćMiesiąc5.Text = arr2015(intMiesiąc - 1)
                    Case 2016
                        txtMiałPrzepracowaćMiesiąc5.Text = arr2016(intMiesiąc - 1)
                    Case 2017
                        txtMiałPrzepracowaćMiesiąc5.Text = arr2017(intMiesiąc - 1)
                    Case 2018
                        txtMiałPrzepracowaćMiesiąc5.Text = arr2018(intMiesiąc - 1)
                    Case 2019
                        txtMiałPrzepracowaćMiesiąc5.Text = arr2019(intMiesiąc - 1)
                End Select

                chbMiesiąc5.Enabled = True
                txtPrzepracowałMiesiąc5.Enabled = True
            Else
                ' Disabled when the count is 0 to 4. The expected-days field of this row keeps any
                ' text from an earlier call.
                chbMiesiąc5.Enabled = False
                txtPrzepracowałMiesiąc5.Enabled = False

                'czyścimy pole
                txtPrzepracowałMiesiąc5.Text = ""
                txtStałeWynagrodzenieMiesiąc5.Text = ""
                txtStałeZasiłekMiesiąc5.Text = ""
            End If

            ' Row 6 fills from a count of 6 upward. For a June period its month wraps to December
            ' here.
            If frmKalkulatorWynagrodzeń.Różnica >= 6 Then
                intMiesiąc = (intMiesiąc - 1)
                If intMiesiąc <= 0 Then
                    intMiesiąc = intMiesiąc + 12
                End If
                ZamianaMiesiąca()

                'jeżeli przechodzimy na poprzedni rok - grudzień
                If strMiesiącSłownie = "grudzień" Then
                    intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
                Else

                End If
                lblMiesiąc6.Text = strMiesiącSłownie + " " + CStr(intRokRozliczeniowyCyfrowo)

                'zaczytujemy ile miał pracownik przepracować w czasie danego roku rozliczeniowego
                Select Case intRokRozliczeniowyCyfrowo
                    Case 2011
                        txtMiałPrzepracowaćMiesiąc6.Text = arr2011(intMiesiąc - 1)
                    Case 2012
                        txtMiałPrzepracowaćMiesiąc6.Text = arr2012(intMiesiąc - 1)
                    Case 2013
                        txtMiałPrzepracowaćMiesiąc6.Text = arr2013(intMiesiąc - 1)
                    Case 2014
                        txtMiałPrzepracowaćMiesiąc6.Text = arr2014(intMiesiąc - 1)
                    Case 2015
                        txtMiałPrzepracowaćMiesiąc6.Text = arr2015(intMiesiąc - 1)
                    Case 2016
                        txtMiałPrzepracowaćMiesiąc6.Text = arr2016(intMiesiąc - 1)
                    Case 2017
                        txtMiałPrzepracowaćMiesiąc6.Text = arr2017(intMiesiąc - 1)
                    Case 2018
                        txtMiałPrzepracowaćMiesiąc6.Text = arr2018(intMiesiąc - 1)
                    Case 2019
                        txtMiałPrzepracowaćMiesiąc6.Text = arr2019(intMiesiąc - 1)
                End Select

                chbMiesiąc6.Enabled = True
                txtPrzepracowałMiesiąc6.Enabled = True
            Else

                ' Reached for counts 0 to 5. The blank line above the disable call has no effect.
                chbMiesiąc6.Enabled = False
                txtPrzepracowałMiesiąc6.Enabled = False

                'czyścimy pole
                txtPrzepracowałMiesiąc6.Text = ""
                txtStałeWynagrodzenieMiesiąc6.Text = ""
                txtStałeZasiłekMiesiąc6.Text = ""
            End If

            ' Row 7 fills from a count of 7 upward. For a July period, 7 - 7 = 0 wraps to 12.
            If frmKalkulatorWynagrodzeń.Różnica >= 7 Then
                intMiesiąc = (intMiesiąc - 1)
                If intMiesiąc <= 0 Then
                    intMiesiąc = intMiesiąc + 12
                End If
                ZamianaMiesiąca()

                'jeżeli przechodzimy na poprzedni rok - grudzień
                If strMiesiącSłownie = "grudzień" Then
                    intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
                Else

                End If
                ' The caption is written before the table lookup, so a row whose year has no table
                ' still shows its month and year.
                lblMiesiąc7.Text = strMiesiącSłownie + " " + CStr(intRokRozliczeniowyCyfrowo)
                'zaczytujemy ile miał pracownik przepracować w czasie danego roku rozliczeniowego

                Select Case intRokRozliczeniowyCyfrowo
                    Case 2011
                        txtMiałPrzepracowaćMiesiąc7.Text = arr2011(intMiesiąc - 1)
                    Case 2012
                        txtMiałPrzepracowaćMiesiąc7.Text = arr2012(intMiesiąc - 1)
                    Case 2013
                        txtMiałPrzepracowaćMiesiąc7.Text = arr2013(intMiesiąc - 1)
                    Case 2014
                        txtMiałPrzepracowaćMiesiąc7.Text = arr2014(intMiesiąc - 1)
                    Case 2015
                        txtMiałPrzepracowaćMiesiąc7.Text = arr2015(intMiesiąc - 1)
                    Case 2016
                        txtMiałPrzepracowaćMiesiąc7.Text = arr2016(intMiesiąc - 1)
                    Case 2017
                        txtMiałPrzepracowaćMiesiąc7.Text = arr2017(intMiesiąc - 1)
                    Case 2018
                        txtMiałPrzepracowaćMiesiąc7.Text = arr2018(intMiesiąc - 1)
                    Case 2019
                        txtMiałPrzepracowaćMiesiąc7.Text = arr2019(intMiesiąc - 1)
                End Select

                chbMiesiąc7.Enabled = True
                txtPrzepracowałMiesiąc7.Enabled = True
            Else
                ' Reached for counts 0 to 6. The checkbox and worked-days field stay disabled
                ' until a later call raises the count to at least 7.
                chbMiesiąc7.Enabled = False
                txtPrzepracowałMiesiąc7.Enabled = False

                'czyścimy pole
                txtPrzepracowałMiesiąc7.Text = ""
                txtStałeWynagrodzenieMiesiąc7.Text = ""
                txtStałeZasiłekMiesiąc7.Text = ""
            End If

            ' Row 8 fills from a count of 8 upward. For an August period it is the December row.
            If frmKalkulatorWynagrodzeń.Różnica >= 8 Then
                intMiesiąc = (intMiesiąc - 1)
                If intMiesiąc <= 0 Then
                    intMiesiąc = intMiesiąc + 12
                End If
                ZamianaMiesiąca()

                'jeżeli przechodzimy na poprzedni rok - grudzień
                If strMiesiącSłownie = "grudzień" Then
                    intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
                Else

                End If
                lblMiesiąc8.Text = strMiesiącSłownie + " " + CStr(intRokRozliczeniowyCyfrowo)
                'zaczytujemy ile miał pracownik przepracować w czasie danego roku rozliczeniowego

                Select Case intRokRozliczeniowyCyfrowo
                    Case 2011
                        txtMiałPrzepracowaćMiesiąc8.Text = arr2011(intMiesiąc - 1)
                    Case 2012
                        txtMiałPrzepracowaćMiesiąc8.Text = arr2012(intMiesiąc - 1)
                    Case 2013
                        txtMiałPrzepracowaćMiesiąc8.Text = arr2013(intMiesiąc - 1)
                    Case 2014
                        txtMiałPrzepracowaćMiesiąc8.Text = arr2014(intMiesiąc - 1)
                    Case 2015
                        txtMiałPrzepracowaćMiesiąc8.Text = arr2015(intMiesiąc - 1)
                    Case 2016
                        txtMiałPrzepracowaćMiesiąc8.Text = arr2016(intMiesiąc - 1)
                    Case 2017
                        txtMiałPrzepracowaćMiesiąc8.Text = arr2017(intMiesiąc - 1)
                    Case 2018
                        txtMiałPrzepracowaćMiesiąc8.Text = arr2018(intMiesiąc - 1)
                    Case 2019
                        txtMiałPrzepracowaćMiesiąc8.Text = arr2019(intMiesiąc - 1)
                End Select

                chbMiesiąc8.Enabled = True
                txtPrzepracowałMiesiąc8.Enabled = True
            Else
                ' Reached for counts 0 to 7.
                chbMiesiąc8.Enabled = False
                txtPrzepracowałMiesiąc8.Enabled = False

                'czyścimy pole
                txtPrzepracowałMiesiąc8.Text = ""
                txtStałeWynagrodzenieMiesiąc8.Text = ""
                txtStałeZasiłekMiesiąc8.Text = ""
            End If

            ' Row 9 fills from a count of 9 upward. For a September period it is the December row.
            If frmKalkulatorWynagrodzeń.Różnica >= 9 Then
                intMiesiąc = (intMiesiąc - 1)
                If intMiesiąc <= 0 Then
                    intMiesiąc = intMiesiąc + 12
                End If
                ZamianaMiesiąca()

                'jeżeli przechodzimy na poprzedni rok - grudzień
                If strMiesiącSłownie = "grudzień" Then
                    intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
                Else

                End If
                lblMiesiąc9.Text = strMiesiącSłownie + " " + CStr(intRokRozliczeniowyCyfrowo)
                'zaczytujemy ile miał pracownik przepracować w czasie danego roku rozliczeniowego

                Select Case intRokRozliczeniowyCyfrowo
                    Case 2011
                        txtMiałPrzepracowaćMiesiąc9.Text = arr2011(intMiesiąc - 1)
                    Case 2012
                        txtMiałPrzepracowaćMiesiąc9.Text = arr2012(intMiesiąc - 1)
                    Case 2013
                        txtMiałPrzepracowaćMiesiąc9.Text = arr2013(intMiesiąc - 1)
                    Case 2014
                        txtMiałPrzepracowaćMiesiąc9.Text = arr2014(intMiesiąc - 1)
                    Case 2015
                        txtMiałPrzepracowaćMiesiąc9.Text = arr2015(intMiesiąc - 1)
                    Case 2016
                        txtMiałPrzepracowaćMiesiąc9.Text = arr2016(intMiesiąc - 1)
                    Case 2017
                        txtMiałPrzepracowaćMiesiąc9.Text = arr2017(intMiesiąc - 1)
                    Case 2018
                        txtMiałPrzepracowaćMiesiąc9.Text = arr2018(intMiesiąc - 1)
                    Case 2019
                        txtMiałPrzepracowaćMiesiąc9.Text = arr2019(intMiesiąc - 1)
                End Select

                chbMiesiąc9.Enabled = True
                txtPrzepracowałMiesiąc9.Enabled = True
            Else
                ' Reached for counts 0 to 8.
                chbMiesiąc9.Enabled = False
                txtPrzepracowałMiesiąc9.Enabled = False

                'czyścimy pole
                txtPrzepracowałMiesiąc9.Text = ""
                txtStałeWynagrodzenieMiesiąc9.Text = ""
                txtStałeZasiłekMiesiąc9.Text = ""
            End If

            ' Row 10 fills from a count of 10 upward. For an October period it is the December
            ' row.
            If frmKalkulatorWynagrodzeń.Różnica >= 10 Then
                intMiesiąc = (intMiesiąc - 1)
                If intMiesiąc <= 0 Then
                    intMiesiąc = intMiesiąc + 12
                End If
                ZamianaMiesiąca()

                'jeżeli przechodzimy na poprzedni rok - grudzień
                If strMiesiącSłownie = "grudzień" Then
                    intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
                Else

                End If
                lblMiesiąc10.Text = strMiesiącSłownie + " " + CStr(intRokRozliczeniowyCyfrowo)
                'zaczytujemy ile miał pracownik przepracować w czasie danego roku rozliczeniowego

                Select Case intRokRozliczeniowyCyfrowo
                    Case 2011
                        txtMiałPrzepracowaćMiesiąc10.Text = arr2011(intMiesiąc - 1)
                    Case 2012
                        txtMiałPrzepracowaćMiesiąc10.Text = arr2012(intMiesiąc - 1)
                    Case 2013
                        txtMiałPrzepracowaćMiesiąc10.Text = arr2013(intMiesiąc - 1)
                    Case 2014
                        txtMiałPrzepracowaćMiesiąc10.Text = arr2014(intMiesiąc - 1)
                    Case 2015
                        txtMiałPrzepracowaćMiesiąc10.Text = arr2015(intMiesiąc - 1)
                    Case 2016
                        txtMiałPrzepracowaćMiesiąc10.Text = arr2016(intMiesiąc - 1)
                    Case 2017
                        txtMiałPrzepracowaćMiesiąc10.Text = arr2017(intMiesiąc - 1)
                    Case 2018
                        txtMiałPrzepracowaćMiesiąc10.Text = arr2018(intMiesiąc - 1)
                    Case 2019
                        txtMiałPrzepracowaćMiesiąc10.Text = arr2019(intMiesiąc - 1)
                End Select

                chbMiesiąc10.Enabled = True
                txtPrzepracowałMiesiąc10.Enabled = True
            Else
                ' Reached for counts 0 to 9. The two blank lines before the clearing have no
                ' effect.
                chbMiesiąc10.Enabled = False
                txtPrzepracowałMiesiąc10.Enabled = False


                'czyścimy pole
                txtPrzepracowałMiesiąc10.Text = ""
                txtStałeWynagrodzenieMiesiąc10.Text = ""
                txtStałeZasiłekMiesiąc10.Text = ""
            End If

            ' Row 11 fills from a count of 11 upward. For a November period it is the December
            ' row.
            If frmKalkulatorWynagrodzeń.Różnica >= 11 Then
                intMiesiąc = (intMiesiąc - 1)
                If intMiesiąc <= 0 Then
                    intMiesiąc = intMiesiąc + 12
                End If
                ZamianaMiesiąca()

                'jeżeli przechodzimy na poprzedni rok - grudzień
                If strMiesiącSłownie = "grudzień" Then
                    intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
                Else

                End If
                lblMiesiąc11.Text = strMiesiącSłownie + " " + CStr(intRokRozliczeniowyCyfrowo)
                'zaczytujemy ile miał pracownik przepracować w czasie danego roku rozliczeniowego

                Select Case intRokRozliczeniowyCyfrowo
                    Case 2011
                        txtMiałPrzepracowaćMiesiąc11.Text = arr2011(intMiesiąc - 1)
                    Case 2012
                        txtMiałPrzepracowaćMiesiąc11.Text = arr2012(intMiesiąc - 1)
                    Case 2013
                        txtMiałPrzepracowaćMiesiąc11.Text = arr2013(intMiesiąc - 1)
                    Case 2014
                        txtMiałPrzepracowaćMiesiąc11.Text = arr2014(intMiesiąc - 1)
                    Case 2015
                        txtMiałPrzepracowaćMiesiąc11.Text = arr2015(intMiesiąc - 1)
                    Case 2016
                        txtMiałPrzepracowaćMiesiąc11.Text = arr2016(intMiesiąc - 1)
                    Case 2017
                        txtMiałPrzepracowaćMiesiąc11.Text = arr2017(intMiesiąc - 1)
                    Case 2018
                        txtMiałPrzepracowaćMiesiąc11.Text = arr2018(intMiesiąc - 1)
                    Case 2019
                        txtMiałPrzepracowaćMiesiąc11.Text = arr2019(intMiesiąc - 1)
                End Select

                chbMiesiąc11.Enabled = True
                txtPrzepracowałMiesiąc11.Enabled = True
            Else
                ' Reached for counts 0 to 10.
                chbMiesiąc11.Enabled = False
                txtPrzepracowałMiesiąc11.Enabled = False

                'czyścimy pole
                txtPrzepracowałMiesiąc11.Text = ""
                txtStałeWynagrodzenieMiesiąc11.Text = ""
                txtStałeZasiłekMiesiąc11.Text = ""
            End If

            ' Row 12 is the last row and fills from a count of 12 upward, so any count above 12
            ' fills the same twelve rows. Example: period January 2016 gives rows December 2015
            ' down to January 2015 here, with the year dropping only on row 1.
            If frmKalkulatorWynagrodzeń.Różnica >= 12 Then
                intMiesiąc = (intMiesiąc - 1)
                If intMiesiąc <= 0 Then
                    intMiesiąc = intMiesiąc + 12
                End If
                ZamianaMiesiąca()

                'jeżeli przechodzimy na poprzedni rok - grudzień
                If strMiesiącSłownie = "grudzień" Then
                    ' For a December period, row 12 is the only December row, so the year drops
                    ' here. Example: period December 2014 gives row 1 November 2014 and row 12
                    ' December 2013.
                    intRokRozliczeniowyCyfrowo = intRokRozliczeniowyCyfrowo - 1
                Else

                End If
                lblMiesiąc12.Text = strMiesiącSłownie + " " + CStr(intRokRozliczeniowyCyfrowo)
                'zaczytujemy ile miał pracownik przepracować w czasie danego roku rozliczeniowego

                Select Case intRokRozliczeniowyCyfrowo
                    Case 2011
                        txtMiałPrzepracowaćMiesiąc12.Text = arr2011(intMiesiąc - 1)
                    Case 2012
                        txtMiałPrzepracowaćMiesiąc12.Text = arr2012(intMiesiąc - 1)
                    Case 2013
                        txtMiałPrzepracowaćMiesiąc12.Text = arr2013(intMiesiąc - 1)
                    Case 2014
                        txtMiałPrzepracowaćMiesiąc12.Text = arr2014(intMiesiąc - 1)
                    Case 2015
                        txtMiałPrzepracowaćMiesiąc12.Text = arr2015(intMiesiąc - 1)
                    Case 2016
                        txtMiałPrzepracowaćMiesiąc12.Text = arr2016(intMiesiąc - 1)
                    Case 2017
                        txtMiałPrzepracowaćMiesiąc12.Text = arr2017(intMiesiąc - 1)
                    Case 2018
                        txtMiałPrzepracowaćMiesiąc12.Text = arr2018(intMiesiąc - 1)
                    Case 2019
                        txtMiałPrzepracowaćMiesiąc12.Text = arr2019(intMiesiąc - 1)
                End Select

                chbMiesiąc12.Enabled = True
                txtPrzepracowałMiesiąc12.Enabled = True
            Else
                ' Reached for any count from 0 to 11, which disables the last row and clears its
                ' three entry fields.
                chbMiesiąc12.Enabled = False
                txtPrzepracowałMiesiąc12.Enabled = False

                'czyścimy pole
                txtPrzepracowałMiesiąc12.Text = ""
                txtStałeWynagrodzenieMiesiąc12.Text = ""
                txtStałeZasiłekMiesiąc12.Text = ""
            End If
        End If

        Return Nothing
    End Function

End Class
